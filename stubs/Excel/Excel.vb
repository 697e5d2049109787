' Stand-in for Excel's interop: a workbook of sheets whose cells SaveAs writes to a real .xlsx file.
Imports S = DocumentFormat.OpenXml.Spreadsheet
Imports DocumentFormat.OpenXml.Packaging

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
        Workbooks.Items.Clear()
    End Sub
End Class

Public Class Workbooks
    Friend ReadOnly Items As New List(Of Workbook)

    Public Function Add() As Workbook
        Dim book As New Workbook With {.Owner = Me}
        Items.Add(book)
        Return book
    End Function
End Class

Public Class Workbook
    Private ReadOnly Sheet As New Worksheet With {.Name = "Sheet1"}
    Friend Owner As Workbooks

    ' Closes the book, unsaved changes dropped: it leaves the application's open books.
    Public Sub Close(SaveChanges As Boolean)
        ' SaveChanges is ignored in this stub and the book is only dropped from the open books,
        ' whereas Excel's Close(True) saves the workbook before closing it.
        Owner.Items.Remove(Me)
    End Sub

    Public ReadOnly Property ActiveSheet As Object
        Get
            Return Sheet
        End Get
    End Property

    ' Strings are written as text (a leading apostrophe only marks a value as text, as in Excel), numbers as numbers.
    Public Sub SaveAs(Filename As String)
        Using doc = SpreadsheetDocument.Create(Filename, DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
            Dim bookPart = doc.AddWorkbookPart()
            Dim sheetPart = bookPart.AddNewPart(Of WorksheetPart)()
            Dim data As New S.SheetData()
            For Each r In Sheet.Cells.Values.Keys.Select(Function(k) k.Item1).Distinct().OrderBy(Function(n) n)
                Dim row As New S.Row With {.RowIndex = CUInt(r)}
                For Each kv In Sheet.Cells.Values.Where(Function(x) x.Key.Item1 = r).OrderBy(Function(x) x.Key.Item2)
                    Dim cell As New S.Cell With {.CellReference = ColumnName(kv.Key.Item2) & r}
                    ' This stub writes Dates and Booleans as inline text, whereas Excel stores a
                    ' date as a serial number and a Boolean as a logical value.
                    If TypeOf kv.Value Is String OrElse TypeOf kv.Value Is Char OrElse TypeOf kv.Value Is Date OrElse TypeOf kv.Value Is Boolean Then
                        Dim t As String = kv.Value.ToString()
                        If t.StartsWith("'") Then t = t.Substring(1)
                        cell.DataType = S.CellValues.InlineString
                        cell.InlineString = New S.InlineString(New S.Text(t) With {.Space = DocumentFormat.OpenXml.SpaceProcessingModeValues.Preserve})
                    ElseIf kv.Value IsNot Nothing Then
                        cell.CellValue = New S.CellValue(Convert.ToString(kv.Value, Globalization.CultureInfo.InvariantCulture))
                    End If
                    row.Append(cell)
                Next
                data.Append(row)
            Next
            sheetPart.Worksheet = New S.Worksheet(data)
            bookPart.Workbook = New S.Workbook(New S.Sheets(New S.Sheet With {.Id = bookPart.GetIdOfPart(sheetPart), .SheetId = 1UI, .Name = Sheet.Name}))
        End Using
    End Sub

    Private Shared Function ColumnName(col As Integer) As String
        Dim name = ""
        While col > 0
            name = ChrW(AscW("A"c) + (col - 1) Mod 26) & name
            col = (col - 1) \ 26
        End While
        Return name
    End Function
End Class

Public Class Worksheet
    Public Property Name As String
    Public ReadOnly Property Cells As New Range
End Class

' All cells of a sheet; Cells(row, col) reads or sets one cell's value (rows and columns from 1).
Public Class Range
    Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    ''' <summary>
    ''' Reading gives the stored value, or Nothing, in this stub, whereas Excel's Cells(row, col)
    ''' gives a Range object whose Value holds the cell's content.
    ''' </summary>
    Default Public Property Item(row As Integer, col As Integer) As Object
        Get
            Dim v As Object = Nothing
            Values.TryGetValue(Tuple.Create(row, col), v)
            Return v
        End Get
        Set(value As Object)
            Values(Tuple.Create(row, col)) = value
        End Set
    End Property
End Class
