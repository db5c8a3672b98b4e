' Beenden, Bearbeiten, Hilfe, the derived figures and the form's rules, through the program's own window.
Public Class FormRuleTests

    ''' <summary>
    ''' Answering hands the Beenden question box to the first lambda, which records the box's title
    ''' and cancels it; the program must then still be running.
    ''' </summary>
    <Fact>
    Sub BeendenOffersToSaveAndCancelKeepsTheProgram()
        Using form = ShownForm()
            Dim question As String = Nothing
            ' Answering arms its timer before the command runs, because PerformClick blocks inside
            ' the question box's modal loop until the box is closed.
            Answering(Sub(box)
                          question = box.Text
                          box.CancelButton.PerformClick()
                      End Sub, Sub() form.BeendenToolStripMenuItem.PerformClick())
            Assert.Equal("Beenden", question)
            Assert.False(form.IsDisposed)
        End Using
    End Sub

    ''' <summary>
    ''' Each Bearbeiten command acts on whichever field holds the focus, so focus moves to the
    ''' target field before every click.
    ''' </summary>
    <Fact>
    Sub BearbeitenCopiesPastesCutsAndUndoesInTheFocusedField()
        Using form = ShownForm()
            form.Jahresüberschuss.Focus()
            form.Jahresüberschuss.Text = "98765"
            form.KopierenToolStripMenuItem.PerformClick()
            form.Hebesatz.Focus()
            form.EinfügenToolStripMenuItem.PerformClick()
            Assert.Equal("98765", form.Hebesatz.Text)

            ' Cutting empties Hebesatz, and the clipboard still holds 98765 for the paste below.
            form.AusschneidenToolStripMenuItem.PerformClick()
            Assert.Equal("", form.Hebesatz.Text)
            form.Jahresüberschuss.Focus()
            form.Jahresüberschuss.Text = "5"
            ' The pasted 98765 is expected to replace the "5" rather than be appended to it.
            form.EinfügenToolStripMenuItem.PerformClick()
            Assert.Equal("98765", form.Jahresüberschuss.Text)

            form.RückgängigToolStripMenuItem.PerformClick()
            ' DoEvents lets pending window messages run before the undone text is read.
            Application.DoEvents()
            Assert.Equal("9876", form.Jahresüberschuss.Text)
        End Using
    End Sub

    ''' <summary>
    ''' HelpRequested is the event that F1 raises on a control, so the Hilfe menu item must raise it
    ''' on the focused field.
    ''' </summary>
    <Fact>
    Sub HilfeAsksTheFocusedFieldForHelpAsF1Does()
        Using form = ShownForm()
            form.Hebesatz.Focus()
            Dim asked As Boolean
            ' The handler is attached after the focus moves, so only a request made to Hebesatz
            ' counts.
            AddHandler form.Hebesatz.HelpRequested, Sub() asked = True
            form.HilfeToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Assert.True(asked)
        End Using
    End Sub

    <Fact>
    Sub LeavingAFieldOrClickingATabKeepsTheDerivedFiguresCurrent()
        Using form = ShownForm()
            form.TabC.SelectedIndex = 1
            form.H1.Focus()
            form.H1.Text = "180000"
            ' Moving the focus to H5 makes H1 lose it, and that alone must refresh the sums:
            ' 180000 minus the 100000 allowance leaves 80000, and a quarter of that is 20000.
            form.H5.Focus()
            Assert.Equal(Of Object)(180000.0, form.SummeH1.Value)
            Assert.Equal(Of Object)(100000.0, form.Zinsfreibetrag.Value)
            Assert.Equal(Of Object)(20000.0, form.HinzuI.Value)

            form.K1.Text = "100000"
            form.AL1.Text = "60000"
            form.HS1.Text = "400"
            form.AL2.Text = "40000"
            form.HS2.Text = "300"
            ' OnClick is protected, so reflection calls it to click the tab control itself.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TabC, {EventArgs.Empty})
            Assert.Equal(Of Object)(1680.0, form.K1E.Value)
            ' Share of the first municipality: 60000 of 100000 in wages is 60 %. Blended rate: 400
            ' × 0.6 + 300 × 0.4 = 360.
            Assert.Equal(Of Object)(60.0, form.Proz1.Value)
            Assert.Equal(Of Object)(360.0, form.Hebsatzzerlegung.Value)
        End Using
    End Sub

    <Fact>
    Sub YearRechtsformAndGewinnermittlungSetTheFormRules()
        Using form = ShownForm()
            ' The figures follow the year: 2007 shows a 50 % factor, keeps H2 off and offers
            ' combo4, while 2009 reverses both.
            form.Combo1.Text = "2007"
            Assert.Equal("50 %", form.Fak1.Text)
            Assert.False(form.H2.Enabled)
            Assert.True(form.combo4.Enabled)
            form.Combo1.Text = "2009"
            ' The expected text has two spaces before the %.
            Assert.Equal("65  %", form.Fak6.Text)
            Assert.True(form.H2.Enabled)
            Assert.False(form.combo4.Enabled)

            ' Choosing combo3 entry 1 turns GewSt3 off; switching combo2 to entry 0 forces combo3
            ' back to entry 0, locks it and turns GewSt3 on again.
            form.combo3.SelectedIndex = 1
            Assert.False(form.GewSt3.Enabled)
            form.combo2.SelectedIndex = 0
            Assert.Equal(0, form.combo3.SelectedIndex)
            Assert.False(form.combo3.Enabled)
            Assert.True(form.GewSt3.Enabled)
        End Using
    End Sub

    <Fact>
    Sub DonationsAndMunicipalitiesReachTheResult()
        Using form = ShownForm()
            form.K9.Text = "30000"
            form.AL1.Text = "60000"
            form.HS1.Text = "400"
            form.AL2.Text = "40000"
            form.HS2.Text = "300"
            Calculate(form, "360", "100000")
            ' 20 % of the profit, within donations + limits: 20000.
            Assert.Equal(20000.0, ResultRow(form, "./. Kürzungen (Spenden)"))
            Assert.Equal(80000.0, ResultRow(form, "vorläufiger Gewerbeertrag"))
            ' 80000 minus the 24500 allowance is 55500, and 3.5 % of that is 1942.5. Municipality
            ' 1 gets 60 % at 400 %, which is 4662; municipality 2 gets 40 % at 300 %, which is
            ' 2331.
            Assert.Equal(1942.5, ResultRow(form, "Messbetrag"))
            Assert.Equal(4662.0, CDbl(ResultRow(form, "Gewerbesteuer Gemeinde 1:")), 6)
            Assert.Equal(2331.0, CDbl(ResultRow(form, "Gewerbesteuer Gemeinde 2:")), 6)
        End Using
    End Sub
End Class
