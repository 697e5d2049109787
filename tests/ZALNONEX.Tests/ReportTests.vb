Imports ZALNONEX

Public Class ReportTests

    ''' <summary>
    ''' Four staff; only "Lap Aktif" is active, flagged for every report and due in 2041.
    ''' </summary>
    Private Shared Sub IsiPegawai()
        ' Every row named "Lap …" is removed, including the rows of the KP4 and KGB tests, so each
        ' run starts from the same four staff.
        Sql("delete from si_pegawai where nama_lengakap like 'Lap %'")
        ' Each entry is pre-quoted SQL split on commas: name, st_peg, flag and year. The year
        ' keeps its opening quote, so v(3) & "-03-01'" makes '2041-03-01'.
        For Each p In {"'Lap Aktif','True','True','2041", "'Lap Tahun Lain','True','True','2042", "'Lap Tanpa Tanda','True','False','2041", "'Lap Nonaktif','False','True','2041"}
            Dim v = p.Split(","c)
            ' The flag v(2) is written into all three ck_ columns, and the three dates use months
            ' 3, 4 and 5 of the entry's year.
            Sql("insert into si_pegawai (jenis,nip,no_telpon,nama_lengakap,st_peg,ck_kgb,ck_pangkat,ck_bup,kgb_yad,pangkat_yad,bup_akhir) values ('YAYASAN','1971','0812'," & String.Join(",", v(0), v(1), v(2), v(2), v(2)) & "," & v(3) & "-03-01'," & v(3) & "-04-01'," & v(3) & "-05-01')")
        Next
    End Sub

    ''' <summary>
    ''' Opens a year report from the main window's menu for 2041 and returns the viewer's lines;
    ''' diViewer then acts on the open viewer.
    ''' </summary>
    Private Shared Function Laporan(ByVal menu As Func(Of FrmHome, ToolStripMenuItem), Optional ByVal diViewer As Action(Of Form) = Nothing) As String()
        ' baris is set only by the viewer handler and stays Nothing if the viewer never opens.
        Dim baris As String() = Nothing
        Ui.Run(Sub()
                   IsiPegawai()
                   Dim home = Beranda("SUPER USER")
                   ' The nesting sets the order: the year handler, then the viewer handler inside
                   ' it, then the menu click that starts the chain.
                   SaatForm("FrmSelectTahun", Sub(f)
                                                  Dim tahun = DirectCast(f, FrmSelectTahun)
                                                  ' The item is selected as the string "2041".
                                                  tahun.ComboBox1.SelectedItem = "2041"
                                                  ' Yes is queued before Button1 so the question box
                                                  ' that Button1 brings up is answered.
                                                  JawabPesan("Yes")
                                                  SaatForm("FrmReportViewer", Sub(v)
                                                                                  ' The viewer shows the report in its first TextBox,
                                                                                  ' one report row per line with cells separated by |.
                                                                                  baris = Cari(Of TextBox)(v).First().Lines
                                                                                  ' diViewer runs before Close so it works on the
                                                                                  ' viewer while it is still open.
                                                                                  If diViewer IsNot Nothing Then diViewer(v)
                                                                                  v.Close()
                                                                              End Sub)
                                                  tahun.Button1.PerformClick()
                                              End Sub)
                   menu(home).PerformClick()
               End Sub)
        Return baris
    End Function

    ''' <summary>
    ''' As KEUANGAN, opens the list behind menu, picks nama's request and returns the lines its
    ''' Print Out shows in the viewer.
    ''' </summary>
    Private Shared Function PrintOut(ByVal menu As Func(Of FrmHome, ToolStripMenuItem), ByVal nama As String) As String()
        Dim baris As String() = Nothing
        ' Unlike Laporan, this does not call Ui.Run, so callers must already be inside one.
        Dim home = Beranda("KEUANGAN")
        BukaDaftar(Sub() menu(home).PerformClick(),
                   Sub(m)
                       ' The request is picked by the staff name in column 2 of the list.
                       Pilih(m.DgData, nama, 2)
                       SaatForm("FrmReportViewer", Sub(v)
                                                       baris = Cari(Of TextBox)(v).First().Lines
                                                       v.Close()
                                                   End Sub)
                       m.PrintOutToolStripMenuItem.PerformClick()
                   End Sub)
        Return baris
    End Function

    ''' <summary>
    ''' A key press as the focused control hands it on (the menu shortcuts are found this way).
    ''' </summary>
    Private Shared Sub Tekan(ByVal c As Control, ByVal tombol As Keys)
        ' &H100 is WM_KEYDOWN. wParam carries only the key code, and the modifiers travel in the
        ' keyData argument.
        Dim m = Message.Create(c.Handle, &H100, New IntPtr(tombol And Keys.KeyCode), IntPtr.Zero)
        ' ProcessCmdKey is protected, so it is reached by reflection. It passes the key up through
        ' the parent controls to the form, where menu shortcuts such as Ctrl+S and Ctrl+P are
        ' matched.
        GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {m, tombol})
    End Sub

    ''' <summary>
    ''' Opens a year report for 2041 and checks what the viewer shows: the title row, then only
    ''' the staff due that year.
    ''' </summary>
    Private Shared Sub Periksa(ByVal menu As Func(Of FrmHome, ToolStripMenuItem), ByVal judul As String, ByVal kolom As String, ByVal tgl As String)
        ' Each viewer line becomes an array of trimmed cells.
        Dim sel = Laporan(menu).Select(Function(b) b.Split("|"c).Select(Function(c) c.Trim()).ToArray()).ToArray()
        ' Row 1 starts with the title and year, the date column's caption and the operator. Rows 0
        ' and 2 are not checked.
        Assert.Equal({judul & " TAHUN 2041", kolom, "Uji SUPER USER"}, sel(1).Take(3))
        Assert.Equal({"Nama", "NIP", "UnitKerja", "No.Telpon", "Tgl"}, sel(3))
        ' Only Lap Aktif is listed. The other year, the unflagged record and the inactive record
        ' are all left out.
        Assert.Equal({"Lap Aktif", "1971", "Kantor Pusat", "0812", tgl}, sel(4))
        ' Exactly five lines, so no other staff row was added.
        Assert.Equal(5, sel.Length)
    End Sub

    <Fact>
    Public Sub LaporanKGBHanyaPegawaiJatuhTempoTahunItu()
        ' tgl is kgb_yad from IsiPegawai shown as day, short month name and year.
        Periksa(Function(h) h.LaporanKGBToolStripMenuItem, "LAPORAN KENAIKAN GAJI BERKALA", "TMT KGB", "01 Mar 2041")
    End Sub

    <Fact>
    Public Sub LaporanPangkatHanyaPegawaiJatuhTempoTahunItu()
        Periksa(Function(h) h.LaporanPangkatToolStripMenuItem, "LAPORAN KENAIKAN PANGKAT", "TMT Pangkat", "01 Apr 2041")
    End Sub

    <Fact>
    Public Sub LaporanBUPHanyaPegawaiJatuhTempoTahunItu()
        Periksa(Function(h) h.LaporanBUPToolStripMenuItem, "LAPORAN BATAS USIA PENSIUN (BUP)", "Tgl BUP", "01 May 2041")
    End Sub

    <Fact>
    Public Sub TanpaTahunDitolakTanpaLaporan()
        ' viewer is set only if a report viewer opens, which this test forbids.
        Dim viewer As Boolean
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   SaatForm("FrmReportViewer", Sub(v) viewer = True)
                   SaatForm("FrmSelectTahun", Sub(f)
                                                  JawabPesan("OK")
                                                  ' Button1 is pressed with no year chosen; OK answers
                                                  ' the rejection box.
                                                  DirectCast(f, FrmSelectTahun).Button1.PerformClick()
                                                  f.Close()
                                              End Sub)
                   home.LaporanKGBToolStripMenuItem.PerformClick()
               End Sub)
        Assert.Contains("Tanggl tidak boleh kososng !", Pesan)
        Assert.False(viewer)
    End Sub

    <Fact>
    Public Sub EksporMenulisBarisLaporanKeFileTerpilih()
        ' A unique temp name keeps repeated runs from reading each other's file.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "laporan-" & Guid.NewGuid().ToString("N") & ".csv")
        Laporan(Function(h) h.LaporanKGBToolStripMenuItem, Sub(v)
                                                               ' The file name is queued for the save dialog that
                                                               ' Ctrl+S brings up.
                                                               JawabFile(file)
                                                               Tekan(Cari(Of TextBox)(v).First(), Keys.Control Or Keys.S)
                                                           End Sub)
        Dim isi = IO.File.ReadAllText(file), nl = Environment.NewLine
        IO.File.Delete(file)
        ' The CSV starts with a header row and then the title row. The title keeps an embedded
        ' CRLF inside its quotes, while the rows themselves end with Environment.NewLine.
        Assert.StartsWith("""JudulLaporan"",""KolomTanggal"",""Operator"",""Aplikasi"",""TglPrint""" & nl & """LAPORAN KENAIKAN GAJI BERKALA" & vbCrLf & "TAHUN 2041"",""TMT KGB"",""Uji SUPER USER""", isi)
        ' After an empty line come the column header and the single data row.
        Assert.EndsWith(nl & nl & """Nama"",""NIP"",""UnitKerja"",""No.Telpon"",""Tgl""" & nl & """Lap Aktif"",""1971"",""Kantor Pusat"",""0812"",""01 Mar 2041""" & nl, isi)
    End Sub

    ''' <summary>
    ''' The PDF printer (cups-pdf, set up by .ci/run) writes each job to ~/PDF of the job's user.
    ''' </summary>
    <Fact>
    Public Sub CetakMengirimBarisLaporanKePrinter()
        ' The sixth colon-separated field (index 5) of the user's /etc/passwd entry is the home
        ' directory, and the PDFs are looked for in its PDF folder.
        Dim folder = IO.Path.Combine(IO.File.ReadLines("/etc/passwd").First(Function(l) l.StartsWith(Environment.UserName & ":")).Split(":"c)(5), "PDF")
        ' mulai is set one second back so a PDF written just as the print starts still counts;
        ' older PDFs are ignored.
        Dim mulai = DateTime.Now.AddSeconds(-1), teks = "", kotak = ""
        Laporan(Function(h) h.LaporanPangkatToolStripMenuItem, Sub(v)
                                                                   ' Any form whose type is named DialogForm, such as
                                                                   ' the print dialog, gets its OK button clicked.
                                                                   Saat(Function(f) f.GetType().Name = "DialogForm", Sub(f) Klik(f, "OK"))
                                                                   Tekan(Cari(Of TextBox)(v).First(), Keys.Control Or Keys.P)
                                                               End Sub)
        Dim pdftotext = Function(cara As String, pdf As String)
                            ' The trailing "-" sends the text to standard output. -layout keeps
                            ' the columns in line, and -bbox lists each word with its coordinates.
                            Using p = Process.Start(New ProcessStartInfo("pdftotext", cara & " """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                                Return p.StandardOutput.ReadToEnd()
                            End Using
                        End Function
        ' Polls for up to about 60 seconds (120 × 500 ms), appending the text of every new enough
        ' PDF.
        For i = 1 To 120
            For Each pdf In If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf"), {}).Where(Function(x) IO.File.GetLastWriteTime(x) >= mulai)
                teks &= pdftotext("-layout", pdf)
                kotak &= pdftotext("-bbox", pdf)
            Next
            If teks.Contains("Lap Aktif") Then Exit For
            Threading.Thread.Sleep(500)
        Next
        ' The header row holds the title and year, the date column, the operator, the version from
        ' tb_pengaturan and a print stamp with weekday, date and hh:mm.
        Assert.Matches("LAPORAN KENAIKAN PANGKAT TAHUN 2041 +\| TMT Pangkat +\| Uji SUPER USER +\| SIMPEG KEU IXVITOR-I +\| \w{3}, \d\d \w{3} \d{4} \d\d:\d\d", teks)
        Assert.Matches("Lap Aktif +\| 1971 +\| Kantor Pusat +\| 0812 +\| 01 Apr 2041", teks)
        ' Every word lies between the margins (one inch, 72 points, on each side of the page).
        Dim angka = Function(x As String) Double.Parse(x, Globalization.CultureInfo.InvariantCulture)
        ' The page width in points is taken from the page tag of the bbox output.
        Dim lebar = angka(Text.RegularExpressions.Regex.Match(kotak, "<page width=""([\d.]+)""").Groups(1).Value)
        For Each kata As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(kotak, "xMin=""([\d.]+)"".*?xMax=""([\d.]+)""")
            ' The bounds use 71 rather than 72 to allow a point of rounding in the reported
            ' coordinates.
            Assert.InRange(angka(kata.Groups(1).Value), 71, lebar - 71)
            Assert.InRange(angka(kata.Groups(2).Value), 71, lebar - 71)
        Next
    End Sub

    <Fact>
    Public Sub PrintOutKP4MenampilkanFormulirPengajuanItu()
        Dim baris As String() = Nothing
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap='Lap KP4'")
                   Sql("insert into si_pegawai (jenis,nip,nama_lengakap,st_peg,kota_lahir,tgl_lahir) values ('STRUKTURAL','1980','Lap KP4','True','Makassar','1980-01-02')")
                   Sql("delete from si_kp4 where unit_kerja='Unit Lap'")
                   ' insert…select takes the new staff member's aiu as id_peg. The service time is
                   ' 10 years 8 months plus 2 years 6 months.
                   Sql("insert into si_kp4 (id_peg,unit_kerja,gapok,masa_kerja_awal_tahun,masa_kerja_awal_bulan,masa_kerja_tambahan_tahun,masa_kerja_tambahan_bulan,status,tgl_entry,last_update) select aiu,'Unit Lap',2500000,'10','08','2','06','PROSES',now(),now() from si_pegawai where nama_lengakap='Lap KP4'")
                   ' Two family rows are linked to the KP4 through its aiu, with union all keeping
                   ' both rows.
                   Sql("insert into si_kp4_detail (id_relasi,nama_keluarga,status_kel) select aiu,'Istri Lap','ISTRI' from si_kp4 where unit_kerja='Unit Lap' union all select aiu,'Anak Lap','Anak Kandung' from si_kp4 where unit_kerja='Unit Lap'")
                   baris = PrintOut(Function(h) h.KP4ToolStripMenuItem, "Lap KP4")
               End Sub)
        Dim sel = baris.Select(Function(b) b.Split("|"c).Select(Function(c) c.Trim()).ToArray()).ToArray()
        ' The place and date of birth appear as city, "/ ", then day, short month name and year.
        Assert.Equal({"1980", "Lap KP4", "Makassar/ 02 Jan 1980"}, sel(1).Take(3))
        ' The totals are the plain sums, 10 + 2 = 12 years and 8 + 6 = 14 months, with the months
        ' not carried over into a year. The pay appears with thousands separators.
        Assert.Equal({"Unit Lap", "", "10", "08", "2", "06", "12", "14", "2,500,000"}, sel(1).Skip(8).Take(9))
        Assert.Equal("1", sel(1)(21))
        ' Family rows are numbered from 1, with three empty cells between the name and the
        ' relation.
        Assert.Equal({"1", "Istri Lap", "", "", "", "ISTRI"}, sel(4))
        Assert.Equal({"2", "Anak Lap", "", "", "", "Anak Kandung"}, sel(5))
    End Sub

    <Fact>
    Public Sub PrintOutKGBMenampilkanSuratKeputusanPengajuanItu()
        Dim teks As String = ""
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where nama_lengakap='Lap KGB'")
                   Sql("insert into si_pegawai (jenis,nip,nama_lengakap,st_peg,golongan_aktif) values ('STRUKTURAL','1981','Lap KGB','True','III.a')")
                   Sql("delete from si_gaji_berkala where unit_kerja='Unit Lap KGB'")
                   ' The old and new basic pay are different numbers, so each must appear
                   ' separately, both in figures and in words.
                   Sql("insert into si_gaji_berkala (id_peg,gaji_pokok_lama,gaji_pokok,jenis_gapok,no,prihal,unit_kerja,akhir_tgl,tgl_entry,last_update,staus) select aiu,2511000,2612000,'III.a.4','SK-9','Gaji berkala','Unit Lap KGB','2028-04-01',now(),now(),'PROSES' from si_pegawai where nama_lengakap='Lap KGB'")
                   ' The lines are joined with LF so that Contains searches the whole printout.
                   teks = String.Join(vbLf, PrintOut(Function(h) h.GajiBerkalaToolStripMenuItem, "Lap KGB"))
               End Sub)
        ' Each value only has to appear somewhere in the text; the order is not checked.
        For Each isi In {"SK-9", "Lap KGB", "1981", "III.a", "Unit Lap KGB", "2,511,000", "Dua Juta Lima Ratus Sebelas Ribu Rupiah", "2,612,000", "Dua Juta Enam Ratus Dua Belas Ribu Rupiah", "III.a.4", "01 April 2028", "PROSES"}
            Assert.Contains(isi, teks)
        Next
    End Sub
End Class
