Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView through a PrintDocument: the title on the first page, the column
''' headers on every page, then as many rows as fit in the area the page's Graphics draws on (the
''' printable area when printing). DrawDataGridView draws one page and returns True while rows
''' remain for another page.
''' </summary>
Public Class DataGridViewPrinter
    Private _grid As DataGridView
    Private _center As Boolean
    Private _withTitle As Boolean
    Private _title As String
    Private _titleFont As Font
    Private _titleColor As Color
    Private _withBorder As Boolean
    Private _nextRow As Integer = 0

    Public Sub New(ByVal grid As DataGridView, ByVal doc As PrintDocument, ByVal centerOnPage As Boolean, ByVal withTitle As Boolean, ByVal title As String, ByVal titleFont As Font, ByVal titleColor As Color, ByVal withBorder As Boolean)
        _grid = grid
        _center = centerOnPage
        _withTitle = withTitle
        _title = title
        _titleFont = titleFont
        _titleColor = titleColor
        _withBorder = withBorder
    End Sub

    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        Dim page As RectangleF = g.VisibleClipBounds
        Dim left As Single = page.Left
        Dim top As Single = page.Top
        Dim pageWidth As Single = page.Width
        Dim bottom As Single = page.Bottom

        Dim cols As New List(Of DataGridViewColumn)
        Dim tableWidth As Single = 0
        For Each c As DataGridViewColumn In _grid.Columns
            If c.Visible Then cols.Add(c) : tableWidth += c.Width
        Next
        ' A table wider than the page is shrunk to fit.
        Dim scale As Single = If(tableWidth > pageWidth AndAlso tableWidth > 0, pageWidth / tableWidth, 1)
        If _center Then left += (pageWidth - tableWidth * scale) / 2

        If _withTitle AndAlso _nextRow = 0 Then
            Dim titleSize As SizeF = g.MeasureString(_title, _titleFont)
            Dim titleLeft As Single = If(_center, page.Left + (pageWidth - titleSize.Width) / 2, left)
            Using b As New SolidBrush(_titleColor)
                g.DrawString(_title, _titleFont, b, titleLeft, top)
            End Using
            top += titleSize.Height + 10
        End If

        Dim font As Font = _grid.Font
        Dim rowHeight As Single = font.GetHeight(g) + 6
        DrawRow(g, cols, Nothing, left, top, rowHeight, scale, font)
        top += rowHeight

        Dim rowCount As Integer = _grid.Rows.Count - If(_grid.AllowUserToAddRows, 1, 0)
        Do While _nextRow < rowCount AndAlso top + rowHeight <= bottom
            DrawRow(g, cols, _grid.Rows(_nextRow), left, top, rowHeight, scale, font)
            top += rowHeight
            _nextRow += 1
        Loop

        If _nextRow < rowCount Then Return True
        ' All rows printed: start again from the top for the next print or preview.
        _nextRow = 0
        Return False
    End Function

    ''' <summary>
    ''' Draws the header texts when row is Nothing, otherwise the row's formatted cell values.
    ''' </summary>
    Private Sub DrawRow(ByVal g As Graphics, ByVal cols As List(Of DataGridViewColumn), ByVal row As DataGridViewRow, ByVal left As Single, ByVal top As Single, ByVal height As Single, ByVal scale As Single, ByVal font As Font)
        Dim x As Single = left
        Using fmt As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap, .LineAlignment = StringAlignment.Center}
            For Each c As DataGridViewColumn In cols
                Dim w As Single = c.Width * scale
                Dim r As New RectangleF(x, top, w, height)
                Dim text As String
                If row Is Nothing Then
                    g.FillRectangle(Brushes.LightGray, r)
                    text = c.HeaderText
                Else
                    text = If(row.Cells(c.Index).FormattedValue, "").ToString
                End If
                g.DrawString(text, font, Brushes.Black, r, fmt)
                If _withBorder Then g.DrawRectangle(Pens.Black, r.X, r.Y, r.Width, r.Height)
                x += w
            Next
        End Using
    End Sub
End Class
