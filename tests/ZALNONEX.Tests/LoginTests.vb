Imports System.Reflection
Imports ZALNONEX

Public Class LoginTests

    ''' <summary>
    ''' The login window that My.Application makes its main form, shown as the program shows it.
    ''' </summary>
    Friend Shared Function BukaLogin() As FrmLogin
        ' Creating the application object without calling Run gives access to its startup steps
        ' without entering the framework's message loop, so a test can build the login window and
        ' keep control of it.
        Dim app As New ZALNONEX.My.MyApplication()
        ' OnCreateMainForm is protected, hence the NonPublic|Instance binding. Invoking it runs
        ' the same setup the framework runs at startup, and that setup is what assigns MainForm.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' MainForm is protected too. Reading it back returns the form that setup created, and
        ' every caller relies on it being a FrmLogin.
        Dim login As FrmLogin = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        ' Show rather than ShowDialog, so the call returns at once and the caller can fill in
        ' fields and click while the window stays open.
        login.Show()
        Return login
    End Function

    ''' <summary>
    ''' Logs in at the given level as a user would. On success the main window opens modally from
    ''' the login's timer (twice, as Timer1_Tick does); dilihat runs on it the first time.
    ''' </summary>
    Friend Shared Function Masuk(ByVal level As String, ByVal user As String, ByVal pass As String, Optional ByVal dilihat As Action(Of FrmHome) = Nothing) As FrmLogin
        ' Resetting first and then writing the level under Lavel_Login means the login finds a
        ' level already chosen. Without a stored level, opening the login brings up FrmLeveLogin,
        ' as the next test shows.
        HapusRegistry()
        SetValueRegdit("Lavel_Login", level)
        ' dibuka counts how often FrmHome has opened. The wait below treats 2 as a finished login.
        Dim dibuka As Integer = 0
        ' One handler is registered for each expected opening of FrmHome, because a successful
        ' login opens it twice.
        For i = 1 To 2
            SaatForm("FrmHome", Sub(f)
                                    ' Only the first opening is inspected, while dibuka is still
                                    ' 0. The second opening is only counted and closed.
                                    If dibuka = 0 AndAlso dilihat IsNot Nothing Then dilihat(f)
                                    dibuka += 1
                                    ' FrmHome is modal, so closing it hands control back to the
                                    ' login's code, which can then open it the second time.
                                    TutupTanpaTanya(f)
                                End Sub)
        Next
        Dim login = BukaLogin()
        login.UsernameTextBox.Text = user
        login.PasswordTextBox.Text = pass
        ' Clicking PictureBox6 submits the typed username and password.
        KlikKontrol(login.PictureBox6)
        ' Ends on either outcome. Success means both openings ran. Rejection means PictureBox7 is
        ' hidden and at least one message has been recorded in Pesan, such as the wrong-password
        ' text.
        Tunggu(Function() dibuka = 2 OrElse (Not login.PictureBox7.Visible AndAlso Pesan.Count > 0))
        ' The login window is returned so that rejection tests can check it is still visible.
        Return login
    End Function

    <Fact>
    Public Sub LevelDipilihSekaliDanTampilDiLogin()
        Ui.Run(Sub()
                   HapusRegistry()
                   ' The handler is registered before BukaLogin so it is already in place when
                   ' opening the login brings up the level chooser.
                   SaatForm("FrmLeveLogin", Sub(f) Klik(f, "Pegawai / Dosen"))
                   Dim login = BukaLogin()
                   Assert.StartsWith("Silahkan login sebagai Pegawai / Dosen", login.Label7.Text)
                   ' The caption on the chooser and the stored value differ: choosing Pegawai /
                   ' Dosen is stored as DOSEN.
                   Assert.Equal("DOSEN", GetValueRegeti("Lavel_Login"))

                   SaatForm("FrmLeveLogin", Sub(f) Klik(f, "Admin"))
                   ' PictureBox1 brings the chooser back, and the handler registered just above
                   ' answers it with Admin.
                   KlikKontrol(login.PictureBox1)
                   Assert.StartsWith("Silahkan login sebagai Admin", login.Label7.Text)
                   Assert.False(CBool(login.Tag))
               End Sub)
    End Sub

    <Fact>
    Public Sub AdminMasukKeBerandaDenganHakSuperUser()
        ' Results are copied out of the FrmHome callback and asserted after Ui.Run returns. The
        ' defaults make each assert fail if the callback never ran; for example, dosen starts
        ' True, against the False check.
        Dim akses As String = "", pengguna As Boolean, pengaturan As Boolean, dosen As Boolean = True
        Ui.Run(Sub()
                   Masuk("ADMIN", "admin", "admin", Sub(home)
                                                        akses = home.Lblakses.Text
                                                        pengguna = home.BtnPengguna.Enabled
                                                        pengaturan = home.PengaturanToolStripMenuItem.Enabled
                                                        dosen = home.DataDesenToolStripMenuItem.Enabled
                                                    End Sub)
               End Sub)
        ' The built-in account shows SUPER USER even though the level chosen was ADMIN.
        Assert.Equal("SUPER USER", akses)
        Assert.True(pengguna And pengaturan)
        ' A super user gets the user and settings entries, but DataDesenToolStripMenuItem stays
        ' disabled.
        Assert.False(dosen)
        ' A successful login leaves EXIT at "1". The wrong-password test expects "0".
        Assert.Equal("1", GetValueRegeti("EXIT"))
    End Sub

    <Fact>
    Public Sub PasswordSalahDitolak()
        Ui.Run(Sub()
                   ' The answer is queued before the login so the error box raised by the bad
                   ' password is answered OK when it appears.
                   JawabPesan("OK")
                   Dim login = Masuk("ADMIN", "admin", "salah")
                   Assert.Contains("Username dan password anda salah !", Pesan)
                   ' A rejected login leaves the login window open.
                   Assert.True(login.Visible)
                   Assert.Equal("0", GetValueRegeti("EXIT"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AkunNonaktifDitolakDenganPesannya()
        Ui.Run(Sub()
                   ' Deleting before inserting lets the test run again without a second 'Nonaktif'
                   ' row.
                   Sql("delete from si_pengguna where nama='Nonaktif'")
                   ' Username and password are stored through SS.Encrypt while the plain values
                   ' are typed at login. Status NONACTIVE causes the rejection, and pesan supplies
                   ' its second line.
                   Sql("insert into si_pengguna (nama,hak_akses,username,password,status,pesan,tanggal_lahir) values ('Nonaktif','ADMIN','" & SS.Encrypt("non") & "','" & SS.Encrypt("aktif") & "','NONACTIVE','Hubungi bagian umum','1990-01-01')")
                   JawabPesan("OK")
                   Dim login = Masuk("ADMIN", "non", "aktif")
                   ' The message is a fixed sentence followed, on a new line, by the account's own
                   ' pesan text.
                   Assert.Contains("Sorry,your account is Nonactive, please contact admin !" & vbNewLine & "Hubungi bagian umum", Pesan)
                   Assert.True(login.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdminBiasaTanpaMenuPengaturan()
        ' The defaults are the opposite of what is expected, so each assert fails if the callback
        ' never ran.
        Dim akses As String = "", pengguna As Boolean = True, pengaturan As Boolean = True, akun As Boolean
        Ui.Run(Sub()
                   Sql("delete from si_pengguna where nama='Operator'")
                   ' An active ADMIN-level account other than the built-in one shows the ADMIN
                   ' access text, not SUPER USER.
                   Sql("insert into si_pengguna (nama,hak_akses,username,password,status,pesan,tanggal_lahir) values ('Operator','ADMIN','" & SS.Encrypt("opr") & "','" & SS.Encrypt("opr1") & "','ACTIVE','','1990-01-01')")
                   Masuk("ADMIN", "opr", "opr1", Sub(home)
                                                     akses = home.Lblakses.Text
                                                     pengguna = home.BtnPengguna.Enabled
                                                     pengaturan = home.PengaturanToolStripMenuItem.Enabled
                                                     akun = home.BtnHakAksesAdmin.Enabled
                                                 End Sub)
               End Sub)
        Assert.Equal("ADMIN", akses)
        ' An ordinary admin loses the user and settings entries but keeps BtnHakAksesAdmin.
        Assert.False(pengguna Or pengaturan)
        Assert.True(akun)
    End Sub

    <Fact>
    Public Sub DosenMasukDenganHakDosen()
        ' dosen and keluar start False, and data and tile start True, so the asserts fail if
        ' FrmHome was never inspected.
        Dim akses As String = "", dosen As Boolean, data As Boolean = True, tile As Boolean = True, keluar As Boolean
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where username='dosen1'")
                   ' DOSEN logins are checked against si_pegawai, where the password is stored in
                   ' plain text and st_peg 'True' marks an active record, unlike the encrypted
                   ' si_pengguna rows above.
                   Sql("insert into si_pegawai (jenis,nama_lengakap,username,password,st_peg) values ('YAYASAN','Dosen Satu','dosen1','rahasia','True')")
                   Masuk("DOSEN", "dosen1", "rahasia", Sub(home)
                                                           akses = home.Lblakses.Text
                                                           dosen = home.DataDesenToolStripMenuItem.Enabled
                                                           data = home.DataToolStripMenuItem.Enabled
                                                           tile = home.PictureBox1.Enabled
                                                           keluar = home.PictureBox8.Enabled
                                                       End Sub)
               End Sub)
        Assert.Equal("DOSEN", akses)
        Assert.True(dosen And keluar)
        Assert.False(data Or tile)
        ' After the login, NilaiUjiWhare holds the record's jenis value. Password holds the
        ' SS.Encrypt form of the typed password, not the plain text from the table.
        Assert.Equal("YAYASAN", NilaiUjiWhare)
        Assert.Equal(SS.Encrypt("rahasia"), Password)
    End Sub

    <Fact>
    Public Sub DosenNonaktifDitolak()
        Ui.Run(Sub()
                   Sql("delete from si_pegawai where username='dosen2'")
                   ' st_peg 'False' marks the record inactive, and ket_nonaktif becomes the second
                   ' line of the rejection message.
                   Sql("insert into si_pegawai (jenis,nama_lengakap,username,password,st_peg,ket_nonaktif) values ('DPK','Dosen Dua','dosen2','rahasia','False','Cuti')")
                   JawabPesan("OK")
                   Dim login = Masuk("DOSEN", "dosen2", "rahasia")
                   Assert.Contains("Sorry,your account is Nonactive, please contact admin !" & vbNewLine & "Cuti", Pesan)
                   Assert.True(login.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EncryptSamaUntukTeksSamaDanDecryptMengembalikannya()
        ' Encrypt must be deterministic: the same text gives the same result, and a change of one
        ' character gives a different one. Decrypt must restore the text, quote included, and an
        ' empty text must round-trip to empty.
        Dim ss As New SS_002_Security()
        Dim sandi = ss.Encrypt("rahasia'123")
        Assert.Equal(sandi, ss.Encrypt("rahasia'123"))
        Assert.NotEqual(sandi, ss.Encrypt("rahasia'124"))
        Assert.Equal("rahasia'123", ss.Decrypt(sandi))
        Assert.Equal("", ss.Decrypt(ss.Encrypt("")))
    End Sub

    <Fact>
    Public Sub DecryptMenolakTeksYangBukanSandi()
        Dim ss As New SS_002_Security()
        ' ThrowsAny accepts FormatException or any subclass of it, so the test holds whichever
        ' format error the decoding raises for text that was never encrypted.
        Assert.ThrowsAny(Of FormatException)(Function() ss.Decrypt("bukan sandi!"))
    End Sub

    <Fact>
    Public Sub VersiServerBerbedaMenjalankanPembaharuan()
        ' A different server version makes the program end its own process, so the login runs in a
        ' child process through the masuk branch of Program.Main.
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        ' The old log is removed so the wait at the end can only be satisfied by what this run
        ' writes.
        IO.File.Delete(IO.Path.Combine(folder, "UPDATE.log"))
        ' tb_pengaturan is given a different version and address here and put back in Finally, so
        ' later tests see the usual values even if the child fails.
        Ui.Run(Sub() Sql("update tb_pengaturan set versi_aplikasi='SIMPEG KEU 2.0', url_aplikasi='http://127.0.0.1/baru.zip'"))
        Dim p As Process
        ' Mono writes registry changes to disk 3 s after they are made: this process's earlier
        ' logins must not overwrite what the child writes.
        Threading.Thread.Sleep(3500)
        Try
            ' Runs this test executable under mono with the masuk arguments, which Program.Main
            ' turns into an ADMIN login that answers any message with OK.
            p = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" masuk ADMIN admin admin", IO.Path.Combine(folder, "ZALNONEX.Tests.exe"))) With {.UseShellExecute = False, .WorkingDirectory = folder})
            ' The 60-second limit turns a hung child into a failed assert instead of a stuck test
            ' run.
            Assert.True(p.WaitForExit(60000))
        Finally
            Ui.Run(Sub() Sql("update tb_pengaturan set versi_aplikasi='SIMPEG KEU IXVITOR-I', url_aplikasi='http://127.0.0.1:8787/simpeg_app/'"))
        End Try
        ' Program.Main itself returns 3, so 0 shows the child was ended by the program's own End
        ' during the update path.
        Assert.Equal(0, p.ExitCode)
        ' Update.txt must hold the HKEY_CURRENT_USER path named after the version that was current
        ' before the update.
        Assert.Equal("HKEY_CURRENT_USER\SIMPEG KEU IXVITOR-I", IO.File.ReadAllText(IO.Path.Combine(folder, "Update.txt")))
        ' The log can appear after the child has exited, so the test waits for the file instead of
        ' reading it at once.
        Ui.Run(Sub() Tunggu(Function() IO.File.Exists(IO.Path.Combine(folder, "UPDATE.log"))))
        ' The log line reads old version, an arrow, then the new version and the address from
        ' tb_pengaturan.
        Assert.Equal("SIMPEG KEU IXVITOR-I -> SIMPEG KEU 2.0 http://127.0.0.1/baru.zip", IO.File.ReadAllText(IO.Path.Combine(folder, "UPDATE.log")).Trim())
    End Sub
End Class
