' Stand-in for Janus.Windows.GridEX.GridEXPrintDocument (Janus GridEX printing): a PrintDocument that prints the
' grid's rows as text lines (table view: one line per record under a caption line; card view: "Caption: value"
' lines per record), with the page header and footer texts. Page and TotalPages are current when PrintPage is raised.

Imports System.Drawing.Printing

Namespace Global.Janus.Windows.GridEX

    ''' <summary>
    ''' Unlike Janus, which draws the grid's columns and cells graphically, this stub prints plain
    ''' text lines. FitColumns, CardColumnsPerPage, PrintBackgroundImage and PrintCellBackground are
    ''' stored here but never read.
    ''' </summary>
    Public Class GridEXPrintDocument
        Inherits PrintDocument

        Private _lines As New List(Of String)
        Private _next As Integer
        Private _perPage As Integer = 1

        Public Property GridEX As GridEX
        Public Property CardColumnsPerPage As Integer = 1
        Public Property FitColumns As FitColumnsMode
        Public Property PrintBackgroundImage As Boolean
        Public Property PrintCellBackground As Boolean
        Public Property PageHeaderLeft As String
        Public Property PageHeaderCenter As String
        Public Property PageHeaderRight As String
        Public Property PageFooterLeft As String
        Public Property PageFooterRight As String
        Public ReadOnly Property PageHeaderFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property PageFooterFormatStyle As New GridEXFormatStyle
        Public ReadOnly Property Page As Integer
        Public ReadOnly Property TotalPages As Integer

        Private Shared Function StyleFont(style As GridEXFormatStyle, size As Single) As Font
            ' Only FontSize and FontBold of the page header and footer styles take effect in this
            ' stub. Their ForeColor, Font and FontItalic are ignored, whereas Janus applies the
            ' format style.
            Return New Font(FontFamily.GenericSansSerif, If(style.FontSize > 0, style.FontSize, size), If(style.FontBold = TriState.True, FontStyle.Bold, FontStyle.Regular))
        End Function

        Private Function BodyFont() As Font
            Return New Font(FontFamily.GenericSansSerif, 9)
        End Function

        Private Shared Function Text(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            Return Convert.ToString(v).Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>The grid's visible columns in display order and its rows as text lines.</summary>
        Private Function BuildLines() As List(Of String)
            Dim lines As New List(Of String)
            If GridEX Is Nothing Then Return lines
            Dim cols = GridEX.RootTable.Columns.Cast(Of GridEXColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).ToList()
            Dim rows = GridEX.GetRows()
            Dim cell = Function(r As GridEXRow, c As GridEXColumn)
                           Dim v = GridEX.ReadCell(r.DataRow, c, True)
                           If TypeOf v Is IFormattable AndAlso Not String.IsNullOrEmpty(c.FormatString) Then Return CType(v, IFormattable).ToString(c.FormatString, Nothing)
                           Return Text(v)
                       End Function
            If GridEX.View = View.CardView Then
                For Each r In rows
                    For Each c In cols
                        lines.Add(c.Caption & ": " & cell(r, c))
                    Next
                    lines.Add("")
                Next
            Else
                lines.Add(String.Join(" | ", cols.Select(Function(c) c.Caption)))
                For Each r In rows
                    lines.Add(String.Join(" | ", cols.Select(Function(c) cell(r, c))))
                Next
            End If
            Return lines
        End Function

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            _lines = BuildLines()
            _next = 0
            _Page = 0
            Dim height As Single = 900
            Try
                height = DefaultPageSettings.Bounds.Height - DefaultPageSettings.Margins.Top - DefaultPageSettings.Margins.Bottom
            Catch ex As InvalidPrinterException
            End Try
            Using f = BodyFont(), hf = StyleFont(PageHeaderFormatStyle, 10), ff = StyleFont(PageFooterFormatStyle, 8)
                height -= hf.GetHeight(100) * 2 + ff.GetHeight(100) * 2
                _perPage = Math.Max(1, CInt(Math.Floor(height / f.GetHeight(100))))
            End Using
            _TotalPages = Math.Max(1, CInt(Math.Ceiling(_lines.Count / _perPage)))
            MyBase.OnBeginPrint(e)
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            _Page += 1
            MyBase.OnPrintPage(e)
            Dim r = e.MarginBounds
            Dim g = e.Graphics
            Using f = BodyFont(), hf = StyleFont(PageHeaderFormatStyle, 10), ff = StyleFont(PageFooterFormatStyle, 8)
                Dim y As Single = r.Top
                Dim hh = hf.GetHeight(g)
                DrawText(g, PageHeaderLeft, hf, r, y, StringAlignment.Near)
                DrawText(g, PageHeaderCenter, hf, r, y, StringAlignment.Center)
                DrawText(g, PageHeaderRight, hf, r, y, StringAlignment.Far)
                y += hh * 2
                Dim lh = f.GetHeight(g)
                Dim n As Integer = 0
                While _next < _lines.Count AndAlso n < _perPage
                    DrawText(g, _lines(_next), f, r, y, StringAlignment.Near)
                    y += lh
                    _next += 1
                    n += 1
                End While
                Dim fy As Single = r.Bottom - ff.GetHeight(g)
                DrawText(g, PageFooterLeft, ff, r, fy, StringAlignment.Near)
                DrawText(g, PageFooterRight, ff, r, fy, StringAlignment.Far)
            End Using
            e.HasMorePages = _next < _lines.Count
        End Sub

        ''' <summary>One line of text at y, aligned within the margins and cut to their width with an ellipsis
        ''' (drawn at a point: Mono's printer graphics draw no text laid out in a rectangle).</summary>
        Private Shared Sub DrawText(g As Graphics, s As String, f As Font, r As Rectangle, y As Single, align As StringAlignment)
            If String.IsNullOrEmpty(s) Then Return
            If g.MeasureString(s, f).Width > r.Width Then
                Do While s.Length > 0 AndAlso g.MeasureString(s & "...", f).Width > r.Width
                    s = s.Substring(0, s.Length - 1)
                Loop
                s &= "..."
            End If
            Dim w = g.MeasureString(s, f).Width
            Dim x As Single = If(align = StringAlignment.Near, r.Left, If(align = StringAlignment.Center, r.Left + (r.Width - w) / 2, r.Right - w))
            g.DrawString(s, f, Brushes.Black, x, y)
        End Sub

    End Class

End Namespace
