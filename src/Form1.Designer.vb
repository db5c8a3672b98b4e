Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fg = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.nabzBA = New C1.Win.C1Input.C1TextBox
        Me.GewSt3 = New C1.Win.C1Input.C1TextBox
        Me.GewSt4 = New C1.Win.C1Input.C1TextBox
        Me.Gewst5 = New C1.Win.C1Input.C1TextBox
        Me.H9E = New C1.Win.C1Input.C1TextBox
        Me.GewSt0 = New C1.Win.C1Input.C1TextBox
        Me.GewSt1 = New C1.Win.C1Input.C1TextBox
        Me.Jahresüberschuss = New C1.Win.C1Input.C1TextBox
        Me.Soli = New C1.Win.C1Input.C1TextBox
        Me.Köst = New C1.Win.C1Input.C1TextBox
        Me.H6 = New C1.Win.C1Input.C1TextBox
        Me.H5 = New C1.Win.C1Input.C1TextBox
        Me.H4 = New C1.Win.C1Input.C1TextBox
        Me.K7E = New C1.Win.C1Input.C1TextBox
        Me.K5E = New C1.Win.C1Input.C1TextBox
        Me.K4E = New C1.Win.C1Input.C1TextBox
        Me.VZ5 = New C1.Win.C1Input.C1TextBox
        Me.VZ4 = New C1.Win.C1Input.C1TextBox
        Me.AL5 = New C1.Win.C1Input.C1TextBox
        Me.AL4 = New C1.Win.C1Input.C1TextBox
        Me.HS5 = New C1.Win.C1Input.C1TextBox
        Me.HS4 = New C1.Win.C1Input.C1TextBox
        Me.K5 = New C1.Win.C1Input.C1TextBox
        Me.stfrE = New C1.Win.C1Input.C1TextBox
        Me.K9 = New C1.Win.C1Input.C1TextBox
        Me.K10 = New C1.Win.C1Input.C1TextBox
        Me.K11 = New C1.Win.C1Input.C1TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.HelpProvider2 = New System.Windows.Forms.HelpProvider
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TTs = New System.Windows.Forms.ToolStripStatusLabel
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GewVerlustvortrag = New C1.Win.C1Input.C1TextBox
        Me.GewertragOrganschaft = New C1.Win.C1Input.C1TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.combo4 = New System.Windows.Forms.ComboBox
        Me.Hebesatz = New C1.Win.C1Input.C1TextBox
        Me.combo3 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.combo2 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Combo1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.H1 = New C1.Win.C1Input.C1TextBox
        Me.HinzuI = New C1.Win.C1Input.C1TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Zwi1 = New C1.Win.C1Input.C1TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Zinsfreibetrag = New C1.Win.C1Input.C1TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.SummeH1 = New C1.Win.C1Input.C1TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.H7E = New C1.Win.C1Input.C1TextBox
        Me.H6E = New C1.Win.C1Input.C1TextBox
        Me.H5E = New C1.Win.C1Input.C1TextBox
        Me.H4E = New C1.Win.C1Input.C1TextBox
        Me.H3E = New C1.Win.C1Input.C1TextBox
        Me.H2E = New C1.Win.C1Input.C1TextBox
        Me.H1E = New C1.Win.C1Input.C1TextBox
        Me.Fak7 = New System.Windows.Forms.Label
        Me.Fak6 = New System.Windows.Forms.Label
        Me.Fak5 = New System.Windows.Forms.Label
        Me.Fak4 = New System.Windows.Forms.Label
        Me.Fak3 = New System.Windows.Forms.Label
        Me.Fak2 = New System.Windows.Forms.Label
        Me.Fak1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.H7 = New C1.Win.C1Input.C1TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.H3 = New C1.Win.C1Input.C1TextBox
        Me.H2 = New C1.Win.C1Input.C1TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.HinzuII = New C1.Win.C1Input.C1TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.sonstigeHinzu = New C1.Win.C1Input.C1TextBox
        Me.H8E = New C1.Win.C1Input.C1TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.abzSpenden = New C1.Win.C1Input.C1TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Umsatz = New C1.Win.C1Input.C1TextBox
        Me.Löhne = New C1.Win.C1Input.C1TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Kürzung = New C1.Win.C1Input.C1TextBox
        Me.K1E = New C1.Win.C1Input.C1TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.K8E = New C1.Win.C1Input.C1TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.K3E = New C1.Win.C1Input.C1TextBox
        Me.K2E = New C1.Win.C1Input.C1TextBox
        Me.K1 = New C1.Win.C1Input.C1TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Hebsatzzerlegung = New C1.Win.C1Input.C1TextBox
        Me.HS1 = New C1.Win.C1Input.C1TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Proz6 = New C1.Win.C1Input.C1TextBox
        Me.VZ6 = New C1.Win.C1Input.C1TextBox
        Me.AL6 = New C1.Win.C1Input.C1TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.VZ3 = New C1.Win.C1Input.C1TextBox
        Me.VZ2 = New C1.Win.C1Input.C1TextBox
        Me.VZ1 = New C1.Win.C1Input.C1TextBox
        Me.AL3 = New C1.Win.C1Input.C1TextBox
        Me.AL2 = New C1.Win.C1Input.C1TextBox
        Me.AL1 = New C1.Win.C1Input.C1TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Proz5 = New C1.Win.C1Input.C1TextBox
        Me.Proz4 = New C1.Win.C1Input.C1TextBox
        Me.Proz3 = New C1.Win.C1Input.C1TextBox
        Me.Proz2 = New C1.Win.C1Input.C1TextBox
        Me.Proz1 = New C1.Win.C1Input.C1TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.HS3 = New C1.Win.C1Input.C1TextBox
        Me.HS2 = New C1.Win.C1Input.C1TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.EG = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNeu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSpeichern = New System.Windows.Forms.ToolStripButton
        Me.Berechnen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDrucken = New System.Windows.Forms.ToolStripButton
        Me.ToolStripExcel = New System.Windows.Forms.ToolStripButton
        Me.Export = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SpeichernUnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernUnterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RückgängigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.AusschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.C1PdfDocument1 = New C1.C1Pdf.C1PdfDocument
        Me.C1XLBook1 = New C1.C1Excel.C1XLBook
        Me.GroupBox2.SuspendLayout()
        CType(Me.fg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nabzBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewSt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewSt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gewst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewSt0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewSt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jahresüberschuss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Köst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stfrE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.GewVerlustvortrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewertragOrganschaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hebesatz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HinzuI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zwi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsfreibetrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummeH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.HinzuII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sonstigeHinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H8E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.abzSpenden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Umsatz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Löhne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kürzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Hebsatzzerlegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.fg)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.GroupBox2.Location = New System.Drawing.Point(556, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(397, 544)
        Me.GroupBox2.TabIndex = 67
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ergebnis"
        '
        'fg
        '
        Me.fg.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.fg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fg.Location = New System.Drawing.Point(6, 20)
        Me.fg.Name = "fg"
        Me.fg.Rows.DefaultSize = 18
        Me.fg.Size = New System.Drawing.Size(369, 520)
        Me.fg.StyleInfo = resources.GetString("fg.StyleInfo")
        Me.fg.TabIndex = 30
        Me.fg.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 32000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        '
        'nabzBA
        '
        Me.nabzBA.DataType = GetType(Double)
        Me.nabzBA.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.nabzBA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.nabzBA.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.nabzBA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.nabzBA.EmptyAsNull = True
        Me.nabzBA.ErrorInfo.ShowErrorMessage = False
        Me.nabzBA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nabzBA.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.nabzBA.Location = New System.Drawing.Point(318, 404)
        Me.nabzBA.MaxLength = 3
        Me.nabzBA.Name = "nabzBA"
        Me.nabzBA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.nabzBA.Size = New System.Drawing.Size(85, 21)
        Me.nabzBA.TabIndex = 13
        Me.nabzBA.Tag = Nothing
        Me.nabzBA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.nabzBA, "nicht abzugsfähige Betriebsausgaben (ohne Spenden und Ertragsteuern : Diese werde" & _
                "n gesondert abgefragt und behandelt.)")
        '
        'GewSt3
        '
        Me.GewSt3.DataType = GetType(Double)
        Me.GewSt3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt3.EmptyAsNull = True
        Me.GewSt3.ErrorInfo.ShowErrorMessage = False
        Me.GewSt3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewSt3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt3.Location = New System.Drawing.Point(318, 74)
        Me.GewSt3.MaxLength = 3
        Me.GewSt3.Name = "GewSt3"
        Me.GewSt3.Size = New System.Drawing.Size(85, 21)
        Me.GewSt3.TabIndex = 12
        Me.GewSt3.Tag = Nothing
        Me.GewSt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.GewSt3, "Der Gewerbesteueraufwand, der als Zuführung zur Gewerbesteuerrückstellung für das" & _
                " Veranlagungsjahr gebucht wurde")
        '
        'GewSt4
        '
        Me.GewSt4.DataType = GetType(Double)
        Me.GewSt4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt4.EmptyAsNull = True
        Me.GewSt4.ErrorInfo.ShowErrorMessage = False
        Me.GewSt4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewSt4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt4.Location = New System.Drawing.Point(318, 101)
        Me.GewSt4.MaxLength = 3
        Me.GewSt4.Name = "GewSt4"
        Me.GewSt4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GewSt4.Size = New System.Drawing.Size(85, 21)
        Me.GewSt4.TabIndex = 13
        Me.GewSt4.Tag = Nothing
        Me.GewSt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.GewSt4, "Dieser Gewerbesteueraufwand wird dem Gewinn nicht wieder hinzugerechnet")
        '
        'Gewst5
        '
        Me.Gewst5.DataType = GetType(Double)
        Me.Gewst5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewst5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewst5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewst5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gewst5.EmptyAsNull = True
        Me.Gewst5.ErrorInfo.ShowErrorMessage = False
        Me.Gewst5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gewst5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Gewst5.Location = New System.Drawing.Point(318, 128)
        Me.Gewst5.MaxLength = 3
        Me.Gewst5.Name = "Gewst5"
        Me.Gewst5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Gewst5.Size = New System.Drawing.Size(85, 21)
        Me.Gewst5.TabIndex = 14
        Me.Gewst5.Tag = Nothing
        Me.Gewst5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Gewst5, "Der Gewerbesteueraufwand wird dem Gewinn wieder hinzugerechnet")
        '
        'H9E
        '
        Me.H9E.DataType = GetType(Double)
        Me.H9E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H9E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H9E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H9E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H9E.EmptyAsNull = True
        Me.H9E.ErrorInfo.ShowErrorMessage = False
        Me.H9E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H9E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H9E.Location = New System.Drawing.Point(255, 41)
        Me.H9E.MaxLength = 3
        Me.H9E.Name = "H9E"
        Me.H9E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H9E.Size = New System.Drawing.Size(85, 21)
        Me.H9E.TabIndex = 23
        Me.H9E.Tag = Nothing
        Me.H9E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.H9E, "Spendenaufwand, sofern er als Betriebsausgabe den Gewinn  gemindert hat.")
        '
        'GewSt0
        '
        Me.GewSt0.DataType = GetType(Double)
        Me.GewSt0.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt0.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt0.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt0.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt0.EmptyAsNull = True
        Me.GewSt0.ErrorInfo.ShowErrorMessage = False
        Me.GewSt0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewSt0.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt0.Location = New System.Drawing.Point(318, 20)
        Me.GewSt0.MaxLength = 3
        Me.GewSt0.Name = "GewSt0"
        Me.GewSt0.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GewSt0.Size = New System.Drawing.Size(85, 21)
        Me.GewSt0.TabIndex = 9
        Me.GewSt0.Tag = Nothing
        Me.GewSt0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.GewSt0, "geleistete Vorauszahlungen für das Veranlagungsjahr")
        '
        'GewSt1
        '
        Me.GewSt1.DataType = GetType(Double)
        Me.GewSt1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewSt1.EmptyAsNull = True
        Me.GewSt1.ErrorInfo.ShowErrorMessage = False
        Me.GewSt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewSt1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewSt1.Location = New System.Drawing.Point(318, 47)
        Me.GewSt1.MaxLength = 3
        Me.GewSt1.Name = "GewSt1"
        Me.GewSt1.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GewSt1.Size = New System.Drawing.Size(85, 21)
        Me.GewSt1.TabIndex = 10
        Me.GewSt1.Tag = Nothing
        Me.GewSt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.GewSt1, "Vorauszahlungen für das Veranlagungsjahr, die als Aufwand gebucht worden sind")
        '
        'Jahresüberschuss
        '
        Me.Jahresüberschuss.DataType = GetType(Double)
        Me.Jahresüberschuss.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Jahresüberschuss.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Jahresüberschuss.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Jahresüberschuss.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Jahresüberschuss.EmptyAsNull = True
        Me.Jahresüberschuss.ErrorInfo.ShowErrorMessage = False
        Me.Jahresüberschuss.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jahresüberschuss.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Jahresüberschuss.Location = New System.Drawing.Point(318, 154)
        Me.Jahresüberschuss.MaxLength = 3
        Me.Jahresüberschuss.Name = "Jahresüberschuss"
        Me.Jahresüberschuss.Size = New System.Drawing.Size(85, 21)
        Me.Jahresüberschuss.TabIndex = 7
        Me.Jahresüberschuss.Tag = Nothing
        Me.Jahresüberschuss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Jahresüberschuss, "Jahresüberschuss gemäß vorläufigem Buchhaltungsstand")
        '
        'Soli
        '
        Me.Soli.DataType = GetType(Double)
        Me.Soli.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Soli.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Soli.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Soli.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Soli.EmptyAsNull = True
        Me.Soli.ErrorInfo.ShowErrorMessage = False
        Me.Soli.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soli.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Soli.Location = New System.Drawing.Point(318, 377)
        Me.Soli.MaxLength = 3
        Me.Soli.Name = "Soli"
        Me.Soli.Size = New System.Drawing.Size(85, 21)
        Me.Soli.TabIndex = 12
        Me.Soli.Tag = Nothing
        Me.Soli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Köst
        '
        Me.Köst.DataType = GetType(Double)
        Me.Köst.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Köst.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Köst.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Köst.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Köst.EmptyAsNull = True
        Me.Köst.ErrorInfo.ShowErrorMessage = False
        Me.Köst.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Köst.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Köst.Location = New System.Drawing.Point(318, 350)
        Me.Köst.MaxLength = 3
        Me.Köst.Name = "Köst"
        Me.Köst.Size = New System.Drawing.Size(85, 21)
        Me.Köst.TabIndex = 11
        Me.Köst.Tag = Nothing
        Me.Köst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Köst.UseColumnStyles = False
        Me.Köst.WordWrap = False
        '
        'H6
        '
        Me.H6.DataType = GetType(Double)
        Me.H6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6.EmptyAsNull = True
        Me.H6.ErrorInfo.ShowErrorMessage = False
        Me.H6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H6.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6.Location = New System.Drawing.Point(295, 178)
        Me.H6.MaxLength = 3
        Me.H6.Name = "H6"
        Me.H6.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H6.Size = New System.Drawing.Size(85, 21)
        Me.H6.TabIndex = 20
        Me.H6.Tag = Nothing
        Me.H6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H5
        '
        Me.H5.DataType = GetType(Double)
        Me.H5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5.EmptyAsNull = True
        Me.H5.ErrorInfo.ShowErrorMessage = False
        Me.H5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5.Location = New System.Drawing.Point(295, 151)
        Me.H5.MaxLength = 3
        Me.H5.Name = "H5"
        Me.H5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H5.Size = New System.Drawing.Size(85, 21)
        Me.H5.TabIndex = 19
        Me.H5.Tag = Nothing
        Me.H5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.H5.UseColumnStyles = False
        Me.H5.WordWrap = False
        '
        'H4
        '
        Me.H4.DataType = GetType(Double)
        Me.H4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4.EmptyAsNull = True
        Me.H4.ErrorInfo.ShowErrorMessage = False
        Me.H4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4.Location = New System.Drawing.Point(295, 124)
        Me.H4.MaxLength = 3
        Me.H4.Name = "H4"
        Me.H4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H4.Size = New System.Drawing.Size(85, 21)
        Me.H4.TabIndex = 18
        Me.H4.Tag = Nothing
        Me.H4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K7E
        '
        Me.K7E.DataType = GetType(Double)
        Me.K7E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K7E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K7E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K7E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K7E.EmptyAsNull = True
        Me.K7E.ErrorInfo.ShowErrorMessage = False
        Me.K7E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K7E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K7E.Location = New System.Drawing.Point(388, 387)
        Me.K7E.MaxLength = 3
        Me.K7E.Name = "K7E"
        Me.K7E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K7E.Size = New System.Drawing.Size(85, 21)
        Me.K7E.TabIndex = 38
        Me.K7E.Tag = Nothing
        Me.K7E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K5E
        '
        Me.K5E.DataType = GetType(Double)
        Me.K5E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5E.EmptyAsNull = True
        Me.K5E.Enabled = False
        Me.K5E.ErrorInfo.ShowErrorMessage = False
        Me.K5E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5E.Location = New System.Drawing.Point(388, 173)
        Me.K5E.MaxLength = 3
        Me.K5E.Name = "K5E"
        Me.K5E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K5E.ReadOnly = True
        Me.K5E.Size = New System.Drawing.Size(85, 21)
        Me.K5E.TabIndex = 32
        Me.K5E.Tag = Nothing
        Me.K5E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K5E.UseColumnStyles = False
        Me.K5E.WordWrap = False
        '
        'K4E
        '
        Me.K4E.DataType = GetType(Double)
        Me.K4E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K4E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K4E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K4E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K4E.EmptyAsNull = True
        Me.K4E.ErrorInfo.ShowErrorMessage = False
        Me.K4E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K4E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K4E.Location = New System.Drawing.Point(388, 146)
        Me.K4E.MaxLength = 3
        Me.K4E.Name = "K4E"
        Me.K4E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K4E.Size = New System.Drawing.Size(85, 21)
        Me.K4E.TabIndex = 31
        Me.K4E.Tag = Nothing
        Me.K4E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ5
        '
        Me.VZ5.DataType = GetType(Double)
        Me.VZ5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ5.EmptyAsNull = True
        Me.VZ5.ErrorInfo.ShowErrorMessage = False
        Me.VZ5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ5.Location = New System.Drawing.Point(257, 151)
        Me.VZ5.MaxLength = 3
        Me.VZ5.Name = "VZ5"
        Me.VZ5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ5.Size = New System.Drawing.Size(85, 21)
        Me.VZ5.TabIndex = 49
        Me.VZ5.Tag = Nothing
        Me.VZ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VZ5.UseColumnStyles = False
        Me.VZ5.WordWrap = False
        '
        'VZ4
        '
        Me.VZ4.DataType = GetType(Double)
        Me.VZ4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ4.EmptyAsNull = True
        Me.VZ4.ErrorInfo.ShowErrorMessage = False
        Me.VZ4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ4.Location = New System.Drawing.Point(257, 124)
        Me.VZ4.MaxLength = 3
        Me.VZ4.Name = "VZ4"
        Me.VZ4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ4.Size = New System.Drawing.Size(85, 21)
        Me.VZ4.TabIndex = 46
        Me.VZ4.Tag = Nothing
        Me.VZ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL5
        '
        Me.AL5.DataType = GetType(Double)
        Me.AL5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL5.EmptyAsNull = True
        Me.AL5.ErrorInfo.ShowErrorMessage = False
        Me.AL5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL5.Location = New System.Drawing.Point(166, 151)
        Me.AL5.MaxLength = 3
        Me.AL5.Name = "AL5"
        Me.AL5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL5.Size = New System.Drawing.Size(85, 21)
        Me.AL5.TabIndex = 48
        Me.AL5.Tag = Nothing
        Me.AL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AL5.UseColumnStyles = False
        Me.AL5.WordWrap = False
        '
        'AL4
        '
        Me.AL4.DataType = GetType(Double)
        Me.AL4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL4.EmptyAsNull = True
        Me.AL4.ErrorInfo.ShowErrorMessage = False
        Me.AL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL4.Location = New System.Drawing.Point(166, 124)
        Me.AL4.MaxLength = 3
        Me.AL4.Name = "AL4"
        Me.AL4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL4.Size = New System.Drawing.Size(85, 21)
        Me.AL4.TabIndex = 45
        Me.AL4.Tag = Nothing
        Me.AL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS5
        '
        Me.HS5.DataType = GetType(Double)
        Me.HS5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS5.EmptyAsNull = True
        Me.HS5.ErrorInfo.ShowErrorMessage = False
        Me.HS5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS5.Location = New System.Drawing.Point(75, 151)
        Me.HS5.MaxLength = 3
        Me.HS5.Name = "HS5"
        Me.HS5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS5.Size = New System.Drawing.Size(85, 21)
        Me.HS5.TabIndex = 47
        Me.HS5.Tag = Nothing
        Me.HS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HS5.UseColumnStyles = False
        Me.HS5.WordWrap = False
        '
        'HS4
        '
        Me.HS4.DataType = GetType(Double)
        Me.HS4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS4.EmptyAsNull = True
        Me.HS4.ErrorInfo.ShowErrorMessage = False
        Me.HS4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS4.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS4.Location = New System.Drawing.Point(75, 124)
        Me.HS4.MaxLength = 3
        Me.HS4.Name = "HS4"
        Me.HS4.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS4.Size = New System.Drawing.Size(85, 21)
        Me.HS4.TabIndex = 44
        Me.HS4.Tag = Nothing
        Me.HS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K5
        '
        Me.K5.DataType = GetType(Double)
        Me.K5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K5.EmptyAsNull = True
        Me.K5.ErrorInfo.ShowErrorMessage = False
        Me.K5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K5.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K5.Location = New System.Drawing.Point(297, 173)
        Me.K5.MaxLength = 3
        Me.K5.Name = "K5"
        Me.K5.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K5.Size = New System.Drawing.Size(85, 21)
        Me.K5.TabIndex = 32
        Me.K5.Tag = Nothing
        Me.K5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K5.UseColumnStyles = False
        Me.K5.WordWrap = False
        '
        'stfrE
        '
        Me.stfrE.DataType = GetType(Double)
        Me.stfrE.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrE.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrE.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrE.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.stfrE.EmptyAsNull = True
        Me.stfrE.ErrorInfo.ShowErrorMessage = False
        Me.stfrE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stfrE.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.stfrE.Location = New System.Drawing.Point(318, 431)
        Me.stfrE.MaxLength = 3
        Me.stfrE.Name = "stfrE"
        Me.stfrE.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.stfrE.Size = New System.Drawing.Size(85, 21)
        Me.stfrE.TabIndex = 14
        Me.stfrE.Tag = Nothing
        Me.stfrE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K9
        '
        Me.K9.DataType = GetType(Double)
        Me.K9.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K9.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K9.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K9.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K9.EmptyAsNull = True
        Me.K9.ErrorInfo.ShowErrorMessage = False
        Me.K9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K9.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K9.Location = New System.Drawing.Point(291, 18)
        Me.K9.MaxLength = 3
        Me.K9.Name = "K9"
        Me.K9.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K9.Size = New System.Drawing.Size(85, 21)
        Me.K9.TabIndex = 33
        Me.K9.Tag = Nothing
        Me.K9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K9.UseColumnStyles = False
        Me.K9.WordWrap = False
        '
        'K10
        '
        Me.K10.DataType = GetType(Double)
        Me.K10.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K10.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K10.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K10.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K10.EmptyAsNull = True
        Me.K10.ErrorInfo.ShowErrorMessage = False
        Me.K10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K10.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K10.Location = New System.Drawing.Point(291, 45)
        Me.K10.MaxLength = 3
        Me.K10.Name = "K10"
        Me.K10.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.InitializeGrunddaten()
        Me.InitializeKürzungen()
        Me.InitializeMenüs()

    End Sub

End Class
