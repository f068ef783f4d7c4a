Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Label1_111.TabIndex = 9
        Me.Label1_111.Text = "Span 1"
        Me.Label1_111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1_112.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_112.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_112.Location = New System.Drawing.Point(100, 195)
        Me.Label1_112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_112.Name = "Label1_112"
        Me.Label1_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_112.Size = New System.Drawing.Size(244, 21)
        Me.Label1_112.TabIndex = 5
        Me.Label1_112.Text = "Girders or Slab (/°C):"
        Me.Label1_112.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_113.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_113.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_113.Location = New System.Drawing.Point(100, 166)
        Me.Label1_113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_113.Name = "Label1_113"
        Me.Label1_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_113.Size = New System.Drawing.Size(244, 21)
        Me.Label1_113.TabIndex = 4
        Me.Label1_113.Text = "Deck (/°C):"
        Me.Label1_113.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1_114.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_114.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_114.Location = New System.Drawing.Point(100, 116)
        Me.Label1_114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_114.Name = "Label1_114"
        Me.Label1_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_114.Size = New System.Drawing.Size(244, 21)
        Me.Label1_114.TabIndex = 3
        Me.Label1_114.Text = "Coefficient Expansion/Contraction for:"
        Me.Label1_114.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame1_16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_16.Controls.Add(Me.Label145)
        Me.Frame1_16.Controls.Add(Me.tbOCR)
        Me.Frame1_16.Controls.Add(Me.Label142)
        Me.Frame1_16.Controls.Add(Me.Label8)
        Me.Frame1_16.Controls.Add(Me.tbSP_5)
        Me.Frame1_16.Controls.Add(Me.tbSP_4)
        Me.Frame1_16.Controls.Add(Me.tbSP_3)
        Me.Frame1_16.Controls.Add(Me.tbSP_2)
        Me.Frame1_16.Controls.Add(Me.tbSP_1)
        Me.Frame1_16.Controls.Add(Me.tbSP_0)
        Me.Frame1_16.Controls.Add(Me.tbExtAngle)
        Me.Frame1_16.Controls.Add(Me.tbIntAngle)
        Me.Frame1_16.Controls.Add(Me.tbExtDen)
        Me.Frame1_16.Controls.Add(Me.tbIntDen)
        Me.Frame1_16.Controls.Add(Me.tbSP_6)
        Me.Frame1_16.Controls.Add(Me.tbSP_7)
        Me.Frame1_16.Controls.Add(Me.Label1_115)
        Me.Frame1_16.Controls.Add(Me.Label1_116)
        Me.Frame1_16.Controls.Add(Me.Label1_117)
        Me.Frame1_16.Controls.Add(Me.Label1_118)
        Me.Frame1_16.Controls.Add(Me.Label1_119)
        Me.Frame1_16.Controls.Add(Me.Label1_120)
        Me.Frame1_16.Controls.Add(Me.Label1_121)
        Me.Frame1_16.Controls.Add(Me.Label1_123)
        Me.Frame1_16.Controls.Add(Me.Label1_124)
        Me.Frame1_16.Controls.Add(Me.Label1_144)
        Me.Frame1_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_16.Location = New System.Drawing.Point(9, 256)
        Me.Frame1_16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_16.Name = "Frame1_16"
        Me.Frame1_16.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_16.Size = New System.Drawing.Size(705, 295)
        Me.Frame1_16.TabIndex = 1
        Me.Frame1_16.TabStop = False
        Me.Frame1_16.Text = "Soil Pressure Load over Bridge Width"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.SystemColors.Control
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(504, 264)
        Me.Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(58, 21)
        Me.Label145.TabIndex = 25
        Me.Label145.Text = "(1 to 2)"
        '
        'tbOCR
        '
        Me.tbOCR.AcceptsReturn = True
        Me.tbOCR.BackColor = System.Drawing.SystemColors.Window
        Me.tbOCR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbOCR.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbOCR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbOCR.Location = New System.Drawing.Point(410, 261)
        Me.tbOCR.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbOCR.MaxLength = 0
        Me.tbOCR.Name = "tbOCR"
        Me.tbOCR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbOCR.Size = New System.Drawing.Size(82, 22)
        Me.tbOCR.TabIndex = 24
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.Control
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(131, 264)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(271, 21)
        Me.Label142.TabIndex = 23
        Me.Label142.Text = "OCR (overconsolidation ratio):"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 191)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(284, 21)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Internal Friction Angle of Backfill φ (degrees):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbSP_5
        '
        Me.tbSP_5.AcceptsReturn = True
        Me.tbSP_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_5.Location = New System.Drawing.Point(476, 98)
        Me.tbSP_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_5.MaxLength = 0
        Me.tbSP_5.Name = "tbSP_5"
        Me.tbSP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_5.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_5.TabIndex = 18
        '
        'tbSP_4
        '
        Me.tbSP_4.AcceptsReturn = True
        Me.tbSP_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_4.Location = New System.Drawing.Point(352, 98)
        Me.tbSP_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_4.MaxLength = 0
        Me.tbSP_4.Name = "tbSP_4"
        Me.tbSP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_4.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_4.TabIndex = 10
        '
        'tbSP_3
        '
        Me.tbSP_3.AcceptsReturn = True
        Me.tbSP_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_3.Location = New System.Drawing.Point(476, 70)
        Me.tbSP_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_3.MaxLength = 0
        Me.tbSP_3.Name = "tbSP_3"
        Me.tbSP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_3.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_3.TabIndex = 17
        '
        'tbSP_2
        '
        Me.tbSP_2.AcceptsReturn = True
        Me.tbSP_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_2.Location = New System.Drawing.Point(352, 70)
        Me.tbSP_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_2.MaxLength = 0
        Me.tbSP_2.Name = "tbSP_2"
        Me.tbSP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_2.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_2.TabIndex = 9
        '
        'tbSP_1
        '
        Me.tbSP_1.AcceptsReturn = True
        Me.tbSP_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_1.Location = New System.Drawing.Point(476, 42)
        Me.tbSP_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_1.MaxLength = 0
        Me.tbSP_1.Name = "tbSP_1"
        Me.tbSP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_1.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_1.TabIndex = 16
        '
        'tbSP_0
        '
        Me.tbSP_0.AcceptsReturn = True
        Me.tbSP_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_0.Location = New System.Drawing.Point(352, 42)
        Me.tbSP_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_0.MaxLength = 0
        Me.tbSP_0.Name = "tbSP_0"
        Me.tbSP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_0.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_0.TabIndex = 8
        '
        'tbExtAngle
        '
        Me.tbExtAngle.AcceptsReturn = True
        Me.tbExtAngle.BackColor = System.Drawing.SystemColors.Window
        Me.tbExtAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbExtAngle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbExtAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbExtAngle.Location = New System.Drawing.Point(476, 188)
        Me.tbExtAngle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbExtAngle.MaxLength = 0
        Me.tbExtAngle.Name = "tbExtAngle"
        Me.tbExtAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbExtAngle.Size = New System.Drawing.Size(82, 22)
        Me.tbExtAngle.TabIndex = 21
        '
        'tbIntAngle
        '
        Me.tbIntAngle.AcceptsReturn = True
        Me.tbIntAngle.BackColor = System.Drawing.SystemColors.Window
        Me.tbIntAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbIntAngle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbIntAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbIntAngle.Location = New System.Drawing.Point(352, 188)
        Me.tbIntAngle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbIntAngle.MaxLength = 0
        Me.tbIntAngle.Name = "tbIntAngle"
        Me.tbIntAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbIntAngle.Size = New System.Drawing.Size(82, 22)
        Me.tbIntAngle.TabIndex = 13
        '
        'tbExtDen
        '
        Me.tbExtDen.AcceptsReturn = True
        Me.tbExtDen.BackColor = System.Drawing.SystemColors.Window
        Me.tbExtDen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbExtDen.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbExtDen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbExtDen.Location = New System.Drawing.Point(476, 216)
        Me.tbExtDen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbExtDen.MaxLength = 0
        Me.tbExtDen.Name = "tbExtDen"
        Me.tbExtDen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbExtDen.Size = New System.Drawing.Size(82, 22)
        Me.tbExtDen.TabIndex = 22
        '
        'tbIntDen
        '
        Me.tbIntDen.AcceptsReturn = True
        Me.tbIntDen.BackColor = System.Drawing.SystemColors.Window
        Me.tbIntDen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbIntDen.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbIntDen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbIntDen.Location = New System.Drawing.Point(352, 216)
        Me.tbIntDen.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbIntDen.MaxLength = 0
        Me.tbIntDen.Name = "tbIntDen"
        Me.tbIntDen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbIntDen.Size = New System.Drawing.Size(82, 22)
        Me.tbIntDen.TabIndex = 14
        '
        'tbSP_6
        '
        Me.tbSP_6.AcceptsReturn = True
        Me.tbSP_6.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_6.Location = New System.Drawing.Point(351, 126)
        Me.tbSP_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_6.MaxLength = 0
        Me.tbSP_6.Name = "tbSP_6"
        Me.tbSP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_6.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_6.TabIndex = 11
        '
        'tbSP_7
        '
        Me.tbSP_7.AcceptsReturn = True
        Me.tbSP_7.BackColor = System.Drawing.SystemColors.Window
        Me.tbSP_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSP_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSP_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSP_7.Location = New System.Drawing.Point(476, 126)
        Me.tbSP_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSP_7.MaxLength = 0
        Me.tbSP_7.Name = "tbSP_7"
        Me.tbSP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSP_7.Size = New System.Drawing.Size(82, 22)
        Me.tbSP_7.TabIndex = 19
        '
        'Label1_115
        '
        Me.Label1_115.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_115.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_115.Location = New System.Drawing.Point(473, 15)
        Me.Label1_115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_115.Name = "Label1_115"
        Me.Label1_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_115.Size = New System.Drawing.Size(104, 21)
        Me.Label1_115.TabIndex = 15
        Me.Label1_115.Text = "Right Abut."
        Me.Label1_115.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_116
        '
        Me.Label1_116.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_116.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_116.Location = New System.Drawing.Point(348, 15)
        Me.Label1_116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_116.Name = "Label1_116"
        Me.Label1_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_116.Size = New System.Drawing.Size(104, 21)
        Me.Label1_116.TabIndex = 7
        Me.Label1_116.Text = "Left Abut."
        Me.Label1_116.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_117
        '
        Me.Label1_117.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_117.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_117.Location = New System.Drawing.Point(73, 42)
        Me.Label1_117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_117.Name = "Label1_117"
        Me.Label1_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_117.Size = New System.Drawing.Size(271, 21)
        Me.Label1_117.TabIndex = 0
        Me.Label1_117.Text = "Width of Exterior and Interior Soil Load (m):"
        Me.Label1_117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_118
        '
        Me.Label1_118.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_118.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_118.Location = New System.Drawing.Point(73, 73)
        Me.Label1_118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_118.Name = "Label1_118"
        Me.Label1_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_118.Size = New System.Drawing.Size(271, 21)
        Me.Label1_118.TabIndex = 1
        Me.Label1_118.Text = "Height of Interior Soil (m):"
        Me.Label1_118.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_119
        '
        Me.Label1_119.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_119.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_119.Location = New System.Drawing.Point(73, 101)
        Me.Label1_119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_119.Name = "Label1_119"
        Me.Label1_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_119.Size = New System.Drawing.Size(271, 21)
        Me.Label1_119.TabIndex = 2
        Me.Label1_119.Text = "Active Soil Pressure at Exterior Top (kPa):"
        Me.Label1_119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_120
        '
        Me.Label1_120.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_120.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_120.Location = New System.Drawing.Point(462, 165)
        Me.Label1_120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_120.Name = "Label1_120"
        Me.Label1_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_120.Size = New System.Drawing.Size(104, 21)
        Me.Label1_120.TabIndex = 20
        Me.Label1_120.Text = "Exterior"
        Me.Label1_120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_121
        '
        Me.Label1_121.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_121.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_121.Location = New System.Drawing.Point(348, 165)
        Me.Label1_121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_121.Name = "Label1_121"
        Me.Label1_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_121.Size = New System.Drawing.Size(104, 21)
        Me.Label1_121.TabIndex = 12
        Me.Label1_121.Text = "Interior"
        Me.Label1_121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_123
        '
        Me.Label1_123.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_123.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_123.Location = New System.Drawing.Point(73, 165)
        Me.Label1_123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_123.Name = "Label1_123"
        Me.Label1_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_123.Size = New System.Drawing.Size(271, 21)
        Me.Label1_123.TabIndex = 4
        Me.Label1_123.Text = "Abutment Faces:"
        Me.Label1_123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_124
        '
        Me.Label1_124.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_124.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_124.Location = New System.Drawing.Point(73, 219)
        Me.Label1_124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_124.Name = "Label1_124"
        Me.Label1_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_124.Size = New System.Drawing.Size(271, 21)
        Me.Label1_124.TabIndex = 6
        Me.Label1_124.Text = "Soil Density (kN/m³):"
        Me.Label1_124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_144
        '
        Me.Label1_144.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_144.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_144.Location = New System.Drawing.Point(75, 130)
        Me.Label1_144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_144.Name = "Label1_144"
        Me.Label1_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_144.Size = New System.Drawing.Size(271, 21)
        Me.Label1_144.TabIndex = 3
        Me.Label1_144.Text = "Total At-rest Pressure at Exterior Top (kPa):"
        Me.Label1_144.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Loads5
        '
        Me.Loads5.BackColor = System.Drawing.SystemColors.Control
        Me.Loads5.Controls.Add(Me.GroupBox14)
        Me.Loads5.Controls.Add(Me.GroupBox13)
        Me.Loads5.Controls.Add(Me.Frame1_17)
        Me.Loads5.Controls.Add(Me.Frame1_18)
        Me.Loads5.Location = New System.Drawing.Point(4, 46)
        Me.Loads5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Loads5.Name = "Loads5"
        Me.Loads5.Size = New System.Drawing.Size(718, 566)
        Me.Loads5.TabIndex = 9
        Me.Loads5.Text = "Loads 5"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.tbDSE1)
        Me.GroupBox14.Controls.Add(Me.tbDSE2)
        Me.GroupBox14.Controls.Add(Me.tbDSE3)
        Me.GroupBox14.Controls.Add(Me.tbDSE4)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.Label19)
        Me.GroupBox14.Controls.Add(Me.Label1_143)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 445)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(705, 77)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Maximum Differential Settlement"
        '
        'tbDSE1
        '
        Me.tbDSE1.AcceptsReturn = True
        Me.tbDSE1.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSE1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSE1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSE1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSE1.Location = New System.Drawing.Point(235, 43)
        Me.tbDSE1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSE1.MaxLength = 0
        Me.tbDSE1.Name = "tbDSE1"
        Me.tbDSE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSE1.Size = New System.Drawing.Size(72, 22)
        Me.tbDSE1.TabIndex = 14
        '
        'tbDSE2
        '
        Me.tbDSE2.AcceptsReturn = True
        Me.tbDSE2.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSE2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSE2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSE2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSE2.Location = New System.Drawing.Point(354, 44)
        Me.tbDSE2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSE2.MaxLength = 0
        Me.tbDSE2.Name = "tbDSE2"
        Me.tbDSE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSE2.Size = New System.Drawing.Size(72, 22)
        Me.tbDSE2.TabIndex = 15
        '
        'tbDSE3
        '
        Me.tbDSE3.AcceptsReturn = True
        Me.tbDSE3.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSE3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSE3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSE3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSE3.Location = New System.Drawing.Point(477, 43)
        Me.tbDSE3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSE3.MaxLength = 0
        Me.tbDSE3.Name = "tbDSE3"
        Me.tbDSE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSE3.Size = New System.Drawing.Size(72, 22)
        Me.tbDSE3.TabIndex = 16
        '
        'tbDSE4
        '
        Me.tbDSE4.AcceptsReturn = True
        Me.tbDSE4.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSE4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSE4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSE4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSE4.Location = New System.Drawing.Point(597, 43)
        Me.tbDSE4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSE4.MaxLength = 0
        Me.tbDSE4.Name = "tbDSE4"
        Me.tbDSE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSE4.Size = New System.Drawing.Size(72, 22)
        Me.tbDSE4.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(235, 19)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(99, 21)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Left Abutment"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(352, 20)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(102, 21)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Right Abutment"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(477, 19)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(93, 21)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Left Pier"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(597, 19)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(87, 21)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Right Pier"
        '
        'Label1_143
        '
        Me.Label1_143.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_143.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_143.Location = New System.Drawing.Point(21, 46)
        Me.Label1_143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_143.Name = "Label1_143"
        Me.Label1_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_143.Size = New System.Drawing.Size(186, 21)
        Me.Label1_143.TabIndex = 9
        Me.Label1_143.Text = "Maximum Settlement (mm):"
        Me.Label1_143.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.tbUWL)
        Me.GroupBox13.Controls.Add(Me.Label1_105)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 396)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(705, 47)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Uniform Vertical Wind Load / Pressure "
        '
        'tbUWL
        '
        Me.tbUWL.AcceptsReturn = True
        Me.tbUWL.BackColor = System.Drawing.SystemColors.Window
        Me.tbUWL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbUWL.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbUWL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbUWL.Location = New System.Drawing.Point(354, 17)
        Me.tbUWL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbUWL.MaxLength = 0
        Me.tbUWL.Name = "tbUWL"
        Me.tbUWL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbUWL.Size = New System.Drawing.Size(82, 22)
        Me.tbUWL.TabIndex = 3
        '
        'Label1_105
        '
        Me.Label1_105.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_105.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_105.Location = New System.Drawing.Point(246, 20)
        Me.Label1_105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_105.Name = "Label1_105"
        Me.Label1_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_105.Size = New System.Drawing.Size(100, 21)
        Me.Label1_105.TabIndex = 2
        Me.Label1_105.Text = "UWL (kPa):"
        Me.Label1_105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1_17
        '
        Me.Frame1_17.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_17.Controls.Add(Me.tbShr7)
        Me.Frame1_17.Controls.Add(Me.tbShr8)
        Me.Frame1_17.Controls.Add(Me.tbShr9)
        Me.Frame1_17.Controls.Add(Me.Label81)
        Me.Frame1_17.Controls.Add(Me.Label10)
        Me.Frame1_17.Controls.Add(Me.tbShr_0)
        Me.Frame1_17.Controls.Add(Me.tbShr4)
        Me.Frame1_17.Controls.Add(Me.tbShr5)
        Me.Frame1_17.Controls.Add(Me.tbShr6)
        Me.Frame1_17.Controls.Add(Me.tbShr_12)
        Me.Frame1_17.Controls.Add(Me.tbShr_11)
        Me.Frame1_17.Controls.Add(Me.tbShr_10)
        Me.Frame1_17.Controls.Add(Me.tbDSH_2)
        Me.Frame1_17.Controls.Add(Me.tbDSH_1)
        Me.Frame1_17.Controls.Add(Me.tbDSH_0)
        Me.Frame1_17.Controls.Add(Me.Label1_128)
        Me.Frame1_17.Controls.Add(Me.Label1_129)
        Me.Frame1_17.Controls.Add(Me.Label1_130)
        Me.Frame1_17.Controls.Add(Me.Label1_131)
        Me.Frame1_17.Controls.Add(Me.Label1_122)
        Me.Frame1_17.Controls.Add(Me.Label1_125)
        Me.Frame1_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_17.Location = New System.Drawing.Point(10, 1)
        Me.Frame1_17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_17.Name = "Frame1_17"
        Me.Frame1_17.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_17.Size = New System.Drawing.Size(705, 168)
        Me.Frame1_17.TabIndex = 0
        Me.Frame1_17.TabStop = False
        Me.Frame1_17.Text = "Shrinkage and Creep of Concrete Deck and All Girders"
        '
        'tbShr7
        '
        Me.tbShr7.AcceptsReturn = True
        Me.tbShr7.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr7.Location = New System.Drawing.Point(353, 75)
        Me.tbShr7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr7.MaxLength = 0
        Me.tbShr7.Name = "tbShr7"
        Me.tbShr7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr7.Size = New System.Drawing.Size(82, 22)
        Me.tbShr7.TabIndex = 3
        '
        'tbShr8
        '
        Me.tbShr8.AcceptsReturn = True
        Me.tbShr8.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr8.Location = New System.Drawing.Point(476, 75)
        Me.tbShr8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr8.MaxLength = 0
        Me.tbShr8.Name = "tbShr8"
        Me.tbShr8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr8.Size = New System.Drawing.Size(82, 22)
        Me.tbShr8.TabIndex = 7
        '
        'tbShr9
        '
        Me.tbShr9.AcceptsReturn = True
        Me.tbShr9.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr9.Location = New System.Drawing.Point(593, 75)
        Me.tbShr9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr9.MaxLength = 0
        Me.tbShr9.Name = "tbShr9"
        Me.tbShr9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr9.Size = New System.Drawing.Size(82, 22)
        Me.tbShr9.TabIndex = 11
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(74, 78)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(273, 21)
        Me.Label81.TabIndex = 17
        Me.Label81.Text = "t1 (Days):"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 23)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(188, 21)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Average Relative Humidity (%):"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbShr_0
        '
        Me.tbShr_0.AcceptsReturn = True
        Me.tbShr_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr_0.Location = New System.Drawing.Point(204, 20)
        Me.tbShr_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr_0.MaxLength = 0
        Me.tbShr_0.Name = "tbShr_0"
        Me.tbShr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr_0.Size = New System.Drawing.Size(82, 22)
        Me.tbShr_0.TabIndex = 1
        '
        'tbShr4
        '
        Me.tbShr4.AcceptsReturn = True
        Me.tbShr4.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr4.Location = New System.Drawing.Point(353, 47)
        Me.tbShr4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr4.MaxLength = 0
        Me.tbShr4.Name = "tbShr4"
        Me.tbShr4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr4.Size = New System.Drawing.Size(82, 22)
        Me.tbShr4.TabIndex = 2
        '
        'tbShr5
        '
        Me.tbShr5.AcceptsReturn = True
        Me.tbShr5.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr5.Location = New System.Drawing.Point(476, 47)
        Me.tbShr5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr5.MaxLength = 0
        Me.tbShr5.Name = "tbShr5"
        Me.tbShr5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr5.Size = New System.Drawing.Size(82, 22)
        Me.tbShr5.TabIndex = 6
        '
        'tbShr6
        '
        Me.tbShr6.AcceptsReturn = True
        Me.tbShr6.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr6.Location = New System.Drawing.Point(593, 47)
        Me.tbShr6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr6.MaxLength = 0
        Me.tbShr6.Name = "tbShr6"
        Me.tbShr6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr6.Size = New System.Drawing.Size(82, 22)
        Me.tbShr6.TabIndex = 10
        '
        'tbShr_12
        '
        Me.tbShr_12.AcceptsReturn = True
        Me.tbShr_12.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr_12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr_12.Location = New System.Drawing.Point(593, 103)
        Me.tbShr_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr_12.MaxLength = 0
        Me.tbShr_12.Name = "tbShr_12"
        Me.tbShr_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr_12.Size = New System.Drawing.Size(82, 22)
        Me.tbShr_12.TabIndex = 12
        '
        'tbShr_11
        '
        Me.tbShr_11.AcceptsReturn = True
        Me.tbShr_11.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr_11.Location = New System.Drawing.Point(476, 103)
        Me.tbShr_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr_11.MaxLength = 0
        Me.tbShr_11.Name = "tbShr_11"
        Me.tbShr_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr_11.Size = New System.Drawing.Size(82, 22)
        Me.tbShr_11.TabIndex = 8
        '
        'tbShr_10
        '
        Me.tbShr_10.AcceptsReturn = True
        Me.tbShr_10.BackColor = System.Drawing.SystemColors.Window
        Me.tbShr_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShr_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShr_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShr_10.Location = New System.Drawing.Point(353, 103)
        Me.tbShr_10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShr_10.MaxLength = 0
        Me.tbShr_10.Name = "tbShr_10"
        Me.tbShr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShr_10.Size = New System.Drawing.Size(82, 22)
        Me.tbShr_10.TabIndex = 4
        '
        'tbDSH_2
        '
        Me.tbDSH_2.AcceptsReturn = True
        Me.tbDSH_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSH_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSH_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSH_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSH_2.Location = New System.Drawing.Point(593, 132)
        Me.tbDSH_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSH_2.MaxLength = 0
        Me.tbDSH_2.Name = "tbDSH_2"
        Me.tbDSH_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSH_2.Size = New System.Drawing.Size(82, 22)
        Me.tbDSH_2.TabIndex = 13
        '
        'tbDSH_1
        '
        Me.tbDSH_1.AcceptsReturn = True
        Me.tbDSH_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSH_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSH_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSH_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSH_1.Location = New System.Drawing.Point(476, 132)
        Me.tbDSH_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSH_1.MaxLength = 0
        Me.tbDSH_1.Name = "tbDSH_1"
        Me.tbDSH_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSH_1.Size = New System.Drawing.Size(82, 22)
        Me.tbDSH_1.TabIndex = 9
        '
        'tbDSH_0
        '
        Me.tbDSH_0.AcceptsReturn = True
        Me.tbDSH_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbDSH_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbDSH_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbDSH_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbDSH_0.Location = New System.Drawing.Point(353, 131)
        Me.tbDSH_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbDSH_0.MaxLength = 0
        Me.tbDSH_0.Name = "tbDSH_0"
        Me.tbDSH_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbDSH_0.Size = New System.Drawing.Size(82, 22)
        Me.tbDSH_0.TabIndex = 5
        '
        'Label1_128
        '
        Me.Label1_128.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_128.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_128.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_128.Location = New System.Drawing.Point(72, 50)
        Me.Label1_128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_128.Name = "Label1_128"
        Me.Label1_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_128.Size = New System.Drawing.Size(273, 21)
        Me.Label1_128.TabIndex = 1
        Me.Label1_128.Text = "t (Days):"
        Me.Label1_128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_129
        '
        Me.Label1_129.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_129.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_129.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_129.Location = New System.Drawing.Point(351, 23)
        Me.Label1_129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_129.Name = "Label1_129"
        Me.Label1_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_129.Size = New System.Drawing.Size(75, 21)
        Me.Label1_129.TabIndex = 5
        Me.Label1_129.Text = "Span 1"
        Me.Label1_129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_130
        '
        Me.Label1_130.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_130.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_130.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_130.Location = New System.Drawing.Point(473, 23)
        Me.Label1_130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_130.Name = "Label1_130"
        Me.Label1_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_130.Size = New System.Drawing.Size(75, 21)
        Me.Label1_130.TabIndex = 9
        Me.Label1_130.Text = "Span 2"
        Me.Label1_130.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_131
        '
        Me.Label1_131.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_131.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_131.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_131.Location = New System.Drawing.Point(590, 23)
        Me.Label1_131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_131.Name = "Label1_131"
        Me.Label1_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_131.Size = New System.Drawing.Size(75, 21)
        Me.Label1_131.TabIndex = 13
        Me.Label1_131.Text = "Span 3"
        Me.Label1_131.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_122
        '
        Me.Label1_122.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_122.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_122.Location = New System.Drawing.Point(8, 106)
        Me.Label1_122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_122.Name = "Label1_122"
        Me.Label1_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_122.Size = New System.Drawing.Size(336, 21)
        Me.Label1_122.TabIndex = 2
        Me.Label1_122.Text = "Exposed Surface Area of Girders/Slab (avg. mm²/mm):"
        Me.Label1_122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_125
        '
        Me.Label1_125.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_125.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_125.Location = New System.Drawing.Point(49, 136)
        Me.Label1_125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_125.Name = "Label1_125"
        Me.Label1_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_125.Size = New System.Drawing.Size(294, 21)
        Me.Label1_125.TabIndex = 3
        Me.Label1_125.Text = "Exposed Surface Area of Deck (avg. mm²/mm):"
        Me.Label1_125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1_18
        '
        Me.Frame1_18.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_18.Controls.Add(Me.Label78)
        Me.Frame1_18.Controls.Add(Me.tbSCF_5)
        Me.Frame1_18.Controls.Add(Me.tbSCF_4)
        Me.Frame1_18.Controls.Add(Me.tbSCF_3)
        Me.Frame1_18.Controls.Add(Me.obCCFcalc)
        Me.Frame1_18.Controls.Add(Me.obCCFedit)
        Me.Frame1_18.Controls.Add(Me.Label70)
        Me.Frame1_18.Controls.Add(Me.Label9)
        Me.Frame1_18.Controls.Add(Me.tbCCF_5)
        Me.Frame1_18.Controls.Add(Me.tbCCF_4)
        Me.Frame1_18.Controls.Add(Me.tbCCF_3)
        Me.Frame1_18.Controls.Add(Me.tbFEML_0)
        Me.Frame1_18.Controls.Add(Me.tbFEML_1)
        Me.Frame1_18.Controls.Add(Me.tbFEML_2)
        Me.Frame1_18.Controls.Add(Me.tbFEMR_1)
        Me.Frame1_18.Controls.Add(Me.tbFEMR_2)
        Me.Frame1_18.Controls.Add(Me.tbTCF_3)
        Me.Frame1_18.Controls.Add(Me.tbTCF_4)
        Me.Frame1_18.Controls.Add(Me.tbTCF_5)
        Me.Frame1_18.Controls.Add(Me.tbFEMR_0)
        Me.Frame1_18.Controls.Add(Me.Label1_132)
        Me.Frame1_18.Controls.Add(Me.Label1_134)
        Me.Frame1_18.Controls.Add(Me.Label1_135)
        Me.Frame1_18.Controls.Add(Me.Label1_136)
        Me.Frame1_18.Controls.Add(Me.Label1_139)
        Me.Frame1_18.Controls.Add(Me.Label1_137)
        Me.Frame1_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_18.Location = New System.Drawing.Point(10, 170)
        Me.Frame1_18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_18.Name = "Frame1_18"
        Me.Frame1_18.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_18.Size = New System.Drawing.Size(705, 224)
        Me.Frame1_18.TabIndex = 1
        Me.Frame1_18.TabStop = False
        Me.Frame1_18.Text = "Total Prestress Creep of All Girders"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(148, 188)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(196, 21)
        Me.Label78.TabIndex = 60
        Me.Label78.Text = "Shrinkage Correction Factor:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbSCF_5
        '
        Me.tbSCF_5.AcceptsReturn = True
        Me.tbSCF_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbSCF_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSCF_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSCF_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSCF_5.Location = New System.Drawing.Point(593, 185)
        Me.tbSCF_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSCF_5.MaxLength = 0
        Me.tbSCF_5.Name = "tbSCF_5"
        Me.tbSCF_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSCF_5.Size = New System.Drawing.Size(82, 22)
        Me.tbSCF_5.TabIndex = 30
        '
        'tbSCF_4
        '
        Me.tbSCF_4.AcceptsReturn = True
        Me.tbSCF_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbSCF_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSCF_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSCF_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSCF_4.Location = New System.Drawing.Point(476, 185)
        Me.tbSCF_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSCF_4.MaxLength = 0
        Me.tbSCF_4.Name = "tbSCF_4"
        Me.tbSCF_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSCF_4.Size = New System.Drawing.Size(82, 22)
        Me.tbSCF_4.TabIndex = 25
        '
        'tbSCF_3
        '
        Me.tbSCF_3.AcceptsReturn = True
        Me.tbSCF_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbSCF_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbSCF_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbSCF_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbSCF_3.Location = New System.Drawing.Point(353, 185)
        Me.tbSCF_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbSCF_3.MaxLength = 0
        Me.tbSCF_3.Name = "tbSCF_3"
        Me.tbSCF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbSCF_3.Size = New System.Drawing.Size(82, 22)
        Me.tbSCF_3.TabIndex = 20
        '
        'obCCFcalc
        '
        Me.obCCFcalc.AutoSize = True
        Me.obCCFcalc.BackColor = System.Drawing.Color.Transparent
        Me.obCCFcalc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(23, Byte))
        Me.obCCFcalc.Location = New System.Drawing.Point(491, 129)
        Me.obCCFcalc.Name = "obCCFcalc"
        Me.obCCFcalc.Size = New System.Drawing.Size(169, 20)
        Me.obCCFcalc.TabIndex = 18
        Me.obCCFcalc.TabStop = True
        Me.obCCFcalc.Text = "Calculated Automatically"
        Me.obCCFcalc.UseVisualStyleBackColor = False
        '
        'obCCFedit
        '
        Me.obCCFedit.AutoSize = True
        Me.obCCFedit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obCCFedit.Location = New System.Drawing.Point(354, 129)
        Me.obCCFedit.Name = "obCCFedit"
        Me.obCCFedit.Size = New System.Drawing.Size(112, 20)
        Me.obCCFedit.TabIndex = 17
        Me.obCCFedit.TabStop = True
        Me.obCCFedit.Text = "Edited by User"
        Me.obCCFedit.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(99, 131)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(244, 21)
        Me.Label70.TabIndex = 19
        Me.Label70.Text = "Correction Factors:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(147, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 21)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Creep Correction Factor:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbCCF_5
        '
        Me.tbCCF_5.AcceptsReturn = True
        Me.tbCCF_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbCCF_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCCF_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbCCF_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCCF_5.Location = New System.Drawing.Point(593, 157)
        Me.tbCCF_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbCCF_5.MaxLength = 0
        Me.tbCCF_5.Name = "tbCCF_5"
        Me.tbCCF_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCCF_5.Size = New System.Drawing.Size(82, 22)
        Me.tbCCF_5.TabIndex = 29
        '
        'tbCCF_4
        '
        Me.tbCCF_4.AcceptsReturn = True
        Me.tbCCF_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbCCF_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCCF_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbCCF_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCCF_4.Location = New System.Drawing.Point(476, 157)
        Me.tbCCF_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbCCF_4.MaxLength = 0
        Me.tbCCF_4.Name = "tbCCF_4"
        Me.tbCCF_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCCF_4.Size = New System.Drawing.Size(82, 22)
        Me.tbCCF_4.TabIndex = 24
        '
        'tbCCF_3
        '
        Me.tbCCF_3.AcceptsReturn = True
        Me.tbCCF_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbCCF_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbCCF_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbCCF_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCCF_3.Location = New System.Drawing.Point(353, 157)
        Me.tbCCF_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbCCF_3.MaxLength = 0
        Me.tbCCF_3.Name = "tbCCF_3"
    End Sub
End Class
