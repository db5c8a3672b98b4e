' Partial Form1 code that gathers the tax inputs from the form's controls, checks them and runs
' the calculation steps. Menu items, toolbar buttons and form load all pass control to shared
' routines: neu, öffnen, speichern and speichernunter. Berechnen_Click runs Datcheck, which calls
' leeren, then hinzurechnungA, Kürzen, zerlegung and finally rechnen. The steps share form-level
' state: the mistake flag, the abbruch flag set by speichern, the Vollversion switch, and the TTs
' status text that shows fehlertext after any exception. The selected year in Combo1 and the
' choice in combo3 decide which inputs are editable and which percentages the labels show.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Classic
Imports C1.C1Excel
Imports C1.C1Pdf
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each input's current Value into column 2 of EG, one fixed row per control; rows 9, 24
    ''' and 29 to 34 are not written here. The three combos store their SelectedIndex, not their
    ''' text. If a read throws, copying stops at that row, so earlier rows hold new values and later
    ''' rows keep old ones.
    ''' </summary>
    Private Sub Eingabedaten()
        Try
            EG(2, 2) = Jahresüberschuss.Value  'Eingabedatenübertragen
            EG(3, 2) = Combo1.SelectedIndex
            EG(4, 2) = combo2.SelectedIndex
            EG(5, 2) = combo3.SelectedIndex
            EG(6, 2) = Hebesatz.Value
            EG(7, 2) = combo4.SelectedIndex
            EG(8, 2) = GewSt1.Value
            EG(10, 2) = GewSt3.Value
            EG(11, 2) = Köst.Value
            EG(12, 2) = Soli.Value
            EG(13, 2) = GewertragOrganschaft.Value
            EG(14, 2) = GewVerlustvortrag.Value
            EG(15, 2) = H1.Value
            EG(16, 2) = H2.Value
            EG(17, 2) = H3.Value
            EG(18, 2) = H4.Value
            EG(19, 2) = H5.Value
            EG(20, 2) = H6.Value
            EG(21, 2) = H7.Value
            EG(22, 2) = H8E.Value
            EG(23, 2) = H9E.Value ' Wegfall in 2010
            EG(25, 2) = Löhne.Value
            EG(26, 2) = Umsatz.Value
            EG(27, 2) = sonstigeHinzu.Value
            EG(28, 2) = K1.Value
            EG(35, 2) = K2E.Value
            EG(36, 2) = K3E.Value
            EG(37, 2) = K4E.Value
            EG(38, 2) = K5E.Value
            EG(39, 2) = K7E.Value
            EG(40, 2) = K8E.Value
            EG(41, 2) = HS1.Value
            EG(42, 2) = HS2.Value
            EG(43, 2) = HS3.Value
            EG(44, 2) = HS4.Value
            EG(45, 2) = HS5.Value
            EG(46, 2) = AL1.Value
            EG(47, 2) = AL2.Value
            EG(48, 2) = AL3.Value
            EG(49, 2) = AL4.Value
            EG(50, 2) = AL5.Value
            EG(51, 2) = VZ1.Value
            EG(52, 2) = VZ2.Value
            EG(53, 2) = VZ3.Value
            EG(54, 2) = VZ4.Value
            EG(55, 2) = VZ5.Value
            EG(56, 2) = K5.Value
            EG(57, 2) = nabzBA.Value
            EG(58, 2) = stfrE.Value
            EG(59, 2) = GewSt4.Value
            EG(60, 2) = Gewst5.Value
            EG(61, 2) = K9.Value
            EG(62, 2) = K10.Value
            EG(63, 2) = K11.Value
            EG(64, 2) = GewSt0.Value

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub
    Private Sub ToolStripButtonNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNeu.Click 'Kopiert zur Button
        neu()
    End Sub
    ''' <summary>
    ''' Runs the same routine as the New commands, so the form starts in the state a user gets from
    ''' choosing New.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        neu()
    End Sub
    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click
        neu()
    End Sub
    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click
        öffnen()
    End Sub
    ''' <summary>
    ''' This "Save as" menu item calls speichern, the same routine as the toolbar save button; only
    ''' SpeichernUnterToolStripMenuItem1 calls speichernunter.
    ''' </summary>
    Private Sub SpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click
        speichern()
    End Sub
    Private Sub ToolStripButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSpeichern.Click
        speichern()
    End Sub
    Private Sub SpeichernUnterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem1.Click
        speichernunter()
    End Sub
    ''' <summary>
    ''' The tab pages show derived figures; they are brought up to date when a tab is clicked.
    ''' </summary>
    Private Sub TabC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabC.Click
        hinzurechnungA()
        Kürzen()
        zerlegung()
    End Sub
    Private Sub Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Berechnen.Click
        Try
            ' Moving focus to the group box takes it away from the field being edited, so that
            ' field's LostFocus handler below runs before validation.
            GroupBox1.Select()
            ' Without the full version, two inputs are overwritten with fixed values before
            ' validation, so the run always uses a rate of 200 and a surplus of 100000. Chr(13)
            ' puts each item of the message box on its own line.
            If Vollversion = False Then
                Hebesatz.Value = 200
                Jahresüberschuss.Value = 100000
                prompt = "In der Testversion werden einige Eingabefelder überschrieben:" & Chr(13) & "Hebesatz = 200%" & Chr(13) & "Jahresüberschuss = 100.000 €"
                reply = MsgBox(prompt, MsgBoxStyle.OkOnly, "OK")
            End If
            ' Datcheck leaves mistake True when a rule fails, and the exit below then skips every
            ' calculation step for this click.
            Datcheck()
            If mistake = True Then
                Exit Sub
            End If
            ' The three partial steps run in the same order as on a tab click, and rechnen runs
            ' last, after all of them.
            hinzurechnungA()
            Kürzen()
            zerlegung()
            rechnen()

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub
    ''' <summary>
    ''' Sets Value to 0 on every numeric input whose text is empty, so later reads of Value see a
    ''' number. Fields that have any text are left as they are, and the combos are not touched.
    ''' </summary>
    Private Sub leeren()
        If Jahresüberschuss.Text = "" Then
            Jahresüberschuss.Value = 0
        End If
        If Hebesatz.Text = "" Then
            Hebesatz.Value = 0
        End If
        If GewSt0.Text = "" Then
            GewSt0.Value = 0
        End If
        If GewSt1.Text = "" Then
            GewSt1.Value = 0
        End If
        If GewSt3.Text = "" Then
            GewSt3.Value = 0
        End If
        If GewSt4.Text = "" Then
            GewSt4.Value = 0
        End If
        If Gewst5.Text = "" Then
            Gewst5.Value = 0
        End If

        If Köst.Text = "" Then
            Köst.Value = 0
        End If
        If Soli.Text = "" Then
            Soli.Value = 0
        End If
        If GewertragOrganschaft.Text = "" Then
            GewertragOrganschaft.Value = 0
        End If
        If GewVerlustvortrag.Text = "" Then
            GewVerlustvortrag.Value = 0
        End If
        If H1.Text = "" Then
            H1.Value = 0
        End If
        If H2.Text = "" Then
            H2.Value = 0
        End If
        If H3.Text = "" Then
            H3.Value = 0
        End If
        If H4.Text = "" Then
            H4.Value = 0
        End If
        If H5.Text = "" Then
            H5.Value = 0
        End If
        If H6.Text = "" Then
            H6.Value = 0
        End If
        If H7.Text = "" Then
            H7.Value = 0
        End If
        If H8E.Text = "" Then
            H8E.Value = 0
        End If
        If H9E.Text = "" Then
            H9E.Value = 0
        End If
        If Löhne.Text = "" Then
            Löhne.Value = 0
        End If
        If Umsatz.Text = "" Then
            Umsatz.Value = 0
        End If
        If sonstigeHinzu.Text = "" Then
            sonstigeHinzu.Value = 0
        End If
        If K1.Text = "" Then
            K1.Value = 0
        End If
        If K2E.Text = "" Then
            K2E.Value = 0
        End If
        If K3E.Text = "" Then
            K3E.Value = 0
        End If
        If K4E.Text = "" Then
            K4E.Value = 0
        End If
        If K5.Text = "" Then
            K5.Value = 0
        End If
        If K5E.Text = "" Then
            K5E.Value = 0
        End If
        If K7E.Text = "" Then
            K7E.Value = 0
        End If
        If K8E.Text = "" Then
            K8E.Value = 0
        End If
        If HS1.Text = "" Then
            HS1.Value = 0
        End If
        If HS2.Text = "" Then
            HS2.Value = 0
        End If
        If HS3.Text = "" Then
            HS3.Value = 0
        End If
        If HS4.Text = "" Then
            HS4.Value = 0
        End If
        If HS5.Text = "" Then
            HS5.Value = 0
        End If
        If AL1.Text = "" Then
            AL1.Value = 0
        End If
        If AL2.Text = "" Then
            AL2.Value = 0
        End If
        If AL3.Text = "" Then
            AL3.Value = 0
        End If
        If AL4.Text = "" Then
            AL4.Value = 0
        End If
        If AL5.Text = "" Then
            AL5.Value = 0
        End If
        If VZ1.Text = "" Then
            VZ1.Value = 0
        End If
        If VZ2.Text = "" Then
            VZ2.Value = 0
        End If
        If VZ3.Text = "" Then
            VZ3.Value = 0
        End If
        If VZ4.Text = "" Then
            VZ4.Value = 0
        End If
        If VZ5.Text = "" Then
            VZ5.Value = 0
        End If
        If nabzBA.Text = "" Then
            nabzBA.Value = 0
        End If
        If stfrE.Text = "" Then
            stfrE.Value = 0
        End If
        If K9.Text = "" Then
            K9.Value = 0
        End If
        If K10.Text = "" Then
            K10.Value = 0
        End If
        If K11.Text = "" Then
            K11.Value = 0
        End If


    End Sub
    ''' <summary>
    ''' Checks the rules in order and stops at the first failure. A failing field gets a salmon
    ''' background, its message goes into TTs, the first tab is selected and the field gets focus. A
    ''' field that passes has its colour reset to the default with Nothing.
    ''' </summary>
    Private Sub Datcheck() 'Falsche Eingaben abfangen

        Try
            leeren()
            ' The flag is reset only after leeren returns. If an exception happens before this
            ' line, mistake keeps its value from the last run, and Berechnen_Click decides on that
            ' value.
            mistake = False
            If Hebesatz.Text = "" Then
                Hebesatz.Value = 0
            End If
            ' Text is converted to a number for this comparison, so the check fires only when the
            ' rate equals zero.
            If Hebesatz.Text = 0 Then
                Hebesatz.BackColor = Color.LightSalmon
                mistake = True
                TTs.Text = "Hebesatz muß > 0 sein"
                TabC.SelectedIndex = 0
                Hebesatz.Focus()
                Exit Sub

            Else
                Hebesatz.BackColor = Nothing
            End If
            If Gewst5.Text = "" Then
                Gewst5.Value = 0
            End If
            ' Val reads the leading number of the year text, so "2007" gives 2007 and the rule
            ' applies. Text with no leading digits gives 0, which is also below 2008. And
            ' evaluates both sides, so the field is always read.
            If Val(Combo1.Text) < 2008 And Gewst5.Value <> 0 Then
                Gewst5.BackColor = Color.LightSalmon
                mistake = True
                TTs.Text = "Es kann keinen Gewerbesteueraufwand geben, der Jahre ab 2008 betrifft."
                TabC.SelectedIndex = 0
                Gewst5.Focus()
                Exit Sub

            Else
                Gewst5.BackColor = Nothing
            End If

            If GewSt4.Text = "" Then
                GewSt4.Value = 0
            End If
            ' Same year test as above, applied to the GewSt4 amount.
            If Val(Combo1.Text) < 2008 And GewSt4.Value <> 0 Then
                GewSt4.BackColor = Color.LightSalmon
                mistake = True
                TTs.Text = "Es kann keinen Gewerbesteueraufwand geben, der Aufwand für Vorjahre aus 2007 betrifft."
                TabC.SelectedIndex = 0
                GewSt4.Focus()
                Exit Sub
            Else
                GewSt4.BackColor = Nothing
            End If

        Catch
            ' An exception here only sets the status text; mistake stays as it was when the
            ' exception occurred.
            TTs.Text = fehlertext
        End Try
    End Sub

    ''' <summary>
    ''' Home followed by Shift+End selects the whole text of the focused field before Ctrl+C, so the
    ''' whole field is copied, whatever part of it was selected.
    ''' </summary>
    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        SendKeys.Send("{home}")    ' Strg C aus tools.vb
        SendKeys.Send("+({end})")
        SendKeys.Send("^(C)")
    End Sub
    Private Sub EinfügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinfügenToolStripMenuItem.Click
        ' The whole text is selected first, so the pasted clipboard text replaces the entire
        ' field.
        SendKeys.Send("{home}")  ' Strg V ->einfügen tools.vb
        SendKeys.Send("+({end})")
        SendKeys.Send("^(V)")
    End Sub
    Private Sub AusschneidenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusschneidenToolStripMenuItem.Click
        ' Cuts the entire content of the focused field to the clipboard.
        SendKeys.Send("{home}") ' Strg X-> ausschneiden tools.vb
        SendKeys.Send("+({end})")
        SendKeys.Send("^(X)")
    End Sub
    Private Sub RückgängigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RückgängigToolStripMenuItem.Click
        ' Removes only the last character of the focused field; earlier edits are not restored.
        SendKeys.Send("{end}")
        SendKeys.Send("{Backspace}")
    End Sub
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Cancel returns to the form. No ends the program at once through End. Yes saves first and
        ' stays open only if speichern set abbruch; otherwise the program ends.
        Dim antwort
        antwort = MsgBox("Nicht gespeicherte Daten gehen beim Beenden des Programms verloren." & vbCr & vbCr & "Möchten Sie Ihre Daten speichern ?", MsgBoxStyle.YesNoCancel, "Beenden")
        If antwort = MsgBoxResult.Cancel Then
            Exit Sub
        ElseIf antwort = MsgBoxResult.No Then
            End
        ElseIf antwort = MsgBoxResult.Yes Then
            speichern()
            If abbruch = True Then  'Abbruch von speichern aus tools.vb
                Exit Sub
            End If

        End If
        End
    End Sub
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sends F1 to the active window, and True waits until the key has been processed.
        My.Computer.Keyboard.SendKeys("{F1}", True)
    End Sub
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Val of the year text picks one of two rule sets. Below 2008, H2, H6 and H7 are disabled and
    ''' read-only, and the interest allowance lines are hidden. Disabling them keeps their current
    ''' Value, which Eingabedaten still copies into EG. From 2008 the other set applies: "2009"
    ''' shows 100 %, 100 %, 20 %, 65 % and 25 %, and "2010" or later shows 50 % for Fak6.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        If Val(Combo1.Text) < 2008 Then
            Label20.Text = "Dauerschuldzinsen"
            Fak1.Text = "50 %"
            Label19.Enabled = False
            H2.Enabled = False
            H2.ReadOnly = True
            Fak2.Text = "0  %"
            Label22.Text = "Gewinnanteile stiller Gesellschafter"
            Label21.Text = "Miete, Pacht für AV (ohne Grundstücke)"
            Fak5.Text = "50  %"
            Label17.Enabled = False
            H6.Enabled = False
            H6.ReadOnly = True
            Fak6.Text = "0  %"
            Label16.Enabled = False
            H7.Enabled = False
            H7.ReadOnly = True
            Fak7.Text = "0  %"
            Label47.Visible = False
            Label48.Visible = False
            Zinsfreibetrag.Visible = False
            Label49.Visible = False
            Zwi1.Visible = False
            HinzuI.Visible = False
            Label58.Text = "2a. Gewinnanteile aus Bet. an inl. KapGes. (>=10%)"
            Label32.Text = "7. Gewinn aus Bet. an aktiver ausl. KapGes. (>=10%)"

            'Gewerbesteuerbefreiung durch Öffnungsklausel aufgehoben
            Label53.Enabled = True
            K5.ReadOnly = False
            ' Before 2008, Label7 and combo4 are enabled only while combo3 is at index 0, the same
            ' condition combo3's own handler uses.
            Label7.Enabled = combo3.SelectedIndex = 0
            combo4.Enabled = combo3.SelectedIndex = 0
        Else
            Label20.Text = "Zinsaufwand"
            Fak1.Text = "100 %"
            Label19.Enabled = True
            H2.Enabled = True
            H2.ReadOnly = False
            Fak2.Text = "100 %"
            Label22.Text = "Gewinnanteile typisch stiller Gesellschafter"
            Label21.Text = "Miete, Pacht, Leasingraten für bewegliche WG des AV"
            Fak5.Text = "20  %"
            Label17.Enabled = True
            H6.Enabled = True
            H6.ReadOnly = False
            If Val(Combo1.Text) >= 2010 Then
                Fak6.Text = "50  %"
            Else
                Fak6.Text = "65  %"
            End If

            Label16.Enabled = True
            H7.Enabled = True
            H7.ReadOnly = False
            Fak7.Text = "25  %"
            Label47.Visible = True
            Label48.Visible = True
            Zinsfreibetrag.Visible = True
            Label49.Visible = True
            Zwi1.Visible = True
            HinzuI.Visible = True
            Label58.Text = "2a. Gewinnanteile aus Bet. an inl. KapGes. (>=15%)"
            Label32.Text = "7. Gewinn aus Bet. an aktiver ausl. KapGes. (>=15%)"

            'Gewerbesteuerbefreiung durch Öffnungsklausel
            Label53.Enabled = False
            ' From 2008, K5 becomes read-only and combo4 is set to index 0 and disabled, whatever
            ' combo3 shows.
            K5.ReadOnly = True
            Label7.Enabled = False
            combo4.SelectedIndex = 0
            combo4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Index 0 enables GewSt3 and combo4; any other index disables both and resets combo4 to 0. The
    ''' year handler also sets combo4.Enabled, enabling it before 2008 only at index 0, so from 2008
    ''' whichever of the two handlers ran last decides its state.
    ''' </summary>
    Private Sub combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles combo3.SelectedIndexChanged
        If combo3.SelectedIndex = 0 Then
            Label27.Enabled = True
            GewSt3.ReadOnly = False
            GewSt3.Enabled = True
            Label7.Enabled = True
            combo4.Enabled = True
        Else
            Label27.Enabled = False
            GewSt3.ReadOnly = True
            GewSt3.Enabled = False
            Label7.Enabled = False
            combo4.SelectedIndex = 0
            combo4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each of the HS, AL and VZ fields reruns zerlegung when it loses focus, so that tab follows
    ''' every edit without pressing Berechnen.
    ''' </summary>
    Private Sub textbox_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HS1.LostFocus, VZ5.LostFocus, VZ4.LostFocus, VZ3.LostFocus, VZ2.LostFocus, VZ1.LostFocus, AL5.LostFocus, AL4.LostFocus, AL3.LostFocus, AL2.LostFocus, AL1.LostFocus, HS5.LostFocus, HS4.LostFocus, HS3.LostFocus, HS2.LostFocus
        zerlegung()
    End Sub
    ''' <summary>
    ''' The listed H fields and sonstigeHinzu rerun hinzurechnungA; H9E is not in the list, so a
    ''' change to it shows only after a tab click or a calculation.
    ''' </summary>
    Private Sub textbox_lostfocusB(ByVal sender As Object, ByVal e As System.EventArgs) Handles H7.LostFocus, H6.LostFocus, H5.LostFocus, H4.LostFocus, H3.LostFocus, H2.LostFocus, H8E.LostFocus, sonstigeHinzu.LostFocus, H1.LostFocus
        hinzurechnungA()
    End Sub
    ''' <summary>
    ''' Only K1, K2E, K3E, K4E, K7E and K8E rerun Kürzen on focus loss; K5, K5E and K9 to K11 do
    ''' not.
    ''' </summary>
    Private Sub textbox_lostfocusC(ByVal sender As Object, ByVal e As System.EventArgs) Handles K8E.LostFocus, K7E.LostFocus, K4E.LostFocus, K3E.LostFocus, K2E.LostFocus, K1.LostFocus
        Kürzen()
    End Sub

End Class
