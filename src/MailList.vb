Imports System.Net.Mail
''' <summary>
''' Form that emails pending staff their login details one person at a time. A load timer, a
''' background worker and a polling timer take turns on the first grid row.
''' </summary>
Public Class MailList
    ''' <summary>
    ''' Holds the error text from the last send, or an empty string after a successful send.
    ''' TImCek_Tick appends it to the log box.
    ''' </summary>
    Dim Pesan_error As String
    ''' <summary>
    ''' The worker sets this to True when a send attempt ends. TImCek_Tick polls it, moves the queue
    ''' forward and sets it back to False.
    ''' </summary>
    Dim StAksi As Boolean
    ''' <summary>
    ''' Sends a plain-text message over SMTP on port 587 with SSL, signing in with Email and Pass.
    ''' It returns True on success. On any exception it stores the message, recipient and body in
    ''' Pesan_error and returns False instead of throwing.
    ''' </summary>
    Function KirimEmail(ByVal Email_To As String, ByVal Pesan As String) As Boolean
        Dim smtps As System.Net.Mail.SmtpClient = Nothing
        Dim Mailmes As System.Net.Mail.MailMessage = Nothing
        Try
            smtps = New System.Net.Mail.SmtpClient
            Mailmes = New System.Net.Mail.MailMessage
            smtps.UseDefaultCredentials = False
            smtps.Credentials = New System.Net.NetworkCredential(Email, Pass)
            smtps.Port = 587
            smtps.EnableSsl = True
            ' If takes the environment variable when it is set. Only a missing variable (Nothing)
            ' falls back to the literal host, so an empty value is kept.
            smtps.Host = If(Environment.GetEnvironmentVariable("ZALNONEX_SMTP_HOST"), "smtp.gmail.com")

            Mailmes = New System.Net.Mail.MailMessage()
            'Pengirim
            Mailmes.From = New MailAddress(Email)
            'Penerima
            Mailmes.To.Add(Email_To)
            'Subjek
            Mailmes.Subject = "INFORMASI SIMPEG KEU IXVITOR-I"
            'Pesan tidak mengunakan format HTML
            Mailmes.IsBodyHtml = False
            'pesannya 
            Mailmes.Body = Pesan
            smtps.Send(Mailmes)
            Pesan_error = ""
            Return True
        Catch Exc As Exception
            Pesan_error = Exc.Message.ToString & vbCrLf & Email_To & vbCrLf & Pesan & vbCrLf & vbCrLf
            Return False
        Finally
            ' Runs on success and on failure. The null checks cover an exception thrown before
            ' either object was created.
            If Mailmes IsNot Nothing Then Mailmes.Dispose()
            If smtps IsNot Nothing Then smtps.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists staff with st_email '0' and jenis 'yayasan'. Cells 1–5 hold name, home base, email,
    ''' username and password. Each row's Tag keeps aiu for the later status update.
    ''' </summary>
    Sub Loaddata()
        DataGridView1.Rows.Clear()
        If SqlDaAdapter("SELECT aiu,`nama_lengakap`,`email`,`username`,`password`,`st_email`,(SELECT si_perguruan_tinggi.nama from si_perguruan_tinggi WHERE si_perguruan_tinggi.aiu=si_pegawai.unit_kerja)as home_base FROM `si_pegawai` WHERE `st_email`='0' and jenis='yayasan'", "") = True Then
            For i As Integer = 0 To DtTable.Rows.Count - 1
                DataGridView1.Rows.Add(i + 1, DtTable.Rows(i).Item("nama_lengakap"), DtTable.Rows(i).Item("home_base"),
                                       DtTable.Rows(i).Item("email"), DtTable.Rows(i).Item("username"), DtTable.Rows(i).Item("password"))
                DataGridView1.Rows.Item(i).Tag = DtTable.Rows(i).Item("aiu")
            Next
        End If
    End Sub
    Private Sub MailList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDataConfigurasi()
        Call Loaddata()
        StAksi = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeLoad.Tick
        ' Me.Tag counts ticks, and Val turns an empty Tag into 0. On the 50th tick the timer stops
        ' and the worker starts, so each send waits 50 ticks.
        Me.Tag = Val(Me.Tag) + 1
        Text = "Waktu load data " & Me.Tag
        If Me.Tag = 50 Then
            TimeLoad.Enabled = False
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Only row 0 is handled in each run. TImCek_Tick removes it afterwards, so the next run
        ' reaches the next person.
        If DataGridView1.Rows.Count <> 0 Then
            If KirimEmail(DataGridView1.Rows(0).Cells(3).Value, "Berikut kami informasikan detail login aplikasi SIMPEG KEU IXVITOR-I " & vbCrLf &
                          "A.n " & DataGridView1.Rows(0).Cells(1).Value & vbCrLf &
                          "Home Base. " & DataGridView1.Rows(0).Cells(2).Value & vbCrLf &
                          "Username : " & DataGridView1.Rows(0).Cells(4).Value & vbCrLf &
                          "Password : " & DataGridView1.Rows(0).Cells(5).Value & vbCrLf &
                          "Silahkan download aplikasi SIMPEG KEU di website resmi IxviTor 1 (portal.example), Sekian dan terimakasih, salam sukses ^_^") = True Then
                ' Marks the person as emailed only after a successful send. A failed row is still
                ' dropped from the grid but keeps st_email '0', so the next Loaddata lists it
                ' again.
                ExecuteNonQuery("update si_pegawai set `st_email`='1' where aiu='" & Replace(Replace(Convert.ToString(DataGridView1.Rows(0).Tag), "\", "\\"), "'", "''") & "'")
            End If
        End If
        ' Set whatever the outcome, so the cycle keeps going.
        StAksi = True
    End Sub

    Private Sub TImCek_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TImCek.Tick
        If StAksi = True Then
            RichTextBox1.Text = RichTextBox1.Text + Pesan_error
            ' An empty grid means every listed person has been tried, so the list is queried
            ' again. Otherwise the processed first row is removed.
            If DataGridView1.Rows.Count = 0 Then
                Loaddata()
            Else
                DataGridView1.Rows.RemoveAt(0)
            End If
            StAksi = False
            Me.Tag = 0
            ' Restarts the 50-tick countdown from zero.
            TimeLoad.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
