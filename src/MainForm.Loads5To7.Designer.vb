Partial Class MainForm
	Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by Windows Forms Designer
    'It can be modified using the Windows Forms Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.tbCCF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbCCF_3.Size = New System.Drawing.Size(82, 22)
        Me.tbCCF_3.TabIndex = 19
        '
        'tbFEML_0
        '
        Me.tbFEML_0.AcceptsReturn = True
        Me.tbFEML_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEML_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEML_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEML_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEML_0.Location = New System.Drawing.Point(353, 39)
        Me.tbFEML_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEML_0.MaxLength = 0
        Me.tbFEML_0.Name = "tbFEML_0"
        Me.tbFEML_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEML_0.Size = New System.Drawing.Size(82, 22)
        Me.tbFEML_0.TabIndex = 14
        '
        'tbFEML_1
        '
        Me.tbFEML_1.AcceptsReturn = True
        Me.tbFEML_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEML_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEML_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEML_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEML_1.Location = New System.Drawing.Point(476, 39)
        Me.tbFEML_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEML_1.MaxLength = 0
        Me.tbFEML_1.Name = "tbFEML_1"
        Me.tbFEML_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEML_1.Size = New System.Drawing.Size(82, 22)
        Me.tbFEML_1.TabIndex = 21
        '
        'tbFEML_2
        '
        Me.tbFEML_2.AcceptsReturn = True
        Me.tbFEML_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEML_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEML_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEML_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEML_2.Location = New System.Drawing.Point(593, 39)
        Me.tbFEML_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEML_2.MaxLength = 0
        Me.tbFEML_2.Name = "tbFEML_2"
        Me.tbFEML_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEML_2.Size = New System.Drawing.Size(82, 22)
        Me.tbFEML_2.TabIndex = 26
        '
        'tbFEMR_1
        '
        Me.tbFEMR_1.AcceptsReturn = True
        Me.tbFEMR_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEMR_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEMR_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEMR_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEMR_1.Location = New System.Drawing.Point(476, 67)
        Me.tbFEMR_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEMR_1.MaxLength = 0
        Me.tbFEMR_1.Name = "tbFEMR_1"
        Me.tbFEMR_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEMR_1.Size = New System.Drawing.Size(82, 22)
        Me.tbFEMR_1.TabIndex = 22
        '
        'tbFEMR_2
        '
        Me.tbFEMR_2.AcceptsReturn = True
        Me.tbFEMR_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEMR_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEMR_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEMR_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEMR_2.Location = New System.Drawing.Point(593, 67)
        Me.tbFEMR_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEMR_2.MaxLength = 0
        Me.tbFEMR_2.Name = "tbFEMR_2"
        Me.tbFEMR_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEMR_2.Size = New System.Drawing.Size(82, 22)
        Me.tbFEMR_2.TabIndex = 27
        '
        'tbTCF_3
        '
        Me.tbTCF_3.AcceptsReturn = True
        Me.tbTCF_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbTCF_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbTCF_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbTCF_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbTCF_3.Location = New System.Drawing.Point(352, 95)
        Me.tbTCF_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbTCF_3.MaxLength = 0
        Me.tbTCF_3.Name = "tbTCF_3"
        Me.tbTCF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTCF_3.Size = New System.Drawing.Size(82, 22)
        Me.tbTCF_3.TabIndex = 16
        '
        'tbTCF_4
        '
        Me.tbTCF_4.AcceptsReturn = True
        Me.tbTCF_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbTCF_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbTCF_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbTCF_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbTCF_4.Location = New System.Drawing.Point(476, 95)
        Me.tbTCF_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbTCF_4.MaxLength = 0
        Me.tbTCF_4.Name = "tbTCF_4"
        Me.tbTCF_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTCF_4.Size = New System.Drawing.Size(82, 22)
        Me.tbTCF_4.TabIndex = 23
        '
        'tbTCF_5
        '
        Me.tbTCF_5.AcceptsReturn = True
        Me.tbTCF_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbTCF_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbTCF_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbTCF_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbTCF_5.Location = New System.Drawing.Point(593, 95)
        Me.tbTCF_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbTCF_5.MaxLength = 0
        Me.tbTCF_5.Name = "tbTCF_5"
        Me.tbTCF_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbTCF_5.Size = New System.Drawing.Size(82, 22)
        Me.tbTCF_5.TabIndex = 28
        '
        'tbFEMR_0
        '
        Me.tbFEMR_0.AcceptsReturn = True
        Me.tbFEMR_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbFEMR_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbFEMR_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbFEMR_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFEMR_0.Location = New System.Drawing.Point(353, 67)
        Me.tbFEMR_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbFEMR_0.MaxLength = 0
        Me.tbFEMR_0.Name = "tbFEMR_0"
        Me.tbFEMR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbFEMR_0.Size = New System.Drawing.Size(82, 22)
        Me.tbFEMR_0.TabIndex = 15
        '
        'Label1_132
        '
        Me.Label1_132.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_132.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_132.Location = New System.Drawing.Point(71, 42)
        Me.Label1_132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_132.Name = "Label1_132"
        Me.Label1_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_132.Size = New System.Drawing.Size(275, 21)
        Me.Label1_132.TabIndex = 0
        Me.Label1_132.Text = "Fixed End Moment - Left Girder End (kN.m):"
        Me.Label1_132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_134
        '
        Me.Label1_134.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_134.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_134.Location = New System.Drawing.Point(590, 15)
        Me.Label1_134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_134.Name = "Label1_134"
        Me.Label1_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_134.Size = New System.Drawing.Size(75, 21)
        Me.Label1_134.TabIndex = 14
        Me.Label1_134.Text = "Span 3"
        Me.Label1_134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_135
        '
        Me.Label1_135.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_135.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_135.Location = New System.Drawing.Point(473, 15)
        Me.Label1_135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_135.Name = "Label1_135"
        Me.Label1_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_135.Size = New System.Drawing.Size(75, 21)
        Me.Label1_135.TabIndex = 9
        Me.Label1_135.Text = "Span 2"
        Me.Label1_135.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_136
        '
        Me.Label1_136.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_136.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_136.Location = New System.Drawing.Point(351, 15)
        Me.Label1_136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_136.Name = "Label1_136"
        Me.Label1_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_136.Size = New System.Drawing.Size(75, 21)
        Me.Label1_136.TabIndex = 4
        Me.Label1_136.Text = "Span 1"
        Me.Label1_136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_139
        '
        Me.Label1_139.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_139.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_139.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_139.Location = New System.Drawing.Point(69, 98)
        Me.Label1_139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_139.Name = "Label1_139"
        Me.Label1_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_139.Size = New System.Drawing.Size(275, 21)
        Me.Label1_139.TabIndex = 2
        Me.Label1_139.Text = "Total Compression Force 'F' (kN):"
        Me.Label1_139.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_137
        '
        Me.Label1_137.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_137.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_137.Location = New System.Drawing.Point(69, 70)
        Me.Label1_137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_137.Name = "Label1_137"
        Me.Label1_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_137.Size = New System.Drawing.Size(275, 21)
        Me.Label1_137.TabIndex = 1
        Me.Label1_137.Text = "Fixed End Moment - Right Girder End (kN.m):"
        Me.Label1_137.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Loads6
        '
        Me.Loads6.BackColor = System.Drawing.SystemColors.Control
        Me.Loads6.Controls.Add(Me.Label3_9)
        Me.Loads6.Controls.Add(Me.cmdSyncL)
        Me.Loads6.Controls.Add(Me.GroupBox10)
        Me.Loads6.Location = New System.Drawing.Point(4, 46)
        Me.Loads6.Name = "Loads6"
        Me.Loads6.Size = New System.Drawing.Size(718, 566)
        Me.Loads6.TabIndex = 16
        Me.Loads6.Text = "Loads 6"
        '
        'Label3_9
        '
        Me.Label3_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_9.Location = New System.Drawing.Point(133, 537)
        Me.Label3_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_9.Size = New System.Drawing.Size(582, 21)
        Me.Label3_9.TabIndex = 8
        '
        'cmdSyncL
        '
        Me.cmdSyncL.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncL.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncL.Enabled = False
        Me.cmdSyncL.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmdSyncL.FlatAppearance.BorderSize = 2
        Me.cmdSyncL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncL.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncL.Location = New System.Drawing.Point(11, 530)
        Me.cmdSyncL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncL.Name = "cmdSyncL"
        Me.cmdSyncL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncL.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncL.TabIndex = 7
        Me.cmdSyncL.Text = "Synchronize"
        Me.cmdSyncL.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cbCopy22)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.cbCopy20)
        Me.GroupBox10.Controls.Add(Me.cbCopy21)
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.cbCopy_0)
        Me.GroupBox10.Controls.Add(Me.cbCopy_3)
        Me.GroupBox10.Controls.Add(Me.cbCopy_4)
        Me.GroupBox10.Controls.Add(Me.cbCopy_5)
        Me.GroupBox10.Controls.Add(Me.cbCopy_6)
        Me.GroupBox10.Controls.Add(Me.cbCopy_8)
        Me.GroupBox10.Controls.Add(Me.cbCopy_11)
        Me.GroupBox10.Controls.Add(Me.cbCopy_12)
        Me.GroupBox10.Controls.Add(Me.cbCopy_13)
        Me.GroupBox10.Controls.Add(Me.cbCopy_14)
        Me.GroupBox10.Controls.Add(Me.cmdCopy)
        Me.GroupBox10.Controls.Add(Me.Label1_149)
        Me.GroupBox10.Controls.Add(Me.Label1_150)
        Me.GroupBox10.Controls.Add(Me.Label1_151)
        Me.GroupBox10.Controls.Add(Me.Label1_152)
        Me.GroupBox10.Controls.Add(Me.Label1_155)
        Me.GroupBox10.Controls.Add(Me.Label1_156)
        Me.GroupBox10.Controls.Add(Me.Label1_157)
        Me.GroupBox10.Controls.Add(Me.Label1_158)
        Me.GroupBox10.Location = New System.Drawing.Point(13, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(697, 303)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Copy Data"
        '
        'cbCopy22
        '
        Me.cbCopy22.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy22.Checked = True
        Me.cbCopy22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCopy22.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy22.Location = New System.Drawing.Point(502, 208)
        Me.cbCopy22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy22.Name = "cbCopy22"
        Me.cbCopy22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy22.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy22.TabIndex = 55
        Me.cbCopy22.Text = "    "
        Me.cbCopy22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy22.UseVisualStyleBackColor = False
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(102, 209)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(275, 21)
        Me.Label102.TabIndex = 54
        Me.Label102.Text = "Wingwall Loads from Left to Right Abutment:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(56, 230)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(321, 21)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Settlement from Left Abutment to Other Supports:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbCopy20
        '
        Me.cbCopy20.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy20.Checked = True
        Me.cbCopy20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCopy20.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy20.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy20.Location = New System.Drawing.Point(502, 187)
        Me.cbCopy20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy20.Name = "cbCopy20"
        Me.cbCopy20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy20.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy20.TabIndex = 51
        Me.cbCopy20.Text = "    "
        Me.cbCopy20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy20.UseVisualStyleBackColor = False
        '
        'cbCopy21
        '
        Me.cbCopy21.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy21.Checked = True
        Me.cbCopy21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCopy21.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy21.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy21.Location = New System.Drawing.Point(502, 227)
        Me.cbCopy21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy21.Name = "cbCopy21"
        Me.cbCopy21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy21.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy21.TabIndex = 52
        Me.cbCopy21.Text = "    "
        Me.cbCopy21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy21.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(102, 188)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(275, 21)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "Soil Pressure from Left to Right Abutment:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbCopy_0
        '
        Me.cbCopy_0.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_0.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_0.Location = New System.Drawing.Point(437, 42)
        Me.cbCopy_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_0.Name = "cbCopy_0"
        Me.cbCopy_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_0.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_0.TabIndex = 38
        Me.cbCopy_0.Text = "    "
        Me.cbCopy_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_0.UseVisualStyleBackColor = False
        '
        'cbCopy_3
        '
        Me.cbCopy_3.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_3.Location = New System.Drawing.Point(437, 66)
        Me.cbCopy_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_3.Name = "cbCopy_3"
        Me.cbCopy_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_3.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_3.TabIndex = 39
        Me.cbCopy_3.Text = "    "
        Me.cbCopy_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_3.UseVisualStyleBackColor = False
        '
        'cbCopy_4
        '
        Me.cbCopy_4.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_4.Location = New System.Drawing.Point(437, 89)
        Me.cbCopy_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_4.Name = "cbCopy_4"
        Me.cbCopy_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_4.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_4.TabIndex = 40
        Me.cbCopy_4.Text = "    "
        Me.cbCopy_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_4.UseVisualStyleBackColor = False
        '
        'cbCopy_5
        '
        Me.cbCopy_5.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_5.Location = New System.Drawing.Point(437, 113)
        Me.cbCopy_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_5.Name = "cbCopy_5"
        Me.cbCopy_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_5.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_5.TabIndex = 41
        Me.cbCopy_5.Text = "    "
        Me.cbCopy_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_5.UseVisualStyleBackColor = False
        '
        'cbCopy_6
        '
        Me.cbCopy_6.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_6.Location = New System.Drawing.Point(437, 136)
        Me.cbCopy_6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_6.Name = "cbCopy_6"
        Me.cbCopy_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_6.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_6.TabIndex = 42
        Me.cbCopy_6.Text = "    "
        Me.cbCopy_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_6.UseVisualStyleBackColor = False
        '
        'cbCopy_8
        '
        Me.cbCopy_8.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_8.Location = New System.Drawing.Point(561, 42)
        Me.cbCopy_8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_8.Name = "cbCopy_8"
        Me.cbCopy_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_8.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_8.TabIndex = 44
        Me.cbCopy_8.Text = "    "
        Me.cbCopy_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_8.UseVisualStyleBackColor = False
        '
        'cbCopy_11
        '
        Me.cbCopy_11.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_11.Location = New System.Drawing.Point(561, 66)
        Me.cbCopy_11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_11.Name = "cbCopy_11"
        Me.cbCopy_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_11.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_11.TabIndex = 45
        Me.cbCopy_11.Text = "    "
        Me.cbCopy_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_11.UseVisualStyleBackColor = False
        '
        'cbCopy_12
        '
        Me.cbCopy_12.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_12.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_12.Location = New System.Drawing.Point(561, 89)
        Me.cbCopy_12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_12.Name = "cbCopy_12"
        Me.cbCopy_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_12.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_12.TabIndex = 46
        Me.cbCopy_12.Text = "    "
        Me.cbCopy_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_12.UseVisualStyleBackColor = False
        '
        'cbCopy_13
        '
        Me.cbCopy_13.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_13.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_13.Location = New System.Drawing.Point(561, 113)
        Me.cbCopy_13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_13.Name = "cbCopy_13"
        Me.cbCopy_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_13.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_13.TabIndex = 47
        Me.cbCopy_13.Text = "    "
        Me.cbCopy_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_13.UseVisualStyleBackColor = False
        '
        'cbCopy_14
        '
        Me.cbCopy_14.BackColor = System.Drawing.SystemColors.Control
        Me.cbCopy_14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbCopy_14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cbCopy_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbCopy_14.Location = New System.Drawing.Point(561, 136)
        Me.cbCopy_14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cbCopy_14.Name = "cbCopy_14"
        Me.cbCopy_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCopy_14.Size = New System.Drawing.Size(42, 24)
        Me.cbCopy_14.TabIndex = 48
        Me.cbCopy_14.Text = "    "
        Me.cbCopy_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCopy_14.UseVisualStyleBackColor = False
        '
        'cmdCopy
        '
        Me.cmdCopy.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCopy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCopy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCopy.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdCopy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCopy.Location = New System.Drawing.Point(462, 259)
        Me.cmdCopy.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCopy.Size = New System.Drawing.Size(114, 30)
        Me.cmdCopy.TabIndex = 49
        Me.cmdCopy.Text = "Copy"
        Me.cmdCopy.UseVisualStyleBackColor = False
        '
        'Label1_149
        '
        Me.Label1_149.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_149.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_149.Location = New System.Drawing.Point(530, 18)
        Me.Label1_149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_149.Name = "Label1_149"
        Me.Label1_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_149.Size = New System.Drawing.Size(75, 21)
        Me.Label1_149.TabIndex = 43
        Me.Label1_149.Text = "Span 3"
        Me.Label1_149.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_150
        '
        Me.Label1_150.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_150.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_150.Location = New System.Drawing.Point(406, 18)
        Me.Label1_150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_150.Name = "Label1_150"
        Me.Label1_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_150.Size = New System.Drawing.Size(75, 21)
        Me.Label1_150.TabIndex = 37
        Me.Label1_150.Text = "Span 2"
        Me.Label1_150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_151
        '
        Me.Label1_151.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_151.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_151.Location = New System.Drawing.Point(124, 18)
        Me.Label1_151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_151.Name = "Label1_151"
        Me.Label1_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_151.Size = New System.Drawing.Size(253, 21)
        Me.Label1_151.TabIndex = 31
        Me.Label1_151.Text = "Copy from Span1 to:"
        Me.Label1_151.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_152
        '
        Me.Label1_152.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_152.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_152.Location = New System.Drawing.Point(124, 45)
        Me.Label1_152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_152.Name = "Label1_152"
        Me.Label1_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_152.Size = New System.Drawing.Size(253, 21)
        Me.Label1_152.TabIndex = 32
        Me.Label1_152.Text = "Construction Loads:"
        Me.Label1_152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_155
        '
        Me.Label1_155.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_155.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_155.Location = New System.Drawing.Point(124, 69)
        Me.Label1_155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_155.Name = "Label1_155"
        Me.Label1_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_155.Size = New System.Drawing.Size(253, 21)
        Me.Label1_155.TabIndex = 33
        Me.Label1_155.Text = "Shrinkage and Creep Properties:"
        Me.Label1_155.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_156
        '
        Me.Label1_156.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_156.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_156.Location = New System.Drawing.Point(124, 92)
        Me.Label1_156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_156.Name = "Label1_156"
        Me.Label1_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_156.Size = New System.Drawing.Size(253, 21)
        Me.Label1_156.TabIndex = 34
        Me.Label1_156.Text = "Shrinkage and Creep Forces:"
        Me.Label1_156.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_157
        '
        Me.Label1_157.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_157.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_157.Location = New System.Drawing.Point(124, 116)
        Me.Label1_157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_157.Name = "Label1_157"
        Me.Label1_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_157.Size = New System.Drawing.Size(253, 21)
        Me.Label1_157.TabIndex = 35
        Me.Label1_157.Text = "Dead Loads:"
        Me.Label1_157.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_158
        '
        Me.Label1_158.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_158.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_158.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_158.Location = New System.Drawing.Point(124, 139)
        Me.Label1_158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_158.Name = "Label1_158"
        Me.Label1_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_158.Size = New System.Drawing.Size(253, 21)
        Me.Label1_158.TabIndex = 36
        Me.Label1_158.Text = "Superimposed Dead Loads:"
        Me.Label1_158.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Loads7
        '
        Me.Loads7.BackColor = System.Drawing.SystemColors.Control
        Me.Loads7.Controls.Add(Me.cbEQout)
        Me.Loads7.Controls.Add(Me.Label3_10)
        Me.Loads7.Controls.Add(Me.cmdSyncL7)
        Me.Loads7.Controls.Add(Me.gbEarthquake)
        Me.Loads7.Location = New System.Drawing.Point(4, 46)
        Me.Loads7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Loads7.Name = "Loads7"
        Me.Loads7.Size = New System.Drawing.Size(718, 566)
        Me.Loads7.TabIndex = 10
        Me.Loads7.Text = "Loads 7"
        '
        'cbEQout
        '
        Me.cbEQout.AutoSize = True
        Me.cbEQout.Location = New System.Drawing.Point(158, 12)
        Me.cbEQout.Name = "cbEQout"
        Me.cbEQout.Size = New System.Drawing.Size(207, 20)
        Me.cbEQout.TabIndex = 580
        Me.cbEQout.Text = "Earthquake Output Required"
        Me.cbEQout.UseVisualStyleBackColor = True
        '
        'Label3_10
        '
        Me.Label3_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3_10.Location = New System.Drawing.Point(132, 537)
        Me.Label3_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_10.Size = New System.Drawing.Size(576, 21)
        Me.Label3_10.TabIndex = 9
        '
        'cmdSyncL7
        '
        Me.cmdSyncL7.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSyncL7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyncL7.Enabled = False
        Me.cmdSyncL7.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmdSyncL7.FlatAppearance.BorderSize = 2
        Me.cmdSyncL7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSyncL7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSyncL7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyncL7.Location = New System.Drawing.Point(11, 530)
        Me.cmdSyncL7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSyncL7.Name = "cmdSyncL7"
        Me.cmdSyncL7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSyncL7.Size = New System.Drawing.Size(114, 30)
        Me.cmdSyncL7.TabIndex = 25
        Me.cmdSyncL7.Text = "Synchronize"
        Me.cmdSyncL7.UseVisualStyleBackColor = False
        '
        'gbEarthquake
        '
        Me.gbEarthquake.Controls.Add(Me.Label113)
        Me.gbEarthquake.Controls.Add(Me.tbQuake1b)
        Me.gbEarthquake.Controls.Add(Me.Label154)
        Me.gbEarthquake.Controls.Add(Me.cmdSeismic)
        Me.gbEarthquake.Controls.Add(Me.tbEQ12b)
        Me.gbEarthquake.Controls.Add(Me.Label148)
        Me.gbEarthquake.Controls.Add(Me.tbEQ12a)
        Me.gbEarthquake.Controls.Add(Me.Label151)
        Me.gbEarthquake.Controls.Add(Me.cmdCalcPGA)
        Me.gbEarthquake.Controls.Add(Me.Panel2)
        Me.gbEarthquake.Controls.Add(Me.Label133)
        Me.gbEarthquake.Controls.Add(Me.tbEQ11b)
        Me.gbEarthquake.Controls.Add(Me.Label136)
        Me.gbEarthquake.Controls.Add(Me.tbEQ7b)
        Me.gbEarthquake.Controls.Add(Me.Label167)
        Me.gbEarthquake.Controls.Add(Me.tbEQ7a)
        Me.gbEarthquake.Controls.Add(Me.Label166)
        Me.gbEarthquake.Controls.Add(Me.Label169)
        Me.gbEarthquake.Controls.Add(Me.tbEQ6b)
        Me.gbEarthquake.Controls.Add(Me.Label168)
        Me.gbEarthquake.Controls.Add(Me.tbEQ6a)
        Me.gbEarthquake.Controls.Add(Me.Label158)
        Me.gbEarthquake.Controls.Add(Me.tbEQ10b)
        Me.gbEarthquake.Controls.Add(Me.lbF2b)
        Me.gbEarthquake.Controls.Add(Me.Label149)
        Me.gbEarthquake.Controls.Add(Me.Label150)
        Me.gbEarthquake.Controls.Add(Me.tbEQ10a)
        Me.gbEarthquake.Controls.Add(Me.lbF2a)
        Me.gbEarthquake.Controls.Add(Me.Label152)
        Me.gbEarthquake.Controls.Add(Me.Label153)
        Me.gbEarthquake.Controls.Add(Me.tbEQ9b)
        Me.gbEarthquake.Controls.Add(Me.lbF1b)
        Me.gbEarthquake.Controls.Add(Me.Label155)
        Me.gbEarthquake.Controls.Add(Me.Label156)
        Me.gbEarthquake.Controls.Add(Me.Label157)
        Me.gbEarthquake.Controls.Add(Me.Label159)
        Me.gbEarthquake.Controls.Add(Me.tbEQ8b)
        Me.gbEarthquake.Controls.Add(Me.tbEQ9a)
        Me.gbEarthquake.Controls.Add(Me.lbF1a)
        Me.gbEarthquake.Controls.Add(Me.Label161)
        Me.gbEarthquake.Controls.Add(Me.Label162)
        Me.gbEarthquake.Controls.Add(Me.Label163)
        Me.gbEarthquake.Controls.Add(Me.Label164)
        Me.gbEarthquake.Controls.Add(Me.Label165)
        Me.gbEarthquake.Controls.Add(Me.tbEQ8a)
        Me.gbEarthquake.Controls.Add(Me.tbEQ4b)
        Me.gbEarthquake.Controls.Add(Me.lbSa2b)
        Me.gbEarthquake.Controls.Add(Me.Label143)
        Me.gbEarthquake.Controls.Add(Me.Label144)
        Me.gbEarthquake.Controls.Add(Me.tbEQ4a)
        Me.gbEarthquake.Controls.Add(Me.lbSa2a)
        Me.gbEarthquake.Controls.Add(Me.Label146)
        Me.gbEarthquake.Controls.Add(Me.Label147)
        Me.gbEarthquake.Controls.Add(Me.tbEQ3b)
        Me.gbEarthquake.Controls.Add(Me.lbSa1b)
        Me.gbEarthquake.Controls.Add(Me.Label134)
        Me.gbEarthquake.Controls.Add(Me.Label135)
        Me.gbEarthquake.Controls.Add(Me.Label139)
        Me.gbEarthquake.Controls.Add(Me.Label140)
        Me.gbEarthquake.Controls.Add(Me.Label141)
        Me.gbEarthquake.Controls.Add(Me.tbEQ2b)
        Me.gbEarthquake.Controls.Add(Me.tbEQ3a)
        Me.gbEarthquake.Controls.Add(Me.lbSa1a)
        Me.gbEarthquake.Controls.Add(Me.Label137)
        Me.gbEarthquake.Controls.Add(Me.Label138)
        Me.gbEarthquake.Controls.Add(Me.Label122)
        Me.gbEarthquake.Controls.Add(Me.Label117)
        Me.gbEarthquake.Controls.Add(Me.Label112)
        Me.gbEarthquake.Controls.Add(Me.Label109)
        Me.gbEarthquake.Controls.Add(Me.tbEQ5b)
        Me.gbEarthquake.Controls.Add(Me.Label116)
        Me.gbEarthquake.Controls.Add(Me.Label115)
        Me.gbEarthquake.Controls.Add(Me.Label114)
        Me.gbEarthquake.Controls.Add(Me.Label111)
        Me.gbEarthquake.Controls.Add(Me.tbEQ2a)
        Me.gbEarthquake.Controls.Add(Me.Label110)
        Me.gbEarthquake.Controls.Add(Me.tbEQ5a)
        Me.gbEarthquake.Controls.Add(Me.cmdCalcTa)
        Me.gbEarthquake.Controls.Add(Me.tbEQ1c)
        Me.gbEarthquake.Controls.Add(Me.tbEQ1b)
        Me.gbEarthquake.Controls.Add(Me.Label69)
        Me.gbEarthquake.Controls.Add(Me.Label107)
        Me.gbEarthquake.Controls.Add(Me.Label108)
        Me.gbEarthquake.Controls.Add(Me.Label47)
        Me.gbEarthquake.Controls.Add(Me.tbEQ1a)
        Me.gbEarthquake.Controls.Add(Me.tbQuake1)
        Me.gbEarthquake.Controls.Add(Me.Label67)
        Me.gbEarthquake.Controls.Add(Me.Label82)
        Me.gbEarthquake.Controls.Add(Me.tbEQ11a)
        Me.gbEarthquake.Controls.Add(Me.tbQuake4)
        Me.gbEarthquake.Controls.Add(Me.Label83)
        Me.gbEarthquake.Controls.Add(Me.Label68)
        Me.gbEarthquake.Location = New System.Drawing.Point(11, 34)
        Me.gbEarthquake.Name = "gbEarthquake"
        Me.gbEarthquake.Size = New System.Drawing.Size(699, 490)
        Me.gbEarthquake.TabIndex = 2
        Me.gbEarthquake.TabStop = False
        Me.gbEarthquake.Text = " groupbox"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(493, 71)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(78, 21)
        Me.Label113.TabIndex = 577
        Me.Label113.Text = "Right Abut.:"
        '
        'tbQuake1b
        '
        Me.tbQuake1b.AcceptsReturn = True
        Me.tbQuake1b.BackColor = System.Drawing.SystemColors.Window
        Me.tbQuake1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbQuake1b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbQuake1b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbQuake1b.Location = New System.Drawing.Point(579, 66)
        Me.tbQuake1b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbQuake1b.MaxLength = 0
        Me.tbQuake1b.Name = "tbQuake1b"
        Me.tbQuake1b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbQuake1b.Size = New System.Drawing.Size(82, 22)
        Me.tbQuake1b.TabIndex = 576
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.SystemColors.Control
        Me.Label154.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label154.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Location = New System.Drawing.Point(12, 246)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label154.Size = New System.Drawing.Size(240, 35)
        Me.Label154.TabIndex = 575
        Me.Label154.Text = "click button above to access the Canadian Seismic Hazard Tool"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdSeismic
        '
        Me.cmdSeismic.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSeismic.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSeismic.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSeismic.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSeismic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSeismic.Location = New System.Drawing.Point(77, 207)
        Me.cmdSeismic.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSeismic.Name = "cmdSeismic"
        Me.cmdSeismic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSeismic.Size = New System.Drawing.Size(114, 30)
        Me.cmdSeismic.TabIndex = 574
        Me.cmdSeismic.Text = "Seismic Data"
        Me.cmdSeismic.UseVisualStyleBackColor = False
        '
        'tbEQ12b
        '
        Me.tbEQ12b.AcceptsReturn = True
        Me.tbEQ12b.BackColor = System.Drawing.SystemColors.Window
        Me.tbEQ12b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbEQ12b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbEQ12b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbEQ12b.Location = New System.Drawing.Point(592, 458)
        Me.tbEQ12b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbEQ12b.MaxLength = 0
        Me.tbEQ12b.Name = "tbEQ12b"
        Me.tbEQ12b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEQ12b.Size = New System.Drawing.Size(82, 22)
        Me.tbEQ12b.TabIndex = 24
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.Control
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(464, 460)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(116, 21)
        Me.Label148.TabIndex = 176
        Me.Label148.Text = "kᵥ right abut.:"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbEQ12a
        '
        Me.tbEQ12a.AcceptsReturn = True
        Me.tbEQ12a.BackColor = System.Drawing.SystemColors.Window
        Me.tbEQ12a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbEQ12a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbEQ12a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbEQ12a.Location = New System.Drawing.Point(353, 458)
        Me.tbEQ12a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbEQ12a.MaxLength = 0
        Me.tbEQ12a.Name = "tbEQ12a"
        Me.tbEQ12a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEQ12a.Size = New System.Drawing.Size(82, 22)
        Me.tbEQ12a.TabIndex = 23
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.SystemColors.Control
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label151.Location = New System.Drawing.Point(54, 461)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label151.Size = New System.Drawing.Size(287, 21)
        Me.Label151.TabIndex = 175
        Me.Label151.Text = "Vertical Seismic Coefficient, kᵥ left abut.:"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdCalcPGA
        '
        Me.cmdCalcPGA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalcPGA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcPGA.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.cmdCalcPGA.FlatAppearance.BorderSize = 2
        Me.cmdCalcPGA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCalcPGA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdCalcPGA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcPGA.Location = New System.Drawing.Point(77, 318)
        Me.cmdCalcPGA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCalcPGA.Name = "cmdCalcPGA"
        Me.cmdCalcPGA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcPGA.Size = New System.Drawing.Size(114, 30)
        Me.cmdCalcPGA.TabIndex = 172
        Me.cmdCalcPGA.Text = "Calculate PGA ref"
        Me.cmdCalcPGA.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.obL7B)
        Me.Panel2.Controls.Add(Me.obL7A)
        Me.Panel2.Location = New System.Drawing.Point(353, 124)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(236, 27)
        Me.Panel2.TabIndex = 171
        '
        'obL7B
        '
        Me.obL7B.AutoSize = True
        Me.obL7B.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obL7B.Location = New System.Drawing.Point(115, 4)
        Me.obL7B.Name = "obL7B"
        Me.obL7B.Size = New System.Drawing.Size(55, 20)
        Me.obL7B.TabIndex = 1
        Me.obL7B.TabStop = True
        Me.obL7B.Text = "other"
        Me.obL7B.UseVisualStyleBackColor = True
        '
        'obL7A
        '
        Me.obL7A.AutoSize = True
        Me.obL7A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obL7A.Location = New System.Drawing.Point(3, 4)
        Me.obL7A.Name = "obL7A"
        Me.obL7A.Size = New System.Drawing.Size(91, 20)
        Me.obL7A.TabIndex = 0
        Me.obL7A.TabStop = True
        Me.obL7A.Text = "major-route"
        Me.obL7A.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label133.Location = New System.Drawing.Point(445, 99)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(135, 21)
        Me.Label133.TabIndex = 170
        Me.Label133.Text = "(conservatively = 0)"
        '
        'tbEQ11b
        '
        Me.tbEQ11b.AcceptsReturn = True
        Me.tbEQ11b.BackColor = System.Drawing.SystemColors.Window
        Me.tbEQ11b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbEQ11b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbEQ11b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbEQ11b.Location = New System.Drawing.Point(592, 431)
        Me.tbEQ11b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbEQ11b.MaxLength = 0
        Me.tbEQ11b.Name = "tbEQ11b"
        Me.tbEQ11b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEQ11b.Size = New System.Drawing.Size(82, 22)
        Me.tbEQ11b.TabIndex = 22
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(464, 433)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(116, 21)
        Me.Label136.TabIndex = 168
        Me.Label136.Text = "kₕ right abut.:"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbEQ7b
        '
        Me.tbEQ7b.AcceptsReturn = True
        Me.tbEQ7b.BackColor = System.Drawing.SystemColors.Control
        Me.tbEQ7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEQ7b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbEQ7b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbEQ7b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbEQ7b.Location = New System.Drawing.Point(592, 323)
        Me.tbEQ7b.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbEQ7b.MaxLength = 0
        Me.tbEQ7b.Name = "tbEQ7b"
        Me.tbEQ7b.ReadOnly = True
        Me.tbEQ7b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEQ7b.Size = New System.Drawing.Size(82, 22)
        Me.tbEQ7b.TabIndex = 166
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.SystemColors.Control
        Me.Label167.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(507, 325)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label167.Size = New System.Drawing.Size(73, 21)
        Me.Label167.TabIndex = 165
        Me.Label167.Text = "PGA ref:"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbEQ7a
        '
        Me.tbEQ7a.AcceptsReturn = True
        Me.tbEQ7a.BackColor = System.Drawing.SystemColors.Control
        Me.tbEQ7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEQ7a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbEQ7a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbEQ7a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbEQ7a.Location = New System.Drawing.Point(353, 323)
        Me.tbEQ7a.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbEQ7a.MaxLength = 0
        Me.tbEQ7a.Name = "tbEQ7a"
        Me.tbEQ7a.ReadOnly = True
        Me.tbEQ7a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbEQ7a.Size = New System.Drawing.Size(82, 22)
        Me.tbEQ7a.TabIndex = 164
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.SystemColors.Control
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label166.Location = New System.Drawing.Point(268, 325)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(73, 21)
        Me.Label166.TabIndex = 163
        Me.Label166.Text = "PGA ref:"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.SystemColors.Control
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label169.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label169.Location = New System.Drawing.Point(11, 296)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
End Class
