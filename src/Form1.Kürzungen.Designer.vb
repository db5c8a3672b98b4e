Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeKürzungen()
        '
        'H3
        '
        Me.H3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H3.EmptyAsNull = True
        Me.H3.ErrorInfo.ShowErrorMessage = False
        Me.H3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H3.Location = New System.Drawing.Point(295, 97)
        Me.H3.MaxLength = 3
        Me.H3.Name = "H3"
        Me.H3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H3.Size = New System.Drawing.Size(85, 21)
        Me.H3.TabIndex = 17
        Me.H3.Tag = Nothing
        Me.H3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H2
        '
        Me.H2.DataType = GetType(Double)
        Me.H2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H2.EmptyAsNull = True
        Me.H2.ErrorInfo.ShowErrorMessage = False
        Me.H2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H2.Location = New System.Drawing.Point(295, 70)
        Me.H2.MaxLength = 3
        Me.H2.Name = "H2"
        Me.H2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H2.Size = New System.Drawing.Size(85, 21)
        Me.H2.TabIndex = 16
        Me.H2.Tag = Nothing
        Me.H2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(6, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Renten und dauernde Lasten"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(6, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(240, 13)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Aufwand für gewährte, nicht gewöhnliche Skonti"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Zinsaufwand"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 154)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(265, 13)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Miete, Pacht, Leasingraten für bewegliche WG des AV"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 13)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Gewinnanteile typisch stiller Gesellschafter"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(546, 544)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Hinzurechnungen II"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.H9E)
        Me.GroupBox4.Controls.Add(Me.HinzuII)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.sonstigeHinzu)
        Me.GroupBox4.Controls.Add(Me.H8E)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(375, 164)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 44)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(195, 13)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "Spendenaufwand i.S. § 9(1) Nr. 2 KStG"
        '
        'HinzuII
        '
        Me.HinzuII.DataType = GetType(Double)
        Me.HinzuII.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuII.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuII.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuII.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuII.EmptyAsNull = True
        Me.HinzuII.Enabled = False
        Me.HinzuII.ErrorInfo.ShowErrorMessage = False
        Me.HinzuII.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinzuII.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HinzuII.Location = New System.Drawing.Point(255, 113)
        Me.HinzuII.MaxLength = 3
        Me.HinzuII.Name = "HinzuII"
        Me.HinzuII.ReadOnly = True
        Me.HinzuII.Size = New System.Drawing.Size(85, 21)
        Me.HinzuII.TabIndex = 76
        Me.HinzuII.Tag = Nothing
        Me.HinzuII.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(252, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 18)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "==========="
        '
        'sonstigeHinzu
        '
        Me.sonstigeHinzu.DataType = GetType(Double)
        Me.sonstigeHinzu.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.sonstigeHinzu.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeHinzu.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.sonstigeHinzu.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.sonstigeHinzu.EmptyAsNull = True
        Me.sonstigeHinzu.ErrorInfo.ShowErrorMessage = False
        Me.sonstigeHinzu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sonstigeHinzu.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.sonstigeHinzu.Location = New System.Drawing.Point(255, 68)
        Me.sonstigeHinzu.MaxLength = 3
        Me.sonstigeHinzu.Name = "sonstigeHinzu"
        Me.sonstigeHinzu.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.sonstigeHinzu.Size = New System.Drawing.Size(85, 21)
        Me.sonstigeHinzu.TabIndex = 24
        Me.sonstigeHinzu.Tag = Nothing
        Me.sonstigeHinzu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'H8E
        '
        Me.H8E.DataType = GetType(Double)
        Me.H8E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H8E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H8E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H8E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.H8E.EmptyAsNull = True
        Me.H8E.ErrorInfo.ShowErrorMessage = False
        Me.H8E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H8E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.H8E.Location = New System.Drawing.Point(255, 14)
        Me.H8E.MaxLength = 3
        Me.H8E.Name = "H8E"
        Me.H8E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.H8E.Size = New System.Drawing.Size(85, 21)
        Me.H8E.TabIndex = 22
        Me.H8E.Tag = Nothing
        Me.H8E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 71)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(123, 13)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "übrige Hinzurechnungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(6, 17)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(204, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Verlustanteile an Personengesellschaften"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(546, 544)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Kürzungen"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.abzSpenden)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.GroupBox5)
        Me.GroupBox7.Controls.Add(Me.K5)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Kürzung)
        Me.GroupBox7.Controls.Add(Me.K1E)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.K8E)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.K7E)
        Me.GroupBox7.Controls.Add(Me.K5E)
        Me.GroupBox7.Controls.Add(Me.K4E)
        Me.GroupBox7.Controls.Add(Me.K3E)
        Me.GroupBox7.Controls.Add(Me.K2E)
        Me.GroupBox7.Controls.Add(Me.K1)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(487, 532)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "§ 9 GewStG"
        '
        'abzSpenden
        '
        Me.abzSpenden.DataType = GetType(Double)
        Me.abzSpenden.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.abzSpenden.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.abzSpenden.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.abzSpenden.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.abzSpenden.EmptyAsNull = True
        Me.abzSpenden.Enabled = False
        Me.abzSpenden.ErrorInfo.ShowErrorMessage = False
        Me.abzSpenden.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.abzSpenden.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.abzSpenden.Location = New System.Drawing.Point(388, 490)
        Me.abzSpenden.MaxLength = 3
        Me.abzSpenden.Name = "abzSpenden"
        Me.abzSpenden.ReadOnly = True
        Me.abzSpenden.Size = New System.Drawing.Size(85, 21)
        Me.abzSpenden.TabIndex = 81
        Me.abzSpenden.Tag = Nothing
        Me.abzSpenden.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(6, 493)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(116, 13)
        Me.Label39.TabIndex = 80
        Me.Label39.Text = "abzugsfähige Spenden"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(6, 466)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(167, 13)
        Me.Label37.TabIndex = 79
        Me.Label37.Text = "Summe Kürzungen (vor Spenden)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.K11)
        Me.GroupBox5.Controls.Add(Me.K10)
        Me.GroupBox5.Controls.Add(Me.K9)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(385, 178)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Spenden"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 74)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(143, 13)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Zuwendungen an Stiftungen"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Umsatz)
        Me.GroupBox6.Controls.Add(Me.Löhne)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 98)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(373, 73)
        Me.GroupBox6.TabIndex = 55
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Zusatzangaben"
        '
        'Umsatz
        '
        Me.Umsatz.DataType = GetType(Double)
        Me.Umsatz.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Umsatz.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Umsatz.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Umsatz.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Umsatz.EmptyAsNull = True
        Me.Umsatz.ErrorInfo.ShowErrorMessage = False
        Me.Umsatz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Umsatz.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Umsatz.Location = New System.Drawing.Point(285, 40)
        Me.Umsatz.MaxLength = 3
        Me.Umsatz.Name = "Umsatz"
        Me.Umsatz.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Umsatz.Size = New System.Drawing.Size(85, 21)
        Me.Umsatz.TabIndex = 37
        Me.Umsatz.Tag = Nothing
        Me.Umsatz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Löhne
        '
        Me.Löhne.DataType = GetType(Double)
        Me.Löhne.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Löhne.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Löhne.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Löhne.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Löhne.EmptyAsNull = True
        Me.Löhne.ErrorInfo.ShowErrorMessage = False
        Me.Löhne.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Löhne.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Löhne.Location = New System.Drawing.Point(285, 13)
        Me.Löhne.MaxLength = 3
        Me.Löhne.Name = "Löhne"
        Me.Löhne.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Löhne.Size = New System.Drawing.Size(85, 21)
        Me.Löhne.TabIndex = 36
        Me.Löhne.Tag = Nothing
        Me.Löhne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 43)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(71, 13)
        Me.Label52.TabIndex = 56
        Me.Label52.Text = "Umsatzerlöse"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(6, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(138, 13)
        Me.Label51.TabIndex = 55
        Me.Label51.Text = "Summe Löhne und Gehälter"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(6, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(228, 13)
        Me.Label50.TabIndex = 52
        Me.Label50.Text = "für religiöse, kirchliche, gemeinnützige Zwecke"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(6, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(199, 13)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "für wissenschaftliche, mildtätige Zwecke"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(6, 417)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 13)
        Me.Label33.TabIndex = 77
        Me.Label33.Text = "übrige Kürzungen"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 390)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(262, 13)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "7. Gewin aus Bet. an aktiver ausl. KapGes. (>=15%)"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(385, 438)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 18)
        Me.Label34.TabIndex = 73
        Me.Label34.Text = "==========="
        '
        'Kürzung
        '
        Me.Kürzung.DataType = GetType(Double)
        Me.Kürzung.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Kürzung.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Kürzung.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Kürzung.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Kürzung.EmptyAsNull = True
        Me.Kürzung.Enabled = False
        Me.Kürzung.ErrorInfo.ShowErrorMessage = False
        Me.Kürzung.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kürzung.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.Kürzung.Location = New System.Drawing.Point(388, 463)
        Me.Kürzung.MaxLength = 3
        Me.Kürzung.Name = "Kürzung"
        Me.Kürzung.ReadOnly = True
        Me.Kürzung.Size = New System.Drawing.Size(85, 21)
        Me.Kürzung.TabIndex = 72
        Me.Kürzung.Tag = Nothing
        Me.Kürzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1E
        '
        Me.K1E.DataType = GetType(Double)
        Me.K1E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1E.EmptyAsNull = True
        Me.K1E.Enabled = False
        Me.K1E.ErrorInfo.ShowErrorMessage = False
        Me.K1E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1E.Location = New System.Drawing.Point(388, 65)
        Me.K1E.MaxLength = 3
        Me.K1E.Name = "K1E"
        Me.K1E.ReadOnly = True
        Me.K1E.Size = New System.Drawing.Size(85, 21)
        Me.K1E.TabIndex = 66
        Me.K1E.Tag = Nothing
        Me.K1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(319, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 13)
        Me.Label45.TabIndex = 58
        Me.Label45.Text = "100 %"
        '
        'K8E
        '
        Me.K8E.DataType = GetType(Double)
        Me.K8E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K8E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K8E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K8E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K8E.EmptyAsNull = True
        Me.K8E.ErrorInfo.ShowErrorMessage = False
        Me.K8E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K8E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K8E.Location = New System.Drawing.Point(388, 414)
        Me.K8E.MaxLength = 3
        Me.K8E.Name = "K8E"
        Me.K8E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K8E.Size = New System.Drawing.Size(85, 21)
        Me.K8E.TabIndex = 39
        Me.K8E.Tag = Nothing
        Me.K8E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(6, 176)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(200, 13)
        Me.Label53.TabIndex = 54
        Me.Label53.Text = "4. Mietertrag für Anlagegüter (bis 2007)"
        '
        'K3E
        '
        Me.K3E.DataType = GetType(Double)
        Me.K3E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K3E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K3E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K3E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K3E.EmptyAsNull = True
        Me.K3E.ErrorInfo.ShowErrorMessage = False
        Me.K3E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K3E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K3E.Location = New System.Drawing.Point(388, 119)
        Me.K3E.MaxLength = 3
        Me.K3E.Name = "K3E"
        Me.K3E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K3E.Size = New System.Drawing.Size(85, 21)
        Me.K3E.TabIndex = 30
        Me.K3E.Tag = Nothing
        Me.K3E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K2E
        '
        Me.K2E.DataType = GetType(Double)
        Me.K2E.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K2E.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K2E.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K2E.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K2E.EmptyAsNull = True
        Me.K2E.ErrorInfo.ShowErrorMessage = False
        Me.K2E.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K2E.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K2E.Location = New System.Drawing.Point(388, 92)
        Me.K2E.MaxLength = 3
        Me.K2E.Name = "K2E"
        Me.K2E.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K2E.Size = New System.Drawing.Size(85, 21)
        Me.K2E.TabIndex = 29
        Me.K2E.Tag = Nothing
        Me.K2E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K1
        '
        Me.K1.DataType = GetType(Double)
        Me.K1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.K1.EmptyAsNull = True
        Me.K1.ErrorInfo.ShowErrorMessage = False
        Me.K1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.K1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.K1.Location = New System.Drawing.Point(297, 43)
        Me.K1.MaxLength = 3
        Me.K1.Name = "K1"
        Me.K1.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.K1.Size = New System.Drawing.Size(85, 21)
        Me.K1.TabIndex = 28
        Me.K1.Tag = Nothing
        Me.K1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(6, 95)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(285, 13)
        Me.Label54.TabIndex = 47
        Me.Label54.Text = "2. Gewinnanteile an gewerblichen Personengesellschaften"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(20, 68)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(145, 13)
        Me.Label55.TabIndex = 46
        Me.Label55.Text = "davon 1,2% vom 1,4 fachen"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 46)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(180, 13)
        Me.Label56.TabIndex = 45
        Me.Label56.Text = "1. Einheitswert Betriebsgrundstücke"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 149)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(196, 13)
        Me.Label57.TabIndex = 44
        Me.Label57.Text = "3. Gewerbeertrag ausl. Betriebsstätten"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(6, 122)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(265, 13)
        Me.Label58.TabIndex = 43
        Me.Label58.Text = "2a. Gewinnanteile aus Bet. an. inl. KapGes. (>=15%)"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(546, 544)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Zerlegung"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(356, 259)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Übernehmen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Hebsatzzerlegung)
        Me.GroupBox8.Controls.Add(Me.HS1)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Proz6)
        Me.GroupBox8.Controls.Add(Me.VZ6)
        Me.GroupBox8.Controls.Add(Me.AL6)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label69)
        Me.GroupBox8.Controls.Add(Me.VZ5)
        Me.GroupBox8.Controls.Add(Me.VZ4)
        Me.GroupBox8.Controls.Add(Me.VZ3)
        Me.GroupBox8.Controls.Add(Me.VZ2)
        Me.GroupBox8.Controls.Add(Me.VZ1)
        Me.GroupBox8.Controls.Add(Me.AL5)
        Me.GroupBox8.Controls.Add(Me.AL4)
        Me.GroupBox8.Controls.Add(Me.AL3)
        Me.GroupBox8.Controls.Add(Me.AL2)
        Me.GroupBox8.Controls.Add(Me.AL1)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Proz5)
        Me.GroupBox8.Controls.Add(Me.Proz4)
        Me.GroupBox8.Controls.Add(Me.Proz3)
        Me.GroupBox8.Controls.Add(Me.Proz2)
        Me.GroupBox8.Controls.Add(Me.Proz1)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.HS5)
        Me.GroupBox8.Controls.Add(Me.HS4)
        Me.GroupBox8.Controls.Add(Me.HS3)
        Me.GroupBox8.Controls.Add(Me.HS2)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(488, 240)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Zerlegung"
        '
        'Hebsatzzerlegung
        '
        Me.Hebsatzzerlegung.DataType = GetType(Double)
        Me.Hebsatzzerlegung.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebsatzzerlegung.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebsatzzerlegung.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebsatzzerlegung.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Hebsatzzerlegung.EmptyAsNull = True
        Me.Hebsatzzerlegung.Enabled = False
        Me.Hebsatzzerlegung.ErrorInfo.ShowErrorMessage = False
        Me.Hebsatzzerlegung.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hebsatzzerlegung.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Hebsatzzerlegung.Location = New System.Drawing.Point(348, 205)
        Me.Hebsatzzerlegung.MaxLength = 15
        Me.Hebsatzzerlegung.Name = "Hebsatzzerlegung"
        Me.Hebsatzzerlegung.ReadOnly = True
        Me.Hebsatzzerlegung.Size = New System.Drawing.Size(116, 21)
        Me.Hebsatzzerlegung.TabIndex = 108
        Me.Hebsatzzerlegung.Tag = Nothing
        Me.Hebsatzzerlegung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HS1
        '
        Me.HS1.DataType = GetType(Double)
        Me.HS1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS1.EmptyAsNull = True
        Me.HS1.ErrorInfo.ShowErrorMessage = False
        Me.HS1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS1.Location = New System.Drawing.Point(75, 43)
        Me.HS1.MaxLength = 3
        Me.HS1.Name = "HS1"
        Me.HS1.Size = New System.Drawing.Size(85, 21)
        Me.HS1.TabIndex = 35
        Me.HS1.Tag = Nothing
        Me.HS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 208)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(112, 13)
        Me.Label38.TabIndex = 107
        Me.Label38.Text = "gewichteter Hebesatz"
        '
        'Proz6
        '
        Me.Proz6.DataType = GetType(Double)
        Me.Proz6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz6.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz6.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz6.EmptyAsNull = True
        Me.Proz6.Enabled = False
        Me.Proz6.ErrorInfo.ShowErrorMessage = False
        Me.Proz6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz6.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz6.Location = New System.Drawing.Point(348, 178)
        Me.Proz6.MaxLength = 15
        Me.Proz6.Name = "Proz6"
        Me.Proz6.ReadOnly = True
        Me.Proz6.Size = New System.Drawing.Size(116, 21)
        Me.Proz6.TabIndex = 106
        Me.Proz6.Tag = Nothing
        Me.Proz6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VZ6
        '
        Me.VZ6.DataType = GetType(Double)
        Me.VZ6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ6.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ6.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ6.EmptyAsNull = True
        Me.VZ6.Enabled = False
        Me.VZ6.ErrorInfo.ShowErrorMessage = False
        Me.VZ6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ6.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ6.Location = New System.Drawing.Point(257, 178)
        Me.VZ6.MaxLength = 3
        Me.VZ6.Name = "VZ6"
        Me.VZ6.ReadOnly = True
        Me.VZ6.Size = New System.Drawing.Size(85, 21)
        Me.VZ6.TabIndex = 105
        Me.VZ6.Tag = Nothing
        Me.VZ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AL6
        '
        Me.AL6.DataType = GetType(Double)
        Me.AL6.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL6.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL6.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL6.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL6.EmptyAsNull = True
        Me.AL6.Enabled = False
        Me.AL6.ErrorInfo.ShowErrorMessage = False
        Me.AL6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL6.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL6.Location = New System.Drawing.Point(166, 178)
        Me.AL6.MaxLength = 3
        Me.AL6.Name = "AL6"
        Me.AL6.ReadOnly = True
        Me.AL6.Size = New System.Drawing.Size(85, 21)
        Me.AL6.TabIndex = 104
        Me.AL6.Tag = Nothing
        Me.AL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(6, 183)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 13)
        Me.Label36.TabIndex = 103
        Me.Label36.Text = "Summen"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(348, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 13)
        Me.Label40.TabIndex = 102
        Me.Label40.Text = "Gewichtung"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(257, 27)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(85, 13)
        Me.Label70.TabIndex = 101
        Me.Label70.Text = "Vorauszahlung"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(166, 27)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(85, 13)
        Me.Label69.TabIndex = 100
        Me.Label69.Text = "Arbeitslohn"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VZ3
        '
        Me.VZ3.DataType = GetType(Double)
        Me.VZ3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ3.EmptyAsNull = True
        Me.VZ3.ErrorInfo.ShowErrorMessage = False
        Me.VZ3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ3.Location = New System.Drawing.Point(257, 97)
    End Sub

End Class
