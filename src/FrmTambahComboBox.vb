''' <summary>
''' Adds or edits one row of si_pendukung, which holds a value text and a jenis category. Tambahdata
''' opens the dialog in add mode, and CariUbah loads a row by its aiu id and opens it in edit mode.
''' Status_Tambah, set by whichever of the two is called, tells the save handler whether to insert
''' or update.
''' </summary>
Public Class FrmTambahComboBox

    Private Status_Tambah As Boolean
    Public Sub Tambahdata()
        Me.Text = "Tambah Combo Box"
        Status_Tambah = True
        Bersih()
        ComboBox1.SelectedIndex = 0
        Me.ShowDialog()
    End Sub

    Public Sub CariUbah(ByVal Id As String)
        Bersih()
        Me.Text = "Ubah Combo Box"
        Status_Tambah = False
        ' Tag keeps the id so the later update can target the same row.
        Me.Tag = Id
        If SqlDaAdapter("select * from si_pendukung where aiu='" & KarakterInjection(Id) & "'", "ds") = True Then
            ' When no row matches, the dialog is never shown.
            If DtTable.Rows.Count = 0 Then
                MsgBox("Data tidak ditemukan!", MsgBoxStyle.Exclamation, "Pesan")
                Exit Sub
            End If
            TextBox1.Text = DtTable.Rows(0).Item("values")
            ComboBox1.Text = DtTable.Rows(0).Item("jenis")
            ' ComboBox2 copies ComboBox1's index because saving reads the jenis from
            ' ComboBox1.Items at ComboBox2's index, so the two lists must line up item for item;
            ' if the jenis is ComboBox1 item 2, ComboBox2 moves to 2.
            ComboBox2.SelectedIndex = ComboBox1.SelectedIndex
            TextBox1.Select()
            Me.ShowDialog()
        End If
    End Sub

    Public Sub Bersih()
        TextBox1.Clear()
        ComboBox2.SelectedIndex = 0
        TextBox1.Select()
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        If TextBox1.Text.Trim = "" Then
            PesanTidakBolehKosong("Data combo box")
            TextBox1.Select()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        If Status_Tambah = True Then
            If Konfirmasi("simpan") = True Then
                If ExecuteNonQuery("insert into si_pendukung (si_pendukung.values,jenis) values ('" & KarakterInjection(TextBox1.Text) & "','" & KarakterInjection(ComboBox1.Items(ComboBox2.SelectedIndex)) & "')") = True Then
                    MsgBox("Successfully added !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
                    ' After an insert the form stays open and is cleared for the next entry, while
                    ' an update closes it.
                    Bersih()
                End If
            End If
        ElseIf Status_Tambah = False Then
            If Konfirmasi("save") = True Then
                If ExecuteNonQuery("update si_pendukung set   si_pendukung.values='" & KarakterInjection(TextBox1.Text) & "',jenis='" & KarakterInjection(ComboBox1.Items(ComboBox2.SelectedIndex)) & "'  where aiu='" & KarakterInjection(CStr(Me.Tag)) & "'") = True Then
                    MsgBox("Successfully changed !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Message")
                    Me.Close()
                End If
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FrmTambahComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FrmTambahComboBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter reuses the same save path as clicking PictureBox4.
            PictureBox4_Click(sender, e)
        End If
    End Sub

End Class
