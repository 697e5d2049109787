''' <summary>
''' Loads the periodic salary increase records (si_gaji_berkala) into a DataGridView, filtered by
''' the user's role and optionally by a search term, and deletes records. QueryDataGajiBerkala and
''' QueryPencarianDataGajiBerkala each build a WHERE/ORDER BY suffix in the shared NilaiUjiCari.
''' They append it to both Query_Master and Query_Count, so the row query and the count query always
''' filter the same way. DataGajiBerkala rebuilds the grid columns, runs the queries and sets which
''' FrmMasterData buttons and menu items are available. AddROwDataGajiBerkala fills the grid from
''' DtTable in the column order that DataGridGajiBerkala defines.
''' </summary>
Module MdlGajiBerkala
    ''' <summary>
    ''' no_pengajuan is built as 'KGB', then aiu, a dot, then tgl_entry as ddmmyyyy, so aiu 12
    ''' yields "KGB12." followed by eight date digits. The subselects resolve operator, employee
    ''' name, NIP, finance and analyst names from their ids, and give NULL when there is no match.
    ''' </summary>
    Dim Query_Master As String = "SELECT  CONCAT('KGB',AIU,'.',DATE_FORMAT(tgl_entry,'%d%m%Y')) as no_pengajuan, id_peg, gaji_pokok_lama,gaji_pokok,jenis_gapok, aiu,no,prihal,unit_kerja,si_gaji_berkala.akhir_tgl,`tgl_entry`,`last_update`,`staus`,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_gaji_berkala.id_opt) as opt,(SELECT si_pegawai.nama_lengakap FROM si_pegawai WHERE si_pegawai.aiu=si_gaji_berkala.id_peg) as peg,(SELECT si_pegawai.nip FROM si_pegawai WHERE si_pegawai.aiu=si_gaji_berkala.id_peg) as nip_peg,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_gaji_berkala.id_koreksi) as keu,ket_koreksi,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_gaji_berkala.id_analis) as analis ,si_gaji_berkala.ket_analis FROM `si_gaji_berkala` "
    Dim Query_Count As String = "SELECT  count(id_peg) as ct  FROM `si_gaji_berkala` "

    ''' <summary>
    ''' Doubles backslashes first and then single quotes, so "O'Neil" becomes "O''Neil". Doing
    ''' backslashes first keeps the added quote characters from being touched again.
    ''' </summary>
    Private Function AmanSql(ByVal Nilai As String) As String
        Return Replace(Replace(Nilai, "\", "\\"), "'", "''")
    End Function

    Public Sub QueryDataGajiBerkala(ByVal DgData As DataGridView)
        StartPaggin()
        ' The role decides the base filter: ADMIN sees only records it entered (id_opt), SUPER
        ' USER sees all, KEUANGAN sees PROSES and any other role sees KOREKSI; all are newest
        ' first.
        If HakAkses = "ADMIN" Then
            NilaiUjiCari = " where id_opt='" & ID_User & "' order by aiu desc "
        ElseIf HakAkses = "SUPER USER" Then
            NilaiUjiCari = " order by aiu desc "
        ElseIf HakAkses = "KEUANGAN" Then
            NilaiUjiCari = " where staus='PROSES' order by aiu desc "
        Else
            NilaiUjiCari = " where staus='KOREKSI' order by aiu desc "
        End If

        DataGajiBerkala(Query_Master & NilaiUjiCari, DgData, Query_Count & NilaiUjiCari)

        ' The filter choices are reset here, and their order must match the SelectedIndex branches
        ' in QueryPencarianDataGajiBerkala.
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("No. Pengajuan")
            .Items.Add("Nama Pegawai")
            .Items.Add("Unit Kerja")
            .Items.Add("Operator")
            .SelectedIndex = 0
        End With
    End Sub
    Public Sub QueryPencarianDataGajiBerkala(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        ' Each prefix ends in "where" or "and" so that the search condition below can be appended
        ' directly to it.
        If HakAkses = "ADMIN" Then
            NilaiUjiCari = " where id_opt='" & ID_User & "' and"
        ElseIf HakAkses = "SUPER USER" Then
            NilaiUjiCari = " where"
        ElseIf HakAkses = "KEUANGAN" Then
            NilaiUjiCari = " where staus='PROSES' and "
        Else
            NilaiUjiCari = " where staus='KOREKSI' and "
        End If

        If FrmMasterData.CbFilter.SelectedIndex = 0 Then
            ' The search text is uppercased. This matches here without uppercasing the column
            ' because no_pengajuan holds only "KGB", digits and a dot.
            NilaiUjiCari &= "  CONCAT('KGB',AIU,'.',DATE_FORMAT(tgl_entry,'%d%m%Y')) like '%" & AmanSql(UCase(ValueCari)) & "%'" & " order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 1 Then
            NilaiUjiCari &= "   ucase((SELECT si_pegawai.nama_lengakap FROM si_pegawai WHERE si_pegawai.aiu=si_gaji_berkala.id_peg)) like'%" & AmanSql(UCase(ValueCari)) & "%'" & " order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 2 Then
            NilaiUjiCari &= "   ucase(unit_kerja) like'%" & AmanSql(UCase(ValueCari)) & "%'" & " order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 3 Then
            NilaiUjiCari &= "   ucase((SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_gaji_berkala.id_opt)) like'%" & AmanSql(UCase(ValueCari)) & "%'" & " order by aiu desc"
        End If

        DataGajiBerkala(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)
    End Sub
    Public Sub DataGajiBerkala(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DataGridGajiBerkala(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)

        ' Add and Edit buttons are switched off for this data view whatever the role.
        Block32_Tombol(FrmMasterData.BtnUbah, False)
        Block32_Tombol(FrmMasterData.BtnTambah, False)

        FrmMasterData.PrintOutToolStripMenuItem.Visible = True
        FrmMasterData.ProsesToolStripMenuItem.Visible = True
        FrmMasterData.ToolStripMenuItem1.Visible = True

        ' These lines only ever set Enabled to False. For KEUANGAN or ANALIS the item keeps
        ' whatever Enabled state it already had.
        If Not HakAkses = "KEUANGAN" Then FrmMasterData.PrintOutToolStripMenuItem.Enabled = False
        If Not HakAkses = "ANALIS" Then FrmMasterData.ToolStripMenuItem1.Enabled = False
    End Sub
    Sub DataGridGajiBerkala(ByVal DgData As DataGridView)
        ' Columns are rebuilt from scratch on every load, and their positions 0–17 must stay in
        ' step with the argument order in AddROwDataGajiBerkala.
        DgData.Columns.Clear()

        With DgData
            .Columns.Add(Number, "No.")
            .Columns.Item(0).Width = 40
            .Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .Columns.Add(Number, "No. Pengajuan")
            .Columns.Item(1).Width = 130

            .Columns.Add(Number, "Nama Pegawai")
            .Columns.Item(2).Width = 200
            ' Freezing column 1 also freezes column 0 to its left, so the row number and No.
            ' Pengajuan stay visible while scrolling horizontally.
            .Columns.Item(1).Frozen = True

            .Columns.Add(Number, "Unit Kerja")
            .Columns.Item(3).Width = 250

            .Columns.Add(Number, "NIP")
            .Columns.Item(4).Width = 130

            .Columns.Add(Number, "Nomor")
            .Columns.Item(5).Width = 130

            .Columns.Add(Number, "Prihal")
            .Columns.Item(6).Width = 200

            .Columns.Add(Number, "Tanggal")
            .Columns.Item(7).Width = 150

            .Columns.Add(Number, "Operator")
            .Columns.Item(8).Width = 110

            .Columns.Add(Number, "Status")
            .Columns.Item(9).Width = 80

            .Columns.Add(Number, "Gaji Pokok Lama")
            .Columns.Item(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns.Add(Number, "Gaji Pokok Baru")
            .Columns.Item(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            .Columns.Add(Number, "TMT KGB YAD")

            .Columns.Add(Number, "Analis")
            .Columns.Item(13).Width = 110

            .Columns.Add(Number, "Catatan Analis")
            .Columns.Item(14).Width = 200

            .Columns.Add(Number, "Keuangan")
            .Columns.Item(15).Width = 110

            .Columns.Add(Number, "Catatan Keu")
            .Columns.Item(16).Width = 200

            .Columns.Add(Number, "Tgl Diperbaharui")
            .Columns.Item(17).Width = 150

            .RowTemplate.Height = 30
        End With

        ' Every column is made read-only, so the grid is display-only.
        For I As Integer = 0 To DgData.Columns.Count - 1
            DgData.Columns(I).ReadOnly = True
            DgData.Columns(I).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
    End Sub
    Sub AddROwDataGajiBerkala(ByVal DgData As DataGridView)
        ' index is used to reach the row just added. It equals asd only when the grid held no rows
        ' before the loop.
        index = 0

        Try
            For asd As Integer = 0 To DtTable.Rows.Count - 1
                ' DoEvents runs on each row so the form keeps repainting while large result sets
                ' are added.
                My.Application.DoEvents()

                ' Money values go through ValueMoney and dates through the ReplaceTanggal helpers.
                ' Everything else is shown as the raw string, so NULL columns appear as empty
                ' text.
                DgData.Rows.Add(asd + 1,
                                DtTable.Rows(asd)("no_pengajuan").ToString(),
                                DtTable.Rows(asd)("peg").ToString(),
                                DtTable.Rows(asd)("unit_kerja").ToString(),
                                DtTable.Rows(asd)("nip_peg").ToString(),
                                DtTable.Rows(asd)("no").ToString(),
                                DtTable.Rows(asd)("prihal").ToString(),
                                ReplaceTanggalViewFULL(DtTable.Rows(asd)("tgl_entry").ToString()),
                                DtTable.Rows(asd)("opt").ToString(),
                                DtTable.Rows(asd)("staus").ToString(),
                                ValueMoney(DtTable.Rows(asd)("gaji_pokok_lama").ToString()),
                                ValueMoney(DtTable.Rows(asd)("gaji_pokok").ToString()),
                                ReplaceTanggalReport(DtTable.Rows(asd)("akhir_tgl").ToString()),
                                DtTable.Rows(asd)("analis").ToString(),
                                DtTable.Rows(asd)("ket_analis").ToString(),
                                DtTable.Rows(asd)("keu").ToString(),
                                DtTable.Rows(asd)("ket_koreksi").ToString(),
                                ReplaceTanggalViewFULL(DtTable.Rows(asd)("last_update").ToString()))

                DgData.Rows(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                ' The row Tag holds aiu, and cell Tags hold jenis_gapok, raw akhir_tgl and id_peg.
                ' This keeps the raw values on the row without showing them.
                DgData.Rows(index).Tag = DtTable.Rows(asd)("aiu").ToString()
                DgData.Rows(index).Cells(0).Tag = DtTable.Rows(asd)("jenis_gapok").ToString()
                DgData.Rows(index).Cells(1).Tag = DtTable.Rows(asd)("akhir_tgl").ToString()
                DgData.Rows(index).Cells(2).Tag = DtTable.Rows(asd)("id_peg").ToString()

                ' Status picks the row colour: DISETUJUI is lime, DITOLAK is red and any other
                ' value is white.
                If DtTable.Rows(asd)("staus").ToString() = "DISETUJUI" Then
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.Lime
                ElseIf DtTable.Rows(asd)("staus").ToString() = "DITOLAK" Then
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.Red
                Else
                    DgData.Rows(index).DefaultCellStyle.BackColor = Color.White
                End If

                ' The Operator column is always shown white-on-navy, whatever the status colour.
                DgData.Rows(index).Cells(8).Style.BackColor = Color.Navy
                DgData.Rows(index).Cells(8).Style.ForeColor = Color.White

                index += 1
            Next
        Catch ex As Exception
            FrmMasterData.Cursor = Cursors.Default
        End Try

        DGSelect(DgData)
    End Sub
    Public Sub HapusDataGajiBerkala(ByVal Id As String)
        ' The confirmation text uses NilaiUjiWhare, not Id. The record actually deleted is the one
        ' matching Id.
        If Konfirmasi("hapus data pegawai " & NilaiUjiWhare) Then
            ' Id is escaped and quoted as a string. The grid is reloaded only when ExecuteNonQuery
            ' reports success.
            If ExecuteNonQuery("delete from si_gaji_berkala where aiu='" & AmanSql(Id) & "'") Then
                My.Application.DoEvents()
                MsgBox("Data gaji berkala berhasil dihapus!", vbInformation, "Pesan")
                FrmMasterData.RefreshData()
            End If
        End If
    End Sub
End Module
