' Stand-in for the Infragistics grid printing (Infragistics.Win.UltraWinGrid.UltraGridPrintDocument and its print event
' args): prints the grid's visible rows and columns through the framework's PrintDocument, with the page header and
' footer the InitializePrint / InitializePrintPreview handlers set. Written from the programs' calls only.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' Pages the grid's band-0 rows onto a PrintDocument. OnBeginPrint takes the layout that
    ''' PrintPreview prepared, or else raises the grid's InitializePrint to get one. Each
    ''' OnPrintPage then draws the header and footer bands, a strip of column headers and as many
    ''' rows as fit, resuming from the row index kept in _next from the previous page.
    ''' </summary>
    Public Class LogicalPageLayoutInfo
        Public ReadOnly Property PageHeaderAppearance As New Appearance
        Public ReadOnly Property PageFooterAppearance As New Appearance
        Public Property PageHeader As String = ""
        Public Property PageFooter As String = ""
        Public Property PageHeaderHeight As Integer
        Public Property PageFooterHeight As Integer
        Public Property PageHeaderBorderStyle As UIElementBorderStyle
        Public Property PageFooterBorderStyle As UIElementBorderStyle
        Public Property FitWidthToPages As Integer
        Public Property ClippingOverride As ClippingOverride
    End Class

    Public Class CancelablePrintEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property PrintDocument As PrintDocument
        Public ReadOnly Property DefaultLogicalPageLayoutInfo As New LogicalPageLayoutInfo
        Friend Sub New(doc As PrintDocument)
            PrintDocument = doc
        End Sub
    End Class

    Public Class CancelablePrintPreviewEventArgs
        Inherits CancelablePrintEventArgs
        Friend Sub New(doc As PrintDocument)
            MyBase.New(doc)
        End Sub
    End Class

    Public Class UltraGridPrintDocument
        Inherits PrintDocument
        Friend Prepared As LogicalPageLayoutInfo
        Private _info As LogicalPageLayoutInfo
        Private _next, _page As Integer
        Private _k As Single = 1

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Grid As UltraGrid

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            _next = 0 : _page = 0
            _info = Prepared
            If _info Is Nothing Then
                Dim a As New CancelablePrintEventArgs(Me)
                Grid?.RaiseInitializePrint(a)
                e.Cancel = a.Cancel
                _info = a.DefaultLogicalPageLayoutInfo
            End If
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            _page += 1
            Dim g = e.Graphics, m = e.MarginBounds
            ' Mono's printer page puts text drawn in hundredths of an inch (Display) at 100/72 of its place, out of its
            ' rectangle, so none shows; in points it lands in place. So the printer's page is drawn in points scaled to
            ' hundredths, the fonts enlarged by as much; the preview's bitmap keeps Display.
            _k = If(PrintController.IsPreview, 1.0F, 0.72F)
            If _k < 1 Then g.PageUnit = GraphicsUnit.Point : g.ScaleTransform(_k, _k)
            Dim baseFont = If(Grid?.Font, SystemFonts.DefaultFont)
            Dim top = m.Top, bottom = m.Bottom
            If _info.PageHeader <> "" Then
                Dim h = Math.Max(_info.PageHeaderHeight, baseFont.Height + 4)
                DrawBand(g, _info.PageHeader, New Rectangle(m.Left, top, m.Width, h), _info.PageHeaderAppearance, _info.PageHeaderBorderStyle, baseFont)
                top += h + 4
            End If
            If _info.PageFooter <> "" Then
                Dim h = Math.Max(_info.PageFooterHeight, baseFont.Height + 4)
                bottom -= h
                DrawBand(g, _info.PageFooter, New Rectangle(m.Left, bottom, m.Width, h), _info.PageFooterAppearance, _info.PageFooterBorderStyle, baseFont)
                bottom -= 4
            End If
            If Grid Is Nothing Then Return

            ' Visible columns in the grid's order, scaled down to the page width.
            Dim cols = Grid.View.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible AndAlso Not TypeOf c Is DataGridViewButtonColumn).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim total = Math.Max(1, cols.Sum(Function(c) c.Width))
            ' Columns wider than the margins are always shrunk onto one page here, whatever
            ' FitWidthToPages holds. In Infragistics a FitWidthToPages of 0 leaves the width
            ' unfitted, so the columns run on over further pages.
            Dim scale = If(total > m.Width OrElse _info.FitWidthToPages = 1, m.Width / total, 1.0)
            Using f As New Font(baseFont.FontFamily, CSng(Math.Max(6.0, baseFont.SizeInPoints * Math.Min(1.0, Math.Max(scale, 0.6)))) / _k),
                  bold As New Font(f, FontStyle.Bold),
                  fmt As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap, .LineAlignment = StringAlignment.Center}
                Dim rowH = CInt(f.Height * _k) + 4, y = top
                Dim x = m.Left
                For Each c In cols
                    Dim r As New Rectangle(x, y, CInt(c.Width * scale), rowH)
                    g.FillRectangle(Brushes.Gainsboro, r)
                    g.DrawRectangle(Pens.Gray, r)
                    g.DrawString(c.HeaderText, bold, Brushes.Black, r, fmt)
                    x += r.Width
                Next
                y += rowH
                Dim rows = Grid.Rows
                While _next < rows.Count AndAlso y + rowH <= bottom
                    Dim row = rows(_next)
                    _next += 1
                    If row.Hidden Then Continue While
                    x = m.Left
                    For Each c In cols
                        Dim r As New Rectangle(x, y, CInt(c.Width * scale), rowH)
                        g.DrawRectangle(Pens.LightGray, r)
                        Dim cell = row.Cells(c.Name)
                        Dim t = If(cell.Hidden, "", cell.Text)
                        g.DrawString(t, f, Brushes.Black, r, fmt)
                        x += r.Width
                    Next
                    y += rowH
                End While
                e.HasMorePages = _next < rows.Count
            End Using
        End Sub

        ''' <summary>Header/footer text: tab-separated parts go left, centre and right; "&lt;#&gt;" is the page number.</summary>
        Private Sub DrawBand(g As Graphics, text As String, r As Rectangle, a As Appearance, border As UIElementBorderStyle, baseFont As Font)
            Dim size = If(a.FontData.SizeInPoints > 0, a.FontData.SizeInPoints, baseFont.SizeInPoints)
            Using f As New Font(baseFont.FontFamily, size / _k), fmt As New StringFormat With {.LineAlignment = If(a.TextVAlign = VAlign.Bottom, StringAlignment.Far, StringAlignment.Center)}
                Dim parts = text.Replace("<#>", _page.ToString()).Split(ControlChars.Tab)
                If parts.Length = 1 Then
                    fmt.Alignment = If(a.TextHAlign = HAlign.Center, StringAlignment.Center, If(a.TextHAlign = HAlign.Right, StringAlignment.Far, StringAlignment.Near))
                    g.DrawString(parts(0), f, Brushes.Black, r, fmt)
                Else
                    Dim aligns = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
                    For i = 0 To Math.Min(2, parts.Length - 1)
                        fmt.Alignment = aligns(i)
                        g.DrawString(parts(i), f, Brushes.Black, r, fmt)
                    Next
                End If
            End Using
            If border = UIElementBorderStyle.Solid Then g.DrawRectangle(Pens.Black, r)
        End Sub
    End Class
End Namespace
