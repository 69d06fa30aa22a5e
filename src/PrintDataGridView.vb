''' <summary>
''' Prints the rows of a grid page by page, as shown (the visible columns and their formatted values),
''' through a print preview.
''' </summary>
Public Class PrintDataGridView

    ''' <summary>
    ''' Shared so PrintPage can reach the grid across pages; vRow is where the next page resumes.
    ''' </summary>
    Private Shared vGrid As DataGridView
    Private Shared vRow As Integer

    Public Shared Sub Print_DataGridView(ByVal dgv As DataGridView)
        vGrid = dgv
        Dim vDocument As New Printing.PrintDocument
        ' Reset at the start of each print run, so the preview and a print started from it both
        ' begin at the first row.
        AddHandler vDocument.BeginPrint, Sub() vRow = 0
        AddHandler vDocument.PrintPage, AddressOf PrintPage
        Using vPreview As New PrintPreviewDialog
            vPreview.Document = vDocument
            vPreview.ShowDialog()
        End Using
    End Sub

    Private Shared Sub PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
        Dim vFont As Font = vGrid.Font
        Dim vLineHeight As Single = vFont.GetHeight(e.Graphics) + 4
        Dim vColumns As New List(Of DataGridViewColumn)
        Dim vTotalWidth As Integer = 0
        For Each vColumn As DataGridViewColumn In vGrid.Columns
            If vColumn.Visible Then vColumns.Add(vColumn) : vTotalWidth += vColumn.Width
        Next
        ' With no visible columns nothing is drawn and HasMorePages stays False, ending the job.
        If vTotalWidth = 0 Then Exit Sub
        ' Columns are scaled to fill the margin width: margin 650 and total 1300 give 0.5, so a
        ' 200-wide column prints 100 wide.
        Dim vScale As Single = e.MarginBounds.Width / vTotalWidth
        Dim y As Single = e.MarginBounds.Top

        ' The header is printed on every page.
        Dim x As Single = e.MarginBounds.Left
        For Each vColumn As DataGridViewColumn In vColumns
            e.Graphics.DrawString(vColumn.HeaderText, New Font(vFont, FontStyle.Bold), Brushes.Black, New RectangleF(x, y, vColumn.Width * vScale, vLineHeight))
            x += vColumn.Width * vScale
        Next
        y += vLineHeight
        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left, y, e.MarginBounds.Right, y)

        Do While vRow < vGrid.Rows.Count AndAlso y + vLineHeight <= e.MarginBounds.Bottom
            ' The grid's blank new-row placeholder is skipped but still counted.
            If Not vGrid.Rows(vRow).IsNewRow Then
                x = e.MarginBounds.Left
                For Each vColumn As DataGridViewColumn In vColumns
                    Dim vValue As Object = vGrid.Rows(vRow).Cells(vColumn.Index).FormattedValue
                    ' Only string values are drawn, so image or check box cells print blank.
                    If TypeOf vValue Is String Then e.Graphics.DrawString(CStr(vValue), vFont, Brushes.Black, New RectangleF(x, y, vColumn.Width * vScale, vLineHeight))
                    x += vColumn.Width * vScale
                Next
                y += vLineHeight
            End If
            vRow += 1
        Loop
        e.HasMorePages = vRow < vGrid.Rows.Count
    End Sub

End Class
