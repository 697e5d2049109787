''' <summary>
''' Lists, searches and deletes KP4 submissions stored in si_kp4, showing only the rows that the
''' signed-in role in HakAkses may see. Each listing or search routine writes a WHERE/ORDER suffix
''' into the shared NilaiUjiCari and appends it to both the master select and the count query.
''' DataGajiKP receives both queries, rebuilds the grid columns, runs the queries through
''' ProsesQueryExecuteDataSET and adjusts FrmMasterData's buttons and menus. AddROwDataGajiKP copies
''' the shared DtTable into the grid and tags each row with its aiu, the key the delete routine
''' matches on. The column order in DataGridGajiKP must stay in step with the row array that
''' AddROwDataGajiKP builds.
''' </summary>
Module MdlKP4
    ''' <summary>
    ''' no_pengajuan is 'KP4', then aiu, a dot and the entry date as ddmmyyyy, so aiu 15 entered on
    ''' 3 March 2021 gives KP415.03032021. Correlated subqueries turn the operator, employee,
    ''' finance and analyst ids into names. The string has no WHERE or ORDER, so callers always
    ''' append NilaiUjiCari.
    ''' </summary>
    Dim Query_Master As String = "SELECT aiu,unit_kerja, CONCAT('KP4',AIU,'.',DATE_FORMAT(tgl_entry,'%d%m%Y')) as no_pengajuan,`tgl_entry`,`last_update`,`status`," & _
                                 "(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_kp4.id_opt) as opt,(SELECT si_pegawai.nama_lengakap FROM si_pegawai WHERE si_pegawai.aiu=si_kp4.id_peg) as peg," & _
                                 "(SELECT si_pegawai.nip FROM si_pegawai WHERE si_pegawai.aiu=si_kp4.id_peg) as nip_peg," & _
                                    "(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_kp4.id_keu) as keu,si_kp4.ket_keu,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_kp4.id_analis) as analis ,ket_analis from si_kp4"
    ''' <summary>
    ''' Gets the same suffix as the master query, so the paging total counts exactly the rows being
    ''' listed.
    ''' </summary>
    Dim Query_Count As String = "SELECT count(aiu) as ct from si_kp4"
    ''' <summary>
    ''' Doubles backslashes and single quotes before the text goes inside a quoted literal, e.g.
    ''' O'Neil\ becomes O''Neil\\.
    ''' </summary>
    Private Function AmanSQL(ByVal Nilai As String) As String
        Return Replace(Replace(Nilai, "\", "\\"), "'", "''")
    End Function
    ''' <summary>
    ''' ADMIN sees only the rows it entered (id_opt), SUPER USER sees every row, KEUANGAN sees
    ''' PROSES rows and any other role sees KOREKSI rows, all newest first.
    ''' </summary>
    Sub QueryDataGajiKP(ByVal DgData As DataGridView)
        StartPaggin()
        If HakAkses = "ADMIN" Then
            NilaiUjiCari = " where id_opt='" & ID_User & "' order by aiu desc "
        ElseIf HakAkses = "SUPER USER" Then
            NilaiUjiCari = " order by aiu desc "
        ElseIf HakAkses = "KEUANGAN" Then
            NilaiUjiCari = " where status='PROSES' order by aiu desc "
        Else
            NilaiUjiCari = " where status='KOREKSI' order by aiu desc "
        End If
        DataGajiKP(Query_Master & NilaiUjiCari, DgData, Query_Count & NilaiUjiCari)
        ' The index order of these four entries is what the SelectedIndex branches in
        ' QueryPencarianDataGajiKP depend on.
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("No. Pengajuan")
            .Items.Add("Nama Pegawai")
            .Items.Add("Unit Kerja")
            .Items.Add("Operator")

            .SelectedIndex = 0
        End With
    End Sub
    ''' <summary>
    ''' Each role prefix ends in "and" or a bare "where", so exactly one filter predicate from the
    ''' branches below can follow it.
    ''' </summary>
    Sub QueryPencarianDataGajiKP(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        If HakAkses = "ADMIN" Then
            NilaiUjiCari = " where id_opt='" & ID_User & "' and"

        ElseIf HakAkses = "SUPER USER" Then
            NilaiUjiCari = " where"
        ElseIf HakAkses = "KEUANGAN" Then
            NilaiUjiCari = " where 	status='PROSES' and "
        Else
            NilaiUjiCari = " where 	status='KOREKSI' and "
        End If

        ' Repeats the no_pengajuan expression because a select alias cannot be referenced in
        ' WHERE. The search text is upper-cased, which matches the always upper-case KP4 prefix.
        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            NilaiUjiCari &= "  CONCAT('KP4',AIU,'.',DATE_FORMAT(tgl_entry,'%d%m%Y')) like '%" & AmanSQL(UCase(ValueCari)) & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 1 Then
            ' The name and operator filters reuse the master query's subqueries inside ucase, so
            ' the match ignores letter case.
            NilaiUjiCari &= "   ucase((SELECT si_pegawai.nama_lengakap FROM si_pegawai WHERE si_pegawai.aiu=si_kp4.id_peg) ) like'%" & AmanSQL(UCase(ValueCari)) & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 2 Then
            NilaiUjiCari &= "   ucase(unit_kerja) like'%" & AmanSQL(UCase(ValueCari)) & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 3 Then
            NilaiUjiCari &= "   ucase((SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_kp4.id_opt)) like'%" & AmanSQL(UCase(ValueCari)) & "%' order by aiu desc"
        End If

        DataGajiKP(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)
    End Sub
    ''' <summary>
    ''' Columns are rebuilt before the query runs, so incoming rows land in the KP4 layout.
    ''' </summary>
    Sub DataGajiKP(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DataGridGajiKP(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
        Block32_Tombol(FrmMasterData.BtnUbah, False)
        Block32_Tombol(FrmMasterData.BtnTambah, False)
        FrmMasterData.PrintOutToolStripMenuItem.Visible = True
        FrmMasterData.ProsesToolStripMenuItem.Visible = True
        FrmMasterData.ToolStripMenuItem1.Visible = True

        ' These checks only ever set Enabled to False: printing stays open to KEUANGAN and
        ' ToolStripMenuItem1 to ANALIS.
        If HakAkses <> "KEUANGAN" Then
            FrmMasterData.PrintOutToolStripMenuItem.Enabled = False
        End If

        If HakAkses <> "ANALIS" Then
            FrmMasterData.ToolStripMenuItem1.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Builds 13 read-only columns, numbered 0 to 12. Adding or removing one means changing the
    ''' loop bound and the row array in AddROwDataGajiKP.
    ''' </summary>
    Sub DataGridGajiKP(ByVal DgData As DataGridView)
        DgData.Columns.Clear()
        With DgData
            .Columns.Add(Number, "No.")
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Add(Number, "No. Pengajuan")
            .Columns(1).Width = 130
            .Columns.Add(Number, "Nama Pegawai")
            .Columns(2).Width = 200
            ' Freezing column 1 also freezes column 0, so No. and No. Pengajuan stay visible
            ' during horizontal scrolling.
            .Columns(1).Frozen = True
            .Columns.Add(Number, "Unit Kerja")
            .Columns(3).Width = 250
            .Columns.Add(Number, "NIP")
            .Columns(4).Width = 130
            .Columns.Add(Number, "Tanggal")
            .Columns(5).Width = 150
            .Columns.Add(Number, "Operator")
            .Columns(6).Width = 110
            .Columns.Add(Number, "Status")
            .Columns(7).Width = 80
            .Columns.Add(Number, "Analis")
            .Columns(8).Width = 110
            .Columns.Add(Number, "Catatan Analis")
            .Columns(9).Width = 200
            .Columns.Add(Number, "Keuangan")
            .Columns(10).Width = 110
            .Columns.Add(Number, "Catatan Keu")
            .Columns(11).Width = 200
            .Columns.Add(Number, "Tgl Diperbaharui")
            .Columns(12).Width = 150

            .RowTemplate.Height = 30
        End With
        For a As Integer = 0 To 12
            DgData.Columns(a).ReadOnly = True
            DgData.Columns(a).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
    End Sub

    ''' <summary>
    ''' index counts grid rows separately from the DtTable position a, so it assumes the grid holds
    ''' no rows when the loop starts.
    ''' </summary>
    Sub AddROwDataGajiKP(ByVal DgData As DataGridView)
        index = 0
        Try
            For a As Integer = 0 To DtTable.Rows.Count - 1
                ' DoEvents lets the form repaint while a large table loads row by row.
                My.Application.DoEvents()
                With DgData.Rows
                    .Add(New Object() {a + 1, _
                                         DtTable.Rows(a).Item("no_pengajuan").ToString, _
                                         DtTable.Rows(a).Item("peg").ToString, _
                                         DtTable.Rows(a).Item("unit_kerja").ToString, _
                                         DtTable.Rows(a).Item("nip_peg").ToString, _
                                         ReplaceTanggalViewFULL(DtTable.Rows(a).Item("tgl_entry").ToString), _
                                          DtTable.Rows(a).Item("opt").ToString, DtTable.Rows(a).Item("status").ToString, _
                                         DtTable.Rows(a).Item("analis").ToString, _
                                         DtTable.Rows(a).Item("ket_analis").ToString, _
                                         DtTable.Rows(a).Item("keu").ToString, DtTable.Rows(a).Item("ket_keu").ToString, _
                                        ReplaceTanggalViewFULL(DtTable.Rows(a).Item("last_update").ToString)})
                End With

                DgData.Rows(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                ' The row Tag holds the record's aiu, the id that HpausKP4 deletes by.
                DgData.Rows(index).Tag = DtTable.Rows(a)("aiu").ToString


                ' DISETUJUI rows are lime, DITOLAK rows are red and any other status is white. The
                ' Operator cell (6) is always white text on navy.
                If DtTable.Rows(a)("status").ToString = "DISETUJUI" Then
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.Lime
                ElseIf DtTable.Rows(a)("status").ToString = "DITOLAK" Then
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.Red
                Else
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.White
                End If
                DgData.Rows(index).Cells(6).Style.BackColor = Color.Navy
                DgData.Rows(index).Cells(6).Style.ForeColor = Color.White


                index += 1
            Next
        Catch ex As Exception
            FrmMasterData.Cursor = Cursors.Default
        End Try
        DGSelect(DgData)


    End Sub
    ''' <summary>
    ''' The si_kp4_detail rows with id_relasi = Id are deleted only after the si_kp4 delete reports
    ''' success. The message and refresh appear only when both deletes succeed.
    ''' </summary>
    Sub HpausKP4(ByVal Id As String)
        If Konfirmasi("hapus data pegawai " & NilaiUjiWhare) = True Then
            If ExecuteNonQuery("delete from si_kp4 where aiu='" & AmanSQL(Id) & "'") = True Then
                My.Application.DoEvents()
                If ExecuteNonQuery("delete from si_kp4_detail where id_relasi='" & AmanSQL(Id) & "'") = True Then
                    MsgBox("Data KP4 berhasil dihapus!", MsgBoxStyle.Information, "Pesan")
                    FrmMasterData.RefreshData()
                End If

            End If
        End If
    End Sub

End Module
