''' <summary>
''' Dialog for recording a correction decision on one si_kp4 record. Callers open it through Cari,
''' which fills in the name and NIP, keeps the record key in Tag, sets the status choices by role
''' and shows the form modally. Saving writes the chosen status and note to the row whose aiu
''' matches Tag.
''' </summary>
Public Class FrmKoreksiKP4

    Public Sub Cari(Aiu As String, Nama As String, Nip As String)
        txt_nama_berkala.Text = Nama
        txt_nip_berkala.Text = Nip
        Me.Tag = Aiu
        ComboBox1.Items.Clear()
        txtket.Text = ""
        If HakAkses = "ANALIS" Then
            ComboBox1.Items.Add("PROSES")
            ComboBox1.Items.Add("DITOLAK")
        Else
            ComboBox1.Items.Add("DISETUJUI")
            ComboBox1.Items.Add("DITOLAK")
        End If
        ' Index 1 is DITOLAK in both role lists, so the dialog always opens with rejection
        ' preselected.
        ComboBox1.SelectedIndex = 1
        txtket.Select()
        Me.ShowDialog()
    End Sub

    Private Sub FrmKoreksiGajiBerkala_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub FrmKoreksiGajiBerkala_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.resize_img
    End Sub

    Private Sub btn_simpan_Click(sender As System.Object, e As System.EventArgs) Handles btn_simpan.Click
        If txtket.Text.Trim = "" Then
            PesanTidakBolehKosong("Keterangan koreksi")
            txtket.Select()
            Exit Sub
        End If
        If Konfirmasi("koreksi") Then
            Me.Cursor = Cursors.WaitCursor
            ' The role picks which reviewer columns get the user id and note, and any role other
            ' than ANALIS writes the keu columns.
            If HakAkses = "ANALIS" Then
                If ExecuteNonQuery("update si_kp4 set id_analis ='" & ID_User & "',last_update ='" & ReplaceTangganentry(Tanggal_Server) & "', 		status='" & ComboBox1.Text & "', 	ket_analis ='" & KarakterInjection(txtket.Text) & "' where aiu ='" & Me.Tag & "'") = True Then
                    MsgBox("Data berhasil dikoreksi!", MsgBoxStyle.Information, "Pesan")
                    Me.Close()
                End If
            Else
                If ExecuteNonQuery("update si_kp4 set id_keu ='" & ID_User & "',last_update ='" & ReplaceTangganentry(Tanggal_Server) & "', 		status='" & ComboBox1.Text & "', 	ket_keu ='" & KarakterInjection(txtket.Text) & "' where aiu ='" & Me.Tag & "'") = True Then
                    MsgBox("Data berhasil dikoreksi!", MsgBoxStyle.Information, "Pesan")
                    Me.Close()
                End If

            End If
            ' This runs whether or not the update succeeded, so the cursor is reset even when a
            ' failed update leaves the form open.
            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
