' Lets the user pick a year and then shows one of three employee reports (KGB, pangkat or BUP) for
' that year. TampilData stores the menu number in NoMenu, fills ComboBox1 with the distinct years
' of the matching date column and opens the form modally only for numbers 1 to 3. Button1_Click
' then uses NoMenu to pick a report routine. Each routine fills a fresh DbReport dataset with one
' header row and one detail row per employee, binds it to a CrLaporan report and shows it in
' FrmReportViewer. Every query's rows are read from the shared DtTable right after SqlDaAdapter
' returns True.
Imports System.Windows.Forms
Public Class FrmSelectTahun
    ''' <summary>
    ''' Set only by TampilData. Any value other than 1, 2 or 3 makes Button1_Click run no report.
    ''' </summary>
    Private NoMenu As Integer
    ''' <summary>
    ''' Second argument to SqlDaAdapter in the report routines, built from the selected year plus a
    ''' suffix, e.g. "2024" becomes "2024KGB".
    ''' </summary>
    Private Tabel As String

    ''' <summary>
    ''' Nomor 1, 2 and 3 select the KGB, pangkat and BUP year lists. The wait cursor on FrmHome
    ''' covers the query time.
    ''' </summary>
    Public Sub TampilData(ByVal Nomor As Integer)
        FrmHome.Cursor = Cursors.WaitCursor
        ' Clearing first stops years from a previous call piling up in the list.
        ComboBox1.Items.Clear()
        NoMenu = Nomor
        If Nomor = 1 Then
            Text = "Tahun KGB"
            TahunKGB()
        ElseIf Nomor = 2 Then
            Text = "Tahun Kenaikan Pangkat"
            TahunPANGAKT()
        ElseIf Nomor = 3 Then
            Text = "Tahun BUP"
            TahunBUP()
        Else
            Text = ""
        End If
        FrmHome.Cursor = Cursors.Default
        ' The cursor is reset before ShowDialog because ShowDialog blocks until the form closes.
        ' An empty caption marks an unknown menu number, so the form stays hidden.
        If Not Text = "" Then ShowDialog()
    End Sub

    Private Sub FrmSelectTahun_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FrmSelectTahun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackgroundImage = My.Resources.resize_img
    End Sub

    Private Sub TahunKGB()
        ' Grouping on year() with ASC gives one row per distinct year in ascending order. Only
        ' employees with st_peg and ck_kgb set to 'True' count. If the query fails, the list stays
        ' empty.
        If SS_001_Database.SqlDaAdapter("SELECT year(si_pegawai.kgb_yad) as th FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_kgb='True' GROUP BY year(si_pegawai.kgb_yad) ASC", "kgb") = True Then
            For i = 0 To DtTable.Rows.Count - 1
                ComboBox1.Items.Add(DtTable.Rows(i)("th").ToString)
            Next
        End If
    End Sub

    Private Sub TahunPANGAKT()
        ' Same as TahunKGB, but it uses pangkat_yad and the ck_pangkat flag.
        If SS_001_Database.SqlDaAdapter("SELECT year(si_pegawai.pangkat_yad) as th FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_pangkat='True' GROUP BY year(si_pegawai.pangkat_yad) ASC", "pky") = True Then
            For i = 0 To DtTable.Rows.Count - 1
                ComboBox1.Items.Add(DtTable.Rows(i)("th").ToString)
            Next
        End If
    End Sub

    Private Sub TahunBUP()
        ' Same as TahunKGB, but it uses bup_akhir and the ck_bup flag.
        If SS_001_Database.SqlDaAdapter("SELECT year(si_pegawai.bup_akhir) as th FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_bup='True' GROUP BY year(si_pegawai.bup_akhir) ASC", "bup") = True Then
            For i = 0 To DtTable.Rows.Count - 1
                ComboBox1.Items.Add(DtTable.Rows(i)("th").ToString)
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text.Trim = "" Then
            PesanTidakBolehKosong("Tanggl")
            ComboBox1.Select()
        Else
            ' Answering No leaves the form open with the cursor unchanged.
            If MsgBox("Kami membutuhkan waktu beberapa detik untuk mempersiapkan laporan yang anda inginkan, bersediakah anda menunggu ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Konfirmasi") = MsgBoxResult.No Then Return
            Cursor = Cursors.WaitCursor
            FrmHome.Cursor = Cursors.WaitCursor
            ' Each report routine shows a modal viewer, so these calls return only after the user
            ' closes the report.
            If NoMenu = 1 Then TampilREPORTKGB(ComboBox1.Text)
            If NoMenu = 2 Then TampilREPORTPangkat(ComboBox1.Text)
            If NoMenu = 3 Then TampilREPORTBUP(ComboBox1.Text)
            Close()
            Cursor = Cursors.Default
            FrmHome.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Builds the KGB report for the chosen year and disposes of it once the viewer closes.
    ''' </summary>
    Private Sub TampilREPORTKGB(ByVal Tahun As String)
        Dim rpteports As New CrLaporan
        Dim sdss As New DbReport

        sdss.Master_Report.Rows.Clear()
        sdss.TbLaporan_Detail.Rows.Clear()

        Tabel = ComboBox1.Text & "KGB"

        ' One header row: title with the year on a second line, date column label, user name,
        ' application title and the server date.
        sdss.Master_Report.Rows.Add("LAPORAN KENAIKAN GAJI BERKALA" & vbCrLf & "TAHUN " & Tahun, "TMT KGB", NamaUser, My.Application.Info.Title, ReplaceTanggalViewFULL_Report(Tanggal_Server))

        ' The year filter uses ComboBox1.Text through Val and CInt. "2024" becomes 2024, while
        ' text that is not a number becomes 0, which matches no row, so the report shows only its
        ' header. IFNULL puts 'Kantor Pusat' in place of a unit_kerja with no matching
        ' si_perguruan_tinggi row.
        If SqlDaAdapter("SELECT si_pegawai.no_telpon,si_pegawai.nama_lengakap,si_pegawai.nip,si_pegawai.kgb_yad,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Kantor Pusat') as home_base FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_kgb='True' and year(si_pegawai.kgb_yad)='" & CInt(Val(ComboBox1.Text)) & "'", Tabel) = True Then
            For i = 0 To DtTable.Rows.Count - 1
                ' The date column is turned to a string, parsed back with CDate and then formatted
                ' by ReplaceTanggalReport.
                sdss.TbLaporan_Detail.Rows.Add(DtTable.Rows(i)("nama_lengakap").ToString, DtTable.Rows(i)("nip").ToString, DtTable.Rows(i)("home_base").ToString, DtTable.Rows(i)("no_telpon").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(i)("kgb_yad").ToString)))
            Next
        End If

        rpteports.SetDataSource(sdss)
        FrmReportViewer.CrystalReportViewer1.ReportSource = rpteports
        FrmReportViewer.ShowDialog()
        ' The source is detached from the viewer before the report is closed and disposed.
        FrmReportViewer.CrystalReportViewer1.ReportSource = Nothing
        rpteports.Close()
        rpteports.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as TampilREPORTKGB, using pangkat_yad and the ck_pangkat flag.
    ''' </summary>
    Private Sub TampilREPORTPangkat(ByVal Tahun As String)
        Dim rpteports As New CrLaporan
        Dim sdss As New DbReport

        sdss.Master_Report.Rows.Clear()
        sdss.TbLaporan_Detail.Rows.Clear()

        Tabel = ComboBox1.Text & "Pangkat"

        sdss.Master_Report.Rows.Add("LAPORAN KENAIKAN PANGKAT" & vbCrLf & "TAHUN " & Tahun, "TMT Pangkat", NamaUser, My.Application.Info.Title, ReplaceTanggalViewFULL_Report(Tanggal_Server))

        If SqlDaAdapter("SELECT si_pegawai.no_telpon,si_pegawai.nama_lengakap,si_pegawai.nip,si_pegawai.pangkat_yad,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Kantor Pusat') as home_base FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_pangkat='True' and year(si_pegawai.pangkat_yad)='" & CInt(Val(ComboBox1.Text)) & "'", Tabel) = True Then
            For i = 0 To DtTable.Rows.Count - 1
                sdss.TbLaporan_Detail.Rows.Add(DtTable.Rows(i)("nama_lengakap").ToString, DtTable.Rows(i)("nip").ToString, DtTable.Rows(i)("home_base").ToString, DtTable.Rows(i)("no_telpon").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(i)("pangkat_yad").ToString)))
            Next
        End If

        rpteports.SetDataSource(sdss)
        FrmReportViewer.CrystalReportViewer1.ReportSource = rpteports
        FrmReportViewer.ShowDialog()
        FrmReportViewer.CrystalReportViewer1.ReportSource = Nothing
        rpteports.Close()
        rpteports.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as TampilREPORTKGB, using bup_akhir and the ck_bup flag, with "Tgl BUP" as the
    ''' date label.
    ''' </summary>
    Private Sub TampilREPORTBUP(ByVal Tahun As String)
        Dim rpteports As New CrLaporan
        Dim sdss As New DbReport

        sdss.Master_Report.Rows.Clear()
        sdss.TbLaporan_Detail.Rows.Clear()

        Tabel = ComboBox1.Text & "BUP"

        sdss.Master_Report.Rows.Add("LAPORAN BATAS USIA PENSIUN (BUP)" & vbCrLf & "TAHUN " & Tahun, "Tgl BUP", NamaUser, My.Application.Info.Title, ReplaceTanggalViewFULL_Report(Tanggal_Server))

        If SqlDaAdapter("SELECT si_pegawai.no_telpon,si_pegawai.nama_lengakap,si_pegawai.nip,si_pegawai.bup_akhir,IFNULL((SELECT si_perguruan_tinggi.nama FROM si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja),'Kantor Pusat') as home_base FROM `si_pegawai` WHERE si_pegawai.st_peg='True' and si_pegawai.ck_bup='True' and year(si_pegawai.bup_akhir)='" & CInt(Val(ComboBox1.Text)) & "'", Tabel) = True Then
            For i = 0 To DtTable.Rows.Count - 1
                sdss.TbLaporan_Detail.Rows.Add(DtTable.Rows(i)("nama_lengakap").ToString, DtTable.Rows(i)("nip").ToString, DtTable.Rows(i)("home_base").ToString, DtTable.Rows(i)("no_telpon").ToString, ReplaceTanggalReport(CDate(DtTable.Rows(i)("bup_akhir").ToString)))
            Next
        End If

        rpteports.SetDataSource(sdss)
        FrmReportViewer.CrystalReportViewer1.ReportSource = rpteports
        FrmReportViewer.ShowDialog()
        FrmReportViewer.CrystalReportViewer1.ReportSource = Nothing
        rpteports.Close()
        rpteports.Dispose()
    End Sub
End Class
