Imports C1.Win.C1FlexGrid
Imports C1.C1Pdf

Imports C1.Win.C1Input
Imports System.Drawing.Printing



Imports C1.C1Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Designer generiert "

#End Region


End Class
