''' <summary>
''' Lists honorary staff records from si_peg_honorer in a paged grid on FrmMasterData, and supports
''' search by name or position and deletion. Both list paths build a select query and a matching
''' count query, then pass them through DataHonor. DataHonor first rebuilds the grid's fifteen
''' columns and then hands both queries to ProsesQueryExecuteDataSET. AddROwDataHonor fills the grid
''' from the shared DtTable, so its values must keep the column order that DataGridHonor sets. The
''' search clause is kept in the shared NilaiUjiCari, and the CbFilter items set by QueryDataHonor
''' decide which column the search matches.
''' </summary>
Module MdlPegwaiHonorer
    ''' <summary>
    ''' The operator's name is looked up for each row by a subquery on si_pengguna matched on
    ''' id_opt, and it arrives as the opt column.
    ''' </summary>
    Dim Query_Master As String = "select  aiu, agama,nama_lengakap,status_soial,jenis_kelamin,	jabatan_honorer,peg_aktif,no_ktp,email,	tgl_lahir,kota_lahir,alamat,pendidikan_terakhir,no_telpon,img,(select si_pengguna.nama FROM si_pengguna WHERE si_pengguna.aiu=si_peg_honorer.id_opt) as opt, last_update from si_peg_honorer"
    Dim Query_Count As String = "select  count(aiu) as ct  from si_peg_honorer"
    Sub QueryDataHonor(ByVal DgData As DataGridView)

        StartPaggin()
        ' Newest records come first, with aiu descending. The count query carries no clause, so it
        ' counts the whole table.
        DataHonor(Query_Master & " order by aiu desc ", DgData, Query_Count)
        ' The order of these items matters, because QueryPencarianDataHonor reads index 0 as name
        ' and index 1 as position.
        With FrmMasterData.CbFilter
            .Items.Clear()

            .Items.Add("Nama Pegawai")
            .Items.Add("Jabatan")
            .SelectedIndex = 0
        End With
    End Sub

    Sub QueryPencarianDataHonor(ByVal data As DataGridView, ByVal ValueCari As String)

        StartPaggin()
        ' Backslashes and single quotes are both doubled, so O'Brien becomes O''Brien and a\b
        ' becomes a\\b inside the quoted like pattern.
        Dim CariAman As String = Replace(Replace(ValueCari, "\", "\\"), "'", "''")
        ' Both the column and the search text are upper-cased, so the match ignores case. If
        ' neither filter item is selected, NilaiUjiCari keeps whatever value it held before.
        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            NilaiUjiCari = " where ucase(nama_lengakap) like'%" & UCase(CariAman) & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 1 Then
            NilaiUjiCari = " where ucase(jabatan_honorer) like'%" & UCase(CariAman) & "%' order by aiu desc"
        End If
        ' The same clause goes on the count query, so the row total matches the filtered list.
        DataHonor(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)
    End Sub

    Sub DataHonor(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        ' Columns are rebuilt before the query runs, so the grid matches the row layout that
        ' AddROwDataHonor writes.
        DataGridHonor(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
    End Sub

    Sub DataGridHonor(ByVal DgData As DataGridView)
        DgData.Columns.Clear()

        With DgData
            .Columns.Add(Number, "No.")
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(Number, "Nama Pegawai")
            .Columns(1).Width = 200
            .Columns(1).Frozen = True

            .Columns.Add(Number, "Jabatan")
            .Columns(2).Width = 80

            .Columns.Add(Number, "Jenis Kelamin")
            .Columns(3).Width = 80
            .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter


            .Columns.Add(Number, "Status Sosial")
            .Columns(4).Width = 120

            .Columns.Add(Number, "No. KTP")
            .Columns(5).Width = 120

            .Columns.Add(Number, "Agama")
            .Columns(6).Width = 80

            .Columns.Add(Number, "Email")
            .Columns(7).Width = 180

            .Columns.Add(Number, "Tanggal - Kota Lahir")
            .Columns(8).Width = 200

            .Columns.Add(Number, "Alamat lengkap")
            .Columns(9).Width = 300

            .Columns.Add(Number, "Pendidikan")
            .Columns.Add(Number, "No. Telpon")

            .Columns.Add(Number, "Foto Pegawai Honor Torlalio-I")
            .Columns(12).Width = 180

            .Columns.Add(Number, "Operator")
            .Columns.Add(Number, "Tgl Diperbaharui")
            .Columns(14).Width = 150


            .RowTemplate.Height = 30
        End With

        ' Fifteen columns were added above, at indexes 0 to 14, so adding or removing a column
        ' means changing this bound.
        For i = 0 To 14
            DgData.Columns(i).ReadOnly = True
        Next
    End Sub


    Sub AddROwDataHonor(ByVal DgData As DataGridView)
        ' index tracks the grid row just added, and it equals a as long as the grid held no rows
        ' when the loop started.
        index = 0

        Try
            For a As Integer = 0 To DtTable.Rows.Count - 1
                My.Application.DoEvents()
                With DgData.Rows
                    ' Values must follow the column order in DataGridHonor. A null or unparsable
                    ' tgl_lahir or last_update is shown as an empty date instead of being
                    ' converted.
                    .Add((a + 1), DtTable.Rows(a)("nama_lengakap").ToString, DtTable.Rows(a)("jabatan_honorer").ToString, DtTable.Rows(a)("jenis_kelamin").ToString, DtTable.Rows(a)("status_soial").ToString, DtTable.Rows(a)("no_ktp").ToString, _
                        DtTable.Rows(a)("agama").ToString, DtTable.Rows(a)("email").ToString, If(IsDate(DtTable.Rows(a)("tgl_lahir").ToString), ReplaceTanggalReport(CDate(DtTable.Rows(a)("tgl_lahir").ToString)), "") & " - " & DtTable.Rows(a)("kota_lahir").ToString, DtTable.Rows(a)("alamat").ToString _
                        , DtTable.Rows(a)("pendidikan_terakhir").ToString, DtTable.Rows(a)("no_telpon").ToString, DtTable.Rows(a)("img").ToString, DtTable.Rows(a)("opt").ToString, If(IsDate(DtTable.Rows(a)("last_update").ToString), ReplaceTanggalViewFULL(CDate(DtTable.Rows(a)("last_update").ToString)), ""))
                End With

                DgData.Rows.Item(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                ' The record key is kept on the row's Tag rather than in a visible column.
                DgData.Rows.Item(index).Tag = DtTable.Rows(a)("aiu").ToString
                ' Only the exact text False marks an inactive staff member in orange-red, and any
                ' other value, empty included, keeps the default colour.
                If DtTable.Rows(a)("peg_aktif").ToString = "False" Then
                    DgData.Rows.Item(index).DefaultCellStyle.BackColor = Color.OrangeRed
                End If

                index += 1
            Next
        Catch ex As Exception
            ' On any error the loop stops, the rows already added stay, and the cursor is reset.
            ' DGSelect still runs afterwards.
            FrmMasterData.Cursor = Cursors.Default
        End Try
        DGSelect(DgData)
    End Sub

    Sub HapusDataHonor(ByVal Id As String)
        If Konfirmasi("hapus data pegawai honorer") Then
            ' The key is escaped the same way as the search text.
            Dim Query As String = "delete from si_peg_honorer where aiu='" & Replace(Replace(Id, "\", "\\"), "'", "''") & "'"
            ' The message and the refresh happen only when ExecuteNonQuery returns True.
            If ExecuteNonQuery(Query) Then
                My.Application.DoEvents()
                MsgBox("Data pegawai honorer berhasil dihapus!", vbOKOnly + vbInformation, "Pesan")
                FrmMasterData.RefreshData()
            End If
        End If
     End Sub

End Module
