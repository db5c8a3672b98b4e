Imports System.Globalization
Imports System.Threading

Public Class MainWindowTests

    ''' <summary>
    ''' Showing the splash screen opens a frmbypass window, and disposing the splash at End Using
    ''' must close it again.
    ''' </summary>
    <Fact>
    Sub StartShowsTheMainWindowWithItsDefaults()
        Using splash As New Gewerbesteuer.SplashScreen1
            splash.Show()
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Gewerbesteuer.frmbypass)
        End Using
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Gewerbesteuer.frmbypass)
        ' These are the defaults a fresh window starts with.
        Using form = ShownForm()
            Assert.Equal("Gewerbesteuerrechner - Syvibex-Soft", form.Text)
            Assert.Equal("2016", form.Combo1.Text)
            Assert.Equal("Personenunternehmen", form.combo2.Text)
            Assert.Equal("Doppelte Buchführung", form.combo3.Text)
            Assert.Equal("Divisormethode", form.combo4.Text)
            Assert.Equal(Of Object)(0.0, form.Jahresüberschuss.Value)
        End Using
    End Sub

    ''' <summary>
    ''' 100000 minus 24500 is 75500, and 3.5 % of that is 2642.5; at a Hebesatz of 400 % this gives
    ''' 10570.
    ''' </summary>
    <Fact>
    Sub BerechnenShowsTheTradeTax()
        Using form = ShownForm()
            Calculate(form, "400", "100000")
            Assert.True(form.fg.Visible)
            Assert.Equal(2642.5, ResultRow(form, "Messbetrag"))
            Assert.Equal(10570.0, ResultRow(form, "Gewerbesteuer"))
        End Using
    End Sub

    <Fact>
    Sub BerechnenRejectsWrongInput()
        Using form = ShownForm()
            ' An empty Hebesatz is reported in TTs, its field is marked in LightSalmon, and the
            ' result grid stays hidden.
            Calculate(form, "", "100000")
            Assert.Equal("Hebesatz muß > 0 sein", form.TTs.Text)
            Assert.Equal(Color.LightSalmon, form.Hebesatz.BackColor)
            Assert.False(form.fg.Visible)

            ' For 2006, an amount in GewSt4 is refused with its own message.
            form.Combo1.Text = "2006"
            form.GewSt4.Text = "500"
            Calculate(form, "400", "100000")
            Assert.Equal("Es kann keinen Gewerbesteueraufwand geben, der Aufwand für Vorjahre aus 2007 betrifft.", form.TTs.Text)
            Assert.False(form.fg.Visible)
        End Using
    End Sub

    <Fact>
    Sub SavedCaseComesBackAfterNeu()
        ' Under de-DE the comma in "1234,56" is the decimal separator; the Finally block restores
        ' the previous culture.
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        ' The GUID gives each run its own file, which the Finally block deletes even when an
        ' assertion fails.
        Dim path As String = TempFile(".GSR")
        Try
            Using form = ShownForm()
                form.combo2.SelectedIndex = 0
                form.Hebesatz.Text = "410"
                form.Jahresüberschuss.Text = "1234,56"
                form.H1.Text = "5000"
                form.AL2.Text = "70000"
                form.K5.Text = "300"
                ' FileName types the path into the save dialog and confirms it; afterwards the
                ' window title ends with that path.
                Answering(FileName(path), Sub() form.SpeichernUnterToolStripMenuItem1.PerformClick())
                Assert.True(IO.File.Exists(path))
                Assert.EndsWith(path, form.Text)

                ' Neu is expected to set combo2 back to entry 1 and clear every field that was
                ' filled above.
                form.NeuToolStripMenuItem.PerformClick()
                Assert.Equal(1, form.combo2.SelectedIndex)
                Assert.Equal(Of Object)(0.0, form.Jahresüberschuss.Value)
                Assert.Equal(Of Object)(0.0, form.H1.Value)
                Assert.Equal(Of Object)(0.0, form.K5.Value)

                Answering(FileName(path), Sub() form.ÖffnenToolStripMenuItem.PerformClick())
                Assert.Equal(0, form.combo2.SelectedIndex)
                Assert.Equal(Of Object)(410.0, form.Hebesatz.Value)
                Assert.Equal(Of Object)(1234.56, form.Jahresüberschuss.Value)
                Assert.Equal(Of Object)(5000.0, form.H1.Value)
                Assert.Equal(Of Object)(70000.0, form.AL2.Value)
                Assert.Equal(Of Object)(300.0, form.K5.Value)

                ' The case has its file now: Speichern writes it again without a dialog.
                form.Hebesatz.Text = "420"
                form.ToolStripButtonSpeichern.PerformClick()
                Assert.Contains("420", IO.File.ReadAllText(path))
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = culture
            IO.File.Delete(path)
        End Try
    End Sub
End Class
