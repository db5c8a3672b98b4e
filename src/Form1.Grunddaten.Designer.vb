Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGrunddaten()
        Me.K10.Size = New System.Drawing.Size(85, 21)
        Me.K10.TabIndex = 34
        Me.K10.Tag = Nothing
        Me.K10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K10.UseColumnStyles = False
        Me.K10.WordWrap = False
        '
        'K11
        '
        Me.K11.DataType = GetType(Double)
        Me.K11.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K11.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K11.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K11.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K11.EmptyAsNull = True
        Me.K11.ErrorInfo.ShowErrorMessage = False
        Me.K11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K11.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K11.Location = New System.Drawing.Point(291, 71)
        Me.K11.MaxLength = 3
        Me.K11.Name = "K11"
        Me.K11.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K11.Size = New System.Drawing.Size(85, 21)
        Me.K11.TabIndex = 35
        Me.K11.Tag = Nothing
        Me.K11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.K11.UseColumnStyles = False
        Me.K11.WordWrap = False
        '
        'HelpProvider2
        '
        Me.HelpProvider2.HelpNamespace = ""
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 0
        Me.ToolTip2.AutoPopDelay = 32000
        Me.ToolTip2.InitialDelay = 100
        Me.ToolTip2.ReshowDelay = 100
        '
        'PrintDialog2
        '
        Me.PrintDialog2.AllowCurrentPage = True
        Me.PrintDialog2.UseEXDialog = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.TTs})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 627)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(953, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'TTs
        '
        Me.TTs.Name = "TTs"
        Me.TTs.Size = New System.Drawing.Size(0, 17)
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabPage1)
        Me.TabC.Controls.Add(Me.TabPage2)
        Me.TabC.Controls.Add(Me.TabPage3)
        Me.TabC.Controls.Add(Me.TabPage4)
        Me.TabC.Controls.Add(Me.TabPage5)
        Me.TabC.Location = New System.Drawing.Point(0, 54)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(554, 570)
        Me.TabC.TabIndex = 63
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(546, 544)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Grunddaten"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.stfrE)
        Me.GroupBox1.Controls.Add(Me.nabzBA)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.GewVerlustvortrag)
        Me.GroupBox1.Controls.Add(Me.GewertragOrganschaft)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.combo4)
        Me.GroupBox1.Controls.Add(Me.Soli)
        Me.GroupBox1.Controls.Add(Me.Köst)
        Me.GroupBox1.Controls.Add(Me.Jahresüberschuss)
        Me.GroupBox1.Controls.Add(Me.Hebesatz)
        Me.GroupBox1.Controls.Add(Me.combo3)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.combo2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Combo1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 534)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Einkommen"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Gewst5)
        Me.GroupBox9.Controls.Add(Me.GewSt4)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.GewSt0)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Controls.Add(Me.GewSt3)
        Me.GroupBox9.Controls.Add(Me.GewSt1)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(0, 181)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(471, 163)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Gewerbesteuer"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(6, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(244, 13)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Zuführung Rückstellung für das Veranlagungsjahr"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(7, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(139, 13)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "geleistete Vorauszahlungen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(217, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Aufwand für Vorjahre (bis 2007 betreffend)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(7, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "~ davon als Aufwand gebucht"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(7, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Aufwand für Vorjahre (ab 2008 betreffend)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(6, 434)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(161, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "sonstige steuerfreie Einnahmen "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 407)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(232, 13)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "sonstige nicht abzugsfähige Betriebsausgaben "
        '
        'GewVerlustvortrag
        '
        Me.GewVerlustvortrag.DataType = GetType(Double)
        Me.GewVerlustvortrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewVerlustvortrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewVerlustvortrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewVerlustvortrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewVerlustvortrag.EmptyAsNull = True
        Me.GewVerlustvortrag.ErrorInfo.ShowErrorMessage = False
        Me.GewVerlustvortrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewVerlustvortrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewVerlustvortrag.Location = New System.Drawing.Point(318, 485)
        Me.GewVerlustvortrag.MaxLength = 3
        Me.GewVerlustvortrag.Name = "GewVerlustvortrag"
        Me.GewVerlustvortrag.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GewVerlustvortrag.Size = New System.Drawing.Size(85, 21)
        Me.GewVerlustvortrag.TabIndex = 16
        Me.GewVerlustvortrag.Tag = Nothing
        Me.GewVerlustvortrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GewertragOrganschaft
        '
        Me.GewertragOrganschaft.DataType = GetType(Double)
        Me.GewertragOrganschaft.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewertragOrganschaft.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewertragOrganschaft.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewertragOrganschaft.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GewertragOrganschaft.EmptyAsNull = True
        Me.GewertragOrganschaft.ErrorInfo.ShowErrorMessage = False
        Me.GewertragOrganschaft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GewertragOrganschaft.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.GewertragOrganschaft.Location = New System.Drawing.Point(318, 458)
        Me.GewertragOrganschaft.MaxLength = 3
        Me.GewertragOrganschaft.Name = "GewertragOrganschaft"
        Me.GewertragOrganschaft.Size = New System.Drawing.Size(85, 21)
        Me.GewertragOrganschaft.TabIndex = 15
        Me.GewertragOrganschaft.Tag = Nothing
        Me.GewertragOrganschaft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 488)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(178, 13)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Gewerbesteuerlicher Verlustvortrag"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 461)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(163, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Gewerbeertrag aus Organschaft"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(5, 380)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Solidaritätszuschlag (Aufwand)"
        '
        'combo4
        '
        Me.combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo4.FormattingEnabled = True
        Me.combo4.Items.AddRange(New Object() {"Divisormethode", "5/6 - Methode"})
        Me.combo4.Location = New System.Drawing.Point(318, 127)
        Me.combo4.Name = "combo4"
        Me.combo4.Size = New System.Drawing.Size(100, 21)
        Me.combo4.TabIndex = 6
        '
        'Hebesatz
        '
        Me.Hebesatz.DataType = GetType(Double)
        Me.Hebesatz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebesatz.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebesatz.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebesatz.EmptyAsNull = True
        Me.Hebesatz.ErrorInfo.ShowErrorMessage = False
        Me.Hebesatz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hebesatz.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebesatz.Location = New System.Drawing.Point(318, 101)
        Me.Hebesatz.MaxLength = 3
        Me.Hebesatz.Name = "Hebesatz"
        Me.Hebesatz.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Hebesatz.Size = New System.Drawing.Size(111, 21)
        Me.Hebesatz.TabIndex = 5
        Me.Hebesatz.Tag = Nothing
        Me.Hebesatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'combo3
        '
        Me.combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo3.FormattingEnabled = True
        Me.combo3.Items.AddRange(New Object() {"Doppelte Buchführung", "Überschussrechnung"})
        Me.combo3.Location = New System.Drawing.Point(318, 74)
        Me.combo3.Name = "combo3"
        Me.combo3.Size = New System.Drawing.Size(153, 21)
        Me.combo3.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Gewinnermittlungsart"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Hebesatz"
        '
        'combo2
        '
        Me.combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo2.FormattingEnabled = True
        Me.combo2.Items.AddRange(New Object() {"Kapitalgesellschaft", "Personenunternehmen"})
        Me.combo2.Location = New System.Drawing.Point(318, 47)
        Me.combo2.Name = "combo2"
        Me.combo2.Size = New System.Drawing.Size(153, 21)
        Me.combo2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Rechtsform"
        '
        'Combo1
        '
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Items.AddRange(New Object() {"2002", "2003", "2004", "2005", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016"})
        Me.Combo1.Location = New System.Drawing.Point(318, 20)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(60, 21)
        Me.Combo1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Veranlagungsjahr"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Jahresüberschuss"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Berechnungsmethode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 353)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Körperschaftsteueraufwand"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(546, 544)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Hinzurechnungen I"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.H1)
        Me.GroupBox3.Controls.Add(Me.HinzuI)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Zwi1)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Zinsfreibetrag)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.SummeH1)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.H7E)
        Me.GroupBox3.Controls.Add(Me.H6E)
        Me.GroupBox3.Controls.Add(Me.H5E)
        Me.GroupBox3.Controls.Add(Me.H4E)
        Me.GroupBox3.Controls.Add(Me.H3E)
        Me.GroupBox3.Controls.Add(Me.H2E)
        Me.GroupBox3.Controls.Add(Me.H1E)
        Me.GroupBox3.Controls.Add(Me.Fak7)
        Me.GroupBox3.Controls.Add(Me.Fak6)
        Me.GroupBox3.Controls.Add(Me.Fak5)
        Me.GroupBox3.Controls.Add(Me.Fak4)
        Me.GroupBox3.Controls.Add(Me.Fak3)
        Me.GroupBox3.Controls.Add(Me.Fak2)
        Me.GroupBox3.Controls.Add(Me.Fak1)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.H7)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.H6)
        Me.GroupBox3.Controls.Add(Me.H5)
        Me.GroupBox3.Controls.Add(Me.H4)
        Me.GroupBox3.Controls.Add(Me.H3)
        Me.GroupBox3.Controls.Add(Me.H2)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(530, 378)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "§ 8 Nr. 1 GewStG"
        '
        'H1
        '
        Me.H1.DataType = GetType(Double)
        Me.H1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1.EmptyAsNull = True
        Me.H1.ErrorInfo.ShowErrorMessage = False
        Me.H1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1.Location = New System.Drawing.Point(295, 43)
        Me.H1.MaxLength = 3
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(85, 21)
        Me.H1.TabIndex = 15
        Me.H1.Tag = Nothing
        Me.H1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HinzuI
        '
        Me.HinzuI.DataType = GetType(Double)
        Me.HinzuI.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuI.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuI.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuI.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuI.EmptyAsNull = True
        Me.HinzuI.Enabled = False
        Me.HinzuI.ErrorInfo.ShowErrorMessage = False
        Me.HinzuI.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinzuI.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuI.Location = New System.Drawing.Point(431, 348)
        Me.HinzuI.MaxLength = 3
        Me.HinzuI.Name = "HinzuI"
        Me.HinzuI.ReadOnly = True
        Me.HinzuI.Size = New System.Drawing.Size(85, 21)
        Me.HinzuI.TabIndex = 86
        Me.HinzuI.Tag = Nothing
        Me.HinzuI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(428, 300)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(97, 18)
        Me.Label49.TabIndex = 85
        Me.Label49.Text = "==========="
        '
        'Zwi1
        '
        Me.Zwi1.DataType = GetType(Double)
        Me.Zwi1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zwi1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zwi1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zwi1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zwi1.EmptyAsNull = True
        Me.Zwi1.Enabled = False
        Me.Zwi1.ErrorInfo.ShowErrorMessage = False
        Me.Zwi1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zwi1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zwi1.Location = New System.Drawing.Point(431, 321)
        Me.Zwi1.MaxLength = 3
        Me.Zwi1.Name = "Zwi1"
        Me.Zwi1.ReadOnly = True
        Me.Zwi1.Size = New System.Drawing.Size(85, 21)
        Me.Zwi1.TabIndex = 84
        Me.Zwi1.Tag = Nothing
        Me.Zwi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(6, 351)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 83
        Me.Label48.Text = "davon 25 % ="
        '
        'Zinsfreibetrag
        '
        Me.Zinsfreibetrag.DataType = GetType(Double)
        Me.Zinsfreibetrag.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsfreibetrag.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsfreibetrag.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsfreibetrag.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Zinsfreibetrag.EmptyAsNull = True
        Me.Zinsfreibetrag.Enabled = False
        Me.Zinsfreibetrag.ErrorInfo.ShowErrorMessage = False
        Me.Zinsfreibetrag.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zinsfreibetrag.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Zinsfreibetrag.Location = New System.Drawing.Point(431, 276)
        Me.Zinsfreibetrag.MaxLength = 3
        Me.Zinsfreibetrag.Name = "Zinsfreibetrag"
        Me.Zinsfreibetrag.ReadOnly = True
        Me.Zinsfreibetrag.Size = New System.Drawing.Size(85, 21)
        Me.Zinsfreibetrag.TabIndex = 82
        Me.Zinsfreibetrag.Tag = Nothing
        Me.Zinsfreibetrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 279)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(105, 13)
        Me.Label47.TabIndex = 81
        Me.Label47.Text = "Freibetrag § 8 Nr. 1 "
        '
        'SummeH1
        '
        Me.SummeH1.DataType = GetType(Double)
        Me.SummeH1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SummeH1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SummeH1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SummeH1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.SummeH1.EmptyAsNull = True
        Me.SummeH1.Enabled = False
        Me.SummeH1.ErrorInfo.ShowErrorMessage = False
        Me.SummeH1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummeH1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.SummeH1.Location = New System.Drawing.Point(431, 249)
        Me.SummeH1.MaxLength = 3
        Me.SummeH1.Name = "SummeH1"
        Me.SummeH1.ReadOnly = True
        Me.SummeH1.Size = New System.Drawing.Size(85, 21)
        Me.SummeH1.TabIndex = 74
        Me.SummeH1.Tag = Nothing
        Me.SummeH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(428, 228)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(97, 18)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "==========="
        '
        'H7E
        '
        Me.H7E.DataType = GetType(Double)
        Me.H7E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7E.EmptyAsNull = True
        Me.H7E.Enabled = False
        Me.H7E.ErrorInfo.ShowErrorMessage = False
        Me.H7E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H7E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7E.Location = New System.Drawing.Point(431, 204)
        Me.H7E.MaxLength = 3
        Me.H7E.Name = "H7E"
        Me.H7E.ReadOnly = True
        Me.H7E.Size = New System.Drawing.Size(85, 21)
        Me.H7E.TabIndex = 72
        Me.H7E.Tag = Nothing
        Me.H7E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H6E
        '
        Me.H6E.DataType = GetType(Double)
        Me.H6E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H6E.EmptyAsNull = True
        Me.H6E.Enabled = False
        Me.H6E.ErrorInfo.ShowErrorMessage = False
        Me.H6E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H6E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H6E.Location = New System.Drawing.Point(431, 178)
        Me.H6E.MaxLength = 3
        Me.H6E.Name = "H6E"
        Me.H6E.ReadOnly = True
        Me.H6E.Size = New System.Drawing.Size(85, 21)
        Me.H6E.TabIndex = 71
        Me.H6E.Tag = Nothing
        Me.H6E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H5E
        '
        Me.H5E.DataType = GetType(Double)
        Me.H5E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H5E.EmptyAsNull = True
        Me.H5E.Enabled = False
        Me.H5E.ErrorInfo.ShowErrorMessage = False
        Me.H5E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H5E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H5E.Location = New System.Drawing.Point(431, 151)
        Me.H5E.MaxLength = 3
        Me.H5E.Name = "H5E"
        Me.H5E.ReadOnly = True
        Me.H5E.Size = New System.Drawing.Size(85, 21)
        Me.H5E.TabIndex = 70
        Me.H5E.Tag = Nothing
        Me.H5E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H4E
        '
        Me.H4E.DataType = GetType(Double)
        Me.H4E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H4E.EmptyAsNull = True
        Me.H4E.Enabled = False
        Me.H4E.ErrorInfo.ShowErrorMessage = False
        Me.H4E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H4E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H4E.Location = New System.Drawing.Point(431, 124)
        Me.H4E.MaxLength = 3
        Me.H4E.Name = "H4E"
        Me.H4E.ReadOnly = True
        Me.H4E.Size = New System.Drawing.Size(85, 21)
        Me.H4E.TabIndex = 69
        Me.H4E.Tag = Nothing
        Me.H4E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H3E
        '
        Me.H3E.DataType = GetType(Double)
        Me.H3E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3E.EmptyAsNull = True
        Me.H3E.Enabled = False
        Me.H3E.ErrorInfo.ShowErrorMessage = False
        Me.H3E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H3E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3E.Location = New System.Drawing.Point(431, 97)
        Me.H3E.MaxLength = 3
        Me.H3E.Name = "H3E"
        Me.H3E.ReadOnly = True
        Me.H3E.Size = New System.Drawing.Size(85, 21)
        Me.H3E.TabIndex = 68
        Me.H3E.Tag = Nothing
        Me.H3E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H2E
        '
        Me.H2E.DataType = GetType(Double)
        Me.H2E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2E.EmptyAsNull = True
        Me.H2E.Enabled = False
        Me.H2E.ErrorInfo.ShowErrorMessage = False
        Me.H2E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H2E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2E.Location = New System.Drawing.Point(431, 70)
        Me.H2E.MaxLength = 3
        Me.H2E.Name = "H2E"
        Me.H2E.ReadOnly = True
        Me.H2E.Size = New System.Drawing.Size(85, 21)
        Me.H2E.TabIndex = 67
        Me.H2E.Tag = Nothing
        Me.H2E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H1E
        '
        Me.H1E.DataType = GetType(Double)
        Me.H1E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H1E.EmptyAsNull = True
        Me.H1E.Enabled = False
        Me.H1E.ErrorInfo.ShowErrorMessage = False
        Me.H1E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H1E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H1E.Location = New System.Drawing.Point(431, 43)
        Me.H1E.MaxLength = 3
        Me.H1E.Name = "H1E"
        Me.H1E.ReadOnly = True
        Me.H1E.Size = New System.Drawing.Size(85, 21)
        Me.H1E.TabIndex = 66
        Me.H1E.Tag = Nothing
        Me.H1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fak7
        '
        Me.Fak7.AutoSize = True
        Me.Fak7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak7.Location = New System.Drawing.Point(386, 207)
        Me.Fak7.Name = "Fak7"
        Me.Fak7.Size = New System.Drawing.Size(33, 13)
        Me.Fak7.TabIndex = 65
        Me.Fak7.Text = "25 %"
        '
        'Fak6
        '
        Me.Fak6.AutoSize = True
        Me.Fak6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak6.Location = New System.Drawing.Point(386, 181)
        Me.Fak6.Name = "Fak6"
        Me.Fak6.Size = New System.Drawing.Size(33, 13)
        Me.Fak6.TabIndex = 64
        Me.Fak6.Text = "65 %"
        '
        'Fak5
        '
        Me.Fak5.AutoSize = True
        Me.Fak5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak5.Location = New System.Drawing.Point(386, 154)
        Me.Fak5.Name = "Fak5"
        Me.Fak5.Size = New System.Drawing.Size(33, 13)
        Me.Fak5.TabIndex = 63
        Me.Fak5.Text = "20 %"
        '
        'Fak4
        '
        Me.Fak4.AutoSize = True
        Me.Fak4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak4.Location = New System.Drawing.Point(386, 127)
        Me.Fak4.Name = "Fak4"
        Me.Fak4.Size = New System.Drawing.Size(39, 13)
        Me.Fak4.TabIndex = 62
        Me.Fak4.Text = "100 %"
        '
        'Fak3
        '
        Me.Fak3.AutoSize = True
        Me.Fak3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak3.Location = New System.Drawing.Point(386, 100)
        Me.Fak3.Name = "Fak3"
        Me.Fak3.Size = New System.Drawing.Size(39, 13)
        Me.Fak3.TabIndex = 61
        Me.Fak3.Text = "100 %"
        '
        'Fak2
        '
        Me.Fak2.AutoSize = True
        Me.Fak2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak2.Location = New System.Drawing.Point(386, 73)
        Me.Fak2.Name = "Fak2"
        Me.Fak2.Size = New System.Drawing.Size(39, 13)
        Me.Fak2.TabIndex = 60
        Me.Fak2.Text = "100 %"
        '
        'Fak1
        '
        Me.Fak1.AutoSize = True
        Me.Fak1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fak1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Fak1.Location = New System.Drawing.Point(386, 46)
        Me.Fak1.Name = "Fak1"
        Me.Fak1.Size = New System.Drawing.Size(39, 13)
        Me.Fak1.TabIndex = 59
        Me.Fak1.Text = "100 %"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(317, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "100 %"
        '
        'H7
        '
        Me.H7.DataType = GetType(Double)
        Me.H7.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H7.EmptyAsNull = True
        Me.H7.ErrorInfo.ShowErrorMessage = False
        Me.H7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H7.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H7.Location = New System.Drawing.Point(295, 204)
        Me.H7.MaxLength = 3
        Me.H7.Name = "H7"
        Me.H7.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H7.Size = New System.Drawing.Size(85, 21)
        Me.H7.TabIndex = 21
        Me.H7.Tag = Nothing
        Me.H7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 207)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(283, 13)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Aufwand für zeitlich befristete Lizenzen, Konzessionen ..."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(277, 13)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "Miete, Pacht, Leasingraten für unbewegliche WG des AV"
        '
        'H3
        '
        Me.H3.DataType = GetType(Double)
    End Sub

End Class
