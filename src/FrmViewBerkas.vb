''' <summary>
''' Shows a server file from the file_apps folder in the Web control as a modal dialog, which the
''' Escape key closes.
''' </summary>
Public Class FrmViewBerkas
    Public Sub Tampilkan(ByVal NamaFileBerkas As String, lastUpdate As String)
        Web.Navigate(SS_001_Database.Domain + "/file_apps/" + NamaFileBerkas)
        Text = NamaFileBerkas & ", last update : " & lastUpdate
        ' The call blocks its caller until the dialog is closed.
        ShowDialog()
    End Sub

    Private Sub FrmViewBerkas_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub
End Class
