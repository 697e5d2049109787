Public Class FrmKonfrmasiPassword

    ''' <summary>
    ''' Asks the password again; True only when it matches Password as the login stored it
    ''' (encrypted).
    ''' </summary>
    Public Function konfimasi() As Boolean
        TxtPassword.Clear()
        If Me.ShowDialog() <> DialogResult.OK Then Return False
        If SS.Encrypt(TxtPassword.Text) = Password Then Return True
        MsgBox("Password anda salah !", MsgBoxStyle.Critical, "Peringatan")
        Return False
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
