Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Panel31.Controls.Add(Me.obExt22)
        Me.Panel31.Controls.Add(Me.obInt12)
        Me.Panel31.Controls.Add(Me.obExt12)
        Me.Panel31.Location = New System.Drawing.Point(21, 57)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(217, 48)
        Me.Panel31.TabIndex = 3
        '
        'obInt22
        '
        Me.obInt22.AutoSize = True
        Me.obInt22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obInt22.Location = New System.Drawing.Point(112, 25)
        Me.obInt22.Name = "obInt22"
        Me.obInt22.Size = New System.Drawing.Size(50, 20)
        Me.obInt22.TabIndex = 18
        Me.obInt22.TabStop = True
        Me.obInt22.Text = "FLS"
        Me.obInt22.UseVisualStyleBackColor = True
        '
        'obExt22
        '
        Me.obExt22.AutoSize = True
        Me.obExt22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obExt22.Location = New System.Drawing.Point(4, 25)
        Me.obExt22.Name = "obExt22"
        Me.obExt22.Size = New System.Drawing.Size(50, 20)
        Me.obExt22.TabIndex = 17
        Me.obExt22.TabStop = True
        Me.obExt22.Text = "FLS"
        Me.obExt22.UseVisualStyleBackColor = True
        '
        'obInt12
        '
        Me.obInt12.AutoSize = True
        Me.obInt12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obInt12.Location = New System.Drawing.Point(111, 3)
        Me.obInt12.Name = "obInt12"
        Me.obInt12.Size = New System.Drawing.Size(102, 20)
        Me.obInt12.TabIndex = 15
        Me.obInt12.TabStop = True
        Me.obInt12.Text = "ULS or SLS1"
        Me.obInt12.UseVisualStyleBackColor = True
        '
        'obExt12
        '
        Me.obExt12.AutoSize = True
        Me.obExt12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obExt12.Location = New System.Drawing.Point(3, 3)
        Me.obExt12.Name = "obExt12"
        Me.obExt12.Size = New System.Drawing.Size(102, 20)
        Me.obExt12.TabIndex = 13
        Me.obExt12.TabStop = True
        Me.obExt12.Text = "ULS or SLS1"
        Me.obExt12.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(49, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(101, 16)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Superstructure"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.obULS52)
        Me.GroupBox18.Controls.Add(Me.cbULS4)
        Me.GroupBox18.Controls.Add(Me.cbULS3)
        Me.GroupBox18.Controls.Add(Me.cbULS2)
        Me.GroupBox18.Controls.Add(Me.cbULS1)
        Me.GroupBox18.Controls.Add(Me.cbDead2)
        Me.GroupBox18.Controls.Add(Me.obSLS)
        Me.GroupBox18.Controls.Add(Me.obFLS)
        Me.GroupBox18.Controls.Add(Me.obULS)
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox18.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(246, 141)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Load Combination"
        '
        'obULS52
        '
        Me.obULS52.AutoSize = True
        Me.obULS52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS52.Location = New System.Drawing.Point(29, 55)
        Me.obULS52.Name = "obULS52"
        Me.obULS52.Size = New System.Drawing.Size(62, 20)
        Me.obULS52.TabIndex = 17
        Me.obULS52.TabStop = True
        Me.obULS52.Text = "ULS 5"
        Me.obULS52.UseVisualStyleBackColor = True
        '
        'cbULS4
        '
        Me.cbULS4.AutoSize = True
        Me.cbULS4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbULS4.Location = New System.Drawing.Point(134, 75)
        Me.cbULS4.Name = "cbULS4"
        Me.cbULS4.Size = New System.Drawing.Size(63, 20)
        Me.cbULS4.TabIndex = 15
        Me.cbULS4.Text = "ULS 4"
        Me.cbULS4.UseVisualStyleBackColor = True
        '
        'cbULS3
        '
        Me.cbULS3.AutoSize = True
        Me.cbULS3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbULS3.Location = New System.Drawing.Point(134, 55)
        Me.cbULS3.Name = "cbULS3"
        Me.cbULS3.Size = New System.Drawing.Size(63, 20)
        Me.cbULS3.TabIndex = 14
        Me.cbULS3.Text = "ULS 3"
        Me.cbULS3.UseVisualStyleBackColor = True
        '
        'cbULS2
        '
        Me.cbULS2.AutoSize = True
        Me.cbULS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbULS2.Location = New System.Drawing.Point(134, 34)
        Me.cbULS2.Name = "cbULS2"
        Me.cbULS2.Size = New System.Drawing.Size(63, 20)
        Me.cbULS2.TabIndex = 13
        Me.cbULS2.Text = "ULS 2"
        Me.cbULS2.UseVisualStyleBackColor = True
        '
        'cbULS1
        '
        Me.cbULS1.AutoSize = True
        Me.cbULS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbULS1.Location = New System.Drawing.Point(134, 14)
        Me.cbULS1.Name = "cbULS1"
        Me.cbULS1.Size = New System.Drawing.Size(63, 20)
        Me.cbULS1.TabIndex = 12
        Me.cbULS1.Text = "ULS 1"
        Me.cbULS1.UseVisualStyleBackColor = True
        '
        'cbDead2
        '
        Me.cbDead2.AutoSize = True
        Me.cbDead2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDead2.Location = New System.Drawing.Point(134, 117)
        Me.cbDead2.Name = "cbDead2"
        Me.cbDead2.Size = New System.Drawing.Size(57, 20)
        Me.cbDead2.TabIndex = 11
        Me.cbDead2.Text = "Dead"
        Me.cbDead2.UseVisualStyleBackColor = True
        '
        'obSLS
        '
        Me.obSLS.AutoSize = True
        Me.obSLS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obSLS.Location = New System.Drawing.Point(28, 75)
        Me.obSLS.Name = "obSLS"
        Me.obSLS.Size = New System.Drawing.Size(62, 20)
        Me.obSLS.TabIndex = 10
        Me.obSLS.TabStop = True
        Me.obSLS.Text = "SLS 1"
        Me.obSLS.UseVisualStyleBackColor = True
        '
        'obFLS
        '
        Me.obFLS.AutoSize = True
        Me.obFLS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obFLS.Location = New System.Drawing.Point(28, 96)
        Me.obFLS.Name = "obFLS"
        Me.obFLS.Size = New System.Drawing.Size(50, 20)
        Me.obFLS.TabIndex = 9
        Me.obFLS.TabStop = True
        Me.obFLS.Text = "FLS"
        Me.obFLS.UseVisualStyleBackColor = True
        '
        'obULS
        '
        Me.obULS.AutoSize = True
        Me.obULS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS.Location = New System.Drawing.Point(28, 34)
        Me.obULS.Name = "obULS"
        Me.obULS.Size = New System.Drawing.Size(88, 20)
        Me.obULS.TabIndex = 1
        Me.obULS.TabStop = True
        Me.obULS.Text = "ULS 1 to 4"
        Me.obULS.UseVisualStyleBackColor = True
        '
        'Loads1
        '
        Me.Loads1.BackColor = System.Drawing.SystemColors.Control
        Me.Loads1.Controls.Add(Me.GroupBox11)
        Me.Loads1.Controls.Add(Me.Frame1_6)
        Me.Loads1.Controls.Add(Me.Frame1_10)
        Me.Loads1.Controls.Add(Me.Frame1_11)
        Me.Loads1.Location = New System.Drawing.Point(4, 46)
        Me.Loads1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Loads1.Name = "Loads1"
        Me.Loads1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Loads1.Size = New System.Drawing.Size(718, 566)
        Me.Loads1.TabIndex = 6
        Me.Loads1.Text = "Loads 1"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label91)
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.Label58)
        Me.GroupBox11.Controls.Add(Me.tbRAMoment)
        Me.GroupBox11.Controls.Add(Me.tbRAVertical)
        Me.GroupBox11.Controls.Add(Me.Label76)
        Me.GroupBox11.Controls.Add(Me.Label89)
        Me.GroupBox11.Controls.Add(Me.tbLAMoment)
        Me.GroupBox11.Controls.Add(Me.tbLAVertical)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(10, 427)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(704, 105)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Wingwall  Loads"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(286, 50)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(113, 21)
        Me.Label91.TabIndex = 36
        Me.Label91.Text = "Moment (kN.m):"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(304, 78)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(95, 21)
        Me.Label92.TabIndex = 35
        Me.Label92.Text = "Vertical (kN):"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(394, 22)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(111, 21)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Right Abutment"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbRAMoment
        '
        Me.tbRAMoment.AcceptsReturn = True
        Me.tbRAMoment.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAMoment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAMoment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAMoment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAMoment.Location = New System.Drawing.Point(407, 47)
        Me.tbRAMoment.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAMoment.MaxLength = 0
        Me.tbRAMoment.Name = "tbRAMoment"
        Me.tbRAMoment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAMoment.Size = New System.Drawing.Size(82, 22)
        Me.tbRAMoment.TabIndex = 30
        '
        'tbRAVertical
        '
        Me.tbRAVertical.AcceptsReturn = True
        Me.tbRAVertical.BackColor = System.Drawing.SystemColors.Window
        Me.tbRAVertical.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbRAVertical.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbRAVertical.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbRAVertical.Location = New System.Drawing.Point(407, 75)
        Me.tbRAVertical.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbRAVertical.MaxLength = 0
        Me.tbRAVertical.Name = "tbRAVertical"
        Me.tbRAVertical.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbRAVertical.Size = New System.Drawing.Size(82, 22)
        Me.tbRAVertical.TabIndex = 31
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(168, 22)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(96, 21)
        Me.Label76.TabIndex = 33
        Me.Label76.Text = "Left Abutment"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(60, 50)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(108, 21)
        Me.Label89.TabIndex = 32
        Me.Label89.Text = "Moment (kN.m):"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbLAMoment
        '
        Me.tbLAMoment.AcceptsReturn = True
        Me.tbLAMoment.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAMoment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAMoment.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAMoment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAMoment.Location = New System.Drawing.Point(176, 47)
        Me.tbLAMoment.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAMoment.MaxLength = 0
        Me.tbLAMoment.Name = "tbLAMoment"
        Me.tbLAMoment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAMoment.Size = New System.Drawing.Size(82, 22)
        Me.tbLAMoment.TabIndex = 28
        '
        'tbLAVertical
        '
        Me.tbLAVertical.AcceptsReturn = True
        Me.tbLAVertical.BackColor = System.Drawing.SystemColors.Window
        Me.tbLAVertical.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbLAVertical.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbLAVertical.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbLAVertical.Location = New System.Drawing.Point(176, 75)
        Me.tbLAVertical.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbLAVertical.MaxLength = 0
        Me.tbLAVertical.Name = "tbLAVertical"
        Me.tbLAVertical.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbLAVertical.Size = New System.Drawing.Size(82, 22)
        Me.tbLAVertical.TabIndex = 29
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(73, 78)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(95, 21)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = "Vertical (kN):"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1_6
        '
        Me.Frame1_6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_6.Controls.Add(Me.tbUCL_0)
        Me.Frame1_6.Controls.Add(Me.tbUCL_1)
        Me.Frame1_6.Controls.Add(Me.tbUCL_2)
        Me.Frame1_6.Controls.Add(Me.tbUCL_3)
        Me.Frame1_6.Controls.Add(Me.tbUCL_4)
        Me.Frame1_6.Controls.Add(Me.tbUCL_5)
        Me.Frame1_6.Controls.Add(Me.Label1_50)
        Me.Frame1_6.Controls.Add(Me.Label1_51)
        Me.Frame1_6.Controls.Add(Me.Label1_55)
        Me.Frame1_6.Controls.Add(Me.Label1_56)
        Me.Frame1_6.Controls.Add(Me.Label1_57)
        Me.Frame1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_6.Location = New System.Drawing.Point(10, 8)
        Me.Frame1_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_6.Name = "Frame1_6"
        Me.Frame1_6.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_6.Size = New System.Drawing.Size(705, 111)
        Me.Frame1_6.TabIndex = 0
        Me.Frame1_6.TabStop = False
        Me.Frame1_6.Text = "Construction Stage Loads over Bridge Width - UCL (kN/m)"
        '
        'tbUCL_0
        '
        Me.tbUCL_0.AcceptsReturn = True
        Me.tbUCL_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_0.Location = New System.Drawing.Point(352, 38)
        Me.tbUCL_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_0.MaxLength = 0
        Me.tbUCL_0.Name = "tbUCL_0"
        Me.tbUCL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_0.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_0.TabIndex = 5
        '
        'tbUCL_1
        '
        Me.tbUCL_1.AcceptsReturn = True
        Me.tbUCL_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_1.Location = New System.Drawing.Point(476, 38)
        Me.tbUCL_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_1.MaxLength = 0
        Me.tbUCL_1.Name = "tbUCL_1"
        Me.tbUCL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_1.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_1.TabIndex = 7
        '
        'tbUCL_2
        '
        Me.tbUCL_2.AcceptsReturn = True
        Me.tbUCL_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_2.Location = New System.Drawing.Point(593, 38)
        Me.tbUCL_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_2.MaxLength = 0
        Me.tbUCL_2.Name = "tbUCL_2"
        Me.tbUCL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_2.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_2.TabIndex = 9
        '
        'tbUCL_3
        '
        Me.tbUCL_3.AcceptsReturn = True
        Me.tbUCL_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_3.Location = New System.Drawing.Point(352, 66)
        Me.tbUCL_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_3.MaxLength = 0
        Me.tbUCL_3.Name = "tbUCL_3"
        Me.tbUCL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_3.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_3.TabIndex = 6
        '
        'tbUCL_4
        '
        Me.tbUCL_4.AcceptsReturn = True
        Me.tbUCL_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_4.Location = New System.Drawing.Point(476, 66)
        Me.tbUCL_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_4.MaxLength = 0
        Me.tbUCL_4.Name = "tbUCL_4"
        Me.tbUCL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_4.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_4.TabIndex = 8
        '
        'tbUCL_5
        '
        Me.tbUCL_5.AcceptsReturn = True
        Me.tbUCL_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbUCL_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUCL_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUCL_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUCL_5.Location = New System.Drawing.Point(593, 66)
        Me.tbUCL_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUCL_5.MaxLength = 0
        Me.tbUCL_5.Name = "tbUCL_5"
        Me.tbUCL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUCL_5.Size = New System.Drawing.Size(82, 22)
        Me.tbUCL_5.TabIndex = 10
        '
        'Label1_50
        '
        Me.Label1_50.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_50.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_50.Location = New System.Drawing.Point(94, 40)
        Me.Label1_50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_50.Name = "Label1_50"
        Me.Label1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_50.Size = New System.Drawing.Size(249, 21)
        Me.Label1_50.TabIndex = 0
        Me.Label1_50.Text = "Dead Load (excluding girders && deck):"
        Me.Label1_50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_51
        '
        Me.Label1_51.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_51.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_51.Location = New System.Drawing.Point(94, 69)
        Me.Label1_51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_51.Name = "Label1_51"
        Me.Label1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_51.Size = New System.Drawing.Size(249, 21)
        Me.Label1_51.TabIndex = 1
        Me.Label1_51.Text = "Live Load:"
        Me.Label1_51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_55
        '
        Me.Label1_55.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_55.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_55.Location = New System.Drawing.Point(348, 15)
        Me.Label1_55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_55.Name = "Label1_55"
        Me.Label1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_55.Size = New System.Drawing.Size(75, 21)
        Me.Label1_55.TabIndex = 2
        Me.Label1_55.Text = "Span 1"
        Me.Label1_55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_56
        '
        Me.Label1_56.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_56.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_56.Location = New System.Drawing.Point(473, 14)
        Me.Label1_56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_56.Name = "Label1_56"
        Me.Label1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_56.Size = New System.Drawing.Size(75, 21)
        Me.Label1_56.TabIndex = 3
        Me.Label1_56.Text = "Span 2"
        Me.Label1_56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_57
        '
        Me.Label1_57.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_57.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_57.Location = New System.Drawing.Point(590, 15)
        Me.Label1_57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_57.Name = "Label1_57"
        Me.Label1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_57.Size = New System.Drawing.Size(75, 21)
        Me.Label1_57.TabIndex = 4
        Me.Label1_57.Text = "Span 3"
        Me.Label1_57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1_10
        '
        Me.Frame1_10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_10.Controls.Add(Me.tbUDL_0)
        Me.Frame1_10.Controls.Add(Me.tbUDL_1)
        Me.Frame1_10.Controls.Add(Me.tbUDL_2)
        Me.Frame1_10.Controls.Add(Me.tbUDL_3)
        Me.Frame1_10.Controls.Add(Me.tbUDL_4)
        Me.Frame1_10.Controls.Add(Me.tbUDL_5)
        Me.Frame1_10.Controls.Add(Me.tbUDLD_0)
        Me.Frame1_10.Controls.Add(Me.tbUDLD_1)
        Me.Frame1_10.Controls.Add(Me.tbUDL_6)
        Me.Frame1_10.Controls.Add(Me.tbUDL_7)
        Me.Frame1_10.Controls.Add(Me.tbUDL_8)
        Me.Frame1_10.Controls.Add(Me.tbUDLD_2)
        Me.Frame1_10.Controls.Add(Me.Label1_52)
        Me.Frame1_10.Controls.Add(Me.Label1_53)
        Me.Frame1_10.Controls.Add(Me.Label1_54)
        Me.Frame1_10.Controls.Add(Me.Label1_58)
        Me.Frame1_10.Controls.Add(Me.Label1_59)
        Me.Frame1_10.Controls.Add(Me.Label1_60)
        Me.Frame1_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_10.Location = New System.Drawing.Point(10, 125)
        Me.Frame1_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_10.Name = "Frame1_10"
        Me.Frame1_10.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_10.Size = New System.Drawing.Size(705, 129)
        Me.Frame1_10.TabIndex = 1
        Me.Frame1_10.TabStop = False
        Me.Frame1_10.Text = "Dead Loads over Bridge Width (non-composite) - UDL (kN/m)"
        '
        'tbUDL_0
        '
        Me.tbUDL_0.AcceptsReturn = True
        Me.tbUDL_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_0.Location = New System.Drawing.Point(352, 39)
        Me.tbUDL_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_0.MaxLength = 0
        Me.tbUDL_0.Name = "tbUDL_0"
        Me.tbUDL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_0.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_0.TabIndex = 9
        '
        'tbUDL_1
        '
        Me.tbUDL_1.AcceptsReturn = True
        Me.tbUDL_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_1.Location = New System.Drawing.Point(476, 39)
        Me.tbUDL_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_1.MaxLength = 0
        Me.tbUDL_1.Name = "tbUDL_1"
        Me.tbUDL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_1.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_1.TabIndex = 12
        '
        'tbUDL_2
        '
        Me.tbUDL_2.AcceptsReturn = True
        Me.tbUDL_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_2.Location = New System.Drawing.Point(593, 39)
        Me.tbUDL_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_2.MaxLength = 0
        Me.tbUDL_2.Name = "tbUDL_2"
        Me.tbUDL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_2.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_2.TabIndex = 15
        '
        'tbUDL_3
        '
        Me.tbUDL_3.AcceptsReturn = True
        Me.tbUDL_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_3.Location = New System.Drawing.Point(352, 66)
        Me.tbUDL_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_3.MaxLength = 0
        Me.tbUDL_3.Name = "tbUDL_3"
        Me.tbUDL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_3.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_3.TabIndex = 10
        '
        'tbUDL_4
        '
        Me.tbUDL_4.AcceptsReturn = True
        Me.tbUDL_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_4.Location = New System.Drawing.Point(476, 66)
        Me.tbUDL_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_4.MaxLength = 0
        Me.tbUDL_4.Name = "tbUDL_4"
        Me.tbUDL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_4.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_4.TabIndex = 13
        '
        'tbUDL_5
        '
        Me.tbUDL_5.AcceptsReturn = True
        Me.tbUDL_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_5.Location = New System.Drawing.Point(593, 66)
        Me.tbUDL_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_5.MaxLength = 0
        Me.tbUDL_5.Name = "tbUDL_5"
        Me.tbUDL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_5.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_5.TabIndex = 16
        '
        'tbUDLD_0
        '
        Me.tbUDLD_0.AcceptsReturn = True
        Me.tbUDLD_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDLD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDLD_0.Enabled = False
        Me.tbUDLD_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDLD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDLD_0.Location = New System.Drawing.Point(104, 39)
        Me.tbUDLD_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDLD_0.MaxLength = 0
        Me.tbUDLD_0.Name = "tbUDLD_0"
        Me.tbUDLD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDLD_0.Size = New System.Drawing.Size(201, 22)
        Me.tbUDLD_0.TabIndex = 6
        Me.tbUDLD_0.Text = "Girders"
        '
        'tbUDLD_1
        '
        Me.tbUDLD_1.AcceptsReturn = True
        Me.tbUDLD_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDLD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDLD_1.Enabled = False
        Me.tbUDLD_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDLD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDLD_1.Location = New System.Drawing.Point(104, 66)
        Me.tbUDLD_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDLD_1.MaxLength = 0
        Me.tbUDLD_1.Name = "tbUDLD_1"
        Me.tbUDLD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDLD_1.Size = New System.Drawing.Size(201, 22)
        Me.tbUDLD_1.TabIndex = 7
        Me.tbUDLD_1.Text = "Deck"
        '
        'tbUDL_6
        '
        Me.tbUDL_6.AcceptsReturn = True
        Me.tbUDL_6.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_6.Location = New System.Drawing.Point(352, 94)
        Me.tbUDL_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_6.MaxLength = 0
        Me.tbUDL_6.Name = "tbUDL_6"
        Me.tbUDL_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_6.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_6.TabIndex = 11
        '
        'tbUDL_7
        '
        Me.tbUDL_7.AcceptsReturn = True
        Me.tbUDL_7.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_7.Location = New System.Drawing.Point(476, 94)
        Me.tbUDL_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_7.MaxLength = 0
        Me.tbUDL_7.Name = "tbUDL_7"
        Me.tbUDL_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_7.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_7.TabIndex = 14
        '
        'tbUDL_8
        '
        Me.tbUDL_8.AcceptsReturn = True
        Me.tbUDL_8.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDL_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDL_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDL_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDL_8.Location = New System.Drawing.Point(593, 94)
        Me.tbUDL_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDL_8.MaxLength = 0
        Me.tbUDL_8.Name = "tbUDL_8"
        Me.tbUDL_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDL_8.Size = New System.Drawing.Size(82, 22)
        Me.tbUDL_8.TabIndex = 17
        '
        'tbUDLD_2
        '
        Me.tbUDLD_2.AcceptsReturn = True
        Me.tbUDLD_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbUDLD_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUDLD_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUDLD_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUDLD_2.Location = New System.Drawing.Point(104, 94)
        Me.tbUDLD_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUDLD_2.MaxLength = 0
        Me.tbUDLD_2.Name = "tbUDLD_2"
        Me.tbUDLD_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUDLD_2.Size = New System.Drawing.Size(201, 22)
        Me.tbUDLD_2.TabIndex = 8
        '
        'Label1_52
        '
        Me.Label1_52.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_52.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_52.Location = New System.Drawing.Point(33, 42)
        Me.Label1_52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_52.Name = "Label1_52"
        Me.Label1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_52.Size = New System.Drawing.Size(63, 21)
        Me.Label1_52.TabIndex = 0
        Me.Label1_52.Text = "Case 1:"
        Me.Label1_52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_53
        '
        Me.Label1_53.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_53.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_53.Location = New System.Drawing.Point(33, 71)
        Me.Label1_53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_53.Name = "Label1_53"
        Me.Label1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_53.Size = New System.Drawing.Size(63, 21)
        Me.Label1_53.TabIndex = 1
        Me.Label1_53.Text = "Case 2:"
        Me.Label1_53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_54
        '
        Me.Label1_54.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_54.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_54.Location = New System.Drawing.Point(33, 98)
        Me.Label1_54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_54.Name = "Label1_54"
        Me.Label1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_54.Size = New System.Drawing.Size(63, 21)
        Me.Label1_54.TabIndex = 2
        Me.Label1_54.Text = "Case 3:"
        Me.Label1_54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_58
        '
        Me.Label1_58.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_58.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_58.Location = New System.Drawing.Point(348, 15)
        Me.Label1_58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_58.Name = "Label1_58"
        Me.Label1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_58.Size = New System.Drawing.Size(75, 21)
        Me.Label1_58.TabIndex = 3
        Me.Label1_58.Text = "Span 1"
        Me.Label1_58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_59
        '
        Me.Label1_59.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_59.Location = New System.Drawing.Point(473, 15)
        Me.Label1_59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_59.Name = "Label1_59"
        Me.Label1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_59.Size = New System.Drawing.Size(75, 21)
        Me.Label1_59.TabIndex = 4
        Me.Label1_59.Text = "Span 2"
        Me.Label1_59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_60
        '
        Me.Label1_60.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_60.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_60.Location = New System.Drawing.Point(590, 15)
        Me.Label1_60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_60.Name = "Label1_60"
        Me.Label1_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_60.Size = New System.Drawing.Size(75, 21)
        Me.Label1_60.TabIndex = 5
        Me.Label1_60.Text = "Span 3"
        Me.Label1_60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1_11
        '
        Me.Frame1_11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_11.Controls.Add(Me.tbSIDLD_0)
        Me.Frame1_11.Controls.Add(Me.tbSIDLD_1)
        Me.Frame1_11.Controls.Add(Me.tbSIDLD_2)
        Me.Frame1_11.Controls.Add(Me.tbSIDLD_3)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_0)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_1)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_2)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_3)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_4)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_5)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_6)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_7)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_8)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_9)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_10)
        Me.Frame1_11.Controls.Add(Me.tbSIDL_11)
        Me.Frame1_11.Controls.Add(Me.Label1_72)
        Me.Frame1_11.Controls.Add(Me.Label1_73)
        Me.Frame1_11.Controls.Add(Me.Label1_74)
        Me.Frame1_11.Controls.Add(Me.Label1_75)
        Me.Frame1_11.Controls.Add(Me.Label1_76)
        Me.Frame1_11.Controls.Add(Me.Label1_77)
        Me.Frame1_11.Controls.Add(Me.Label1_78)
        Me.Frame1_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_11.Location = New System.Drawing.Point(10, 260)
        Me.Frame1_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_11.Name = "Frame1_11"
        Me.Frame1_11.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_11.Size = New System.Drawing.Size(705, 161)
        Me.Frame1_11.TabIndex = 2
        Me.Frame1_11.TabStop = False
        Me.Frame1_11.Text = "Uniform Superimposed Dead Loads over Bridge Width (composite) - USDL (kN/m)"
        '
        'tbSIDLD_0
        '
        Me.tbSIDLD_0.AcceptsReturn = True
        Me.tbSIDLD_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDLD_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDLD_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDLD_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDLD_0.Location = New System.Drawing.Point(104, 39)
        Me.tbSIDLD_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDLD_0.MaxLength = 0
        Me.tbSIDLD_0.Name = "tbSIDLD_0"
        Me.tbSIDLD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDLD_0.Size = New System.Drawing.Size(201, 22)
        Me.tbSIDLD_0.TabIndex = 7
        '
        'tbSIDLD_1
        '
        Me.tbSIDLD_1.AcceptsReturn = True
        Me.tbSIDLD_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDLD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDLD_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDLD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDLD_1.Location = New System.Drawing.Point(104, 66)
        Me.tbSIDLD_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDLD_1.MaxLength = 0
        Me.tbSIDLD_1.Name = "tbSIDLD_1"
        Me.tbSIDLD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDLD_1.Size = New System.Drawing.Size(201, 22)
        Me.tbSIDLD_1.TabIndex = 8
        '
        'tbSIDLD_2
        '
        Me.tbSIDLD_2.AcceptsReturn = True
        Me.tbSIDLD_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDLD_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDLD_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDLD_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDLD_2.Location = New System.Drawing.Point(104, 94)
        Me.tbSIDLD_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDLD_2.MaxLength = 0
        Me.tbSIDLD_2.Name = "tbSIDLD_2"
        Me.tbSIDLD_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDLD_2.Size = New System.Drawing.Size(201, 22)
        Me.tbSIDLD_2.TabIndex = 9
        '
        'tbSIDLD_3
        '
        Me.tbSIDLD_3.AcceptsReturn = True
        Me.tbSIDLD_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDLD_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDLD_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDLD_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDLD_3.Location = New System.Drawing.Point(104, 122)
        Me.tbSIDLD_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDLD_3.MaxLength = 0
        Me.tbSIDLD_3.Name = "tbSIDLD_3"
        Me.tbSIDLD_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDLD_3.Size = New System.Drawing.Size(201, 22)
        Me.tbSIDLD_3.TabIndex = 10
        '
        'tbSIDL_0
        '
        Me.tbSIDL_0.AcceptsReturn = True
        Me.tbSIDL_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_0.Location = New System.Drawing.Point(352, 39)
        Me.tbSIDL_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_0.MaxLength = 0
        Me.tbSIDL_0.Name = "tbSIDL_0"
        Me.tbSIDL_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_0.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_0.TabIndex = 11
        '
        'tbSIDL_1
        '
        Me.tbSIDL_1.AcceptsReturn = True
        Me.tbSIDL_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_1.Location = New System.Drawing.Point(476, 39)
        Me.tbSIDL_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_1.MaxLength = 0
        Me.tbSIDL_1.Name = "tbSIDL_1"
        Me.tbSIDL_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_1.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_1.TabIndex = 15
        '
        'tbSIDL_2
        '
        Me.tbSIDL_2.AcceptsReturn = True
        Me.tbSIDL_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_2.Location = New System.Drawing.Point(593, 39)
        Me.tbSIDL_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_2.MaxLength = 0
        Me.tbSIDL_2.Name = "tbSIDL_2"
        Me.tbSIDL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_2.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_2.TabIndex = 19
        '
        'tbSIDL_3
        '
        Me.tbSIDL_3.AcceptsReturn = True
        Me.tbSIDL_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_3.Location = New System.Drawing.Point(352, 66)
        Me.tbSIDL_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_3.MaxLength = 0
        Me.tbSIDL_3.Name = "tbSIDL_3"
        Me.tbSIDL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_3.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_3.TabIndex = 12
        '
        'tbSIDL_4
        '
        Me.tbSIDL_4.AcceptsReturn = True
        Me.tbSIDL_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_4.Location = New System.Drawing.Point(476, 66)
        Me.tbSIDL_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_4.MaxLength = 0
        Me.tbSIDL_4.Name = "tbSIDL_4"
        Me.tbSIDL_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_4.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_4.TabIndex = 16
        '
        'tbSIDL_5
        '
        Me.tbSIDL_5.AcceptsReturn = True
        Me.tbSIDL_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_5.Location = New System.Drawing.Point(593, 66)
        Me.tbSIDL_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_5.MaxLength = 0
        Me.tbSIDL_5.Name = "tbSIDL_5"
        Me.tbSIDL_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_5.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_5.TabIndex = 20
        '
        'tbSIDL_6
        '
        Me.tbSIDL_6.AcceptsReturn = True
        Me.tbSIDL_6.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_6.Location = New System.Drawing.Point(352, 94)
        Me.tbSIDL_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_6.MaxLength = 0
        Me.tbSIDL_6.Name = "tbSIDL_6"
        Me.tbSIDL_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_6.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_6.TabIndex = 13
        '
        'tbSIDL_7
        '
        Me.tbSIDL_7.AcceptsReturn = True
        Me.tbSIDL_7.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_7.Location = New System.Drawing.Point(476, 94)
        Me.tbSIDL_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_7.MaxLength = 0
        Me.tbSIDL_7.Name = "tbSIDL_7"
        Me.tbSIDL_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_7.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_7.TabIndex = 17
        '
        'tbSIDL_8
        '
        Me.tbSIDL_8.AcceptsReturn = True
        Me.tbSIDL_8.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_8.Location = New System.Drawing.Point(593, 94)
        Me.tbSIDL_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_8.MaxLength = 0
        Me.tbSIDL_8.Name = "tbSIDL_8"
        Me.tbSIDL_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_8.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_8.TabIndex = 21
        '
        'tbSIDL_9
        '
        Me.tbSIDL_9.AcceptsReturn = True
        Me.tbSIDL_9.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_9.Location = New System.Drawing.Point(351, 122)
        Me.tbSIDL_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_9.MaxLength = 0
        Me.tbSIDL_9.Name = "tbSIDL_9"
        Me.tbSIDL_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_9.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_9.TabIndex = 14
        '
        'tbSIDL_10
        '
        Me.tbSIDL_10.AcceptsReturn = True
        Me.tbSIDL_10.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_10.Location = New System.Drawing.Point(476, 122)
        Me.tbSIDL_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_10.MaxLength = 0
        Me.tbSIDL_10.Name = "tbSIDL_10"
        Me.tbSIDL_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_10.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_10.TabIndex = 18
        '
        'tbSIDL_11
        '
        Me.tbSIDL_11.AcceptsReturn = True
        Me.tbSIDL_11.BackColor = System.Drawing.SystemColors.Window
        Me.tbSIDL_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSIDL_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSIDL_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSIDL_11.Location = New System.Drawing.Point(593, 122)
        Me.tbSIDL_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSIDL_11.MaxLength = 0
        Me.tbSIDL_11.Name = "tbSIDL_11"
        Me.tbSIDL_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSIDL_11.Size = New System.Drawing.Size(82, 22)
        Me.tbSIDL_11.TabIndex = 22
        '
        'Label1_72
        '
        Me.Label1_72.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_72.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_72.Location = New System.Drawing.Point(590, 15)
        Me.Label1_72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_72.Name = "Label1_72"
        Me.Label1_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_72.Size = New System.Drawing.Size(75, 21)
        Me.Label1_72.TabIndex = 2
        Me.Label1_72.Text = "Span 3"
        Me.Label1_72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_73
        '
        Me.Label1_73.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_73.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_73.Location = New System.Drawing.Point(473, 15)
        Me.Label1_73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_73.Name = "Label1_73"
        Me.Label1_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_73.Size = New System.Drawing.Size(75, 21)
        Me.Label1_73.TabIndex = 1
        Me.Label1_73.Text = "Span 2"
        Me.Label1_73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_74
        '
        Me.Label1_74.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_74.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_74.Location = New System.Drawing.Point(348, 15)
        Me.Label1_74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_74.Name = "Label1_74"
        Me.Label1_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_74.Size = New System.Drawing.Size(75, 21)
        Me.Label1_74.TabIndex = 0
        Me.Label1_74.Text = "Span 1"
        Me.Label1_74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_75
        '
        Me.Label1_75.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_75.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_75.Location = New System.Drawing.Point(33, 97)
        Me.Label1_75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_75.Name = "Label1_75"
        Me.Label1_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_75.Size = New System.Drawing.Size(63, 21)
        Me.Label1_75.TabIndex = 5
        Me.Label1_75.Text = "Case 3:"
        Me.Label1_75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_76
        '
        Me.Label1_76.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_76.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_76.Location = New System.Drawing.Point(33, 69)
        Me.Label1_76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_76.Name = "Label1_76"
        Me.Label1_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_76.Size = New System.Drawing.Size(63, 21)
        Me.Label1_76.TabIndex = 4
        Me.Label1_76.Text = "Case 2:"
        Me.Label1_76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_77
        '
        Me.Label1_77.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_77.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_77.Location = New System.Drawing.Point(33, 40)
        Me.Label1_77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_77.Name = "Label1_77"
        Me.Label1_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_77.Size = New System.Drawing.Size(63, 21)
        Me.Label1_77.TabIndex = 3
        Me.Label1_77.Text = "Case 1:"
        '
    End Sub

End Class
