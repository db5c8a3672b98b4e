''' <summary>
''' Stand-in for SendKeys under Mono, whose SendKeys sends keys only to an activated window and
''' delivers no Ctrl key to a text box. The keys the program sends act on the focused field as
''' they do on Windows; other keys go on to SendKeys.
''' </summary>
Friend NotInheritable Class SendKeys

    ''' <summary>
    ''' The focused control of the program's open forms. Form.ActiveForm stays Nothing where no
    ''' window manager activates a window; the forms' focus does not.
    ''' </summary>
    Friend Shared Function Focused() As Control
        Return Application.OpenForms.Cast(Of Form).Select(Function(form) form.ActiveControl).FirstOrDefault(Function(control) control IsNot Nothing AndAlso control.Focused)
    End Function

    Public Shared Sub Send(ByVal keys As String)
        Dim field As TextBoxBase = TryCast(Focused(), TextBoxBase)
        If field Is Nothing Then
            System.Windows.Forms.SendKeys.Send(keys)
            Return
        End If
        Select Case keys.ToUpperInvariant()
            Case "{HOME}"
                field.Select(0, 0)
            Case "{END}"
                field.Select(field.TextLength, 0)
            Case "+({END})"
                field.Select(field.SelectionStart, field.TextLength - field.SelectionStart)
            Case "{BACKSPACE}"
                If field.SelectionLength = 0 AndAlso field.SelectionStart > 0 Then field.Select(field.SelectionStart - 1, 1)
                field.SelectedText = ""
            Case "^(C)"
                field.Copy()
            Case "^(V)"
                field.Paste()
            Case "^(X)"
                field.Cut()
            Case Else
                System.Windows.Forms.SendKeys.Send(keys)
        End Select
    End Sub
End Class
