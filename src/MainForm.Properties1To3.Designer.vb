Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.obConcreteSections.Location = New System.Drawing.Point(279, 13)
        Me.obConcreteSections.Name = "obConcreteSections"
        Me.obConcreteSections.Size = New System.Drawing.Size(133, 20)
        Me.obConcreteSections.TabIndex = 119
        Me.obConcreteSections.TabStop = True
        Me.obConcreteSections.Text = "Concrete Sections"
        Me.obConcreteSections.UseVisualStyleBackColor = True
        '
        'obSteelSections
        '
        Me.obSteelSections.AutoSize = True
        Me.obSteelSections.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obSteelSections.Location = New System.Drawing.Point(279, 38)
        Me.obSteelSections.Name = "obSteelSections"
        Me.obSteelSections.Size = New System.Drawing.Size(111, 20)
        Me.obSteelSections.TabIndex = 118
        Me.obSteelSections.TabStop = True
        Me.obSteelSections.Text = "Steel Sections"
        Me.obSteelSections.UseVisualStyleBackColor = True
        '
        'comboSS
        '
        Me.comboSS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSS.FormattingEnabled = True
        Me.comboSS.Location = New System.Drawing.Point(183, 75)
        Me.comboSS.Name = "comboSS"
        Me.comboSS.Size = New System.Drawing.Size(216, 24)
        Me.comboSS.TabIndex = 22
        '
        'tbCurrentSection
        '
        Me.tbCurrentSection.AcceptsReturn = True
        Me.tbCurrentSection.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tbCurrentSection.BackColor = System.Drawing.SystemColors.Control
        Me.tbCurrentSection.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCurrentSection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCurrentSection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbCurrentSection.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCurrentSection.Location = New System.Drawing.Point(118, 20)
        Me.tbCurrentSection.Margin = New System.Windows.Forms.Padding(4, 3, 4, 4)
        Me.tbCurrentSection.MaxLength = 0
        Me.tbCurrentSection.MinimumSize = New System.Drawing.Size(45, 20)
        Me.tbCurrentSection.Name = "tbCurrentSection"
        Me.tbCurrentSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCurrentSection.Size = New System.Drawing.Size(71, 15)
        Me.tbCurrentSection.TabIndex = 117
        Me.tbCurrentSection.TabStop = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(8, 21)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(102, 21)
        Me.Label41.TabIndex = 116
        Me.Label41.Text = "Current Section:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbComboType
        '
        Me.lbComboType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbComboType.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbComboType.Location = New System.Drawing.Point(183, 47)
        Me.lbComboType.Name = "lbComboType"
        Me.lbComboType.Size = New System.Drawing.Size(84, 21)
        Me.lbComboType.TabIndex = 18
        Me.lbComboType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbGG8
        '
        Me.tbGG8.AcceptsReturn = True
        Me.tbGG8.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGG8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG8.Location = New System.Drawing.Point(297, 105)
        Me.tbGG8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG8.MaxLength = 0
        Me.tbGG8.Name = "tbGG8"
        Me.tbGG8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG8.Size = New System.Drawing.Size(100, 22)
        Me.tbGG8.TabIndex = 23
        '
        'tbGG_1
        '
        Me.tbGG_1.AcceptsReturn = True
        Me.tbGG_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbGG_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_1.Location = New System.Drawing.Point(297, 134)
        Me.tbGG_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_1.MaxLength = 0
        Me.tbGG_1.Name = "tbGG_1"
        Me.tbGG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_1.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_1.TabIndex = 24
        '
        'tbGG_2
        '
        Me.tbGG_2.AcceptsReturn = True
        Me.tbGG_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbGG_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_2.Location = New System.Drawing.Point(297, 162)
        Me.tbGG_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_2.MaxLength = 0
        Me.tbGG_2.Name = "tbGG_2"
        Me.tbGG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_2.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_2.TabIndex = 25
        '
        'tbGG_3
        '
        Me.tbGG_3.AcceptsReturn = True
        Me.tbGG_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbGG_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_3.Location = New System.Drawing.Point(297, 190)
        Me.tbGG_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_3.MaxLength = 0
        Me.tbGG_3.Name = "tbGG_3"
        Me.tbGG_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_3.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_3.TabIndex = 26
        '
        'tbGG_4
        '
        Me.tbGG_4.AcceptsReturn = True
        Me.tbGG_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbGG_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_4.Location = New System.Drawing.Point(297, 218)
        Me.tbGG_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_4.MaxLength = 0
        Me.tbGG_4.Name = "tbGG_4"
        Me.tbGG_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_4.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_4.TabIndex = 27
        '
        'tbGG_5
        '
        Me.tbGG_5.AcceptsReturn = True
        Me.tbGG_5.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGG_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_5.Location = New System.Drawing.Point(297, 246)
        Me.tbGG_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_5.MaxLength = 0
        Me.tbGG_5.Name = "tbGG_5"
        Me.tbGG_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_5.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_5.TabIndex = 28
        '
        'tbGG_6
        '
        Me.tbGG_6.AcceptsReturn = True
        Me.tbGG_6.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGG_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_6.Location = New System.Drawing.Point(297, 274)
        Me.tbGG_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_6.MaxLength = 0
        Me.tbGG_6.Name = "tbGG_6"
        Me.tbGG_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_6.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_6.TabIndex = 29
        '
        'tbGG_7
        '
        Me.tbGG_7.AcceptsReturn = True
        Me.tbGG_7.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGG_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbGG_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbGG_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbGG_7.Location = New System.Drawing.Point(297, 303)
        Me.tbGG_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbGG_7.MaxLength = 0
        Me.tbGG_7.Name = "tbGG_7"
        Me.tbGG_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbGG_7.Size = New System.Drawing.Size(100, 22)
        Me.tbGG_7.TabIndex = 30
        '
        'tbSG8
        '
        Me.tbSG8.AcceptsReturn = True
        Me.tbSG8.BackColor = System.Drawing.Color.AliceBlue
        Me.tbSG8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG8.Location = New System.Drawing.Point(297, 456)
        Me.tbSG8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG8.MaxLength = 0
        Me.tbSG8.Name = "tbSG8"
        Me.tbSG8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG8.Size = New System.Drawing.Size(100, 22)
        Me.tbSG8.TabIndex = 34
        '
        'tbSG7
        '
        Me.tbSG7.AcceptsReturn = True
        Me.tbSG7.BackColor = System.Drawing.Color.AliceBlue
        Me.tbSG7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG7.Location = New System.Drawing.Point(297, 428)
        Me.tbSG7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG7.MaxLength = 0
        Me.tbSG7.Name = "tbSG7"
        Me.tbSG7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG7.Size = New System.Drawing.Size(100, 22)
        Me.tbSG7.TabIndex = 33
        '
        'tbSG4
        '
        Me.tbSG4.AcceptsReturn = True
        Me.tbSG4.BackColor = System.Drawing.Color.AliceBlue
        Me.tbSG4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG4.Location = New System.Drawing.Point(297, 400)
        Me.tbSG4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG4.MaxLength = 0
        Me.tbSG4.Name = "tbSG4"
        Me.tbSG4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG4.Size = New System.Drawing.Size(100, 22)
        Me.tbSG4.TabIndex = 32
        '
        'tbSG1
        '
        Me.tbSG1.AcceptsReturn = True
        Me.tbSG1.BackColor = System.Drawing.Color.AliceBlue
        Me.tbSG1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG1.Location = New System.Drawing.Point(297, 372)
        Me.tbSG1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG1.MaxLength = 0
        Me.tbSG1.Name = "tbSG1"
        Me.tbSG1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG1.Size = New System.Drawing.Size(100, 22)
        Me.tbSG1.TabIndex = 31
        '
        'Label1_29
        '
        Me.Label1_29.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_29.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_29.Location = New System.Drawing.Point(27, 77)
        Me.Label1_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_29.Name = "Label1_29"
        Me.Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_29.Size = New System.Drawing.Size(149, 21)
        Me.Label1_29.TabIndex = 6
        Me.Label1_29.Text = "Name / Designation:"
        Me.Label1_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG7
        '
        Me.lbGG7.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG7.Location = New System.Drawing.Point(9, 249)
        Me.lbGG7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG7.Name = "lbGG7"
        Me.lbGG7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG7.Size = New System.Drawing.Size(276, 21)
        Me.lbGG7.TabIndex = 11
        Me.lbGG7.Text = "Girder Concrete ""f'c"" (MPa):"
        Me.lbGG7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG8
        '
        Me.lbGG8.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG8.Location = New System.Drawing.Point(15, 278)
        Me.lbGG8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG8.Name = "lbGG8"
        Me.lbGG8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG8.Size = New System.Drawing.Size(270, 21)
        Me.lbGG8.TabIndex = 12
        Me.lbGG8.Text = "Girder Concrete Density (kg/m³):"
        Me.lbGG8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG9
        '
        Me.lbGG9.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG9.Location = New System.Drawing.Point(15, 305)
        Me.lbGG9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG9.Name = "lbGG9"
        Me.lbGG9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG9.Size = New System.Drawing.Size(270, 21)
        Me.lbGG9.TabIndex = 13
        Me.lbGG9.Text = "Girder Concrete at Transfer ""f'ci"" (MPa):"
        Me.lbGG9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_28
        '
        Me.Label1_28.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_28.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_28.Location = New System.Drawing.Point(8, 48)
        Me.Label1_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_28.Name = "Label1_28"
        Me.Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_28.Size = New System.Drawing.Size(168, 21)
        Me.Label1_28.TabIndex = 4
        Me.Label1_28.Text = "Span/Bridge Combination:"
        Me.Label1_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_37
        '
        Me.Label1_37.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_37.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_37.Location = New System.Drawing.Point(75, 459)
        Me.Label1_37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_37.Name = "Label1_37"
        Me.Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_37.Size = New System.Drawing.Size(211, 21)
        Me.Label1_37.TabIndex = 17
        Me.Label1_37.Text = "Deck Concrete Density (kg/m³):"
        Me.Label1_37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_36
        '
        Me.Label1_36.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_36.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_36.Location = New System.Drawing.Point(93, 431)
        Me.Label1_36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_36.Name = "Label1_36"
        Me.Label1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_36.Size = New System.Drawing.Size(193, 21)
        Me.Label1_36.TabIndex = 16
        Me.Label1_36.Text = "Deck Concrete ""f'c"" (MPa):"
        Me.Label1_36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG11
        '
        Me.lbGG11.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG11.Location = New System.Drawing.Point(95, 403)
        Me.lbGG11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG11.Name = "lbGG11"
        Me.lbGG11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG11.Size = New System.Drawing.Size(192, 21)
        Me.lbGG11.TabIndex = 15
        Me.lbGG11.Text = "Deck Depth (cm):"
        Me.lbGG11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG10
        '
        Me.lbGG10.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG10.Location = New System.Drawing.Point(21, 375)
        Me.lbGG10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG10.Name = "lbGG10"
        Me.lbGG10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG10.Size = New System.Drawing.Size(266, 21)
        Me.lbGG10.TabIndex = 14
        Me.lbGG10.Text = "Superstructure Width as per cl.5.5.2 (cm):"
        Me.lbGG10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Prop2
        '
        Me.Prop2.BackColor = System.Drawing.SystemColors.Control
        Me.Prop2.Controls.Add(Me.Label3_11)
        Me.Prop2.Controls.Add(Me.cmdSyncP2)
        Me.Prop2.Controls.Add(Me.gbSuperXSection)
        Me.Prop2.Controls.Add(Me.gbBridgePlatform)
        Me.Prop2.Location = New System.Drawing.Point(4, 46)
        Me.Prop2.Name = "Prop2"
        Me.Prop2.Size = New System.Drawing.Size(718, 566)
        Me.Prop2.TabIndex = 15
        Me.Prop2.Text = "Properties 2"
        '
        'Label3_11
        '
        Me.Label3_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_11.Location = New System.Drawing.Point(134, 528)
        Me.Label3_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_11.Size = New System.Drawing.Size(581, 21)
        Me.Label3_11.TabIndex = 29
        '
        'cmdSyncP2
        '
        Me.cmdSyncP2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncP2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncP2.Enabled = False
        Me.cmdSyncP2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncP2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncP2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncP2.Location = New System.Drawing.Point(9, 521)
        Me.cmdSyncP2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncP2.Name = "cmdSyncP2"
        Me.cmdSyncP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncP2.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncP2.TabIndex = 28
        Me.cmdSyncP2.Text = "Synchronize"
        Me.cmdSyncP2.UseVisualStyleBackColor = False
        '
        'gbSuperXSection
        '
        Me.gbSuperXSection.BackColor = System.Drawing.Color.Transparent
        Me.gbSuperXSection.Controls.Add(Me.Label105)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_33)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_32)
        Me.gbSuperXSection.Controls.Add(Me.Label104)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_23)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_22)
        Me.gbSuperXSection.Controls.Add(Me.Label5)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_13)
        Me.gbSuperXSection.Controls.Add(Me.tbFactors_12)
        Me.gbSuperXSection.Controls.Add(Me.Label1_164)
        Me.gbSuperXSection.Controls.Add(Me.Label1_163)
        Me.gbSuperXSection.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSuperXSection.ForeColor = System.Drawing.Color.Black
        Me.gbSuperXSection.Location = New System.Drawing.Point(9, 28)
        Me.gbSuperXSection.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gbSuperXSection.Name = "gbSuperXSection"
        Me.gbSuperXSection.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gbSuperXSection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbSuperXSection.Size = New System.Drawing.Size(705, 106)
        Me.gbSuperXSection.TabIndex = 23
        Me.gbSuperXSection.TabStop = False
        Me.gbSuperXSection.Text = "Superstructure Cross-Section"
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(533, 14)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(50, 24)
        Me.Label105.TabIndex = 20
        Me.Label105.Text = "Span 3"
        '
        'tbFactors_33
        '
        Me.tbFactors_33.AcceptsReturn = True
        Me.tbFactors_33.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_33.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_33.Location = New System.Drawing.Point(518, 67)
        Me.tbFactors_33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_33.MaxLength = 0
        Me.tbFactors_33.Name = "tbFactors_33"
        Me.tbFactors_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_33.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_33.TabIndex = 19
        '
        'tbFactors_32
        '
        Me.tbFactors_32.AcceptsReturn = True
        Me.tbFactors_32.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_32.Location = New System.Drawing.Point(518, 39)
        Me.tbFactors_32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_32.MaxLength = 0
        Me.tbFactors_32.Name = "tbFactors_32"
        Me.tbFactors_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_32.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_32.TabIndex = 18
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(422, 14)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(50, 24)
        Me.Label104.TabIndex = 17
        Me.Label104.Text = "Span 2"
        '
        'tbFactors_23
        '
        Me.tbFactors_23.AcceptsReturn = True
        Me.tbFactors_23.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_23.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_23.Location = New System.Drawing.Point(411, 67)
        Me.tbFactors_23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_23.MaxLength = 0
        Me.tbFactors_23.Name = "tbFactors_23"
        Me.tbFactors_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_23.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_23.TabIndex = 16
        '
        'tbFactors_22
        '
        Me.tbFactors_22.AcceptsReturn = True
        Me.tbFactors_22.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_22.Location = New System.Drawing.Point(411, 39)
        Me.tbFactors_22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_22.MaxLength = 0
        Me.tbFactors_22.Name = "tbFactors_22"
        Me.tbFactors_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_22.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_22.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(316, 14)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(50, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Span 1"
        '
        'tbFactors_13
        '
        Me.tbFactors_13.AcceptsReturn = True
        Me.tbFactors_13.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_13.Location = New System.Drawing.Point(305, 67)
        Me.tbFactors_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_13.MaxLength = 0
        Me.tbFactors_13.Name = "tbFactors_13"
        Me.tbFactors_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_13.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_13.TabIndex = 12
        '
        'tbFactors_12
        '
        Me.tbFactors_12.AcceptsReturn = True
        Me.tbFactors_12.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_12.Location = New System.Drawing.Point(305, 39)
        Me.tbFactors_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_12.MaxLength = 0
        Me.tbFactors_12.Name = "tbFactors_12"
        Me.tbFactors_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_12.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_12.TabIndex = 11
        '
        'Label1_164
        '
        Me.Label1_164.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_164.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_164.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_164.Location = New System.Drawing.Point(49, 70)
        Me.Label1_164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_164.Name = "Label1_164"
        Me.Label1_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_164.Size = New System.Drawing.Size(248, 21)
        Me.Label1_164.TabIndex = 10
        Me.Label1_164.Text = "Overhang length of deck ""Sc"" (m):"
        Me.Label1_164.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_163
        '
        Me.Label1_163.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_163.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_163.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_163.Location = New System.Drawing.Point(17, 42)
        Me.Label1_163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_163.Name = "Label1_163"
        Me.Label1_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_163.Size = New System.Drawing.Size(280, 21)
        Me.Label1_163.TabIndex = 9
        Me.Label1_163.Text = "Spacing of girders or voided slab webs ""S"" (m):"
        Me.Label1_163.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbBridgePlatform
        '
        Me.gbBridgePlatform.Controls.Add(Me.Label6)
        Me.gbBridgePlatform.Controls.Add(Me.tbFactors_1)
        Me.gbBridgePlatform.Controls.Add(Me.Label1_161)
        Me.gbBridgePlatform.Controls.Add(Me.Label1_162)
        Me.gbBridgePlatform.Controls.Add(Me.tbFactors_0)
        Me.gbBridgePlatform.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBridgePlatform.ForeColor = System.Drawing.Color.Black
        Me.gbBridgePlatform.Location = New System.Drawing.Point(9, 183)
        Me.gbBridgePlatform.Name = "gbBridgePlatform"
        Me.gbBridgePlatform.Size = New System.Drawing.Size(705, 148)
        Me.gbBridgePlatform.TabIndex = 24
        Me.gbBridgePlatform.TabStop = False
        Me.gbBridgePlatform.Text = "Bridge Platform"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(315, 13)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(343, 24)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Bridge Platform Properties are Identical for All Spans"
        '
        'tbFactors_1
        '
        Me.tbFactors_1.AcceptsReturn = True
        Me.tbFactors_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_1.Location = New System.Drawing.Point(411, 84)
        Me.tbFactors_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_1.MaxLength = 0
        Me.tbFactors_1.Name = "tbFactors_1"
        Me.tbFactors_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_1.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_1.TabIndex = 15
        '
        'Label1_161
        '
        Me.Label1_161.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_161.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_161.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_161.Location = New System.Drawing.Point(88, 43)
        Me.Label1_161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_161.Name = "Label1_161"
        Me.Label1_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_161.Size = New System.Drawing.Size(315, 35)
        Me.Label1_161.TabIndex = 7
        Me.Label1_161.Text = "Center of exterior ""travelled"" lane to adjacent outside face of barrier (m):"
        Me.Label1_161.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_162
        '
        Me.Label1_162.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_162.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_162.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_162.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_162.Location = New System.Drawing.Point(73, 86)
        Me.Label1_162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_162.Name = "Label1_162"
        Me.Label1_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_162.Size = New System.Drawing.Size(330, 21)
        Me.Label1_162.TabIndex = 8
        Me.Label1_162.Text = "Distance between curb or barrier faces ""Wc"" (m):"
        Me.Label1_162.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFactors_0
        '
        Me.tbFactors_0.AcceptsReturn = True
        Me.tbFactors_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbFactors_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFactors_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFactors_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFactors_0.Location = New System.Drawing.Point(411, 56)
        Me.tbFactors_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFactors_0.MaxLength = 0
        Me.tbFactors_0.Name = "tbFactors_0"
        Me.tbFactors_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFactors_0.Size = New System.Drawing.Size(91, 22)
        Me.tbFactors_0.TabIndex = 14
        '
        'Prop3
        '
        Me.Prop3.BackColor = System.Drawing.SystemColors.Control
        Me.Prop3.Controls.Add(Me.Frame1_5)
        Me.Prop3.Controls.Add(Me.cmdSyncP3)
        Me.Prop3.Controls.Add(Me.Label3_4)
        Me.Prop3.Location = New System.Drawing.Point(4, 46)
        Me.Prop3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Prop3.Name = "Prop3"
        Me.Prop3.Size = New System.Drawing.Size(718, 566)
        Me.Prop3.TabIndex = 5
        Me.Prop3.Text = "Properties 3"
        '
        'Frame1_5
        '
        Me.Frame1_5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_5.Controls.Add(Me.cmbRPPname)
        Me.Frame1_5.Controls.Add(Me.cmbLPPname)
        Me.Frame1_5.Controls.Add(Me.cmbRAPname)
        Me.Frame1_5.Controls.Add(Me.cmbLAPname)
        Me.Frame1_5.Controls.Add(Me.tbLAbutThickB)
        Me.Frame1_5.Controls.Add(Me.tbRAbutThickB)
        Me.Frame1_5.Controls.Add(Me.Label24)
        Me.Frame1_5.Controls.Add(Me.Label14)
        Me.Frame1_5.Controls.Add(Me.tbLAPcount)
        Me.Frame1_5.Controls.Add(Me.tbRAPcount)
        Me.Frame1_5.Controls.Add(Me.tbLPPcount)
        Me.Frame1_5.Controls.Add(Me.tbRPPcount)
        Me.Frame1_5.Controls.Add(Me.Label13)
        Me.Frame1_5.Controls.Add(Me.Label12)
        Me.Frame1_5.Controls.Add(Me.Panel24)
        Me.Frame1_5.Controls.Add(Me.Panel23)
        Me.Frame1_5.Controls.Add(Me.Panel22)
        Me.Frame1_5.Controls.Add(Me.Panel21)
        Me.Frame1_5.Controls.Add(Me.tbLAbutSCount)
        Me.Frame1_5.Controls.Add(Me.tbLAbutThick)
        Me.Frame1_5.Controls.Add(Me.tbLAbutWidth)
        Me.Frame1_5.Controls.Add(Me.tbLAbutRadius)
        Me.Frame1_5.Controls.Add(Me.tbAbutPilesLMI)
        Me.Frame1_5.Controls.Add(Me.tbRAbutSCount)
        Me.Frame1_5.Controls.Add(Me.tbRAbutThick)
        Me.Frame1_5.Controls.Add(Me.tbRAbutWidth)
        Me.Frame1_5.Controls.Add(Me.tbRAbutRadius)
        Me.Frame1_5.Controls.Add(Me.tbAbutPilesRMI)
        Me.Frame1_5.Controls.Add(Me.tbLPierSCount)
        Me.Frame1_5.Controls.Add(Me.tbLPierThick)
        Me.Frame1_5.Controls.Add(Me.tbLPierWidth)
        Me.Frame1_5.Controls.Add(Me.tbLPierRadius)
        Me.Frame1_5.Controls.Add(Me.tbPierPilesLMI)
        Me.Frame1_5.Controls.Add(Me.tbRPierSCount)
        Me.Frame1_5.Controls.Add(Me.tbRPierThick)
        Me.Frame1_5.Controls.Add(Me.tbRPierWidth)
        Me.Frame1_5.Controls.Add(Me.tbRPierRadius)
        Me.Frame1_5.Controls.Add(Me.tbPierPilesRMI)
        Me.Frame1_5.Controls.Add(Me.tbPilesE)
        Me.Frame1_5.Controls.Add(Me.tbAG7)
        Me.Frame1_5.Controls.Add(Me.tbAG8)
        Me.Frame1_5.Controls.Add(Me.Label1_38)
        Me.Frame1_5.Controls.Add(Me.Label1_42)
        Me.Frame1_5.Controls.Add(Me.Label1_43)
        Me.Frame1_5.Controls.Add(Me.Label1_44)
        Me.Frame1_5.Controls.Add(Me.Label1_45)
        Me.Frame1_5.Controls.Add(Me.Label1_46)
        Me.Frame1_5.Controls.Add(Me.Label1_39)
        Me.Frame1_5.Controls.Add(Me.Label1_40)
        Me.Frame1_5.Controls.Add(Me.Label1_41)
        Me.Frame1_5.Controls.Add(Me.Label1_47)
        Me.Frame1_5.Controls.Add(Me.Label1_48)
        Me.Frame1_5.Controls.Add(Me.Label1_49)
        Me.Frame1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_5.Location = New System.Drawing.Point(9, 17)
        Me.Frame1_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_5.Name = "Frame1_5"
        Me.Frame1_5.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_5.Size = New System.Drawing.Size(706, 500)
        Me.Frame1_5.TabIndex = 0
        Me.Frame1_5.TabStop = False
        Me.Frame1_5.Text = "Substructure Section Properties"
        '
        'cmbRPPname
        '
        Me.cmbRPPname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRPPname.FormattingEnabled = True
        Me.cmbRPPname.Location = New System.Drawing.Point(537, 363)
        Me.cmbRPPname.Name = "cmbRPPname"
        Me.cmbRPPname.Size = New System.Drawing.Size(109, 23)
        Me.cmbRPPname.TabIndex = 45
        '
        'cmbLPPname
        '
        Me.cmbLPPname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLPPname.FormattingEnabled = True
        Me.cmbLPPname.Location = New System.Drawing.Point(418, 364)
        Me.cmbLPPname.Name = "cmbLPPname"
        Me.cmbLPPname.Size = New System.Drawing.Size(109, 23)
        Me.cmbLPPname.TabIndex = 42
        '
        'cmbRAPname
        '
        Me.cmbRAPname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRAPname.FormattingEnabled = True
        Me.cmbRAPname.Location = New System.Drawing.Point(298, 364)
        Me.cmbRAPname.Name = "cmbRAPname"
        Me.cmbRAPname.Size = New System.Drawing.Size(109, 23)
        Me.cmbRAPname.TabIndex = 39
        '
        'cmbLAPname
        '
        Me.cmbLAPname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLAPname.FormattingEnabled = True
        Me.cmbLAPname.Location = New System.Drawing.Point(176, 364)
        Me.cmbLAPname.Name = "cmbLAPname"
        Me.cmbLAPname.Size = New System.Drawing.Size(109, 23)
        Me.cmbLAPname.TabIndex = 36
        '
        'tbLAbutThickB
        '
        Me.tbLAbutThickB.AcceptsReturn = True
        Me.tbLAbutThickB.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAbutThickB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAbutThickB.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAbutThickB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAbutThickB.Location = New System.Drawing.Point(176, 170)
        Me.tbLAbutThickB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAbutThickB.MaxLength = 0
        Me.tbLAbutThickB.Name = "tbLAbutThickB"
        Me.tbLAbutThickB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAbutThickB.Size = New System.Drawing.Size(72, 22)
        Me.tbLAbutThickB.TabIndex = 8
        '
        'tbRAbutThickB
        '
        Me.tbRAbutThickB.AcceptsReturn = True
        Me.tbRAbutThickB.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAbutThickB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAbutThickB.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAbutThickB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAbutThickB.Location = New System.Drawing.Point(298, 171)
        Me.tbRAbutThickB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAbutThickB.MaxLength = 0
        Me.tbRAbutThickB.Name = "tbRAbutThickB"
        Me.tbRAbutThickB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAbutThickB.Size = New System.Drawing.Size(72, 22)
        Me.tbRAbutThickB.TabIndex = 14
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(12, 173)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(157, 21)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Thickness Bottom (cm):"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 369)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(156, 15)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Name/Designation:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbLAPcount
        '
        Me.tbLAPcount.AcceptsReturn = True
        Me.tbLAPcount.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAPcount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAPcount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAPcount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAPcount.Location = New System.Drawing.Point(176, 393)
        Me.tbLAPcount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAPcount.MaxLength = 0
        Me.tbLAPcount.Name = "tbLAPcount"
        Me.tbLAPcount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAPcount.Size = New System.Drawing.Size(73, 22)
        Me.tbLAPcount.TabIndex = 37
        '
        'tbRAPcount
        '
        Me.tbRAPcount.AcceptsReturn = True
        Me.tbRAPcount.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAPcount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAPcount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAPcount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAPcount.Location = New System.Drawing.Point(298, 394)
        Me.tbRAPcount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAPcount.MaxLength = 0
        Me.tbRAPcount.Name = "tbRAPcount"
        Me.tbRAPcount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAPcount.Size = New System.Drawing.Size(73, 22)
        Me.tbRAPcount.TabIndex = 40
        '
        'tbLPPcount
        '
        Me.tbLPPcount.AcceptsReturn = True
        Me.tbLPPcount.BackColor = System.Drawing.SystemColors.Window
        Me.tbLPPcount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLPPcount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLPPcount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLPPcount.Location = New System.Drawing.Point(418, 393)
        Me.tbLPPcount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLPPcount.MaxLength = 0
        Me.tbLPPcount.Name = "tbLPPcount"
        Me.tbLPPcount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLPPcount.Size = New System.Drawing.Size(72, 22)
        Me.tbLPPcount.TabIndex = 43
        '
        'tbRPPcount
        '
        Me.tbRPPcount.AcceptsReturn = True
        Me.tbRPPcount.BackColor = System.Drawing.SystemColors.Window
        Me.tbRPPcount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRPPcount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRPPcount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRPPcount.Location = New System.Drawing.Point(537, 393)
        Me.tbRPPcount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRPPcount.MaxLength = 0
        Me.tbRPPcount.Name = "tbRPPcount"
        Me.tbRPPcount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRPPcount.Size = New System.Drawing.Size(72, 22)
        Me.tbRPPcount.TabIndex = 46
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 397)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(156, 15)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Number of Piles:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 334)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Pile Properties"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.obRPierCirc)
        Me.Panel24.Controls.Add(Me.obRPierRect)
        Me.Panel24.Location = New System.Drawing.Point(537, 80)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(109, 55)
        Me.Panel24.TabIndex = 24
        '
        'obRPierCirc
        '
        Me.obRPierCirc.AutoSize = True
        Me.obRPierCirc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obRPierCirc.Location = New System.Drawing.Point(3, 32)
        Me.obRPierCirc.Name = "obRPierCirc"
        Me.obRPierCirc.Size = New System.Drawing.Size(70, 20)
        Me.obRPierCirc.TabIndex = 1
        Me.obRPierCirc.TabStop = True
        Me.obRPierCirc.Text = "Circular"
        Me.obRPierCirc.UseVisualStyleBackColor = True
        '
        'obRPierRect
        '
        Me.obRPierRect.AutoSize = True
        Me.obRPierRect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obRPierRect.Location = New System.Drawing.Point(3, 4)
        Me.obRPierRect.Name = "obRPierRect"
        Me.obRPierRect.Size = New System.Drawing.Size(95, 20)
        Me.obRPierRect.TabIndex = 0
        Me.obRPierRect.TabStop = True
        Me.obRPierRect.Text = "Rectangular"
        Me.obRPierRect.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.obLPierCirc)
        Me.Panel23.Controls.Add(Me.obLPierRect)
        Me.Panel23.Location = New System.Drawing.Point(418, 80)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(109, 55)
        Me.Panel23.TabIndex = 18
        '
        'obLPierCirc
        '
        Me.obLPierCirc.AutoSize = True
        Me.obLPierCirc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLPierCirc.Location = New System.Drawing.Point(3, 32)
        Me.obLPierCirc.Name = "obLPierCirc"
        Me.obLPierCirc.Size = New System.Drawing.Size(70, 20)
        Me.obLPierCirc.TabIndex = 1
        Me.obLPierCirc.TabStop = True
        Me.obLPierCirc.Text = "Circular"
        Me.obLPierCirc.UseVisualStyleBackColor = True
        '
        'obLPierRect
        '
        Me.obLPierRect.AutoSize = True
        Me.obLPierRect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLPierRect.Location = New System.Drawing.Point(3, 4)
        Me.obLPierRect.Name = "obLPierRect"
        Me.obLPierRect.Size = New System.Drawing.Size(95, 20)
        Me.obLPierRect.TabIndex = 0
        Me.obLPierRect.TabStop = True
        Me.obLPierRect.Text = "Rectangular"
        Me.obLPierRect.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.obRAbutCirc)
        Me.Panel22.Controls.Add(Me.obRAbutRect)
        Me.Panel22.Location = New System.Drawing.Point(298, 80)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(109, 55)
        Me.Panel22.TabIndex = 12
        '
        'obRAbutCirc
        '
        Me.obRAbutCirc.AutoSize = True
        Me.obRAbutCirc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obRAbutCirc.Location = New System.Drawing.Point(3, 32)
        Me.obRAbutCirc.Name = "obRAbutCirc"
        Me.obRAbutCirc.Size = New System.Drawing.Size(70, 20)
        Me.obRAbutCirc.TabIndex = 1
        Me.obRAbutCirc.TabStop = True
        Me.obRAbutCirc.Text = "Circular"
        Me.obRAbutCirc.UseVisualStyleBackColor = True
        '
        'obRAbutRect
        '
        Me.obRAbutRect.AutoSize = True
        Me.obRAbutRect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obRAbutRect.Location = New System.Drawing.Point(3, 4)
        Me.obRAbutRect.Name = "obRAbutRect"
        Me.obRAbutRect.Size = New System.Drawing.Size(95, 20)
        Me.obRAbutRect.TabIndex = 0
        Me.obRAbutRect.TabStop = True
        Me.obRAbutRect.Text = "Rectangular"
        Me.obRAbutRect.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.obLAbutCirc)
        Me.Panel21.Controls.Add(Me.obLAbutRect)
        Me.Panel21.Location = New System.Drawing.Point(176, 80)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(109, 55)
        Me.Panel21.TabIndex = 6
        '
        'obLAbutCirc
        '
        Me.obLAbutCirc.AutoSize = True
        Me.obLAbutCirc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLAbutCirc.Location = New System.Drawing.Point(3, 32)
        Me.obLAbutCirc.Name = "obLAbutCirc"
        Me.obLAbutCirc.Size = New System.Drawing.Size(70, 20)
        Me.obLAbutCirc.TabIndex = 1
        Me.obLAbutCirc.TabStop = True
        Me.obLAbutCirc.Text = "Circular"
        Me.obLAbutCirc.UseVisualStyleBackColor = True
        '
        'obLAbutRect
        '
        Me.obLAbutRect.AutoSize = True
        Me.obLAbutRect.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLAbutRect.Location = New System.Drawing.Point(3, 4)
        Me.obLAbutRect.Name = "obLAbutRect"
        Me.obLAbutRect.Size = New System.Drawing.Size(95, 20)
        Me.obLAbutRect.TabIndex = 0
        Me.obLAbutRect.TabStop = True
        Me.obLAbutRect.Text = "Rectangular"
        Me.obLAbutRect.UseVisualStyleBackColor = True
        '
        'tbLAbutSCount
        '
        Me.tbLAbutSCount.AcceptsReturn = True
        Me.tbLAbutSCount.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAbutSCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAbutSCount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAbutSCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAbutSCount.Location = New System.Drawing.Point(176, 48)
        Me.tbLAbutSCount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAbutSCount.MaxLength = 0
        Me.tbLAbutSCount.Name = "tbLAbutSCount"
        Me.tbLAbutSCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAbutSCount.Size = New System.Drawing.Size(72, 22)
        Me.tbLAbutSCount.TabIndex = 5
        '
        'tbLAbutThick
        '
        Me.tbLAbutThick.AcceptsReturn = True
        Me.tbLAbutThick.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAbutThick.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAbutThick.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAbutThick.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAbutThick.Location = New System.Drawing.Point(176, 141)
        Me.tbLAbutThick.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAbutThick.MaxLength = 0
        Me.tbLAbutThick.Name = "tbLAbutThick"
        Me.tbLAbutThick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAbutThick.Size = New System.Drawing.Size(72, 22)
        Me.tbLAbutThick.TabIndex = 7
        '
        'tbLAbutWidth
        '
        Me.tbLAbutWidth.AcceptsReturn = True
        Me.tbLAbutWidth.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAbutWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAbutWidth.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAbutWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAbutWidth.Location = New System.Drawing.Point(176, 199)
        Me.tbLAbutWidth.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAbutWidth.MaxLength = 0
        Me.tbLAbutWidth.Name = "tbLAbutWidth"
        Me.tbLAbutWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAbutWidth.Size = New System.Drawing.Size(72, 22)
        Me.tbLAbutWidth.TabIndex = 8
        '
        'tbLAbutRadius
        '
        Me.tbLAbutRadius.AcceptsReturn = True
        Me.tbLAbutRadius.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAbutRadius.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAbutRadius.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAbutRadius.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAbutRadius.Location = New System.Drawing.Point(176, 227)
        Me.tbLAbutRadius.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAbutRadius.MaxLength = 0
        Me.tbLAbutRadius.Name = "tbLAbutRadius"
        Me.tbLAbutRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAbutRadius.Size = New System.Drawing.Size(72, 22)
        Me.tbLAbutRadius.TabIndex = 9
        '
        'tbAbutPilesLMI
        '
        Me.tbAbutPilesLMI.AcceptsReturn = True
        Me.tbAbutPilesLMI.BackColor = System.Drawing.SystemColors.Window
        Me.tbAbutPilesLMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAbutPilesLMI.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAbutPilesLMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAbutPilesLMI.Location = New System.Drawing.Point(176, 421)
        Me.tbAbutPilesLMI.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAbutPilesLMI.MaxLength = 0
        Me.tbAbutPilesLMI.Name = "tbAbutPilesLMI"
        Me.tbAbutPilesLMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAbutPilesLMI.Size = New System.Drawing.Size(99, 22)
        Me.tbAbutPilesLMI.TabIndex = 38
        '
        'tbRAbutSCount
        '
        Me.tbRAbutSCount.AcceptsReturn = True
        Me.tbRAbutSCount.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAbutSCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAbutSCount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAbutSCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAbutSCount.Location = New System.Drawing.Point(298, 50)
        Me.tbRAbutSCount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAbutSCount.MaxLength = 0
        Me.tbRAbutSCount.Name = "tbRAbutSCount"
        Me.tbRAbutSCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAbutSCount.Size = New System.Drawing.Size(72, 22)
        Me.tbRAbutSCount.TabIndex = 11
        '
        'tbRAbutThick
        '
        Me.tbRAbutThick.AcceptsReturn = True
        Me.tbRAbutThick.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAbutThick.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAbutThick.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAbutThick.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAbutThick.Location = New System.Drawing.Point(298, 142)
        Me.tbRAbutThick.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAbutThick.MaxLength = 0
        Me.tbRAbutThick.Name = "tbRAbutThick"
        Me.tbRAbutThick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAbutThick.Size = New System.Drawing.Size(72, 22)
        Me.tbRAbutThick.TabIndex = 13
        '
        'tbRAbutWidth
        '
        Me.tbRAbutWidth.AcceptsReturn = True
    End Sub

End Class
