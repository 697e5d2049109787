''' <summary>
''' Asks which level the login window serves and keeps it in the registry value Lavel_Login.
''' </summary>
Public Class FrmLeveLogin

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SetValueRegdit("Lavel_Login", "ADMIN")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SetValueRegdit("Lavel_Login", "DOSEN")
        Me.Close()
    End Sub
End Class
