Imports System.Drawing.Printing
Imports DocumentFormat.OpenXml.Packaging
Imports X = DocumentFormat.OpenXml.Spreadsheet

''' <summary>
''' Runs the shown form through its print, PDF and Excel commands and checks what each one produces.
''' The print test catches the preview dialog that the button opens. It then counts pages by
''' printing form.fg's PrintDocument through a PreviewPrintController, once as calculated and once
''' after growing the row count to 120. The PDF test exports twice and reads each file back as text
''' with the external pdftotext tool, using form feeds to count pages. The Excel test opens the
''' written workbook with the OpenXml SDK and checks the amount cell's type and value and the page
''' header and footer.
''' </summary>
Public Class ExportTests

    <Fact>
    Sub DruckenPreviewsTheResultOnAsManyPagesAsItNeeds()
        Using form = ShownForm()
            Calculate(form, "400", "100000")
            Dim preview As Form = Nothing
            Answering(Sub(dialog)
                          preview = dialog
                          dialog.Close()
                      End Sub, Sub() form.ToolStripButtonDrucken.PerformClick())
            Assert.Same(form.fg.PrintParameters.PrintPreviewDialog, preview)
            Assert.Equal("Gewerbesteuerrechner", preview.Text)

            Dim document As PrintDocument = form.fg.PrintParameters.PrintDocument
            Assert.Equal(1, PrintedPages(document))
            form.fg.Rows.Count = 120
            ' Rows added through Count take the default height of 18 pixels, 13.5 points on paper,
            ' so 120 of them overrun one page and PrintPage sets HasMorePages.
            Assert.True(PrintedPages(document) > 1)
        End Using
    End Sub

    ''' <summary>
    ''' A PreviewPrintController keeps each printed page as an image instead of sending it to a
    ''' printer, so the length of GetPreviewPageInfo is the number of pages PrintPage produced; the
    ''' controller stays on the document after the call.
    ''' </summary>
    Private Function PrintedPages(ByVal document As PrintDocument) As Integer
        Dim controller As New PreviewPrintController
        document.PrintController = controller
        document.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Sub PdfExportWritesTheResultWithTitleAndFooter()
        Dim path As String = TempFile(".pdf")
        Dim longer As String = TempFile(".pdf")
        Try
            Using form = ShownForm()
                Calculate(form, "400", "100000")
                Answering(FileName(path), Sub() form.Export.PerformClick())
                ' 98 visible rows: a new page after every 40th.
                form.fg.Rows.Count = 100
                Answering(FileName(longer), Sub() form.Export.PerformClick())
            End Using
            Dim text As String = PdfText(path)
            Assert.Contains("Gewerbesteuerrechner", text)
            ' The expected amount is formatted with the current culture's group and decimal
            ' separators, and " +" allows for the run of spaces that -layout puts between label
            ' and amount.
            Assert.Matches("Gewerbesteuer +" & System.Text.RegularExpressions.Regex.Escape(10570.0.ToString("###,##0.00")), text)
            Assert.Contains("© Syvibex-Soft GmbH", text)
            ' pdftotext ends every page with a form feed, so splitting on it gives one piece more
            ' than there are pages, and subtracting one leaves the page count.
            Assert.Equal(3, PdfText(longer).Split(ControlChars.FormFeed).Length - 1)
        Finally
            ' File.Delete does nothing for a file that does not exist, so these calls do not throw
            ' when an export failed before writing.
            IO.File.Delete(path)
            IO.File.Delete(longer)
        End Try
    End Sub

    Private Function PdfText(ByVal path As String) As String
        Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & path & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text As String = pdftotext.StandardOutput.ReadToEnd()
        pdftotext.WaitForExit()
        Return text
    End Function

    <Fact>
    Sub ExcelExportWritesTheResultWithPageHeaderAndFooter()
        Dim path As String = TempFile(".xlsx")
        Try
            Using form = ShownForm()
                Calculate(form, "400", "100000")
                Answering(FileName(path), Sub() form.ToolStripExcel.PerformClick())
            End Using
            Using book As SpreadsheetDocument = SpreadsheetDocument.Open(path, False)
                Dim sheet As X.Worksheet = book.WorkbookPart.WorksheetParts.First().Worksheet
                ' The row is found by the text of its first written cell, and ?. skips rows that
                ' have no cells. The amount is the second cell element written in that row.
                Dim row As X.Row = sheet.Descendants(Of X.Row).First(Function(r) r.Elements(Of X.Cell).FirstOrDefault()?.InnerText = "Gewerbesteuer")
                Dim amount As X.Cell = row.Elements(Of X.Cell).ElementAt(1)
                Assert.Equal(X.CellValues.Number, amount.DataType.Value)
                ' Numbers are stored as invariant round-trip text, so 10570.0 is written as
                ' "10570", with no decimals and no separators.
                Assert.Equal("10570", amount.CellValue.Text)
                Assert.Equal("Gewerbesteuerrechner", sheet.Descendants(Of X.OddHeader).Single().Text)
                Assert.Contains("&RSeite: &P/&N", sheet.Descendants(Of X.OddFooter).Single().Text)
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub
End Class
