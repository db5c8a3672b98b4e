' Builds a trade tax (Gewerbesteuer) worksheet from the form's inputs, writes it row by row into
' the fg grid, and prints that grid. rechnen first adds the tax and other corrections back to the
' annual surplus. It then runs four passes in which the donation deduction and the
' Gewsteuer1.Gewsteuer call feed each other. Last it writes the base, tax, balance due and
' per-municipality shares. Form fields such as Gewerbesteuer, Gewmeßbetrag,
' nutzbarergewverlustvortrag and zvevorGewst are reset or passed into that call here and read back
' afterwards. The combo2 handler keeps combo3 consistent with the choice that rechnen relies on,
' and printing runs Druckformatierung before drucken.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.C1Pdf
Imports C1.Win.C1Input
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the whole worksheet from the current control values each time it runs, and
    ''' rebuilds the grid from scratch. Zeile moves down one row per written line.
    ''' </summary>
    Private Sub rechnen()
        Dim zvenachGewst As Double
        Dim FreibetragGewerbesteuer As Single
        Try
            Dim Spendensumme, Spenden, Stiftungszuwendungen As Double


            Dim abzugsfähigeSpenden As Double = 0
            Dim rowStart As Integer
            Dim gemeinnützigeSpenden As Double

            Dim Zeile As Integer
            Dim umsatzLohnHöchstbetrag As Double
            Dim spendenübertragbar As Double
            Dim gewöhnlicheSpendenbegrenzung As Double
            Dim abzugsfähigerSpendenrest As Double
            Dim freiGewerbeertrag As Double
            Dim ZwischenwertGewerbesteuer As Double
            Dim abgerundeterGewerbeertrag As Double
            Dim s As Integer
            Dim GewerbesteuerGemeinde As Double


            ' K9, K10 and K11 become the ordinary donations, the charitable donations and the
            ' foundation grants. Stiftungszuwendungen may be capped further down.
            Spenden = K9.Value
            gemeinnützigeSpenden = K10.Value
            Stiftungszuwendungen = K11.Value
            freiGewerbeertrag = 0
            spendenübertragbar = 0
            zvenachGewst = 0
            umsatzLohnHöchstbetrag = 0
            Spendensumme = 0
            GewerbesteuerGemeinde = 0
            ' Zeile is the cursor for the next grid row.
            Zeile = 2
            Combo1.Select()

            ' Clears the grid and gives it 35 rows of headroom, which is trimmed at the end. Rows
            ' 0 and 1 and column 0 are hidden, so visible output begins at row 2, with labels in
            ' column 1 and amounts in column 2.
            fg.Clear()
            With fg
                fg.Rows.Count = 35
                fg.Cols.Count = 3
                fg.Rows(0).Height = 0
                fg.Rows(1).Height = 0
                fg.Cols(0).Width = 0
                fg.Cols(1).Width = 250


                fg.Item(Zeile, 1) = "vorläufiger Jahresüberschuss"
                fg.Item(Zeile, 2) = Jahresüberschuss.Value
                Zeile = Zeile + 1
                ' The expense added back depends on the year and on combo3. Index 1 takes GewSt1
                ' (plus Gewst5 from 2008), and index 0 also adds GewSt3. Any other index, such as
                ' no selection, leaves 0. Val returns 0 for non-numeric year text, which counts as
                ' before 2008.
                Gewerbesteueraufwand = 0
                'Gewerbesteuer
                If Val(Combo1.Text) < 2008 And combo3.SelectedIndex = 1 Then
                    Gewerbesteueraufwand = GewSt1.Value
                ElseIf Val(Combo1.Text) >= 2008 And combo3.SelectedIndex = 1 Then
                    Gewerbesteueraufwand = GewSt1.Value + Gewst5.Value
                ElseIf Val(Combo1.Text) < 2008 And combo3.SelectedIndex = 0 Then
                    Gewerbesteueraufwand = GewSt1.Value + GewSt3.Value
                ElseIf Val(Combo1.Text) >= 2008 And combo3.SelectedIndex = 0 Then
                    Gewerbesteueraufwand = GewSt1.Value + GewSt3.Value + Gewst5.Value
                End If

                fg.Item(Zeile, 1) = "+ Gewerbesteueraufwand"
                fg.Item(Zeile, 2) = Gewerbesteueraufwand
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "+ Körperschaftsteueraufwand"
                fg.Item(Zeile, 2) = Köst.Value
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "+ Solidaritätszuschlag"
                fg.Item(Zeile, 2) = Soli.Value
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "+ nicht abzugsfähige Betriebsausgaben"
                fg.Item(Zeile, 2) = nabzBA.Value
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "./. steuerfreie Einnahmen"
                fg.Item(Zeile, 2) = stfrE.Value
                übrigeKorrekturen = Köst.Value + Soli.Value + nabzBA.Value - stfrE.Value

                ' Profit before trade tax. A surplus of 100000 with tax 15000, Köst 20000, Soli
                ' 1100, nabzBA 3000 and stfrE 900 gives 138200.
                zvevorGewst = Jahresüberschuss.Value + Gewerbesteueraufwand + übrigeKorrekturen
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "Gewinn  vor Gewerbesteuer"
                fg.Item(Zeile, 2) = zvevorGewst
                ' Steps two rows so that one blank row separates the profit from the trade income
                ' block.
                Zeile = Zeile + 2
                fg.Item(Zeile, 1) = "+ Gewerbeertrag aus Organschaft"
                fg.Item(Zeile, 2) = GewertragOrganschaft.Value
                Zeile = Zeile + 1
                ' Keeps the loss-carryforward row, whose value is overwritten after the loop with
                ' nutzbarergewverlustvortrag.
                rowStart = Zeile
                fg.Item(Zeile, 1) = "./. Nutzbarer Gewerbesteuerlicher Verlustvortrag"
                fg.Item(Zeile, 2) = GewVerlustvortrag.Value
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "+ Hinzurechnungen"
                fg.Item(Zeile, 2) = HinzuI.Value + HinzuII.Value
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "./. Kürzungen (ohne Spenden)"
                fg.Item(Zeile, 2) = Kürzung.Value

                ' From 2007 on, the foundation grants are capped at 20450. For earlier years K11
                ' passes through unchanged and is added after all limits in the pre-2007 branch.
                If Val(Combo1.Text) >= 2007 Then
                    If (K11.Value) > (20450) Then
                        Stiftungszuwendungen = 20450
                    Else
                        Stiftungszuwendungen = K11.Value
                    End If
                End If
                Gewerbesteuer = 0


                ' The deduction lowers the trade income, that income drives the Gewsteuer call,
                ' and the result sets the base for the deduction. Four fixed passes approximate
                ' the combined result, with no convergence check. The first pass starts with a
                ' deduction of 0, and each later pass uses the previous pass's deduction. The tax
                ' shown later comes from the fourth call, which used the third pass's deduction.
                For s = 1 To 4

                    ' A year that Val reads as 0 also lands in this branch.
                    If Val(Combo1.Text) < 2007 Then
                        'if viz is 2006 and before
                        gewöhnlicheSpendenbegrenzung = 0
                        abzugsfähigerSpendenrest = 0
                        spendenübertragbar = 0

                        ' Trade income after loss offset, additions, cuts and the deduction from
                        ' the previous pass.
                        freiGewerbeertrag = zvevorGewst + GewertragOrganschaft.Value - GewVerlustvortrag.Value + HinzuI.Value + HinzuII.Value - Kürzung.Value - abzugsfähigeSpenden

                        ' Adds the carryforward back, so the call receives the amount before loss
                        ' offset. The carryforward itself goes in as a separate argument.
                        GewinnvorGewerbesteuer = freiGewerbeertrag + GewVerlustvortrag.Value
                        Gewsteuer1.Gewsteuer(Val(Combo1.Text), 1, GewinnvorGewerbesteuer, Hebesatz.Text, combo2.SelectedIndex + 1, Gewerbesteuer, GewVerlustvortrag.Value, Gewmeßbetrag, 0, combo4.SelectedIndex, combo3.SelectedIndex, nutzbarergewverlustvortrag)
                        ' Base for the donation limits in this branch: profit after the tax from
                        ' the call, plus H9E.
                        zvenachGewst = zvevorGewst - Gewerbesteuer + H9E.Value
                        gewöhnlicheSpendenbegrenzung = (0.05) * zvenachGewst

                        'zu hohen sonderausgabenabzug berichtigen

                        If gewöhnlicheSpendenbegrenzung > (gemeinnützigeSpenden + Spenden) Then
                            gewöhnlicheSpendenbegrenzung = gemeinnützigeSpenden + Spenden
                        End If

                        'Abzugsfähiger festbetrag

                        spendenübertragbar = gemeinnützigeSpenden + Spenden - gewöhnlicheSpendenbegrenzung

                        If spendenübertragbar > Spenden Then
                            spendenübertragbar = Spenden
                        End If

                        'abzugsfähiger Spendenrest
                        abzugsfähigerSpendenrest = gewöhnlicheSpendenbegrenzung
                        If abzugsfähigerSpendenrest > spendenübertragbar Then
                            abzugsfähigerSpendenrest = spendenübertragbar
                        End If

                        ' The pre-2007 result is min(5% base, gemeinnützigeSpenden + Spenden) plus
                        ' min of that and the transferable part. For example, a base of 100000
                        ' gives 5000; with gemeinnützigeSpenden 2000 and Spenden 6000, the
                        ' transferable part is 3000, so the sum is 8000.
                        abzugsfähigeSpenden = gewöhnlicheSpendenbegrenzung + abzugsfähigerSpendenrest
                        Spendensumme = (Spenden + gemeinnützigeSpenden)

                        ' Alternative limit of 0.2% of wages plus turnover, capped at Spenden +
                        ' gemeinnützigeSpenden. The larger of the two limits wins.
                        umsatzLohnHöchstbetrag = ((0.002) * (Löhne.Value + Umsatz.Value))
                        If umsatzLohnHöchstbetrag > Spendensumme Then
                            umsatzLohnHöchstbetrag = Spendensumme
                        End If 'Besonderheit dieser Variablen


                        If umsatzLohnHöchstbetrag > abzugsfähigeSpenden Then
                            abzugsfähigeSpenden = umsatzLohnHöchstbetrag
                        End If


                        ' Foundation grants are added after all limits, without a cap for these
                        ' years. Int then floors the sum, so 8123.75 + 500 gives 8623.
                        abzugsfähigeSpenden = Int(abzugsfähigeSpenden + Stiftungszuwendungen)

                    ElseIf Val(Combo1.Text) = 2007 Then
                        ' Same income and tax step as the pre-2007 branch. The three limit helpers
                        ' are cleared but not used here.
                        gewöhnlicheSpendenbegrenzung = 0
                        abzugsfähigerSpendenrest = 0
                        spendenübertragbar = 0
                        freiGewerbeertrag = zvevorGewst + GewertragOrganschaft.Value - GewVerlustvortrag.Value + HinzuI.Value + HinzuII.Value - Kürzung.Value - abzugsfähigeSpenden
                        GewinnvorGewerbesteuer = freiGewerbeertrag + GewVerlustvortrag.Value
                        Gewsteuer1.Gewsteuer(Val(Combo1.Text), 1, GewinnvorGewerbesteuer, Hebesatz.Text, combo2.SelectedIndex + 1, Gewerbesteuer, GewVerlustvortrag.Value, Gewmeßbetrag, 0, combo4.SelectedIndex, combo3.SelectedIndex, nutzbarergewverlustvortrag)
                        zvenachGewst = zvevorGewst - Gewerbesteuer + H9E.Value
                        ' 20% of the base, capped at gemeinnützigeSpenden + Spenden + K11 and then
                        ' truncated with Int. A base of 50000 gives 10000.
                        abzugsfähigeSpenden = (0.2) * zvenachGewst

                        If abzugsfähigeSpenden > gemeinnützigeSpenden + Spenden + Stiftungszuwendungen Then
                            abzugsfähigeSpenden = Int(gemeinnützigeSpenden + Spenden + Stiftungszuwendungen)
                        End If
                        ' Alternative limit of 0.4 percent of wages plus turnover. If it is
                        ' larger, it replaces the 20 percent value.
                        umsatzLohnHöchstbetrag = (0.004) * (Löhne.Value + Umsatz.Value)
                        If umsatzLohnHöchstbetrag > abzugsfähigeSpenden Then
                            abzugsfähigeSpenden = umsatzLohnHöchstbetrag
                        End If
                        ' Repeats the cap because the turnover-and-wages amount above replaces the
                        ' value without a limit. With gemeinnützigeSpenden + Spenden + K11 at 8000
                        ' and 0.4% of 3,000,000 at 12000, the result falls back to 8000.
                        If abzugsfähigeSpenden > gemeinnützigeSpenden + Spenden + Stiftungszuwendungen Then
                            abzugsfähigeSpenden = Int(gemeinnützigeSpenden + Spenden + Stiftungszuwendungen)
                        End If
                    ElseIf Val(Combo1.Text) > 2007 Then

                        gewöhnlicheSpendenbegrenzung = 0
                        abzugsfähigerSpendenrest = 0
                        spendenübertragbar = 0
                        freiGewerbeertrag = zvevorGewst + GewertragOrganschaft.Value - GewVerlustvortrag.Value + HinzuI.Value + HinzuII.Value - Kürzung.Value - abzugsfähigeSpenden
                        GewinnvorGewerbesteuer = freiGewerbeertrag + GewVerlustvortrag.Value
                        Gewsteuer1.Gewsteuer(Val(Combo1.Text), 1, GewinnvorGewerbesteuer, Hebesatz.Text, combo2.SelectedIndex + 1, Gewerbesteuer, GewVerlustvortrag.Value, Gewmeßbetrag, 0, combo4.SelectedIndex, combo3.SelectedIndex, nutzbarergewverlustvortrag)
                        ' Unlike the earlier branches, the base does not subtract Gewerbesteuer.
                        ' It is therefore the same in every pass, and so is the deduction computed
                        ' from it.
                        zvenachGewst = zvevorGewst + H9E.Value
                        ' The value keeps its fractions unless a cap applies, because Int is used
                        ' only when capping. A negative base gives a negative deduction unless the
                        ' turnover-and-wages amount is larger.
                        abzugsfähigeSpenden = (0.2) * zvenachGewst


                        If abzugsfähigeSpenden > gemeinnützigeSpenden + Spenden + Stiftungszuwendungen Then
                            abzugsfähigeSpenden = Int(gemeinnützigeSpenden + Spenden + Stiftungszuwendungen)
                        End If
                        umsatzLohnHöchstbetrag = (0.004) * (Löhne.Value + Umsatz.Value)

                        If umsatzLohnHöchstbetrag > abzugsfähigeSpenden Then
                            abzugsfähigeSpenden = umsatzLohnHöchstbetrag
                        End If
                        If abzugsfähigeSpenden > gemeinnützigeSpenden + Spenden + Stiftungszuwendungen Then
                            abzugsfähigeSpenden = Int(gemeinnützigeSpenden + Spenden + Stiftungszuwendungen)
                        End If
                    End If

                Next
                ' Publishes the final deduction from the last pass in the abzSpenden control,
                ' which is also shown in the grid.
                abzSpenden.Value = abzugsfähigeSpenden
                ' Replaces the raw input shown earlier with the carryforward value as it stands
                ' after the loop.
                fg.Item(rowStart, 2) = nutzbarergewverlustvortrag


                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "./. Kürzungen (Spenden)"
                fg.Item(Zeile, 2) = abzSpenden.Value
                Zeile = Zeile + 1

                fg.Item(Zeile, 1) = "vorläufiger Gewerbeertrag"
                Dim vorläufigerGewerbeertrag As Double

                ' Uses nutzbarergewverlustvortrag, where the loop used GewVerlustvortrag.Value,
                ' together with the last pass's deduction.
                vorläufigerGewerbeertrag = zvevorGewst + GewertragOrganschaft.Value - nutzbarergewverlustvortrag + HinzuI.Value + HinzuII.Value - Kürzung.Value - abzugsfähigeSpenden
                fg.Item(Zeile, 2) = vorläufigerGewerbeertrag

                ' Index 1 gives an allowance of 24500. Index 0, and any other index, keeps 0.
                If combo2.SelectedIndex = 0 Then
                    FreibetragGewerbesteuer = 0
                ElseIf combo2.SelectedIndex = 1 Then
                    FreibetragGewerbesteuer = 24500
                End If

                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "Freibetrag"
                fg.Item(Zeile, 2) = FreibetragGewerbesteuer

                Zeile = Zeile + 1
                ' Allowance deduction is floored at zero, so income below the allowance shows 0
                ' rather than a negative amount.
                ZwischenwertGewerbesteuer = vorläufigerGewerbeertrag - FreibetragGewerbesteuer
                If ZwischenwertGewerbesteuer < 0 Then
                    ZwischenwertGewerbesteuer = 0
                End If
                fg.Item(Zeile, 1) = "Zwischenwert"
                fg.Item(Zeile, 2) = ZwischenwertGewerbesteuer

                Zeile = Zeile + 1
                ' Rounds down to full hundreds, so 37650.80 becomes 37600. This row and the two
                ' above are display only. The Messbetrag row shows Gewmeßbetrag as it stood after
                ' the loop.
                abgerundeterGewerbeertrag = 100 * Int(ZwischenwertGewerbesteuer / 100)
                fg.Item(Zeile, 1) = "Abrundung auf 100 €"
                fg.Item(Zeile, 2) = abgerundeterGewerbeertrag

                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "Messbetrag"
                fg.Item(Zeile, 2) = Gewmeßbetrag
                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "Hebesatz"
                fg.Item(Zeile, 2) = Hebesatz.Value

                Zeile = Zeile + 1
                ' combo4 index 0 labels the plain tax, and any other index labels the 5/6 method.
                ' The amount is Gewerbesteuer either way.
                If combo4.SelectedIndex = 0 Then
                    fg.Item(Zeile, 1) = "Gewerbesteuer"
                Else
                    fg.Item(Zeile, 1) = "Gewerbesteuer 5/6 - Methode"
                End If

                fg.Item(Zeile, 2) = Gewerbesteuer

                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "./. Vorauszahlungen"
                fg.Item(Zeile, 2) = GewSt0.Value

                Zeile = Zeile + 1
                fg.Item(Zeile, 1) = "Abschlusszahlung"
                ' Balance due after prepayments. It is negative when prepayments exceed the tax.
                fg.Item(Zeile, 2) = Gewerbesteuer - GewSt0.Value

                ' Each municipality with a positive multiplier gets a row: multiplier/100 ×
                ' Messbetrag × share/100. Multiplier 400, Messbetrag 1000 and share 50 give 2000.
                ' Zero multipliers add no row, and GewerbesteuerGemeinde is reused for each one.
                If HS1.Value > 0 Then
                    GewerbesteuerGemeinde = HS1.Value / 100 * Gewmeßbetrag * Proz1.Value / 100
                    Zeile = Zeile + 1
                    fg.Item(Zeile, 1) = "Gewerbesteuer Gemeinde 1:"
                    fg.Item(Zeile, 2) = GewerbesteuerGemeinde
                End If
                If HS2.Value > 0 Then
                    GewerbesteuerGemeinde = HS2.Value / 100 * Gewmeßbetrag * Proz2.Value / 100
                    Zeile = Zeile + 1
                    fg.Item(Zeile, 1) = "Gewerbesteuer Gemeinde 2:"
                    fg.Item(Zeile, 2) = GewerbesteuerGemeinde
                End If
                If HS3.Value > 0 Then
                    GewerbesteuerGemeinde = HS3.Value / 100 * Gewmeßbetrag * Proz3.Value / 100
                    Zeile = Zeile + 1
                    fg.Item(Zeile, 1) = "Gewerbesteuer Gemeinde 3:"
                    fg.Item(Zeile, 2) = GewerbesteuerGemeinde
                End If
                If HS4.Value > 0 Then
                    GewerbesteuerGemeinde = HS4.Value / 100 * Gewmeßbetrag * Proz4.Value / 100
                    Zeile = Zeile + 1
                    fg.Item(Zeile, 1) = "Gewerbesteuer Gemeinde 4:"
                    fg.Item(Zeile, 2) = GewerbesteuerGemeinde
                End If
                If HS5.Value > 0 Then
                    GewerbesteuerGemeinde = HS5.Value / 100 * Gewmeßbetrag * Proz5.Value / 100
                    Zeile = Zeile + 1
                    fg.Item(Zeile, 1) = "Gewerbesteuer Gemeinde 5:"
                    fg.Item(Zeile, 2) = GewerbesteuerGemeinde
                End If
                ' Shows every amount with a thousands separator and two decimals.
                fg.Cols(2).Format = "###,##0.00"


                ' Cuts the grid to one blank row after the last line written. With all five
                ' municipalities the last line is row 28, so 30 rows remain.
                fg.Rows.Count = Zeile + 2
            End With


            ' Switches to the first tab and puts the selection on the hidden cell 0,0, so no
            ' visible cell is highlighted.
            TabC.SelectedIndex = 0
            fg.Select(0, 0, 0, 0)
            fg.Visible = True

        Catch
            ' Any exception ends the calculation with fehlertext in TTs. Rows already written
            ' stay, and the grid is not made visible on this path.
            TTs.Text = fehlertext
        End Try

    End Sub

    ''' <summary>
    ''' With index 0 (no allowance in rechnen), combo3 is forced to 0 and locked. The expense
    ''' add-back then always includes GewSt3.
    ''' </summary>
    Private Sub combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo2.SelectedIndexChanged
        If combo2.SelectedIndex = 0 And combo3.SelectedIndex = 1 Then
            combo3.SelectedIndex = 0
        End If
        If combo2.SelectedIndex = 0 Then
            combo3.Enabled = False
        Else
            combo3.Enabled = True
        End If
    End Sub

    Private Sub ToolStripButtonDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDrucken.Click
        ' Druckformatierung runs first, so the grid is printed after that step has run.
        Druckformatierung()
        drucken()
    End Sub
    '----------------------------------------------------------------------------------
    Private Sub drucken()
        Try
            ' Uses the grid's own print document and preview dialog rather than separate ones.
            Dim printdoc As System.Drawing.Printing.PrintDocument
            Dim Previewform As Form
            printdoc = Me.fg.PrintParameters.PrintDocument
            Previewform = fg.PrintParameters.PrintPreviewDialog
            Previewform.Text = "Gewerbesteuerrechner"
            Previewform.StartPosition = FormStartPosition.Manual
            Previewform.WindowState = FormWindowState.Maximized
            ' Moves the selection to the hidden cell, so no visible cell is highlighted when
            ' printing.
            fg.Select(0, 0, 0, 0)

            'Setzen der Schrift für Kopfzeile
            fg.PrintParameters.HeaderFont = New Font("Tahoma", 12, FontStyle.Bold)


            ' Margins are in hundredths of an inch: 0.5 inch on the left and 1.8 inch at the
            ' bottom, in portrait.
            Dim psettings As System.Drawing.Printing.PageSettings = printdoc.DefaultPageSettings
            psettings.Margins.Left = 50
            psettings.Margins.Bottom = 180
            psettings.Landscape = False

            ' docname serves as both the document name and the page header. Fußzeile comes from
            ' the form's state.
            Kopfzeile = docname

            fg.PrintGrid(Kopfzeile, PrintGridFlags.ShowPreviewDialog, Kopfzeile, Fußzeile)
        Catch ex As Exception
            ' Any printing error is shown in a message box and otherwise ignored.
            MsgBox("Fehler: " & ex.Message)
        End Try


    End Sub

End Class
