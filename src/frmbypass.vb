''' <summary>
''' Shown by SplashScreen1 when it loads, and closed with it, as on Windows its window goes with
''' the splash screen's thread.
''' </summary>
Public Class frmbypass
    Inherits System.Windows.Forms.Form

    Private Sub frmbypass_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        AddHandler Application.OpenForms.OfType(Of SplashScreen1).Last().Disposed, Sub() Close()
    End Sub
End Class
