Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Module ExcelExport1
    ''' <summary>
    ''' Writes the visible rows and columns of the grid into the first sheet of a workbook,
    ''' numbers as numbers in the column's format, with Kopfzeile as the page header and Fußzeile
    ''' as the page footer, and saves it under the name the user gives in the folder path.
    ''' </summary>
    Sub Excel_Export(ByVal grid As C1FlexGrid, ByVal path As String, ByVal landscape As Boolean)
        IO.Directory.CreateDirectory(path)
        Dim dialog As New SaveFileDialog
        dialog.InitialDirectory = path
        dialog.Filter = "(*.XLSX)|*.XLSX"
        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim book As New C1XLBook
        Dim sheet As XLSheet = book.Sheets(0)
        Dim row As Integer = 0
        For r As Integer = 0 To grid.Rows.Count - 1
            If grid.Rows(r).Height <= 0 Then Continue For
            Dim col As Integer = 0
            For c As Integer = 0 To grid.Cols.Count - 1
                If grid.Cols(c).Width <= 0 Then Continue For
                sheet(row, col).Value = grid(r, c)
                If grid.Cols(c).Format <> "" Then sheet(row, col).Style = New XLStyle(book) With {.Format = grid.Cols(c).Format}
                col += 1
            Next
            row += 1
        Next
        sheet.PrintSettings.Header = Kopfzeile
        sheet.PrintSettings.Footer = Fußzeile
        sheet.PrintSettings.Landscape = landscape
        book.Save(dialog.FileName)
    End Sub
End Module
