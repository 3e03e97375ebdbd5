Imports System.Drawing.Printing

''' <summary>
''' Prints the visible columns of a DataGridView, page after page, within the document's margins:
''' the title and company name on top, then the column headers and as many rows as fit.
''' </summary>
Public Class DataGridViewPrinter

    Public cCompanyName As String = ""

    Private cGrid As DataGridView
    Private cDoc As PrintDocument
    Private cCenterOnPage As Boolean
    Private cWithTitle As Boolean
    Private cTitleText As String
    Private cTitleFont As Font
    Private cTitleColor As Color
    Private cWithPaging As Boolean
    Private cRowIndex As Integer = 0
    Private cPageNo As Integer = 0

    Public Sub New(ByVal inptGrid As DataGridView, ByVal inptDoc As PrintDocument, ByVal inptCenterOnPage As Boolean, ByVal inptWithTitle As Boolean, ByVal inptTitleText As String, ByVal inptTitleFont As Font, ByVal inptTitleColor As Color, ByVal inptWithPaging As Boolean)
        cGrid = inptGrid
        cDoc = inptDoc
        cCenterOnPage = inptCenterOnPage
        cWithTitle = inptWithTitle
        cTitleText = inptTitleText
        cTitleFont = inptTitleFont
        cTitleColor = inptTitleColor
        cWithPaging = inptWithPaging
        ' Mono's preview leaves its own print controller on the document, with which a later
        ' Print makes no pages; .NET puts the standard one back, and so does this.
        cDoc.PrintController = New StandardPrintController
    End Sub

    ''' <summary>
    ''' Draws one page and returns True while rows remain for another page. After the last page
    ''' it starts again from the first row, so the same printer serves a preview and a print.
    ''' </summary>
    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        ' The page is drawn in points; page settings are in hundredths of an inch.
        Dim ps As PageSettings = cDoc.DefaultPageSettings
        g.PageUnit = GraphicsUnit.Point
        Dim left As Single = ps.Margins.Left * 0.72F
        Dim top As Single = ps.Margins.Top * 0.72F
        Dim pageWidth As Single = (ps.Bounds.Width - ps.Margins.Left - ps.Margins.Right) * 0.72F
        Dim bottom As Single = (ps.Bounds.Height - ps.Margins.Bottom) * 0.72F
        Dim font As Font = cGrid.Font
        Dim boldFont As New Font(font, FontStyle.Bold)
        Dim lineHeight As Single = g.MeasureString("Ag", font).Height + 4
        Dim columns As New List(Of DataGridViewColumn)
        Dim widths As New List(Of Single)
        Dim total As Single = 0

        ' Each column is as wide as its header or its widest cell, scaled down to the page.
        For Each col As DataGridViewColumn In cGrid.Columns
            If col.Visible Then
                Dim w As Single = g.MeasureString(col.HeaderText, boldFont).Width
                For Each row As DataGridViewRow In cGrid.Rows
                    If Not row.IsNewRow Then w = Math.Max(w, g.MeasureString(CStr(row.Cells(col.Index).FormattedValue), font).Width)
                Next
                columns.Add(col)
                widths.Add(w + 8)
                total += w + 8
            End If
        Next
        If total > pageWidth Then
            For i As Integer = 0 To widths.Count - 1
                widths(i) = widths(i) * pageWidth / total
            Next
            total = pageWidth
        End If
        If cCenterOnPage Then left += (pageWidth - total) / 2

        cPageNo += 1
        Dim y As Single = top
        If cWithTitle Then
            ' A title wider than the page wraps, each line centred.
            Dim titleBox As New RectangleF(ps.Margins.Left * 0.72F, y, pageWidth, g.MeasureString(cTitleText, cTitleFont, CInt(pageWidth)).Height)
            Using titleBrush As New SolidBrush(cTitleColor), centred As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(cTitleText, cTitleFont, titleBrush, titleBox, centred)
            End Using
            y += titleBox.Height
        End If
        If cCompanyName <> "" Then
            g.DrawString(cCompanyName, boldFont, Brushes.Black, ps.Margins.Left * 0.72F + (pageWidth - g.MeasureString(cCompanyName, boldFont).Width) / 2, y)
            y += lineHeight
        End If

        Dim x As Single = left
        For i As Integer = 0 To columns.Count - 1
            g.FillRectangle(Brushes.LightGray, x, y, widths(i), lineHeight)
            g.DrawRectangle(Pens.Black, x, y, widths(i), lineHeight)
            g.DrawString(columns(i).HeaderText, boldFont, Brushes.Black, New RectangleF(x + 2, y + 2, widths(i) - 4, lineHeight - 2))
            x += widths(i)
        Next
        y += lineHeight

        Dim footer As Single = If(cWithPaging, lineHeight, 0)
        While cRowIndex < cGrid.Rows.Count AndAlso y + lineHeight <= bottom - footer
            Dim row As DataGridViewRow = cGrid.Rows(cRowIndex)
            cRowIndex += 1
            If row.IsNewRow Or Not row.Visible Then Continue While
            x = left
            For i As Integer = 0 To columns.Count - 1
                g.DrawRectangle(Pens.Black, x, y, widths(i), lineHeight)
                g.DrawString(CStr(row.Cells(columns(i).Index).FormattedValue), font, Brushes.Black, New RectangleF(x + 2, y + 2, widths(i) - 4, lineHeight - 2))
                x += widths(i)
            Next
            y += lineHeight
        End While

        If cWithPaging Then
            Dim pageText As String = "Page " & cPageNo
            g.DrawString(pageText, font, Brushes.Black, ps.Margins.Left * 0.72F + (pageWidth - g.MeasureString(pageText, font).Width) / 2, bottom - lineHeight)
        End If

        ' Rows remain unless only the new-row placeholder is left.
        If cRowIndex < cGrid.Rows.Count AndAlso Not (cRowIndex = cGrid.Rows.Count - 1 AndAlso cGrid.Rows(cRowIndex).IsNewRow) Then
            Return True
        End If
        cRowIndex = 0
        cPageNo = 0
        Return False
    End Function

End Class
