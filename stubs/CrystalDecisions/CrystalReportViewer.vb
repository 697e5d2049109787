' Stand-in for the Crystal Reports runtime: the viewer lists the report's rows, prints them and exports them as CSV.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Box As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .BackColor = SystemColors.Window, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}
        Private Source As Object
        Private Lines As String() = {}
        Private NextLine As Integer

        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelView As ToolPanelViewType

        Public Sub New()
            Controls.Add(Box)
        End Sub

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(value As Object)
                Source = value
                Lines = TextLines(Rows())
                Box.Text = String.Join(vbCrLf, Lines)
                Box.Select(0, 0)
            End Set
        End Property

        Private Function Rows() As List(Of String())
            Return ReportRows.Read(TryCast(Source, ReportDocument))
        End Function

        ' Each row as one line, a cell per column padded to its widest value within the table; line breaks in a cell become spaces.
        Private Shared Function TextLines(rows As List(Of String())) As String()
            Dim lines As New List(Of String)
            Dim start = 0
            For i = 0 To rows.Count
                If i < rows.Count AndAlso rows(i).Length > 0 Then Continue For
                Dim block = rows.Skip(start).Take(i - start).Select(Function(r) r.Select(Function(v) v.Replace(vbCrLf, " ").Replace(vbLf, " ")).ToArray()).ToList()
                Dim widths = block.SelectMany(Function(r) r.Select(Function(v, c) New With {c, v.Length})).GroupBy(Function(x) x.c).ToDictionary(Function(g) g.Key, Function(g) g.Max(Function(x) x.Length))
                For Each r In block
                    lines.Add(String.Join(" | ", r.Select(Function(v, c) v.PadRight(widths(c)))).TrimEnd())
                Next
                If i < rows.Count Then lines.Add("")
                start = i + 1
            Next
            Return lines.ToArray()
        End Function

        Public Sub PrintReport()
            Using doc As New PrintDocument(), dialog As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                AddHandler doc.BeginPrint, Sub() NextLine = 0
                AddHandler doc.PrintPage, AddressOf PrintPage
                If dialog.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            ' A line wider than the margins is printed smaller, so that no column is cut off (Mono draws text up to a fifth wider than it measures it).
            Dim widest = Lines.Select(Function(l) e.Graphics.MeasureString(l, Box.Font).Width).DefaultIfEmpty(0).Max()
            Dim font = If(widest > e.MarginBounds.Width * 0.8, New Font(Box.Font.FontFamily, Box.Font.Size * e.MarginBounds.Width * 0.8 / widest), Box.Font)
            Dim y As Single = e.MarginBounds.Top
            Dim height = font.GetHeight(e.Graphics)
            While NextLine < Lines.Length AndAlso y + height <= e.MarginBounds.Bottom
                e.Graphics.DrawString(Lines(NextLine), font, Brushes.Black, e.MarginBounds.Left, y)
                y += height
                NextLine += 1
            End While
            e.HasMorePages = NextLine < Lines.Length
        End Sub

        Public Sub ExportReport()
            Using dialog As New SaveFileDialog With {.Filter = "CSV (*.csv)|*.csv|All files (*.*)|*.*"}
                If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
                Dim csv = Rows().Select(Function(r) String.Join(",", r.Select(Function(v) """" & v.Replace("""", """""") & """")))
                IO.File.WriteAllLines(dialog.FileName, csv, System.Text.Encoding.UTF8)
            End Using
        End Sub
    End Class

End Namespace
