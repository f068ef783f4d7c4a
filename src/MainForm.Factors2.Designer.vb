Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'tbG52
        '
        Me.tbG52.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG52.Location = New System.Drawing.Point(235, 400)
        Me.tbG52.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG52.MaxLength = 0
        Me.tbG52.Name = "tbG52"
        Me.tbG52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG52.Size = New System.Drawing.Size(44, 22)
        Me.tbG52.TabIndex = 29
        '
        'tbG54
        '
        Me.tbG54.AcceptsReturn = True
        Me.tbG54.BackColor = System.Drawing.SystemColors.Window
        Me.tbG54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG54.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG54.Location = New System.Drawing.Point(339, 400)
        Me.tbG54.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG54.MaxLength = 0
        Me.tbG54.Name = "tbG54"
        Me.tbG54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG54.Size = New System.Drawing.Size(44, 22)
        Me.tbG54.TabIndex = 38
        '
        'tbG55
        '
        Me.tbG55.AcceptsReturn = True
        Me.tbG55.BackColor = System.Drawing.SystemColors.Window
        Me.tbG55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG55.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG55.Location = New System.Drawing.Point(391, 400)
        Me.tbG55.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG55.MaxLength = 0
        Me.tbG55.Name = "tbG55"
        Me.tbG55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG55.Size = New System.Drawing.Size(44, 22)
        Me.tbG55.TabIndex = 41
        '
        'tbG57
        '
        Me.tbG57.AcceptsReturn = True
        Me.tbG57.BackColor = System.Drawing.SystemColors.Window
        Me.tbG57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG57.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG57.Location = New System.Drawing.Point(495, 400)
        Me.tbG57.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG57.MaxLength = 0
        Me.tbG57.Name = "tbG57"
        Me.tbG57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG57.Size = New System.Drawing.Size(44, 22)
        Me.tbG57.TabIndex = 71
        '
        'tbG59
        '
        Me.tbG59.AcceptsReturn = True
        Me.tbG59.BackColor = System.Drawing.SystemColors.Window
        Me.tbG59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG59.Location = New System.Drawing.Point(599, 400)
        Me.tbG59.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG59.MaxLength = 0
        Me.tbG59.Name = "tbG59"
        Me.tbG59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG59.Size = New System.Drawing.Size(44, 22)
        Me.tbG59.TabIndex = 80
        '
        'tbG510
        '
        Me.tbG510.AcceptsReturn = True
        Me.tbG510.BackColor = System.Drawing.SystemColors.Window
        Me.tbG510.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG510.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG510.Location = New System.Drawing.Point(651, 400)
        Me.tbG510.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG510.MaxLength = 0
        Me.tbG510.Name = "tbG510"
        Me.tbG510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG510.Size = New System.Drawing.Size(44, 22)
        Me.tbG510.TabIndex = 83
        '
        'lbG4
        '
        Me.lbG4.BackColor = System.Drawing.SystemColors.Control
        Me.lbG4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG4.Location = New System.Drawing.Point(6, 379)
        Me.lbG4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG4.Name = "lbG4"
        Me.lbG4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG4.Size = New System.Drawing.Size(169, 16)
        Me.lbG4.TabIndex = 195
        Me.lbG4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbG41
        '
        Me.tbG41.AcceptsReturn = True
        Me.tbG41.BackColor = System.Drawing.SystemColors.Window
        Me.tbG41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG41.Location = New System.Drawing.Point(183, 376)
        Me.tbG41.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG41.MaxLength = 0
        Me.tbG41.Name = "tbG41"
        Me.tbG41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG41.Size = New System.Drawing.Size(44, 22)
        Me.tbG41.TabIndex = 24
        '
        'tbG43
        '
        Me.tbG43.AcceptsReturn = True
        Me.tbG43.BackColor = System.Drawing.SystemColors.Window
        Me.tbG43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG43.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG43.Location = New System.Drawing.Point(287, 376)
        Me.tbG43.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG43.MaxLength = 0
        Me.tbG43.Name = "tbG43"
        Me.tbG43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG43.Size = New System.Drawing.Size(44, 22)
        Me.tbG43.TabIndex = 33
        '
        'tbG46
        '
        Me.tbG46.AcceptsReturn = True
        Me.tbG46.BackColor = System.Drawing.SystemColors.Window
        Me.tbG46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG46.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG46.Location = New System.Drawing.Point(443, 376)
        Me.tbG46.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG46.MaxLength = 0
        Me.tbG46.Name = "tbG46"
        Me.tbG46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG46.Size = New System.Drawing.Size(44, 22)
        Me.tbG46.TabIndex = 66
        '
        'tbG48
        '
        Me.tbG48.AcceptsReturn = True
        Me.tbG48.BackColor = System.Drawing.SystemColors.Window
        Me.tbG48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG48.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG48.Location = New System.Drawing.Point(547, 376)
        Me.tbG48.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG48.MaxLength = 0
        Me.tbG48.Name = "tbG48"
        Me.tbG48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG48.Size = New System.Drawing.Size(44, 22)
        Me.tbG48.TabIndex = 75
        '
        'lbG3
        '
        Me.lbG3.BackColor = System.Drawing.SystemColors.Control
        Me.lbG3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG3.Location = New System.Drawing.Point(6, 355)
        Me.lbG3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG3.Name = "lbG3"
        Me.lbG3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG3.Size = New System.Drawing.Size(169, 16)
        Me.lbG3.TabIndex = 184
        Me.lbG3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbG31
        '
        Me.tbG31.AcceptsReturn = True
        Me.tbG31.BackColor = System.Drawing.SystemColors.Window
        Me.tbG31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG31.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG31.Location = New System.Drawing.Point(183, 352)
        Me.tbG31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG31.MaxLength = 0
        Me.tbG31.Name = "tbG31"
        Me.tbG31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG31.Size = New System.Drawing.Size(44, 22)
        Me.tbG31.TabIndex = 23
        '
        'tbG33
        '
        Me.tbG33.AcceptsReturn = True
        Me.tbG33.BackColor = System.Drawing.SystemColors.Window
        Me.tbG33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG33.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG33.Location = New System.Drawing.Point(287, 352)
        Me.tbG33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG33.MaxLength = 0
        Me.tbG33.Name = "tbG33"
        Me.tbG33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG33.Size = New System.Drawing.Size(44, 22)
        Me.tbG33.TabIndex = 32
        '
        'tbG36
        '
        Me.tbG36.AcceptsReturn = True
        Me.tbG36.BackColor = System.Drawing.SystemColors.Window
        Me.tbG36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG36.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG36.Location = New System.Drawing.Point(443, 352)
        Me.tbG36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG36.MaxLength = 0
        Me.tbG36.Name = "tbG36"
        Me.tbG36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG36.Size = New System.Drawing.Size(44, 22)
        Me.tbG36.TabIndex = 65
        '
        'tbG38
        '
        Me.tbG38.AcceptsReturn = True
        Me.tbG38.BackColor = System.Drawing.SystemColors.Window
        Me.tbG38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG38.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG38.Location = New System.Drawing.Point(547, 352)
        Me.tbG38.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG38.MaxLength = 0
        Me.tbG38.Name = "tbG38"
        Me.tbG38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG38.Size = New System.Drawing.Size(44, 22)
        Me.tbG38.TabIndex = 74
        '
        'lbG2
        '
        Me.lbG2.BackColor = System.Drawing.SystemColors.Control
        Me.lbG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG2.Location = New System.Drawing.Point(6, 331)
        Me.lbG2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG2.Name = "lbG2"
        Me.lbG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG2.Size = New System.Drawing.Size(169, 16)
        Me.lbG2.TabIndex = 173
        Me.lbG2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbG22
        '
        Me.tbG22.AcceptsReturn = True
        Me.tbG22.BackColor = System.Drawing.SystemColors.Window
        Me.tbG22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG22.Location = New System.Drawing.Point(235, 328)
        Me.tbG22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG22.MaxLength = 0
        Me.tbG22.Name = "tbG22"
        Me.tbG22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG22.Size = New System.Drawing.Size(44, 22)
        Me.tbG22.TabIndex = 28
        '
        'tbG24
        '
        Me.tbG24.AcceptsReturn = True
        Me.tbG24.BackColor = System.Drawing.SystemColors.Window
        Me.tbG24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG24.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG24.Location = New System.Drawing.Point(339, 328)
        Me.tbG24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG24.MaxLength = 0
        Me.tbG24.Name = "tbG24"
        Me.tbG24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG24.Size = New System.Drawing.Size(44, 22)
        Me.tbG24.TabIndex = 37
        '
        'tbG25
        '
        Me.tbG25.AcceptsReturn = True
        Me.tbG25.BackColor = System.Drawing.SystemColors.Window
        Me.tbG25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG25.Location = New System.Drawing.Point(391, 328)
        Me.tbG25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG25.MaxLength = 0
        Me.tbG25.Name = "tbG25"
        Me.tbG25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG25.Size = New System.Drawing.Size(44, 22)
        Me.tbG25.TabIndex = 40
        '
        'tbG27
        '
        Me.tbG27.AcceptsReturn = True
        Me.tbG27.BackColor = System.Drawing.SystemColors.Window
        Me.tbG27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG27.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG27.Location = New System.Drawing.Point(495, 328)
        Me.tbG27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG27.MaxLength = 0
        Me.tbG27.Name = "tbG27"
        Me.tbG27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG27.Size = New System.Drawing.Size(44, 22)
        Me.tbG27.TabIndex = 70
        '
        'tbG29
        '
        Me.tbG29.AcceptsReturn = True
        Me.tbG29.BackColor = System.Drawing.SystemColors.Window
        Me.tbG29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG29.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG29.Location = New System.Drawing.Point(599, 328)
        Me.tbG29.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG29.MaxLength = 0
        Me.tbG29.Name = "tbG29"
        Me.tbG29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG29.Size = New System.Drawing.Size(44, 22)
        Me.tbG29.TabIndex = 79
        '
        'tbG210
        '
        Me.tbG210.AcceptsReturn = True
        Me.tbG210.BackColor = System.Drawing.SystemColors.Window
        Me.tbG210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG210.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG210.Location = New System.Drawing.Point(651, 328)
        Me.tbG210.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG210.MaxLength = 0
        Me.tbG210.Name = "tbG210"
        Me.tbG210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG210.Size = New System.Drawing.Size(44, 22)
        Me.tbG210.TabIndex = 82
        '
        'lbG1
        '
        Me.lbG1.BackColor = System.Drawing.SystemColors.Control
        Me.lbG1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbG1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbG1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbG1.Location = New System.Drawing.Point(6, 307)
        Me.lbG1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbG1.Name = "lbG1"
        Me.lbG1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbG1.Size = New System.Drawing.Size(169, 16)
        Me.lbG1.TabIndex = 162
        Me.lbG1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbG11
        '
        Me.tbG11.AcceptsReturn = True
        Me.tbG11.BackColor = System.Drawing.SystemColors.Window
        Me.tbG11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG11.Location = New System.Drawing.Point(183, 304)
        Me.tbG11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG11.MaxLength = 0
        Me.tbG11.Name = "tbG11"
        Me.tbG11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG11.Size = New System.Drawing.Size(44, 22)
        Me.tbG11.TabIndex = 22
        '
        'tbG13
        '
        Me.tbG13.AcceptsReturn = True
        Me.tbG13.BackColor = System.Drawing.SystemColors.Window
        Me.tbG13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG13.Location = New System.Drawing.Point(287, 304)
        Me.tbG13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG13.MaxLength = 0
        Me.tbG13.Name = "tbG13"
        Me.tbG13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG13.Size = New System.Drawing.Size(44, 22)
        Me.tbG13.TabIndex = 31
        '
        'tbG16
        '
        Me.tbG16.AcceptsReturn = True
        Me.tbG16.BackColor = System.Drawing.SystemColors.Window
        Me.tbG16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG16.Location = New System.Drawing.Point(443, 304)
        Me.tbG16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG16.MaxLength = 0
        Me.tbG16.Name = "tbG16"
        Me.tbG16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG16.Size = New System.Drawing.Size(44, 22)
        Me.tbG16.TabIndex = 64
        '
        'tbG18
        '
        Me.tbG18.AcceptsReturn = True
        Me.tbG18.BackColor = System.Drawing.SystemColors.Window
        Me.tbG18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbG18.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbG18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbG18.Location = New System.Drawing.Point(547, 304)
        Me.tbG18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbG18.MaxLength = 0
        Me.tbG18.Name = "tbG18"
        Me.tbG18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbG18.Size = New System.Drawing.Size(44, 22)
        Me.tbG18.TabIndex = 73
        '
        'lbF9
        '
        Me.lbF9.BackColor = System.Drawing.SystemColors.Control
        Me.lbF9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF9.Location = New System.Drawing.Point(6, 243)
        Me.lbF9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF9.Name = "lbF9"
        Me.lbF9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF9.Size = New System.Drawing.Size(169, 16)
        Me.lbF9.TabIndex = 151
        Me.lbF9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF91
        '
        Me.tbF91.AcceptsReturn = True
        Me.tbF91.BackColor = System.Drawing.SystemColors.Window
        Me.tbF91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF91.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF91.Location = New System.Drawing.Point(183, 240)
        Me.tbF91.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF91.MaxLength = 0
        Me.tbF91.Name = "tbF91"
        Me.tbF91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF91.Size = New System.Drawing.Size(44, 22)
        Me.tbF91.TabIndex = 6
        '
        'tbF93
        '
        Me.tbF93.AcceptsReturn = True
        Me.tbF93.BackColor = System.Drawing.SystemColors.Window
        Me.tbF93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF93.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF93.Location = New System.Drawing.Point(287, 240)
        Me.tbF93.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF93.MaxLength = 0
        Me.tbF93.Name = "tbF93"
        Me.tbF93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF93.Size = New System.Drawing.Size(44, 22)
        Me.tbF93.TabIndex = 15
        '
        'tbF96
        '
        Me.tbF96.AcceptsReturn = True
        Me.tbF96.BackColor = System.Drawing.SystemColors.Window
        Me.tbF96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF96.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF96.Location = New System.Drawing.Point(443, 240)
        Me.tbF96.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF96.MaxLength = 0
        Me.tbF96.Name = "tbF96"
        Me.tbF96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF96.Size = New System.Drawing.Size(44, 22)
        Me.tbF96.TabIndex = 48
        '
        'tbF98
        '
        Me.tbF98.AcceptsReturn = True
        Me.tbF98.BackColor = System.Drawing.SystemColors.Window
        Me.tbF98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF98.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF98.Location = New System.Drawing.Point(547, 240)
        Me.tbF98.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF98.MaxLength = 0
        Me.tbF98.Name = "tbF98"
        Me.tbF98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF98.Size = New System.Drawing.Size(44, 22)
        Me.tbF98.TabIndex = 57
        '
        'lbF8
        '
        Me.lbF8.BackColor = System.Drawing.SystemColors.Control
        Me.lbF8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF8.Location = New System.Drawing.Point(6, 219)
        Me.lbF8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF8.Name = "lbF8"
        Me.lbF8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF8.Size = New System.Drawing.Size(169, 16)
        Me.lbF8.TabIndex = 140
        Me.lbF8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF82
        '
        Me.tbF82.AcceptsReturn = True
        Me.tbF82.BackColor = System.Drawing.SystemColors.Window
        Me.tbF82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF82.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF82.Location = New System.Drawing.Point(235, 216)
        Me.tbF82.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF82.MaxLength = 0
        Me.tbF82.Name = "tbF82"
        Me.tbF82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF82.Size = New System.Drawing.Size(44, 22)
        Me.tbF82.TabIndex = 9
        '
        'tbF84
        '
        Me.tbF84.AcceptsReturn = True
        Me.tbF84.BackColor = System.Drawing.SystemColors.Window
        Me.tbF84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF84.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF84.Location = New System.Drawing.Point(339, 216)
        Me.tbF84.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF84.MaxLength = 0
        Me.tbF84.Name = "tbF84"
        Me.tbF84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF84.Size = New System.Drawing.Size(44, 22)
        Me.tbF84.TabIndex = 18
        '
        'tbF85
        '
        Me.tbF85.AcceptsReturn = True
        Me.tbF85.BackColor = System.Drawing.SystemColors.Window
        Me.tbF85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF85.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF85.Location = New System.Drawing.Point(391, 216)
        Me.tbF85.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF85.MaxLength = 0
        Me.tbF85.Name = "tbF85"
        Me.tbF85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF85.Size = New System.Drawing.Size(44, 22)
        Me.tbF85.TabIndex = 21
        '
        'tbF87
        '
        Me.tbF87.AcceptsReturn = True
        Me.tbF87.BackColor = System.Drawing.SystemColors.Window
        Me.tbF87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF87.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF87.Location = New System.Drawing.Point(495, 216)
        Me.tbF87.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF87.MaxLength = 0
        Me.tbF87.Name = "tbF87"
        Me.tbF87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF87.Size = New System.Drawing.Size(44, 22)
        Me.tbF87.TabIndex = 51
        '
        'tbF89
        '
        Me.tbF89.AcceptsReturn = True
        Me.tbF89.BackColor = System.Drawing.SystemColors.Window
        Me.tbF89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF89.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF89.Location = New System.Drawing.Point(599, 216)
        Me.tbF89.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF89.MaxLength = 0
        Me.tbF89.Name = "tbF89"
        Me.tbF89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF89.Size = New System.Drawing.Size(44, 22)
        Me.tbF89.TabIndex = 60
        '
        'tbF810
        '
        Me.tbF810.AcceptsReturn = True
        Me.tbF810.BackColor = System.Drawing.SystemColors.Window
        Me.tbF810.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF810.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF810.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF810.Location = New System.Drawing.Point(651, 216)
        Me.tbF810.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF810.MaxLength = 0
        Me.tbF810.Name = "tbF810"
        Me.tbF810.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF810.Size = New System.Drawing.Size(44, 22)
        Me.tbF810.TabIndex = 63
        '
        'lbF7
        '
        Me.lbF7.BackColor = System.Drawing.SystemColors.Control
        Me.lbF7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF7.Location = New System.Drawing.Point(6, 195)
        Me.lbF7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF7.Name = "lbF7"
        Me.lbF7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF7.Size = New System.Drawing.Size(169, 16)
        Me.lbF7.TabIndex = 129
        Me.lbF7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF71
        '
        Me.tbF71.AcceptsReturn = True
        Me.tbF71.BackColor = System.Drawing.SystemColors.Window
        Me.tbF71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF71.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF71.Location = New System.Drawing.Point(183, 192)
        Me.tbF71.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF71.MaxLength = 0
        Me.tbF71.Name = "tbF71"
        Me.tbF71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF71.Size = New System.Drawing.Size(44, 22)
        Me.tbF71.TabIndex = 5
        '
        'tbF73
        '
        Me.tbF73.AcceptsReturn = True
        Me.tbF73.BackColor = System.Drawing.SystemColors.Window
        Me.tbF73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF73.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF73.Location = New System.Drawing.Point(287, 192)
        Me.tbF73.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF73.MaxLength = 0
        Me.tbF73.Name = "tbF73"
        Me.tbF73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF73.Size = New System.Drawing.Size(44, 22)
        Me.tbF73.TabIndex = 14
        '
        'tbF76
        '
        Me.tbF76.AcceptsReturn = True
        Me.tbF76.BackColor = System.Drawing.SystemColors.Window
        Me.tbF76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF76.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF76.Location = New System.Drawing.Point(443, 192)
        Me.tbF76.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF76.MaxLength = 0
        Me.tbF76.Name = "tbF76"
        Me.tbF76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF76.Size = New System.Drawing.Size(44, 22)
        Me.tbF76.TabIndex = 47
        '
        'tbF78
        '
        Me.tbF78.AcceptsReturn = True
        Me.tbF78.BackColor = System.Drawing.SystemColors.Window
        Me.tbF78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF78.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF78.Location = New System.Drawing.Point(547, 192)
        Me.tbF78.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF78.MaxLength = 0
        Me.tbF78.Name = "tbF78"
        Me.tbF78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF78.Size = New System.Drawing.Size(44, 22)
        Me.tbF78.TabIndex = 56
        '
        'lbF6
        '
        Me.lbF6.BackColor = System.Drawing.SystemColors.Control
        Me.lbF6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF6.Location = New System.Drawing.Point(6, 171)
        Me.lbF6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF6.Name = "lbF6"
        Me.lbF6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF6.Size = New System.Drawing.Size(169, 16)
        Me.lbF6.TabIndex = 118
        Me.lbF6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF61
        '
        Me.tbF61.AcceptsReturn = True
        Me.tbF61.BackColor = System.Drawing.SystemColors.Window
        Me.tbF61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF61.Location = New System.Drawing.Point(183, 168)
        Me.tbF61.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF61.MaxLength = 0
        Me.tbF61.Name = "tbF61"
        Me.tbF61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF61.Size = New System.Drawing.Size(44, 22)
        Me.tbF61.TabIndex = 4
        '
        'tbF63
        '
        Me.tbF63.AcceptsReturn = True
        Me.tbF63.BackColor = System.Drawing.SystemColors.Window
        Me.tbF63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF63.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF63.Location = New System.Drawing.Point(287, 168)
        Me.tbF63.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF63.MaxLength = 0
        Me.tbF63.Name = "tbF63"
        Me.tbF63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF63.Size = New System.Drawing.Size(44, 22)
        Me.tbF63.TabIndex = 13
        '
        'tbF66
        '
        Me.tbF66.AcceptsReturn = True
        Me.tbF66.BackColor = System.Drawing.SystemColors.Window
        Me.tbF66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF66.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF66.Location = New System.Drawing.Point(443, 168)
        Me.tbF66.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF66.MaxLength = 0
        Me.tbF66.Name = "tbF66"
        Me.tbF66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF66.Size = New System.Drawing.Size(44, 22)
        Me.tbF66.TabIndex = 46
        '
        'tbF68
        '
        Me.tbF68.AcceptsReturn = True
        Me.tbF68.BackColor = System.Drawing.SystemColors.Window
        Me.tbF68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF68.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF68.Location = New System.Drawing.Point(547, 168)
        Me.tbF68.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF68.MaxLength = 0
        Me.tbF68.Name = "tbF68"
        Me.tbF68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF68.Size = New System.Drawing.Size(44, 22)
        Me.tbF68.TabIndex = 55
        '
        'lbF5
        '
        Me.lbF5.BackColor = System.Drawing.SystemColors.Control
        Me.lbF5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF5.Location = New System.Drawing.Point(6, 147)
        Me.lbF5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF5.Name = "lbF5"
        Me.lbF5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF5.Size = New System.Drawing.Size(169, 16)
        Me.lbF5.TabIndex = 107
        Me.lbF5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF52
        '
        Me.tbF52.AcceptsReturn = True
        Me.tbF52.BackColor = System.Drawing.SystemColors.Window
        Me.tbF52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF52.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF52.Location = New System.Drawing.Point(235, 144)
        Me.tbF52.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF52.MaxLength = 0
        Me.tbF52.Name = "tbF52"
        Me.tbF52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF52.Size = New System.Drawing.Size(44, 22)
        Me.tbF52.TabIndex = 8
        '
        'tbF54
        '
        Me.tbF54.AcceptsReturn = True
        Me.tbF54.BackColor = System.Drawing.SystemColors.Window
        Me.tbF54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF54.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF54.Location = New System.Drawing.Point(339, 144)
        Me.tbF54.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF54.MaxLength = 0
        Me.tbF54.Name = "tbF54"
        Me.tbF54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF54.Size = New System.Drawing.Size(44, 22)
        Me.tbF54.TabIndex = 17
        '
        'tbF55
        '
        Me.tbF55.AcceptsReturn = True
        Me.tbF55.BackColor = System.Drawing.SystemColors.Window
        Me.tbF55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF55.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF55.Location = New System.Drawing.Point(391, 144)
        Me.tbF55.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF55.MaxLength = 0
        Me.tbF55.Name = "tbF55"
        Me.tbF55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF55.Size = New System.Drawing.Size(44, 22)
        Me.tbF55.TabIndex = 20
        '
        'tbF57
        '
        Me.tbF57.AcceptsReturn = True
        Me.tbF57.BackColor = System.Drawing.SystemColors.Window
        Me.tbF57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF57.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF57.Location = New System.Drawing.Point(495, 144)
        Me.tbF57.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF57.MaxLength = 0
        Me.tbF57.Name = "tbF57"
        Me.tbF57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF57.Size = New System.Drawing.Size(44, 22)
        Me.tbF57.TabIndex = 50
        '
        'tbF59
        '
        Me.tbF59.AcceptsReturn = True
        Me.tbF59.BackColor = System.Drawing.SystemColors.Window
        Me.tbF59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF59.Location = New System.Drawing.Point(599, 144)
        Me.tbF59.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF59.MaxLength = 0
        Me.tbF59.Name = "tbF59"
        Me.tbF59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF59.Size = New System.Drawing.Size(44, 22)
        Me.tbF59.TabIndex = 59
        '
        'tbF510
        '
        Me.tbF510.AcceptsReturn = True
        Me.tbF510.BackColor = System.Drawing.SystemColors.Window
        Me.tbF510.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF510.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF510.Location = New System.Drawing.Point(651, 144)
        Me.tbF510.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF510.MaxLength = 0
        Me.tbF510.Name = "tbF510"
        Me.tbF510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF510.Size = New System.Drawing.Size(44, 22)
        Me.tbF510.TabIndex = 62
        '
        'lbF4
        '
        Me.lbF4.BackColor = System.Drawing.SystemColors.Control
        Me.lbF4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF4.Location = New System.Drawing.Point(6, 123)
        Me.lbF4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF4.Name = "lbF4"
        Me.lbF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF4.Size = New System.Drawing.Size(169, 16)
        Me.lbF4.TabIndex = 96
        Me.lbF4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF41
        '
        Me.tbF41.AcceptsReturn = True
        Me.tbF41.BackColor = System.Drawing.SystemColors.Window
        Me.tbF41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF41.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF41.Location = New System.Drawing.Point(183, 120)
        Me.tbF41.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF41.MaxLength = 0
        Me.tbF41.Name = "tbF41"
        Me.tbF41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF41.Size = New System.Drawing.Size(44, 22)
        Me.tbF41.TabIndex = 3
        '
        'tbF43
        '
        Me.tbF43.AcceptsReturn = True
        Me.tbF43.BackColor = System.Drawing.SystemColors.Window
        Me.tbF43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF43.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF43.Location = New System.Drawing.Point(287, 120)
        Me.tbF43.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF43.MaxLength = 0
        Me.tbF43.Name = "tbF43"
        Me.tbF43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF43.Size = New System.Drawing.Size(44, 22)
        Me.tbF43.TabIndex = 12
        '
        'tbF46
        '
        Me.tbF46.AcceptsReturn = True
        Me.tbF46.BackColor = System.Drawing.SystemColors.Window
        Me.tbF46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF46.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF46.Location = New System.Drawing.Point(443, 120)
        Me.tbF46.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF46.MaxLength = 0
        Me.tbF46.Name = "tbF46"
        Me.tbF46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF46.Size = New System.Drawing.Size(44, 22)
        Me.tbF46.TabIndex = 45
        '
        'tbF48
        '
        Me.tbF48.AcceptsReturn = True
        Me.tbF48.BackColor = System.Drawing.SystemColors.Window
        Me.tbF48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF48.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF48.Location = New System.Drawing.Point(547, 120)
        Me.tbF48.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF48.MaxLength = 0
        Me.tbF48.Name = "tbF48"
        Me.tbF48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF48.Size = New System.Drawing.Size(44, 22)
        Me.tbF48.TabIndex = 54
        '
        'lbF3
        '
        Me.lbF3.BackColor = System.Drawing.SystemColors.Control
        Me.lbF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF3.Location = New System.Drawing.Point(6, 99)
        Me.lbF3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF3.Name = "lbF3"
        Me.lbF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF3.Size = New System.Drawing.Size(169, 16)
        Me.lbF3.TabIndex = 85
        Me.lbF3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF31
        '
        Me.tbF31.AcceptsReturn = True
        Me.tbF31.BackColor = System.Drawing.SystemColors.Window
        Me.tbF31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF31.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF31.Location = New System.Drawing.Point(183, 96)
        Me.tbF31.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF31.MaxLength = 0
        Me.tbF31.Name = "tbF31"
        Me.tbF31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF31.Size = New System.Drawing.Size(44, 22)
        Me.tbF31.TabIndex = 2
        '
        'tbF33
        '
        Me.tbF33.AcceptsReturn = True
        Me.tbF33.BackColor = System.Drawing.SystemColors.Window
        Me.tbF33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF33.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF33.Location = New System.Drawing.Point(287, 96)
        Me.tbF33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF33.MaxLength = 0
        Me.tbF33.Name = "tbF33"
        Me.tbF33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF33.Size = New System.Drawing.Size(44, 22)
        Me.tbF33.TabIndex = 11
        '
        'tbF36
        '
        Me.tbF36.AcceptsReturn = True
        Me.tbF36.BackColor = System.Drawing.SystemColors.Window
        Me.tbF36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF36.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF36.Location = New System.Drawing.Point(443, 96)
        Me.tbF36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF36.MaxLength = 0
        Me.tbF36.Name = "tbF36"
        Me.tbF36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF36.Size = New System.Drawing.Size(44, 22)
        Me.tbF36.TabIndex = 44
        '
        'tbF38
        '
        Me.tbF38.AcceptsReturn = True
        Me.tbF38.BackColor = System.Drawing.SystemColors.Window
        Me.tbF38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF38.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF38.Location = New System.Drawing.Point(547, 96)
        Me.tbF38.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF38.MaxLength = 0
        Me.tbF38.Name = "tbF38"
        Me.tbF38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF38.Size = New System.Drawing.Size(44, 22)
        Me.tbF38.TabIndex = 53
        '
        'lbF2
        '
        Me.lbF2.BackColor = System.Drawing.SystemColors.Control
        Me.lbF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF2.Location = New System.Drawing.Point(6, 75)
        Me.lbF2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF2.Name = "lbF2"
        Me.lbF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF2.Size = New System.Drawing.Size(169, 16)
        Me.lbF2.TabIndex = 74
        Me.lbF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF22
        '
        Me.tbF22.AcceptsReturn = True
        Me.tbF22.BackColor = System.Drawing.SystemColors.Window
        Me.tbF22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF22.Location = New System.Drawing.Point(235, 72)
        Me.tbF22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF22.MaxLength = 0
        Me.tbF22.Name = "tbF22"
        Me.tbF22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF22.Size = New System.Drawing.Size(44, 22)
        Me.tbF22.TabIndex = 7
        '
        'tbF24
        '
        Me.tbF24.AcceptsReturn = True
        Me.tbF24.BackColor = System.Drawing.SystemColors.Window
        Me.tbF24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF24.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF24.Location = New System.Drawing.Point(339, 72)
        Me.tbF24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF24.MaxLength = 0
        Me.tbF24.Name = "tbF24"
        Me.tbF24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF24.Size = New System.Drawing.Size(44, 22)
        Me.tbF24.TabIndex = 16
        '
        'tbF25
        '
        Me.tbF25.AcceptsReturn = True
        Me.tbF25.BackColor = System.Drawing.SystemColors.Window
        Me.tbF25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF25.Location = New System.Drawing.Point(391, 72)
        Me.tbF25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF25.MaxLength = 0
        Me.tbF25.Name = "tbF25"
        Me.tbF25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF25.Size = New System.Drawing.Size(44, 22)
        Me.tbF25.TabIndex = 19
        '
        'tbF27
        '
        Me.tbF27.AcceptsReturn = True
        Me.tbF27.BackColor = System.Drawing.SystemColors.Window
        Me.tbF27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF27.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF27.Location = New System.Drawing.Point(495, 72)
        Me.tbF27.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF27.MaxLength = 0
        Me.tbF27.Name = "tbF27"
        Me.tbF27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF27.Size = New System.Drawing.Size(44, 22)
        Me.tbF27.TabIndex = 49
        '
        'tbF29
        '
        Me.tbF29.AcceptsReturn = True
        Me.tbF29.BackColor = System.Drawing.SystemColors.Window
        Me.tbF29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF29.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF29.Location = New System.Drawing.Point(599, 72)
        Me.tbF29.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF29.MaxLength = 0
        Me.tbF29.Name = "tbF29"
        Me.tbF29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF29.Size = New System.Drawing.Size(44, 22)
        Me.tbF29.TabIndex = 58
        '
        'tbF210
        '
        Me.tbF210.AcceptsReturn = True
        Me.tbF210.BackColor = System.Drawing.SystemColors.Window
        Me.tbF210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF210.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF210.Location = New System.Drawing.Point(651, 72)
        Me.tbF210.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF210.MaxLength = 0
        Me.tbF210.Name = "tbF210"
        Me.tbF210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF210.Size = New System.Drawing.Size(44, 22)
        Me.tbF210.TabIndex = 61
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(651, 28)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(44, 16)
        Me.Label94.TabIndex = 63
        Me.Label94.Text = "A"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(599, 28)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(44, 16)
        Me.Label96.TabIndex = 62
        Me.Label96.Text = "Vpos"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(495, 28)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(44, 16)
        Me.Label97.TabIndex = 61
        Me.Label97.Text = "Mpos"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(547, 28)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(44, 16)
        Me.Label98.TabIndex = 60
        Me.Label98.Text = "Vneg"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(443, 28)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(44, 16)
        Me.Label101.TabIndex = 59
        Me.Label101.Text = "Mneg"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(391, 28)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(44, 16)
        Me.Label100.TabIndex = 58
        Me.Label100.Text = "A"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(339, 28)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(44, 16)
        Me.Label99.TabIndex = 57
        Me.Label99.Text = "Vpos"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(235, 28)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(44, 16)
        Me.Label95.TabIndex = 53
        Me.Label95.Text = "Mpos"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(287, 28)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(44, 16)
        Me.Label93.TabIndex = 51
        Me.Label93.Text = "Vneg"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.SystemColors.Control
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(164, 10)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(497, 16)
        Me.Label85.TabIndex = 49
        Me.Label85.Text = "Ultimate && Service Limit States       |       Fatigue && Service 2 Limit " &
    "States"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(183, 28)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(44, 16)
        Me.Label84.TabIndex = 48
        Me.Label84.Text = "Mneg"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbF1
        '
        Me.lbF1.BackColor = System.Drawing.SystemColors.Control
        Me.lbF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbF1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbF1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbF1.Location = New System.Drawing.Point(6, 51)
        Me.lbF1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbF1.Name = "lbF1"
        Me.lbF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbF1.Size = New System.Drawing.Size(169, 16)
        Me.lbF1.TabIndex = 47
        Me.lbF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbF11
        '
        Me.tbF11.AcceptsReturn = True
        Me.tbF11.BackColor = System.Drawing.SystemColors.Window
        Me.tbF11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF11.Location = New System.Drawing.Point(183, 48)
        Me.tbF11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF11.MaxLength = 0
        Me.tbF11.Name = "tbF11"
        Me.tbF11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF11.Size = New System.Drawing.Size(44, 22)
        Me.tbF11.TabIndex = 1
        '
        'tbF13
        '
        Me.tbF13.AcceptsReturn = True
        Me.tbF13.BackColor = System.Drawing.SystemColors.Window
        Me.tbF13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF13.Location = New System.Drawing.Point(287, 48)
        Me.tbF13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF13.MaxLength = 0
        Me.tbF13.Name = "tbF13"
        Me.tbF13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF13.Size = New System.Drawing.Size(44, 22)
        Me.tbF13.TabIndex = 10
        '
        'tbF16
        '
        Me.tbF16.AcceptsReturn = True
        Me.tbF16.BackColor = System.Drawing.SystemColors.Window
        Me.tbF16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF16.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF16.Location = New System.Drawing.Point(443, 48)
        Me.tbF16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF16.MaxLength = 0
        Me.tbF16.Name = "tbF16"
        Me.tbF16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF16.Size = New System.Drawing.Size(44, 22)
        Me.tbF16.TabIndex = 43
        '
        'tbF18
        '
        Me.tbF18.AcceptsReturn = True
        Me.tbF18.BackColor = System.Drawing.SystemColors.Window
        Me.tbF18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbF18.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbF18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbF18.Location = New System.Drawing.Point(547, 48)
        Me.tbF18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbF18.MaxLength = 0
        Me.tbF18.Name = "tbF18"
        Me.tbF18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbF18.Size = New System.Drawing.Size(44, 22)
        Me.tbF18.TabIndex = 52
        '
        'Comb2
        '
        Me.Comb2.BackColor = System.Drawing.SystemColors.Control
        Me.Comb2.Controls.Add(Me.cbSubPileOnly)

    End Sub


End Class
