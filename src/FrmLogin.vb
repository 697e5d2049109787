''' <summary>
''' Signs a user in through one of two background workers and then opens the home form or starts an
''' updater. The saved login level sets Me.Tag, which decides whether a click starts the admin
''' worker or the lecturer/employee worker. Each worker queries the database and records its outcome
''' in LG. The LoadData timer, started by the click, polls LG on the UI thread. On success it hides
''' the form and either launches the updater or opens FrmHome; on failure it hides the busy image.
''' Session values go into shared module fields and into entries written by SetValueRegdit, which
''' the timer reads back.
''' </summary>
Public Class FrmLogin

    ''' <summary>
    ''' Server time formatted by ReplaceTangganentry and stamped on the si_pengguna row at admin
    ''' login.
    ''' </summary>
    Dim Login_time As String
    ''' <summary>
    ''' Login state shared by the workers, the click handler and the timer: 0 before any attempt, 3
    ''' while a worker runs, 2 on failure and 1 on success.
    ''' </summary>
    Dim LG As Integer
    Dim Verisi_App As String
    Dim Url_Download As String

    ''' <summary>
    ''' A box's text, read on the form's thread: the logins run in a BackgroundWorker.
    ''' </summary>
    Private Function IsiKotak(ByVal Kotak As TextBox) As String
        Return CStr(Me.Invoke(New Func(Of String)(Function() Kotak.Text)))
    End Function

    Private Sub LoginAdmin()
        LG = 3
        ' The username and password both go through ss.Encrypt before matching, so the table is
        ' compared against encrypted values. The same row also carries the app version, the
        ' download URL and the server time through scalar subqueries.
        If SqlDaAdapter("select (SELECT versi_aplikasi FROM `tb_pengaturan` LIMIT 1) as versi, (SELECT `url_aplikasi` FROM `tb_pengaturan` LIMIT 1) as url_app,now() as tgl, aiu,status,password,hak_akses,nama,pesan from si_pengguna where username='" & KarakterInjection(ss.Encrypt(IsiKotak(UsernameTextBox))) & "' and password='" & KarakterInjection(ss.Encrypt(IsiKotak(PasswordTextBox))) & "' limit 1", "login") = True Then
            If DtTable.Rows.Count <> 0 Then
                ' A NONACTIVE account shows its pesan text and stops with LG = 2. A status other
                ' than ACTIVE or NONACTIVE leaves LG at 3, which the completed handler turns into
                ' 2.
                If UCase(DtTable.Rows(0)("status")) = "NONACTIVE" Then
                    ' MsgBox goes through Invoke because this code runs on the worker thread.
                    Me.Invoke(New MethodInvoker(Sub() MsgBox("Sorry,your account is Nonactive, please contact admin !" & vbNewLine & DtTable.Rows(0)("pesan").ToString, MsgBoxStyle.Exclamation, "Nonaktif")))
                    LG = 2
                    Exit Sub
                End If

                If UCase(DtTable.Rows(0)("status")) = "ACTIVE" Then
                    ID_User = DtTable.Rows(0)("aiu").ToString
                    Password = DtTable.Rows(0)("password").ToString
                    HakAkses = DtTable.Rows(0)("hak_akses").ToString
                    NamaUser = DtTable.Rows(0)("nama").ToString
                    If DtTable.Rows(0)("pesan").ToString <> "" Then
                        Me.Invoke(New MethodInvoker(Sub() MsgBox(DtTable.Rows(0)("pesan").ToString, MsgBoxStyle.Information, "Pesan")))
                    End If
                    ' The server's now() is used rather than the local clock.
                    Tanggal_Server = CDate(DtTable.Rows(0)("tgl").ToString)
                    Login_time = ReplaceTangganentry(Tanggal_Server)
                    ' Clears the one-time message and stamps the login time and machine name on
                    ' the user's row.
                    ExecuteNonQuery("update si_pengguna set pesan ='',	login_time='" & Login_time & "',	computer='" & KarakterInjection("SIMPEG KEU, PC NAME : " & My.Computer.Name) & "' where aiu='" & ID_User & "'")
                    SetValueRegdit("login_time", "SIMPEG KEU, PC NAME : " & My.Computer.Name)
                    SetValueRegdit("login_check", "SIMPEG KEU, PC NAME : " & My.Computer.Name)
                    SetValueRegdit("ID_USER", ID_User)
                    SetValueRegdit("EXIT", "1")
                    ' UrlFile and the version are read back by the LoadData tick to decide whether
                    ' to update.
                    SetValueRegdit("UrlFile", DtTable.Rows(0)("url_app").ToString)
                    SetValueRegdit("Veris Aplikasi", DtTable.Rows(0)("versi").ToString)
                    ' Set last, so the polling timer sees success only after every session value
                    ' is stored.
                    LG = 1
                End If
            Else
                Me.Invoke(New MethodInvoker(Sub() MsgBox("Username dan password anda salah !", MsgBoxStyle.Critical, "Peringatan")))
                LG = 2
            End If
        Else
            LG = 2
        End If
    End Sub
    Private Sub LoginDosen()
        LG = 3
        ' Unlike the admin query, username and password are matched as typed, without ss.Encrypt.
        ' The opt column is the name of the si_pengguna user referenced by id_opt.
        If SqlDaAdapter("SELECT jenis,(SELECT versi_aplikasi FROM `tb_pengaturan` LIMIT 1) as versi, (SELECT `url_aplikasi` FROM `tb_pengaturan` LIMIT 1) as url_app, 	nama_lengakap as nama,st_peg,password,aiu,ket_nonaktif ,now() as tgl,(SELECT si_pengguna.nama from si_pengguna WHERE si_pengguna.aiu=si_pegawai.id_opt) as opt FROM `si_pegawai` where username='" & KarakterInjection(IsiKotak(UsernameTextBox)) & "' and password='" & KarakterInjection(IsiKotak(PasswordTextBox)) & "' limit 1", "login") = True Then
            If DtTable.Rows.Count <> 0 Then
                ' st_peg is compared as the text "FALSE" or "TRUE". Any other value leaves LG at 3
                ' until the completed handler runs.
                If UCase(DtTable.Rows(0)("st_peg")) = "FALSE" Then
                    Me.Invoke(New MethodInvoker(Sub() MsgBox("Sorry,your account is Nonactive, please contact admin !" & vbNewLine & DtTable.Rows(0)("ket_nonaktif").ToString, MsgBoxStyle.Exclamation, "Nonaktif")))
                    LG = 2
                    Exit Sub
                End If

                If UCase(DtTable.Rows(0)("st_peg")) = "TRUE" Then
                    ID_User = DtTable.Rows(0)("aiu").ToString
                    ' The plain stored password is encrypted here so Password holds the same form
                    ' as for admins.
                    Password = ss.Encrypt(DtTable.Rows(0)("password").ToString)
                    username = IsiKotak(UsernameTextBox)
                    NamaAdmin = DtTable.Rows(0)("opt").ToString
                    ' Lecturer and employee logins get a fixed access level rather than one read
                    ' from the table.
                    HakAkses = "DOSEN"
                    NilaiUjiWhare = DtTable.Rows(0)("jenis").ToString
                    NamaUser = DtTable.Rows(0)("nama").ToString
                    Tanggal_Server = CDate(DtTable.Rows(0)("tgl").ToString)
                    Login_time = ReplaceTangganentry(Tanggal_Server)
                    SetValueRegdit("EXIT", "1")
                    SetValueRegdit("UrlFile", DtTable.Rows(0)("url_app").ToString)
                    SetValueRegdit("Veris Aplikasi", DtTable.Rows(0)("versi").ToString)
                    LG = 1
                End If
            Else
                Me.Invoke(New MethodInvoker(Sub() MsgBox("Username dan password anda salah !", MsgBoxStyle.Critical, "Peringatan")))
                LG = 2
            End If

        Else
            LG = 2
        End If
    End Sub

    Private Sub LoginForm1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Yes restores the initial settings through RegeditAwal and ends the process. No cancels
        ' the close so the form stays open.
        If MsgBox("Are sure want to exit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then
            RegeditAwal()
            End
        Else
            e.Cancel = True
        End If
    End Sub

    Sub CekLavelLogin()
        ' Tag True selects the lecturer/employee worker in the login click; any other value,
        ' including an empty one, selects admin.
        If GetValueRegeti("Lavel_Login") = "DOSEN" Then
            Me.Tag = True
            Label7.Text = "Silahkan login sebagai Pegawai / Dosen (DPK/YAYASAN) "
        Else
            Me.Tag = False
            Label7.Text = "Silahkan login sebagai Admin Ixnelor I "
        End If
    End Sub

    Private Sub FrmLoginSIPATEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When no level is saved, the level chooser opens first so CekLavelLogin below has a value
        ' to read.
        If GetValueRegeti("Lavel_Login") = "" Then
            FrmLeveLogin.ShowDialog()
        End If
        SetValueRegdit("Uptdae", "Nothing")
        Label6.Text = My.Application.Info.Title
        Me.TopMost = True
        RegeditAwal()
        PictureBox7.Visible = False
        UsernameTextBox.Clear()
        PasswordTextBox.Clear()
        CekLavelLogin()
    End Sub

    ''' <summary>
    ''' Reads the server's date page and parses it as a date. Any failure, including a reply that is
    ''' not a date, shows a message and returns False.
    ''' </summary>
    Function CekConn() As Boolean
        Try
            Tanggal_Server = CDate(ReadBodyTextWeb(Domain & "date.php"))
            CekConn = True
        Catch ex As Exception
            MsgBox("Application not connected to server, please check internet connection or check the date !", MsgBoxStyle.Critical, "Not Connected")
            Return False
        End Try
    End Function
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click, Label5.Click
        ' Ignores clicks while a worker is still running.
        If LG = 3 Then Exit Sub
        If UsernameTextBox.Text.Trim = "" Then UsernameTextBox.Select() : Exit Sub
        If PasswordTextBox.Text.Trim = "" Then PasswordTextBox.Select() : Exit Sub
        ' When both boxes match the robot environment variables (or "r" where a variable is
        ' unset), the form hides and RobotEmail opens instead of a database login.
        If UsernameTextBox.Text = If(Environment.GetEnvironmentVariable("ZALNONEX_ROBOT_USERNAME"), "r") And PasswordTextBox.Text = If(Environment.GetEnvironmentVariable("ZALNONEX_ROBOT_PASSWORD"), "r") Then
            Me.Hide()
            RobotEmail.ShowDialog()
            Exit Sub
        End If

        ' Lets pending UI messages run before the busy image is shown.
        My.Application.DoEvents()
        Me.TopMost = False
        PictureBox7.Visible = True
        If Me.Tag = True Then
            ' Pumps messages until any earlier run of the worker finishes, since RunWorkerAsync
            ' throws on a busy worker.
            Do While Me.ProgresDosen.IsBusy : Application.DoEvents() : Loop

            Me.ProgresDosen.WorkerReportsProgress = True
            Me.ProgresDosen.RunWorkerAsync()
        Else
            Do While Me.ProgresAdmin.IsBusy : Application.DoEvents() : Loop

            Me.ProgresAdmin.WorkerReportsProgress = True
            Me.ProgresAdmin.RunWorkerAsync()
        End If

        ' Starts polling LG; the timer turns itself off only on success.
        LoadData.Enabled = True
    End Sub

    Private Sub PasswordTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            PictureBox6_Click(sender, e)
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enter in either box acts like clicking the login image; other keys are ignored.
    ''' </summary>
    Private Sub UsernameTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UsernameTextBox.KeyDown, PasswordTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            PictureBox6_Click(sender, e)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub ProgresLogin_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresAdmin.DoWork
        LoginAdmin()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadData.Tick
        ' Errors are skipped. Err.Clear before the file write and the check after Process.Start
        ' report only failures from those steps.
        On Error Resume Next

        If LG = "1" Then
            LoadData.Enabled = False
            Me.Hide()
            Url_Download = GetValueRegeti("UrlFile")
            Verisi_App = GetValueRegeti("Veris Aplikasi")

            ' An application title that differs from the server's version value triggers the
            ' update path. It stores settings for the updater, writes the Regedit text to
            ' Update.txt, starts UPDATE.exe from the startup folder and ends this process.
            If My.Application.Info.Title <> Verisi_App Then
                SetValueRegdit("Veris Aplikasi", Verisi_App)
                SetValueRegdit("Url Download", Url_Download)
                SetValueRegdit("Aplikasi", "SIMPEG KEU IXVITOR-I")
                Err.Clear()
                My.Computer.FileSystem.WriteAllText("Update.txt", Regedit, False)
                MsgBox("Kami akan melakukan pembaharuan pada aplikasi !", MsgBoxStyle.Information, "Pesan")
                Diagnostics.Process.Start(Application.StartupPath & "\UPDATE.exe")
                If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical, "Peringatan")
                End
            Else
                FrmHome.ShowDialog()
            End If
            FrmHome.ShowDialog()
            Exit Sub
        End If

        ' On failure the busy image is hidden while the timer keeps running. LG stays 2, so a new
        ' click is accepted.
        If LG = "2" Then
            PictureBox7.Visible = False
            Exit Sub
        End If
    End Sub
    Private Sub PictureBox7_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.VisibleChanged
        ' Keeps the second busy image in step with the first.
        PictureBox8.Visible = PictureBox7.Visible
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTime.Tick
        Dim ABC As String
        ' Scrolls the label by moving its first character to the end on each tick, so "Login"
        ' becomes "oginL".
        ABC = Microsoft.VisualBasic.Left(Label7.Text, 1)
        Label7.Text = Microsoft.VisualBasic.Right(Label7.Text, Microsoft.VisualBasic.Len(Label7.Text) - 1) & ABC
    End Sub

    Private Sub ProgresDosen_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresDosen.DoWork
        LoginDosen()
    End Sub

    Private Sub Progres_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ProgresAdmin.RunWorkerCompleted, ProgresDosen.RunWorkerCompleted
        ' A worker that ends with LG still 3, through an exception or an unrecognised status, is
        ' treated as failed so the click guard and the timer move on.
        If LG = 3 Then LG = 2
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        FrmLeveLogin.ShowInTaskbar = False
        FrmLeveLogin.ShowDialog()
        ' Refreshes the label and Tag after the user picks a level again.
        CekLavelLogin()
    End Sub

End Class
