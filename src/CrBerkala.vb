''' <summary>
''' The KGB decree of one request: its row of Berkala.
''' </summary>
Public Class CrBerkala
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New("Berkala")
    End Sub
End Class
