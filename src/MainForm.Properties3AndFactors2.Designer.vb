Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.tbRAbutWidth.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAbutWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAbutWidth.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAbutWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAbutWidth.Location = New System.Drawing.Point(298, 200)
        Me.tbRAbutWidth.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAbutWidth.MaxLength = 0
        Me.tbRAbutWidth.Name = "tbRAbutWidth"
        Me.tbRAbutWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAbutWidth.Size = New System.Drawing.Size(72, 22)
        Me.tbRAbutWidth.TabIndex = 14
        Me.tbRAbutRadius.AcceptsReturn = True
        Me.tbRAbutRadius.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAbutRadius.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAbutRadius.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAbutRadius.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAbutRadius.Location = New System.Drawing.Point(298, 228)
        Me.tbRAbutRadius.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAbutRadius.MaxLength = 0
        Me.tbRAbutRadius.Name = "tbRAbutRadius"
        Me.tbRAbutRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAbutRadius.Size = New System.Drawing.Size(72, 22)
        Me.tbRAbutRadius.TabIndex = 15
        Me.tbAbutPilesRMI.AcceptsReturn = True
        Me.tbAbutPilesRMI.BackColor = System.Drawing.SystemColors.Window
        Me.tbAbutPilesRMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAbutPilesRMI.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAbutPilesRMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAbutPilesRMI.Location = New System.Drawing.Point(298, 422)
        Me.tbAbutPilesRMI.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAbutPilesRMI.MaxLength = 0
        Me.tbAbutPilesRMI.Name = "tbAbutPilesRMI"
        Me.tbAbutPilesRMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAbutPilesRMI.Size = New System.Drawing.Size(95, 22)
        Me.tbAbutPilesRMI.TabIndex = 41
        Me.tbLPierSCount.AcceptsReturn = True
        Me.tbLPierSCount.BackColor = System.Drawing.SystemColors.Window
        Me.tbLPierSCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLPierSCount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLPierSCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLPierSCount.Location = New System.Drawing.Point(418, 48)
        Me.tbLPierSCount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLPierSCount.MaxLength = 0
        Me.tbLPierSCount.Name = "tbLPierSCount"
        Me.tbLPierSCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLPierSCount.Size = New System.Drawing.Size(72, 22)
        Me.tbLPierSCount.TabIndex = 17
        Me.tbLPierThick.AcceptsReturn = True
        Me.tbLPierThick.BackColor = System.Drawing.SystemColors.Window
        Me.tbLPierThick.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLPierThick.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLPierThick.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLPierThick.Location = New System.Drawing.Point(418, 141)
        Me.tbLPierThick.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLPierThick.MaxLength = 0
        Me.tbLPierThick.Name = "tbLPierThick"
        Me.tbLPierThick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLPierThick.Size = New System.Drawing.Size(72, 22)
        Me.tbLPierThick.TabIndex = 19
        Me.tbLPierWidth.AcceptsReturn = True
        Me.tbLPierWidth.BackColor = System.Drawing.SystemColors.Window
        Me.tbLPierWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLPierWidth.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLPierWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLPierWidth.Location = New System.Drawing.Point(418, 199)
        Me.tbLPierWidth.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLPierWidth.MaxLength = 0
        Me.tbLPierWidth.Name = "tbLPierWidth"
        Me.tbLPierWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLPierWidth.Size = New System.Drawing.Size(72, 22)
        Me.tbLPierWidth.TabIndex = 20
        Me.tbLPierRadius.AcceptsReturn = True
        Me.tbLPierRadius.BackColor = System.Drawing.SystemColors.Window
        Me.tbLPierRadius.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLPierRadius.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLPierRadius.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLPierRadius.Location = New System.Drawing.Point(418, 227)
        Me.tbLPierRadius.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLPierRadius.MaxLength = 0
        Me.tbLPierRadius.Name = "tbLPierRadius"
        Me.tbLPierRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLPierRadius.Size = New System.Drawing.Size(72, 22)
        Me.tbLPierRadius.TabIndex = 21
        Me.tbPierPilesLMI.AcceptsReturn = True
        Me.tbPierPilesLMI.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierPilesLMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierPilesLMI.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierPilesLMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierPilesLMI.Location = New System.Drawing.Point(418, 421)
        Me.tbPierPilesLMI.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierPilesLMI.MaxLength = 0
        Me.tbPierPilesLMI.Name = "tbPierPilesLMI"
        Me.tbPierPilesLMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierPilesLMI.Size = New System.Drawing.Size(93, 22)
        Me.tbPierPilesLMI.TabIndex = 44
        Me.tbRPierSCount.AcceptsReturn = True
        Me.tbRPierSCount.BackColor = System.Drawing.SystemColors.Window
        Me.tbRPierSCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRPierSCount.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRPierSCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRPierSCount.Location = New System.Drawing.Point(537, 48)
        Me.tbRPierSCount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRPierSCount.MaxLength = 0
        Me.tbRPierSCount.Name = "tbRPierSCount"
        Me.tbRPierSCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRPierSCount.Size = New System.Drawing.Size(72, 22)
        Me.tbRPierSCount.TabIndex = 23
        Me.tbRPierThick.AcceptsReturn = True
        Me.tbRPierThick.BackColor = System.Drawing.SystemColors.Window
        Me.tbRPierThick.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRPierThick.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRPierThick.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRPierThick.Location = New System.Drawing.Point(537, 141)
        Me.tbRPierThick.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRPierThick.MaxLength = 0
        Me.tbRPierThick.Name = "tbRPierThick"
        Me.tbRPierThick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRPierThick.Size = New System.Drawing.Size(72, 22)
        Me.tbRPierThick.TabIndex = 25
        Me.tbRPierWidth.AcceptsReturn = True
        Me.tbRPierWidth.BackColor = System.Drawing.SystemColors.Window
        Me.tbRPierWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRPierWidth.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRPierWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRPierWidth.Location = New System.Drawing.Point(537, 199)
        Me.tbRPierWidth.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRPierWidth.MaxLength = 0
        Me.tbRPierWidth.Name = "tbRPierWidth"
        Me.tbRPierWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRPierWidth.Size = New System.Drawing.Size(72, 22)
        Me.tbRPierWidth.TabIndex = 26
        Me.tbRPierRadius.AcceptsReturn = True
        Me.tbRPierRadius.BackColor = System.Drawing.SystemColors.Window
        Me.tbRPierRadius.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRPierRadius.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRPierRadius.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRPierRadius.Location = New System.Drawing.Point(537, 227)
        Me.tbRPierRadius.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRPierRadius.MaxLength = 0
        Me.tbRPierRadius.Name = "tbRPierRadius"
        Me.tbRPierRadius.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRPierRadius.Size = New System.Drawing.Size(72, 22)
        Me.tbRPierRadius.TabIndex = 27
        Me.tbPierPilesRMI.AcceptsReturn = True
        Me.tbPierPilesRMI.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierPilesRMI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierPilesRMI.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierPilesRMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierPilesRMI.Location = New System.Drawing.Point(537, 421)
        Me.tbPierPilesRMI.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierPilesRMI.MaxLength = 0
        Me.tbPierPilesRMI.Name = "tbPierPilesRMI"
        Me.tbPierPilesRMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierPilesRMI.Size = New System.Drawing.Size(88, 22)
        Me.tbPierPilesRMI.TabIndex = 47
        Me.tbPilesE.AcceptsReturn = True
        Me.tbPilesE.BackColor = System.Drawing.SystemColors.Window
        Me.tbPilesE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPilesE.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPilesE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPilesE.Location = New System.Drawing.Point(298, 465)
        Me.tbPilesE.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPilesE.MaxLength = 0
        Me.tbPilesE.Name = "tbPilesE"
        Me.tbPilesE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPilesE.Size = New System.Drawing.Size(100, 22)
        Me.tbPilesE.TabIndex = 49
        Me.tbAG7.AcceptsReturn = True
        Me.tbAG7.BackColor = System.Drawing.SystemColors.Window
        Me.tbAG7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAG7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAG7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAG7.Location = New System.Drawing.Point(298, 262)
        Me.tbAG7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAG7.MaxLength = 0
        Me.tbAG7.Name = "tbAG7"
        Me.tbAG7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAG7.Size = New System.Drawing.Size(100, 22)
        Me.tbAG7.TabIndex = 30
        Me.tbAG8.AcceptsReturn = True
        Me.tbAG8.BackColor = System.Drawing.SystemColors.Window
        Me.tbAG8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAG8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAG8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAG8.Location = New System.Drawing.Point(298, 290)
        Me.tbAG8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAG8.MaxLength = 0
        Me.tbAG8.Name = "tbAG8"
        Me.tbAG8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAG8.Size = New System.Drawing.Size(100, 22)
        Me.tbAG8.TabIndex = 31
        Me.Label1_38.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_38.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_38.Location = New System.Drawing.Point(176, 24)
        Me.Label1_38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_38.Name = "Label1_38"
        Me.Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_38.Size = New System.Drawing.Size(99, 21)
        Me.Label1_38.TabIndex = 4
        Me.Label1_38.Text = "Left Abutment"
        Me.Label1_42.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_42.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_42.Location = New System.Drawing.Point(22, 51)
        Me.Label1_42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_42.Name = "Label1_42"
        Me.Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_42.Size = New System.Drawing.Size(147, 21)
        Me.Label1_42.TabIndex = 0
        Me.Label1_42.Text = "Nmbr of Supports:"
        Me.Label1_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_43.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_43.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_43.Location = New System.Drawing.Point(14, 145)
        Me.Label1_43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_43.Name = "Label1_43"
        Me.Label1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_43.Size = New System.Drawing.Size(150, 21)
        Me.Label1_43.TabIndex = 1
        Me.Label1_43.Text = "Thickness at Top (cm):"
        Me.Label1_43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_44.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_44.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_44.Location = New System.Drawing.Point(22, 202)
        Me.Label1_44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_44.Name = "Label1_44"
        Me.Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_44.Size = New System.Drawing.Size(147, 21)
        Me.Label1_44.TabIndex = 2
        Me.Label1_44.Text = "Width (cm):"
        Me.Label1_44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_45.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_45.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_45.Location = New System.Drawing.Point(22, 231)
        Me.Label1_45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_45.Name = "Label1_45"
        Me.Label1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_45.Size = New System.Drawing.Size(147, 21)
        Me.Label1_45.TabIndex = 3
        Me.Label1_45.Text = "Radius (cm):"
        Me.Label1_45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_46.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_46.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_46.Location = New System.Drawing.Point(8, 416)
        Me.Label1_46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_46.Name = "Label1_46"
        Me.Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_46.Size = New System.Drawing.Size(156, 35)
        Me.Label1_46.TabIndex = 35
        Me.Label1_46.Text = "Moment of Inertia (cm^4)/Pile:"
        Me.Label1_46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_39.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_39.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_39.Location = New System.Drawing.Point(294, 25)
        Me.Label1_39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_39.Name = "Label1_39"
        Me.Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_39.Size = New System.Drawing.Size(102, 21)
        Me.Label1_39.TabIndex = 10
        Me.Label1_39.Text = "Right Abutment"
        Me.Label1_40.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_40.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_40.Location = New System.Drawing.Point(418, 24)
        Me.Label1_40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_40.Name = "Label1_40"
        Me.Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_40.Size = New System.Drawing.Size(93, 21)
        Me.Label1_40.TabIndex = 16
        Me.Label1_40.Text = "Left Pier"
        Me.Label1_41.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_41.Location = New System.Drawing.Point(537, 24)
        Me.Label1_41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_41.Name = "Label1_41"
        Me.Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_41.Size = New System.Drawing.Size(87, 21)
        Me.Label1_41.TabIndex = 22
        Me.Label1_41.Text = "Right Pier"
        Me.Label1_47.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_47.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_47.Location = New System.Drawing.Point(57, 468)
        Me.Label1_47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_47.Name = "Label1_47"
        Me.Label1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_47.Size = New System.Drawing.Size(231, 21)
        Me.Label1_47.TabIndex = 48
        Me.Label1_47.Text = "Young's Modulus of Piles (MPa):"
        Me.Label1_47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_48.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_48.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_48.Location = New System.Drawing.Point(66, 266)
        Me.Label1_48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_48.Name = "Label1_48"
        Me.Label1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_48.Size = New System.Drawing.Size(222, 21)
        Me.Label1_48.TabIndex = 28
        Me.Label1_48.Text = "Abutment/Pier Concrete ""f'c"" (MPa):"
        Me.Label1_48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_49.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_49.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_49.Location = New System.Drawing.Point(36, 290)
        Me.Label1_49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_49.Name = "Label1_49"
        Me.Label1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_49.Size = New System.Drawing.Size(253, 21)
        Me.Label1_49.TabIndex = 29
        Me.Label1_49.Text = "Abutment/Pier Concrete Density (kg/m³):"
        Me.Label1_49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.cmdSyncP3.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncP3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncP3.Enabled = False
        Me.cmdSyncP3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncP3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncP3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncP3.Location = New System.Drawing.Point(9, 523)
        Me.cmdSyncP3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncP3.Name = "cmdSyncP3"
        Me.cmdSyncP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncP3.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncP3.TabIndex = 1
        Me.cmdSyncP3.Text = "Synchronize"
        Me.cmdSyncP3.UseVisualStyleBackColor = False
        Me.Label3_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_4.Location = New System.Drawing.Point(138, 530)
        Me.Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_4.Size = New System.Drawing.Size(552, 21)
        Me.Label3_4.TabIndex = 2
        Me.Factors2.BackColor = System.Drawing.SystemColors.Control
        Me.Factors2.Controls.Add(Me.Label3_12)
        Me.Factors2.Controls.Add(Me.cmdSyncF2)
        Me.Factors2.Controls.Add(Me.gbFactors2)
        Me.Factors2.Location = New System.Drawing.Point(4, 46)
        Me.Factors2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Factors2.Name = "Factors2"
        Me.Factors2.Size = New System.Drawing.Size(718, 566)
        Me.Factors2.TabIndex = 3
        Me.Factors2.Text = "Fractions"
        Me.Label3_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_12.Location = New System.Drawing.Point(134, 535)
        Me.Label3_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_12.Size = New System.Drawing.Size(581, 21)
        Me.Label3_12.TabIndex = 31
        Me.cmdSyncF2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncF2.Enabled = False
        Me.cmdSyncF2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncF2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncF2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncF2.Location = New System.Drawing.Point(9, 528)
        Me.cmdSyncF2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncF2.Name = "cmdSyncF2"
        Me.cmdSyncF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncF2.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncF2.TabIndex = 30
        Me.cmdSyncF2.Text = "Save"
        Me.cmdSyncF2.UseVisualStyleBackColor = False
        Me.gbFactors2.Controls.Add(Me.Label87)
        Me.gbFactors2.Controls.Add(Me.Label123)
        Me.gbFactors2.Controls.Add(Me.Label124)
        Me.gbFactors2.Controls.Add(Me.Label125)
        Me.gbFactors2.Controls.Add(Me.Label126)
        Me.gbFactors2.Controls.Add(Me.Label127)
        Me.gbFactors2.Controls.Add(Me.Label128)
        Me.gbFactors2.Controls.Add(Me.Label129)
        Me.gbFactors2.Controls.Add(Me.Label130)
        Me.gbFactors2.Controls.Add(Me.Label131)
        Me.gbFactors2.Controls.Add(Me.Label132)
        Me.gbFactors2.Controls.Add(Me.Label120)
        Me.gbFactors2.Controls.Add(Me.Label121)
        Me.gbFactors2.Controls.Add(Me.Label119)
        Me.gbFactors2.Controls.Add(Me.Label118)
        Me.gbFactors2.Controls.Add(Me.lbG9)
        Me.gbFactors2.Controls.Add(Me.tbG91)
        Me.gbFactors2.Controls.Add(Me.tbG93)
        Me.gbFactors2.Controls.Add(Me.tbG96)
        Me.gbFactors2.Controls.Add(Me.tbG98)
        Me.gbFactors2.Controls.Add(Me.lbG8)
        Me.gbFactors2.Controls.Add(Me.tbG82)
        Me.gbFactors2.Controls.Add(Me.tbG84)
        Me.gbFactors2.Controls.Add(Me.tbG85)
        Me.gbFactors2.Controls.Add(Me.tbG87)
        Me.gbFactors2.Controls.Add(Me.tbG89)
        Me.gbFactors2.Controls.Add(Me.tbG810)
        Me.gbFactors2.Controls.Add(Me.lbG7)
        Me.gbFactors2.Controls.Add(Me.tbG71)
        Me.gbFactors2.Controls.Add(Me.tbG73)
        Me.gbFactors2.Controls.Add(Me.tbG76)
        Me.gbFactors2.Controls.Add(Me.tbG78)
        Me.gbFactors2.Controls.Add(Me.lbG6)
        Me.gbFactors2.Controls.Add(Me.tbG61)
        Me.gbFactors2.Controls.Add(Me.tbG63)
        Me.gbFactors2.Controls.Add(Me.tbG66)
        Me.gbFactors2.Controls.Add(Me.tbG68)
        Me.gbFactors2.Controls.Add(Me.lbG5)
        Me.gbFactors2.Controls.Add(Me.tbG52)
        Me.gbFactors2.Controls.Add(Me.tbG54)
        Me.gbFactors2.Controls.Add(Me.tbG55)
        Me.gbFactors2.Controls.Add(Me.tbG57)
        Me.gbFactors2.Controls.Add(Me.tbG59)
        Me.gbFactors2.Controls.Add(Me.tbG510)
        Me.gbFactors2.Controls.Add(Me.lbG4)
        Me.gbFactors2.Controls.Add(Me.tbG41)
        Me.gbFactors2.Controls.Add(Me.tbG43)
        Me.gbFactors2.Controls.Add(Me.tbG46)
        Me.gbFactors2.Controls.Add(Me.tbG48)
        Me.gbFactors2.Controls.Add(Me.lbG3)
        Me.gbFactors2.Controls.Add(Me.tbG31)
        Me.gbFactors2.Controls.Add(Me.tbG33)
        Me.gbFactors2.Controls.Add(Me.tbG36)
        Me.gbFactors2.Controls.Add(Me.tbG38)
        Me.gbFactors2.Controls.Add(Me.lbG2)
        Me.gbFactors2.Controls.Add(Me.tbG22)
        Me.gbFactors2.Controls.Add(Me.tbG24)
        Me.gbFactors2.Controls.Add(Me.tbG25)
        Me.gbFactors2.Controls.Add(Me.tbG27)
        Me.gbFactors2.Controls.Add(Me.tbG29)
        Me.gbFactors2.Controls.Add(Me.tbG210)
        Me.gbFactors2.Controls.Add(Me.lbG1)
        Me.gbFactors2.Controls.Add(Me.tbG11)
        Me.gbFactors2.Controls.Add(Me.tbG13)
        Me.gbFactors2.Controls.Add(Me.tbG16)
        Me.gbFactors2.Controls.Add(Me.tbG18)
        Me.gbFactors2.Controls.Add(Me.lbF9)
        Me.gbFactors2.Controls.Add(Me.tbF91)
        Me.gbFactors2.Controls.Add(Me.tbF93)
        Me.gbFactors2.Controls.Add(Me.tbF96)
        Me.gbFactors2.Controls.Add(Me.tbF98)
        Me.gbFactors2.Controls.Add(Me.lbF8)
        Me.gbFactors2.Controls.Add(Me.tbF82)
        Me.gbFactors2.Controls.Add(Me.tbF84)
        Me.gbFactors2.Controls.Add(Me.tbF85)
        Me.gbFactors2.Controls.Add(Me.tbF87)
        Me.gbFactors2.Controls.Add(Me.tbF89)
        Me.gbFactors2.Controls.Add(Me.tbF810)
        Me.gbFactors2.Controls.Add(Me.lbF7)
        Me.gbFactors2.Controls.Add(Me.tbF71)
        Me.gbFactors2.Controls.Add(Me.tbF73)
        Me.gbFactors2.Controls.Add(Me.tbF76)
        Me.gbFactors2.Controls.Add(Me.tbF78)
        Me.gbFactors2.Controls.Add(Me.lbF6)
        Me.gbFactors2.Controls.Add(Me.tbF61)
        Me.gbFactors2.Controls.Add(Me.tbF63)
        Me.gbFactors2.Controls.Add(Me.tbF66)
        Me.gbFactors2.Controls.Add(Me.tbF68)
        Me.gbFactors2.Controls.Add(Me.lbF5)
        Me.gbFactors2.Controls.Add(Me.tbF52)
        Me.gbFactors2.Controls.Add(Me.tbF54)
        Me.gbFactors2.Controls.Add(Me.tbF55)
        Me.gbFactors2.Controls.Add(Me.tbF57)
        Me.gbFactors2.Controls.Add(Me.tbF59)
        Me.gbFactors2.Controls.Add(Me.tbF510)
        Me.gbFactors2.Controls.Add(Me.lbF4)
        Me.gbFactors2.Controls.Add(Me.tbF41)
        Me.gbFactors2.Controls.Add(Me.tbF43)
        Me.gbFactors2.Controls.Add(Me.tbF46)
        Me.gbFactors2.Controls.Add(Me.tbF48)
        Me.gbFactors2.Controls.Add(Me.lbF3)
        Me.gbFactors2.Controls.Add(Me.tbF31)
        Me.gbFactors2.Controls.Add(Me.tbF33)
        Me.gbFactors2.Controls.Add(Me.tbF36)
        Me.gbFactors2.Controls.Add(Me.tbF38)
        Me.gbFactors2.Controls.Add(Me.lbF2)
        Me.gbFactors2.Controls.Add(Me.tbF22)
        Me.gbFactors2.Controls.Add(Me.tbF24)
        Me.gbFactors2.Controls.Add(Me.tbF25)
        Me.gbFactors2.Controls.Add(Me.tbF27)
        Me.gbFactors2.Controls.Add(Me.tbF29)
        Me.gbFactors2.Controls.Add(Me.tbF210)
        Me.gbFactors2.Controls.Add(Me.Label94)
        Me.gbFactors2.Controls.Add(Me.Label96)
        Me.gbFactors2.Controls.Add(Me.Label97)
        Me.gbFactors2.Controls.Add(Me.Label98)
        Me.gbFactors2.Controls.Add(Me.Label101)
        Me.gbFactors2.Controls.Add(Me.Label100)
        Me.gbFactors2.Controls.Add(Me.Label99)
        Me.gbFactors2.Controls.Add(Me.Label95)
        Me.gbFactors2.Controls.Add(Me.Label93)
        Me.gbFactors2.Controls.Add(Me.Label85)
        Me.gbFactors2.Controls.Add(Me.Label84)
        Me.gbFactors2.Controls.Add(Me.lbF1)
        Me.gbFactors2.Controls.Add(Me.tbF11)
        Me.gbFactors2.Controls.Add(Me.tbF13)
        Me.gbFactors2.Controls.Add(Me.tbF16)
        Me.gbFactors2.Controls.Add(Me.tbF18)
        Me.gbFactors2.Location = New System.Drawing.Point(12, -3)
        Me.gbFactors2.Name = "gbFactors2"
        Me.gbFactors2.Size = New System.Drawing.Size(703, 526)
        Me.gbFactors2.TabIndex = 20
        Me.gbFactors2.TabStop = False
        Me.Label87.BackColor = System.Drawing.SystemColors.Control
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(651, 284)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(44, 16)
        Me.Label87.TabIndex = 265
        Me.Label87.Text = "A"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label123.BackColor = System.Drawing.SystemColors.Control
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(599, 284)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(44, 16)
        Me.Label123.TabIndex = 264
        Me.Label123.Text = "Vpos"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label124.BackColor = System.Drawing.SystemColors.Control
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(495, 284)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(44, 16)
        Me.Label124.TabIndex = 263
        Me.Label124.Text = "Mpos"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label125.BackColor = System.Drawing.SystemColors.Control
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Location = New System.Drawing.Point(547, 284)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(44, 16)
        Me.Label125.TabIndex = 262
        Me.Label125.Text = "Vneg"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label126.BackColor = System.Drawing.SystemColors.Control
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(443, 284)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label126.Size = New System.Drawing.Size(44, 16)
        Me.Label126.TabIndex = 261
        Me.Label126.Text = "Mneg"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label127.BackColor = System.Drawing.SystemColors.Control
        Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(391, 284)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label127.Size = New System.Drawing.Size(44, 16)
        Me.Label127.TabIndex = 260
        Me.Label127.Text = "A"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label128.BackColor = System.Drawing.SystemColors.Control
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(339, 284)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label128.Size = New System.Drawing.Size(44, 16)
        Me.Label128.TabIndex = 259
        Me.Label128.Text = "Vpos"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label129.BackColor = System.Drawing.SystemColors.Control
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(235, 284)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label129.Size = New System.Drawing.Size(44, 16)
        Me.Label129.TabIndex = 258
        Me.Label129.Text = "Mpos"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(287, 284)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label130.Size = New System.Drawing.Size(44, 16)
        Me.Label130.TabIndex = 257
        Me.Label130.Text = "Vneg"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Location = New System.Drawing.Point(164, 266)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label131.Size = New System.Drawing.Size(497, 16)
        Me.Label131.TabIndex = 256
        Me.Label131.Text = "Ultimate && Service Limit States       |       Fatigue && Service 2 Limit S" &
            "tates"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Location = New System.Drawing.Point(183, 284)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(44, 16)
        Me.Label132.TabIndex = 255
        Me.Label132.Text = "Mneg"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label120.BackColor = System.Drawing.SystemColors.Control
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(8, 282)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(169, 16)
        Me.Label120.TabIndex = 254
        Me.Label120.Text = "Metre Width (Type A or B)"
        Me.Label121.BackColor = System.Drawing.SystemColors.Control
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(7, 264)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(169, 16)
        Me.Label121.TabIndex = 253
        Me.Label121.Text = "Interior Girder (Type C) or"
        Me.Label119.BackColor = System.Drawing.SystemColors.Control
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(7, 28)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(169, 16)
        Me.Label119.TabIndex = 252
        Me.Label119.Text = "Metre Width (Type A or B)"
        Me.Label118.BackColor = System.Drawing.SystemColors.Control
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(6, 10)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(169, 16)
        Me.Label118.TabIndex = 251
        Me.Label118.Text = "Exterior Girder (Type C) or"
        Me.lbG9.BackColor = System.Drawing.SystemColors.Control
        Me.lbG9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG9.Location = New System.Drawing.Point(6, 499)
        Me.lbG9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG9.Name = "lbG9"
        Me.lbG9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG9.Size = New System.Drawing.Size(169, 16)
        Me.lbG9.TabIndex = 250
        Me.lbG9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tbG91.AcceptsReturn = True
        Me.tbG91.BackColor = System.Drawing.SystemColors.Window
        Me.tbG91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG91.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG91.Location = New System.Drawing.Point(183, 496)
        Me.tbG91.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG91.MaxLength = 0
        Me.tbG91.Name = "tbG91"
        Me.tbG91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG91.Size = New System.Drawing.Size(44, 22)
        Me.tbG91.TabIndex = 27
        Me.tbG93.AcceptsReturn = True
        Me.tbG93.BackColor = System.Drawing.SystemColors.Window
        Me.tbG93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG93.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG93.Location = New System.Drawing.Point(287, 496)
        Me.tbG93.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG93.MaxLength = 0
        Me.tbG93.Name = "tbG93"
        Me.tbG93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG93.Size = New System.Drawing.Size(44, 22)
        Me.tbG93.TabIndex = 36
        Me.tbG96.AcceptsReturn = True
        Me.tbG96.BackColor = System.Drawing.SystemColors.Window
        Me.tbG96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG96.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG96.Location = New System.Drawing.Point(443, 496)
        Me.tbG96.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG96.MaxLength = 0
        Me.tbG96.Name = "tbG96"
        Me.tbG96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG96.Size = New System.Drawing.Size(44, 22)
        Me.tbG96.TabIndex = 69
        Me.tbG98.AcceptsReturn = True
        Me.tbG98.BackColor = System.Drawing.SystemColors.Window
        Me.tbG98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG98.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG98.Location = New System.Drawing.Point(547, 496)
        Me.tbG98.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG98.MaxLength = 0
        Me.tbG98.Name = "tbG98"
        Me.tbG98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG98.Size = New System.Drawing.Size(44, 22)
        Me.tbG98.TabIndex = 78
        Me.lbG8.BackColor = System.Drawing.SystemColors.Control
        Me.lbG8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG8.Location = New System.Drawing.Point(6, 475)
        Me.lbG8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG8.Name = "lbG8"
        Me.lbG8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG8.Size = New System.Drawing.Size(169, 16)
        Me.lbG8.TabIndex = 239
        Me.lbG8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tbG82.AcceptsReturn = True
        Me.tbG82.BackColor = System.Drawing.SystemColors.Window
        Me.tbG82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG82.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG82.Location = New System.Drawing.Point(235, 472)
        Me.tbG82.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG82.MaxLength = 0
        Me.tbG82.Name = "tbG82"
        Me.tbG82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG82.Size = New System.Drawing.Size(44, 22)
        Me.tbG82.TabIndex = 30
        Me.tbG84.AcceptsReturn = True
        Me.tbG84.BackColor = System.Drawing.SystemColors.Window
        Me.tbG84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG84.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG84.Location = New System.Drawing.Point(339, 472)
        Me.tbG84.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG84.MaxLength = 0
        Me.tbG84.Name = "tbG84"
        Me.tbG84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG84.Size = New System.Drawing.Size(44, 22)
        Me.tbG84.TabIndex = 39
        Me.tbG85.AcceptsReturn = True
        Me.tbG85.BackColor = System.Drawing.SystemColors.Window
        Me.tbG85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG85.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG85.Location = New System.Drawing.Point(391, 472)
        Me.tbG85.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG85.MaxLength = 0
        Me.tbG85.Name = "tbG85"
        Me.tbG85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG85.Size = New System.Drawing.Size(44, 22)
        Me.tbG85.TabIndex = 42
        Me.tbG87.AcceptsReturn = True
        Me.tbG87.BackColor = System.Drawing.SystemColors.Window
        Me.tbG87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG87.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG87.Location = New System.Drawing.Point(495, 472)
        Me.tbG87.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG87.MaxLength = 0
        Me.tbG87.Name = "tbG87"
        Me.tbG87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG87.Size = New System.Drawing.Size(44, 22)
        Me.tbG87.TabIndex = 72
        Me.tbG89.AcceptsReturn = True
        Me.tbG89.BackColor = System.Drawing.SystemColors.Window
        Me.tbG89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG89.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG89.Location = New System.Drawing.Point(599, 472)
        Me.tbG89.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG89.MaxLength = 0
        Me.tbG89.Name = "tbG89"
        Me.tbG89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG89.Size = New System.Drawing.Size(44, 22)
        Me.tbG89.TabIndex = 81
        Me.tbG810.AcceptsReturn = True
        Me.tbG810.BackColor = System.Drawing.SystemColors.Window
        Me.tbG810.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG810.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG810.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG810.Location = New System.Drawing.Point(651, 472)
        Me.tbG810.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG810.MaxLength = 0
        Me.tbG810.Name = "tbG810"
        Me.tbG810.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG810.Size = New System.Drawing.Size(44, 22)
        Me.tbG810.TabIndex = 84
        Me.lbG7.BackColor = System.Drawing.SystemColors.Control
        Me.lbG7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG7.Location = New System.Drawing.Point(6, 451)
        Me.lbG7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG7.Name = "lbG7"
        Me.lbG7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG7.Size = New System.Drawing.Size(169, 16)
        Me.lbG7.TabIndex = 228
        Me.lbG7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tbG71.AcceptsReturn = True
        Me.tbG71.BackColor = System.Drawing.SystemColors.Window
        Me.tbG71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG71.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG71.Location = New System.Drawing.Point(183, 448)
        Me.tbG71.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG71.MaxLength = 0
        Me.tbG71.Name = "tbG71"
        Me.tbG71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG71.Size = New System.Drawing.Size(44, 22)
        Me.tbG71.TabIndex = 26
        Me.tbG73.AcceptsReturn = True
        Me.tbG73.BackColor = System.Drawing.SystemColors.Window
        Me.tbG73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG73.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG73.Location = New System.Drawing.Point(287, 448)
        Me.tbG73.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG73.MaxLength = 0
        Me.tbG73.Name = "tbG73"
        Me.tbG73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG73.Size = New System.Drawing.Size(44, 22)
        Me.tbG73.TabIndex = 35
        Me.tbG76.AcceptsReturn = True
        Me.tbG76.BackColor = System.Drawing.SystemColors.Window
        Me.tbG76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG76.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG76.Location = New System.Drawing.Point(443, 448)
        Me.tbG76.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG76.MaxLength = 0
        Me.tbG76.Name = "tbG76"
        Me.tbG76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG76.Size = New System.Drawing.Size(44, 22)
        Me.tbG76.TabIndex = 68
        Me.tbG78.AcceptsReturn = True
        Me.tbG78.BackColor = System.Drawing.SystemColors.Window
        Me.tbG78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG78.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG78.Location = New System.Drawing.Point(547, 448)
        Me.tbG78.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG78.MaxLength = 0
        Me.tbG78.Name = "tbG78"
        Me.tbG78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG78.Size = New System.Drawing.Size(44, 22)
        Me.tbG78.TabIndex = 77
        Me.lbG6.BackColor = System.Drawing.SystemColors.Control
        Me.lbG6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG6.Location = New System.Drawing.Point(6, 427)
        Me.lbG6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG6.Name = "lbG6"
        Me.lbG6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG6.Size = New System.Drawing.Size(169, 16)
        Me.lbG6.TabIndex = 217
        Me.lbG6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tbG61.AcceptsReturn = True
        Me.tbG61.BackColor = System.Drawing.SystemColors.Window
        Me.tbG61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG61.Location = New System.Drawing.Point(183, 424)
        Me.tbG61.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG61.MaxLength = 0
        Me.tbG61.Name = "tbG61"
        Me.tbG61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG61.Size = New System.Drawing.Size(44, 22)
        Me.tbG61.TabIndex = 25
        Me.tbG63.AcceptsReturn = True
        Me.tbG63.BackColor = System.Drawing.SystemColors.Window
        Me.tbG63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG63.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG63.Location = New System.Drawing.Point(287, 424)
        Me.tbG63.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG63.MaxLength = 0
        Me.tbG63.Name = "tbG63"
        Me.tbG63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG63.Size = New System.Drawing.Size(44, 22)
        Me.tbG63.TabIndex = 34
        Me.tbG66.AcceptsReturn = True
        Me.tbG66.BackColor = System.Drawing.SystemColors.Window
        Me.tbG66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG66.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG66.Location = New System.Drawing.Point(443, 424)
        Me.tbG66.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG66.MaxLength = 0
        Me.tbG66.Name = "tbG66"
        Me.tbG66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG66.Size = New System.Drawing.Size(44, 22)
        Me.tbG66.TabIndex = 67
        Me.tbG68.AcceptsReturn = True
        Me.tbG68.BackColor = System.Drawing.SystemColors.Window
        Me.tbG68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG68.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG68.Location = New System.Drawing.Point(547, 424)
        Me.tbG68.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG68.MaxLength = 0
        Me.tbG68.Name = "tbG68"
        Me.tbG68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG68.Size = New System.Drawing.Size(44, 22)
        Me.tbG68.TabIndex = 76
        Me.lbG5.BackColor = System.Drawing.SystemColors.Control
        Me.lbG5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG5.Location = New System.Drawing.Point(6, 403)
        Me.lbG5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG5.Name = "lbG5"
        Me.lbG5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG5.Size = New System.Drawing.Size(169, 16)
        Me.lbG5.TabIndex = 206
        Me.lbG5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tbG52.AcceptsReturn = True
        Me.tbG52.BackColor = System.Drawing.SystemColors.Window
        Me.tbG52.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub
#End Region 
End Class
