' Wraps a Crystal Reports viewer control in a form whose menu items hand printing and exporting to
' the viewer, while pressing Escape closes the form.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Public Class FrmReportViewer
   
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        CrystalReportViewer1.PrintReport()
    End Sub


    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        CrystalReportViewer1.ExportReport()
    End Sub

    Private Sub FrmReportViewer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only Escape is acted on, and every other key is ignored here.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
