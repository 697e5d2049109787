' Stand-in for the Crystal Reports runtime: a report is the DataSet it was given and the tables it shows.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Friend Data As DataSet
        Friend ReadOnly TableNames As String()

        ' The tables the report shows, in order; none named means every table of the DataSet.
        Public Sub New(ParamArray tableNames As String())
            Me.TableNames = tableNames
        End Sub

        Public Sub SetDataSource(dataSet As DataSet)
            Data = dataSet
        End Sub

        ' Lets go of the data; the report shows nothing until SetDataSource is called again.
        Public Sub Close()
            Data = Nothing
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Sub New(ParamArray tableNames As String())
            MyBase.New(tableNames)
        End Sub
    End Class

End Namespace
