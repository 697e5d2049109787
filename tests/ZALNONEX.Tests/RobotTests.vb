Imports ZALNONEX

''' <summary>
''' The mailing robot that the r / r login (its settings) opens; mail goes to the SMTP stand-in, whose
''' folder test.sh gives in ZALNONEX_MAIL_DIR.
''' </summary>
Public Class RobotTests

    ''' <summary>
    ''' Adds the three rows, turns the robot on by logging in as r / r, then checks both the
    ''' database and the mail files for what was sent.
    ''' </summary>
    <Fact>
    Public Sub RobotMengirimLoginSekaliDanMenandaiTerkirim()
        ' Both are filled inside the RobotEmail handler and asserted only after Ui.Run returns:
        ' log gets the mail list's text, terkirim gets each row's username joined to its st_email.
        Dim log As String = "", terkirim As String = ""
        ' Reads every .eml file in the ZALNONEX_MAIL_DIR folder and keeps those whose text holds
        ' "To: " plus the address, so Assert.Single below proves exactly one mail went to that
        ' address.
        Dim surat = Function(alamat As String) IO.Directory.GetFiles(Environment.GetEnvironmentVariable("ZALNONEX_MAIL_DIR"), "*.eml").Select(Function(x) IO.File.ReadAllText(x)).Where(Function(x) x.Contains("To: " & alamat)).ToList()
        Ui.Run(Sub()
                   ' Marks every row still waiting as sent, so the three rows inserted next are
                   ' the only ones left with st_email '0' for the robot to mail.
                   Sql("update si_pegawai set st_email='1' where st_email='0'")
                   Sql("delete from si_pegawai where nama_lengakap like 'Robot Uji%'")
                   ' Robot Uji C's email is "bukan alamat", which is not an address, so C is
                   ' expected to stay at '0' and to show up in the log.
                   Sql("insert into si_pegawai (jenis,nama_lengakap,email,username,password,st_email) values ('YAYASAN','Robot Uji A','robot.a@localhost','robota','sandiA','0'),('YAYASAN','Robot Uji B','robot.b@localhost','robotb','sandiB','0'),('YAYASAN','Robot Uji C','bukan alamat','robotc','sandiC','0')")
                   HapusRegistry()
                   SetValueRegdit("Lavel_Login", "ADMIN")
                   SaatForm("RobotEmail", Sub(f)
                                              Dim judul = f.Text
                                              ' Waits for the title to move once: it must keep its
                                              ' length, change its text and appear inside the
                                              ' title written twice, as "ABC" turning into "BCA".
                                              Tunggu(Function() f.Text <> judul AndAlso f.Text.Length = judul.Length AndAlso (judul & judul).Contains(f.Text))
                                              Dim robot = Bawaan(Of MailList)()
                                              ' A limit of 60 is passed here, since the robot has
                                              ' to work through the rows before the log names
                                              ' Robot Uji C.
                                              Tunggu(Function() robot.RichTextBox1.Text.Contains("Robot Uji C"), 60)
                                              log = robot.RichTextBox1.Text
                                              ' group_concat in username order yields
                                              ' "robota1,robotb1,robotc0" when A and B were sent
                                              ' and C was not, which is the first assert.
                                              SqlDaAdapter("select group_concat(concat(username,st_email) order by username) from si_pegawai where nama_lengakap like 'Robot Uji%'", "t")
                                              terkirim = DtTable.Rows(0)(0).ToString
                                              TutupTanpaTanya(f)
                                          End Sub)
                   Dim login = LoginTests.BukaLogin()
                   login.UsernameTextBox.Text = "r"
                   login.PasswordTextBox.Text = "r"
                   KlikKontrol(login.PictureBox6)
               End Sub)
        Assert.Equal("robota1,robotb1,robotc0", terkirim)
        Assert.Contains("Username : robota" & vbCrLf & "Password : sandiA", Assert.Single(surat("robot.a@localhost")))
        Assert.Contains("Username : robotb", Assert.Single(surat("robot.b@localhost")))
        Assert.Contains("bukan alamat", log)
    End Sub

    <Fact>
    Public Sub LoginRobotMengikutiPengaturan()
        ' With ZALNONEX_ROBOT_PASSWORD set, the r / r pair is expected to be refused as a wrong
        ' login and the login form to stay visible; the Finally clears the variable even when an
        ' assert fails.
        Environment.SetEnvironmentVariable("ZALNONEX_ROBOT_PASSWORD", "kunci uji")
        Try
            Ui.Run(Sub()
                       JawabPesan("OK")
                       ' If RobotEmail opens anyway, it is closed without a question, so the test
                       ' cannot block on it.
                       SaatForm("RobotEmail", AddressOf TutupTanpaTanya)
                       Dim login = LoginTests.Masuk("ADMIN", "r", "r")
                       Assert.Contains("Username dan password anda salah !", Pesan)
                       Assert.True(login.Visible)
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("ZALNONEX_ROBOT_PASSWORD", Nothing)
        End Try
    End Sub
End Class
