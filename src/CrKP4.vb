''' <summary>
''' The KP4 form of one request: its row of KP4, then its family rows (KP4Detail).
''' </summary>
Public Class CrKP4
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New("KP4", "KP4Detail")
    End Sub
End Class
