''' <summary>
''' Shows the lecturer census table tb_pendataan_dosen_yayasan in a paged grid on FrmMasterData,
''' searchable by name, and lets a row be deleted or validated into si_pegawai. Listing and search
''' both build a select query and a count query that share the clause held in NilaiUjiCari. Both
''' then go through DataPendataanDosenYayasan, which rebuilds the eight columns, runs the queries,
''' and then sets the form's buttons and validation menu item. AddROwDataPendataanDosenYayasan reads
''' the shared DtTable and must add its values in that column order.
''' </summary>
Module PendataanDataDosen
    ''' <summary>
    ''' Every column is selected, and the row filler reads nama, nidn, email, nohp, home_base_pt,
    ''' prodi, home_base_prodi and aiu by name.
    ''' </summary>
    Dim Query_Master As String = "SELECT * FROM `tb_pendataan_dosen_yayasan`"
    Dim Query_Count As String = "SELECT count(aiu) as ct FROM tb_pendataan_dosen_yayasan"
    Sub QueryDataPendataanDosenYayasan(ByVal DgData As DataGridView)

        StartPaggin()
        ' Oldest records come first, with aiu ascending. This order clause is appended to the
        ' count query as well.
        NilaiUjiCari = "  ORDER by aiu ASC "

        DataPendataanDosenYayasan(Query_Master & NilaiUjiCari, DgData, Query_Count & NilaiUjiCari)

        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("Nama Dosen")
            .SelectedIndex = 0
        End With

    End Sub

    Sub QueryPencarianDataPendataanDosenYayasan(ByVal data As DataGridView, ByVal ValueCari As String)

        StartPaggin()

        ' With a single filter item, index 0 is the only case handled, and if nothing is selected
        ' the previous NilaiUjiCari is reused. Searching for it's, for example, gives the pattern
        ' %IT''S%.
        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            NilaiUjiCari = "  where ucase(nama) like'%" & UCase(Replace(Replace(ValueCari, "\", "\\"), "'", "''")) & "%' order by aiu asc"
        End If

        DataPendataanDosenYayasan(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)

    End Sub

    Sub DataPendataanDosenYayasan(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)

        DataGridPengaduan(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)

        ' Both buttons are passed False every time this list loads, and the validation menu item
        ' is made visible.
        Block32_Tombol(FrmMasterData.BtnTambah, False)
        Block32_Tombol(FrmMasterData.BtnUbah, False)
        FrmMasterData.ValidasiToolStripMenuItem.Visible = True
    End Sub

    Sub DataGridPengaduan(ByVal DgData As DataGridView)
        DgData.Columns.Clear()

        With DgData
            .Columns.Add(Number, "No.")
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Add(Number, "Nama Dosen")
            .Columns(1).Width = 200
            .Columns(1).Frozen = True
            .Columns.Add(Number, "NIDN/NIDK")
            .Columns(2).Width = 150
            .Columns.Add(Number, "Email")
            .Columns(3).Width = 150
            .Columns.Add(Number, "No. Hp")
            .Columns(4).Width = 150
            .Columns.Add(Number, "Home Base PT / Kode PTS")
            .Columns(5).Width = 150
            .Columns.Add(Number, "Prodi")
            .Columns(6).Width = 150
            .Columns.Add(Number, "Home Base Prodi / Kode PTS")
            .Columns(7).Width = 150

            .RowTemplate.Height = 30
        End With

        ' All eight columns, at indexes 0 to 7, become read-only and get centred headers.
        For i = 0 To 7
            DgData.Columns(i).ReadOnly = True
            DgData.Columns(i).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
    End Sub


    Sub AddROwDataPendataanDosenYayasan(ByVal DgData As DataGridView)

        ' index follows the grid row just added, and it matches a while the grid starts with no
        ' rows.
        index = 0
        Try
            For a As Integer = 0 To DtTable.Rows.Count - 1
                My.Application.DoEvents()
                With DgData.Rows
                    ' The values follow DataGridPengaduan's column order, and nidn fills the
                    ' NIDN/NIDK column.
                    .Add((a + 1), DtTable.Rows(a)("nama").ToString, DtTable.Rows(a)("nidn").ToString, _
                         DtTable.Rows(a)("email").ToString, DtTable.Rows(a)("nohp").ToString, _
                         DtTable.Rows(a)("home_base_pt").ToString, DtTable.Rows(a)("prodi").ToString, DtTable.Rows(a)("home_base_prodi").ToString())
                End With

                DgData.Rows.Item(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                DgData.Rows.Item(index).Tag = DtTable.Rows(a)("aiu").ToString

                index += 1
            Next
        Catch ex As Exception
            ' Any error ends the loop, the rows added so far are kept, and the cursor is reset
            ' before DGSelect runs.
            FrmMasterData.Cursor = Cursors.Default
        End Try

        DGSelect(DgData)
    End Sub

    Sub HapusDataPendataanDosenYayasan(ByVal Id As String)
        If Konfirmasi("hapus data") Then
            ' The key is escaped before use, and the refresh follows only a True result from
            ' ExecuteNonQuery.
            Dim Query As String = "delete from tb_pendataan_dosen_yayasan where aiu='" & Replace(Replace(Id, "\", "\\"), "'", "''") & "'"
            If ExecuteNonQuery(Query) Then
                My.Application.DoEvents()
                MsgBox("Data berhasil dihapus!", vbOKOnly + vbInformation, "Pesan")
                FrmMasterData.RefreshData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes a census row in as a Yayasan lecturer (si_pegawai, active, username the NIDN and the
    ''' first password the staff forms give), whose login the mailing robot then sends (st_email
    ''' '0'); the home base is the university whose code the row holds. The row then leaves the
    ''' census.
    ''' </summary>
    Sub ValidasiDataPendataanDosenYayasan(ByVal Id As String)
        If Konfirmasi("validasi data dosen") Then
            ' The key is escaped once and reused in both statements, so the insert and the delete
            ' target the same census row.
            Dim IdAman As String = Replace(Replace(Id, "\", "\\"), "'", "''")
            ' The home-base lookup takes the first si_perguruan_tinggi row whose kode_pts matches
            ' and falls back to 0 when none does. jenis is fixed to YAYASAN, id_opt is the current
            ' ID_User, and last_update comes from the server date.
            If ExecuteNonQuery("insert into si_pegawai (jenis,nama_lengakap,nidn_nidk,email,no_telpon,unit_kerja,prodi,st_peg,username,password,st_email,id_opt,last_update) select 'YAYASAN',nama,nidn,email,nohp,IFNULL((SELECT si_perguruan_tinggi.aiu FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.kode_pts=tb_pendataan_dosen_yayasan.home_base_pt LIMIT 1),0),prodi,'True',nidn,'" & PasswordAwal() & "','0','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "' from tb_pendataan_dosen_yayasan where aiu='" & IdAman & "'") Then
                ' The census row is removed only after the insert reports success. If the delete
                ' then fails, the lecturer exists in both tables and no message appears.
                If ExecuteNonQuery("delete from tb_pendataan_dosen_yayasan where aiu='" & IdAman & "'") Then
                    MsgBox("Data dosen berhasil divalidasi!", vbOKOnly + vbInformation, "Pesan")
                    FrmMasterData.RefreshData()
                End If
            End If
        End If
    End Sub

End Module
