' Importing System.Drawing.Color, which is a type and not a namespace, brings its shared members
' into scope, so named colors can be written anywhere in this class without the Color prefix.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Drawing.Color
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Designer generiert "
    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control below is declared WithEvents with no initializer, so each field is Nothing
    ''' until something assigns it. WithEvents lets handlers attach through Handles clauses, and
    ''' assigning a different instance to the field moves those handlers to the new object. Friend
    ''' makes each field reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents HelpProvider2 As System.Windows.Forms.HelpProvider
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip2 As ToolTip
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog2 As PrintDialog
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents TabC As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' The input fields use C1TextBox from the C1Input library, while the labels, combo boxes,
    ''' group boxes and tab pages are standard Windows Forms controls. Code reading or writing
    ''' values must therefore use the C1TextBox members rather than TextBox ones.
    ''' </summary>
    Friend WithEvents Soli As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' Identifiers such as Köst, Jahresüberschuss, Löhne and Kürzung contain non-ASCII letters,
    ''' which Visual Basic allows. The source file must keep an encoding that preserves these
    ''' characters, or the names will no longer match the code that refers to them.
    ''' </summary>
    Friend WithEvents Köst As C1.Win.C1Input.C1TextBox
    Friend WithEvents Jahresüberschuss As C1.Win.C1Input.C1TextBox
    Friend WithEvents Hebesatz As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' The combo boxes are spelled combo2, combo3 and combo4 but also Combo1. Visual Basic
    ''' identifiers are case-insensitive, so the capitalisation makes no difference when code refers
    ''' to them.
    ''' </summary>
    Friend WithEvents combo3 As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents combo2 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo1 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents combo4 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GewertragOrganschaft As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents GewVerlustvortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents GroupBox3 As GroupBox
    ''' <summary>
    ''' H2 to H7 and H1E to H9E are separate controls rather than an array. Code that handles them
    ''' as a group must name each one individually.
    ''' </summary>
    Friend WithEvents H7 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents H6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label15 As Label
    Friend WithEvents H1E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H7E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H6E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents H2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents SummeH1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents H8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents HinzuI As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Zwi1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Zinsfreibetrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents sonstigeHinzu As C1.Win.C1Input.C1TextBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Kürzung As C1.Win.C1Input.C1TextBox
    Friend WithEvents K1E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents K8E As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents K7E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K5E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K4E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K3E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K2E As C1.Win.C1Input.C1TextBox
    Friend WithEvents K1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents K5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Hebsatzzerlegung As C1.Win.C1Input.C1TextBox
    Friend WithEvents Proz6 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents stfrE As C1.Win.C1Input.C1TextBox
    Friend WithEvents nabzBA As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label25 As Label
    Friend WithEvents GewSt3 As C1.Win.C1Input.C1TextBox
    Friend WithEvents GewSt1 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GewSt0 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Gewst5 As C1.Win.C1Input.C1TextBox
    Friend WithEvents GewSt4 As C1.Win.C1Input.C1TextBox
    Friend WithEvents HinzuII As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents H9E As C1.Win.C1Input.C1TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Umsatz As C1.Win.C1Input.C1TextBox
    Friend WithEvents Löhne As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents K11 As C1.Win.C1Input.C1TextBox
    Friend WithEvents K10 As C1.Win.C1Input.C1TextBox
    Friend WithEvents K9 As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents abzSpenden As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents ToolStripExcel As ToolStripButton
    Friend WithEvents Export As ToolStripButton
    ''' <summary>
    ''' The PDF document and Excel workbook components are form-level fields, so one instance of
    ''' each is shared by everything in this form.
    ''' </summary>
    Friend WithEvents C1PdfDocument1 As C1.C1Pdf.C1PdfDocument
    Friend WithEvents C1XLBook1 As C1.C1Excel.C1XLBook
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As ToolStripMenuItem
#End Region

    ' Bearbeiten der Zeilen und Spalten des  DokumentenGrid 
    Dim fgZ As New C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' Dateiname has no initializer and is Nothing until assigned. Calling a String method on it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Dim Dateiname As String
    ''' <summary>
    ''' These Double fields start at 0 and keep their values between calls. A calculation that adds
    ''' into one of them, instead of assigning it, also picks up the result left by the previous
    ''' run.
    ''' </summary>
    Dim Einkommen As Double
    Dim Gewerbesteueraufwand As Double
    Dim übrigeKorrekturen As Double
    Dim zvevorGewst As Double
    Dim hinzurech1 As Double
    Dim hinzurech2 As Double
    Dim Gewerbesteuer As Double
    Dim Gewmeßbetrag As Double
    ''' <summary>
    ''' abbruch is set explicitly to False, which is also the Boolean default. As a form-level
    ''' field, once set to True it stays True until code resets it.
    ''' </summary>
    Dim abbruch As Boolean = False
    Dim GewinnvorGewerbesteuer As Double
    Dim nutzbarergewverlustvortrag As Double
    ''' <summary>
    ''' reply is typed Object, so any assigned value keeps its runtime type. Member access on it is
    ''' resolved at run time and compiles only with Option Strict Off.
    ''' </summary>
    Dim reply As Object
    Dim prompt As String

    ''' <summary>
    ''' Field initializers run before this constructor body, so fgZ and abbruch are already set when
    ''' InitializeComponent is called. fgZ is not declared WithEvents, so its events need
    ''' AddHandler. Any code added here that touches the control fields belongs after the
    ''' InitializeComponent call, because those fields are Nothing until assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False when reached from the
        ' finalizer; managed components are released only in the first case. The Nothing check
        ' covers a form whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component that was added to it.
            components.Dispose()
        End If
        ' The base call runs in both cases and must come after the form's own cleanup, so the base
        ' Form can release its window handle and the rest of its state.
        MyBase.Dispose(disposing)
    End Sub

End Class
