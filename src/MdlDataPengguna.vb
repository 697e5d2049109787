''' <summary>
''' Shows, searches and deletes si_pengguna users in a read-only grid on FrmMasterData.
''' QueryDataUser and QueryPencarianDataUser first reset paging with StartPaggin. They then build a
''' select and a matching count query and pass both to DataUser. DataUser lays out nine columns
''' through DataGridUser and runs the queries with ProsesQueryExecuteDataSET. AddROwDataUser copies
''' the shared DtTable into the grid and tags each row with its aiu. HapusDataUser deletes a user by
''' that aiu and refreshes the form.
''' </summary>
Module MdlDataPengguna
    Dim Query_Master As String = "select nama,aiu,hak_akses,username,password,status,email,no_ponsel,tanggal_lahir FROM  si_pengguna"
    Dim Query_Count As String = "select count(aiu) as ct FROM  si_pengguna"
    Sub QueryDataUser(ByVal DgData As DataGridView)
        StartPaggin()
        DataUser(Query_Master & " order by aiu desc ", DgData, Query_Count)
        ' The order matters: QueryPencarianDataUser maps index 0 to nama and index 1 to hak_akses.
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("Nama")
            .Items.Add("Hak Akses")
            .SelectedIndex = 0
        End With
    End Sub
    Sub QueryPencarianDataUser(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        ' Upper-casing the input here and ucase on the column make the search case-insensitive.
        ' For example, "ali" becomes " where ucase(nama) like'%ALI%' order by aiu desc".
        Dim NilaiCari As String = Replace(Replace(UCase(ValueCari), "\", "\\"), "'", "''")
        ' When neither index is selected, NilaiUjiCari keeps whatever value it held before.
        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            NilaiUjiCari = " where ucase(nama) like'%" & NilaiCari & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 1 Then
            NilaiUjiCari = " where ucase(hak_akses) like'%" & NilaiCari & "%' order by aiu desc"
        End If
        ' The same suffix goes on both queries, so the count agrees with the listed rows.
        DataUser(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)
    End Sub
    Sub DataUser(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DataGridUser(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
        FrmMasterData.BtnRelasi.Visible = True
    End Sub
    Sub DataGridUser(ByVal DgData As DataGridView)
        '-----------------------JUDUL KOLOM--------------------'
        DgData.Columns.Clear()
        With DgData
            .Columns.Add(Number, "No.") 'Tambah Kolom
            .Columns.Item(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(Number, "Nama Lengkap") 'Tambah Kolom
            .Columns.Item(1).Width = 200
            .Columns.Item(1).Frozen = True
            .Columns.Add(Number, "Tanggal Lahir") 'Tambah Kolom
            .Columns.Item(2).Width = 150
            .Columns.Add(Number, "Email") 'Tambah Kolom
            .Columns.Item(3).MinimumWidth = 200
            ' Email takes the leftover width but never drops below 200.
            .Columns.Item(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns.Add(Number, "No.Telpon") 'Tambah Kolom
            .Columns.Item(4).Width = 200

            .Columns.Add(Number, "Status") 'Tambah Kolom
            .Columns.Add(Number, "Hak Akses") 'Tambah Kolom
            .Columns.Add(Number, "Username") 'Tambah Kolom
            .Columns.Item(7).Width = 150
            .Columns.Add(Number, "Password") 'Tambah Kolom
            .Columns.Item(8).Width = 150

            .RowTemplate.Height = 30

        End With

        ' The range 0 to 8 matches the nine columns added above.
        For i As Integer = 0 To 8
            DgData.Columns(i).ReadOnly = True
        Next


    End Sub
    Sub AddROwDataUser(ByVal DgData As DataGridView)
        ' index follows i as long as the grid held no rows on entry. It is used to style the row
        ' just added.
        index = 0
        Try
            For i As Integer = 0 To DtTable.Rows.Count - 1
                ' Lets the UI repaint while large tables fill.
                My.Application.DoEvents()
                With DgData.Rows
                    .Add(i + 1, DtTable.Rows(i).Item("nama").ToString,
                         ReplaceTanggalView(DtTable.Rows(i).Item("tanggal_lahir").ToString),
                         DtTable.Rows(i).Item("email").ToString,
                         DtTable.Rows(i).Item("no_ponsel").ToString,
                         UCase(DtTable.Rows(i).Item("status").ToString),
                         DtTable.Rows(i).Item("hak_akses").ToString,
                         DtTable.Rows(i).Item("username").ToString, DtTable.Rows(i).Item("password").ToString)
                End With
                DgData.Rows(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                DgData.Rows(index).Tag = DtTable.Rows(i).Item("aiu").ToString
                ' The comparison ignores case. For example, "active" stays plain while "inactive"
                ' or an empty status turns red.
                If UCase(DtTable.Rows(i).Item("status").ToString) <> "ACTIVE" Then
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.Red
                End If
                index = index + 1
            Next

        Catch ex As Exception

            FrmMasterData.Cursor = Cursors.Default

        End Try
        DGSelect(DgData)
    End Sub
    Sub HapusDataUser(ByVal Id As String)
        If Konfirmasi("hapus pengguna") = True Then
            ' Runs only after confirmation, and the id is escaped. The form is refreshed only if
            ' the delete succeeds.
            If ExecuteNonQuery("delete from si_pengguna where aiu='" & Replace(Replace(Id, "\", "\\"), "'", "''") & "'") = True Then
                My.Application.DoEvents()
                MsgBox("Date pengguna berhasil dihapus!", MsgBoxStyle.Information Or vbOKOnly, "Pesan")
                FrmMasterData.RefreshData()
            End If
        End If
      
    End Sub
End Module
