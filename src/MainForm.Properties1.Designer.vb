Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'tbShearNonRP
        '
        Me.tbShearNonRP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShearNonRP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShearNonRP.Location = New System.Drawing.Point(422, 256)
        Me.tbShearNonRP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShearNonRP.MaxLength = 0
        Me.tbShearNonRP.Name = "tbShearNonRP"
        Me.tbShearNonRP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShearNonRP.Size = New System.Drawing.Size(82, 22)
        Me.tbShearNonRP.TabIndex = 18
        '
        'tbShearNonLP
        '
        Me.tbShearNonLP.AcceptsReturn = True
        Me.tbShearNonLP.BackColor = System.Drawing.SystemColors.Window
        Me.tbShearNonLP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShearNonLP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShearNonLP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShearNonLP.Location = New System.Drawing.Point(422, 230)
        Me.tbShearNonLP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShearNonLP.MaxLength = 0
        Me.tbShearNonLP.Name = "tbShearNonLP"
        Me.tbShearNonLP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShearNonLP.Size = New System.Drawing.Size(82, 22)
        Me.tbShearNonLP.TabIndex = 17
        '
        'tbShoeNonRP
        '
        Me.tbShoeNonRP.AcceptsReturn = True
        Me.tbShoeNonRP.BackColor = System.Drawing.SystemColors.Window
        Me.tbShoeNonRP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShoeNonRP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShoeNonRP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShoeNonRP.Location = New System.Drawing.Point(561, 256)
        Me.tbShoeNonRP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShoeNonRP.MaxLength = 0
        Me.tbShoeNonRP.Name = "tbShoeNonRP"
        Me.tbShoeNonRP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShoeNonRP.Size = New System.Drawing.Size(82, 22)
        Me.tbShoeNonRP.TabIndex = 24
        '
        'tbShoeNonLP
        '
        Me.tbShoeNonLP.AcceptsReturn = True
        Me.tbShoeNonLP.BackColor = System.Drawing.SystemColors.Window
        Me.tbShoeNonLP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShoeNonLP.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShoeNonLP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShoeNonLP.Location = New System.Drawing.Point(561, 230)
        Me.tbShoeNonLP.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShoeNonLP.MaxLength = 0
        Me.tbShoeNonLP.Name = "tbShoeNonLP"
        Me.tbShoeNonLP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShoeNonLP.Size = New System.Drawing.Size(82, 22)
        Me.tbShoeNonLP.TabIndex = 23
        '
        'Label1_66
        '
        Me.Label1_66.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_66.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_66.Location = New System.Drawing.Point(23, 246)
        Me.Label1_66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_66.Name = "Label1_66"
        Me.Label1_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_66.Size = New System.Drawing.Size(90, 24)
        Me.Label1_66.TabIndex = 2
        Me.Label1_66.Text = "Non-integral:"
        Me.Label1_66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_68
        '
        Me.Label1_68.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_68.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_68.Location = New System.Drawing.Point(402, 184)
        Me.Label1_68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_68.Name = "Label1_68"
        Me.Label1_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_68.Size = New System.Drawing.Size(130, 35)
        Me.Label1_68.TabIndex = 16
        Me.Label1_68.Text = "Total Bearing Shear Stiffness (kN/mm)"
        Me.Label1_68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_69
        '
        Me.Label1_69.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_69.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_69.Location = New System.Drawing.Point(541, 184)
        Me.Label1_69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_69.Name = "Label1_69"
        Me.Label1_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_69.Size = New System.Drawing.Size(135, 35)
        Me.Label1_69.TabIndex = 22
        Me.Label1_69.Text = "Shoe Plate Thickness (mm)"
        Me.Label1_69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_67
        '
        Me.Label1_67.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_67.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_67.Location = New System.Drawing.Point(274, 184)
        Me.Label1_67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_67.Name = "Label1_67"
        Me.Label1_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_67.Size = New System.Drawing.Size(114, 35)
        Me.Label1_67.TabIndex = 10
        Me.Label1_67.Text = "Horizontal Joint at Pier Top"
        Me.Label1_67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbPierIntLH
        '
        Me.tbPierIntLH.AcceptsReturn = True
        Me.tbPierIntLH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierIntLH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierIntLH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierIntLH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierIntLH.Location = New System.Drawing.Point(280, 40)
        Me.tbPierIntLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierIntLH.MaxLength = 0
        Me.tbPierIntLH.Name = "tbPierIntLH"
        Me.tbPierIntLH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierIntLH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierIntLH.TabIndex = 6
        '
        'tbPierIntRH
        '
        Me.tbPierIntRH.AcceptsReturn = True
        Me.tbPierIntRH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierIntRH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierIntRH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierIntRH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierIntRH.Location = New System.Drawing.Point(280, 68)
        Me.tbPierIntRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierIntRH.MaxLength = 0
        Me.tbPierIntRH.Name = "tbPierIntRH"
        Me.tbPierIntRH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierIntRH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierIntRH.TabIndex = 7
        '
        'tbPierRigidLH
        '
        Me.tbPierRigidLH.AcceptsReturn = True
        Me.tbPierRigidLH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierRigidLH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierRigidLH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierRigidLH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierRigidLH.Location = New System.Drawing.Point(280, 106)
        Me.tbPierRigidLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierRigidLH.MaxLength = 0
        Me.tbPierRigidLH.Name = "tbPierRigidLH"
        Me.tbPierRigidLH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierRigidLH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierRigidLH.TabIndex = 8
        '
        'tbPierRigidRH
        '
        Me.tbPierRigidRH.AcceptsReturn = True
        Me.tbPierRigidRH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierRigidRH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierRigidRH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierRigidRH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierRigidRH.Location = New System.Drawing.Point(280, 134)
        Me.tbPierRigidRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierRigidRH.MaxLength = 0
        Me.tbPierRigidRH.Name = "tbPierRigidRH"
        Me.tbPierRigidRH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierRigidRH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierRigidRH.TabIndex = 9
        '
        'tbPierPilesLH
        '
        Me.tbPierPilesLH.AcceptsReturn = True
        Me.tbPierPilesLH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierPilesLH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierPilesLH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierPilesLH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierPilesLH.Location = New System.Drawing.Point(564, 40)
        Me.tbPierPilesLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierPilesLH.MaxLength = 0
        Me.tbPierPilesLH.Name = "tbPierPilesLH"
        Me.tbPierPilesLH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierPilesLH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierPilesLH.TabIndex = 20
        '
        'tbPierPilesRH
        '
        Me.tbPierPilesRH.AcceptsReturn = True
        Me.tbPierPilesRH.BackColor = System.Drawing.SystemColors.Window
        Me.tbPierPilesRH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPierPilesRH.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPierPilesRH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPierPilesRH.Location = New System.Drawing.Point(564, 68)
        Me.tbPierPilesRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPierPilesRH.MaxLength = 0
        Me.tbPierPilesRH.Name = "tbPierPilesRH"
        Me.tbPierPilesRH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPierPilesRH.Size = New System.Drawing.Size(82, 22)
        Me.tbPierPilesRH.TabIndex = 21
        '
        'Label1_62
        '
        Me.Label1_62.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_62.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_62.Location = New System.Drawing.Point(30, 51)
        Me.Label1_62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_62.Name = "Label1_62"
        Me.Label1_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_62.Size = New System.Drawing.Size(84, 24)
        Me.Label1_62.TabIndex = 0
        Me.Label1_62.Text = "Integral:"
        Me.Label1_62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_63
        '
        Me.Label1_63.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_63.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_63.Location = New System.Drawing.Point(30, 122)
        Me.Label1_63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_63.Name = "Label1_63"
        Me.Label1_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_63.Size = New System.Drawing.Size(84, 24)
        Me.Label1_63.TabIndex = 1
        Me.Label1_63.Text = "Rigid Frame:"
        Me.Label1_63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_64
        '
        Me.Label1_64.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_64.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_64.Location = New System.Drawing.Point(276, 12)
        Me.Label1_64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_64.Name = "Label1_64"
        Me.Label1_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_64.Size = New System.Drawing.Size(84, 24)
        Me.Label1_64.TabIndex = 5
        Me.Label1_64.Text = "Height (m)"
        Me.Label1_64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_65
        '
        Me.Label1_65.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_65.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_65.Location = New System.Drawing.Point(402, 12)
        Me.Label1_65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_65.Name = "Label1_65"
        Me.Label1_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_65.Size = New System.Drawing.Size(94, 24)
        Me.Label1_65.TabIndex = 13
        Me.Label1_65.Text = "Pile Bases"
        '
        'Label1_61
        '
        Me.Label1_61.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_61.Location = New System.Drawing.Point(561, 12)
        Me.Label1_61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_61.Name = "Label1_61"
        Me.Label1_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_61.Size = New System.Drawing.Size(103, 24)
        Me.Label1_61.TabIndex = 19
        Me.Label1_61.Text = "Piles Height (m)"
        '
        'Label3_2
        '
        Me.Label3_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_2.Location = New System.Drawing.Point(130, 531)
        Me.Label3_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_2.Size = New System.Drawing.Size(582, 21)
        Me.Label3_2.TabIndex = 3
        '
        'Prop1
        '
        Me.Prop1.BackColor = System.Drawing.SystemColors.Control
        Me.Prop1.Controls.Add(Me.GroupBox6)
        Me.Prop1.Controls.Add(Me.gbMemberLengths)
        Me.Prop1.Controls.Add(Me.Label3_3)
        Me.Prop1.Controls.Add(Me.cmdSyncP1)
        Me.Prop1.Controls.Add(Me.Frame1_3)
        Me.Prop1.Location = New System.Drawing.Point(4, 46)
        Me.Prop1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Prop1.Name = "Prop1"
        Me.Prop1.Size = New System.Drawing.Size(718, 566)
        Me.Prop1.TabIndex = 4
        Me.Prop1.Text = "Properties 1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.tbS3Members)
        Me.GroupBox6.Controls.Add(Me.tbS2Members)
        Me.GroupBox6.Controls.Add(Me.tbS1Members)
        Me.GroupBox6.Controls.Add(Me.tbProfile3)
        Me.GroupBox6.Controls.Add(Me.tbProfile2)
        Me.GroupBox6.Controls.Add(Me.tbProfile1)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(18, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(267, 172)
        Me.GroupBox6.TabIndex = 87
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Span Properties"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(39, 102)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(216, 16)
        Me.Label40.TabIndex = 127
        Me.Label40.Text = "Number of Members per Girder/Slab"
        '
        'tbS3Members
        '
        Me.tbS3Members.AcceptsReturn = True
        Me.tbS3Members.BackColor = System.Drawing.SystemColors.Window
        Me.tbS3Members.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbS3Members.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbS3Members.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbS3Members.Location = New System.Drawing.Point(201, 125)
        Me.tbS3Members.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbS3Members.MaxLength = 0
        Me.tbS3Members.Name = "tbS3Members"
        Me.tbS3Members.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbS3Members.Size = New System.Drawing.Size(45, 22)
        Me.tbS3Members.TabIndex = 126
        Me.tbS3Members.TabStop = False
        '
        'tbS2Members
        '
        Me.tbS2Members.AcceptsReturn = True
        Me.tbS2Members.BackColor = System.Drawing.SystemColors.Window
        Me.tbS2Members.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbS2Members.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbS2Members.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbS2Members.Location = New System.Drawing.Point(123, 125)
        Me.tbS2Members.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbS2Members.MaxLength = 0
        Me.tbS2Members.Name = "tbS2Members"
        Me.tbS2Members.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbS2Members.Size = New System.Drawing.Size(45, 22)
        Me.tbS2Members.TabIndex = 125
        Me.tbS2Members.TabStop = False
        '
        'tbS1Members
        '
        Me.tbS1Members.AcceptsReturn = True
        Me.tbS1Members.BackColor = System.Drawing.SystemColors.Window
        Me.tbS1Members.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbS1Members.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbS1Members.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbS1Members.Location = New System.Drawing.Point(50, 125)
        Me.tbS1Members.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbS1Members.MaxLength = 0
        Me.tbS1Members.Name = "tbS1Members"
        Me.tbS1Members.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbS1Members.Size = New System.Drawing.Size(45, 22)
        Me.tbS1Members.TabIndex = 124
        Me.tbS1Members.TabStop = False
        '
        'tbProfile3
        '
        Me.tbProfile3.AcceptsReturn = True
        Me.tbProfile3.BackColor = System.Drawing.SystemColors.Window
        Me.tbProfile3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProfile3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProfile3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProfile3.Location = New System.Drawing.Point(193, 66)
        Me.tbProfile3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProfile3.MaxLength = 0
        Me.tbProfile3.Name = "tbProfile3"
        Me.tbProfile3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProfile3.Size = New System.Drawing.Size(64, 22)
        Me.tbProfile3.TabIndex = 123
        Me.tbProfile3.TabStop = False
        Me.tbProfile3.Tag = "31"
        '
        'tbProfile2
        '
        Me.tbProfile2.AcceptsReturn = True
        Me.tbProfile2.BackColor = System.Drawing.SystemColors.Window
        Me.tbProfile2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProfile2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProfile2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProfile2.Location = New System.Drawing.Point(116, 66)
        Me.tbProfile2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProfile2.MaxLength = 0
        Me.tbProfile2.Name = "tbProfile2"
        Me.tbProfile2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProfile2.Size = New System.Drawing.Size(64, 22)
        Me.tbProfile2.TabIndex = 122
        Me.tbProfile2.TabStop = False
        Me.tbProfile2.Tag = "21"
        '
        'tbProfile1
        '
        Me.tbProfile1.AcceptsReturn = True
        Me.tbProfile1.BackColor = System.Drawing.SystemColors.Window
        Me.tbProfile1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProfile1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProfile1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProfile1.Location = New System.Drawing.Point(39, 66)
        Me.tbProfile1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProfile1.MaxLength = 0
        Me.tbProfile1.Name = "tbProfile1"
        Me.tbProfile1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProfile1.Size = New System.Drawing.Size(64, 22)
        Me.tbProfile1.TabIndex = 121
        Me.tbProfile1.TabStop = False
        Me.tbProfile1.Tag = "11"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(89, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 16)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Girder/Slab Profile"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(198, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(49, 16)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "Span 3"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(121, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 16)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Span 2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(48, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 16)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "Span 1"
        '
        'gbMemberLengths
        '
        Me.gbMemberLengths.Controls.Add(Me.cmdHelpP1)
        Me.gbMemberLengths.Controls.Add(Me.Label39)
        Me.gbMemberLengths.Controls.Add(Me.Label21)
        Me.gbMemberLengths.Controls.Add(Me.Label36)
        Me.gbMemberLengths.Controls.Add(Me.Label37)
        Me.gbMemberLengths.Controls.Add(Me.Label35)
        Me.gbMemberLengths.Controls.Add(Me.Label32)
        Me.gbMemberLengths.Controls.Add(Me.Label31)
        Me.gbMemberLengths.Controls.Add(Me.Label33)
        Me.gbMemberLengths.Controls.Add(Me.Label23)
        Me.gbMemberLengths.Controls.Add(Me.Label34)
        Me.gbMemberLengths.Controls.Add(Me.Label30)
        Me.gbMemberLengths.Controls.Add(Me.tbML37)
        Me.gbMemberLengths.Controls.Add(Me.tbML27)
        Me.gbMemberLengths.Controls.Add(Me.tbML17)
        Me.gbMemberLengths.Controls.Add(Me.tbML36)
        Me.gbMemberLengths.Controls.Add(Me.tbML33)
        Me.gbMemberLengths.Controls.Add(Me.tbML26)
        Me.gbMemberLengths.Controls.Add(Me.tbML23)
        Me.gbMemberLengths.Controls.Add(Me.tbML16)
        Me.gbMemberLengths.Controls.Add(Me.tbML13)
        Me.gbMemberLengths.Controls.Add(Me.tbML35)
        Me.gbMemberLengths.Controls.Add(Me.tbML32)
        Me.gbMemberLengths.Controls.Add(Me.tbML25)
        Me.gbMemberLengths.Controls.Add(Me.tbML22)
        Me.gbMemberLengths.Controls.Add(Me.tbML15)
        Me.gbMemberLengths.Controls.Add(Me.tbML12)
        Me.gbMemberLengths.Controls.Add(Me.tbML34)
        Me.gbMemberLengths.Controls.Add(Me.tbML31)
        Me.gbMemberLengths.Controls.Add(Me.tbML24)
        Me.gbMemberLengths.Controls.Add(Me.tbML21)
        Me.gbMemberLengths.Controls.Add(Me.tbML14)
        Me.gbMemberLengths.Controls.Add(Me.tbML11)
        Me.gbMemberLengths.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMemberLengths.ForeColor = System.Drawing.Color.Black
        Me.gbMemberLengths.Location = New System.Drawing.Point(18, 202)
        Me.gbMemberLengths.Name = "gbMemberLengths"
        Me.gbMemberLengths.Size = New System.Drawing.Size(267, 322)
        Me.gbMemberLengths.TabIndex = 86
        Me.gbMemberLengths.TabStop = False
        Me.gbMemberLengths.Text = "Member Properties"
        '
        'cmdHelpP1
        '
        Me.cmdHelpP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelpP1.Location = New System.Drawing.Point(123, 273)
        Me.cmdHelpP1.Name = "cmdHelpP1"
        Me.cmdHelpP1.Size = New System.Drawing.Size(51, 24)
        Me.cmdHelpP1.TabIndex = 118
        Me.cmdHelpP1.Text = "Help"
        Me.cmdHelpP1.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(55, 27)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(188, 16)
        Me.Label39.TabIndex = 117
        Me.Label39.Text = "Member Names or Lengths (m)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(201, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 16)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Span 3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(122, 47)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 16)
        Me.Label36.TabIndex = 111
        Me.Label36.Text = "Span 2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(48, 47)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(49, 16)
        Me.Label37.TabIndex = 110
        Me.Label37.Text = "Span 1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 243)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 16)
        Me.Label35.TabIndex = 109
        Me.Label35.Text = "7:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 215)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 16)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "6:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 130)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 16)
        Me.Label31.TabIndex = 105
        Me.Label31.Text = "3:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 187)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 16)
        Me.Label33.TabIndex = 107
        Me.Label33.Text = "5:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 16)
        Me.Label23.TabIndex = 104
        Me.Label23.Text = "2:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 159)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 16)
        Me.Label34.TabIndex = 106
        Me.Label34.Text = "4:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 16)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "1:"
        '
        'tbML37
        '
        Me.tbML37.AcceptsReturn = True
        Me.tbML37.BackColor = System.Drawing.SystemColors.Window
        Me.tbML37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML37.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML37.Location = New System.Drawing.Point(193, 240)
        Me.tbML37.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML37.MaxLength = 0
        Me.tbML37.Name = "tbML37"
        Me.tbML37.ReadOnly = True
        Me.tbML37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML37.Size = New System.Drawing.Size(64, 22)
        Me.tbML37.TabIndex = 102
        Me.tbML37.TabStop = False
        Me.tbML37.Tag = "37"
        '
        'tbML27
        '
        Me.tbML27.AcceptsReturn = True
        Me.tbML27.BackColor = System.Drawing.SystemColors.Window
        Me.tbML27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML27.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML27.Location = New System.Drawing.Point(116, 240)
        Me.tbML27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML27.MaxLength = 0
        Me.tbML27.Name = "tbML27"
        Me.tbML27.ReadOnly = True
        Me.tbML27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML27.Size = New System.Drawing.Size(64, 22)
        Me.tbML27.TabIndex = 101
        Me.tbML27.TabStop = False
        Me.tbML27.Tag = "27"
        '
        'tbML17
        '
        Me.tbML17.AcceptsReturn = True
        Me.tbML17.BackColor = System.Drawing.SystemColors.Window
        Me.tbML17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML17.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML17.Location = New System.Drawing.Point(39, 240)
        Me.tbML17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML17.MaxLength = 0
        Me.tbML17.Name = "tbML17"
        Me.tbML17.ReadOnly = True
        Me.tbML17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML17.Size = New System.Drawing.Size(64, 22)
        Me.tbML17.TabIndex = 100
        Me.tbML17.TabStop = False
        Me.tbML17.Tag = "17"
        '
        'tbML36
        '
        Me.tbML36.AcceptsReturn = True
        Me.tbML36.BackColor = System.Drawing.SystemColors.Window
        Me.tbML36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML36.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML36.Location = New System.Drawing.Point(193, 212)
        Me.tbML36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML36.MaxLength = 0
        Me.tbML36.Name = "tbML36"
        Me.tbML36.ReadOnly = True
        Me.tbML36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML36.Size = New System.Drawing.Size(64, 22)
        Me.tbML36.TabIndex = 99
        Me.tbML36.TabStop = False
        Me.tbML36.Tag = "36"
        '
        'tbML33
        '
        Me.tbML33.AcceptsReturn = True
        Me.tbML33.BackColor = System.Drawing.SystemColors.Window
        Me.tbML33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML33.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML33.Location = New System.Drawing.Point(193, 128)
        Me.tbML33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML33.MaxLength = 0
        Me.tbML33.Name = "tbML33"
        Me.tbML33.ReadOnly = True
        Me.tbML33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML33.Size = New System.Drawing.Size(64, 22)
        Me.tbML33.TabIndex = 90
        Me.tbML33.TabStop = False
        Me.tbML33.Tag = "33"
        '
        'tbML26
        '
        Me.tbML26.AcceptsReturn = True
        Me.tbML26.BackColor = System.Drawing.SystemColors.Window
        Me.tbML26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML26.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML26.Location = New System.Drawing.Point(116, 212)
        Me.tbML26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML26.MaxLength = 0
        Me.tbML26.Name = "tbML26"
        Me.tbML26.ReadOnly = True
        Me.tbML26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML26.Size = New System.Drawing.Size(64, 22)
        Me.tbML26.TabIndex = 98
        Me.tbML26.TabStop = False
        Me.tbML26.Tag = "26"
        '
        'tbML23
        '
        Me.tbML23.AcceptsReturn = True
        Me.tbML23.BackColor = System.Drawing.SystemColors.Window
        Me.tbML23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML23.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML23.Location = New System.Drawing.Point(116, 128)
        Me.tbML23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML23.MaxLength = 0
        Me.tbML23.Name = "tbML23"
        Me.tbML23.ReadOnly = True
        Me.tbML23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML23.Size = New System.Drawing.Size(64, 22)
        Me.tbML23.TabIndex = 89
        Me.tbML23.TabStop = False
        Me.tbML23.Tag = "23"
        '
        'tbML16
        '
        Me.tbML16.AcceptsReturn = True
        Me.tbML16.BackColor = System.Drawing.SystemColors.Window
        Me.tbML16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML16.Location = New System.Drawing.Point(39, 212)
        Me.tbML16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML16.MaxLength = 0
        Me.tbML16.Name = "tbML16"
        Me.tbML16.ReadOnly = True
        Me.tbML16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML16.Size = New System.Drawing.Size(64, 22)
        Me.tbML16.TabIndex = 97
        Me.tbML16.TabStop = False
        Me.tbML16.Tag = "16"
        '
        'tbML13
        '
        Me.tbML13.AcceptsReturn = True
        Me.tbML13.BackColor = System.Drawing.SystemColors.Window
        Me.tbML13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML13.Location = New System.Drawing.Point(39, 128)
        Me.tbML13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML13.MaxLength = 0
        Me.tbML13.Name = "tbML13"
        Me.tbML13.ReadOnly = True
        Me.tbML13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML13.Size = New System.Drawing.Size(64, 22)
        Me.tbML13.TabIndex = 88
        Me.tbML13.TabStop = False
        Me.tbML13.Tag = "13"
        '
        'tbML35
        '
        Me.tbML35.AcceptsReturn = True
        Me.tbML35.BackColor = System.Drawing.SystemColors.Window
        Me.tbML35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML35.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML35.Location = New System.Drawing.Point(193, 184)
        Me.tbML35.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML35.MaxLength = 0
        Me.tbML35.Name = "tbML35"
        Me.tbML35.ReadOnly = True
        Me.tbML35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML35.Size = New System.Drawing.Size(64, 22)
        Me.tbML35.TabIndex = 96
        Me.tbML35.TabStop = False
        Me.tbML35.Tag = "35"
        '
        'tbML32
        '
        Me.tbML32.AcceptsReturn = True
        Me.tbML32.BackColor = System.Drawing.SystemColors.Window
        Me.tbML32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML32.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML32.Location = New System.Drawing.Point(193, 100)
        Me.tbML32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML32.MaxLength = 0
        Me.tbML32.Name = "tbML32"
        Me.tbML32.ReadOnly = True
        Me.tbML32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML32.Size = New System.Drawing.Size(64, 22)
        Me.tbML32.TabIndex = 87
        Me.tbML32.TabStop = False
        Me.tbML32.Tag = "32"
        '
        'tbML25
        '
        Me.tbML25.AcceptsReturn = True
        Me.tbML25.BackColor = System.Drawing.SystemColors.Window
        Me.tbML25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML25.Location = New System.Drawing.Point(116, 184)
        Me.tbML25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML25.MaxLength = 0
        Me.tbML25.Name = "tbML25"
        Me.tbML25.ReadOnly = True
        Me.tbML25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML25.Size = New System.Drawing.Size(64, 22)
        Me.tbML25.TabIndex = 95
        Me.tbML25.TabStop = False
        Me.tbML25.Tag = "25"
        '
        'tbML22
        '
        Me.tbML22.AcceptsReturn = True
        Me.tbML22.BackColor = System.Drawing.SystemColors.Window
        Me.tbML22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML22.Location = New System.Drawing.Point(116, 100)
        Me.tbML22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML22.MaxLength = 0
        Me.tbML22.Name = "tbML22"
        Me.tbML22.ReadOnly = True
        Me.tbML22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML22.Size = New System.Drawing.Size(64, 22)
        Me.tbML22.TabIndex = 86
        Me.tbML22.TabStop = False
        Me.tbML22.Tag = "22"
        '
        'tbML15
        '
        Me.tbML15.AcceptsReturn = True
        Me.tbML15.BackColor = System.Drawing.SystemColors.Window
        Me.tbML15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML15.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML15.Location = New System.Drawing.Point(39, 184)
        Me.tbML15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML15.MaxLength = 0
        Me.tbML15.Name = "tbML15"
        Me.tbML15.ReadOnly = True
        Me.tbML15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML15.Size = New System.Drawing.Size(64, 22)
        Me.tbML15.TabIndex = 94
        Me.tbML15.TabStop = False
        Me.tbML15.Tag = "15"
        '
        'tbML12
        '
        Me.tbML12.AcceptsReturn = True
        Me.tbML12.BackColor = System.Drawing.SystemColors.Window
        Me.tbML12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML12.Location = New System.Drawing.Point(39, 100)
        Me.tbML12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML12.MaxLength = 0
        Me.tbML12.Name = "tbML12"
        Me.tbML12.ReadOnly = True
        Me.tbML12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML12.Size = New System.Drawing.Size(64, 22)
        Me.tbML12.TabIndex = 85
        Me.tbML12.TabStop = False
        Me.tbML12.Tag = "12"
        '
        'tbML34
        '
        Me.tbML34.AcceptsReturn = True
        Me.tbML34.BackColor = System.Drawing.SystemColors.Window
        Me.tbML34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML34.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML34.Location = New System.Drawing.Point(193, 156)
        Me.tbML34.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML34.MaxLength = 0
        Me.tbML34.Name = "tbML34"
        Me.tbML34.ReadOnly = True
        Me.tbML34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML34.Size = New System.Drawing.Size(64, 22)
        Me.tbML34.TabIndex = 93
        Me.tbML34.TabStop = False
        Me.tbML34.Tag = "34"
        '
        'tbML31
        '
        Me.tbML31.AcceptsReturn = True
        Me.tbML31.BackColor = System.Drawing.SystemColors.Window
        Me.tbML31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML31.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML31.Location = New System.Drawing.Point(193, 72)
        Me.tbML31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML31.MaxLength = 0
        Me.tbML31.Name = "tbML31"
        Me.tbML31.ReadOnly = True
        Me.tbML31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML31.Size = New System.Drawing.Size(64, 22)
        Me.tbML31.TabIndex = 84
        Me.tbML31.TabStop = False
        Me.tbML31.Tag = "31"
        '
        'tbML24
        '
        Me.tbML24.AcceptsReturn = True
        Me.tbML24.BackColor = System.Drawing.SystemColors.Window
        Me.tbML24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML24.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML24.Location = New System.Drawing.Point(116, 156)
        Me.tbML24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML24.MaxLength = 0
        Me.tbML24.Name = "tbML24"
        Me.tbML24.ReadOnly = True
        Me.tbML24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML24.Size = New System.Drawing.Size(64, 22)
        Me.tbML24.TabIndex = 92
        Me.tbML24.TabStop = False
        Me.tbML24.Tag = "24"
        '
        'tbML21
        '
        Me.tbML21.AcceptsReturn = True
        Me.tbML21.BackColor = System.Drawing.SystemColors.Window
        Me.tbML21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML21.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML21.Location = New System.Drawing.Point(116, 72)
        Me.tbML21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML21.MaxLength = 0
        Me.tbML21.Name = "tbML21"
        Me.tbML21.ReadOnly = True
        Me.tbML21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML21.Size = New System.Drawing.Size(64, 22)
        Me.tbML21.TabIndex = 83
        Me.tbML21.TabStop = False
        Me.tbML21.Tag = "21"
        '
        'tbML14
        '
        Me.tbML14.AcceptsReturn = True
        Me.tbML14.BackColor = System.Drawing.SystemColors.Window
        Me.tbML14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML14.Location = New System.Drawing.Point(39, 156)
        Me.tbML14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML14.MaxLength = 0
        Me.tbML14.Name = "tbML14"
        Me.tbML14.ReadOnly = True
        Me.tbML14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML14.Size = New System.Drawing.Size(64, 22)
        Me.tbML14.TabIndex = 91
        Me.tbML14.TabStop = False
        Me.tbML14.Tag = "14"
        '
        'tbML11
        '
        Me.tbML11.AcceptsReturn = True
        Me.tbML11.BackColor = System.Drawing.SystemColors.Window
        Me.tbML11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbML11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbML11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbML11.Location = New System.Drawing.Point(39, 72)
        Me.tbML11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbML11.MaxLength = 0
        Me.tbML11.Name = "tbML11"
        Me.tbML11.ReadOnly = True
        Me.tbML11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbML11.Size = New System.Drawing.Size(64, 22)
        Me.tbML11.TabIndex = 82
        Me.tbML11.TabStop = False
        Me.tbML11.Tag = "11"
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_3.Location = New System.Drawing.Point(131, 537)
        Me.Label3_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_3.Size = New System.Drawing.Size(550, 21)
        Me.Label3_3.TabIndex = 2
        '
        'cmdSyncP1
        '
        Me.cmdSyncP1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncP1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncP1.Enabled = False
        Me.cmdSyncP1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncP1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncP1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncP1.Location = New System.Drawing.Point(9, 530)
        Me.cmdSyncP1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncP1.Name = "cmdSyncP1"
        Me.cmdSyncP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncP1.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncP1.TabIndex = 1
        Me.cmdSyncP1.Text = "Synchronize"
        Me.cmdSyncP1.UseVisualStyleBackColor = False
        '
        'Frame1_3
        '
        Me.Frame1_3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_3.Controls.Add(Me.tbSG9)
        Me.Frame1_3.Controls.Add(Me.lbGG13)
        Me.Frame1_3.Controls.Add(Me.tbSG2)
        Me.Frame1_3.Controls.Add(Me.lbGG12)
        Me.Frame1_3.Controls.Add(Me.lbGG6)
        Me.Frame1_3.Controls.Add(Me.lbGG4)
        Me.Frame1_3.Controls.Add(Me.lbGG5)
        Me.Frame1_3.Controls.Add(Me.lbGG3)
        Me.Frame1_3.Controls.Add(Me.lbGG2)
        Me.Frame1_3.Controls.Add(Me.cmdCustom)
        Me.Frame1_3.Controls.Add(Me.obConcreteSections)
        Me.Frame1_3.Controls.Add(Me.obSteelSections)
        Me.Frame1_3.Controls.Add(Me.comboSS)
        Me.Frame1_3.Controls.Add(Me.tbCurrentSection)
        Me.Frame1_3.Controls.Add(Me.Label41)
        Me.Frame1_3.Controls.Add(Me.lbComboType)
        Me.Frame1_3.Controls.Add(Me.tbGG8)
        Me.Frame1_3.Controls.Add(Me.tbGG_1)
        Me.Frame1_3.Controls.Add(Me.tbGG_2)
        Me.Frame1_3.Controls.Add(Me.tbGG_3)
        Me.Frame1_3.Controls.Add(Me.tbGG_4)
        Me.Frame1_3.Controls.Add(Me.tbGG_5)
        Me.Frame1_3.Controls.Add(Me.tbGG_6)
        Me.Frame1_3.Controls.Add(Me.tbGG_7)
        Me.Frame1_3.Controls.Add(Me.tbSG8)
        Me.Frame1_3.Controls.Add(Me.tbSG7)
        Me.Frame1_3.Controls.Add(Me.tbSG4)
        Me.Frame1_3.Controls.Add(Me.tbSG1)
        Me.Frame1_3.Controls.Add(Me.Label1_29)
        Me.Frame1_3.Controls.Add(Me.lbGG7)
        Me.Frame1_3.Controls.Add(Me.lbGG8)
        Me.Frame1_3.Controls.Add(Me.lbGG9)
        Me.Frame1_3.Controls.Add(Me.Label1_28)
        Me.Frame1_3.Controls.Add(Me.Label1_37)
        Me.Frame1_3.Controls.Add(Me.Label1_36)
        Me.Frame1_3.Controls.Add(Me.lbGG11)
        Me.Frame1_3.Controls.Add(Me.lbGG10)
        Me.Frame1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_3.Location = New System.Drawing.Point(303, 4)
        Me.Frame1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_3.Name = "Frame1_3"
        Me.Frame1_3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_3.Size = New System.Drawing.Size(410, 520)
        Me.Frame1_3.TabIndex = 0
        Me.Frame1_3.TabStop = False
        Me.Frame1_3.Text = "Section Properties"
        '
        'tbSG9
        '
        Me.tbSG9.AcceptsReturn = True
        Me.tbSG9.BackColor = System.Drawing.Color.White
        Me.tbSG9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG9.Location = New System.Drawing.Point(297, 484)
        Me.tbSG9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG9.MaxLength = 0
        Me.tbSG9.Name = "tbSG9"
        Me.tbSG9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG9.Size = New System.Drawing.Size(100, 22)
        Me.tbSG9.TabIndex = 129
        '
        'lbGG13
        '
        Me.lbGG13.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG13.Location = New System.Drawing.Point(95, 487)
        Me.lbGG13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG13.Name = "lbGG13"
        Me.lbGG13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG13.Size = New System.Drawing.Size(192, 21)
        Me.lbGG13.TabIndex = 128
        Me.lbGG13.Text = "Length of Haunch (cm):"
        Me.lbGG13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbSG2
        '
        Me.tbSG2.AcceptsReturn = True
        Me.tbSG2.BackColor = System.Drawing.Color.AliceBlue
        Me.tbSG2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSG2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSG2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSG2.Location = New System.Drawing.Point(297, 344)
        Me.tbSG2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSG2.MaxLength = 0
        Me.tbSG2.Name = "tbSG2"
        Me.tbSG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSG2.Size = New System.Drawing.Size(100, 22)
        Me.tbSG2.TabIndex = 127
        '
        'lbGG12
        '
        Me.lbGG12.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG12.Location = New System.Drawing.Point(21, 347)
        Me.lbGG12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG12.Name = "lbGG12"
        Me.lbGG12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG12.Size = New System.Drawing.Size(266, 21)
        Me.lbGG12.TabIndex = 126
        Me.lbGG12.Text = "Deck Width ""B"" (cm):"
        Me.lbGG12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG6
        '
        Me.lbGG6.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG6.Location = New System.Drawing.Point(12, 221)
        Me.lbGG6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG6.Name = "lbGG6"
        Me.lbGG6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG6.Size = New System.Drawing.Size(274, 21)
        Me.lbGG6.TabIndex = 125
        Me.lbGG6.Text = "Naked Girder NA to Girder Bottom ""yb"" (cm):"
        Me.lbGG6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG4
        '
        Me.lbGG4.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG4.Location = New System.Drawing.Point(21, 165)
        Me.lbGG4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG4.Name = "lbGG4"
        Me.lbGG4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG4.Size = New System.Drawing.Size(266, 21)
        Me.lbGG4.TabIndex = 124
        Me.lbGG4.Text = "Area of Single Girder ""Ag"" (cm²):"
        Me.lbGG4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG5
        '
        Me.lbGG5.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG5.Location = New System.Drawing.Point(12, 193)
        Me.lbGG5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG5.Name = "lbGG5"
        Me.lbGG5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG5.Size = New System.Drawing.Size(274, 21)
        Me.lbGG5.TabIndex = 123
        Me.lbGG5.Text = "Moment of Inertia of Single Girder ""Ig"" (cm^4):"
        Me.lbGG5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG3
        '
        Me.lbGG3.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG3.Location = New System.Drawing.Point(21, 135)
        Me.lbGG3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG3.Name = "lbGG3"
        Me.lbGG3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG3.Size = New System.Drawing.Size(266, 21)
        Me.lbGG3.TabIndex = 122
        Me.lbGG3.Text = "Girder Depth ""dg"" (cm):"
        Me.lbGG3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbGG2
        '
        Me.lbGG2.BackColor = System.Drawing.SystemColors.Control
        Me.lbGG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGG2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbGG2.Location = New System.Drawing.Point(10, 108)
        Me.lbGG2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGG2.Name = "lbGG2"
        Me.lbGG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGG2.Size = New System.Drawing.Size(276, 21)
        Me.lbGG2.TabIndex = 121
        Me.lbGG2.Text = "Number of Girders:"
        Me.lbGG2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdCustom
        '
        Me.cmdCustom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCustom.Location = New System.Drawing.Point(196, 18)
        Me.cmdCustom.Name = "cmdCustom"
        Me.cmdCustom.Size = New System.Drawing.Size(68, 24)
        Me.cmdCustom.TabIndex = 120
        Me.cmdCustom.Text = "Custom"
        Me.cmdCustom.UseVisualStyleBackColor = True
        '
        'obConcreteSections
        '
        Me.obConcreteSections.AutoSize = True
        Me.obConcreteSections.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
