' Exports the fg grid as a PDF through FlexPdfCreator, to Excel through ExcelExport1, to the
' printer through drucken, or as a formatted copy into fgZ. The PDF, Excel and print handlers
' first call Druckformatierung, which sets the module-level docname and Fußzeile that the
' exporters then read. The Excel handler afterwards replaces Fußzeile with page-setup codes and
' sets Kopfzeile. The help handlers open .chm files from the executable's folder.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports fa = C1.Win.C1FlexGrid.FormatEventArgs

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

 
    ''' <summary>
    ''' Copies fg into fgZ one row lower, so row 1 can hold the title and fg row i lands in fgZ row
    ''' i+1. With 5 rows in fg, Zeile ends at 5 and fgZ keeps 7 rows. Column 0 and the extra last
    ''' column are hidden by giving them zero width.
    ''' </summary>
    Private Sub exportdaten()
        ' Row 0 becomes the only fixed header row, and the copy loop starts at row 1, so that
        ' header is not copied.
        fg.Rows.Fixed = 1
        fgZ.Clear()
        fgZ.Rows.Count = fg.Rows.Count + 2
        fgZ.Cols.Count = fg.Cols.Count + 1
        fgZ.Cols(0).Width = 0
        fgZ.Cols(1).Width = 350
        fgZ.Cols(2).Width = 200
        fgZ.Cols(fgZ.Cols.Count - 1).Width = 0
        fgZ(1, 1) = "Gewerbesteuerrechner * Syvibex-Soft GmbH"
        Dim i, j As Integer
        Dim Zeile As Integer = 1
        For i = 1 To fg.Rows.Count - 1
            Zeile += 1
            For j = 0 To fg.Cols.Count - 1
                fgZ(Zeile, j) = fg(i, j)
            Next
        Next
        ' Selects a cell in row 0 and the zero-width last column, both hidden, so no selection
        ' shows in the copy.
        fgZ.Select(0, fgZ.Cols.Count - 1, 0, fgZ.Cols.Count - 1)

        fgZ.Rows(0).Height = 0
        fgZ.Rows.Count = Zeile + 2
        fgZ.Cols(2).Format = "###,##0.00"
        fgZ.Cols(3).Format = "###,##0.00"

        fgZ.Cols(2).TextAlign = TextAlignEnum.RightCenter
    End Sub

    Private Sub Export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Export.Click
        Try

            Dim zeile As Integer = 1
            TTs.BackColor = Nothing 'LightGreen
            fg.Select(0, 0, 0, 0)

            Me.Cursor = Cursors.WaitCursor

            Dim interval As Integer = 40
            Dim colCount As Integer

            colCount = fg.Cols.Count
            ' zeile starts at 1 and grows only for rows whose Height is positive, so the 39th such
            ' row reaches 40 and gets "*". A zero-height row right after it keeps 40 and is marked
            ' too.
            For rw = fg.Rows.Fixed To fg.Rows.Count - 1
                If fg.Rows(rw).Height > 0 Then zeile += 1
                fg.Rows(rw).UserData = IIf(zeile Mod interval = 0, "*", Nothing)
            Next

            For co = fg.Cols.Fixed To fg.Cols.Count - 1
                ' co never reaches colCount, so only column 0 can get "*", and only when there are no
                ' fixed columns.
                fg.Cols(co).UserData = IIf(co Mod colCount = 0, "*", Nothing)
            Next

            ' This has to run before the creator is built, because it supplies docname and
            ' Fußzeile.
            Druckformatierung()

            Dim pdf As New FlexPdfCreator(fg, docname, vbLf + Fußzeile, False)

            pdf.Save(0)
            Me.Cursor = Cursors.Default
        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    Private Sub Druckformatierung()

        Try
            docname = "Gewerbesteuerrechner"

            Fußzeile = Fußtext & vbLf + Dateiname & vbLf + Format(DateTime.Now, "d")

        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExcel.Click
        Try

            Druckformatierung()

            ' Overwrites the footer that Druckformatierung just set with Excel page-setup codes:
            ' &L and &R pick the left and right sections, &D the date, and &P/&N the page and page
            ' count.
            Fußzeile = "&L" & Dateiname & vbCr + Fußtext & vbCr + "&D&RSeite: &P/&N"
            Kopfzeile = docname

            ExcelExport1.Excel_Export(fg, Excel_Speicherort, False)

            fg.Select(0, 0, 0, 0)

        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Druckformatierung()
        drucken()
    End Sub

    Private Sub ImpressumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim strdatei As String
            strdatei = My.Application.Info.DirectoryPath & "\Impressum.chm"
            ' Opens the help file through the shell.
            System.Diagnostics.Process.Start(strdatei)
        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    Private Sub NutzungsbestimmungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim strdatei As String
            strdatei = My.Application.Info.DirectoryPath & "\Nutzungsbedingungen.chm"
            System.Diagnostics.Process.Start(strdatei)
        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    Private Sub HilfeToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        My.Computer.Keyboard.SendKeys("{F1}", True)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
    End Sub

End Class
