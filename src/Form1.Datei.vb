' Provides the file commands for the tax form: open, save, save-as and new. The grid EG acts as
' the file format. LoadGrid reads a .GSR file into EG, and its column 2 is then copied cell by
' cell into the form's input controls. Saving first calls Eingabedaten and then writes EG with
' SaveGrid. Dateiname holds the current path; it drives the window title and decides whether
' speichern needs a dialog. Each command reports an exception only by putting fehlertext into TTs.
Imports C1.C1Pdf
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '----------------------------------
    Private Sub öffnen()
        ' Any exception below ends the load at that point, for example CByte on an empty or
        ' non-numeric combo cell. Controls already assigned keep their new values, the rest keep
        ' their old ones, and the user sees only fehlertext.
        Try
            OpenFileDialog1.Filter = "(*.GSR)|*.GSR"
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Each field sits in row r, column 2 of EG, and the assignments below map each row
                ' to one control.
                EG.LoadGrid(OpenFileDialog1.FileName, 0, FileFlags.AsDisplayed)
                Dateiname = OpenFileDialog1.FileName
                Me.Text = "Gewerbesteuerrechner" & Programmname & "     " & Dateiname
                TTs.Text = Dateiname
                TabC.SelectedIndex = 0
                ' An empty cell is skipped, so that control keeps whatever value it had before
                ' opening.
                If EG(2, 2) <> "" Then Jahresüberschuss.Value = EG(2, 2)
                ' Combo rows have no empty check. CByte("") throws, and a number above 255
                ' overflows. A cell holding "14" selects item 14, the same default that neu sets.
                Combo1.SelectedIndex = CByte(EG(3, 2))
                combo2.SelectedIndex = CByte(EG(4, 2))
                combo3.SelectedIndex = CByte(EG(5, 2))
                If EG(6, 2) <> "" Then Hebesatz.Value = EG(6, 2)
                combo4.SelectedIndex = CByte(EG(7, 2))
                If EG(8, 2) <> "" Then GewSt1.Value = EG(8, 2)
                If EG(10, 2) <> "" Then GewSt3.Value = EG(10, 2)
                If EG(11, 2) <> "" Then Köst.Value = EG(11, 2)
                If EG(12, 2) <> "" Then Soli.Value = EG(12, 2)
                If EG(13, 2) <> "" Then GewertragOrganschaft.Value = EG(13, 2)
                If EG(14, 2) <> "" Then GewVerlustvortrag.Value = EG(14, 2)

                ' Rows 9, 24 and 29 to 34 of EG are not read by this method.
                If EG(15, 2) <> "" Then H1.Value = EG(15, 2)
                If EG(16, 2) <> "" Then H2.Value = EG(16, 2)
                If EG(17, 2) <> "" Then H3.Value = EG(17, 2)
                If EG(18, 2) <> "" Then H4.Value = EG(18, 2)
                If EG(19, 2) <> "" Then H5.Value = EG(19, 2)
                If EG(20, 2) <> "" Then H6.Value = EG(20, 2)
                If EG(21, 2) <> "" Then H7.Value = EG(21, 2)
                If EG(22, 2) <> "" Then H8E.Value = EG(22, 2)
                If EG(23, 2) <> "" Then H9E.Value = EG(23, 2)
                If EG(25, 2) <> "" Then Löhne.Value = EG(25, 2)
                If EG(26, 2) <> "" Then Umsatz.Value = EG(26, 2)
                If EG(27, 2) <> "" Then sonstigeHinzu.Value = EG(27, 2)
                If EG(28, 2) <> "" Then K1.Value = EG(28, 2)
                If EG(35, 2) <> "" Then K2E.Value = EG(35, 2)
                If EG(36, 2) <> "" Then K3E.Value = EG(36, 2)
                If EG(37, 2) <> "" Then K4E.Value = EG(37, 2)
                If EG(38, 2) <> "" Then K5E.Value = EG(38, 2)
                If EG(39, 2) <> "" Then K7E.Value = EG(39, 2)
                If EG(40, 2) <> "" Then K8E.Value = EG(40, 2)
                If EG(41, 2) <> "" Then HS1.Value = EG(41, 2)
                If EG(42, 2) <> "" Then HS2.Value = EG(42, 2)
                If EG(43, 2) <> "" Then HS3.Value = EG(43, 2)
                If EG(44, 2) <> "" Then HS4.Value = EG(44, 2)
                If EG(45, 2) <> "" Then HS5.Value = EG(45, 2)
                If EG(46, 2) <> "" Then AL1.Value = EG(46, 2)
                If EG(47, 2) <> "" Then AL2.Value = EG(47, 2)
                If EG(48, 2) <> "" Then AL3.Value = EG(48, 2)
                If EG(49, 2) <> "" Then AL4.Value = EG(49, 2)
                If EG(50, 2) <> "" Then AL5.Value = EG(50, 2)
                If EG(51, 2) <> "" Then VZ1.Value = EG(51, 2)
                If EG(52, 2) <> "" Then VZ2.Value = EG(52, 2)
                If EG(53, 2) <> "" Then VZ3.Value = EG(53, 2)
                If EG(54, 2) <> "" Then VZ4.Value = EG(54, 2)
                If EG(55, 2) <> "" Then VZ5.Value = EG(55, 2)
                If EG(56, 2) <> "" Then K5.Value = EG(56, 2)
                If EG(57, 2) <> "" Then nabzBA.Value = EG(57, 2)
                If EG(58, 2) <> "" Then stfrE.Value = EG(58, 2)
                If EG(59, 2) <> "" Then GewSt4.Value = EG(59, 2)
                If EG(60, 2) <> "" Then Gewst5.Value = EG(60, 2)
                If EG(61, 2) <> "" Then K9.Value = EG(61, 2)
                If EG(62, 2) <> "" Then K10.Value = EG(62, 2)
                If EG(63, 2) <> "" Then K11.Value = EG(63, 2)
                If EG(64, 2) <> "" Then GewSt0.Value = EG(64, 2)
                ' The grid fg is hidden after a successful load, matching the state neu leaves.
                fg.Visible = False

            End If

        Catch
            TTs.Text = fehlertext
        End Try

    End Sub

    '-----------------------------------------
    Private Sub speichernunter()
        Try
            ' Eingabedaten runs before the dialog opens, so it also runs when the user cancels.
            Eingabedaten()
            SaveFileDialog1.Filter = "(*.GSR)|*.GSR"
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                EG.SaveGrid(SaveFileDialog1.FileName, 0, FileFlags.AsDisplayed)
                Dateiname = SaveFileDialog1.FileName

                Me.Text = "Gewerbesteuerrechner" & Programmname & "     " & Dateiname
                TTs.Text = Dateiname
                ' abbruch tells callers whether the save went through. It is False after a save
                ' and True on cancel, and an exception leaves it unchanged.
                abbruch = False
            Else
                abbruch = True
            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    '----------------------------------
    Private Sub speichern()
        Try
            ' A known path is overwritten without a dialog. On this path the window title and TTs
            ' keep their current text.
            If Dateiname <> "" Then
                Eingabedaten()
                SaveFileDialog1.FileName = Dateiname
                EG.SaveGrid(SaveFileDialog1.FileName, 0, FileFlags.AsDisplayed)
            Else
                ' Clearing FileName makes the save-as dialog open with no preset name.
                SaveFileDialog1.FileName = ""
                speichernunter()
            End If

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    '---------------------------------------------
    Private Sub neu()
        ' Focus and the title reset happen outside the Try, so they take effect even if a reset
        ' below throws.
        GroupBox1.Focus()
        Me.Text = "Gewerbesteuerrechner" & Programmname
        Try
            ' With Dateiname cleared, the next speichern goes through the save-as dialog.
            Dateiname = ""
            Jahresüberschuss.Value = 0
            ' Only the controls are reset here; EG keeps its contents until the next load or
            ' Eingabedaten.
            Combo1.SelectedIndex = 14
            combo2.SelectedIndex = 1
            combo3.SelectedIndex = 0
            combo4.SelectedIndex = 0
            Hebesatz.Value = 0
            GewSt0.Value = 0
            GewSt1.Value = 0
            GewSt3.Value = 0
            GewSt4.Value = 0
            Gewst5.Value = 0
            Köst.Value = 0
            Soli.Value = 0
            GewertragOrganschaft.Value = 0
            GewVerlustvortrag.Value = 0
            H1.Value = 0
            H2.Value = 0
            H3.Value = 0
            H4.Value = 0
            H5.Value = 0
            H6.Value = 0
            H7.Value = 0
            ' This method zeroes more controls than öffnen assigns, such as H1E to H7E, SummeH1,
            ' HinzuI and the Proz fields.
            H1E.Value = 0
            H2E.Value = 0
            H3E.Value = 0
            H4E.Value = 0
            H5E.Value = 0
            H6E.Value = 0
            H7E.Value = 0
            H8E.Value = 0
            H9E.Value = 0
            SummeH1.Value = 0
            Zinsfreibetrag.Value = 0
            HinzuI.Value = 0
            Zwi1.Value = 0
            sonstigeHinzu.Value = 0
            K1.Value = 0
            K2E.Value = 0
            K3E.Value = 0
            K4E.Value = 0
            K5E.Value = 0
            K7E.Value = 0
            K8E.Value = 0
            HS1.Value = 0
            HS2.Value = 0
            HS3.Value = 0
            HS4.Value = 0
            HS5.Value = 0
            AL1.Value = 0
            AL2.Value = 0
            AL3.Value = 0
            AL4.Value = 0
            AL5.Value = 0
            VZ1.Value = 0
            VZ2.Value = 0
            VZ3.Value = 0
            VZ4.Value = 0
            VZ5.Value = 0
            nabzBA.Value = 0
            stfrE.Value = 0
            HinzuII.Value = 0
            Proz1.Value = 0
            Proz2.Value = 0
            Proz3.Value = 0
            Proz4.Value = 0
            Proz5.Value = 0
            Proz6.Value = 0
            AL6.Value = 0
            VZ6.Value = 0
            Hebsatzzerlegung.Value = 0
            K5.Value = 0

            K9.Value = 0
            K10.Value = 0
            K11.Value = 0
            Löhne.Value = 0
            Umsatz.Value = 0
            abzSpenden.Value = 0
            Kürzung.Value = 0


            TTs.Text = ""
            fg.Visible = False

        Catch
            TTs.Text = fehlertext
        End Try
        ' This repeats the line inside the Try so the grid is hidden even when a reset above
        ' threw.
        fg.Visible = False
    End Sub

End Class
