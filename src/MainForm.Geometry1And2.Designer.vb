Partial Class MainForm
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
		Me.Panel6.Controls.Add(Me.obAbutIntPinned)
		Me.Panel6.Location = New System.Drawing.Point(405, 40)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(118, 55)
		Me.Panel6.TabIndex = 18
		Me.obAbutIntFixed.AutoSize = True
		Me.obAbutIntFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obAbutIntFixed.Location = New System.Drawing.Point(3, 32)
		Me.obAbutIntFixed.Name = "obAbutIntFixed"
		Me.obAbutIntFixed.Size = New System.Drawing.Size(91, 20)
		Me.obAbutIntFixed.TabIndex = 1
		Me.obAbutIntFixed.TabStop = True
		Me.obAbutIntFixed.Text = "Fixed Piles"
		Me.obAbutIntFixed.UseVisualStyleBackColor = True
		Me.obAbutIntPinned.AutoSize = True
		Me.obAbutIntPinned.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obAbutIntPinned.Location = New System.Drawing.Point(3, 4)
		Me.obAbutIntPinned.Name = "obAbutIntPinned"
		Me.obAbutIntPinned.Size = New System.Drawing.Size(99, 20)
		Me.obAbutIntPinned.TabIndex = 0
		Me.obAbutIntPinned.TabStop = True
		Me.obAbutIntPinned.Text = "Pinned Piles"
		Me.obAbutIntPinned.UseVisualStyleBackColor = True
		Me.tbAbutPilesRH.AcceptsReturn = True
		Me.tbAbutPilesRH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutPilesRH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutPilesRH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutPilesRH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutPilesRH.Location = New System.Drawing.Point(564, 70)
		Me.tbAbutPilesRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutPilesRH.MaxLength = 0
		Me.tbAbutPilesRH.Name = "tbAbutPilesRH"
		Me.tbAbutPilesRH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutPilesRH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutPilesRH.TabIndex = 27
		Me.tbAbutPilesLH.AcceptsReturn = True
		Me.tbAbutPilesLH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutPilesLH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutPilesLH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutPilesLH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutPilesLH.Location = New System.Drawing.Point(564, 42)
		Me.tbAbutPilesLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutPilesLH.MaxLength = 0
		Me.tbAbutPilesLH.Name = "tbAbutPilesLH"
		Me.tbAbutPilesLH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutPilesLH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutPilesLH.TabIndex = 26
		Me.tbAbutRigidRH.AcceptsReturn = True
		Me.tbAbutRigidRH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutRigidRH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutRigidRH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutRigidRH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutRigidRH.Location = New System.Drawing.Point(280, 137)
		Me.tbAbutRigidRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutRigidRH.MaxLength = 0
		Me.tbAbutRigidRH.Name = "tbAbutRigidRH"
		Me.tbAbutRigidRH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutRigidRH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutRigidRH.TabIndex = 11
		Me.tbAbutRigidLH.AcceptsReturn = True
		Me.tbAbutRigidLH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutRigidLH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutRigidLH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutRigidLH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutRigidLH.Location = New System.Drawing.Point(280, 109)
		Me.tbAbutRigidLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutRigidLH.MaxLength = 0
		Me.tbAbutRigidLH.Name = "tbAbutRigidLH"
		Me.tbAbutRigidLH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutRigidLH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutRigidLH.TabIndex = 10
		Me.tbAbutIntRH.AcceptsReturn = True
		Me.tbAbutIntRH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutIntRH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutIntRH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutIntRH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutIntRH.Location = New System.Drawing.Point(280, 70)
		Me.tbAbutIntRH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutIntRH.MaxLength = 0
		Me.tbAbutIntRH.Name = "tbAbutIntRH"
		Me.tbAbutIntRH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutIntRH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutIntRH.TabIndex = 9
		Me.tbAbutIntLH.AcceptsReturn = True
		Me.tbAbutIntLH.BackColor = System.Drawing.SystemColors.Window
		Me.tbAbutIntLH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbAbutIntLH.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbAbutIntLH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbAbutIntLH.Location = New System.Drawing.Point(280, 42)
		Me.tbAbutIntLH.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbAbutIntLH.MaxLength = 0
		Me.tbAbutIntLH.Name = "tbAbutIntLH"
		Me.tbAbutIntLH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbAbutIntLH.Size = New System.Drawing.Size(82, 22)
		Me.tbAbutIntLH.TabIndex = 8
		Me.Label1_19.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_19.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_19.Location = New System.Drawing.Point(561, 15)
		Me.Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_19.Name = "Label1_19"
		Me.Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_19.Size = New System.Drawing.Size(123, 24)
		Me.Label1_19.TabIndex = 25
		Me.Label1_19.Text = "Piles Height (m)"
		Me.Label1_18.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_18.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_18.Location = New System.Drawing.Point(408, 15)
		Me.Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_18.Name = "Label1_18"
		Me.Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_18.Size = New System.Drawing.Size(94, 24)
		Me.Label1_18.TabIndex = 17
		Me.Label1_18.Text = "Pile Bases"
		Me.Label1_17.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_17.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_17.Location = New System.Drawing.Point(280, 15)
		Me.Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_17.Name = "Label1_17"
		Me.Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_17.Size = New System.Drawing.Size(84, 24)
		Me.Label1_17.TabIndex = 7
		Me.Label1_17.Text = "Height (m)"
		Me.Label1_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label1_16.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_16.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_16.Location = New System.Drawing.Point(24, 120)
		Me.Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_16.Name = "Label1_16"
		Me.Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_16.Size = New System.Drawing.Size(90, 24)
		Me.Label1_16.TabIndex = 1
		Me.Label1_16.Text = "Rigid Frame:"
		Me.Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1_15.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_15.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_15.Location = New System.Drawing.Point(24, 54)
		Me.Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_15.Name = "Label1_15"
		Me.Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_15.Size = New System.Drawing.Size(90, 24)
		Me.Label1_15.TabIndex = 0
		Me.Label1_15.Text = "Integral:"
		Me.Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1_0.Controls.Add(Me.Panel33)
		Me.Frame1_0.Controls.Add(Me.pnlS3)
		Me.Frame1_0.Controls.Add(Me.pnlS2)
		Me.Frame1_0.Controls.Add(Me.pnlS1)
		Me.Frame1_0.Controls.Add(Me.Label1_9)
		Me.Frame1_0.Controls.Add(Me.tbSpanLen_2)
		Me.Frame1_0.Controls.Add(Me.tbSpanLen_1)
		Me.Frame1_0.Controls.Add(Me.pnlB3)
		Me.Frame1_0.Controls.Add(Me.tbSpanLen_0)
		Me.Frame1_0.Controls.Add(Me.Label1_14)
		Me.Frame1_0.Controls.Add(Me.pnlB2)
		Me.Frame1_0.Controls.Add(Me.Label1_13)
		Me.Frame1_0.Controls.Add(Me.Label1_12)
		Me.Frame1_0.Controls.Add(Me.Label103)
		Me.Frame1_0.Controls.Add(Me.Label1_11)
		Me.Frame1_0.Controls.Add(Me.pnlB1)
		Me.Frame1_0.Controls.Add(Me.Label1_10)
		Me.Frame1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1_0.Location = New System.Drawing.Point(10, 11)
		Me.Frame1_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_0.Name = "Frame1_0"
		Me.Frame1_0.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1_0.Size = New System.Drawing.Size(705, 175)
		Me.Frame1_0.TabIndex = 0
		Me.Frame1_0.TabStop = False
		Me.Frame1_0.Text = "Superstructure"
		Me.Panel33.Controls.Add(Me.obSpans2)
		Me.Panel33.Controls.Add(Me.obSpans3)
		Me.Panel33.Controls.Add(Me.obSpans1)
		Me.Panel33.Location = New System.Drawing.Point(281, 11)
		Me.Panel33.Name = "Panel33"
		Me.Panel33.Size = New System.Drawing.Size(205, 27)
		Me.Panel33.TabIndex = 21
		Me.obSpans2.AutoSize = True
		Me.obSpans2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obSpans2.Location = New System.Drawing.Point(72, 4)
		Me.obSpans2.Name = "obSpans2"
		Me.obSpans2.Size = New System.Drawing.Size(46, 20)
		Me.obSpans2.TabIndex = 4
		Me.obSpans2.TabStop = True
		Me.obSpans2.Text = "two"
		Me.obSpans2.UseVisualStyleBackColor = True
		Me.obSpans3.AutoSize = True
		Me.obSpans3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obSpans3.Location = New System.Drawing.Point(124, 4)
		Me.obSpans3.Name = "obSpans3"
		Me.obSpans3.Size = New System.Drawing.Size(55, 20)
		Me.obSpans3.TabIndex = 5
		Me.obSpans3.TabStop = True
		Me.obSpans3.Text = "three"
		Me.obSpans3.UseVisualStyleBackColor = True
		Me.obSpans1.AutoSize = True
		Me.obSpans1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obSpans1.Location = New System.Drawing.Point(19, 4)
		Me.obSpans1.Name = "obSpans1"
		Me.obSpans1.Size = New System.Drawing.Size(47, 20)
		Me.obSpans1.TabIndex = 3
		Me.obSpans1.TabStop = True
		Me.obSpans1.Text = "one"
		Me.obSpans1.UseVisualStyleBackColor = True
		Me.pnlS3.Controls.Add(Me.obS3TypeC3)
		Me.pnlS3.Controls.Add(Me.obS3TypeC2)
		Me.pnlS3.Controls.Add(Me.obS3TypeC1)
		Me.pnlS3.Controls.Add(Me.obS3TypeB)
		Me.pnlS3.Controls.Add(Me.obS3TypeA)
		Me.pnlS3.Location = New System.Drawing.Point(171, 128)
		Me.pnlS3.Name = "pnlS3"
		Me.pnlS3.Size = New System.Drawing.Size(312, 25)
		Me.pnlS3.TabIndex = 14
		Me.obS3TypeC3.AutoSize = True
		Me.obS3TypeC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS3TypeC3.Location = New System.Drawing.Point(261, 4)
		Me.obS3TypeC3.Name = "obS3TypeC3"
		Me.obS3TypeC3.Size = New System.Drawing.Size(42, 20)
		Me.obS3TypeC3.TabIndex = 4
		Me.obS3TypeC3.TabStop = True
		Me.obS3TypeC3.Text = "C3"
		Me.obS3TypeC3.UseVisualStyleBackColor = True
		Me.obS3TypeC2.AutoSize = True
		Me.obS3TypeC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS3TypeC2.Location = New System.Drawing.Point(193, 4)
		Me.obS3TypeC2.Name = "obS3TypeC2"
		Me.obS3TypeC2.Size = New System.Drawing.Size(42, 20)
		Me.obS3TypeC2.TabIndex = 3
		Me.obS3TypeC2.TabStop = True
		Me.obS3TypeC2.Text = "C2"
		Me.obS3TypeC2.UseVisualStyleBackColor = True
		Me.obS3TypeC1.AutoSize = True
		Me.obS3TypeC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS3TypeC1.Location = New System.Drawing.Point(129, 4)
		Me.obS3TypeC1.Name = "obS3TypeC1"
		Me.obS3TypeC1.Size = New System.Drawing.Size(42, 20)
		Me.obS3TypeC1.TabIndex = 2
		Me.obS3TypeC1.TabStop = True
		Me.obS3TypeC1.Text = "C1"
		Me.obS3TypeC1.UseVisualStyleBackColor = True
		Me.obS3TypeB.AutoSize = True
		Me.obS3TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS3TypeB.Location = New System.Drawing.Point(69, 4)
		Me.obS3TypeB.Name = "obS3TypeB"
		Me.obS3TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obS3TypeB.TabIndex = 1
		Me.obS3TypeB.TabStop = True
		Me.obS3TypeB.Text = "B"
		Me.obS3TypeB.UseVisualStyleBackColor = True
		Me.obS3TypeA.AutoSize = True
		Me.obS3TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS3TypeA.Location = New System.Drawing.Point(14, 4)
		Me.obS3TypeA.Name = "obS3TypeA"
		Me.obS3TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obS3TypeA.TabIndex = 0
		Me.obS3TypeA.TabStop = True
		Me.obS3TypeA.Text = "A"
		Me.obS3TypeA.UseVisualStyleBackColor = True
		Me.pnlS2.Controls.Add(Me.obS2TypeC3)
		Me.pnlS2.Controls.Add(Me.obS2TypeC2)
		Me.pnlS2.Controls.Add(Me.obS2TypeC1)
		Me.pnlS2.Controls.Add(Me.obS2TypeB)
		Me.pnlS2.Controls.Add(Me.obS2TypeA)
		Me.pnlS2.Location = New System.Drawing.Point(171, 100)
		Me.pnlS2.Name = "pnlS2"
		Me.pnlS2.Size = New System.Drawing.Size(312, 25)
		Me.pnlS2.TabIndex = 13
		Me.obS2TypeC3.AutoSize = True
		Me.obS2TypeC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS2TypeC3.Location = New System.Drawing.Point(261, 4)
		Me.obS2TypeC3.Name = "obS2TypeC3"
		Me.obS2TypeC3.Size = New System.Drawing.Size(42, 20)
		Me.obS2TypeC3.TabIndex = 4
		Me.obS2TypeC3.TabStop = True
		Me.obS2TypeC3.Text = "C3"
		Me.obS2TypeC3.UseVisualStyleBackColor = True
		Me.obS2TypeC2.AutoSize = True
		Me.obS2TypeC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS2TypeC2.Location = New System.Drawing.Point(193, 4)
		Me.obS2TypeC2.Name = "obS2TypeC2"
		Me.obS2TypeC2.Size = New System.Drawing.Size(42, 20)
		Me.obS2TypeC2.TabIndex = 3
		Me.obS2TypeC2.TabStop = True
		Me.obS2TypeC2.Text = "C2"
		Me.obS2TypeC2.UseVisualStyleBackColor = True
		Me.obS2TypeC1.AutoSize = True
		Me.obS2TypeC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS2TypeC1.Location = New System.Drawing.Point(129, 4)
		Me.obS2TypeC1.Name = "obS2TypeC1"
		Me.obS2TypeC1.Size = New System.Drawing.Size(42, 20)
		Me.obS2TypeC1.TabIndex = 2
		Me.obS2TypeC1.TabStop = True
		Me.obS2TypeC1.Text = "C1"
		Me.obS2TypeC1.UseVisualStyleBackColor = True
		Me.obS2TypeB.AutoSize = True
		Me.obS2TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS2TypeB.Location = New System.Drawing.Point(69, 4)
		Me.obS2TypeB.Name = "obS2TypeB"
		Me.obS2TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obS2TypeB.TabIndex = 1
		Me.obS2TypeB.TabStop = True
		Me.obS2TypeB.Text = "B"
		Me.obS2TypeB.UseVisualStyleBackColor = True
		Me.obS2TypeA.AutoSize = True
		Me.obS2TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS2TypeA.Location = New System.Drawing.Point(14, 4)
		Me.obS2TypeA.Name = "obS2TypeA"
		Me.obS2TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obS2TypeA.TabIndex = 0
		Me.obS2TypeA.TabStop = True
		Me.obS2TypeA.Text = "A"
		Me.obS2TypeA.UseVisualStyleBackColor = True
		Me.pnlS1.Controls.Add(Me.obS1TypeC3)
		Me.pnlS1.Controls.Add(Me.obS1TypeC2)
		Me.pnlS1.Controls.Add(Me.obS1TypeC1)
		Me.pnlS1.Controls.Add(Me.obS1TypeB)
		Me.pnlS1.Controls.Add(Me.obS1TypeA)
		Me.pnlS1.Location = New System.Drawing.Point(171, 72)
		Me.pnlS1.Name = "pnlS1"
		Me.pnlS1.Size = New System.Drawing.Size(312, 25)
		Me.pnlS1.TabIndex = 12
		Me.obS1TypeC3.AutoSize = True
		Me.obS1TypeC3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS1TypeC3.Location = New System.Drawing.Point(261, 4)
		Me.obS1TypeC3.Name = "obS1TypeC3"
		Me.obS1TypeC3.Size = New System.Drawing.Size(42, 20)
		Me.obS1TypeC3.TabIndex = 4
		Me.obS1TypeC3.TabStop = True
		Me.obS1TypeC3.Text = "C3"
		Me.obS1TypeC3.UseVisualStyleBackColor = True
		Me.obS1TypeC2.AutoSize = True
		Me.obS1TypeC2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS1TypeC2.Location = New System.Drawing.Point(193, 4)
		Me.obS1TypeC2.Name = "obS1TypeC2"
		Me.obS1TypeC2.Size = New System.Drawing.Size(42, 20)
		Me.obS1TypeC2.TabIndex = 3
		Me.obS1TypeC2.TabStop = True
		Me.obS1TypeC2.Text = "C2"
		Me.obS1TypeC2.UseVisualStyleBackColor = True
		Me.obS1TypeC1.AutoSize = True
		Me.obS1TypeC1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS1TypeC1.Location = New System.Drawing.Point(129, 4)
		Me.obS1TypeC1.Name = "obS1TypeC1"
		Me.obS1TypeC1.Size = New System.Drawing.Size(42, 20)
		Me.obS1TypeC1.TabIndex = 2
		Me.obS1TypeC1.TabStop = True
		Me.obS1TypeC1.Text = "C1"
		Me.obS1TypeC1.UseVisualStyleBackColor = True
		Me.obS1TypeB.AutoSize = True
		Me.obS1TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS1TypeB.Location = New System.Drawing.Point(69, 4)
		Me.obS1TypeB.Name = "obS1TypeB"
		Me.obS1TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obS1TypeB.TabIndex = 1
		Me.obS1TypeB.TabStop = True
		Me.obS1TypeB.Text = "B"
		Me.obS1TypeB.UseVisualStyleBackColor = True
		Me.obS1TypeA.AutoSize = True
		Me.obS1TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obS1TypeA.Location = New System.Drawing.Point(14, 4)
		Me.obS1TypeA.Name = "obS1TypeA"
		Me.obS1TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obS1TypeA.TabIndex = 0
		Me.obS1TypeA.TabStop = True
		Me.obS1TypeA.Text = "A"
		Me.obS1TypeA.UseVisualStyleBackColor = True
		Me.Label1_9.AutoSize = True
		Me.Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_9.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_9.Location = New System.Drawing.Point(187, 17)
		Me.Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_9.Name = "Label1_9"
		Me.Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_9.Size = New System.Drawing.Size(87, 16)
		Me.Label1_9.TabIndex = 2
		Me.Label1_9.Text = "Spans Count:"
		Me.tbSpanLen_2.AcceptsReturn = True
		Me.tbSpanLen_2.BackColor = System.Drawing.SystemColors.Window
		Me.tbSpanLen_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbSpanLen_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbSpanLen_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbSpanLen_2.Location = New System.Drawing.Point(67, 132)
		Me.tbSpanLen_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbSpanLen_2.MaxLength = 0
		Me.tbSpanLen_2.Name = "tbSpanLen_2"
		Me.tbSpanLen_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbSpanLen_2.Size = New System.Drawing.Size(82, 22)
		Me.tbSpanLen_2.TabIndex = 11
		Me.tbSpanLen_1.AcceptsReturn = True
		Me.tbSpanLen_1.BackColor = System.Drawing.SystemColors.Window
		Me.tbSpanLen_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbSpanLen_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbSpanLen_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbSpanLen_1.Location = New System.Drawing.Point(68, 104)
		Me.tbSpanLen_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbSpanLen_1.MaxLength = 0
		Me.tbSpanLen_1.Name = "tbSpanLen_1"
		Me.tbSpanLen_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbSpanLen_1.Size = New System.Drawing.Size(82, 22)
		Me.tbSpanLen_1.TabIndex = 10
		Me.pnlB3.Controls.Add(Me.obB3TypeC)
		Me.pnlB3.Controls.Add(Me.obB3TypeB)
		Me.pnlB3.Controls.Add(Me.obB3TypeA)
		Me.pnlB3.Location = New System.Drawing.Point(503, 129)
		Me.pnlB3.Name = "pnlB3"
		Me.pnlB3.Size = New System.Drawing.Size(187, 25)
		Me.pnlB3.TabIndex = 16
		Me.obB3TypeC.AutoSize = True
		Me.obB3TypeC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB3TypeC.Location = New System.Drawing.Point(136, 2)
		Me.obB3TypeC.Name = "obB3TypeC"
		Me.obB3TypeC.Size = New System.Drawing.Size(35, 20)
		Me.obB3TypeC.TabIndex = 6
		Me.obB3TypeC.TabStop = True
		Me.obB3TypeC.Text = "C"
		Me.obB3TypeC.UseVisualStyleBackColor = True
		Me.obB3TypeB.AutoSize = True
		Me.obB3TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB3TypeB.Location = New System.Drawing.Point(71, 2)
		Me.obB3TypeB.Name = "obB3TypeB"
		Me.obB3TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obB3TypeB.TabIndex = 5
		Me.obB3TypeB.TabStop = True
		Me.obB3TypeB.Text = "B"
		Me.obB3TypeB.UseVisualStyleBackColor = True
		Me.obB3TypeA.AutoSize = True
		Me.obB3TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB3TypeA.Location = New System.Drawing.Point(13, 2)
		Me.obB3TypeA.Name = "obB3TypeA"
		Me.obB3TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obB3TypeA.TabIndex = 4
		Me.obB3TypeA.TabStop = True
		Me.obB3TypeA.Text = "A"
		Me.obB3TypeA.UseVisualStyleBackColor = True
		Me.tbSpanLen_0.AcceptsReturn = True
		Me.tbSpanLen_0.BackColor = System.Drawing.SystemColors.Window
		Me.tbSpanLen_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbSpanLen_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbSpanLen_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbSpanLen_0.Location = New System.Drawing.Point(68, 75)
		Me.tbSpanLen_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbSpanLen_0.MaxLength = 0
		Me.tbSpanLen_0.Name = "tbSpanLen_0"
		Me.tbSpanLen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbSpanLen_0.Size = New System.Drawing.Size(82, 22)
		Me.tbSpanLen_0.TabIndex = 9
		Me.Label1_14.AutoSize = True
		Me.Label1_14.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_14.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_14.Location = New System.Drawing.Point(8, 133)
		Me.Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_14.Name = "Label1_14"
		Me.Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_14.Size = New System.Drawing.Size(49, 16)
		Me.Label1_14.TabIndex = 8
		Me.Label1_14.Text = "Span3:"
		Me.Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.pnlB2.Controls.Add(Me.obB2TypeC)
		Me.pnlB2.Controls.Add(Me.obB2TypeB)
		Me.pnlB2.Controls.Add(Me.obB2TypeA)
		Me.pnlB2.Location = New System.Drawing.Point(503, 101)
		Me.pnlB2.Name = "pnlB2"
		Me.pnlB2.Size = New System.Drawing.Size(187, 25)
		Me.pnlB2.TabIndex = 17
		Me.obB2TypeC.AutoSize = True
		Me.obB2TypeC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB2TypeC.Location = New System.Drawing.Point(136, 2)
		Me.obB2TypeC.Name = "obB2TypeC"
		Me.obB2TypeC.Size = New System.Drawing.Size(35, 20)
		Me.obB2TypeC.TabIndex = 6
		Me.obB2TypeC.TabStop = True
		Me.obB2TypeC.Text = "C"
		Me.obB2TypeC.UseVisualStyleBackColor = True
		Me.obB2TypeB.AutoSize = True
		Me.obB2TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB2TypeB.Location = New System.Drawing.Point(71, 2)
		Me.obB2TypeB.Name = "obB2TypeB"
		Me.obB2TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obB2TypeB.TabIndex = 5
		Me.obB2TypeB.TabStop = True
		Me.obB2TypeB.Text = "B"
		Me.obB2TypeB.UseVisualStyleBackColor = True
		Me.obB2TypeA.AutoSize = True
		Me.obB2TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB2TypeA.Location = New System.Drawing.Point(13, 2)
		Me.obB2TypeA.Name = "obB2TypeA"
		Me.obB2TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obB2TypeA.TabIndex = 4
		Me.obB2TypeA.TabStop = True
		Me.obB2TypeA.Text = "A"
		Me.obB2TypeA.UseVisualStyleBackColor = True
		Me.Label1_13.AutoSize = True
		Me.Label1_13.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_13.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_13.Location = New System.Drawing.Point(9, 106)
		Me.Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_13.Name = "Label1_13"
		Me.Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_13.Size = New System.Drawing.Size(49, 16)
		Me.Label1_13.TabIndex = 7
		Me.Label1_13.Text = "Span2:"
		Me.Label1_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1_12.AutoSize = True
		Me.Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_12.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_12.Location = New System.Drawing.Point(9, 77)
		Me.Label1_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_12.Name = "Label1_12"
		Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_12.Size = New System.Drawing.Size(49, 16)
		Me.Label1_12.TabIndex = 6
		Me.Label1_12.Text = "Span1:"
		Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label103.BackColor = System.Drawing.SystemColors.Control
		Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label103.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label103.Location = New System.Drawing.Point(503, 50)
		Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label103.Name = "Label103"
		Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label103.Size = New System.Drawing.Size(187, 20)
		Me.Label103.TabIndex = 16
		Me.Label103.Text = "Bridge Type as per cl.5.4.6.1"
		Me.Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_11.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_11.Location = New System.Drawing.Point(254, 51)
		Me.Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_11.Name = "Label1_11"
		Me.Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_11.Size = New System.Drawing.Size(173, 19)
		Me.Label1_11.TabIndex = 1
		Me.Label1_11.Text = "Span Type as per cl.3.9.3"
		Me.pnlB1.Controls.Add(Me.obB1TypeC)
		Me.pnlB1.Controls.Add(Me.obB1TypeB)
		Me.pnlB1.Controls.Add(Me.obB1TypeA)
		Me.pnlB1.Location = New System.Drawing.Point(503, 73)
		Me.pnlB1.Name = "pnlB1"
		Me.pnlB1.Size = New System.Drawing.Size(187, 25)
		Me.pnlB1.TabIndex = 15
		Me.obB1TypeC.AutoSize = True
		Me.obB1TypeC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB1TypeC.Location = New System.Drawing.Point(136, 2)
		Me.obB1TypeC.Name = "obB1TypeC"
		Me.obB1TypeC.Size = New System.Drawing.Size(35, 20)
		Me.obB1TypeC.TabIndex = 6
		Me.obB1TypeC.TabStop = True
		Me.obB1TypeC.Text = "C"
		Me.obB1TypeC.UseVisualStyleBackColor = True
		Me.obB1TypeB.AutoSize = True
		Me.obB1TypeB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB1TypeB.Location = New System.Drawing.Point(71, 2)
		Me.obB1TypeB.Name = "obB1TypeB"
		Me.obB1TypeB.Size = New System.Drawing.Size(35, 20)
		Me.obB1TypeB.TabIndex = 5
		Me.obB1TypeB.TabStop = True
		Me.obB1TypeB.Text = "B"
		Me.obB1TypeB.UseVisualStyleBackColor = True
		Me.obB1TypeA.AutoSize = True
		Me.obB1TypeA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obB1TypeA.Location = New System.Drawing.Point(13, 2)
		Me.obB1TypeA.Name = "obB1TypeA"
		Me.obB1TypeA.Size = New System.Drawing.Size(35, 20)
		Me.obB1TypeA.TabIndex = 4
		Me.obB1TypeA.TabStop = True
		Me.obB1TypeA.Text = "A"
		Me.obB1TypeA.UseVisualStyleBackColor = True
		Me.Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_10.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_10.Location = New System.Drawing.Point(65, 50)
		Me.Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_10.Name = "Label1_10"
		Me.Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_10.Size = New System.Drawing.Size(84, 19)
		Me.Label1_10.TabIndex = 0
		Me.Label1_10.Text = "Length (m)"
		Me.Geo2.BackColor = System.Drawing.SystemColors.Control
		Me.Geo2.Controls.Add(Me.Frame1_8)
		Me.Geo2.Controls.Add(Me.cmdSyncG)
		Me.Geo2.Controls.Add(Me.Frame1_9)
		Me.Geo2.Controls.Add(Me.Frame1_7)
		Me.Geo2.Controls.Add(Me.Label3_2)
		Me.Geo2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Geo2.Location = New System.Drawing.Point(4, 46)
		Me.Geo2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Geo2.Name = "Geo2"
		Me.Geo2.Size = New System.Drawing.Size(718, 566)
		Me.Geo2.TabIndex = 2
		Me.Geo2.Text = "Geometry 2"
		Me.Frame1_8.Controls.Add(Me.Label106)
		Me.Frame1_8.Controls.Add(Me.tbSkewDegrees)
		Me.Frame1_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me.Frame1_8.Location = New System.Drawing.Point(10, 332)
		Me.Frame1_8.Name = "Frame1_8"
		Me.Frame1_8.Size = New System.Drawing.Size(705, 71)
		Me.Frame1_8.TabIndex = 1
		Me.Frame1_8.TabStop = False
		Me.Frame1_8.Text = "Skew of Substructure from Perpendicular to C/L of Alignment"
		Me.Label106.BackColor = System.Drawing.SystemColors.Control
		Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label106.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label106.Location = New System.Drawing.Point(13, 36)
		Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label106.Name = "Label106"
		Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label106.Size = New System.Drawing.Size(114, 21)
		Me.Label106.TabIndex = 127
		Me.Label106.Text = "Skew (degrees):"
		Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.tbSkewDegrees.AcceptsReturn = True
		Me.tbSkewDegrees.BackColor = System.Drawing.SystemColors.Window
		Me.tbSkewDegrees.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbSkewDegrees.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.tbSkewDegrees.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbSkewDegrees.Location = New System.Drawing.Point(138, 33)
		Me.tbSkewDegrees.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.tbSkewDegrees.MaxLength = 0
		Me.tbSkewDegrees.Name = "tbSkewDegrees"
		Me.tbSkewDegrees.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbSkewDegrees.Size = New System.Drawing.Size(100, 22)
		Me.tbSkewDegrees.TabIndex = 0
		Me.cmdSyncG.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSyncG.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSyncG.Enabled = False
		Me.cmdSyncG.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdSyncG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSyncG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSyncG.Location = New System.Drawing.Point(10, 524)
		Me.cmdSyncG.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.cmdSyncG.Name = "cmdSyncG"
		Me.cmdSyncG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSyncG.Size = New System.Drawing.Size(114, 30)
		Me.cmdSyncG.TabIndex = 2
		Me.cmdSyncG.Text = "Synchronize"
		Me.cmdSyncG.UseVisualStyleBackColor = False
		Me.Frame1_9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1_9.Controls.Add(Me.Panel19)
		Me.Frame1_9.Controls.Add(Me.Panel18)
		Me.Frame1_9.Controls.Add(Me.Label1_71)
		Me.Frame1_9.Controls.Add(Me.Label1_70)
		Me.Frame1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1_9.Location = New System.Drawing.Point(10, 414)
		Me.Frame1_9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_9.Name = "Frame1_9"
		Me.Frame1_9.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1_9.Size = New System.Drawing.Size(705, 94)
		Me.Frame1_9.TabIndex = 2
		Me.Frame1_9.TabStop = False
		Me.Frame1_9.Text = "Girders Over Piers During Construction"
		Me.Panel19.Controls.Add(Me.obGirderRPN)
		Me.Panel19.Controls.Add(Me.obGirderRPC)
		Me.Panel19.Location = New System.Drawing.Point(138, 55)
		Me.Panel19.Name = "Panel19"
		Me.Panel19.Size = New System.Drawing.Size(423, 25)
		Me.Panel19.TabIndex = 3
		Me.obGirderRPN.AutoSize = True
		Me.obGirderRPN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obGirderRPN.Location = New System.Drawing.Point(132, 1)
		Me.obGirderRPN.Name = "obGirderRPN"
		Me.obGirderRPN.Size = New System.Drawing.Size(227, 20)
		Me.obGirderRPN.TabIndex = 1
		Me.obGirderRPN.TabStop = True
		Me.obGirderRPN.Text = "Non-continuous (simply supported)"
		Me.obGirderRPN.UseVisualStyleBackColor = True
		Me.obGirderRPC.AutoSize = True
		Me.obGirderRPC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obGirderRPC.Location = New System.Drawing.Point(3, 1)
		Me.obGirderRPC.Name = "obGirderRPC"
		Me.obGirderRPC.Size = New System.Drawing.Size(91, 20)
		Me.obGirderRPC.TabIndex = 0
		Me.obGirderRPC.TabStop = True
		Me.obGirderRPC.Text = "Continuous"
		Me.obGirderRPC.UseVisualStyleBackColor = True
		Me.Panel18.Controls.Add(Me.obGirderLPN)
		Me.Panel18.Controls.Add(Me.obGirderLPC)
		Me.Panel18.Location = New System.Drawing.Point(138, 26)
		Me.Panel18.Name = "Panel18"
		Me.Panel18.Size = New System.Drawing.Size(423, 25)
		Me.Panel18.TabIndex = 2
		Me.obGirderLPN.AutoSize = True
		Me.obGirderLPN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obGirderLPN.Location = New System.Drawing.Point(132, 2)
		Me.obGirderLPN.Name = "obGirderLPN"
		Me.obGirderLPN.Size = New System.Drawing.Size(227, 20)
		Me.obGirderLPN.TabIndex = 1
		Me.obGirderLPN.TabStop = True
		Me.obGirderLPN.Text = "Non-continuous (simply supported)"
		Me.obGirderLPN.UseVisualStyleBackColor = True
		Me.obGirderLPC.AutoSize = True
		Me.obGirderLPC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obGirderLPC.Location = New System.Drawing.Point(3, 2)
		Me.obGirderLPC.Name = "obGirderLPC"
		Me.obGirderLPC.Size = New System.Drawing.Size(91, 20)
		Me.obGirderLPC.TabIndex = 0
		Me.obGirderLPC.TabStop = True
		Me.obGirderLPC.Text = "Continuous"
		Me.obGirderLPC.UseVisualStyleBackColor = True
		Me.Label1_71.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_71.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.Label1_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_71.Location = New System.Drawing.Point(8, 58)
		Me.Label1_71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_71.Name = "Label1_71"
		Me.Label1_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_71.Size = New System.Drawing.Size(105, 21)
		Me.Label1_71.TabIndex = 1
		Me.Label1_71.Text = "Over Right Pier:"
		Me.Label1_71.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label1_70.BackColor = System.Drawing.SystemColors.Control
		Me.Label1_70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1_70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1_70.Location = New System.Drawing.Point(5, 30)
		Me.Label1_70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1_70.Name = "Label1_70"
		Me.Label1_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1_70.Size = New System.Drawing.Size(108, 21)
		Me.Label1_70.TabIndex = 0
		Me.Label1_70.Text = "Over Left Pier:"
		Me.Label1_70.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame1_7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1_7.Controls.Add(Me.Label15)
		Me.Frame1_7.Controls.Add(Me.GroupBox4)
		Me.Frame1_7.Controls.Add(Me.GroupBox3)
		Me.Frame1_7.Controls.Add(Me.Panel16)
		Me.Frame1_7.Controls.Add(Me.Panel17)
		Me.Frame1_7.Controls.Add(Me.Panel14)
		Me.Frame1_7.Controls.Add(Me.Panel15)
		Me.Frame1_7.Controls.Add(Me.tbShearNonRP)
		Me.Frame1_7.Controls.Add(Me.tbShearNonLP)
		Me.Frame1_7.Controls.Add(Me.tbShoeNonRP)
		Me.Frame1_7.Controls.Add(Me.tbShoeNonLP)
		Me.Frame1_7.Controls.Add(Me.Label1_66)
		Me.Frame1_7.Controls.Add(Me.Label1_68)
		Me.Frame1_7.Controls.Add(Me.Label1_69)
		Me.Frame1_7.Controls.Add(Me.Label1_67)
		Me.Frame1_7.Controls.Add(Me.tbPierIntLH)
		Me.Frame1_7.Controls.Add(Me.tbPierIntRH)
		Me.Frame1_7.Controls.Add(Me.tbPierRigidLH)
		Me.Frame1_7.Controls.Add(Me.tbPierRigidRH)
		Me.Frame1_7.Controls.Add(Me.tbPierPilesLH)
		Me.Frame1_7.Controls.Add(Me.tbPierPilesRH)
		Me.Frame1_7.Controls.Add(Me.Label1_62)
		Me.Frame1_7.Controls.Add(Me.Label1_63)
		Me.Frame1_7.Controls.Add(Me.Label1_64)
		Me.Frame1_7.Controls.Add(Me.Label1_65)
		Me.Frame1_7.Controls.Add(Me.Label1_61)
		Me.Frame1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1_7.Location = New System.Drawing.Point(10, 7)
		Me.Frame1_7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_7.Name = "Frame1_7"
		Me.Frame1_7.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
		Me.Frame1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1_7.Size = New System.Drawing.Size(705, 306)
		Me.Frame1_7.TabIndex = 0
		Me.Frame1_7.TabStop = False
		Me.Frame1_7.Text = "Piers - Continuous"
		Me.Label15.AutoSize = True
		Me.Label15.Location = New System.Drawing.Point(6, 184)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(150, 16)
		Me.Label15.TabIndex = 25
		Me.Label15.Text = "Piers - Non-continuous"
		Me.GroupBox4.Controls.Add(Me.obPierIntL)
		Me.GroupBox4.Controls.Add(Me.obPierRigidL)
		Me.GroupBox4.Controls.Add(Me.obPierNonL)
		Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.Location = New System.Drawing.Point(130, 12)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(58, 277)
		Me.GroupBox4.TabIndex = 3
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Left"
		Me.obPierIntL.AutoSize = True
		Me.obPierIntL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierIntL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierIntL.Location = New System.Drawing.Point(11, 22)
		Me.obPierIntL.Name = "obPierIntL"
		Me.obPierIntL.Size = New System.Drawing.Size(28, 20)
		Me.obPierIntL.TabIndex = 0
		Me.obPierIntL.TabStop = True
		Me.obPierIntL.Text = "    "
		Me.obPierIntL.UseVisualStyleBackColor = True
		Me.obPierRigidL.AutoSize = True
		Me.obPierRigidL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierRigidL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierRigidL.Location = New System.Drawing.Point(15, 94)
		Me.obPierRigidL.Name = "obPierRigidL"
		Me.obPierRigidL.Size = New System.Drawing.Size(28, 20)
		Me.obPierRigidL.TabIndex = 1
		Me.obPierRigidL.TabStop = True
		Me.obPierRigidL.Text = "    "
		Me.obPierRigidL.UseVisualStyleBackColor = True
		Me.obPierNonL.AutoSize = True
		Me.obPierNonL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierNonL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonL.Location = New System.Drawing.Point(15, 218)
		Me.obPierNonL.Name = "obPierNonL"
		Me.obPierNonL.Size = New System.Drawing.Size(28, 20)
		Me.obPierNonL.TabIndex = 2
		Me.obPierNonL.TabStop = True
		Me.obPierNonL.Text = "    "
		Me.obPierNonL.UseVisualStyleBackColor = True
		Me.GroupBox3.Controls.Add(Me.obPierIntR)
		Me.GroupBox3.Controls.Add(Me.obPierRigidR)
		Me.GroupBox3.Controls.Add(Me.obPierNonR)
		Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox3.Location = New System.Drawing.Point(194, 12)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(58, 277)
		Me.GroupBox3.TabIndex = 4
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Right"
		Me.obPierIntR.AutoSize = True
		Me.obPierIntR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierIntR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierIntR.Location = New System.Drawing.Point(15, 56)
		Me.obPierIntR.Name = "obPierIntR"
		Me.obPierIntR.Size = New System.Drawing.Size(28, 20)
		Me.obPierIntR.TabIndex = 0
		Me.obPierIntR.TabStop = True
		Me.obPierIntR.Text = "    "
		Me.obPierIntR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.obPierIntR.UseVisualStyleBackColor = True
		Me.obPierRigidR.AutoSize = True
		Me.obPierRigidR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierRigidR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierRigidR.Location = New System.Drawing.Point(15, 122)
		Me.obPierRigidR.Name = "obPierRigidR"
		Me.obPierRigidR.Size = New System.Drawing.Size(28, 20)
		Me.obPierRigidR.TabIndex = 1
		Me.obPierRigidR.TabStop = True
		Me.obPierRigidR.Text = "    "
		Me.obPierRigidR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.obPierRigidR.UseVisualStyleBackColor = True
		Me.obPierNonR.AutoSize = True
		Me.obPierNonR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.obPierNonR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonR.Location = New System.Drawing.Point(15, 246)
		Me.obPierNonR.Name = "obPierNonR"
		Me.obPierNonR.Size = New System.Drawing.Size(28, 20)
		Me.obPierNonR.TabIndex = 2
		Me.obPierNonR.TabStop = True
		Me.obPierNonR.Text = "    "
		Me.obPierNonR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.obPierNonR.UseVisualStyleBackColor = True
		Me.Panel16.Controls.Add(Me.obPierNonRightExp)
		Me.Panel16.Controls.Add(Me.obPierNonRightFixed)
		Me.Panel16.Location = New System.Drawing.Point(270, 256)
		Me.Panel16.Name = "Panel16"
		Me.Panel16.Size = New System.Drawing.Size(139, 25)
		Me.Panel16.TabIndex = 12
		Me.obPierNonRightExp.AutoSize = True
		Me.obPierNonRightExp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonRightExp.Location = New System.Drawing.Point(67, 2)
		Me.obPierNonRightExp.Name = "obPierNonRightExp"
		Me.obPierNonRightExp.Size = New System.Drawing.Size(52, 20)
		Me.obPierNonRightExp.TabIndex = 1
		Me.obPierNonRightExp.TabStop = True
		Me.obPierNonRightExp.Text = "Free"
		Me.obPierNonRightExp.UseVisualStyleBackColor = True
		Me.obPierNonRightFixed.AutoSize = True
		Me.obPierNonRightFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonRightFixed.Location = New System.Drawing.Point(3, 2)
		Me.obPierNonRightFixed.Name = "obPierNonRightFixed"
		Me.obPierNonRightFixed.Size = New System.Drawing.Size(58, 20)
		Me.obPierNonRightFixed.TabIndex = 0
		Me.obPierNonRightFixed.TabStop = True
		Me.obPierNonRightFixed.Text = "Fixed"
		Me.obPierNonRightFixed.UseVisualStyleBackColor = True
		Me.Panel17.Controls.Add(Me.obPierNonLeftExp)
		Me.Panel17.Controls.Add(Me.obPierNonLeftFixed)
		Me.Panel17.Location = New System.Drawing.Point(270, 230)
		Me.Panel17.Name = "Panel17"
		Me.Panel17.Size = New System.Drawing.Size(139, 25)
		Me.Panel17.TabIndex = 11
		Me.obPierNonLeftExp.AutoSize = True
		Me.obPierNonLeftExp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonLeftExp.Location = New System.Drawing.Point(67, 2)
		Me.obPierNonLeftExp.Name = "obPierNonLeftExp"
		Me.obPierNonLeftExp.Size = New System.Drawing.Size(52, 20)
		Me.obPierNonLeftExp.TabIndex = 1
		Me.obPierNonLeftExp.TabStop = True
		Me.obPierNonLeftExp.Text = "Free"
		Me.obPierNonLeftExp.UseVisualStyleBackColor = True
		Me.obPierNonLeftFixed.AutoSize = True
		Me.obPierNonLeftFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierNonLeftFixed.Location = New System.Drawing.Point(3, 2)
		Me.obPierNonLeftFixed.Name = "obPierNonLeftFixed"
		Me.obPierNonLeftFixed.Size = New System.Drawing.Size(58, 20)
		Me.obPierNonLeftFixed.TabIndex = 0
		Me.obPierNonLeftFixed.TabStop = True
		Me.obPierNonLeftFixed.Text = "Fixed"
		Me.obPierNonLeftFixed.UseVisualStyleBackColor = True
		Me.Panel14.Controls.Add(Me.obPierRigidFixed)
		Me.Panel14.Controls.Add(Me.obPierRigidPinned)
		Me.Panel14.Location = New System.Drawing.Point(395, 94)
		Me.Panel14.Name = "Panel14"
		Me.Panel14.Size = New System.Drawing.Size(121, 68)
		Me.Panel14.TabIndex = 15
		Me.obPierRigidFixed.AutoSize = True
		Me.obPierRigidFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierRigidFixed.Location = New System.Drawing.Point(4, 39)
		Me.obPierRigidFixed.Name = "obPierRigidFixed"
		Me.obPierRigidFixed.Size = New System.Drawing.Size(90, 20)
		Me.obPierRigidFixed.TabIndex = 1
		Me.obPierRigidFixed.TabStop = True
		Me.obPierRigidFixed.Text = "Fixed Legs"
		Me.obPierRigidFixed.UseVisualStyleBackColor = True
		Me.obPierRigidPinned.AutoSize = True
		Me.obPierRigidPinned.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierRigidPinned.Location = New System.Drawing.Point(3, 11)
		Me.obPierRigidPinned.Name = "obPierRigidPinned"
		Me.obPierRigidPinned.Size = New System.Drawing.Size(98, 20)
		Me.obPierRigidPinned.TabIndex = 0
		Me.obPierRigidPinned.TabStop = True
		Me.obPierRigidPinned.Text = "Pinned Legs"
		Me.obPierRigidPinned.UseVisualStyleBackColor = True
		Me.Panel15.Controls.Add(Me.obPierIntFixed)
		Me.Panel15.Controls.Add(Me.obPierIntPinned)
		Me.Panel15.Location = New System.Drawing.Point(396, 34)
		Me.Panel15.Name = "Panel15"
		Me.Panel15.Size = New System.Drawing.Size(118, 55)
		Me.Panel15.TabIndex = 14
		Me.obPierIntFixed.AutoSize = True
		Me.obPierIntFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierIntFixed.Location = New System.Drawing.Point(3, 34)
		Me.obPierIntFixed.Name = "obPierIntFixed"
		Me.obPierIntFixed.Size = New System.Drawing.Size(91, 20)
		Me.obPierIntFixed.TabIndex = 1
		Me.obPierIntFixed.TabStop = True
		Me.obPierIntFixed.Text = "Fixed Piles"
		Me.obPierIntFixed.UseVisualStyleBackColor = True
		Me.obPierIntPinned.AutoSize = True
		Me.obPierIntPinned.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.obPierIntPinned.Location = New System.Drawing.Point(3, 7)
		Me.obPierIntPinned.Name = "obPierIntPinned"
		Me.obPierIntPinned.Size = New System.Drawing.Size(99, 20)
		Me.obPierIntPinned.TabIndex = 0
		Me.obPierIntPinned.TabStop = True
		Me.obPierIntPinned.Text = "Pinned Piles"
		Me.obPierIntPinned.UseVisualStyleBackColor = True
		Me.tbShearNonRP.AcceptsReturn = True
		Me.tbShearNonRP.BackColor = System.Drawing.SystemColors.Window
		Me.tbShearNonRP.Cursor = System.Windows.Forms.Cursors.IBeam
	End Sub

End Class
