''' <summary>
''' Shows a dialog for correcting a periodic salary-increase record and saves the correction to
''' si_gaji_berkala. Cari must be called first: it stores the record key and the pay data, fills the
''' fields, builds the status list from HakAkses and opens the form modally. btn_simpan checks the
''' inputs, asks for confirmation and updates the record with columns that depend on the role. For
''' users other than ANALIS who choose DISETUJUI, it also copies the stored pay data into
''' si_pegawai.
''' </summary>
Public Class FrmKoreksiGajiBerkala
    ''' <summary>
    ''' Gapok, Tgl, JeniGol and Idpeg are set by Cari and read only by the DISETUJUI update of
    ''' si_pegawai.
    ''' </summary>
    Dim Gapok As Double
    Dim Tgl As Date
    Dim JeniGol As String
    Dim Idpeg As String
    Public Sub Cari(ByVal Aiu As String, ByVal Nama As String, ByVal Nip As String, _
                    ByVal No As String, ByVal Prihal As String, ByVal GajiPokok As Double, _
                    ByVal Tgl_ As Date, ByVal KodeGolongan As String, ByVal ID As String)
        Gapok = GajiPokok
        Tgl = Tgl_
        JeniGol = KodeGolongan
        Idpeg = ID

        txt_nama_berkala.Text = Nama
        txt_nip_berkala.Text = Nip
        ' The Tag keeps Aiu so that btn_simpan can use it as the key in both si_gaji_berkala
        ' updates.
        Me.Tag = Aiu
        txt_nomor_berkala.Text = No
        txt_perihal_berkala.Text = Prihal
        ComboBox1.Items.Clear()
        txtket.Text = ""
        ' ANALIS users get PROSES and DITOLAK, while everyone else gets DISETUJUI and DITOLAK.
        If HakAkses = "ANALIS" Then
            ComboBox1.Items.Add("PROSES")
            ComboBox1.Items.Add("DITOLAK")
        Else
            ComboBox1.Items.Add("DISETUJUI")
            ComboBox1.Items.Add("DITOLAK")
        End If
        ' Index 1 is DITOLAK in both lists, so the status starts out as rejected.
        ComboBox1.SelectedIndex = 1

        txt_nomor_berkala.Select()
        ' ShowDialog blocks, so Cari returns only after the form closes.
        Me.ShowDialog()
    End Sub

    Private Sub FrmKoreksiGajiBerkala_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FrmKoreksiGajiBerkala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackgroundImage = My.Resources.resize_img
    End Sub

    Private Sub btn_simpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_simpan.Click
        ' The checks run in the order Nomor, Prihal, Keterangan, and the first empty one stops the
        ' save and takes focus.
        If txt_nomor_berkala.Text.Trim = "" Then
            PesanTidakBolehKosong("Nomor")
            txt_nomor_berkala.Select()
            Exit Sub
        ElseIf txt_perihal_berkala.Text.Trim = "" Then
            PesanTidakBolehKosong("Prihal")
            txt_perihal_berkala.Select()
            Exit Sub
        ElseIf txtket.Text.Trim = "" Then
            PesanTidakBolehKosong("Keterangan koreksi")
            txtket.Select()
            Exit Sub
        End If
        If Konfirmasi("koreksi") Then
            Me.Cursor = Cursors.WaitCursor
            ' ANALIS fills id_analis and ket_analis, while other roles fill id_koreksi and
            ' ket_koreksi, so each role keeps its own note.
            If HakAkses = "ANALIS" Then
                Dim i As Boolean = ExecuteNonQuery("update si_gaji_berkala set no='" & KarakterInjection(txt_nomor_berkala.Text) & _
                                           "',prihal ='" & KarakterInjection(txt_perihal_berkala.Text) & "',id_analis ='" & ID_User & "',last_update ='" & ReplaceTangganentry(Tanggal_Server) & _
                                           "', 	staus='" & ComboBox1.Text & "', 	ket_analis='" & KarakterInjection(txtket.Text) & _
                                           "' where aiu ='" & Me.Tag & "'")
                If i Then
                    MsgBox("Data berhasil dikoreksi!", vbInformation, "Pesan")
                    Me.Close()
                End If

            Else
                Dim i As Boolean = ExecuteNonQuery("update si_gaji_berkala set no='" & KarakterInjection(txt_nomor_berkala.Text) & _
                                   "',prihal ='" & KarakterInjection(txt_perihal_berkala.Text) & "',id_koreksi ='" & ID_User & "',last_update ='" & ReplaceTangganentry(Tanggal_Server) & _
                                   "', 	staus='" & ComboBox1.Text & "', 	ket_koreksi ='" & KarakterInjection(txtket.Text) & _
                                   "' where aiu ='" & Me.Tag & "'")
                If i Then
                    ' The form closes only if both updates return True; if the si_pegawai update
                    ' fails, the si_gaji_berkala update is not undone.
                    If ComboBox1.Text = "DISETUJUI" Then
                        If ExecuteNonQuery("update si_pegawai set golongan_aktif ='" & JeniGol & "',ck_gaji_pokok ='True',gaji_pokok='" & Gapok & _
                                "',ck_kgb ='True',kgb_yad='" & ReplaceTangganentry(Tgl) & "',last_update ='" & ReplaceTangganentry(Tanggal_Server) & _
                                "' where aiu='" & Idpeg & "'") Then

                            MsgBox("Data berhasil dikoreksi!", vbInformation, "Pesan")
                            Me.Close()
                        End If

                    Else
                        MsgBox("Data berhasil dikoreksi!", vbInformation, "Pesan")
                        Me.Close()
                    End If
                End If
            End If
            ' The cursor is restored on every path after confirmation, including failed updates
            ' where the form stays open.
            Me.Cursor = Cursors.Default
        End If

    End Sub
End Class
