Namespace My
    ''' <summary>
    ''' Stand-in for My.Computer.Keyboard.SendKeys under Mono, whose SendKeys delivers {F1} as the
    ''' letter P: F1 asks the focused control for help, as the key itself does. Other keys go on
    ''' to SendKeys.
    ''' </summary>
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As New MonoKeyboard
    End Class

    Friend Class MonoKeyboard
        Public Sub SendKeys(ByVal keys As String, ByVal wait As Boolean)
            Dim focused As Control = Global.Gewerbesteuer.SendKeys.Focused()
            If keys = "{F1}" AndAlso focused IsNot Nothing Then
                GetType(Control).GetMethod("OnHelpRequested", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(focused, {New HelpEventArgs(Control.MousePosition)})
            ElseIf wait Then
                System.Windows.Forms.SendKeys.SendWait(keys)
            Else
                System.Windows.Forms.SendKeys.Send(keys)
            End If
        End Sub
    End Class
End Namespace
