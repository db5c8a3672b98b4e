<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own window as a user would: a shown Form1, and the modal dialogs that
' its commands open, answered from the test.
Module TestHelpers

    ' A shown Form1, as the README's headless start shows it: no window manager activates it.
    Function ShownForm() As Gewerbesteuer.Form1
        Dim form As New Gewerbesteuer.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub Calculate(ByVal form As Gewerbesteuer.Form1, ByVal hebesatz As String, ByVal jahresüberschuss As String)
        form.Hebesatz.Text = hebesatz
        form.Jahresüberschuss.Text = jahresüberschuss
        form.Berechnen.PerformClick()
    End Sub

    ' The value in the result grid's row whose label is label.
    Function ResultRow(ByVal form As Gewerbesteuer.Form1, ByVal label As String) As Object
        For r As Integer = 0 To form.fg.Rows.Count - 1
            If label.Equals(form.fg(r, 1)) Then Return form.fg(r, 2)
        Next
        Return Nothing
    End Function

    ' Runs command; the first modal window it opens is handed to answer.
    Sub Answering(ByVal answer As Action(Of Form), ByVal command As Action)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           timer.Stop()
                                           answer(open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            command()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ' Answers a file dialog with fileName, as if typed into its name box and confirmed.
    Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim box As ComboBox = AllControls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   DirectCast(dialog.AcceptButton, IButtonControl).PerformClick()
               End Sub
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Function TempFile(ByVal extension As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "gsr-test-" & Guid.NewGuid().ToString("N") & extension)
    End Function
End Module
