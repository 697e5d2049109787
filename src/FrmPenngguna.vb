''' <summary>
''' Drives a modal dialog that adds or edits a row in si_pengguna. TambahData opens it empty in add
''' mode. CariDataUbah loads the row whose aiu matches the given Id, keeps that Id in Tag and opens
''' it in edit mode. Status_Tambah is set by whichever entry method ran, and it decides whether
''' Button1 sends an INSERT or an UPDATE. The UPDATE uses Tag as its WHERE key. Both entry methods
''' call bersih before filling the fields, so nothing is left over from an earlier use of the form.
''' </summary>
Public Class FrmPenngguna

    ''' <summary>
    ''' True selects the INSERT path and False selects the UPDATE path; only TambahData and
    ''' CariDataUbah set it.
    ''' </summary>
    Dim Status_Tambah As Boolean

    Sub TambahData()
        Me.Text = "Tambah Pengguna"
        Status_Tambah = True
        bersih()
        Button1.Text = "Simpan"
        ' ShowDialog blocks, so the caller resumes only after the dialog closes.
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' St enables the role and email fields and prefills the confirmation field. With St False,
    ''' those fields are locked, and a successful save restarts the application instead of closing
    ''' the form.
    ''' </summary>
    Sub CariDataUbah(ByVal Id As String, ByVal St As Boolean)
        bersih()
        CmbHakAkses.Enabled = St
        TxtEmail.Enabled = St
        Status_Tambah = False
        Me.Text = "Ubah Data Pengguna"
        Button1.Text = "Ubah"
        ' Tag holds the key that Button1_Click later uses in the UPDATE's WHERE clause.
        Me.Tag = Id

        ' The dialog is shown only when SqlDaAdapter returns True. Otherwise the method returns
        ' and nothing appears.
        If SqlDaAdapter("select * from si_pengguna where aiu='" & SS_003_Pendukung.KarakterInjection(Id) & "' limit 1", "cr") = True Then

            TxtNama.Text = DtTable.Rows(0).Item("nama").ToString
            TxtEmail.Text = DtTable.Rows(0).Item("email").ToString
            TxtNoPonsel.Text = DtTable.Rows(0).Item("nama").ToString
            CmbHakAkses.Text = DtTable.Rows(0).Item("hak_akses").ToString
            TxtNoPonsel.Text = DtTable.Rows(0).Item("no_ponsel").ToString
            DtTglLahir.Value = DtTable.Rows(0).Item("tanggal_lahir").ToString
            ' Username and password are read back through SS.Decrypt, which mirrors the SS.Encrypt
            ' calls used when saving.
            Txtusername.Text = SS.Decrypt(DtTable.Rows(0).Item("username").ToString)
            Txtpassword.Text = SS.Decrypt(DtTable.Rows(0).Item("password").ToString)
            ' With St False, the confirmation field stays empty, so the password must be retyped
            ' before the match check in Button1_Click passes.
            If St = True Then
                TxtUlangiPassword.Text = Txtpassword.Text
            End If

            Me.ShowDialog()

        End If

    End Sub

    Private Sub bersih()

        TxtNama.Clear()
        TxtEmail.Clear()
        TxtNoPonsel.Clear()
        ' Index 1 is the second item in the combo box and becomes the default role.
        CmbHakAkses.SelectedIndex = 1
        Txtusername.Clear()
        Txtpassword.Clear()
        ' This copies the mask character back so the confirmation field is hidden again after a
        ' Label13 click revealed it.
        TxtUlangiPassword.PasswordChar = Txtpassword.PasswordChar
        TxtUlangiPassword.Clear()
        TxtNama.Select()
        DtTglLahir.Checked = True
        DtTglLahir.Value = "1992-09-09"
    End Sub
    Private Sub FrmPengguna_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Checks stop at the first blank field and move focus to it. Text made only of spaces
        ' counts as blank.
        If TxtNama.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Nama Lengkap")
            TxtNama.Select()
            Exit Sub
        End If

        If TxtEmail.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Email")
            TxtEmail.Select()
            Exit Sub
        End If

        If Txtusername.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Username")
            Txtusername.Select()
            Exit Sub
        End If

        If Txtpassword.Text.Trim = "" Then
            SS_003_Pendukung.PesanTidakBolehKosong("Password")
            Txtpassword.Select()
            Exit Sub
        End If

        ' This comparison is exact and untrimmed, so a trailing space in only one field fails it.
        If Txtpassword.Text <> TxtUlangiPassword.Text Then
            MsgBox("Password tidak sesuai !", MsgBoxStyle.Critical, "Error") : TxtUlangiPassword.Select() : Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        If Status_Tambah = True Then

            If SS_003_Pendukung.Konfirmasi("tambah") = True Then

                ' New users are stored with status 'Nonactive' and a login_time of the current
                ' moment.
                If ExecuteNonQuery("insert into si_pengguna (nama,hak_akses,username,password,email,no_ponsel,tanggal_lahir,status,login_time) values ('" & _
                                   SS_003_Pendukung.KarakterInjection(TxtNama.Text) & "','" & _
                                   CmbHakAkses.Text & "','" & _
                                   SS_003_Pendukung.KarakterInjection(SS.Encrypt(Txtusername.Text)) & "','" & _
                                   SS_003_Pendukung.KarakterInjection(SS.Encrypt(Txtpassword.Text)) & "','" & _
                                   SS_003_Pendukung.KarakterInjection(TxtEmail.Text) & "','" & _
                                   SS_003_Pendukung.KarakterInjection(TxtNoPonsel.Text) & "','" & _
                                   SS_003_Pendukung.ReplaceTangganentry(DtTglLahir.Value) & "','Nonactive','" & _
                                   SS_003_Pendukung.ReplaceTangganentry(Now) & "')") = True Then
                    MsgBox("Berhasil menambahkan pengguna !", MsgBoxStyle.Information, "Pesan")
                    ' After an insert, the form stays open and cleared, ready for the next entry.
                    bersih()
                End If
            End If
        ElseIf Status_Tambah = False Then
            If SS_003_Pendukung.Konfirmasi("ubah") = True Then
                ' The UPDATE does not change the status or login_time columns.
                If ExecuteNonQuery("update si_pengguna set nama='" & _
                                   SS_003_Pendukung.KarakterInjection(TxtNama.Text) & "',hak_akses='" & _
                                   CmbHakAkses.Text & "',username='" & _
                                   SS_003_Pendukung.KarakterInjection(SS.Encrypt(Txtusername.Text)) & "',password='" & _
                                   SS_003_Pendukung.KarakterInjection(SS.Encrypt(Txtpassword.Text)) & "',email='" & _
                                   SS_003_Pendukung.KarakterInjection(TxtEmail.Text) & "',no_ponsel='" & _
                                   SS_003_Pendukung.KarakterInjection(TxtNoPonsel.Text) & "',tanggal_lahir='" & _
                                   SS_003_Pendukung.ReplaceTangganentry(DtTglLahir.Value) & "' where aiu='" & SS_003_Pendukung.KarakterInjection(CStr(Me.Tag)) & "'") = True Then
                    MsgBox("Berhasil mengubah data pengguna !", MsgBoxStyle.Information, "Pesan")
                    ' A disabled role field marks the St False path. The program starts a new copy
                    ' of its own executable, then End stops this process. On Error Resume Next
                    ' lets End still run if the launch fails.
                    If CmbHakAkses.Enabled = False Then
                        On Error Resume Next
                        System.Diagnostics.Process.Start(Application.StartupPath & IO.Path.DirectorySeparatorChar & My.Application.Info.AssemblyName & ".exe")
                        End
                    Else
                        Me.Close()
                    End If
                End If
            End If
        End If

        ' This restores the cursor on every path that does not end the process, including a
        ' declined confirmation or a failed query.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FrmDriver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackgroundImage = My.Resources.resize_img
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' Clearing PasswordChar shows the confirmation text in plain form until bersih masks it
        ' again.
        TxtUlangiPassword.PasswordChar() = ""
    End Sub
End Class
