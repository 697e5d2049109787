' Stand-in for the Crystal Reports runtime: turns a report's data into the rows the viewer shows, prints and exports.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.ReportSource

    Public NotInheritable Class ReportRows
        ' For each table the report shows: its column names, then its rows; an empty row between tables.
        Public Shared Function Read(report As ReportDocument) As List(Of String())
            Dim rows As New List(Of String())
            If report Is Nothing OrElse report.Data Is Nothing Then Return rows
            Dim names As IEnumerable(Of String) = report.TableNames
            If report.TableNames.Length = 0 Then names = report.Data.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName)
            For Each name In names
                Dim table = report.Data.Tables(name)
                If table Is Nothing Then Continue For
                If rows.Count > 0 Then rows.Add(New String() {})
                rows.Add(table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
                For Each row As DataRow In table.Rows
                    rows.Add(row.ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Next
            Next
            Return rows
        End Function
    End Class

End Namespace
