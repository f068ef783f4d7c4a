Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Me.Label1_77.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_78.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_78.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_78.Location = New System.Drawing.Point(33, 126)
        Me.Label1_78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_78.Name = "Label1_78"
        Me.Label1_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_78.Size = New System.Drawing.Size(63, 21)
        Me.Label1_78.TabIndex = 6
        Me.Label1_78.Text = "Case 4:"
        Me.Label1_78.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Loads2.BackColor = System.Drawing.SystemColors.Control
        Me.Loads2.Controls.Add(Me.gbPedestrian)
        Me.Loads2.Controls.Add(Me.gbBraking)
        Me.Loads2.Controls.Add(Me.gb2Trucks)
        Me.Loads2.Controls.Add(Me.GroupBox8)
        Me.Loads2.Location = New System.Drawing.Point(4, 46)
        Me.Loads2.Name = "Loads2"
        Me.Loads2.Size = New System.Drawing.Size(718, 566)
        Me.Loads2.TabIndex = 14
        Me.Loads2.Text = "Loads 2"
        Me.gbPedestrian.Controls.Add(Me.tbPed)
        Me.gbPedestrian.Controls.Add(Me.Label80)
        Me.gbPedestrian.ForeColor = System.Drawing.Color.Black
        Me.gbPedestrian.Location = New System.Drawing.Point(10, 17)
        Me.gbPedestrian.Name = "gbPedestrian"
        Me.gbPedestrian.Size = New System.Drawing.Size(705, 55)
        Me.gbPedestrian.TabIndex = 8
        Me.gbPedestrian.TabStop = False
        Me.gbPedestrian.Text = "Pedestrian Load"
        Me.tbPed.AcceptsReturn = True
        Me.tbPed.BackColor = System.Drawing.SystemColors.Window
        Me.tbPed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPed.Location = New System.Drawing.Point(351, 21)
        Me.tbPed.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPed.MaxLength = 0
        Me.tbPed.Name = "tbPed"
        Me.tbPed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPed.Size = New System.Drawing.Size(70, 22)
        Me.tbPed.TabIndex = 52
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.Control
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(7, 23)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(334, 21)
        Me.Label80.TabIndex = 51
        Me.Label80.Text = "Uniform Pedestrian Load per Span (kN/m):"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'gbBraking
        '
        Me.gbBraking.Controls.Add(Me.tbStaticF)
        Me.gbBraking.Controls.Add(Me.tbPlusUTL)
        Me.gbBraking.Controls.Add(Me.Label59)
        Me.gbBraking.Controls.Add(Me.Label65)
        Me.gbBraking.Controls.Add(Me.Label66)
        Me.gbBraking.ForeColor = System.Drawing.Color.Black
        Me.gbBraking.Location = New System.Drawing.Point(10, 78)
        Me.gbBraking.Name = "gbBraking"
        Me.gbBraking.Size = New System.Drawing.Size(705, 55)
        Me.gbBraking.TabIndex = 7
        Me.gbBraking.TabStop = False
        Me.gbBraking.Text = "Braking Force"
        '
        'tbStaticF
        '
        Me.tbStaticF.AcceptsReturn = True
        Me.tbStaticF.BackColor = System.Drawing.SystemColors.Window
        Me.tbStaticF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbStaticF.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbStaticF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbStaticF.Location = New System.Drawing.Point(351, 21)
        Me.tbStaticF.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbStaticF.MaxLength = 0
        Me.tbStaticF.Name = "tbStaticF"
        Me.tbStaticF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbStaticF.Size = New System.Drawing.Size(70, 22)
        Me.tbStaticF.TabIndex = 52
        '
        'tbPlusUTL
        '
        Me.tbPlusUTL.AcceptsReturn = True
        Me.tbPlusUTL.BackColor = System.Drawing.SystemColors.Window
        Me.tbPlusUTL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbPlusUTL.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbPlusUTL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPlusUTL.Location = New System.Drawing.Point(481, 21)
        Me.tbPlusUTL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbPlusUTL.MaxLength = 0
        Me.tbPlusUTL.Name = "tbPlusUTL"
        Me.tbPlusUTL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbPlusUTL.Size = New System.Drawing.Size(59, 22)
        Me.tbPlusUTL.TabIndex = 54
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(124, 23)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(217, 21)
        Me.Label59.TabIndex = 51
        Me.Label59.Text = "Static Force (kN):"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(430, 23)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(42, 21)
        Me.Label65.TabIndex = 53
        Me.Label65.Text = "plus"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(548, 23)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(134, 19)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "% of UTL"
        '
        'gb2Trucks
        '
        Me.gb2Trucks.BackColor = System.Drawing.SystemColors.Control
        Me.gb2Trucks.Controls.Add(Me.Label79)
        Me.gb2Trucks.Controls.Add(Me.tb34b)
        Me.gb2Trucks.Controls.Add(Me.Label88)
        Me.gb2Trucks.Controls.Add(Me.Label63)
        Me.gb2Trucks.Controls.Add(Me.Label64)
        Me.gb2Trucks.Controls.Add(Me.Label72)
        Me.gb2Trucks.Controls.Add(Me.tb45a)
        Me.gb2Trucks.Controls.Add(Me.tb56a)
        Me.gb2Trucks.Controls.Add(Me.Label74)
        Me.gb2Trucks.Controls.Add(Me.Label75)
        Me.gb2Trucks.Controls.Add(Me.Label73)
        Me.gb2Trucks.Controls.Add(Me.Label60)
        Me.gb2Trucks.Controls.Add(Me.Label61)
        Me.gb2Trucks.Controls.Add(Me.tb12a)
        Me.gb2Trucks.Controls.Add(Me.tb23a)
        Me.gb2Trucks.Controls.Add(Me.Label62)
        Me.gb2Trucks.Controls.Add(Me.Label71)
        Me.gb2Trucks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb2Trucks.ForeColor = System.Drawing.Color.Black
        Me.gb2Trucks.Location = New System.Drawing.Point(10, 345)
        Me.gb2Trucks.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gb2Trucks.Name = "gb2Trucks"
        Me.gb2Trucks.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gb2Trucks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gb2Trucks.Size = New System.Drawing.Size(705, 175)
        Me.gb2Trucks.TabIndex = 3
        Me.gb2Trucks.TabStop = False
        Me.gb2Trucks.Text = "2 Truck Groups"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(42, 22)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(520, 21)
        Me.Label79.TabIndex = 27
        Me.Label79.Text = "Distance between the last axle of a Load Case and the first axle of the next Load" & _
    " Case"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb34b
        '
        Me.tb34b.AcceptsReturn = True
        Me.tb34b.BackColor = System.Drawing.SystemColors.Window
        Me.tb34b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb34b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tb34b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb34b.Location = New System.Drawing.Point(177, 140)
        Me.tb34b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tb34b.MaxLength = 0
        Me.tb34b.Name = "tb34b"
        Me.tb34b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb34b.Size = New System.Drawing.Size(82, 22)
        Me.tb34b.TabIndex = 8
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(110, 143)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(59, 21)
        Me.Label88.TabIndex = 27
        Me.Label88.Text = "3 && 4:"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(408, 60)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(75, 21)
        Me.Label63.TabIndex = 26
        Me.Label63.Text = "dist.(m)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(312, 60)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(88, 21)
        Me.Label64.TabIndex = 25
        Me.Label64.Text = "Load Cases:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(341, 87)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(59, 21)
        Me.Label72.TabIndex = 24
        Me.Label72.Text = "4 && 5:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb45a
        '
        Me.tb45a.AcceptsReturn = True
        Me.tb45a.BackColor = System.Drawing.SystemColors.Window
        Me.tb45a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb45a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tb45a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb45a.Location = New System.Drawing.Point(408, 84)
        Me.tb45a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tb45a.MaxLength = 0
        Me.tb45a.Name = "tb45a"
        Me.tb45a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb45a.Size = New System.Drawing.Size(82, 22)
        Me.tb45a.TabIndex = 8
        '
        'tb56a
        '
        Me.tb56a.AcceptsReturn = True
        Me.tb56a.BackColor = System.Drawing.SystemColors.Window
        Me.tb56a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb56a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tb56a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb56a.Location = New System.Drawing.Point(408, 112)
        Me.tb56a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tb56a.MaxLength = 0
        Me.tb56a.Name = "tb56a"
        Me.tb56a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb56a.Size = New System.Drawing.Size(82, 22)
        Me.tb56a.TabIndex = 9
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(371, 43)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(75, 21)
        Me.Label74.TabIndex = 21
        Me.Label74.Text = "Group 2"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(341, 115)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(59, 21)
        Me.Label75.TabIndex = 20
        Me.Label75.Text = "5 && 6:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(177, 60)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(75, 21)
        Me.Label73.TabIndex = 19
        Me.Label73.Text = "dist.(m)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(81, 60)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(88, 21)
        Me.Label60.TabIndex = 18
        Me.Label60.Text = "Load Cases:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.Control
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(110, 87)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(59, 21)
        Me.Label61.TabIndex = 17
        Me.Label61.Text = "1 && 2:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tb12a
        '
        Me.tb12a.AcceptsReturn = True
        Me.tb12a.BackColor = System.Drawing.SystemColors.Window
        Me.tb12a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb12a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tb12a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb12a.Location = New System.Drawing.Point(177, 84)
        Me.tb12a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tb12a.MaxLength = 0
        Me.tb12a.Name = "tb12a"
        Me.tb12a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb12a.Size = New System.Drawing.Size(82, 22)
        Me.tb12a.TabIndex = 6
        '
        'tb23a
        '
        Me.tb23a.AcceptsReturn = True
        Me.tb23a.BackColor = System.Drawing.SystemColors.Window
        Me.tb23a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tb23a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tb23a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb23a.Location = New System.Drawing.Point(177, 112)
        Me.tb23a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tb23a.MaxLength = 0
        Me.tb23a.Name = "tb23a"
        Me.tb23a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb23a.Size = New System.Drawing.Size(82, 22)
        Me.tb23a.TabIndex = 7
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(140, 43)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(75, 21)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "Group 1"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(110, 115)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(59, 21)
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "2 && 3:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.obCL750)
        Me.GroupBox8.Controls.Add(Me.obCL800AB)
        Me.GroupBox8.Controls.Add(Me.obBCL625)
        Me.GroupBox8.Controls.Add(Me.gbTruckGroups)
        Me.GroupBox8.Controls.Add(Me.obUserTruck)
        Me.GroupBox8.Controls.Add(Me.obCL625)
        Me.GroupBox8.Controls.Add(Me.obCL625ONT)
        Me.GroupBox8.Controls.Add(Me.cbDropAxles)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(10, 139)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(705, 200)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Live (Truck) Load Case Groups"
        '
        'obCL750
        '
        Me.obCL750.AutoSize = True
        Me.obCL750.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obCL750.Location = New System.Drawing.Point(32, 81)
        Me.obCL750.Name = "obCL750"
        Me.obCL750.Size = New System.Drawing.Size(103, 20)
        Me.obCL750.TabIndex = 34
        Me.obCL750.Text = "Truck CL-750"
        Me.obCL750.UseVisualStyleBackColor = True
        '
        'obCL800AB
        '
        Me.obCL800AB.AutoSize = True
        Me.obCL800AB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obCL800AB.Location = New System.Drawing.Point(32, 101)
        Me.obCL800AB.Name = "obCL800AB"
        Me.obCL800AB.Size = New System.Drawing.Size(125, 20)
        Me.obCL800AB.TabIndex = 33
        Me.obCL800AB.Text = "Truck CL-800-AB"
        Me.obCL800AB.UseVisualStyleBackColor = True
        '
        'obBCL625
        '
        Me.obBCL625.AutoSize = True
        Me.obBCL625.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obBCL625.Location = New System.Drawing.Point(32, 61)
        Me.obBCL625.Name = "obBCL625"
        Me.obBCL625.Size = New System.Drawing.Size(112, 20)
        Me.obBCL625.TabIndex = 32
        Me.obBCL625.Text = "Truck BCL-625"
        Me.obBCL625.UseVisualStyleBackColor = True
        '
        'gbTruckGroups
        '
        Me.gbTruckGroups.Controls.Add(Me.obGroups2)
        Me.gbTruckGroups.Controls.Add(Me.lbGroups)
        Me.gbTruckGroups.Controls.Add(Me.obGroups3)
        Me.gbTruckGroups.Controls.Add(Me.obGroups1)
        Me.gbTruckGroups.ForeColor = System.Drawing.Color.Black
        Me.gbTruckGroups.Location = New System.Drawing.Point(339, 18)
        Me.gbTruckGroups.Name = "gbTruckGroups"
        Me.gbTruckGroups.Size = New System.Drawing.Size(355, 168)
        Me.gbTruckGroups.TabIndex = 31
        Me.gbTruckGroups.TabStop = False
        Me.gbTruckGroups.Text = "Truck Groups"
        '
        'obGroups2
        '
        Me.obGroups2.AutoSize = True
        Me.obGroups2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obGroups2.Location = New System.Drawing.Point(27, 42)
        Me.obGroups2.Name = "obGroups2"
        Me.obGroups2.Size = New System.Drawing.Size(268, 20)
        Me.obGroups2.TabIndex = 14
        Me.obGroups2.Text = "2 Truck Groups (3 Load Cases per Group)"
        Me.obGroups2.UseVisualStyleBackColor = True
        '
        'lbGroups
        '
        Me.lbGroups.BackColor = System.Drawing.SystemColors.Control
        Me.lbGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbGroups.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbGroups.ForeColor = System.Drawing.Color.Blue
        Me.lbGroups.Location = New System.Drawing.Point(15, 85)
        Me.lbGroups.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbGroups.Name = "lbGroups"
        Me.lbGroups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGroups.Size = New System.Drawing.Size(330, 70)
        Me.lbGroups.TabIndex = 16
        '
        'obGroups3
        '
        Me.obGroups3.AutoSize = True
        Me.obGroups3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obGroups3.Location = New System.Drawing.Point(27, 62)
        Me.obGroups3.Name = "obGroups3"
        Me.obGroups3.Size = New System.Drawing.Size(262, 20)
        Me.obGroups3.TabIndex = 15
        Me.obGroups3.Text = "1 Truck Group (utlizing all 6 Load Cases)"
        Me.obGroups3.UseVisualStyleBackColor = True
        '
        'obGroups1
        '
        Me.obGroups1.AutoSize = True
        Me.obGroups1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obGroups1.Location = New System.Drawing.Point(27, 23)
        Me.obGroups1.Name = "obGroups1"
        Me.obGroups1.Size = New System.Drawing.Size(172, 20)
        Me.obGroups1.TabIndex = 13
        Me.obGroups1.Text = "6 Trucks (6 Load Cases) "
        Me.obGroups1.UseVisualStyleBackColor = True
        '
        'obUserTruck
        '
        Me.obUserTruck.AutoSize = True
        Me.obUserTruck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUserTruck.Location = New System.Drawing.Point(32, 121)
        Me.obUserTruck.Name = "obUserTruck"
        Me.obUserTruck.Size = New System.Drawing.Size(100, 20)
        Me.obUserTruck.TabIndex = 30
        Me.obUserTruck.Text = "User Defined"
        Me.obUserTruck.UseVisualStyleBackColor = True
        '
        'obCL625
        '
        Me.obCL625.AutoSize = True
        Me.obCL625.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obCL625.Location = New System.Drawing.Point(32, 21)
        Me.obCL625.Name = "obCL625"
        Me.obCL625.Size = New System.Drawing.Size(107, 20)
        Me.obCL625.TabIndex = 13
        Me.obCL625.Text = "Truck CL-625 "
        Me.obCL625.UseVisualStyleBackColor = True
        '
        'obCL625ONT
        '
        Me.obCL625ONT.AutoSize = True
        Me.obCL625ONT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obCL625ONT.Location = New System.Drawing.Point(32, 41)
        Me.obCL625ONT.Name = "obCL625ONT"
        Me.obCL625ONT.Size = New System.Drawing.Size(173, 20)
        Me.obCL625ONT.TabIndex = 14
        Me.obCL625ONT.Text = "Truck CL-625-ONT (2019)"
        Me.obCL625ONT.UseVisualStyleBackColor = True
        '
        'cbDropAxles
        '
        Me.cbDropAxles.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDropAxles.Location = New System.Drawing.Point(32, 154)
        Me.cbDropAxles.Name = "cbDropAxles"
        Me.cbDropAxles.Size = New System.Drawing.Size(227, 40)
        Me.cbDropAxles.TabIndex = 12
        Me.cbDropAxles.Text = "Drop Axles Not Contributing To " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum Load Effect (cl.3.8.4.1)"
        Me.cbDropAxles.UseVisualStyleBackColor = True
        '
        'Loads3
        '
        Me.Loads3.BackColor = System.Drawing.SystemColors.Control
        Me.Loads3.Controls.Add(Me.GroupBox12)
        Me.Loads3.Controls.Add(Me.gbTrucks)
        Me.Loads3.Location = New System.Drawing.Point(4, 46)
        Me.Loads3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Loads3.Name = "Loads3"
        Me.Loads3.Size = New System.Drawing.Size(718, 566)
        Me.Loads3.TabIndex = 7
        Me.Loads3.Text = "Loads 3"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cbSaveTruck)
        Me.GroupBox12.Controls.Add(Me.tbFixVehicle)
        Me.GroupBox12.Controls.Add(Me.obIncrVeh)
        Me.GroupBox12.Controls.Add(Me.obFixVeh)
        Me.GroupBox12.Controls.Add(Me.tbIncrVehicle)
        Me.GroupBox12.Controls.Add(Me.tbNmbrLanes)
        Me.GroupBox12.Controls.Add(Me.tbUTL)
        Me.GroupBox12.Controls.Add(Me.tbUTLplus)
        Me.GroupBox12.Controls.Add(Me.Label1_101)
        Me.GroupBox12.Controls.Add(Me.Label1_102)
        Me.GroupBox12.Controls.Add(Me.Label1_103)
        Me.GroupBox12.Controls.Add(Me.Label1_104)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 405)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(705, 144)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        '
        'cbSaveTruck
        '
        Me.cbSaveTruck.AutoSize = True
        Me.cbSaveTruck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSaveTruck.Location = New System.Drawing.Point(17, 113)
        Me.cbSaveTruck.Name = "cbSaveTruck"
        Me.cbSaveTruck.Size = New System.Drawing.Size(349, 20)
        Me.cbSaveTruck.TabIndex = 121
        Me.cbSaveTruck.Text = "Save User Defined Truck Load and Axle Spacing Values"
        Me.cbSaveTruck.UseVisualStyleBackColor = True
        '
        'tbFixVehicle
        '
        Me.tbFixVehicle.AcceptsReturn = True
        Me.tbFixVehicle.BackColor = System.Drawing.SystemColors.Window
        Me.tbFixVehicle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFixVehicle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFixVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFixVehicle.Location = New System.Drawing.Point(617, 16)
        Me.tbFixVehicle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFixVehicle.MaxLength = 0
        Me.tbFixVehicle.Name = "tbFixVehicle"
        Me.tbFixVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFixVehicle.Size = New System.Drawing.Size(70, 22)
        Me.tbFixVehicle.TabIndex = 120
        '
        'obIncrVeh
        '
        Me.obIncrVeh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obIncrVeh.Location = New System.Drawing.Point(17, 17)
        Me.obIncrVeh.Name = "obIncrVeh"
        Me.obIncrVeh.Size = New System.Drawing.Size(286, 20)
        Me.obIncrVeh.TabIndex = 119
        Me.obIncrVeh.TabStop = True
        Me.obIncrVeh.Text = "Increment Length for Advancing Vehicles (m):"
        Me.obIncrVeh.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.obIncrVeh.UseVisualStyleBackColor = True
        '
        'obFixVeh
        '
        Me.obFixVeh.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obFixVeh.Location = New System.Drawing.Point(411, 17)
        Me.obFixVeh.Name = "obFixVeh"
        Me.obFixVeh.Size = New System.Drawing.Size(199, 20)
        Me.obFixVeh.TabIndex = 118
        Me.obFixVeh.TabStop = True
        Me.obFixVeh.Text = "Fixed Vehicle Location (m): "
        Me.obFixVeh.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.obFixVeh.UseVisualStyleBackColor = True
        '
        'tbIncrVehicle
        '
        Me.tbIncrVehicle.AcceptsReturn = True
        Me.tbIncrVehicle.BackColor = System.Drawing.SystemColors.Window
        Me.tbIncrVehicle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbIncrVehicle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbIncrVehicle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbIncrVehicle.Location = New System.Drawing.Point(310, 16)
        Me.tbIncrVehicle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbIncrVehicle.MaxLength = 0
        Me.tbIncrVehicle.Name = "tbIncrVehicle"
        Me.tbIncrVehicle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbIncrVehicle.Size = New System.Drawing.Size(70, 22)
        Me.tbIncrVehicle.TabIndex = 111
        '
        'tbNmbrLanes
        '
        Me.tbNmbrLanes.AcceptsReturn = True
        Me.tbNmbrLanes.BackColor = System.Drawing.SystemColors.Window
        Me.tbNmbrLanes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbNmbrLanes.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbNmbrLanes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbNmbrLanes.Location = New System.Drawing.Point(310, 43)
        Me.tbNmbrLanes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbNmbrLanes.MaxLength = 0
        Me.tbNmbrLanes.Name = "tbNmbrLanes"
        Me.tbNmbrLanes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbNmbrLanes.Size = New System.Drawing.Size(70, 22)
        Me.tbNmbrLanes.TabIndex = 112
        '
        'tbUTL
        '
        Me.tbUTL.AcceptsReturn = True
        Me.tbUTL.BackColor = System.Drawing.SystemColors.Window
        Me.tbUTL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUTL.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUTL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUTL.Location = New System.Drawing.Point(310, 71)
        Me.tbUTL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUTL.MaxLength = 0
        Me.tbUTL.Name = "tbUTL"
        Me.tbUTL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUTL.Size = New System.Drawing.Size(70, 22)
        Me.tbUTL.TabIndex = 113
        '
        'tbUTLplus
        '
        Me.tbUTLplus.AcceptsReturn = True
        Me.tbUTLplus.BackColor = System.Drawing.SystemColors.Window
        Me.tbUTLplus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUTLplus.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUTLplus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUTLplus.Location = New System.Drawing.Point(447, 71)
        Me.tbUTLplus.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUTLplus.MaxLength = 0
        Me.tbUTLplus.Name = "tbUTLplus"
        Me.tbUTLplus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUTLplus.Size = New System.Drawing.Size(59, 22)
        Me.tbUTLplus.TabIndex = 116
        '
        'Label1_101
        '
        Me.Label1_101.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_101.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_101.Location = New System.Drawing.Point(120, 46)
        Me.Label1_101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_101.Name = "Label1_101"
        Me.Label1_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_101.Size = New System.Drawing.Size(183, 21)
        Me.Label1_101.TabIndex = 109
        Me.Label1_101.Text = "Number of Design Lanes:"
        Me.Label1_101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_102
        '
        Me.Label1_102.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_102.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_102.Location = New System.Drawing.Point(86, 74)
        Me.Label1_102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_102.Name = "Label1_102"
        Me.Label1_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_102.Size = New System.Drawing.Size(217, 21)
        Me.Label1_102.TabIndex = 110
        Me.Label1_102.Text = "Lane Load per Lane - UTL (kN/m):"
        Me.Label1_102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_103
        '
        Me.Label1_103.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_103.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_103.Location = New System.Drawing.Point(396, 73)
        Me.Label1_103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_103.Name = "Label1_103"
        Me.Label1_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_103.Size = New System.Drawing.Size(42, 21)
        Me.Label1_103.TabIndex = 115
        Me.Label1_103.Text = "plus"
        Me.Label1_103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_104
        '
        Me.Label1_104.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_104.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_104.Location = New System.Drawing.Point(520, 63)
        Me.Label1_104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_104.Name = "Label1_104"
        Me.Label1_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_104.Size = New System.Drawing.Size(134, 40)
        Me.Label1_104.TabIndex = 117
        Me.Label1_104.Text = "% of Force Envelopes from Truck Loadings"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(409, 48)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(231, 17)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "as per table 3.5"
        '
        'gbTrucks
        '
        Me.gbTrucks.BackColor = System.Drawing.SystemColors.Control
        Me.gbTrucks.Controls.Add(Me.Label1)
        Me.gbTrucks.Controls.Add(Me.tbAS_0)
        Me.gbTrucks.Controls.Add(Me.tbAS_1)
        Me.gbTrucks.Controls.Add(Me.tbAS_2)
        Me.gbTrucks.Controls.Add(Me.tbAS_3)
        Me.gbTrucks.Controls.Add(Me.tbAS_4)
        Me.gbTrucks.Controls.Add(Me.tbAS_5)
        Me.gbTrucks.Controls.Add(Me.tbAS_6)
        Me.gbTrucks.Controls.Add(Me.tbAS_7)
        Me.gbTrucks.Controls.Add(Me.tbAS_8)
        Me.gbTrucks.Controls.Add(Me.tbAS_9)
        Me.gbTrucks.Controls.Add(Me.tbAS_10)
        Me.gbTrucks.Controls.Add(Me.tbAS_11)
        Me.gbTrucks.Controls.Add(Me.tbAS_12)
        Me.gbTrucks.Controls.Add(Me.tbAS_13)
        Me.gbTrucks.Controls.Add(Me.tbAS_14)
        Me.gbTrucks.Controls.Add(Me.tbAS_15)
        Me.gbTrucks.Controls.Add(Me.tbAS_16)
        Me.gbTrucks.Controls.Add(Me.tbAS_17)
        Me.gbTrucks.Controls.Add(Me.tbAS_18)
        Me.gbTrucks.Controls.Add(Me.tbAS_19)
        Me.gbTrucks.Controls.Add(Me.tbAS_20)
        Me.gbTrucks.Controls.Add(Me.tbAS_21)
        Me.gbTrucks.Controls.Add(Me.tbAS_22)
        Me.gbTrucks.Controls.Add(Me.tbAS_23)
        Me.gbTrucks.Controls.Add(Me.tbDLA_0)
        Me.gbTrucks.Controls.Add(Me.tbDLA_1)
        Me.gbTrucks.Controls.Add(Me.tbDLA_2)
        Me.gbTrucks.Controls.Add(Me.tbDLA_3)
        Me.gbTrucks.Controls.Add(Me.tbDLA_4)
        Me.gbTrucks.Controls.Add(Me.tbDLA_5)
        Me.gbTrucks.Controls.Add(Me.Label1_90)
        Me.gbTrucks.Controls.Add(Me.Label1_91)
        Me.gbTrucks.Controls.Add(Me.Label1_92)
        Me.gbTrucks.Controls.Add(Me.Label1_93)
        Me.gbTrucks.Controls.Add(Me.Label1_94)
        Me.gbTrucks.Controls.Add(Me.Label1_95)
        Me.gbTrucks.Controls.Add(Me.Label1_96)
        Me.gbTrucks.Controls.Add(Me.Label1_97)
        Me.gbTrucks.Controls.Add(Me.Label1_98)
        Me.gbTrucks.Controls.Add(Me.Label1_99)
        Me.gbTrucks.Controls.Add(Me.Label1_145)
        Me.gbTrucks.Controls.Add(Me.tbTLA_1)
        Me.gbTrucks.Controls.Add(Me.tbTLA_0)
        Me.gbTrucks.Controls.Add(Me.tbTLA_2)
        Me.gbTrucks.Controls.Add(Me.tbTLA_3)
        Me.gbTrucks.Controls.Add(Me.tbTLA_4)
        Me.gbTrucks.Controls.Add(Me.tbTLA_5)
        Me.gbTrucks.Controls.Add(Me.tbTLA_6)
        Me.gbTrucks.Controls.Add(Me.tbTLA_7)
        Me.gbTrucks.Controls.Add(Me.tbTLA_8)
        Me.gbTrucks.Controls.Add(Me.tbTLA_9)
        Me.gbTrucks.Controls.Add(Me.tbTLA_10)
        Me.gbTrucks.Controls.Add(Me.tbTLA_11)
        Me.gbTrucks.Controls.Add(Me.tbTLA_12)
        Me.gbTrucks.Controls.Add(Me.tbTLA_13)
        Me.gbTrucks.Controls.Add(Me.tbTLA_14)
        Me.gbTrucks.Controls.Add(Me.tbTLA_15)
        Me.gbTrucks.Controls.Add(Me.tbTLA_16)
        Me.gbTrucks.Controls.Add(Me.tbTLA_17)
        Me.gbTrucks.Controls.Add(Me.tbTLA_18)
        Me.gbTrucks.Controls.Add(Me.tbTLA_19)
        Me.gbTrucks.Controls.Add(Me.tbTLA_20)
        Me.gbTrucks.Controls.Add(Me.tbTLA_21)
        Me.gbTrucks.Controls.Add(Me.tbTLA_22)
        Me.gbTrucks.Controls.Add(Me.tbTLA_23)
        Me.gbTrucks.Controls.Add(Me.tbTLA_24)
        Me.gbTrucks.Controls.Add(Me.tbTLA_25)
        Me.gbTrucks.Controls.Add(Me.tbTLA_26)
        Me.gbTrucks.Controls.Add(Me.tbTLA_27)
        Me.gbTrucks.Controls.Add(Me.tbTLA_28)
        Me.gbTrucks.Controls.Add(Me.tbTLA_29)
        Me.gbTrucks.Controls.Add(Me.Label1_79)
        Me.gbTrucks.Controls.Add(Me.Label1_80)
        Me.gbTrucks.Controls.Add(Me.Label1_81)
        Me.gbTrucks.Controls.Add(Me.Label1_82)
        Me.gbTrucks.Controls.Add(Me.Label1_83)
        Me.gbTrucks.Controls.Add(Me.Label1_84)
        Me.gbTrucks.Controls.Add(Me.Label1_85)
        Me.gbTrucks.Controls.Add(Me.Label1_86)
        Me.gbTrucks.Controls.Add(Me.Label1_87)
        Me.gbTrucks.Controls.Add(Me.Label1_88)
        Me.gbTrucks.Controls.Add(Me.Label1_89)
        Me.gbTrucks.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTrucks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbTrucks.Location = New System.Drawing.Point(10, 4)
        Me.gbTrucks.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gbTrucks.Name = "gbTrucks"
        Me.gbTrucks.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.gbTrucks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gbTrucks.Size = New System.Drawing.Size(705, 395)
        Me.gbTrucks.TabIndex = 0
        Me.gbTrucks.TabStop = False
        Me.gbTrucks.Text = "Truck Loads per Lane (kN)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 196)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(231, 17)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "Axle Spacing (m)"
        '
        'tbAS_0
        '
        Me.tbAS_0.AcceptsReturn = True
        Me.tbAS_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_0.Location = New System.Drawing.Point(170, 241)
        Me.tbAS_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_0.MaxLength = 0
        Me.tbAS_0.Name = "tbAS_0"
        Me.tbAS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_0.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_0.TabIndex = 65
        '
        'tbAS_1
        '
        Me.tbAS_1.AcceptsReturn = True
        Me.tbAS_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_1.Location = New System.Drawing.Point(261, 241)
        Me.tbAS_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_1.MaxLength = 0
        Me.tbAS_1.Name = "tbAS_1"
        Me.tbAS_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_1.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_1.TabIndex = 70
        '
        'tbAS_2
        '
        Me.tbAS_2.AcceptsReturn = True
        Me.tbAS_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_2.Location = New System.Drawing.Point(352, 241)
        Me.tbAS_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_2.MaxLength = 0
        Me.tbAS_2.Name = "tbAS_2"
        Me.tbAS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_2.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_2.TabIndex = 75
        '
        'tbAS_3
        '
        Me.tbAS_3.AcceptsReturn = True
        Me.tbAS_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_3.Location = New System.Drawing.Point(441, 241)
        Me.tbAS_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_3.MaxLength = 0
        Me.tbAS_3.Name = "tbAS_3"
        Me.tbAS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_3.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_3.TabIndex = 80
        '
        'tbAS_4
        '
        Me.tbAS_4.AcceptsReturn = True
        Me.tbAS_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_4.Location = New System.Drawing.Point(530, 241)
        Me.tbAS_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_4.MaxLength = 0
        Me.tbAS_4.Name = "tbAS_4"
        Me.tbAS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_4.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_4.TabIndex = 85
        '
        'tbAS_5
        '
        Me.tbAS_5.AcceptsReturn = True
        Me.tbAS_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_5.Location = New System.Drawing.Point(618, 241)
        Me.tbAS_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_5.MaxLength = 0
        Me.tbAS_5.Name = "tbAS_5"
        Me.tbAS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_5.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_5.TabIndex = 90
        '
        'tbAS_6
        '
        Me.tbAS_6.AcceptsReturn = True
        Me.tbAS_6.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_6.Location = New System.Drawing.Point(170, 268)
        Me.tbAS_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_6.MaxLength = 0
        Me.tbAS_6.Name = "tbAS_6"
        Me.tbAS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_6.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_6.TabIndex = 66
        '
        'tbAS_7
        '
        Me.tbAS_7.AcceptsReturn = True
        Me.tbAS_7.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_7.Location = New System.Drawing.Point(261, 268)
        Me.tbAS_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_7.MaxLength = 0
        Me.tbAS_7.Name = "tbAS_7"
        Me.tbAS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_7.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_7.TabIndex = 71
        '
        'tbAS_8
        '
        Me.tbAS_8.AcceptsReturn = True
        Me.tbAS_8.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_8.Location = New System.Drawing.Point(352, 268)
        Me.tbAS_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_8.MaxLength = 0
        Me.tbAS_8.Name = "tbAS_8"
        Me.tbAS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_8.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_8.TabIndex = 76
        '
        'tbAS_9
        '
        Me.tbAS_9.AcceptsReturn = True
        Me.tbAS_9.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_9.Location = New System.Drawing.Point(441, 268)
        Me.tbAS_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_9.MaxLength = 0
        Me.tbAS_9.Name = "tbAS_9"
        Me.tbAS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_9.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_9.TabIndex = 81
        '
        'tbAS_10
        '
        Me.tbAS_10.AcceptsReturn = True
        Me.tbAS_10.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_10.Location = New System.Drawing.Point(530, 268)
        Me.tbAS_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_10.MaxLength = 0
        Me.tbAS_10.Name = "tbAS_10"
        Me.tbAS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_10.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_10.TabIndex = 86
        '
        'tbAS_11
        '
        Me.tbAS_11.AcceptsReturn = True
        Me.tbAS_11.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_11.Location = New System.Drawing.Point(618, 268)
        Me.tbAS_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_11.MaxLength = 0
        Me.tbAS_11.Name = "tbAS_11"
        Me.tbAS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_11.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_11.TabIndex = 91
        '
        'tbAS_12
        '
        Me.tbAS_12.AcceptsReturn = True
        Me.tbAS_12.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_12.Location = New System.Drawing.Point(170, 296)
        Me.tbAS_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_12.MaxLength = 0
        Me.tbAS_12.Name = "tbAS_12"
        Me.tbAS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_12.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_12.TabIndex = 67
        '
        'tbAS_13
        '
        Me.tbAS_13.AcceptsReturn = True
        Me.tbAS_13.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_13.Location = New System.Drawing.Point(261, 296)
        Me.tbAS_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_13.MaxLength = 0
        Me.tbAS_13.Name = "tbAS_13"
        Me.tbAS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_13.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_13.TabIndex = 72
        '
        'tbAS_14
        '
        Me.tbAS_14.AcceptsReturn = True
        Me.tbAS_14.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_14.Location = New System.Drawing.Point(352, 296)
        Me.tbAS_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_14.MaxLength = 0
        Me.tbAS_14.Name = "tbAS_14"
        Me.tbAS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_14.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_14.TabIndex = 77
        '
        'tbAS_15
        '
        Me.tbAS_15.AcceptsReturn = True
        Me.tbAS_15.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_15.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_15.Location = New System.Drawing.Point(441, 296)
        Me.tbAS_15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_15.MaxLength = 0
        Me.tbAS_15.Name = "tbAS_15"
        Me.tbAS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_15.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_15.TabIndex = 82
        '
        'tbAS_16
        '
        Me.tbAS_16.AcceptsReturn = True
        Me.tbAS_16.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_16.Location = New System.Drawing.Point(530, 296)
        Me.tbAS_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_16.MaxLength = 0
        Me.tbAS_16.Name = "tbAS_16"
        Me.tbAS_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_16.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_16.TabIndex = 87
        '
        'tbAS_17
        '
        Me.tbAS_17.AcceptsReturn = True
        Me.tbAS_17.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_17.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_17.Location = New System.Drawing.Point(618, 296)
        Me.tbAS_17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_17.MaxLength = 0
        Me.tbAS_17.Name = "tbAS_17"
        Me.tbAS_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbAS_17.Size = New System.Drawing.Size(70, 22)
        Me.tbAS_17.TabIndex = 92
        '
        'tbAS_18
        '
        Me.tbAS_18.AcceptsReturn = True
        Me.tbAS_18.BackColor = System.Drawing.SystemColors.Window
        Me.tbAS_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbAS_18.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbAS_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAS_18.Location = New System.Drawing.Point(171, 324)
        Me.tbAS_18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbAS_18.MaxLength = 0
        Me.tbAS_18.Name = "tbAS_18"
    End Sub

End Class
