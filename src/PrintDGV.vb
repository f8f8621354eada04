Imports System.Drawing.Printing

''' <summary>
''' Prints a grid: the title on top of each page, then the visible columns' header texts and
''' the rows' cell values, going on to further pages while rows remain. The pages are shown
''' in the preview dialog ppvw, which SelectForm sizes when it loads.
''' </summary>
Friend Class PrintDGV
    Public Shared ppvw As New PrintPreviewDialog

    Private Shared dgv As DataGridView
    Private Shared title As String
    Private Shared rowIndex As Integer

    Public Shared Sub Print_DataGridView(ByVal dgv1 As DataGridView, ByVal title1 As String)
        dgv = dgv1
        title = title1
        Using doc As New PrintDocument
            doc.DocumentName = title
            ' The preview and a print from it each lay the pages out anew from the first row.
            AddHandler doc.BeginPrint, Sub() rowIndex = 0
            AddHandler doc.PrintPage, AddressOf PrintPage
            ppvw.Document = doc
            ppvw.ShowDialog()
        End Using
    End Sub

    Private Shared Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim cols = (From c As DataGridViewColumn In dgv.Columns Where c.Visible Order By c.DisplayIndex).ToList()
        Dim area As Rectangle = e.MarginBounds
        ' Columns keep their grid widths, narrowed alike when together they are wider than the page.
        Dim scale As Single = Math.Min(1.0F, CSng(area.Width / Math.Max(1, cols.Sum(Function(c) c.Width))))
        Using font As New Font(dgv.Font, FontStyle.Regular), bold As New Font(dgv.Font, FontStyle.Bold)
            Dim lineHeight As Single = bold.GetHeight(e.Graphics) + 4
            Dim y As Single = area.Top
            e.Graphics.DrawString(title, bold, Brushes.Black, area.Left, y)
            y += lineHeight * 2
            PrintLine(e.Graphics, cols, Function(c) c.HeaderText, bold, area.Left, y, lineHeight, scale)
            y += lineHeight
            Do While rowIndex < dgv.Rows.Count
                If y + lineHeight > area.Bottom Then
                    e.HasMorePages = True
                    Exit Sub
                End If
                Dim row As DataGridViewRow = dgv.Rows(rowIndex)
                PrintLine(e.Graphics, cols, Function(c) Convert.ToString(row.Cells(c.Index).Value), font, area.Left, y, lineHeight, scale)
                y += lineHeight
                rowIndex += 1
            Loop
        End Using
    End Sub

    Private Shared Sub PrintLine(ByVal g As Graphics, ByVal cols As List(Of DataGridViewColumn), ByVal textOf As Func(Of DataGridViewColumn, String),
                                 ByVal font As Font, ByVal x As Single, ByVal y As Single, ByVal height As Single, ByVal scale As Single)
        For Each col As DataGridViewColumn In cols
            Dim width As Single = col.Width * scale
            g.DrawString(textOf(col), font, Brushes.Black, New RectangleF(x, y, width, height))
            x += width
        Next
    End Sub
End Class
