''' <summary>
''' Shown by SplashScreen1 when it loads; nothing in the program says more of it.
''' </summary>
Public Class frmbypass
    Inherits System.Windows.Forms.Form
End Class
