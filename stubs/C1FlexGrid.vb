' Stand-in for C1.Win.C1FlexGrid.C1FlexGrid, a third-party component that no registry serves:
' a control that keeps its cells in rows and columns, paints them as a grid, saves and loads
' them as comma-separated text and prints them. Only the members the program calls.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace C1.Win.C1FlexGrid

    <Flags()> Public Enum FileFlags
        None = 0
        AsDisplayed = 1
    End Enum

    <Flags()> Public Enum PrintGridFlags
        None = 0
        ShowPreviewDialog = 1
    End Enum

    Public Enum TextAlignEnum
        GeneralCenter = 0
        RightCenter = 1
    End Enum

    Public Class FormatEventArgs
        Inherits EventArgs
    End Class

    Public Class RowCol
        Friend size As Integer = -1
        Friend ReadOnly owner As RowColCollection
        Public Property UserData As Object

        Friend Sub New(ByVal owner As RowColCollection)
            Me.owner = owner
        End Sub

        ' -1 stands for the collection's DefaultSize, 0 hides the row or column.
        Protected Property SizeOrDefault As Integer
            Get
                Return If(size < 0, owner.DefaultSize, size)
            End Get
            Set(ByVal value As Integer)
                size = value
                owner.grid.Changed()
            End Set
        End Property
    End Class

    Public Class Row
        Inherits RowCol
        Friend ReadOnly cells As New Dictionary(Of Integer, Object)

        Friend Sub New(ByVal owner As RowColCollection)
            MyBase.New(owner)
        End Sub

        Public Property Height As Integer
            Get
                Return SizeOrDefault
            End Get
            Set(ByVal value As Integer)
                SizeOrDefault = value
            End Set
        End Property
    End Class

    Public Class Column
        Inherits RowCol
        ' A .NET format string applied to the cell's value when it is shown.
        Public Property Format As String
        Public Property TextAlign As TextAlignEnum

        Friend Sub New(ByVal owner As RowColCollection)
            MyBase.New(owner)
        End Sub

        Public Property Width As Integer
            Get
                Return SizeOrDefault
            End Get
            Set(ByVal value As Integer)
                SizeOrDefault = value
            End Set
        End Property
    End Class

    Public Class RowColCollection
        Friend ReadOnly grid As C1FlexGrid
        Public Property Fixed As Integer = 1
        Public Property DefaultSize As Integer

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal defaultSize As Integer)
            Me.grid = grid
            Me.DefaultSize = defaultSize
        End Sub
    End Class

    Public Class RowColCollection(Of T As RowCol)
        Inherits RowColCollection
        Private ReadOnly list As New List(Of T)
        Private ReadOnly make As Func(Of RowColCollection, T)

        Friend Sub New(ByVal grid As C1FlexGrid, ByVal defaultSize As Integer, ByVal count As Integer, ByVal make As Func(Of RowColCollection, T))
            MyBase.New(grid, defaultSize)
            Me.make = make
            Me.Count = count
        End Sub

        Public Property Count As Integer
            Get
                Return list.Count
            End Get
            Set(ByVal value As Integer)
                While list.Count < value
                    list.Add(make(Me))
                End While
                If list.Count > value Then list.RemoveRange(value, list.Count - value)
                grid.Changed()
            End Set
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return list(index)
            End Get
        End Property
    End Class

    Public Class GridPrinter
        Public ReadOnly Property PrintDocument As New PrintDocument
        Public ReadOnly Property PrintPreviewDialog As New GridPrintPreviewDialog
        Public Property HeaderFont As Font
    End Class

    ' The preview's print button prints the document to the default printer; Mono's own
    ' PrintPreviewDialog leaves that button without work, so its tool bar's first button is joined here.
    Public Class GridPrintPreviewDialog
        Inherits PrintPreviewDialog

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            For Each bar As ToolBar In Controls.OfType(Of ToolBar)()
                RemoveHandler bar.ButtonClick, AddressOf PrintButtonClick
                AddHandler bar.ButtonClick, AddressOf PrintButtonClick
            Next
        End Sub

        Private Sub PrintButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
            If DirectCast(sender, ToolBar).Buttons.IndexOf(e.Button) <> 0 Then Return
            ' The preview leaves its own controller on the document; printing goes to the printer.
            Dim previewing As PrintController = Document.PrintController
            Document.PrintController = New StandardPrintController
            Document.Print()
            Document.PrintController = previewing
        End Sub
    End Class

    Public Class C1FlexGrid
        Inherits ScrollableControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As RowColCollection(Of Row)
        Public ReadOnly Property Cols As RowColCollection(Of Column)
        ''' <summary>
        ''' ColumnInfo and StyleInfo are only stored here and never applied, whereas C1FlexGrid
        ''' parses them into column settings and cell styles.
        ''' </summary>
        Public Property ColumnInfo As String
        Public Property StyleInfo As String
        Private selection As Rectangle
        Private _printParameters As GridPrinter
        Private printHeader, printFooter As String
        Private printRow As Integer
        Private Const PointsPerPixel As Single = 0.75F

        Public Sub New()
            DoubleBuffered = True
            AutoScroll = True
            BackColor = SystemColors.Window
            Rows = New RowColCollection(Of Row)(Me, 18, 50, Function(o) New Row(o))
            Cols = New RowColCollection(Of Column)(Me, 90, 10, Function(o) New Column(o))
        End Sub

        Default Public Property Item(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                Dim value As Object = Nothing
                Rows(row).cells.TryGetValue(col, value)
                Return value
            End Get
            Set(ByVal value As Object)
                Rows(row).cells(col) = value
                Invalidate()
            End Set
        End Property

        ' The cell's text as the grid shows it: its value in the column's Format.
        Public Function GetDataDisplay(ByVal row As Integer, ByVal col As Integer) As String
            Dim value As Object = Item(row, col)
            Dim format As String = Cols(col).Format
            If Not String.IsNullOrEmpty(format) AndAlso TypeOf value Is IFormattable AndAlso Not TypeOf value Is String Then
                Return DirectCast(value, IFormattable).ToString(format, CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Public Sub Clear()
            For i As Integer = 0 To Rows.Count - 1
                Rows(i).cells.Clear()
            Next
            Invalidate()
        End Sub

        Public Overloads Sub [Select](ByVal row As Integer, ByVal col As Integer, ByVal rowSel As Integer, ByVal colSel As Integer)
            selection = Rectangle.FromLTRB(Math.Min(col, colSel), Math.Min(row, rowSel), Math.Max(col, colSel) + 1, Math.Max(row, rowSel) + 1)
            Invalidate()
        End Sub

        ' Drops the cells of removed columns and sizes the scroll area to the grid.
        Friend Sub Changed()
            If Rows Is Nothing OrElse Cols Is Nothing Then Return
            Dim width, height As Integer
            For c As Integer = 0 To Cols.Count - 1
                width += Cols(c).Width
            Next
            For r As Integer = 0 To Rows.Count - 1
                height += Rows(r).Height
                For Each c As Integer In Rows(r).cells.Keys.Where(Function(k) k >= Cols.Count).ToList()
                    Rows(r).cells.Remove(c)
                Next
            Next
            AutoScrollMinSize = New Size(width, height)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawRows(e.Graphics, AutoScrollPosition.X, AutoScrollPosition.Y, 0, Integer.MaxValue, True)
        End Sub

        ' Draws the visible rows from firstRow on while they fit above bottom (at least one),
        ' and returns the index of the first row not drawn. On paper, sizes are in points.
        Private Function DrawRows(ByVal g As Graphics, ByVal left As Single, ByVal top As Single, ByVal firstRow As Integer, ByVal bottom As Single, ByVal onScreen As Boolean) As Integer
            Dim scale As Single = If(onScreen, 1.0F, PointsPerPixel)
            Dim y As Single = top
            Dim r As Integer = firstRow
            While r < Rows.Count
                Dim h As Single = Rows(r).Height * scale
                If h > 0 Then
                    If y + h > bottom AndAlso y > top Then Exit While
                    Dim x As Single = left
                    For c As Integer = 0 To Cols.Count - 1
                        Dim w As Single = Cols(c).Width * scale
                        If w <= 0 Then Continue For
                        Dim cell As New RectangleF(x, y, w, h)
                        If onScreen AndAlso (r < Rows.Fixed OrElse c < Cols.Fixed) Then
                            g.FillRectangle(SystemBrushes.Control, cell)
                        ElseIf onScreen AndAlso selection.Contains(c, r) Then
                            g.FillRectangle(SystemBrushes.Highlight, cell)
                        End If
                        g.DrawRectangle(Pens.LightGray, x, y, w, h)
                        Dim value As Object = Item(r, c)
                        Dim align As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                        If Cols(c).TextAlign = TextAlignEnum.RightCenter OrElse (value IsNot Nothing AndAlso Not TypeOf value Is String AndAlso IsNumeric(value)) Then
                            align.Alignment = StringAlignment.Far
                        End If
                        cell.Inflate(-2, 0)
                        g.DrawString(GetDataDisplay(r, c), Font, Brushes.Black, cell, align)
                        x += w
                    Next
                    y += h
                End If
                r += 1
            End While
            Return r
        End Function

        ' Format 0 is comma-separated text: a line a row, a field a cell, quoted where it holds
        ' a comma, a quote or a line break.
        Public Sub SaveGrid(ByVal fileName As String, ByVal format As Integer, ByVal flags As FileFlags)
            ' The format argument is ignored, so every save is comma-separated text; C1FlexGrid
            ' also writes other formats, such as tab-separated text, for other values of it.
            Dim text As New StringBuilder
            For r As Integer = 0 To Rows.Count - 1
                Dim fields As New List(Of String)
                For c As Integer = 0 To Cols.Count - 1
                    Dim field As String = If((flags And FileFlags.AsDisplayed) <> 0, GetDataDisplay(r, c), Convert.ToString(Item(r, c), CultureInfo.InvariantCulture))
                    If field.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then field = """" & field.Replace("""", """""") & """"
                    fields.Add(field)
                Next
                text.Append(String.Join(",", fields)).Append(ControlChars.CrLf)
            Next
            File.WriteAllText(fileName, text.ToString(), Encoding.UTF8)
        End Sub

        Public Sub LoadGrid(ByVal fileName As String, ByVal format As Integer, ByVal flags As FileFlags)
            ' Both format and flags are ignored and the file is always read as comma-separated
            ' text, unlike C1FlexGrid, which reads the file in the format the argument names.
            Dim text As String = File.ReadAllText(fileName)
            Dim lines As New List(Of List(Of String))
            Dim fields As New List(Of String)
            Dim field As New StringBuilder
            Dim quoted As Boolean
            Dim i As Integer = 0
            While i < text.Length
                Dim ch As Char = text(i)
                If quoted Then
                    If ch = """"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        field.Append(ch)
                        i += 1
                    ElseIf ch = """"c Then
                        quoted = False
                    Else
                        field.Append(ch)
                    End If
                ElseIf ch = """"c Then
                    quoted = True
                ElseIf ch = ","c Then
                    fields.Add(field.ToString())
                    field.Clear()
                ElseIf ch = ControlChars.Cr OrElse ch = ControlChars.Lf Then
                    If ch = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then i += 1
                    fields.Add(field.ToString())
                    field.Clear()
                    lines.Add(fields)
                    fields = New List(Of String)
                Else
                    field.Append(ch)
                End If
                i += 1
            End While
            If field.Length > 0 OrElse fields.Count > 0 Then
                fields.Add(field.ToString())
                lines.Add(fields)
            End If
            Clear()
            Rows.Count = lines.Count
            Cols.Count = If(lines.Count = 0, 0, lines.Max(Function(l) l.Count))
            For r As Integer = 0 To lines.Count - 1
                For c As Integer = 0 To lines(r).Count - 1
                    Rows(r).cells(c) = lines(r)(c)
                Next
            Next
            Invalidate()
        End Sub

        Public ReadOnly Property PrintParameters As GridPrinter
            Get
                If _printParameters Is Nothing Then
                    _printParameters = New GridPrinter
                    AddHandler _printParameters.PrintDocument.BeginPrint, Sub() printRow = 0
                    AddHandler _printParameters.PrintDocument.PrintPage, AddressOf PrintPage
                End If
                Return _printParameters
            End Get
        End Property

        ' Prints the visible rows and columns, the header at the top and the footer's lines at
        ' the bottom of each page, over as many pages as the rows need.
        Public Sub PrintGrid(ByVal docName As String, ByVal flags As PrintGridFlags, ByVal header As String, ByVal footer As String)
            ' The header and footer are each drawn as one left-aligned string, tabs included,
            ' whereas C1FlexGrid splits them at tabs into left, centred and right parts.
            printHeader = header
            printFooter = footer
            PrintParameters.PrintDocument.DocumentName = docName
            If (flags And PrintGridFlags.ShowPreviewDialog) <> 0 Then
                PrintParameters.PrintPreviewDialog.Document = PrintParameters.PrintDocument
                PrintParameters.PrintPreviewDialog.ShowDialog()
            Else
                PrintParameters.PrintDocument.Print()
            End If
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            ' Points throughout: Mono's printer graphics place text in points whatever the unit.
            Dim g As Graphics = e.Graphics
            g.PageUnit = GraphicsUnit.Point
            Dim m As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            Dim headerFont As Font = If(PrintParameters.HeaderFont, Font)
            g.DrawString(printHeader, headerFont, Brushes.Black, m.Left, m.Top)
            Dim footerHeight As Single = g.MeasureString(If(printFooter, ""), Font).Height
            g.DrawString(printFooter, Font, Brushes.Black, m.Left, m.Bottom - footerHeight)
            printRow = DrawRows(g, m.Left, m.Top + headerFont.GetHeight(g) + 10, printRow, m.Bottom - footerHeight - 10, False)
            Dim remaining As Integer = printRow
            While remaining < Rows.Count AndAlso Rows(remaining).Height <= 0
                remaining += 1
            End While
            e.HasMorePages = remaining < Rows.Count
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
