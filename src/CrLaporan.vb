''' <summary>
''' The year report (KGB, rank, BUP): the title row of Master_Report, then the rows of TbLaporan_Detail.
''' </summary>
Public Class CrLaporan
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New("Master_Report", "TbLaporan_Detail")
    End Sub
End Class
