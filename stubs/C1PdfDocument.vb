' Stand-in for C1.C1Pdf.C1PdfDocument, a third-party component that no registry serves:
' a PDF document of A4 pages measured in points. Only the members the program calls; the
' drawing is handed on to PdfSharpCore.
Imports PdfSharpCore
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Pdf

Namespace C1.C1Pdf
    Public Class C1PdfDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly document As New PdfDocument
        Private gfx As XGraphics
        Public Property Landscape As Boolean

        Public ReadOnly Property PageRectangle As RectangleF
            Get
                Dim a4 As New SizeF(595, 842)
                Return New RectangleF(0, 0, If(Landscape, a4.Height, a4.Width), If(Landscape, a4.Width, a4.Height))
            End Get
        End Property

        Public Sub NewPage()
            If gfx IsNot Nothing Then gfx.Dispose()
            Dim page As PdfPage = document.AddPage()
            page.Size = PageSize.A4
            page.Orientation = If(Landscape, PageOrientation.Landscape, PageOrientation.Portrait)
            gfx = XGraphics.FromPdfPage(page)
        End Sub

        ' Draws the text's lines inside rc, aligned as format says.
        Public Sub DrawString(ByVal text As String, ByVal font As Font, ByVal brush As Brush, ByVal rc As RectangleF, ByVal format As StringFormat)
            If gfx Is Nothing Then NewPage()
            Dim xfont As New XFont(font.Name, font.SizeInPoints, CType(font.Style, XFontStyle))
            Dim color As Color = DirectCast(brush, SolidBrush).Color
            Dim lines As String() = If(text, "").Split(ControlChars.Lf)
            Dim lineHeight As Double = xfont.GetHeight()
            Dim y As Double = rc.Y
            If format.LineAlignment = StringAlignment.Center Then y += (rc.Height - lines.Length * lineHeight) / 2
            If format.LineAlignment = StringAlignment.Far Then y = rc.Bottom - lines.Length * lineHeight
            Dim lineFormat As New XStringFormat With {.Alignment = CType(format.Alignment, XStringAlignment), .LineAlignment = XLineAlignment.Near}
            ' Lines break only at line feeds and a long line is not wrapped, whereas C1PdfDocument
            ' wraps text to the width of the rectangle.
            For Each line As String In lines
                gfx.DrawString(line.TrimEnd(ControlChars.Cr), xfont, New XSolidBrush(XColor.FromArgb(color.ToArgb())), New XRect(rc.X, y, rc.Width, lineHeight), lineFormat)
                y += lineHeight
            Next
        End Sub

        Public Sub Save(ByVal fileName As String)
            If document.PageCount = 0 Then NewPage()
            If gfx IsNot Nothing Then gfx.Dispose()
            gfx = Nothing
            document.Save(fileName)
        End Sub
    End Class
End Namespace
