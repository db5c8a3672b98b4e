Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeMenüs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.VZ3.MaxLength = 3
        Me.VZ3.Name = "VZ3"
        Me.VZ3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ3.Size = New System.Drawing.Size(85, 21)
        Me.VZ3.TabIndex = 43
        Me.VZ3.Tag = Nothing
        Me.VZ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VZ2.DataType = GetType(Double)
        Me.VZ2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ2.EmptyAsNull = True
        Me.VZ2.ErrorInfo.ShowErrorMessage = False
        Me.VZ2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ2.Location = New System.Drawing.Point(257, 70)
        Me.VZ2.MaxLength = 3
        Me.VZ2.Name = "VZ2"
        Me.VZ2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ2.Size = New System.Drawing.Size(85, 21)
        Me.VZ2.TabIndex = 40
        Me.VZ2.Tag = Nothing
        Me.VZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VZ1.DataType = GetType(Double)
        Me.VZ1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.VZ1.EmptyAsNull = True
        Me.VZ1.ErrorInfo.ShowErrorMessage = False
        Me.VZ1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VZ1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.VZ1.Location = New System.Drawing.Point(257, 43)
        Me.VZ1.MaxLength = 3
        Me.VZ1.Name = "VZ1"
        Me.VZ1.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.VZ1.Size = New System.Drawing.Size(85, 21)
        Me.VZ1.TabIndex = 37
        Me.VZ1.Tag = Nothing
        Me.VZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AL3.DataType = GetType(Double)
        Me.AL3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL3.EmptyAsNull = True
        Me.AL3.ErrorInfo.ShowErrorMessage = False
        Me.AL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL3.Location = New System.Drawing.Point(166, 97)
        Me.AL3.MaxLength = 3
        Me.AL3.Name = "AL3"
        Me.AL3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL3.Size = New System.Drawing.Size(85, 21)
        Me.AL3.TabIndex = 42
        Me.AL3.Tag = Nothing
        Me.AL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AL2.DataType = GetType(Double)
        Me.AL2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL2.EmptyAsNull = True
        Me.AL2.ErrorInfo.ShowErrorMessage = False
        Me.AL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL2.Location = New System.Drawing.Point(166, 70)
        Me.AL2.MaxLength = 3
        Me.AL2.Name = "AL2"
        Me.AL2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL2.Size = New System.Drawing.Size(85, 21)
        Me.AL2.TabIndex = 39
        Me.AL2.Tag = Nothing
        Me.AL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AL1.DataType = GetType(Double)
        Me.AL1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.AL1.EmptyAsNull = True
        Me.AL1.ErrorInfo.ShowErrorMessage = False
        Me.AL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL1.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.AL1.Location = New System.Drawing.Point(166, 43)
        Me.AL1.MaxLength = 3
        Me.AL1.Name = "AL1"
        Me.AL1.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.AL1.Size = New System.Drawing.Size(85, 21)
        Me.AL1.TabIndex = 36
        Me.AL1.Tag = Nothing
        Me.AL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 154)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 13)
        Me.Label66.TabIndex = 89
        Me.Label66.Text = "Gemeinde 5"
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(6, 127)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 13)
        Me.Label65.TabIndex = 88
        Me.Label65.Text = "Gemeinde 4"
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 100)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 13)
        Me.Label35.TabIndex = 87
        Me.Label35.Text = "Gemeinde 3"
        Me.Proz5.DataType = GetType(Double)
        Me.Proz5.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz5.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz5.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz5.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz5.EmptyAsNull = True
        Me.Proz5.Enabled = False
        Me.Proz5.ErrorInfo.ShowErrorMessage = False
        Me.Proz5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz5.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz5.Location = New System.Drawing.Point(348, 151)
        Me.Proz5.MaxLength = 15
        Me.Proz5.Name = "Proz5"
        Me.Proz5.ReadOnly = True
        Me.Proz5.Size = New System.Drawing.Size(116, 21)
        Me.Proz5.TabIndex = 70
        Me.Proz5.Tag = Nothing
        Me.Proz5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Proz4.DataType = GetType(Double)
        Me.Proz4.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz4.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz4.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz4.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz4.EmptyAsNull = True
        Me.Proz4.Enabled = False
        Me.Proz4.ErrorInfo.ShowErrorMessage = False
        Me.Proz4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz4.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz4.Location = New System.Drawing.Point(348, 124)
        Me.Proz4.MaxLength = 15
        Me.Proz4.Name = "Proz4"
        Me.Proz4.ReadOnly = True
        Me.Proz4.Size = New System.Drawing.Size(116, 21)
        Me.Proz4.TabIndex = 69
        Me.Proz4.Tag = Nothing
        Me.Proz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Proz3.DataType = GetType(Double)
        Me.Proz3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz3.EmptyAsNull = True
        Me.Proz3.Enabled = False
        Me.Proz3.ErrorInfo.ShowErrorMessage = False
        Me.Proz3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz3.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz3.Location = New System.Drawing.Point(348, 97)
        Me.Proz3.MaxLength = 15
        Me.Proz3.Name = "Proz3"
        Me.Proz3.ReadOnly = True
        Me.Proz3.Size = New System.Drawing.Size(116, 21)
        Me.Proz3.TabIndex = 68
        Me.Proz3.Tag = Nothing
        Me.Proz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Proz2.DataType = GetType(Double)
        Me.Proz2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz2.EmptyAsNull = True
        Me.Proz2.Enabled = False
        Me.Proz2.ErrorInfo.ShowErrorMessage = False
        Me.Proz2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz2.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz2.Location = New System.Drawing.Point(348, 70)
        Me.Proz2.MaxLength = 15
        Me.Proz2.Name = "Proz2"
        Me.Proz2.ReadOnly = True
        Me.Proz2.Size = New System.Drawing.Size(116, 21)
        Me.Proz2.TabIndex = 67
        Me.Proz2.Tag = Nothing
        Me.Proz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Proz1.DataType = GetType(Double)
        Me.Proz1.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Proz1.EmptyAsNull = True
        Me.Proz1.Enabled = False
        Me.Proz1.ErrorInfo.ShowErrorMessage = False
        Me.Proz1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proz1.FormatType = C1.Win.C1Input.FormatTypeEnum.GeneralNumber
        Me.Proz1.Location = New System.Drawing.Point(348, 43)
        Me.Proz1.MaxLength = 15
        Me.Proz1.Name = "Proz1"
        Me.Proz1.ReadOnly = True
        Me.Proz1.Size = New System.Drawing.Size(116, 21)
        Me.Proz1.TabIndex = 66
        Me.Proz1.Tag = Nothing
        Me.Proz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(75, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(85, 13)
        Me.Label64.TabIndex = 58
        Me.Label64.Text = "Hebesatz"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HS3.DataType = GetType(Double)
        Me.HS3.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS3.EmptyAsNull = True
        Me.HS3.ErrorInfo.ShowErrorMessage = False
        Me.HS3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS3.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS3.Location = New System.Drawing.Point(75, 97)
        Me.HS3.MaxLength = 3
        Me.HS3.Name = "HS3"
        Me.HS3.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS3.Size = New System.Drawing.Size(85, 21)
        Me.HS3.TabIndex = 41
        Me.HS3.Tag = Nothing
        Me.HS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HS2.DataType = GetType(Double)
        Me.HS2.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HS2.EmptyAsNull = True
        Me.HS2.ErrorInfo.ShowErrorMessage = False
        Me.HS2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HS2.FormatType = C1.Win.C1Input.FormatTypeEnum.StandardNumber
        Me.HS2.Location = New System.Drawing.Point(75, 70)
        Me.HS2.MaxLength = 3
        Me.HS2.Name = "HS2"
        Me.HS2.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.HS2.Size = New System.Drawing.Size(85, 21)
        Me.HS2.TabIndex = 38
        Me.HS2.Tag = Nothing
        Me.HS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 73)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(63, 13)
        Me.Label67.TabIndex = 46
        Me.Label67.Text = "Gemeinde 2"
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(6, 46)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(63, 13)
        Me.Label68.TabIndex = 45
        Me.Label68.Text = "Gemeinde 1"
        Me.EG.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.EG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EG.Location = New System.Drawing.Point(10000, 10000)
        Me.EG.Name = "EG"
        Me.EG.Rows.Count = 70
        Me.EG.Rows.DefaultSize = 18
        Me.EG.Size = New System.Drawing.Size(82, 65)
        Me.EG.StyleInfo = resources.GetString("EG.StyleInfo")
        Me.EG.TabIndex = 64
        Me.EG.TabStop = False
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNeu, Me.ToolStripButtonSpeichern, Me.Berechnen, Me.ToolStripButtonDrucken, Me.ToolStripExcel, Me.Export})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 27)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 66
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStripButtonNeu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonNeu.Image = CType(resources.GetObject("ToolStripButtonNeu.Image"), System.Drawing.Image)
        Me.ToolStripButtonNeu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeu.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonNeu.Name = "ToolStripButtonNeu"
        Me.ToolStripButtonNeu.Size = New System.Drawing.Size(50, 24)
        Me.ToolStripButtonNeu.Text = "Neu"
        Me.ToolStripButtonSpeichern.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonSpeichern.Image = CType(resources.GetObject("ToolStripButtonSpeichern.Image"), System.Drawing.Image)
        Me.ToolStripButtonSpeichern.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSpeichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSpeichern.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonSpeichern.Name = "ToolStripButtonSpeichern"
        Me.ToolStripButtonSpeichern.Size = New System.Drawing.Size(78, 24)
        Me.ToolStripButtonSpeichern.Text = "Speichern"
        Me.Berechnen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Berechnen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Berechnen.Image = CType(resources.GetObject("Berechnen.Image"), System.Drawing.Image)
        Me.Berechnen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Berechnen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Berechnen.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.Berechnen.Name = "Berechnen"
        Me.Berechnen.Size = New System.Drawing.Size(82, 24)
        Me.Berechnen.Text = "Berechnen"
        Me.ToolStripButtonDrucken.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonDrucken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButtonDrucken.Image = CType(resources.GetObject("ToolStripButtonDrucken.Image"), System.Drawing.Image)
        Me.ToolStripButtonDrucken.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDrucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDrucken.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripButtonDrucken.Name = "ToolStripButtonDrucken"
        Me.ToolStripButtonDrucken.Size = New System.Drawing.Size(70, 24)
        Me.ToolStripButtonDrucken.Text = "Drucken"
        Me.ToolStripExcel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripExcel.Image = CType(resources.GetObject("ToolStripExcel.Image"), System.Drawing.Image)
        Me.ToolStripExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripExcel.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.ToolStripExcel.Name = "ToolStripExcel"
        Me.ToolStripExcel.Size = New System.Drawing.Size(88, 24)
        Me.ToolStripExcel.Text = "Excel-Export"
        Me.Export.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Export.Image = CType(resources.GetObject("Export.Image"), System.Drawing.Image)
        Me.Export.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Export.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Export.Margin = New System.Windows.Forms.Padding(10, 1, 0, 2)
        Me.Export.Name = "Export"
        Me.Export.Size = New System.Drawing.Size(83, 24)
        Me.Export.Text = "Pdf-Export"
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.BearbeitenToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(953, 24)
        Me.MenuStrip1.TabIndex = 65
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.ToolStripSeparator1, Me.SpeichernUnterToolStripMenuItem, Me.SpeichernUnterToolStripMenuItem1, Me.ToolStripSeparator2, Me.DruckenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem1.Text = "Datei"
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(229, 6)
        Me.SpeichernUnterToolStripMenuItem.Name = "SpeichernUnterToolStripMenuItem"
        Me.SpeichernUnterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernUnterToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.SpeichernUnterToolStripMenuItem.Text = "Speichern"
        Me.SpeichernUnterToolStripMenuItem1.Name = "SpeichernUnterToolStripMenuItem1"
        Me.SpeichernUnterToolStripMenuItem1.ShortcutKeyDisplayString = "Strg+S+Shift"
        Me.SpeichernUnterToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernUnterToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.SpeichernUnterToolStripMenuItem1.Text = "Speichern unter"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(229, 6)
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RückgängigToolStripMenuItem, Me.ToolStripSeparator3, Me.AusschneidenToolStripMenuItem, Me.KopierenToolStripMenuItem, Me.EinfügenToolStripMenuItem})
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.BearbeitenToolStripMenuItem.Text = "Bearbeiten"
        Me.RückgängigToolStripMenuItem.Name = "RückgängigToolStripMenuItem"
        Me.RückgängigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RückgängigToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.RückgängigToolStripMenuItem.Text = "Rückgängig"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(189, 6)
        Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
        Me.AusschneidenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.AusschneidenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AusschneidenToolStripMenuItem.Text = "Ausschneiden"
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        Me.KopierenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.KopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KopierenToolStripMenuItem.Text = "Kopieren"
        Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
        Me.EinfügenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.EinfügenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EinfügenToolStripMenuItem.Text = "Einfügen"
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.ShortcutKeyDisplayString = "F1"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(953, 649)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.EG)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.StatusStrip1)
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.HelpProvider2.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.HelpProvider2.SetShowHelp(Me, False)
        Me.Text = "Form1"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.fg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nabzBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewSt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewSt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gewst5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewSt0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewSt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jahresüberschuss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Köst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stfrE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.GewVerlustvortrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GewertragOrganschaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hebesatz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HinzuI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zwi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zinsfreibetrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SummeH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.HinzuII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sonstigeHinzu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H8E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.abzSpenden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Umsatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Löhne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kürzung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Hebsatzzerlegung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
