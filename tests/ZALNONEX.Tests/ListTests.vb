Imports ZALNONEX

''' <summary>
''' The lists of FrmMasterData, each opened from the main window.
''' </summary>
Public Class ListTests

    ''' <summary>
    ''' Reads column i of every grid row through CStr, in display order, so a search or page change
    ''' shows up as the values the user would read; the tests compare these lists with Contains and
    ''' Equal, which match whole strings.
    ''' </summary>
    Private Shared Function Kolom(ByVal m As FrmMasterData, ByVal i As Integer) As List(Of String)
        Return m.DgData.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(i).Value)).ToList()
    End Function

    ''' <summary>
    ''' Deleting by name first leaves only one row with that name across reruns, so the aiu read
    ''' back by the same name after the insert belongs to the new row. The employee starts at
    ''' golongan III.a.1 with gaji_pokok 1000000, which a KGB approval later replaces.
    ''' </summary>
    Private Shared Function PegawaiBaru(ByVal nama As String) As String
        Sql("delete from si_pegawai where nama_lengakap='" & nama & "'")
        Sql("insert into si_pegawai (jenis,nama_lengakap,nip,st_peg,golongan_aktif,gaji_pokok) values ('STRUKTURAL','" & nama & "','198001012005011001','True','III.a.1',1000000)")
        Return Nilai("select aiu from si_pegawai where nama_lengakap='" & nama & "'")
    End Function

    <Fact>
    Public Sub PenggunaDitambahDiubahDihapus()
        ' The grid columns and the stored pair are copied into these locals inside the lambda and
        ' are asserted only after Ui.Run returns.
        Dim ditambah, diubah, dihapus As List(Of String), sandi As String = ""
        Ui.Run(Sub()
                   ' The like pattern also clears a "Pengguna Uji Ubah" left by an earlier run, so
                   ' the Contains and DoesNotContain checks below see only this run's rows.
                   Sql("delete from si_pengguna where nama like 'Pengguna Uji%'")
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.BtnPengguna.PerformClick(),
                              Sub(m)
                                  ' The handler is set before BtnTambah is clicked, so it is in
                                  ' place for the form that click opens. It fills every field with
                                  ' a matching password and repeat, gives a Yes and then an OK
                                  ' ahead of the save, and closes the form itself.
                                  SaatForm("FrmPenngguna", Sub(f)
                                                               Dim p = DirectCast(f, FrmPenngguna)
                                                               p.TxtNama.Text = "Pengguna Uji"
                                                               p.TxtEmail.Text = "uji@localhost"
                                                               p.Txtusername.Text = "pengujian"
                                                               p.Txtpassword.Text = "sandi"
                                                               p.TxtUlangiPassword.Text = "sandi"
                                                               p.CmbHakAkses.Text = "ANALIS"
                                                               JawabPesan("Yes")
                                                               JawabPesan("OK")
                                                               p.Button1.PerformClick()
                                                               p.Close()
                                                           End Sub)
                                  KlikKontrol(m.BtnTambah)
                                  ditambah = Kolom(m, 1)
                                  ' The row is picked by its text in column 1, the same column
                                  ' that Kolom(m, 1) reads.
                                  Pilih(m.DgData, "Pengguna Uji", 1)
                                  SaatForm("FrmPenngguna", Sub(f)
                                                               DirectCast(f, FrmPenngguna).TxtNama.Text = "Pengguna Uji Ubah"
                                                               JawabPesan("Yes")
                                                               JawabPesan("OK")
                                                               DirectCast(f, FrmPenngguna).Button1.PerformClick()
                                                           End Sub)
                                  KlikKontrol(m.BtnUbah)
                                  diubah = Kolom(m, 1)
                                  ' The username and password are read after the edit, joined by
                                  ' one space as in the assertion, to check that changing only the
                                  ' name leaves them as they were stored when the user was added.
                                  sandi = Nilai("select concat(username,' ',password) from si_pengguna where nama='Pengguna Uji Ubah'")
                                  Pilih(m.DgData, "Pengguna Uji Ubah", 1)
                                  ' The Yes and the OK given before BtnHapus answer, in that
                                  ' order, the delete's confirmation and the message that follows
                                  ' it.
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                                  dihapus = Kolom(m, 1)
                              End Sub)
               End Sub)
        Assert.Contains("Pengguna Uji", ditambah)
        Assert.Contains("Pengguna Uji Ubah", diubah)
        ' Contains on a list matches whole items, so "Pengguna Uji" counts as absent once the row
        ' reads "Pengguna Uji Ubah", although it is a prefix of that name.
        Assert.DoesNotContain("Pengguna Uji", diubah)
        ' Each stored part must equal SS.Encrypt of what was typed, with the username and the
        ' password passed through it separately.
        Assert.Equal(SS.Encrypt("pengujian") & " " & SS.Encrypt("sandi"), sandi)
        Assert.DoesNotContain("Pengguna Uji Ubah", dihapus)
    End Sub

    <Fact>
    Public Sub TambahTanpaNamaDitolak()
        Dim jumlah As String = ""
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.BtnPengguna.PerformClick(),
                              Sub(m)
                                  ' The form is left empty and only an OK is given, for the
                                  ' message the empty name brings; the form is closed after the
                                  ' save attempt.
                                  SaatForm("FrmPenngguna", Sub(f)
                                                               JawabPesan("OK")
                                                               DirectCast(f, FrmPenngguna).Button1.PerformClick()
                                                               f.Close()
                                                           End Sub)
                                  ' The count is taken before BtnTambah is clicked, because the
                                  ' handler runs as soon as that click opens the form; equal
                                  ' counts before and after show that nothing was stored.
                                  jumlah = Nilai("select count(*) from si_pengguna")
                                  KlikKontrol(m.BtnTambah)
                              End Sub)
                   Assert.Equal(jumlah, Nilai("select count(*) from si_pengguna"))
               End Sub)
        Assert.Contains("Nama Lengkap tidak boleh kososng !", Pesan)
    End Sub

    <Fact>
    Public Sub AkunSendiriTanpaGantiHakAkses()
        Dim nama As String = "", hak As Boolean = True
        Ui.Run(Sub()
                   Dim home = Beranda("ADMIN")
                   ' The handler is set before BtnHakAksesAdmin is clicked. It records the name
                   ' shown and whether the role box can be changed, then closes the form.
                   SaatForm("FrmPenngguna", Sub(f)
                                                nama = DirectCast(f, FrmPenngguna).TxtNama.Text
                                                hak = DirectCast(f, FrmPenngguna).CmbHakAkses.Enabled
                                                f.Close()
                                            End Sub)
                   home.BtnHakAksesAdmin.PerformClick()
               End Sub)
        ' The account shown after Beranda("ADMIN") must be the one named "Uji ADMIN", the same
        ' user KGBUji looks up, and its role box must be disabled.
        Assert.Equal("Uji ADMIN", nama)
        Assert.False(hak)
    End Sub

    ''' <summary>
    ''' 25 users named "Cari Uji n", the first three PENELITI.
    ''' </summary>
    Private Shared Sub CariUji()
        ' Deleting first keeps exactly 25 "Cari Uji n" rows across reruns. With i running from 1
        ' to 25, i <= 3 gives PENELITI to 1, 2 and 3 and ADMIN to the other 22, which are the
        ' counts the search tests expect.
        Sql("delete from si_pengguna where nama like 'Cari Uji%'")
        For i = 1 To 25
            Sql("insert into si_pengguna (nama,hak_akses,username,password,status,tanggal_lahir) values ('Cari Uji " & i & "','" & If(i <= 3, "PENELITI", "ADMIN") & "','x','x','ACTIVE','1990-01-01')")
        Next
    End Sub

    ''' <summary>
    ''' Saving one's own account (Akun Saya) ends the program and starts it again; it runs in a child
    ''' process, and the copy it starts (this test program) must show its login window.
    ''' </summary>
    <Fact>
    Public Sub AkunSayaDisimpanLaluProgramDimulaiLagi()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory, tanda = IO.Path.Combine(folder, "FrmLogin.txt")
        ' The marker file is deleted first so that one left by an earlier run cannot satisfy the
        ' wait below.
        IO.File.Delete(tanda)
        ' The test program itself is run under mono with the argument akun, from its own folder so
        ' that relative paths resolve there. It must exit within 60000 ms.
        Using p = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" akun", IO.Path.Combine(folder, "ZALNONEX.Tests.exe"))) With {.UseShellExecute = False, .WorkingDirectory = folder})
            Assert.True(p.WaitForExit(60000))
        End Using
        ' After the child exits, the copy it started must write FrmLogin.txt within 60 of Tunggu's
        ' units, and the file's whole text must be "FrmLogin".
        Ui.Run(Sub() Tunggu(Function() IO.File.Exists(tanda), 60))
        Assert.Equal("FrmLogin", IO.File.ReadAllText(tanda))
    End Sub

    ''' <summary>
    ''' The users list's search by name and by role, and its paging: the count follows the search,
    ''' so 25 matches make two pages of 20 and 5.
    ''' </summary>
    <Fact>
    Public Sub CariNamaDanHakAksesDenganHalaman()
        Dim halaman1, halaman2, peran As Integer, lebih As Integer, label As String = ""
        Ui.Run(Sub()
                   CariUji()
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.BtnPengguna.PerformClick(),
                              Sub(m)
                                  ' The search text is lower case while the names are "Cari Uji
                                  ' n", so 20 rows on page 1 require a match that ignores case.
                                  CariDi(m, 0, "cari uji")
                                  halaman1 = m.DgData.Rows.Count
                                  m.BtnBerikutnya.PerformClick()
                                  halaman2 = m.DgData.Rows.Count
                                  label = m.LblHalaman.Text
                                  ' A second Next on the last page must leave its 5 rows in place,
                                  ' which lebih checks.
                                  m.BtnBerikutnya.PerformClick()
                                  lebih = m.DgData.Rows.Count
                                  ' Getting 3 rows after leaving page 2 shows that a new search
                                  ' starts again from its first page; staying on page 2 of a 3-row
                                  ' result would show no rows.
                                  CariDi(m, 1, "peneliti")
                                  peran = m.DgData.Rows.Count
                              End Sub)
               End Sub)
        Assert.Equal(20, halaman1)
        Assert.Equal(5, halaman2)
        Assert.Equal(5, lebih)
        ' 25 matches at 20 a page give ceil(25/20) = 2 pages, so after one Next the label begins
        ' "Halaman 2 dari 2".
        Assert.StartsWith("Halaman 2 dari 2", label)
        Assert.Equal(3, peran)
    End Sub

    <Fact>
    Public Sub ExportMenulisSemuaBarisKeExcel()
        ' A fresh GUID in the file name keeps runs from writing over each other's workbook.
        Dim berkas = IO.Path.Combine(IO.Path.GetTempPath(), "pengguna-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Dim sesudah As String = ""
        Ui.Run(Sub()
                   CariUji()
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.BtnPengguna.PerformClick(),
                              Sub(m)
                                  CariDi(m, 0, "cari uji")
                                  ' Page 2 is shown before the export, so the file must still hold
                                  ' all 25 rows, not just the 5 on screen.
                                  m.BtnBerikutnya.PerformClick()
                                  ' The path is given before BtnExport is clicked, for the file
                                  ' choice that click asks for, followed by an OK for the message
                                  ' after it.
                                  JawabFile(berkas)
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnExport)
                                  ' Read after the export, column 0 shows which page the grid is
                                  ' on: the values 21 to 25 mean page 2.
                                  sesudah = String.Join(",", Kolom(m, 0))
                              End Sub)
               End Sub)
        Dim isi As String
        Using zip = IO.Compression.ZipFile.OpenRead(berkas)
            ' Every part under xl/ is read as text and joined, so the sheet and any shared strings
            ' are searched together, whichever of them the workbook uses.
            isi = String.Concat(zip.Entries.Where(Function(e) e.FullName.StartsWith("xl/")).Select(Function(e) New IO.StreamReader(e.Open()).ReadToEnd()))
        End Using
        ' The file is removed before the asserts so that a failed assert does not leave it in the
        ' temp folder.
        IO.File.Delete(berkas)
        Assert.Contains("Nama Lengkap", isi)
        ' Every row of the search, numbered from 1 although page 2 was shown; that page comes back.
        Dim nomor = Text.RegularExpressions.Regex.Matches(isi, "r=""A\d+""[^>]*>.*?<(?:\w+:)?t(?: [^>]*)?>([^<]*)<").Cast(Of Text.RegularExpressions.Match).Skip(1).Select(Function(x) x.Groups(1).Value)
        ' Each match takes the text of the first t element after a column-A cell reference, with
        ' or without a namespace prefix. Skip(1) drops the header row's cell, and the rest must
        ' read 1 to 25 in order.
        Assert.Equal(Enumerable.Range(1, 25).Select(Function(i) i.ToString()), nomor)
        Assert.Equal("21,22,23,24,25", sesudah)
    End Sub

    ''' <summary>
    ''' Three KGB requests: one entered by the ADMIN user (KOREKSI), one PROSES and one DISETUJUI.
    ''' </summary>
    Private Shared Function KGBUji() As String
        ' PegawaiBaru gives a fresh employee. Old requests are cleared by their unit, so the three
        ' inserted here are the only ones with 'Unit KGB'.
        Dim peg = PegawaiBaru("Pegawai KGB")
        Sql("delete from si_gaji_berkala where unit_kerja='Unit KGB'")
        ' Every caller runs Beranda("ADMIN") before this lookup of the user "Uji ADMIN".
        Dim admin = Nilai("select aiu from si_pengguna where nama='Uji ADMIN'")
        ' Each item fills the last two quoted values, staus and id_opt. For example, "KOREKSI','"
        ' & admin closes staus and opens id_opt, so with admin 7 the row ends 'KOREKSI','7', while
        ' the other two get id_opt '0'. Splitting on the apostrophe keeps the status, which makes
        ' prihal "Prihal KOREKSI", "Prihal PROSES" or "Prihal DISETUJUI".
        For Each r In {"KOREKSI','" & admin, "PROSES','0", "DISETUJUI','0"}
            ' The request's gaji_pokok 1500000, jenis_gapok III.b.3 and akhir_tgl 2028-04-01 are
            ' the values the approval test later expects on the employee.
            Sql("insert into si_gaji_berkala (id_peg,gaji_pokok_lama,gaji_pokok,jenis_gapok,no,prihal,unit_kerja,akhir_tgl,tgl_entry,last_update,staus,id_opt) values ('" & peg & "',1000000,1500000,'III.b.3','SK-1','Prihal " & r.Split("'"c)(0) & "','Unit KGB','2028-04-01','2026-12-01','2026-12-01','" & r & "')")
        Next
        Return peg
    End Function

    <Fact>
    Public Sub DaftarKGBMenurutHakAkses()
        Dim dilihat As New Dictionary(Of String, String)
        Ui.Run(Sub()
                   ' The three requests are made once, in their own Ui.Run, before the loop opens
                   ' the list once for each role.
                   Beranda("ADMIN")
                   KGBUji()
               End Sub)
        ' For Each gives each iteration its own hak, so each lambda writes under the role it was
        ' started for.
        For Each hak In {"SUPER USER", "ADMIN", "KEUANGAN", "ANALIS"}
            Ui.Run(Sub()
                       Dim home = Beranda(hak)
                       BukaDaftar(Sub() home.GajiBerkalaToolStripMenuItem.PerformClick(),
                                  Sub(m) dilihat(hak) = String.Join(",", Kolom(m, 6).Where(Function(x) x.StartsWith("Prihal")).OrderBy(Function(x) x)) & "|" & m.PrintOutToolStripMenuItem.Enabled & "|" & m.ToolStripMenuItem1.Enabled)
                   End Sub)
        Next
        ' SUPER USER sees all three requests with both menus off. ADMIN sees only KOREKSI,
        ' KEUANGAN sees only PROSES and may print, and ANALIS sees only KOREKSI and has the second
        ' menu.
        Assert.Equal("Prihal DISETUJUI,Prihal KOREKSI,Prihal PROSES|False|False", dilihat("SUPER USER"))
        Assert.Equal("Prihal KOREKSI|False|False", dilihat("ADMIN"))
        Assert.Equal("Prihal PROSES|True|False", dilihat("KEUANGAN"))
        Assert.Equal("Prihal KOREKSI|False|True", dilihat("ANALIS"))
    End Sub

    <Fact>
    Public Sub CariKGBPadaTiapFilter()
        Dim hasil As New List(Of Integer)
        Ui.Run(Sub()
                   Beranda("ADMIN")
                   KGBUji()
                   Dim aiu = Nilai("select aiu from si_gaji_berkala where prihal='Prihal PROSES'")
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.GajiBerkalaToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  ' hasil.Count before each Add is 0, 1, 2 and 3, so it doubles as
                                  ' the index passed to CariDi and pairs each text with its filter
                                  ' in order.
                                  For Each teks In {"KGB" & aiu & ".", "pegawai kgb", "unit kgb", "uji admin"}
                                      CariDi(m, hasil.Count, teks)
                                      hasil.Add(m.DgData.Rows.Count)
                                  Next
                              End Sub)
               End Sub)
        ' The first text, built from the PROSES request's aiu, finds that one request. The
        ' employee name and the unit each find all three. "uji admin" finds one, and only the
        ' KOREKSI request carries that user's aiu in id_opt.
        Assert.Equal({1, 3, 3, 1}, hasil.ToArray())
    End Sub

    <Fact>
    Public Sub KeuanganMenyetujuiKGBDanGajiPegawaiBerubah()
        Dim pegawai As String = "", status As String = ""
        Ui.Run(Sub()
                   Beranda("ADMIN")
                   Dim peg = KGBUji()
                   Dim home = Beranda("KEUANGAN")
                   BukaDaftar(Sub() home.GajiBerkalaToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  ' The PROSES request is picked by its Prihal in column 6; it is
                                  ' the only request KEUANGAN sees.
                                  Pilih(m.DgData, "Prihal PROSES", 6)
                                  SaatForm("FrmKoreksiGajiBerkala", Sub(f)
                                                                        Dim k = DirectCast(f, FrmKoreksiGajiBerkala)
                                                                        k.ComboBox1.Text = "DISETUJUI"
                                                                        k.txtket.Text = "sesuai"
                                                                        JawabPesan("Yes")
                                                                        JawabPesan("OK")
                                                                        k.btn_simpan.PerformClick()
                                                                    End Sub)
                                  ' The handler set above runs on the form that
                                  ' ProsesToolStripMenuItem opens. It sets DISETUJUI with the note
                                  ' "sesuai" and saves, given a Yes and then an OK.
                                  m.ProsesToolStripMenuItem.PerformClick()
                              End Sub)
                   ' id_koreksi=ID_User gives 1 in the concatenation when the approval is recorded
                   ' under the current KEUANGAN user, so the expected text is "DISETUJUI sesuai
                   ' 1".
                   status = Nilai("select concat(staus,' ',ket_koreksi,' ',id_koreksi=" & ID_User & ") from si_gaji_berkala where prihal='Prihal PROSES'")
                   pegawai = Nilai("select concat(golongan_aktif,' ',gaji_pokok,' ',ck_kgb,' ',date(kgb_yad)) from si_pegawai where aiu=" & peg)
               End Sub)
        Assert.Equal("DISETUJUI sesuai 1", status)
        ' The employee started at III.a.1 with 1000000 from PegawaiBaru. After the approval it
        ' takes the request's III.b.3 and 1500000, ck_kgb becomes True, and kgb_yad becomes the
        ' request's akhir_tgl, 2028-04-01.
        Assert.Equal("III.b.3 1500000 True 2028-04-01", pegawai)
    End Sub

    <Fact>
    Public Sub HapusKGB()
        Dim sisa As String = ""
        Ui.Run(Sub()
                   Beranda("ADMIN")
                   KGBUji()
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.GajiBerkalaToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  Pilih(m.DgData, "Prihal DISETUJUI", 6)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                              End Sub)
                   ' group_concat ordered by staus gives "KOREKSI,PROSES" only if just the
                   ' DISETUJUI row was removed and the other two stayed.
                   sisa = Nilai("select group_concat(staus order by staus) from si_gaji_berkala where unit_kerja='Unit KGB'")
               End Sub)
        Assert.Equal("KOREKSI,PROSES", sisa)
    End Sub

    <Fact>
    Public Sub KP4DikoreksiAnalisLaluDilihatKeuanganDanDihapus()
        Dim analis, keuangan, sebelum, sesudah As Integer, status As String = "", detail As String = ""
        Ui.Run(Sub()
                   Dim peg = PegawaiBaru("Pegawai KP4")
                   Sql("delete from si_kp4 where unit_kerja='Unit KP4'")
                   ' One request in KOREKSI with id_opt 0 is inserted, plus one family detail row
                   ' tied to it through id_relasi, which the delete later must remove as well.
                   Sql("insert into si_kp4 (id_peg,unit_kerja,tgl_entry,last_update,status,id_opt) values ('" & peg & "','Unit KP4','2026-12-01','2026-12-01','KOREKSI',0)")
                   Dim kp4 = Nilai("select aiu from si_kp4 where unit_kerja='Unit KP4'")
                   Sql("insert into si_kp4_detail (id_relasi,nama_keluarga) values ('" & kp4 & "','Anak KP4')")
                   Dim home = Beranda("ANALIS")
                   BukaDaftar(Sub() home.KP4ToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  ' The search passes index 2 with the unit text, while Pilih
                                  ' picks the row by the name in column 2; the analyst must see
                                  ' exactly the one request.
                                  CariDi(m, 2, "unit kp4")
                                  analis = m.DgData.Rows.Count
                                  Pilih(m.DgData, "Pegawai KP4", 2)
                                  SaatForm("FrmKoreksiKP4", Sub(f)
                                                                Dim k = DirectCast(f, FrmKoreksiKP4)
                                                                k.ComboBox1.Text = "PROSES"
                                                                k.txtket.Text = "lengkap"
                                                                JawabPesan("Yes")
                                                                JawabPesan("OK")
                                                                k.btn_simpan.PerformClick()
                                                            End Sub)
                                  ' ToolStripMenuItem1 opens the correction form, whose handler
                                  ' sets PROSES with the note "lengkap". The status query reads
                                  ' status and ket_analis, which gives "PROSES lengkap".
                                  m.ToolStripMenuItem1.PerformClick()
                              End Sub)
                   status = Nilai("select concat(status,' ',ket_analis) from si_kp4 where aiu=" & kp4)
               End Sub)
        ' In a new session, KEUANGAN must find the request in its list now that it is PROSES: one
        ' row for the unit.
        Ui.Run(Sub()
                   Dim home = Beranda("KEUANGAN")
                   BukaDaftar(Sub() home.KP4ToolStripMenuItem.PerformClick(), Sub(m)
                                                                                  CariDi(m, 2, "unit kp4")
                                                                                  keuangan = m.DgData.Rows.Count
                                                                              End Sub)
               End Sub)
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() home.KP4ToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  CariDi(m, 2, "unit kp4")
                                  sebelum = m.DgData.Rows.Count
                                  Pilih(m.DgData, "Pegawai KP4", 2)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                                  ' After the delete, no grid row may still show "Pegawai KP4" in
                                  ' column 2. The detail count then checks that the family row
                                  ' went too; it comes back from Nilai as the string "0".
                                  sesudah = Kolom(m, 2).Where(Function(x) x = "Pegawai KP4").Count()
                              End Sub)
                   detail = Nilai("select count(*) from si_kp4_detail where nama_keluarga='Anak KP4'")
               End Sub)
        Assert.Equal(1, analis)
        Assert.Equal("PROSES lengkap", status)
        Assert.Equal(1, keuangan)
        Assert.Equal(1, sebelum)
        Assert.Equal(0, sesudah)
        Assert.Equal("0", detail)
    End Sub

    <Fact>
    Public Sub KoreksiDataDiterapkanLaluDihapus()
        Dim dilihat As Integer, nama As String = "", sisa As String = "", kedua As Integer
        Ui.Run(Sub()
                   Dim home = Beranda("SUPER USER")
                   ' Each employee is tied to the current user through id_opt and given one
                   ' pending update whose name adds " Baru"; any earlier update row for the same
                   ' aiu is deleted first.
                   For Each n In {"Pegawai Koreksi", "Pegawai Koreksi Dua"}
                       Dim peg = PegawaiBaru(n)
                       Sql("update si_pegawai set id_opt=" & ID_User & " where aiu=" & peg)
                       Sql("delete from si_pegawai_update where aiu=" & peg)
                       Sql("insert into si_pegawai_update (aiu,jenis,nip,nama_lengakap,st_peg,tgl_lahir,ck_kgb,kgb_yad,ck_pangkat,pangkat_yad,ck_bup,bup_awal,bup_akhir,ck_gaji_pokok,last_update,id_opt) values (" & peg & ",'STRUKTURAL','198001012005011001','" & n & " Baru','True','1980-01-01','False','2027-01-01','False','2027-01-01','False','2040-01-01','2040-01-01','False','2026-12-02',0)")
                   Next
                   BukaDaftar(Sub() home.KoreksiDataToolStripMenuItem.PerformClick(),
                              Sub(m)
                                  ' "pegawai koreksi dua" matches only the second name, so dilihat
                                  ' is 1.
                                  CariDi(m, 0, "pegawai koreksi dua")
                                  dilihat = m.DgData.Rows.Count
                                  Pilih(m.DgData, "Pegawai Koreksi Dua Baru", 1)
                                  SaatForm("FrmPegawai_update", Sub(f)
                                                                    JawabPesan("Yes")
                                                                    JawabPesan("OK")
                                                                    DirectCast(f, FrmPegawai_update).Button1.PerformClick()
                                                                End Sub)
                                  ' RincianToolStripMenuItem opens the update form, and its
                                  ' Button1, after a Yes and an OK, applies the pending change.
                                  m.RincianToolStripMenuItem.PerformClick()
                                  ' After the change is applied, the broader search is used to
                                  ' pick the first employee's update, which is then deleted. kedua
                                  ' being 0 means no update of either employee is left in the
                                  ' list.
                                  CariDi(m, 0, "pegawai koreksi")
                                  Pilih(m.DgData, "Pegawai Koreksi Baru", 1)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                                  kedua = m.DgData.Rows.Count
                              End Sub)
                   nama = Nilai("select group_concat(nama_lengakap order by nama_lengakap) from si_pegawai where nama_lengakap like 'Pegawai Koreksi%'")
                   sisa = Nilai("select count(*) from si_pegawai_update where nama_lengakap like 'Pegawai Koreksi%'")
               End Sub)
        Assert.Equal(1, dilihat)
        ' Only the applied employee is renamed, and the deleted update leaves "Pegawai Koreksi" as
        ' it was. sisa being 0 shows both rows are gone from si_pegawai_update.
        Assert.Equal("Pegawai Koreksi,Pegawai Koreksi Dua Baru", nama)
        Assert.Equal("0", sisa)
        Assert.Equal(0, kedua)
    End Sub

    <Fact>
    Public Sub HonorerDicariDanDihapus()
        Dim dicari As Integer, sisa As String = ""
        Ui.Run(Sub()
                   ' Old rows are removed by the test job title so that exactly two rows carry it.
                   ' The list opens from PictureBox4 and is searched with index 1 on that title.
                   Sql("delete from si_peg_honorer where jabatan_honorer='Satpam Uji'")
                   For Each n In {"Honorer Satu", "Honorer Dua"}
                       Sql("insert into si_peg_honorer (nama_lengakap,jabatan_honorer,peg_aktif,tgl_lahir,last_update) values ('" & n & "','Satpam Uji','True','1990-01-01','2026-12-01')")
                   Next
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox4),
                              Sub(m)
                                  CariDi(m, 1, "satpam uji")
                                  dicari = m.DgData.Rows.Count
                                  Pilih(m.DgData, "Honorer Dua", 1)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                              End Sub)
                   sisa = Nilai("select group_concat(nama_lengakap) from si_peg_honorer where jabatan_honorer='Satpam Uji'")
               End Sub)
        ' Both rows are found; deleting "Honorer Dua" then leaves only "Honorer Satu" under that
        ' title.
        Assert.Equal(2, dicari)
        Assert.Equal("Honorer Satu", sisa)
    End Sub

    <Fact>
    Public Sub PendataanDosenDicariDivalidasiDihapus()
        Dim dicari As Integer, dosen As String = "", sisa As String = ""
        Ui.Run(Sub()
                   Sql("delete from tb_pendataan_dosen_yayasan where prodi='Prodi Uji'")
                   ' Clearing any employee with this NIDN and the PTS with this code lets the
                   ' validation create one new employee, and lets the join below find a single
                   ' university.
                   Sql("delete from si_pegawai where nidn_nidk='0011223344'")
                   Sql("delete from si_perguruan_tinggi where kode_pts='PTS-UJI'")
                   Sql("insert into si_perguruan_tinggi (kode_pts,nama) values ('PTS-UJI','Universitas Uji')")
                   ' Each item is "name:nidn" and is split on the colon into the nama and nidn
                   ' values.
                   For Each n In {"Dosen Sensus:0011223344", "Dosen Hapus:0099"}
                       Sql("insert into tb_pendataan_dosen_yayasan (nama,nidn,email,nohp,home_base_pt,prodi) values ('" & n.Split(":"c)(0) & "','" & n.Split(":"c)(1) & "','sensus@localhost','0812','PTS-UJI','Prodi Uji')")
                   Next
                   Dim home = Beranda("SUPER USER")
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox9),
                              Sub(m)
                                  CariDi(m, 0, "dosen")
                                  ' "dosen" may match other census rows, so only rows whose column
                                  ' 6 is "Prodi Uji" are counted.
                                  dicari = Kolom(m, 6).Where(Function(x) x = "Prodi Uji").Count()
                                  Pilih(m.DgData, "Dosen Sensus", 1)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  ' Validating "Dosen Sensus" must create its employee, and then
                                  ' "Dosen Hapus" is deleted.
                                  m.ValidasiToolStripMenuItem.PerformClick()
                                  Pilih(m.DgData, "Dosen Hapus", 1)
                                  JawabPesan("Yes")
                                  JawabPesan("OK")
                                  KlikKontrol(m.BtnHapus)
                              End Sub)
                   ' The expected text reads: jenis YAYASAN, the name, a username equal to the
                   ' NIDN 0011223344, st_peg True, st_email 0, and a unit_kerja that points at the
                   ' inserted PTS so the join gives "Universitas Uji". It ends with 1 for a
                   ' password other than 123456. The form's NIDN is appended after this.
                   dosen = Nilai("select concat(p.jenis,' ',p.nama_lengakap,' ',p.username,' ',p.st_peg,' ',p.st_email,' ',t.nama,' ',p.password<>'123456') from si_pegawai p join si_perguruan_tinggi t on t.aiu=p.unit_kerja where p.nidn_nidk='0011223344'")
                   ' The lecturer taken in opens for editing, though the census gave no dates.
                   BukaDaftar(Sub() KlikKontrol(home.PictureBox3), Sub(m)
                                                                       Pilih(m.DgData, "Dosen Sensus")
                                                                       SaatForm("FrmPegwaiYaysan", Sub(f)
                                                                                                       dosen &= " " & DirectCast(f, FrmPegwaiYaysan).TxtNIDN.Text
                                                                                                       f.Close()
                                                                                                   End Sub)
                                                                       KlikKontrol(m.BtnUbah)
                                                                   End Sub)
                   ' sisa being 0 means both census rows are gone: the deleted one and the
                   ' validated one.
                   sisa = Nilai("select count(*) from tb_pendataan_dosen_yayasan where prodi='Prodi Uji'")
               End Sub)
        Assert.Equal(2, dicari)
        Assert.Equal("YAYASAN Dosen Sensus 0011223344 True 0 Universitas Uji 1 0011223344", dosen)
        Assert.Equal("0", sisa)
    End Sub
End Class
