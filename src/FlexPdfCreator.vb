Imports C1.C1Pdf
Imports C1.Win.C1FlexGrid

''' <summary>
''' Draws the visible rows and columns of a grid, as the grid shows them, into a PDF document:
''' the title at the top and the footer's lines at the bottom of each page, and a new page after
''' each row whose UserData is "*" and wherever a page is full.
''' </summary>
Public Class FlexPdfCreator
    Private ReadOnly grid As C1FlexGrid
    Private ReadOnly title As String
    Private ReadOnly footer As String
    Private ReadOnly pdf As New C1PdfDocument
    Private ReadOnly textFont As New Font("Tahoma", 9)
    Private ReadOnly titleFont As New Font("Tahoma", 12, FontStyle.Bold)
    ' Grid sizes are pixels, the PDF page is measured in points.
    Private Const PointsPerPixel As Single = 0.75F

    Public Sub New(ByVal grid As C1FlexGrid, ByVal title As String, ByVal footer As String, ByVal landscape As Boolean)
        Me.grid = grid
        Me.title = title
        Me.footer = footer
        pdf.Landscape = landscape
    End Sub

    Public Sub Save(ByVal format As Integer)
        Dim dialog As New SaveFileDialog
        dialog.Filter = "(*.PDF)|*.PDF"
        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Draw()
        pdf.Save(dialog.FileName)
    End Sub

    Private Sub Draw()
        Dim page As RectangleF = pdf.PageRectangle
        page.Inflate(-40, -40)
        Dim footerLines As Integer = footer.Split(ControlChars.Lf).Length
        Dim top As Single = page.Top + titleFont.SizeInPoints * 2
        Dim bottom As Single = page.Bottom - footerLines * textFont.SizeInPoints * 1.5F
        Dim right As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
        Dim left As New StringFormat With {.LineAlignment = StringAlignment.Center}
        Dim y As Single = top
        Dim pageBreak As Boolean = True
        For r As Integer = 0 To grid.Rows.Count - 1
            Dim h As Single = grid.Rows(r).Height * PointsPerPixel
            If h <= 0 Then Continue For
            If pageBreak OrElse y + h > bottom Then
                pdf.NewPage()
                pdf.DrawString(title, titleFont, Brushes.Black, New RectangleF(page.Left, page.Top, page.Width, top - page.Top), left)
                pdf.DrawString(footer, textFont, Brushes.Black, New RectangleF(page.Left, bottom, page.Width, page.Bottom - bottom), left)
                y = top
                pageBreak = False
            End If
            Dim x As Single = page.Left
            For c As Integer = 0 To grid.Cols.Count - 1
                Dim w As Single = grid.Cols(c).Width * PointsPerPixel
                If w <= 0 Then Continue For
                Dim value As Object = grid(r, c)
                Dim numeric As Boolean = grid.Cols(c).TextAlign = TextAlignEnum.RightCenter OrElse (value IsNot Nothing AndAlso Not TypeOf value Is String AndAlso IsNumeric(value))
                pdf.DrawString(grid.GetDataDisplay(r, c), textFont, Brushes.Black, New RectangleF(x, y, w, h), If(numeric, right, left))
                x += w
            Next
            y += h
            pageBreak = "*".Equals(grid.Rows(r).UserData)
        Next
    End Sub
End Class
