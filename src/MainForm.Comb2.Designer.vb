Partial Friend Class MainForm
    Inherits Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.Comb2.Controls.Add(Me.gbQuake2)
        Me.Comb2.Controls.Add(Me.cmdClearC2)
        Me.Comb2.Controls.Add(Me.lbComb2Progress)
        Me.Comb2.Controls.Add(Me.gbDiffS2)
        Me.Comb2.Controls.Add(Me.gbLive2)
        Me.Comb2.Controls.Add(Me.gbWind2)
        Me.Comb2.Controls.Add(Me.gbKLoads)
        Me.Comb2.Controls.Add(Me.gbDead2)
        Me.Comb2.Controls.Add(Me.gbSID2)
        Me.Comb2.Controls.Add(Me.gbSoil2)
        Me.Comb2.Controls.Add(Me.cmdComb2Default)
        Me.Comb2.Controls.Add(Me.cmdComb2Print)
        Me.Comb2.Controls.Add(Me.cmdComb2Run)
        Me.Comb2.Controls.Add(Me.GroupBox19)
        Me.Comb2.Controls.Add(Me.GroupBox18)
        Me.Comb2.Location = New System.Drawing.Point(4, 46)
        Me.Comb2.Name = "Comb2"
        Me.Comb2.Size = New System.Drawing.Size(718, 566)
        Me.Comb2.TabIndex = 13
        Me.Comb2.Text = "Comb. 2"
        '
        'cbSubPileOnly
        '
        Me.cbSubPileOnly.AutoSize = True
        Me.cbSubPileOnly.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubPileOnly.Location = New System.Drawing.Point(284, 471)
        Me.cbSubPileOnly.Name = "cbSubPileOnly"
        Me.cbSubPileOnly.Size = New System.Drawing.Size(215, 20)
        Me.cbSubPileOnly.TabIndex = 126
        Me.cbSubPileOnly.Text = "Substructure / Pile Results only "
        Me.cbSubPileOnly.UseVisualStyleBackColor = True
        '
        'gbQuake2
        '
        Me.gbQuake2.Controls.Add(Me.Label86)
        Me.gbQuake2.Controls.Add(Me.tbFQ)
        Me.gbQuake2.ForeColor = System.Drawing.Color.Black
        Me.gbQuake2.Location = New System.Drawing.Point(535, 415)
        Me.gbQuake2.Name = "gbQuake2"
        Me.gbQuake2.Size = New System.Drawing.Size(173, 48)
        Me.gbQuake2.TabIndex = 125
        Me.gbQuake2.TabStop = False
        Me.gbQuake2.Text = "Earthquake"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.Control
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(34, 22)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(57, 21)
        Me.Label86.TabIndex = 107
        Me.Label86.Text = "ULS 5:"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFQ
        '
        Me.tbFQ.AcceptsReturn = True
        Me.tbFQ.BackColor = System.Drawing.SystemColors.Window
        Me.tbFQ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFQ.Enabled = False
        Me.tbFQ.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFQ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFQ.Location = New System.Drawing.Point(98, 19)
        Me.tbFQ.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFQ.MaxLength = 0
        Me.tbFQ.Name = "tbFQ"
        Me.tbFQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFQ.Size = New System.Drawing.Size(35, 22)
        Me.tbFQ.TabIndex = 106
        '
        'cmdClearC2
        '
        Me.cmdClearC2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearC2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdClearC2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClearC2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdClearC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearC2.Location = New System.Drawing.Point(316, 526)
        Me.cmdClearC2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdClearC2.Name = "cmdClearC2"
        Me.cmdClearC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearC2.Size = New System.Drawing.Size(84, 30)
        Me.cmdClearC2.TabIndex = 124
        Me.cmdClearC2.Text = "Clear"
        Me.cmdClearC2.UseVisualStyleBackColor = False
        '
        'lbComb2Progress
        '
        Me.lbComb2Progress.BackColor = System.Drawing.SystemColors.Control
        Me.lbComb2Progress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbComb2Progress.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbComb2Progress.ForeColor = System.Drawing.Color.Red
        Me.lbComb2Progress.Location = New System.Drawing.Point(267, 499)
        Me.lbComb2Progress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbComb2Progress.Name = "lbComb2Progress"
        Me.lbComb2Progress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbComb2Progress.Size = New System.Drawing.Size(442, 21)
        Me.lbComb2Progress.TabIndex = 123
        '
        'gbDiffS2
        '
        Me.gbDiffS2.Controls.Add(Me.tbFDS)
        Me.gbDiffS2.ForeColor = System.Drawing.Color.Black
        Me.gbDiffS2.Location = New System.Drawing.Point(266, 415)
        Me.gbDiffS2.Name = "gbDiffS2"
        Me.gbDiffS2.Size = New System.Drawing.Size(252, 47)
        Me.gbDiffS2.TabIndex = 122
        Me.gbDiffS2.TabStop = False
        Me.gbDiffS2.Text = "Differential Settlement"
        '
        'tbFDS
        '
        Me.tbFDS.AcceptsReturn = True
        Me.tbFDS.BackColor = System.Drawing.SystemColors.Window
        Me.tbFDS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFDS.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFDS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFDS.Location = New System.Drawing.Point(168, 15)
        Me.tbFDS.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFDS.MaxLength = 0
        Me.tbFDS.Name = "tbFDS"
        Me.tbFDS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFDS.Size = New System.Drawing.Size(35, 22)
        Me.tbFDS.TabIndex = 101
        '
        'gbLive2
        '
        Me.gbLive2.Controls.Add(Me.cbMLF2)
        Me.gbLive2.Controls.Add(Me.cbInclBraking2)
        Me.gbLive2.Controls.Add(Me.lbC2L3)
        Me.gbLive2.Controls.Add(Me.tbFL32)
        Me.gbLive2.Controls.Add(Me.lbC2L2)
        Me.gbLive2.Controls.Add(Me.tbFL22)
        Me.gbLive2.Controls.Add(Me.lbC2L1)
        Me.gbLive2.Controls.Add(Me.tbFL12)
        Me.gbLive2.ForeColor = System.Drawing.Color.Black
        Me.gbLive2.Location = New System.Drawing.Point(535, 8)
        Me.gbLive2.Name = "gbLive2"
        Me.gbLive2.Size = New System.Drawing.Size(173, 148)
        Me.gbLive2.TabIndex = 121
        Me.gbLive2.TabStop = False
        Me.gbLive2.Text = "Live"
        '
        'cbMLF2
        '
        Me.cbMLF2.AutoSize = True
        Me.cbMLF2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMLF2.Location = New System.Drawing.Point(17, 124)
        Me.cbMLF2.Name = "cbMLF2"
        Me.cbMLF2.Size = New System.Drawing.Size(151, 20)
        Me.cbMLF2.TabIndex = 78
        Me.cbMLF2.Text = "Use Multi-lane Factor"
        Me.cbMLF2.UseVisualStyleBackColor = True
        '
        'cbInclBraking2
        '
        Me.cbInclBraking2.AutoSize = True
        Me.cbInclBraking2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInclBraking2.Location = New System.Drawing.Point(17, 100)
        Me.cbInclBraking2.Name = "cbInclBraking2"
        Me.cbInclBraking2.Size = New System.Drawing.Size(116, 20)
        Me.cbInclBraking2.TabIndex = 77
        Me.cbInclBraking2.Text = "Include Braking"
        Me.cbInclBraking2.UseVisualStyleBackColor = True
        '
        'lbC2L3
        '
        Me.lbC2L3.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2L3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2L3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2L3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2L3.Location = New System.Drawing.Point(34, 73)
        Me.lbC2L3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2L3.Name = "lbC2L3"
        Me.lbC2L3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2L3.Size = New System.Drawing.Size(57, 21)
        Me.lbC2L3.TabIndex = 76
        Me.lbC2L3.Text = "ULS 3:"
        Me.lbC2L3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFL32
        '
        Me.tbFL32.AcceptsReturn = True
        Me.tbFL32.BackColor = System.Drawing.SystemColors.Window
        Me.tbFL32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFL32.Enabled = False
        Me.tbFL32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFL32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFL32.Location = New System.Drawing.Point(97, 70)
        Me.tbFL32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFL32.MaxLength = 0
        Me.tbFL32.Name = "tbFL32"
        Me.tbFL32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFL32.Size = New System.Drawing.Size(58, 22)
        Me.tbFL32.TabIndex = 75
        '
        'lbC2L2
        '
        Me.lbC2L2.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2L2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2L2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2L2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2L2.Location = New System.Drawing.Point(34, 45)
        Me.lbC2L2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2L2.Name = "lbC2L2"
        Me.lbC2L2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2L2.Size = New System.Drawing.Size(57, 21)
        Me.lbC2L2.TabIndex = 74
        Me.lbC2L2.Text = "ULS 2:"
        Me.lbC2L2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFL22
        '
        Me.tbFL22.AcceptsReturn = True
        Me.tbFL22.BackColor = System.Drawing.SystemColors.Window
        Me.tbFL22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFL22.Enabled = False
        Me.tbFL22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFL22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFL22.Location = New System.Drawing.Point(97, 42)
        Me.tbFL22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFL22.MaxLength = 0
        Me.tbFL22.Name = "tbFL22"
        Me.tbFL22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFL22.Size = New System.Drawing.Size(58, 22)
        Me.tbFL22.TabIndex = 73
        '
        'lbC2L1
        '
        Me.lbC2L1.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2L1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2L1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2L1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2L1.Location = New System.Drawing.Point(34, 17)
        Me.lbC2L1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2L1.Name = "lbC2L1"
        Me.lbC2L1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2L1.Size = New System.Drawing.Size(57, 21)
        Me.lbC2L1.TabIndex = 72
        Me.lbC2L1.Text = "ULS 1:"
        Me.lbC2L1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFL12
        '
        Me.tbFL12.AcceptsReturn = True
        Me.tbFL12.BackColor = System.Drawing.SystemColors.Window
        Me.tbFL12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFL12.Enabled = False
        Me.tbFL12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFL12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFL12.Location = New System.Drawing.Point(97, 14)
        Me.tbFL12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFL12.MaxLength = 0
        Me.tbFL12.Name = "tbFL12"
        Me.tbFL12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFL12.Size = New System.Drawing.Size(58, 22)
        Me.tbFL12.TabIndex = 71
        '
        'gbWind2
        '
        Me.gbWind2.Controls.Add(Me.lbC2W2)
        Me.gbWind2.Controls.Add(Me.tbFW4)
        Me.gbWind2.Controls.Add(Me.lbC2W1)
        Me.gbWind2.Controls.Add(Me.tbFW3)
        Me.gbWind2.ForeColor = System.Drawing.Color.Black
        Me.gbWind2.Location = New System.Drawing.Point(535, 162)
        Me.gbWind2.Name = "gbWind2"
        Me.gbWind2.Size = New System.Drawing.Size(174, 80)
        Me.gbWind2.TabIndex = 120
        Me.gbWind2.TabStop = False
        Me.gbWind2.Text = "Wind"
        '
        'lbC2W2
        '
        Me.lbC2W2.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2W2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2W2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2W2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2W2.Location = New System.Drawing.Point(34, 52)
        Me.lbC2W2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2W2.Name = "lbC2W2"
        Me.lbC2W2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2W2.Size = New System.Drawing.Size(57, 21)
        Me.lbC2W2.TabIndex = 109
        Me.lbC2W2.Text = "ULS 4:"
        Me.lbC2W2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFW4
        '
        Me.tbFW4.AcceptsReturn = True
        Me.tbFW4.BackColor = System.Drawing.SystemColors.Window
        Me.tbFW4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFW4.Enabled = False
        Me.tbFW4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFW4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFW4.Location = New System.Drawing.Point(97, 49)
        Me.tbFW4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFW4.MaxLength = 0
        Me.tbFW4.Name = "tbFW4"
        Me.tbFW4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFW4.Size = New System.Drawing.Size(35, 22)
        Me.tbFW4.TabIndex = 108
        '
        'lbC2W1
        '
        Me.lbC2W1.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2W1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2W1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2W1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2W1.Location = New System.Drawing.Point(34, 24)
        Me.lbC2W1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2W1.Name = "lbC2W1"
        Me.lbC2W1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2W1.Size = New System.Drawing.Size(57, 21)
        Me.lbC2W1.TabIndex = 107
        Me.lbC2W1.Text = "ULS 3:"
        Me.lbC2W1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFW3
        '
        Me.tbFW3.AcceptsReturn = True
        Me.tbFW3.BackColor = System.Drawing.SystemColors.Window
        Me.tbFW3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFW3.Enabled = False
        Me.tbFW3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFW3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFW3.Location = New System.Drawing.Point(97, 21)
        Me.tbFW3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFW3.MaxLength = 0
        Me.tbFW3.Name = "tbFW3"
        Me.tbFW3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFW3.Size = New System.Drawing.Size(35, 22)
        Me.tbFW3.TabIndex = 106
        '
        'gbKLoads
        '
        Me.gbKLoads.Controls.Add(Me.cbInclude)
        Me.gbKLoads.Controls.Add(Me.lbC2K3)
        Me.gbKLoads.Controls.Add(Me.tbFK4)
        Me.gbKLoads.Controls.Add(Me.lbC2K2)
        Me.gbKLoads.Controls.Add(Me.tbFK3)
        Me.gbKLoads.Controls.Add(Me.lbC2K1)
        Me.gbKLoads.Controls.Add(Me.tbFK2)
        Me.gbKLoads.ForeColor = System.Drawing.Color.Black
        Me.gbKLoads.Location = New System.Drawing.Point(535, 249)
        Me.gbKLoads.Name = "gbKLoads"
        Me.gbKLoads.Size = New System.Drawing.Size(174, 157)
        Me.gbKLoads.TabIndex = 119
        Me.gbKLoads.TabStop = False
        Me.gbKLoads.Text = "All 'K' Loads"
        '
        'cbInclude
        '
        Me.cbInclude.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInclude.Location = New System.Drawing.Point(17, 114)
        Me.cbInclude.Name = "cbInclude"
        Me.cbInclude.Size = New System.Drawing.Size(122, 37)
        Me.cbInclude.TabIndex = 119
        Me.cbInclude.Text = "Include Creep and Shrinkage"
        Me.cbInclude.UseVisualStyleBackColor = True
        '
        'lbC2K3
        '
        Me.lbC2K3.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2K3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2K3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2K3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2K3.Location = New System.Drawing.Point(34, 87)
        Me.lbC2K3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2K3.Name = "lbC2K3"
        Me.lbC2K3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2K3.Size = New System.Drawing.Size(57, 21)
        Me.lbC2K3.TabIndex = 118
        Me.lbC2K3.Text = "ULS 4:"
        Me.lbC2K3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFK4
        '
        Me.tbFK4.AcceptsReturn = True
        Me.tbFK4.BackColor = System.Drawing.SystemColors.Window
        Me.tbFK4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFK4.Enabled = False
        Me.tbFK4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFK4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFK4.Location = New System.Drawing.Point(97, 84)
        Me.tbFK4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFK4.MaxLength = 0
        Me.tbFK4.Name = "tbFK4"
        Me.tbFK4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFK4.Size = New System.Drawing.Size(35, 22)
        Me.tbFK4.TabIndex = 117
        '
        'lbC2K2
        '
        Me.lbC2K2.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2K2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2K2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2K2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2K2.Location = New System.Drawing.Point(34, 59)
        Me.lbC2K2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2K2.Name = "lbC2K2"
        Me.lbC2K2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2K2.Size = New System.Drawing.Size(57, 21)
        Me.lbC2K2.TabIndex = 116
        Me.lbC2K2.Text = "ULS 3:"
        Me.lbC2K2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFK3
        '
        Me.tbFK3.AcceptsReturn = True
        Me.tbFK3.BackColor = System.Drawing.SystemColors.Window
        Me.tbFK3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFK3.Enabled = False
        Me.tbFK3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFK3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFK3.Location = New System.Drawing.Point(97, 56)
        Me.tbFK3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFK3.MaxLength = 0
        Me.tbFK3.Name = "tbFK3"
        Me.tbFK3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFK3.Size = New System.Drawing.Size(35, 22)
        Me.tbFK3.TabIndex = 115
        '
        'lbC2K1
        '
        Me.lbC2K1.BackColor = System.Drawing.SystemColors.Control
        Me.lbC2K1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbC2K1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbC2K1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbC2K1.Location = New System.Drawing.Point(34, 31)
        Me.lbC2K1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbC2K1.Name = "lbC2K1"
        Me.lbC2K1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbC2K1.Size = New System.Drawing.Size(57, 21)
        Me.lbC2K1.TabIndex = 114
        Me.lbC2K1.Text = "ULS 2:"
        Me.lbC2K1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFK2
        '
        Me.tbFK2.AcceptsReturn = True
        Me.tbFK2.BackColor = System.Drawing.SystemColors.Window
        Me.tbFK2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFK2.Enabled = False
        Me.tbFK2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFK2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFK2.Location = New System.Drawing.Point(97, 28)
        Me.tbFK2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFK2.MaxLength = 0
        Me.tbFK2.Name = "tbFK2"
        Me.tbFK2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFK2.Size = New System.Drawing.Size(35, 22)
        Me.tbFK2.TabIndex = 113
        '
        'gbDead2
        '
        Me.gbDead2.Controls.Add(Me.lbDead42)
        Me.gbDead2.Controls.Add(Me.tbFD4a)
        Me.gbDead2.Controls.Add(Me.tbFD4b)
        Me.gbDead2.Controls.Add(Me.lbDead32)
        Me.gbDead2.Controls.Add(Me.tbFD3a)
        Me.gbDead2.Controls.Add(Me.tbFD3b)
        Me.gbDead2.Controls.Add(Me.lbDead22)
        Me.gbDead2.Controls.Add(Me.tbFD2a)
        Me.gbDead2.Controls.Add(Me.tbFD2b)
        Me.gbDead2.Controls.Add(Me.lbMn1)
        Me.gbDead2.Controls.Add(Me.lbMx1)
        Me.gbDead2.Controls.Add(Me.lbDead12)
        Me.gbDead2.Controls.Add(Me.tbFD1a)
        Me.gbDead2.Controls.Add(Me.tbFD1b)
        Me.gbDead2.ForeColor = System.Drawing.Color.Black
        Me.gbDead2.Location = New System.Drawing.Point(266, 8)
        Me.gbDead2.Name = "gbDead2"
        Me.gbDead2.Size = New System.Drawing.Size(253, 148)
        Me.gbDead2.TabIndex = 118
        Me.gbDead2.TabStop = False
        Me.gbDead2.Text = "Dead"
        '
        'lbDead42
        '
        Me.lbDead42.BackColor = System.Drawing.SystemColors.Control
        Me.lbDead42.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbDead42.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbDead42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbDead42.Location = New System.Drawing.Point(7, 122)
        Me.lbDead42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDead42.Name = "lbDead42"
        Me.lbDead42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDead42.Size = New System.Drawing.Size(158, 21)
        Me.lbDead42.TabIndex = 71
        Me.lbDead42.Text = "Substructure"
        Me.lbDead42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFD4a
        '
        Me.tbFD4a.AcceptsReturn = True
        Me.tbFD4a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD4a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD4a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD4a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD4a.Location = New System.Drawing.Point(169, 119)
        Me.tbFD4a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD4a.MaxLength = 0
        Me.tbFD4a.Name = "tbFD4a"
        Me.tbFD4a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD4a.Size = New System.Drawing.Size(35, 22)
        Me.tbFD4a.TabIndex = 69
        '
        'tbFD4b
        '
        Me.tbFD4b.AcceptsReturn = True
        Me.tbFD4b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD4b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD4b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD4b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD4b.Location = New System.Drawing.Point(212, 119)
        Me.tbFD4b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD4b.MaxLength = 0
        Me.tbFD4b.Name = "tbFD4b"
        Me.tbFD4b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD4b.Size = New System.Drawing.Size(35, 22)
        Me.tbFD4b.TabIndex = 70
        '
        'lbDead32
        '
        Me.lbDead32.BackColor = System.Drawing.SystemColors.Control
        Me.lbDead32.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbDead32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbDead32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbDead32.Location = New System.Drawing.Point(7, 94)
        Me.lbDead32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDead32.Name = "lbDead32"
        Me.lbDead32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDead32.Size = New System.Drawing.Size(158, 21)
        Me.lbDead32.TabIndex = 68
        Me.lbDead32.Text = "Other"
        Me.lbDead32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFD3a
        '
        Me.tbFD3a.AcceptsReturn = True
        Me.tbFD3a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD3a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD3a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD3a.Location = New System.Drawing.Point(169, 91)
        Me.tbFD3a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD3a.MaxLength = 0
        Me.tbFD3a.Name = "tbFD3a"
        Me.tbFD3a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD3a.Size = New System.Drawing.Size(35, 22)
        Me.tbFD3a.TabIndex = 66
        '
        'tbFD3b
        '
        Me.tbFD3b.AcceptsReturn = True
        Me.tbFD3b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD3b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD3b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD3b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD3b.Location = New System.Drawing.Point(212, 91)
        Me.tbFD3b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD3b.MaxLength = 0
        Me.tbFD3b.Name = "tbFD3b"
        Me.tbFD3b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD3b.Size = New System.Drawing.Size(35, 22)
        Me.tbFD3b.TabIndex = 67
        '
        'lbDead22
        '
        Me.lbDead22.BackColor = System.Drawing.SystemColors.Control
        Me.lbDead22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbDead22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbDead22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbDead22.Location = New System.Drawing.Point(7, 66)
        Me.lbDead22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDead22.Name = "lbDead22"
        Me.lbDead22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDead22.Size = New System.Drawing.Size(158, 21)
        Me.lbDead22.TabIndex = 65
        Me.lbDead22.Text = "Deck"
        Me.lbDead22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFD2a
        '
        Me.tbFD2a.AcceptsReturn = True
        Me.tbFD2a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD2a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD2a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD2a.Location = New System.Drawing.Point(169, 63)
        Me.tbFD2a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD2a.MaxLength = 0
        Me.tbFD2a.Name = "tbFD2a"
        Me.tbFD2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD2a.Size = New System.Drawing.Size(35, 22)
        Me.tbFD2a.TabIndex = 63
        '
        'tbFD2b
        '
        Me.tbFD2b.AcceptsReturn = True
        Me.tbFD2b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD2b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD2b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD2b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD2b.Location = New System.Drawing.Point(212, 63)
        Me.tbFD2b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD2b.MaxLength = 0
        Me.tbFD2b.Name = "tbFD2b"
        Me.tbFD2b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD2b.Size = New System.Drawing.Size(35, 22)
        Me.tbFD2b.TabIndex = 64
        '
        'lbMn1
        '
        Me.lbMn1.BackColor = System.Drawing.SystemColors.Control
        Me.lbMn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbMn1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbMn1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbMn1.Location = New System.Drawing.Point(215, 13)
        Me.lbMn1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMn1.Name = "lbMn1"
        Me.lbMn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbMn1.Size = New System.Drawing.Size(37, 21)
        Me.lbMn1.TabIndex = 62
        Me.lbMn1.Text = "Min."
        '
        'lbMx1
        '
        Me.lbMx1.BackColor = System.Drawing.SystemColors.Control
        Me.lbMx1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbMx1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbMx1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbMx1.Location = New System.Drawing.Point(171, 13)
        Me.lbMx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMx1.Name = "lbMx1"
        Me.lbMx1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbMx1.Size = New System.Drawing.Size(41, 21)
        Me.lbMx1.TabIndex = 61
        Me.lbMx1.Text = "Max."
        '
        'lbDead12
        '
        Me.lbDead12.BackColor = System.Drawing.SystemColors.Control
        Me.lbDead12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbDead12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbDead12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbDead12.Location = New System.Drawing.Point(7, 38)
        Me.lbDead12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDead12.Name = "lbDead12"
        Me.lbDead12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbDead12.Size = New System.Drawing.Size(158, 21)
        Me.lbDead12.TabIndex = 60
        Me.lbDead12.Text = "Girders"
        Me.lbDead12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFD1a
        '
        Me.tbFD1a.AcceptsReturn = True
        Me.tbFD1a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD1a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD1a.Location = New System.Drawing.Point(169, 35)
        Me.tbFD1a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD1a.MaxLength = 0
        Me.tbFD1a.Name = "tbFD1a"
        Me.tbFD1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD1a.Size = New System.Drawing.Size(35, 22)
        Me.tbFD1a.TabIndex = 58
        '
        'tbFD1b
        '
        Me.tbFD1b.AcceptsReturn = True
        Me.tbFD1b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFD1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFD1b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFD1b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFD1b.Location = New System.Drawing.Point(212, 35)
        Me.tbFD1b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFD1b.MaxLength = 0
        Me.tbFD1b.Name = "tbFD1b"
        Me.tbFD1b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFD1b.Size = New System.Drawing.Size(35, 22)
        Me.tbFD1b.TabIndex = 59
        '
        'gbSID2
        '
        Me.gbSID2.Controls.Add(Me.Label77)
        Me.gbSID2.Controls.Add(Me.tbFSD5a)
        Me.gbSID2.Controls.Add(Me.tbFSD5b)
        Me.gbSID2.Controls.Add(Me.lbSDead42)
        Me.gbSID2.Controls.Add(Me.tbFSD4a)
        Me.gbSID2.Controls.Add(Me.tbFSD4b)
        Me.gbSID2.Controls.Add(Me.lbSDead32)
        Me.gbSID2.Controls.Add(Me.tbFSD3a)
        Me.gbSID2.Controls.Add(Me.tbFSD3b)
        Me.gbSID2.Controls.Add(Me.lbSDead22)
        Me.gbSID2.Controls.Add(Me.tbFSD2a)
        Me.gbSID2.Controls.Add(Me.tbFSD2b)
        Me.gbSID2.Controls.Add(Me.lbMn2)
        Me.gbSID2.Controls.Add(Me.lbMx2)
        Me.gbSID2.Controls.Add(Me.lbSDead12)
        Me.gbSID2.Controls.Add(Me.tbFSD1a)
        Me.gbSID2.Controls.Add(Me.tbFSD1b)
        Me.gbSID2.ForeColor = System.Drawing.Color.Black
        Me.gbSID2.Location = New System.Drawing.Point(267, 162)
        Me.gbSID2.Name = "gbSID2"
        Me.gbSID2.Size = New System.Drawing.Size(252, 188)
        Me.gbSID2.TabIndex = 117
        Me.gbSID2.TabStop = False
        Me.gbSID2.Text = "Superimposed Dead"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(2, 155)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(162, 21)
        Me.Label77.TabIndex = 105
        Me.Label77.Text = "Tapered/Parabolic Haunch"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFSD5a
        '
        Me.tbFSD5a.AcceptsReturn = True
        Me.tbFSD5a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD5a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD5a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD5a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD5a.Location = New System.Drawing.Point(168, 152)
        Me.tbFSD5a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD5a.MaxLength = 0
        Me.tbFSD5a.Name = "tbFSD5a"
        Me.tbFSD5a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD5a.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD5a.TabIndex = 103
        '
        'tbFSD5b
        '
        Me.tbFSD5b.AcceptsReturn = True
        Me.tbFSD5b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD5b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD5b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD5b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD5b.Location = New System.Drawing.Point(211, 152)
        Me.tbFSD5b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD5b.MaxLength = 0
        Me.tbFSD5b.Name = "tbFSD5b"
        Me.tbFSD5b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD5b.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD5b.TabIndex = 104
        '
        'lbSDead42
        '
        Me.lbSDead42.BackColor = System.Drawing.SystemColors.Control
        Me.lbSDead42.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSDead42.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbSDead42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSDead42.Location = New System.Drawing.Point(6, 127)
        Me.lbSDead42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSDead42.Name = "lbSDead42"
        Me.lbSDead42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSDead42.Size = New System.Drawing.Size(158, 21)
        Me.lbSDead42.TabIndex = 102
        Me.lbSDead42.Text = "Other"
        Me.lbSDead42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFSD4a
        '
        Me.tbFSD4a.AcceptsReturn = True
        Me.tbFSD4a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD4a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD4a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD4a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD4a.Location = New System.Drawing.Point(168, 124)
        Me.tbFSD4a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD4a.MaxLength = 0
        Me.tbFSD4a.Name = "tbFSD4a"
        Me.tbFSD4a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD4a.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD4a.TabIndex = 100
        '
        'tbFSD4b
        '
        Me.tbFSD4b.AcceptsReturn = True
        Me.tbFSD4b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD4b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD4b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD4b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD4b.Location = New System.Drawing.Point(211, 124)
        Me.tbFSD4b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD4b.MaxLength = 0
        Me.tbFSD4b.Name = "tbFSD4b"
        Me.tbFSD4b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD4b.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD4b.TabIndex = 101
        '
        'lbSDead32
        '
        Me.lbSDead32.BackColor = System.Drawing.SystemColors.Control
        Me.lbSDead32.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSDead32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbSDead32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSDead32.Location = New System.Drawing.Point(6, 99)
        Me.lbSDead32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSDead32.Name = "lbSDead32"
        Me.lbSDead32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSDead32.Size = New System.Drawing.Size(158, 21)
        Me.lbSDead32.TabIndex = 99
        Me.lbSDead32.Text = "Sidewalks(s)"
        Me.lbSDead32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFSD3a
        '
        Me.tbFSD3a.AcceptsReturn = True
        Me.tbFSD3a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD3a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD3a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD3a.Location = New System.Drawing.Point(168, 96)
        Me.tbFSD3a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD3a.MaxLength = 0
        Me.tbFSD3a.Name = "tbFSD3a"
        Me.tbFSD3a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD3a.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD3a.TabIndex = 97
        '
        'tbFSD3b
        '
        Me.tbFSD3b.AcceptsReturn = True
        Me.tbFSD3b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD3b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD3b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD3b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD3b.Location = New System.Drawing.Point(211, 96)
        Me.tbFSD3b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD3b.MaxLength = 0
        Me.tbFSD3b.Name = "tbFSD3b"
        Me.tbFSD3b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD3b.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD3b.TabIndex = 98
        '
        'lbSDead22
        '
        Me.lbSDead22.BackColor = System.Drawing.SystemColors.Control
        Me.lbSDead22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSDead22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbSDead22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSDead22.Location = New System.Drawing.Point(6, 71)
        Me.lbSDead22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSDead22.Name = "lbSDead22"
        Me.lbSDead22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSDead22.Size = New System.Drawing.Size(158, 21)
        Me.lbSDead22.TabIndex = 96
        Me.lbSDead22.Text = "Asphalt"
        Me.lbSDead22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFSD2a
        '
        Me.tbFSD2a.AcceptsReturn = True
        Me.tbFSD2a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD2a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD2a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD2a.Location = New System.Drawing.Point(168, 68)
        Me.tbFSD2a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD2a.MaxLength = 0
        Me.tbFSD2a.Name = "tbFSD2a"
        Me.tbFSD2a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD2a.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD2a.TabIndex = 94
        '
        'tbFSD2b
        '
        Me.tbFSD2b.AcceptsReturn = True
        Me.tbFSD2b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD2b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD2b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD2b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD2b.Location = New System.Drawing.Point(211, 68)
        Me.tbFSD2b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD2b.MaxLength = 0
        Me.tbFSD2b.Name = "tbFSD2b"
        Me.tbFSD2b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD2b.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD2b.TabIndex = 95
        '
        'lbMn2
        '
        Me.lbMn2.BackColor = System.Drawing.SystemColors.Control
        Me.lbMn2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbMn2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbMn2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbMn2.Location = New System.Drawing.Point(214, 18)
        Me.lbMn2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMn2.Name = "lbMn2"
        Me.lbMn2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbMn2.Size = New System.Drawing.Size(37, 21)
        Me.lbMn2.TabIndex = 93
        Me.lbMn2.Text = "Min."
        '
        'lbMx2
        '
        Me.lbMx2.BackColor = System.Drawing.SystemColors.Control
        Me.lbMx2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbMx2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbMx2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbMx2.Location = New System.Drawing.Point(170, 18)
        Me.lbMx2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbMx2.Name = "lbMx2"
        Me.lbMx2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbMx2.Size = New System.Drawing.Size(41, 21)
        Me.lbMx2.TabIndex = 92
        Me.lbMx2.Text = "Max."
        '
        'lbSDead12
        '
        Me.lbSDead12.BackColor = System.Drawing.SystemColors.Control
        Me.lbSDead12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSDead12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbSDead12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSDead12.Location = New System.Drawing.Point(6, 43)
        Me.lbSDead12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSDead12.Name = "lbSDead12"
        Me.lbSDead12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSDead12.Size = New System.Drawing.Size(158, 21)
        Me.lbSDead12.TabIndex = 91
        Me.lbSDead12.Text = "Barriers"
        Me.lbSDead12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFSD1a
        '
        Me.tbFSD1a.AcceptsReturn = True
        Me.tbFSD1a.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD1a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD1a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD1a.Location = New System.Drawing.Point(168, 40)
        Me.tbFSD1a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD1a.MaxLength = 0
        Me.tbFSD1a.Name = "tbFSD1a"
        Me.tbFSD1a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD1a.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD1a.TabIndex = 89
        '
        'tbFSD1b
        '
        Me.tbFSD1b.AcceptsReturn = True
        Me.tbFSD1b.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSD1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSD1b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSD1b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSD1b.Location = New System.Drawing.Point(211, 40)
        Me.tbFSD1b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSD1b.MaxLength = 0
        Me.tbFSD1b.Name = "tbFSD1b"
        Me.tbFSD1b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSD1b.Size = New System.Drawing.Size(35, 22)
        Me.tbFSD1b.TabIndex = 90
        '
        'gbSoil2
        '
        Me.gbSoil2.Controls.Add(Me.tbFSPa)
        Me.gbSoil2.Controls.Add(Me.tbFSPb)
        Me.gbSoil2.ForeColor = System.Drawing.Color.Black
        Me.gbSoil2.Location = New System.Drawing.Point(266, 357)
        Me.gbSoil2.Name = "gbSoil2"
        Me.gbSoil2.Size = New System.Drawing.Size(253, 49)
        Me.gbSoil2.TabIndex = 116
        Me.gbSoil2.TabStop = False
        Me.gbSoil2.Text = "Soil Pressure"
        '
        'tbFSPa
        '
        Me.tbFSPa.AcceptsReturn = True
        Me.tbFSPa.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSPa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSPa.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSPa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSPa.Location = New System.Drawing.Point(169, 14)
        Me.tbFSPa.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSPa.MaxLength = 0
        Me.tbFSPa.Name = "tbFSPa"
        Me.tbFSPa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSPa.Size = New System.Drawing.Size(35, 22)
        Me.tbFSPa.TabIndex = 101
        '
        'tbFSPb
        '
        Me.tbFSPb.AcceptsReturn = True
        Me.tbFSPb.BackColor = System.Drawing.SystemColors.Window
        Me.tbFSPb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFSPb.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFSPb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFSPb.Location = New System.Drawing.Point(212, 14)
        Me.tbFSPb.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFSPb.MaxLength = 0
        Me.tbFSPb.Name = "tbFSPb"
        Me.tbFSPb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFSPb.Size = New System.Drawing.Size(35, 22)
        Me.tbFSPb.TabIndex = 102
        '
        'cmdComb2Default
        '
        Me.cmdComb2Default.BackColor = System.Drawing.SystemColors.Control
        Me.cmdComb2Default.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComb2Default.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdComb2Default.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdComb2Default.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdComb2Default.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComb2Default.Location = New System.Drawing.Point(420, 526)
        Me.cmdComb2Default.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdComb2Default.Name = "cmdComb2Default"
        Me.cmdComb2Default.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComb2Default.Size = New System.Drawing.Size(84, 30)
        Me.cmdComb2Default.TabIndex = 115
        Me.cmdComb2Default.Text = "Default"
        Me.cmdComb2Default.UseVisualStyleBackColor = False
        '
        'cmdComb2Print
        '
        Me.cmdComb2Print.BackColor = System.Drawing.SystemColors.Control
        Me.cmdComb2Print.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComb2Print.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdComb2Print.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdComb2Print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComb2Print.Location = New System.Drawing.Point(625, 526)
        Me.cmdComb2Print.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdComb2Print.Name = "cmdComb2Print"
        Me.cmdComb2Print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComb2Print.Size = New System.Drawing.Size(84, 30)
        Me.cmdComb2Print.TabIndex = 114
        Me.cmdComb2Print.Text = "Print"
        Me.cmdComb2Print.UseVisualStyleBackColor = False
        '
        'cmdComb2Run
        '
        Me.cmdComb2Run.BackColor = System.Drawing.SystemColors.Control
        Me.cmdComb2Run.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdComb2Run.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdComb2Run.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdComb2Run.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdComb2Run.Location = New System.Drawing.Point(522, 526)
        Me.cmdComb2Run.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdComb2Run.Name = "cmdComb2Run"
        Me.cmdComb2Run.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdComb2Run.Size = New System.Drawing.Size(84, 30)
        Me.cmdComb2Run.TabIndex = 113
        Me.cmdComb2Run.Text = "Run"
        Me.cmdComb2Run.UseVisualStyleBackColor = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Panel27)
        Me.GroupBox19.Controls.Add(Me.Label50)
        Me.GroupBox19.Controls.Add(Me.Panel28)
        Me.GroupBox19.Controls.Add(Me.Label55)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(9, 156)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(246, 402)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Load Fraction"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.tbLF32)
        Me.Panel27.Controls.Add(Me.obLFSub2)
        Me.Panel27.Controls.Add(Me.obDivSub2)
        Me.Panel27.Location = New System.Drawing.Point(6, 348)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(230, 48)
        Me.Panel27.TabIndex = 20
        '
        'tbLF32
        '
        Me.tbLF32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF32.Location = New System.Drawing.Point(171, 3)
        Me.tbLF32.Name = "tbLF32"
        Me.tbLF32.Size = New System.Drawing.Size(55, 22)
        Me.tbLF32.TabIndex = 25
        Me.tbLF32.Visible = False
        '
        'obLFSub2
        '
        Me.obLFSub2.AutoSize = True
        Me.obLFSub2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFSub2.Location = New System.Drawing.Point(4, 4)
        Me.obLFSub2.Name = "obLFSub2"
        Me.obLFSub2.Size = New System.Drawing.Size(105, 20)
        Me.obLFSub2.TabIndex = 24
        Me.obLFSub2.TabStop = True
        Me.obLFSub2.Text = "Load Fraction"
        Me.obLFSub2.UseVisualStyleBackColor = True
        '
        'obDivSub2
        '
        Me.obDivSub2.AutoSize = True
        Me.obDivSub2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivSub2.Location = New System.Drawing.Point(4, 24)
        Me.obDivSub2.Name = "obDivSub2"
        Me.obDivSub2.Size = New System.Drawing.Size(204, 20)
        Me.obDivSub2.TabIndex = 26
        Me.obDivSub2.TabStop = True
        Me.obDivSub2.Text = "Divide into Number of Supports"
        Me.obDivSub2.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(49, 329)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 16)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "Substructure"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.obUserDefined2)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Controls.Add(Me.Label52)
        Me.Panel28.Controls.Add(Me.Label53)
        Me.Panel28.Controls.Add(Me.Label54)
        Me.Panel28.Controls.Add(Me.obUseFactors2)
        Me.Panel28.Controls.Add(Me.Panel31)
        Me.Panel28.Location = New System.Drawing.Point(4, 42)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(238, 279)
        Me.Panel28.TabIndex = 17
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.tbLF22)
        Me.Panel29.Controls.Add(Me.obLFAll2)
        Me.Panel29.Controls.Add(Me.obDivAll2)
        Me.Panel29.Location = New System.Drawing.Point(21, 228)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(210, 48)
        Me.Panel29.TabIndex = 19
        '
        'tbLF22
        '
        Me.tbLF22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF22.Location = New System.Drawing.Point(152, 3)
        Me.tbLF22.Name = "tbLF22"
        Me.tbLF22.Size = New System.Drawing.Size(55, 22)
        Me.tbLF22.TabIndex = 22
        Me.tbLF22.Visible = False
        '
        'obLFAll2
        '
        Me.obLFAll2.AutoSize = True
        Me.obLFAll2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFAll2.Location = New System.Drawing.Point(4, 4)
        Me.obLFAll2.Name = "obLFAll2"
        Me.obLFAll2.Size = New System.Drawing.Size(109, 20)
        Me.obLFAll2.TabIndex = 21
        Me.obLFAll2.TabStop = True
        Me.obLFAll2.Text = "Load Fraction "
        Me.obLFAll2.UseVisualStyleBackColor = True
        '
        'obDivAll2
        '
        Me.obDivAll2.AutoSize = True
        Me.obDivAll2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivAll2.Location = New System.Drawing.Point(4, 24)
        Me.obDivAll2.Name = "obDivAll2"
        Me.obDivAll2.Size = New System.Drawing.Size(161, 20)
        Me.obDivAll2.TabIndex = 23
        Me.obDivAll2.TabStop = True
        Me.obDivAll2.Text = "Divide Amongst Girders"
        Me.obDivAll2.UseVisualStyleBackColor = True
        '
        'obUserDefined2
        '
        Me.obUserDefined2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUserDefined2.Location = New System.Drawing.Point(3, 191)
        Me.obUserDefined2.Name = "obUserDefined2"
        Me.obUserDefined2.Size = New System.Drawing.Size(210, 39)
        Me.obUserDefined2.TabIndex = 20
        Me.obUserDefined2.TabStop = True
        Me.obUserDefined2.Text = "User Defined Load Fraction for All Load Cases"
        Me.obUserDefined2.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.tbLF12)
        Me.Panel30.Controls.Add(Me.obLFRem2)
        Me.Panel30.Controls.Add(Me.obDivRem2)
        Me.Panel30.Location = New System.Drawing.Point(21, 136)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(210, 50)
        Me.Panel30.TabIndex = 18
        '
        'tbLF12
        '
        Me.tbLF12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF12.Location = New System.Drawing.Point(152, 3)
        Me.tbLF12.Name = "tbLF12"
        Me.tbLF12.Size = New System.Drawing.Size(55, 22)
        Me.tbLF12.TabIndex = 18
        Me.tbLF12.Visible = False
        '
        'obLFRem2
        '
        Me.obLFRem2.AutoSize = True
        Me.obLFRem2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFRem2.Location = New System.Drawing.Point(4, 4)
        Me.obLFRem2.Name = "obLFRem2"
        Me.obLFRem2.Size = New System.Drawing.Size(105, 20)
        Me.obLFRem2.TabIndex = 17
        Me.obLFRem2.TabStop = True
        Me.obLFRem2.Text = "Load Fraction"
        Me.obLFRem2.UseVisualStyleBackColor = True
        '
        'obDivRem2
        '
        Me.obDivRem2.AutoSize = True
        Me.obDivRem2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivRem2.Location = New System.Drawing.Point(4, 24)
        Me.obDivRem2.Name = "obDivRem2"
        Me.obDivRem2.Size = New System.Drawing.Size(161, 20)
        Me.obDivRem2.TabIndex = 19
        Me.obDivRem2.TabStop = True
        Me.obDivRem2.Text = "Divide Amongst Girders"
        Me.obDivRem2.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(21, 119)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(142, 16)
        Me.Label52.TabIndex = 19
        Me.Label52.Text = "Remaining Load Cases"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(21, 40)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(92, 16)
        Me.Label53.TabIndex = 13
        Me.Label53.Text = "Exterior Girder"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(127, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(86, 16)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "Interior Girder"
        '
        'obUseFactors2
        '
        Me.obUseFactors2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUseFactors2.Location = New System.Drawing.Point(3, 3)
        Me.obUseFactors2.Name = "obUseFactors2"
        Me.obUseFactors2.Size = New System.Drawing.Size(225, 36)
        Me.obUseFactors2.TabIndex = 12
        Me.obUseFactors2.TabStop = True
        Me.obUseFactors2.Text = "Use Fractions from FRACTIONS2 for Truck && Lane Load Cases"
        Me.obUseFactors2.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.obInt22)
    End Sub

End Class
