''' <summary>
''' Modal dialog that creates or edits a row in si_berkas_pegawai and, when a PDF has been picked,
''' uploads it after the database write. AddFile sets insert mode (Me.Tag True) and CariUbah sets
''' edit mode (Me.Tag False). Each resets StAksi, shows the form modally and returns StAksi once it
''' closes. Picking a file enables Button1 and marks an upload as pending. Button1 writes the row,
''' then starts a background upload, and a timer polls LDG to close the loading form and report the
''' result.
''' </summary>
Public Class FrmBerkas_Pegwai
    ''' <summary>
    ''' Nama_FileUplaod is the name written to the nama_file column and used as the upload target
    ''' name.
    ''' </summary>
    Dim ID1, ID2, Nama_FileUplaod As String
    ''' <summary>
    ''' StAksi turns True only after a successful insert or update, so callers get False on cancel
    ''' or failure.
    ''' </summary>
    Dim StAksi As Boolean
    Public Function AddFile(ByVal Judul As String, ByVal id_kepemilikan As String, ByVal id_pendukung As String, ByVal JenisFile As String, ByVal KodeTabel As String) As Boolean
        StAksi = False
        TxtNamaLengkap.Text = UCase(Judul)
        ID1 = id_kepemilikan
        ID2 = KodeTabel & id_pendukung
        TextBox1.Text = ""
        ' For example, JenisFile "sk a", ID1 "12", KodeTabel "P" and id_pendukung "7" give
        ' "SK_A.12.P7." followed by ID_User, the server date and the current time, uppercased with
        ' spaces turned into underscores.
        Nama_FileUplaod = UCase(Replace(JenisFile & "." & ID1 & "." & ID2 & "." & ID_User & "_" & Format(Tanggal_Server, "yyyyMMdd") & "-" & Format(Now, "HHmss") & ".PDF", " ", "_"))
        Me.Text = "Tambah Berkas Pegawai | " & UCase(Judul)

        Me.Tag = True
        ' ShowDialog blocks until the form closes, so the following Return reports what happened
        ' during the dialog.
        Me.ShowDialog()
        Return StAksi
    End Function
    Public Function CariUbah(ByVal NamaFile As String) As Boolean
        StAksi = False
        Me.Text = "Ubah Berkas Pegawai"
        ' The first row of DtTable is read only when the query succeeds; otherwise the dialog is
        ' not shown and False is returned.
        If SqlDaAdapter("SELECT aiu,judul_file FROM si_berkas_pegawai WHERE nama_file='" & KarakterInjection(NamaFile) & "'", "cr") = True Then
            TxtNamaLengkap.Text = DtTable.Rows(0)("judul_file").ToString
            ' The aiu value kept in Tag becomes the WHERE key of the update in Button1_Click.
            TxtNamaLengkap.Tag = DtTable.Rows(0)("aiu").ToString
            ' Edit mode keeps the existing nama_file, so any newly picked PDF is uploaded under
            ' that same name.
            Nama_FileUplaod = NamaFile
            TextBox1.Text = NamaFile
            Me.Tag = False
            Me.ShowDialog()
        End If
        Return StAksi
    End Function
    Private Sub FrmBerkas_Pegwai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub FrmBerkas_Pegwai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.resize_img
        ' Button1 stays disabled until a PDF is chosen, so saving in either mode requires picking
        ' a file.
        Button1.Enabled = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim dialogFile As New OpenFileDialog
        dialogFile.Filter = "Berkas Pegawai(*.pdf) '|*.pdf"
        If dialogFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Application.DoEvents()
            TextBox1.Text = dialogFile.FileName
            TextBox1.Tag = Nama_FileUplaod
            Button1.Enabled = True
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TxtNamaLengkap.Text.Trim = "" Then
            PesanTidakBolehKosong("Judul berkas")
            TxtNamaLengkap.Select()
            Exit Sub
        End If
        If Me.Tag = True Then
            ' Checking StAksi skips a second insert when the form stayed open after a failed
            ' upload, so pressing the button again only retries the upload.
            If StAksi = False AndAlso Konfirmasi("simpan") = True Then
                If ExecuteNonQuery("insert into si_berkas_pegawai (judul_file,nama_file,	tanggal_entry,id_kepemilikan,id_pendukung,id_opt,last_update) values ('" & KarakterInjection(TxtNamaLengkap.Text) & "','" & KarakterInjection(Nama_FileUplaod) & "','" & ReplaceTangganentry(Tanggal_Server) & "','" & KarakterInjection(ID1) & "','" & KarakterInjection(ID2) & "','" & ID_User & "','" & ReplaceTangganentry(Tanggal_Server) & "')") = True Then
                    MsgBox("Berkas pegawai dengan judul  : " & TxtNamaLengkap.Text & ", berhasil ditambahkan!", vbInformation, "Pesan")
                    StAksi = True
                End If
            End If
        Else

            If Konfirmasi("update") = True Then
                If ExecuteNonQuery("update si_berkas_pegawai  set 	judul_file='" & KarakterInjection(TxtNamaLengkap.Text) & "',nama_file='" & KarakterInjection(Nama_FileUplaod) & "',id_opt='" & ID_User & "',	last_update='" & ReplaceTangganentry(Tanggal_Server) & "' where aiu='" & TxtNamaLengkap.Tag & "'") = True Then
                    MsgBox("Berkas pegawai dengan judul  : " & TxtNamaLengkap.Text & ", berhasil diubahs!", vbInformation, "Pesan")
                    StAksi = True
                End If
            End If
        End If


        ' TextBox1.Tag is only set after a PDF is picked, so the upload runs only then and only
        ' after the database write succeeded; otherwise the form closes only if that write succeeded.
        If StAksi = True AndAlso TextBox1.Tag <> "" Then
            ' RunWorkerAsync throws if the worker is still busy, so the loop waits for any earlier
            ' run to end.
            Do While ProgresUploadLogo.IsBusy : Application.DoEvents() : Loop
            ProgresUploadLogo.WorkerReportsProgress = True
            ProgresUploadLogo.RunWorkerAsync()
            Timer1.Enabled = True

            Me.TopMost = False
            ' FrmLoading blocks here while Timer1 keeps ticking and closes it once LDG reports an
            ' outcome.
            FrmLoading.ShowDialog()
        Else
            If StAksi = True Then Me.Close()
        End If
    End Sub
    Private Sub ProgresUploadLogo_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ProgresUploadLogo.DoWork
        UploadFileApps(TextBox1.Text, Nama_FileUplaod)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' LDG 1 closes the dialog, LDG 2 keeps it open for another try, and any other value keeps
        ' the timer polling.
        If LDG = 1 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " & Nama_FileUplaod & " berhasil di upload !", vbInformation, "Pesan")
            Me.Close()
        ElseIf LDG = 2 Then
            Timer1.Enabled = False
            FrmLoading.Close()
            MsgBox("FIle " & Nama_FileUplaod & " gagal di upload, silahkan coba lagi !", MsgBoxStyle.Exclamation, "Pesan")

            Me.TopMost = True
        End If

    End Sub
End Class
