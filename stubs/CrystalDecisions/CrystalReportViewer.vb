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
            ' The margins are in hundredths of an inch, but Mono's printing draws a unit to the point
            ' (1/72 inch): they are taken into the drawing's own units.
            Dim k = If(Type.GetType("Mono.Runtime") Is Nothing, 1.0F, 0.72F)
            Dim area As New RectangleF(e.MarginBounds.Left * k, e.MarginBounds.Top * k, e.MarginBounds.Width * k, e.MarginBounds.Height * k)
            ' A line wider than the margins is printed to a smaller scale, so that no column is cut off
            ' (a smaller font would not do: Mono draws small fonts wider than it measures them).
            Dim widest = Lines.Select(Function(l) e.Graphics.MeasureString(l, Box.Font).Width).DefaultIfEmpty(0).Max()
            Dim scale = If(widest > area.Width, area.Width / widest, 1.0F)
            e.Graphics.ScaleTransform(scale, scale)
            Dim y As Single = area.Top / scale
            Dim height = Box.Font.GetHeight(e.Graphics)
            While NextLine < Lines.Length AndAlso y + height <= area.Bottom / scale
                e.Graphics.DrawString(Lines(NextLine), Box.Font, Brushes.Black, area.Left / scale, y)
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
