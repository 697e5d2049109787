''' <summary>
''' One grid window for every list. Number_Menu (set by FrmHome) picks the list: 1 users, 2 KGB
''' requests, 3 KP4 requests, 4 data corrections, 5 honorary staff, 6 lecturer census, 7 to 9
''' staff by kind, 10 combo values.
''' </summary>
Public Class FrmMasterData
    Public StExport As Boolean

    ''' <summary>
    ''' Number_Menu is compared as a string, so a value outside these cases leaves the title and the
    ''' grid as they were; the wait cursor covers the whole query.
    ''' </summary>
    Private Sub FrmMasterData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Select Case Number_Menu
            Case "1" : Me.Text = "Data Pengguna" : QueryDataUser(DgData)
            Case "2" : Me.Text = "Data Gaji Berkala" : QueryDataGajiBerkala(DgData)
            Case "3" : Me.Text = "Data KP4" : QueryDataGajiKP(DgData)
            Case "4" : Me.Text = "Data Koreksi" : QueryDataPengaduan(DgData)
            Case "5" : Me.Text = "Data Pegawai Honorer" : QueryDataHonor(DgData)
            Case "6" : Me.Text = "Data Pendataan Dosen" : QueryDataPendataanDosenYayasan(DgData)
            Case "10" : Me.Text = "Data Combo Box" : QueryDataPendukung(DgData)
            ' Lists 7 to 9 share one query, and JenisPegawai turns the number into the kind, so
            ' list 8, for example, is titled "Data Pegawai DPK" and filtered on jenis='DPK'.
            Case "7", "8", "9" : Me.Text = "Data Pegawai " & JenisPegawai() : QueryDataPegawai(DgData)
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fills the grid from DtTable through the list's AddROwData*.
    ''' </summary>
    Public Sub Addrow()
        ' Clearing first makes a loaded page replace the grid's rows instead of adding to them.
        DgData.Rows.Clear()
        Select Case Number_Menu
            Case "1" : AddROwDataUser(DgData)
            Case "2" : AddROwDataGajiBerkala(DgData)
            Case "3" : AddROwDataGajiKP(DgData)
            Case "4" : AddROwDataPengaduan(DgData)
            Case "5" : AddROwDataHonor(DgData)
            Case "6" : AddROwDataPendataanDosenYayasan(DgData)
            Case "10" : AddROwDataPendukung(DgData)
            Case "7", "8", "9" : AddROwDataPegawai(DgData)
        End Select
        ' Page, JumPage and JumROw are the shared paging state, so the label reads, for example,
        ' "Halaman 2 dari 5  |  Jumlah data : 48".
        LblHalaman.Text = "Halaman " & Page & " dari " & JumPage & "  |  Jumlah data : " & JumROw
    End Sub

    ''' <summary>
    ''' Reloads the current page (Start and Page kept) with the last query and its count.
    ''' </summary>
    Public Sub AddrowPage()
        ' The Data* calls do not call StartPaggin, unlike the Query* and QueryPencarian* builders
        ' in the shown modules, so the offset and page number survive the reload.
        Select Case Number_Menu
            Case "1" : DataUser(QueryUJI, DgData, QueryCt)
            Case "2" : DataGajiBerkala(QueryUJI, DgData, QueryCt)
            Case "3" : DataGajiKP(QueryUJI, DgData, QueryCt)
            Case "4" : DataPengaduan(QueryUJI, DgData, QueryCt)
            Case "5" : DataHonor(QueryUJI, DgData, QueryCt)
            Case "6" : DataPendataanDosenYayasan(QueryUJI, DgData, QueryCt)
            Case "10" : DataPendukung(QueryUJI, DgData, QueryCt)
            Case "7", "8", "9" : DataPegawai(QueryUJI, DgData, QueryCt)
        End Select
    End Sub

    ''' <summary>
    ''' Because this only reruns the last query, a refresh keeps both the current page and any
    ''' active search filter.
    ''' </summary>
    Public Sub RefreshData()
        AddrowPage()
    End Sub

    Private Sub TxtCari_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCari.KeyDown
        ' Only Enter runs a search. The shown search builders call StartPaggin first, so every
        ' search begins again at its first page.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Select Case Number_Menu
            Case "1" : QueryPencarianDataUser(DgData, TxtCari.Text)
            Case "2" : QueryPencarianDataGajiBerkala(DgData, TxtCari.Text)
            Case "3" : QueryPencarianDataGajiKP(DgData, TxtCari.Text)
            Case "4" : QueryPencarianDataPengaduan(DgData, TxtCari.Text)
            Case "5" : QueryPencarianDataHonor(DgData, TxtCari.Text)
            Case "6" : QueryPencarianDataPendataanDosenYayasan(DgData, TxtCari.Text)
            Case "10" : QueryPencarianDataPendukung(DgData, TxtCari.Text)
            Case "7", "8", "9" : QueryPencarianDataPegawai(DgData, TxtCari.Text)
        End Select
    End Sub

    Private Sub BtnSebelumnya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSebelumnya.Click
        ' The first page has no predecessor. Start steps back by one page of rows: with 25 rows a
        ' page, page 3 at Start 50 becomes page 2 at Start 25.
        If Page <= 1 Then Exit Sub
        Page = Page - 1
        Start = Start - JumRowDatagrid
        AddrowPage()
    End Sub

    Private Sub BtnBerikutnya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBerikutnya.Click
        ' This stops paging past the last page that the count query reported. Start then advances
        ' by one page of rows.
        If Page >= JumPage Then Exit Sub
        Page = Page + 1
        Start = Start + JumRowDatagrid
        AddrowPage()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Loads every row of the current query into the grid, numbered from 1, exports it, then shows
    ''' the page that was shown before.
    ''' </summary>
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        ' Awal keeps the offset so that the grid can go back to the page the user was looking at.
        Dim Awal As Integer = Start
        Start = 0
        ' StExport is raised just before the reload whose rows Export_Excel takes from the grid.
        StExport = True
        AddrowPage()
        Export_Excel(DgData, Me.Text)
        Start = Awal
        AddrowPage()
    End Sub

    ''' <summary>
    ''' True when a row is picked; CekNoUrut clears the selection after each load.
    ''' </summary>
    Private Function BarisDipilih() As Boolean
        ' A grid keeps a current row even when nothing is highlighted, so the check also requires
        ' the row to be selected.
        Return DgData.CurrentRow IsNot Nothing AndAlso DgData.CurrentRow.Selected
    End Function

    ''' <summary>
    ''' Lists 2 to 6 have no case here, so for them the button only reloads the page.
    ''' </summary>
    Private Sub BtnTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTambah.Click
        Select Case Number_Menu
            Case "1" : FrmPenngguna.TambahData()
            Case "10" : FrmTambahComboBox.Tambahdata()
            ' The id 0 and "Unit-Pusat" match Query_Master's fallback home base for staff outside
            ' YAYASAN, and "Torlalio-I" below is its fallback for YAYASAN.
            Case "7", "8" : FrmPegawai.TambahData(JenisPegawai(), 0, "Unit-Pusat")
            Case "9" : FrmPegwaiYaysan.TambahData(JenisPegawai(), 0, "Torlalio-I")
        End Select
        ' Reloading the current page once the call returns shows any row the form added.
        RefreshData()
    End Sub

    Private Sub BtnUbah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUbah.Click
        If Not BarisDipilih() Then Exit Sub
        Select Case Number_Menu
            Case "1" : FrmPenngguna.CariDataUbah(DgData.CurrentRow.Tag, True)
            Case "10" : FrmTambahComboBox.CariUbah(DgData.CurrentRow.Tag)
            ' The cell tags are those AddROwDataPegawai writes: Cells(1) holds the unit_kerja
            ' number and Cells(2) the home base name.
            Case "7", "8" : FrmPegawai.CariUbah(DgData.CurrentRow.Tag, JenisPegawai(), DgData.CurrentRow.Cells(1).Tag, DgData.CurrentRow.Cells(2).Tag)
            Case "9" : FrmPegwaiYaysan.CariUbah(DgData.CurrentRow.Tag, JenisPegawai(), DgData.CurrentRow.Cells(1).Tag, DgData.CurrentRow.Cells(2).Tag)
        End Select
        RefreshData()
    End Sub

    Private Sub BtnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHapus.Click
        If Not BarisDipilih() Then Exit Sub
        Dim Baris As DataGridViewRow = DgData.CurrentRow
        ' Deleting is offered for lists 1 to 6; the staff and combo lists disable BtnHapus when
        ' they load.
        Select Case Number_Menu
            Case "1" : HapusDataUser(Baris.Tag)
            Case "2" : HapusDataGajiBerkala(Baris.Tag)
            Case "3" : HpausKP4(Baris.Tag)
            ' A data correction is deleted by its row key together with the extra key kept in its
            ' first cell's tag.
            Case "4" : HapusDataPengaduan(Baris.Tag, Baris.Cells(0).Tag)
            Case "5" : HapusDataHonor(Baris.Tag)
            Case "6" : HapusDataPendataanDosenYayasan(Baris.Tag)
        End Select
    End Sub

    Private Sub BtnRelasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRelasi.Click
        ' This opens the logged-in user's own record by ID_User, passing False where BtnUbah
        ' passes True.
        FrmPenngguna.CariDataUbah(ID_User, False)
    End Sub

    ''' <summary>
    ''' The review of a request; Cari offers the analyst's or finance's choices by HakAkses. The
    ''' row's cells and tags are those AddROwDataGajiBerkala and AddROwDataGajiKP write.
    ''' </summary>
    Private Sub ProsesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProsesToolStripMenuItem.Click, ToolStripMenuItem1.Click
        If Not BarisDipilih() Then Exit Sub
        Dim Baris As DataGridViewRow = DgData.CurrentRow
        ' Only the KGB and KP4 lists have a review form; on any other list the choice just reloads
        ' the page.
        Select Case Number_Menu
            Case "2" : FrmKoreksiGajiBerkala.Cari(Baris.Tag, Baris.Cells(2).Value, Baris.Cells(4).Value, Baris.Cells(5).Value, Baris.Cells(6).Value, Baris.Cells(11).Value, Baris.Cells(1).Tag, Baris.Cells(0).Tag, Baris.Cells(2).Tag)
            Case "3" : FrmKoreksiKP4.Cari(Baris.Tag, Baris.Cells(2).Value, Baris.Cells(4).Value)
        End Select
        RefreshData()
    End Sub

    Private Sub RincianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RincianToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        FrmPegawai_update.CariUbah_Koreksi(DgData.CurrentRow.Tag)
        RefreshData()
    End Sub

    Private Sub ValidasiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidasiToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        ValidasiDataPendataanDosenYayasan(DgData.CurrentRow.Tag)
    End Sub

    ''' <summary>
    ''' A staff row's detail (the Yaysan form for Yayasan staff), editable when the role may edit
    ''' the list (BtnUbah, as HakAksesTombol left it); the cells' tags are those AddROwDataPegawai
    ''' writes.
    ''' </summary>
    Private Sub DgData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgData.CellDoubleClick
        ' A RowIndex of -1 is the header row, which carries no record.
        If e.RowIndex < 0 Then Exit Sub
        Select Case Number_Menu
            ' BtnUbah.Enabled is passed on, so a role that cannot edit the list gets a read-only
            ' detail.
            Case "7", "8" : FrmDetailPegawaiMaster.Detail(DgData.Rows(e.RowIndex).Tag, BtnUbah.Enabled)
            Case "9" : FrmDetailPegawaiYaysan.Detail(DgData.Rows(e.RowIndex).Tag, BtnUbah.Enabled)
        End Select
    End Sub

    Private Sub MutasiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MutasiToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        ' The moving form takes the row key together with the jenis, unit_kerja and home base name
        ' tags that AddROwDataPegawai set.
        FrmMutasiDosen.CariUbah(DgData.CurrentRow.Tag, DgData.CurrentRow.Cells(0).Tag, DgData.CurrentRow.Cells(1).Tag, DgData.CurrentRow.Cells(2).Tag)
        RefreshData()
    End Sub

    Private Sub KP4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KP4ToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        FrmKP4.BuatKP4(DgData.CurrentRow.Tag)
    End Sub

    ''' <summary>
    ''' The picked request (row Tag = its aiu) in the report viewer. KGB: the decree's row of
    ''' Berkala from the request and its staff, the amounts also in words (Terbilang); what the
    ''' program holds nowhere (official, regulation, copies) stays empty. KP4: the KP4 form; masa
    ''' kerja seluruhnya adds up as FrmKP4 does, anak counts the family rows of a child.
    ''' </summary>
    Private Sub PrintOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintOutToolStripMenuItem.Click
        If Not BarisDipilih() Then Exit Sub
        ' The tag is text. Val reads the leading number and gives 0 for text that is not a number,
        ' so only an integer is joined into the SQL below.
        Dim Id As Integer = CInt(Val(DgData.CurrentRow.Tag))
        Dim Data As New DbReport
        Dim Laporan As CrystalDecisions.CrystalReports.Engine.ReportClass
        ' Any list other than KGB gets the KP4 report.
        If Number_Menu = "2" Then
            Laporan = New CrBerkala
            ' NoPengajuan is built as "KGB", the aiu, a dot and the entry date as eight digits
            ' (day, month, year), so aiu 15 begins "KGB15.". If no row is found, Berkala stays
            ' empty.
            If SqlDaAdapter("SELECT k.no as NoSK,k.prihal as Prihal,p.nama_lengakap as Nama,p.nip as NIP,p.golongan_aktif as `Pangkat/Gol`,k.unit_kerja as UnitKerja,k.gaji_pokok_lama as GajiPokokLama,k.gaji_pokok as Gajibaru,k.jenis_gapok as DalamGolongan,k.akhir_tgl as Yad,k.staus as Status,CONCAT('KGB',k.aiu,'.',DATE_FORMAT(k.tgl_entry,'%d%m%Y')) as NoPengajuan FROM si_gaji_berkala k LEFT JOIN si_pegawai p ON p.aiu=k.id_peg WHERE k.aiu=" & Id, "kgb") AndAlso DtTable.Rows.Count > 0 Then
                Dim Baris As DataRow = Data.Berkala.NewRow()
                ' Each selected alias is copied as text into the column of the same name, so every
                ' alias in the query needs a matching Berkala column.
                For Each Kolom As DataColumn In DtTable.Columns
                    Baris(Kolom.ColumnName) = DtTable.Rows(0)(Kolom.ColumnName).ToString
                Next
                ' The amounts are spelled out before ValueMoney overwrites them, because Terbilang
                ' reads the plain number through Val.
                Baris("Hurup") = Trim(Terbilang(Val(Baris("GajiPokokLama")))) & " Rupiah"
                Baris("Huruf") = Trim(Terbilang(Val(Baris("Gajibaru")))) & " Rupiah"
                Baris("GajiPokokLama") = ValueMoney(Baris("GajiPokokLama"))
                Baris("Gajibaru") = ValueMoney(Baris("Gajibaru"))
                Baris("Yad") = ReplaceTanggalView(Baris("Yad"))
                Data.Berkala.Rows.Add(Baris)
            End If
        Else
            Laporan = New CrKP4
            If SqlDaAdapter("SELECT p.nip,p.nama_lengakap,CONCAT(IFNULL(p.kota_lahir,''),'/ ',IFNULL(DATE_FORMAT(p.tgl_lahir,'%d %b %Y'),'')) as ttl,p.agama,k.status_peg,k.jabatan_struktural,k.fungsional,k.pangkat_gol,k.unit_kerja,p.jekel,k.masa_kerja_awal_tahun as a1,k.masa_kerja_awal_bulan as b1,k.masa_kerja_tambahan_tahun as a2,k.masa_kerja_tambahan_bulan as b2,k.gapok,p.alamat,k.pekerjaan_lain,k.penghasilan,k.pensiun,(SELECT count(*) FROM si_kp4_detail d WHERE d.id_relasi=k.aiu AND d.status_kel LIKE 'Anak%') as anak FROM si_kp4 k LEFT JOIN si_pegawai p ON p.aiu=k.id_peg WHERE k.aiu=" & Id, "kp4") AndAlso DtTable.Rows.Count > 0 Then
                Dim r As DataRow = DtTable.Rows(0)
                ' Rows.Add fills the columns by position, so this order must follow KP4's columns.
                ' Years and months are summed separately without carrying: 5 years 8 months plus 2
                ' years 6 months gives 7 and 14.
                Data.KP4.Rows.Add(r("nip"), r("nama_lengakap"), r("ttl"), r("agama"), r("status_peg"), r("jabatan_struktural"), r("fungsional"), r("pangkat_gol"), r("unit_kerja"), r("jekel"), r("a1"), r("b1"), r("a2"), r("b2"), Val(r("a1").ToString) + Val(r("a2").ToString), Val(r("b1").ToString) + Val(r("b2").ToString), ValueMoney(r("gapok").ToString), r("alamat"), r("pekerjaan_lain"), ValueMoney(r("penghasilan").ToString), ValueMoney(r("pensiun").ToString), r("anak"))
            End If
            ' The family rows are read in entry order (aiu), even when the header query found no
            ' row.
            If SqlDaAdapter("SELECT nama_keluarga,tgl_lahir,tgl_menikah,pekeraan,status_kel FROM si_kp4_detail WHERE id_relasi=" & Id & " ORDER BY aiu", "kp4d") Then
                For i = 0 To DtTable.Rows.Count - 1
                    ' Each family row gets a running number ahead of its five values, starting at
                    ' 1.
                    Data.KP4Detail.Rows.Add(New Object() {i + 1}.Concat(DtTable.Rows(i).ItemArray).ToArray())
                Next
            End If
        End If
        ' The data must be set before the report becomes the viewer's source, because the viewer's
        ' ReportSource setter reads the rows at once.
        Laporan.SetDataSource(Data)
        FrmReportViewer.CrystalReportViewer1.ReportSource = Laporan
        FrmReportViewer.ShowDialog()
    End Sub

    ''' <summary>
    ''' A right click on a row picks it and opens the row's own menu (KlikKananBaris).
    ''' </summary>
    Private Sub DgData_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DgData.CellMouseDown
        KlikKananBaris(sender, e)
    End Sub

    Private Sub FrmMasterData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
