Module MdlPegawai
    ''' <summary>
    ''' Staff of one kind (si_pegawai.jenis). Left without WHERE or ORDER BY so callers append the
    ''' kind's filter and sort. home_base names unit_kerja's university; 0 or no match is the
    ''' central unit, named as the Detail queries name it.
    ''' </summary>
    Dim Query_Master As String = "select aiu,jenis,nip,nama_lengakap,nidn_nidk,jekel,golongan_aktif,kota_lahir,DATE_FORMAT(tgl_lahir,'%d %b %Y') as tgl_lahir,email,no_telpon,st_peg,unit_kerja," & _
                                 "IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),IF(jenis='YAYASAN','Torlalio-I','Unit-Pusat')) as home_base," & _
                                 "(select si_pengguna.nama FROM si_pengguna WHERE si_pengguna.aiu=si_pegawai.id_opt) as opt,DATE_FORMAT(last_update,'%a, %d %b %Y %H:%i:%s') as last_update from si_pegawai"
    Dim Query_Count As String = "select count(aiu) as ct from si_pegawai"

    ''' <summary>
    ''' The kind that FrmMasterData's Number_Menu means: 7 STRUKTURAL, 8 DPK, 9 YAYASAN.
    ''' </summary>
    Function JenisPegawai() As String
        Select Case Number_Menu
            Case "7" : Return "STRUKTURAL"
            Case "8" : Return "DPK"
            Case Else : Return "YAYASAN"
        End Select
    End Function

    Sub QueryDataPegawai(ByVal DgData As DataGridView)
        StartPaggin()
        NilaiUjiCari = " where jenis='" & JenisPegawai() & "' order by aiu desc"
        DataPegawai(Query_Master & NilaiUjiCari, DgData, Query_Count & NilaiUjiCari)
        ' Item order must match the SelectedIndex checks in QueryPencarianDataPegawai.
        With FrmMasterData.CbFilter
            .Items.Clear()
            .Items.Add("Nama Pegawai")
            .Items.Add("NIP")
            .Items.Add("Home Base")
            .SelectedIndex = 0
        End With
    End Sub

    Sub QueryPencarianDataPegawai(ByVal data As DataGridView, ByVal ValueCari As String)
        StartPaggin()
        Dim CariAman As String = UCase(Replace(Replace(ValueCari, "\", "\\"), "'", "''"))
        NilaiUjiCari = " where jenis='" & JenisPegawai() & "' and "
        If FrmMasterData.CbFilter.SelectedIndex = 1 Then
            NilaiUjiCari &= "nip like '%" & CariAman & "%' order by aiu desc"
        ElseIf FrmMasterData.CbFilter.SelectedIndex = 2 Then
            ' The alias cannot be used in WHERE, so the name subquery is repeated.
            NilaiUjiCari &= "ucase(IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),IF(jenis='YAYASAN','Torlalio-I','Unit-Pusat'))) like '%" & CariAman & "%' order by aiu desc"
        Else
            NilaiUjiCari &= "ucase(nama_lengakap) like '%" & CariAman & "%' order by aiu desc"
        End If
        DataPegawai(Query_Master & NilaiUjiCari, data, Query_Count & NilaiUjiCari)
    End Sub

    ''' <summary>
    ''' Staff rows are not deleted from the list, so BtnHapus stays blocked; the row's context menu
    ''' offers moving the home base and a new KP4.
    ''' </summary>
    Sub DataPegawai(ByVal Query As String, ByVal DgData As DataGridView, ByVal QueryCount As String)
        DataGridPegawai(DgData)
        ProsesQueryExecuteDataSET(Query, DgData, QueryCount)
        Block32_Tombol(FrmMasterData.BtnHapus, False)
        FrmMasterData.MutasiToolStripMenuItem.Visible = True
        FrmMasterData.KP4ToolStripMenuItem.Visible = True
    End Sub

    Sub DataGridPegawai(ByVal DgData As DataGridView)
        DgData.Columns.Clear()
        With DgData
            .Columns.Add(Number, "No.")
            .Columns(0).Width = 40
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Add(Number, "Nama Pegawai")
            .Columns(1).Width = 200
            .Columns(1).Frozen = True
            .Columns.Add(Number, "NIP")
            .Columns(2).Width = 150
            .Columns.Add(Number, "NIDN/NIDK")
            .Columns(3).Width = 110
            .Columns.Add(Number, "Jenis Kelamin")
            .Columns(4).Width = 90
            .Columns.Add(Number, "Golongan")
            .Columns(5).Width = 80
            .Columns.Add(Number, "Home Base")
            .Columns(6).Width = 200
            .Columns.Add(Number, "Kota - Tanggal Lahir")
            .Columns(7).Width = 180
            .Columns.Add(Number, "Email")
            .Columns(8).Width = 160
            .Columns.Add(Number, "No. Telpon")
            .Columns(9).Width = 110
            .Columns.Add(Number, "Operator")
            .Columns(10).Width = 110
            .Columns.Add(Number, "Tgl Diperbaharui")
            .Columns(11).Width = 160
            .RowTemplate.Height = 30
        End With
        ' The bound 11 must match the 12 columns added above.
        For a As Integer = 0 To 11
            DgData.Columns(a).ReadOnly = True
            DgData.Columns(a).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Next
    End Sub

    Sub AddROwDataPegawai(ByVal DgData As DataGridView)
        index = 0
        Try
            For a As Integer = 0 To DtTable.Rows.Count - 1
                My.Application.DoEvents()
                With DtTable.Rows(a)
                    DgData.Rows.Add(New Object() {a + 1, .Item("nama_lengakap").ToString, .Item("nip").ToString, .Item("nidn_nidk").ToString, .Item("jekel").ToString, _
                                                  .Item("golongan_aktif").ToString, .Item("home_base").ToString, .Item("kota_lahir").ToString & " - " & .Item("tgl_lahir").ToString, _
                                                  .Item("email").ToString, .Item("no_telpon").ToString, .Item("opt").ToString, .Item("last_update").ToString})
                    DgData.Rows(index).ContextMenuStrip = FrmMasterData.ContextMenuStrip1
                    DgData.Rows(index).Tag = .Item("aiu").ToString
                    ' Cell tags keep what the staff forms take: Cells(0) jenis, Cells(1) unit_kerja,
                    ' Cells(2) the home base name.
                    DgData.Rows(index).Cells(0).Tag = .Item("jenis").ToString
                    DgData.Rows(index).Cells(1).Tag = Val(.Item("unit_kerja").ToString)
                    DgData.Rows(index).Cells(2).Tag = .Item("home_base").ToString
                    ' An inactive member (st_peg "False") is highlighted as in the honorary list.
                    If .Item("st_peg").ToString = "False" Then DgData.Rows(index).DefaultCellStyle.BackColor = Color.OrangeRed
                End With
                index += 1
            Next
        Catch ex As Exception
            FrmMasterData.Cursor = Cursors.Default
        End Try
        DGSelect(DgData)
    End Sub
End Module
