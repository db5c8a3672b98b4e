' Stand-in for C1.C1Excel.C1XLBook, a third-party component that no registry serves:
' a workbook of sheets of cells with a number format and page header and footer. Only the
' members the program calls; the workbook is written as .xlsx with DocumentFormat.OpenXml.
Imports System.Globalization
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports X = DocumentFormat.OpenXml.Spreadsheet

Namespace C1.C1Excel

    Public Class XLStyle
        Public Property Format As String

        Public Sub New(ByVal book As C1XLBook)
        End Sub
    End Class

    Public Class XLCell
        Public Property Value As Object
        Public Property Style As XLStyle
    End Class

    Public Class XLPrintSettings
        Public Property Header As String
        Public Property Footer As String
        Public Property Landscape As Boolean
    End Class

    Public Class XLSheet
        Friend ReadOnly cells As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, XLCell))
        Public Property Name As String
        Public ReadOnly Property PrintSettings As New XLPrintSettings

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal col As Integer) As XLCell
            Get
                If Not cells.ContainsKey(row) Then cells(row) = New SortedDictionary(Of Integer, XLCell)
                If Not cells(row).ContainsKey(col) Then cells(row)(col) = New XLCell
                Return cells(row)(col)
            End Get
        End Property
    End Class

    Public Class C1XLBook
        Inherits System.ComponentModel.Component

        Public ReadOnly Property Sheets As New List(Of XLSheet) From {New XLSheet With {.Name = "Sheet1"}}

        ''' <summary>
        ''' The file is always written as an .xlsx package, whatever the extension of the name,
        ''' whereas C1XLBook picks the file format from the extension, for example .xls.
        ''' </summary>
        Public Sub Save(ByVal fileName As String)
            Dim formats As List(Of String) = Sheets.SelectMany(Function(s) s.cells.Values.SelectMany(Function(r) r.Values)) _
                .Where(Function(c) c.Style IsNot Nothing AndAlso c.Style.Format <> "").Select(Function(c) c.Style.Format).Distinct().ToList()
            Using document As SpreadsheetDocument = SpreadsheetDocument.Create(fileName, SpreadsheetDocumentType.Workbook)
                Dim workbook As WorkbookPart = document.AddWorkbookPart()
                workbook.Workbook = New X.Workbook(New X.Sheets())
                ' Custom number formats start at id 164; cell format 0 is the default.
                workbook.AddNewPart(Of WorkbookStylesPart)().Stylesheet = New X.Stylesheet(
                    New X.NumberingFormats(formats.Select(Function(f, i) New X.NumberingFormat With {.NumberFormatId = CUInt(164 + i), .FormatCode = f})),
                    New X.Fonts(New X.Font()),
                    New X.Fills(New X.Fill(New X.PatternFill With {.PatternType = X.PatternValues.None}), New X.Fill(New X.PatternFill With {.PatternType = X.PatternValues.Gray125})),
                    New X.Borders(New X.Border()),
                    New X.CellFormats({New X.CellFormat()}.Concat(formats.Select(Function(f, i) New X.CellFormat With {.NumberFormatId = CUInt(164 + i), .ApplyNumberFormat = True}))))
                For index As Integer = 0 To Sheets.Count - 1
                    Dim sheet As XLSheet = Sheets(index)
                    Dim data As New X.SheetData
                    For Each row In sheet.cells
                        Dim line As New X.Row With {.RowIndex = CUInt(row.Key + 1)}
                        For Each cell In row.Value
                            If cell.Value.Value Is Nothing OrElse cell.Value.Value Is DBNull.Value Then Continue For
                            Dim xcell As New X.Cell With {.CellReference = ColumnName(cell.Key) & (row.Key + 1)}
                            Dim value As Object = cell.Value.Value
                            If Not TypeOf value Is String AndAlso IsNumeric(value) Then
                                xcell.DataType = X.CellValues.Number
                                xcell.CellValue = New X.CellValue(Convert.ToDouble(value).ToString("R", CultureInfo.InvariantCulture))
                            Else
                                xcell.DataType = X.CellValues.String
                                xcell.CellValue = New X.CellValue(Convert.ToString(value, CultureInfo.CurrentCulture))
                            End If
                            If cell.Value.Style IsNot Nothing AndAlso cell.Value.Style.Format <> "" Then
                                xcell.StyleIndex = CUInt(formats.IndexOf(cell.Value.Style.Format) + 1)
                            End If
                            line.Append(xcell)
                        Next
                        data.Append(line)
                    Next
                    Dim part As WorksheetPart = workbook.AddNewPart(Of WorksheetPart)()
                    part.Worksheet = New X.Worksheet(data,
                        New X.PageSetup With {.Orientation = If(sheet.PrintSettings.Landscape, X.OrientationValues.Landscape, X.OrientationValues.Portrait)},
                        New X.HeaderFooter(New X.OddHeader(If(sheet.PrintSettings.Header, "")), New X.OddFooter(If(sheet.PrintSettings.Footer, ""))))
                    workbook.Workbook.Sheets.Append(New X.Sheet With {.Id = workbook.GetIdOfPart(part), .SheetId = CUInt(index + 1), .Name = sheet.Name})
                Next
            End Using
        End Sub

        Private Shared Function ColumnName(ByVal col As Integer) As String
            Dim name As String = ""
            col += 1
            While col > 0
                name = Chr(Asc("A"c) + (col - 1) Mod 26) & name
                col = (col - 1) \ 26
            End While
            Return name
        End Function
    End Class
End Namespace
