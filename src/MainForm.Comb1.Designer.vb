Partial Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.obTGwinterPos.Size = New System.Drawing.Size(91, 20)
        Me.obTGwinterPos.TabIndex = 3
        Me.obTGwinterPos.TabStop = True
        Me.obTGwinterPos.Text = "Winter/Pos"
        Me.obTGwinterPos.UseVisualStyleBackColor = True
        Me.tbFTG2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFTG2.Location = New System.Drawing.Point(136, 44)
        Me.tbFTG2.Name = "tbFTG2"
        Me.tbFTG2.Size = New System.Drawing.Size(35, 22)
        Me.tbFTG2.TabIndex = 4
        Me.tbFTG2.Visible = False
        Me.obTGwinterNeg.AutoSize = True
        Me.obTGwinterNeg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obTGwinterNeg.Location = New System.Drawing.Point(44, 70)
        Me.obTGwinterNeg.Name = "obTGwinterNeg"
        Me.obTGwinterNeg.Size = New System.Drawing.Size(91, 20)
        Me.obTGwinterNeg.TabIndex = 5
        Me.obTGwinterNeg.TabStop = True
        Me.obTGwinterNeg.Text = "Winter/Neg"
        Me.obTGwinterNeg.UseVisualStyleBackColor = True
        Me.tbFTG3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFTG3.Location = New System.Drawing.Point(136, 69)
        Me.tbFTG3.Name = "tbFTG3"
        Me.tbFTG3.Size = New System.Drawing.Size(35, 22)
        Me.tbFTG3.TabIndex = 6
        Me.tbFTG3.Visible = False
        Me.obTGsummer.AutoSize = True
        Me.obTGsummer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obTGsummer.Location = New System.Drawing.Point(44, 20)
        Me.obTGsummer.Name = "obTGsummer"
        Me.obTGsummer.Size = New System.Drawing.Size(75, 20)
        Me.obTGsummer.TabIndex = 1
        Me.obTGsummer.TabStop = True
        Me.obTGsummer.Text = "Summer"
        Me.obTGsummer.UseVisualStyleBackColor = True
        Me.tbFTG1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFTG1.Location = New System.Drawing.Point(136, 19)
        Me.tbFTG1.Name = "tbFTG1"
        Me.tbFTG1.Size = New System.Drawing.Size(35, 22)
        Me.tbFTG1.TabIndex = 2
        Me.tbFTG1.Visible = False
        Me.gbLive1.Controls.Add(Me.cbMLF1)
        Me.gbLive1.Controls.Add(Me.cbInclBraking)
        Me.gbLive1.Controls.Add(Me.obLive2Neg)
        Me.gbLive1.Controls.Add(Me.tbFL4)
        Me.gbLive1.Controls.Add(Me.obLiveNeg)
        Me.gbLive1.Controls.Add(Me.tbFL2)
        Me.gbLive1.Controls.Add(Me.obLive2Pos)
        Me.gbLive1.Controls.Add(Me.tbFL3)
        Me.gbLive1.Controls.Add(Me.obLivePos)
        Me.gbLive1.Controls.Add(Me.tbFL1)
        Me.gbLive1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbLive1.Location = New System.Drawing.Point(273, 285)
        Me.gbLive1.Name = "gbLive1"
        Me.gbLive1.Size = New System.Drawing.Size(211, 168)
        Me.gbLive1.TabIndex = 4
        Me.gbLive1.TabStop = False
        Me.gbLive1.Text = "Live Factors"
        Me.cbMLF1.AutoSize = True
        Me.cbMLF1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMLF1.Location = New System.Drawing.Point(20, 121)
        Me.cbMLF1.Name = "cbMLF1"
        Me.cbMLF1.Size = New System.Drawing.Size(151, 20)
        Me.cbMLF1.TabIndex = 13
        Me.cbMLF1.Text = "Use Multi-lane Factor"
        Me.cbMLF1.UseVisualStyleBackColor = True
        Me.cbInclBraking.AutoSize = True
        Me.cbInclBraking.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInclBraking.Location = New System.Drawing.Point(20, 142)
        Me.cbInclBraking.Name = "cbInclBraking"
        Me.cbInclBraking.Size = New System.Drawing.Size(116, 20)
        Me.cbInclBraking.TabIndex = 12
        Me.cbInclBraking.Text = "Include Braking"
        Me.cbInclBraking.UseVisualStyleBackColor = True
        Me.obLive2Neg.AutoSize = True
        Me.obLive2Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLive2Neg.Location = New System.Drawing.Point(31, 94)
        Me.obLive2Neg.Name = "obLive2Neg"
        Me.obLive2Neg.Size = New System.Drawing.Size(82, 20)
        Me.obLive2Neg.TabIndex = 7
        Me.obLive2Neg.TabStop = True
        Me.obLive2Neg.Text = "Live2/Neg"
        Me.obLive2Neg.UseVisualStyleBackColor = True
        Me.tbFL4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFL4.Location = New System.Drawing.Point(147, 94)
        Me.tbFL4.Name = "tbFL4"
        Me.tbFL4.Size = New System.Drawing.Size(58, 22)
        Me.tbFL4.TabIndex = 8
        Me.tbFL4.Visible = False
        Me.obLiveNeg.AutoSize = True
        Me.obLiveNeg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLiveNeg.Location = New System.Drawing.Point(31, 45)
        Me.obLiveNeg.Name = "obLiveNeg"
        Me.obLiveNeg.Size = New System.Drawing.Size(75, 20)
        Me.obLiveNeg.TabIndex = 3
        Me.obLiveNeg.TabStop = True
        Me.obLiveNeg.Text = "Live/Neg"
        Me.obLiveNeg.UseVisualStyleBackColor = True
        Me.tbFL2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFL2.Location = New System.Drawing.Point(147, 44)
        Me.tbFL2.Name = "tbFL2"
        Me.tbFL2.Size = New System.Drawing.Size(58, 22)
        Me.tbFL2.TabIndex = 4
        Me.tbFL2.Visible = False
        Me.obLive2Pos.AutoSize = True
        Me.obLive2Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLive2Pos.Location = New System.Drawing.Point(31, 70)
        Me.obLive2Pos.Name = "obLive2Pos"
        Me.obLive2Pos.Size = New System.Drawing.Size(82, 20)
        Me.obLive2Pos.TabIndex = 5
        Me.obLive2Pos.TabStop = True
        Me.obLive2Pos.Text = "Live2/Pos"
        Me.obLive2Pos.UseVisualStyleBackColor = True
        Me.tbFL3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFL3.Location = New System.Drawing.Point(147, 69)
        Me.tbFL3.Name = "tbFL3"
        Me.tbFL3.Size = New System.Drawing.Size(58, 22)
        Me.tbFL3.TabIndex = 6
        Me.tbFL3.Visible = False
        Me.obLivePos.AutoSize = True
        Me.obLivePos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLivePos.Location = New System.Drawing.Point(31, 20)
        Me.obLivePos.Name = "obLivePos"
        Me.obLivePos.Size = New System.Drawing.Size(75, 20)
        Me.obLivePos.TabIndex = 1
        Me.obLivePos.TabStop = True
        Me.obLivePos.Text = "Live/Pos"
        Me.obLivePos.UseVisualStyleBackColor = True
        Me.tbFL1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFL1.Location = New System.Drawing.Point(147, 19)
        Me.tbFL1.Name = "tbFL1"
        Me.tbFL1.Size = New System.Drawing.Size(58, 22)
        Me.tbFL1.TabIndex = 2
        Me.tbFL1.Visible = False
        Me.GroupBox7.Controls.Add(Me.Panel25)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Panel5)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(9, 174)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(247, 388)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Load Fraction"
        Me.Panel25.Controls.Add(Me.tbLF3)
        Me.Panel25.Controls.Add(Me.obLFSub)
        Me.Panel25.Controls.Add(Me.obDivSub)
        Me.Panel25.Location = New System.Drawing.Point(4, 334)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(232, 48)
        Me.Panel25.TabIndex = 20
        Me.tbLF3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF3.Location = New System.Drawing.Point(173, 3)
        Me.tbLF3.Name = "tbLF3"
        Me.tbLF3.Size = New System.Drawing.Size(55, 22)
        Me.tbLF3.TabIndex = 25
        Me.tbLF3.Visible = False
        Me.obLFSub.AutoSize = True
        Me.obLFSub.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFSub.Location = New System.Drawing.Point(4, 4)
        Me.obLFSub.Name = "obLFSub"
        Me.obLFSub.Size = New System.Drawing.Size(105, 20)
        Me.obLFSub.TabIndex = 24
        Me.obLFSub.TabStop = True
        Me.obLFSub.Text = "Load Fraction"
        Me.obLFSub.UseVisualStyleBackColor = True
        Me.obDivSub.AutoSize = True
        Me.obDivSub.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivSub.Location = New System.Drawing.Point(4, 24)
        Me.obDivSub.Name = "obDivSub"
        Me.obDivSub.Size = New System.Drawing.Size(204, 20)
        Me.obDivSub.TabIndex = 26
        Me.obDivSub.TabStop = True
        Me.obDivSub.Text = "Divide into Number of Supports"
        Me.obDivSub.UseVisualStyleBackColor = True
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(49, 315)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 16)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "Substructure"
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.obUserDefined)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.obUseFactors)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Location = New System.Drawing.Point(4, 42)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(237, 266)
        Me.Panel5.TabIndex = 17
        Me.Panel9.Controls.Add(Me.tbLF2)
        Me.Panel9.Controls.Add(Me.obLFAll)
        Me.Panel9.Controls.Add(Me.obDivAll)
        Me.Panel9.Location = New System.Drawing.Point(21, 216)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(212, 48)
        Me.Panel9.TabIndex = 19
        Me.tbLF2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF2.Location = New System.Drawing.Point(152, 3)
        Me.tbLF2.Name = "tbLF2"
        Me.tbLF2.Size = New System.Drawing.Size(55, 22)
        Me.tbLF2.TabIndex = 22
        Me.tbLF2.Visible = False
        Me.obLFAll.AutoSize = True
        Me.obLFAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFAll.Location = New System.Drawing.Point(4, 4)
        Me.obLFAll.Name = "obLFAll"
        Me.obLFAll.Size = New System.Drawing.Size(105, 20)
        Me.obLFAll.TabIndex = 21
        Me.obLFAll.TabStop = True
        Me.obLFAll.Text = "Load Fraction"
        Me.obLFAll.UseVisualStyleBackColor = True
        Me.obDivAll.AutoSize = True
        Me.obDivAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivAll.Location = New System.Drawing.Point(4, 24)
        Me.obDivAll.Name = "obDivAll"
        Me.obDivAll.Size = New System.Drawing.Size(161, 20)
        Me.obDivAll.TabIndex = 23
        Me.obDivAll.TabStop = True
        Me.obDivAll.Text = "Divide Amongst Girders"
        Me.obDivAll.UseVisualStyleBackColor = True
        Me.obUserDefined.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUserDefined.Location = New System.Drawing.Point(3, 180)
        Me.obUserDefined.Name = "obUserDefined"
        Me.obUserDefined.Size = New System.Drawing.Size(210, 39)
        Me.obUserDefined.TabIndex = 20
        Me.obUserDefined.TabStop = True
        Me.obUserDefined.Text = "User Defined Load Fraction for All Load Cases"
        Me.obUserDefined.UseVisualStyleBackColor = True
        Me.Panel8.Controls.Add(Me.tbLF1)
        Me.Panel8.Controls.Add(Me.obLFRem)
        Me.Panel8.Controls.Add(Me.obDivRem)
        Me.Panel8.Location = New System.Drawing.Point(21, 127)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(212, 50)
        Me.Panel8.TabIndex = 18
        Me.tbLF1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLF1.Location = New System.Drawing.Point(152, 3)
        Me.tbLF1.Name = "tbLF1"
        Me.tbLF1.Size = New System.Drawing.Size(55, 22)
        Me.tbLF1.TabIndex = 18
        Me.tbLF1.Visible = False
        Me.obLFRem.AutoSize = True
        Me.obLFRem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obLFRem.Location = New System.Drawing.Point(4, 4)
        Me.obLFRem.Name = "obLFRem"
        Me.obLFRem.Size = New System.Drawing.Size(105, 20)
        Me.obLFRem.TabIndex = 17
        Me.obLFRem.TabStop = True
        Me.obLFRem.Text = "Load Fraction"
        Me.obLFRem.UseVisualStyleBackColor = True
        Me.obDivRem.AutoSize = True
        Me.obDivRem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obDivRem.Location = New System.Drawing.Point(4, 24)
        Me.obDivRem.Name = "obDivRem"
        Me.obDivRem.Size = New System.Drawing.Size(161, 20)
        Me.obDivRem.TabIndex = 19
        Me.obDivRem.TabStop = True
        Me.obDivRem.Text = "Divide Amongst Girders"
        Me.obDivRem.UseVisualStyleBackColor = True
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(21, 108)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(142, 16)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "Remaining Load Cases"
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(21, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(92, 16)
        Me.Label44.TabIndex = 13
        Me.Label44.Text = "Exterior Girder"
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(127, 40)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(86, 16)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Interior Girder"
        Me.obUseFactors.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUseFactors.Location = New System.Drawing.Point(3, 3)
        Me.obUseFactors.Name = "obUseFactors"
        Me.obUseFactors.Size = New System.Drawing.Size(225, 36)
        Me.obUseFactors.TabIndex = 12
        Me.obUseFactors.TabStop = True
        Me.obUseFactors.Text = "Use Fractions from FRACTIONS2 for Truck && Lane Load Cases"
        Me.obUseFactors.UseVisualStyleBackColor = True
        Me.Panel4.Controls.Add(Me.obInt1)
        Me.Panel4.Controls.Add(Me.obInt2)
        Me.Panel4.Controls.Add(Me.obExt1)
        Me.Panel4.Controls.Add(Me.obExt2)
        Me.Panel4.Location = New System.Drawing.Point(21, 57)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(212, 48)
        Me.Panel4.TabIndex = 3
        Me.obInt1.AutoSize = True
        Me.obInt1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obInt1.Location = New System.Drawing.Point(111, 3)
        Me.obInt1.Name = "obInt1"
        Me.obInt1.Size = New System.Drawing.Size(102, 20)
        Me.obInt1.TabIndex = 15
        Me.obInt1.TabStop = True
        Me.obInt1.Text = "ULS or SLS1"
        Me.obInt1.UseVisualStyleBackColor = True
        Me.obInt2.AutoSize = True
        Me.obInt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obInt2.Location = New System.Drawing.Point(111, 24)
        Me.obInt2.Name = "obInt2"
        Me.obInt2.Size = New System.Drawing.Size(101, 20)
        Me.obInt2.TabIndex = 16
        Me.obInt2.TabStop = True
        Me.obInt2.Text = "FLS or SLS2"
        Me.obInt2.UseVisualStyleBackColor = True
        Me.obExt1.AutoSize = True
        Me.obExt1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obExt1.Location = New System.Drawing.Point(3, 3)
        Me.obExt1.Name = "obExt1"
        Me.obExt1.Size = New System.Drawing.Size(102, 20)
        Me.obExt1.TabIndex = 13
        Me.obExt1.TabStop = True
        Me.obExt1.Text = "ULS or SLS1"
        Me.obExt1.UseVisualStyleBackColor = True
        Me.obExt2.AutoSize = True
        Me.obExt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obExt2.Location = New System.Drawing.Point(3, 24)
        Me.obExt2.Name = "obExt2"
        Me.obExt2.Size = New System.Drawing.Size(101, 20)
        Me.obExt2.TabIndex = 14
        Me.obExt2.TabStop = True
        Me.obExt2.Text = "FLS or SLS2"
        Me.obExt2.UseVisualStyleBackColor = True
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(49, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(101, 16)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "Superstructure"
        Me.GroupBox5.Controls.Add(Me.cbDead)
        Me.GroupBox5.Controls.Add(Me.obSLS2)
        Me.GroupBox5.Controls.Add(Me.obSLS1)
        Me.GroupBox5.Controls.Add(Me.obFLS1)
        Me.GroupBox5.Controls.Add(Me.obUser)
        Me.GroupBox5.Controls.Add(Me.obULS9)
        Me.GroupBox5.Controls.Add(Me.obULS5)
        Me.GroupBox5.Controls.Add(Me.obULS4)
        Me.GroupBox5.Controls.Add(Me.obULS3)
        Me.GroupBox5.Controls.Add(Me.obULS2)
        Me.GroupBox5.Controls.Add(Me.obULS1)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(247, 162)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Load Combination"
        Me.cbDead.AutoSize = True
        Me.cbDead.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDead.Location = New System.Drawing.Point(134, 135)
        Me.cbDead.Name = "cbDead"
        Me.cbDead.Size = New System.Drawing.Size(57, 20)
        Me.cbDead.TabIndex = 11
        Me.cbDead.Text = "Dead"
        Me.cbDead.UseVisualStyleBackColor = True
        Me.obSLS2.AutoSize = True
        Me.obSLS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obSLS2.Location = New System.Drawing.Point(134, 69)
        Me.obSLS2.Name = "obSLS2"
        Me.obSLS2.Size = New System.Drawing.Size(58, 20)
        Me.obSLS2.TabIndex = 9
        Me.obSLS2.TabStop = True
        Me.obSLS2.Text = "SLS2"
        Me.obSLS2.UseVisualStyleBackColor = True
        Me.obSLS1.AutoSize = True
        Me.obSLS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obSLS1.Location = New System.Drawing.Point(134, 47)
        Me.obSLS1.Name = "obSLS1"
        Me.obSLS1.Size = New System.Drawing.Size(58, 20)
        Me.obSLS1.TabIndex = 8
        Me.obSLS1.TabStop = True
        Me.obSLS1.Text = "SLS1"
        Me.obSLS1.UseVisualStyleBackColor = True
        Me.obFLS1.AutoSize = True
        Me.obFLS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obFLS1.Location = New System.Drawing.Point(134, 24)
        Me.obFLS1.Name = "obFLS1"
        Me.obFLS1.Size = New System.Drawing.Size(50, 20)
        Me.obFLS1.TabIndex = 7
        Me.obFLS1.TabStop = True
        Me.obFLS1.Text = "FLS"
        Me.obFLS1.UseVisualStyleBackColor = True
        Me.obUser.AutoSize = True
        Me.obUser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obUser.Location = New System.Drawing.Point(134, 90)
        Me.obUser.Name = "obUser"
        Me.obUser.Size = New System.Drawing.Size(100, 20)
        Me.obUser.TabIndex = 10
        Me.obUser.TabStop = True
        Me.obUser.Text = "User Defined"
        Me.obUser.UseVisualStyleBackColor = True
        Me.obULS9.AutoSize = True
        Me.obULS9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS9.Location = New System.Drawing.Point(27, 134)
        Me.obULS9.Name = "obULS9"
        Me.obULS9.Size = New System.Drawing.Size(58, 20)
        Me.obULS9.TabIndex = 6
        Me.obULS9.TabStop = True
        Me.obULS9.Text = "ULS9"
        Me.obULS9.UseVisualStyleBackColor = True
        Me.obULS5.AutoSize = True
        Me.obULS5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS5.Location = New System.Drawing.Point(27, 112)
        Me.obULS5.Name = "obULS5"
        Me.obULS5.Size = New System.Drawing.Size(58, 20)
        Me.obULS5.TabIndex = 5
        Me.obULS5.TabStop = True
        Me.obULS5.Text = "ULS5"
        Me.obULS5.UseVisualStyleBackColor = True
        Me.obULS4.AutoSize = True
        Me.obULS4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS4.Location = New System.Drawing.Point(27, 90)
        Me.obULS4.Name = "obULS4"
        Me.obULS4.Size = New System.Drawing.Size(58, 20)
        Me.obULS4.TabIndex = 4
        Me.obULS4.TabStop = True
        Me.obULS4.Text = "ULS4"
        Me.obULS4.UseVisualStyleBackColor = True
        Me.obULS3.AutoSize = True
        Me.obULS3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS3.Location = New System.Drawing.Point(27, 68)
        Me.obULS3.Name = "obULS3"
        Me.obULS3.Size = New System.Drawing.Size(58, 20)
        Me.obULS3.TabIndex = 3
        Me.obULS3.TabStop = True
        Me.obULS3.Text = "ULS3"
        Me.obULS3.UseVisualStyleBackColor = True
        Me.obULS2.AutoSize = True
        Me.obULS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS2.Location = New System.Drawing.Point(27, 45)
        Me.obULS2.Name = "obULS2"
        Me.obULS2.Size = New System.Drawing.Size(58, 20)
        Me.obULS2.TabIndex = 2
        Me.obULS2.TabStop = True
        Me.obULS2.Text = "ULS2"
        Me.obULS2.UseVisualStyleBackColor = True
        Me.obULS1.AutoSize = True
        Me.obULS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obULS1.Location = New System.Drawing.Point(27, 24)
        Me.obULS1.Name = "obULS1"
        Me.obULS1.Size = New System.Drawing.Size(58, 20)
        Me.obULS1.TabIndex = 1
        Me.obULS1.TabStop = True
        Me.obULS1.Text = "ULS1"
        Me.obULS1.UseVisualStyleBackColor = True
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(134, 69)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "SLS2"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(134, 47)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "SLS1"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(134, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(57, 20)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "FLS1"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(134, 90)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton4.TabIndex = 10
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "User Defined"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(27, 134)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton5.TabIndex = 6
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "ULS9"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(27, 112)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "ULS7"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(27, 90)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "ULS4"
        Me.RadioButton7.UseVisualStyleBackColor = True
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(27, 68)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton8.TabIndex = 3
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "ULS3"
        Me.RadioButton8.UseVisualStyleBackColor = True
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(27, 45)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton9.TabIndex = 2
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "ULS2"
        Me.RadioButton9.UseVisualStyleBackColor = True
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(27, 24)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(58, 20)
        Me.RadioButton10.TabIndex = 1
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "ULS1"
        Me.RadioButton10.UseVisualStyleBackColor = True
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.Location = New System.Drawing.Point(134, 134)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(95, 20)
        Me.RadioButton11.TabIndex = 11
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Dead Loads"
        Me.RadioButton11.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(732, 627)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(71, 70)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BRIDGframe CHBDC  V8.0.3.0"
        Me.SSTab1.ResumeLayout(False)
        Me.FileTab.ResumeLayout(False)
        Me.FileTab.PerformLayout()
        Me.Geo1.ResumeLayout(False)
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Frame1_0.ResumeLayout(False)
        Me.Frame1_0.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.pnlS3.ResumeLayout(False)
        Me.pnlS3.PerformLayout()
        Me.pnlS2.ResumeLayout(False)
        Me.pnlS2.PerformLayout()
        Me.pnlS1.ResumeLayout(False)
        Me.pnlS1.PerformLayout()
        Me.pnlB3.ResumeLayout(False)
        Me.pnlB3.PerformLayout()
        Me.pnlB2.ResumeLayout(False)
        Me.pnlB2.PerformLayout()
        Me.pnlB1.ResumeLayout(False)
        Me.pnlB1.PerformLayout()
        Me.Geo2.ResumeLayout(False)
        Me.Frame1_8.ResumeLayout(False)
        Me.Frame1_8.PerformLayout()
        Me.Frame1_9.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Frame1_7.ResumeLayout(False)
        Me.Frame1_7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Prop1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gbMemberLengths.ResumeLayout(False)
        Me.gbMemberLengths.PerformLayout()
        Me.Frame1_3.ResumeLayout(False)
        Me.Frame1_3.PerformLayout()
        Me.Prop2.ResumeLayout(False)
        Me.gbSuperXSection.ResumeLayout(False)
        Me.gbSuperXSection.PerformLayout()
        Me.gbBridgePlatform.ResumeLayout(False)
        Me.gbBridgePlatform.PerformLayout()
        Me.Prop3.ResumeLayout(False)
        Me.Frame1_5.ResumeLayout(False)
        Me.Frame1_5.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Factors2.ResumeLayout(False)
        Me.gbFactors2.ResumeLayout(False)
        Me.gbFactors2.PerformLayout()
        Me.Comb2.ResumeLayout(False)
        Me.Comb2.PerformLayout()
        Me.gbQuake2.ResumeLayout(False)
        Me.gbQuake2.PerformLayout()
        Me.gbDiffS2.ResumeLayout(False)
        Me.gbDiffS2.PerformLayout()
        Me.gbLive2.ResumeLayout(False)
        Me.gbLive2.PerformLayout()
        Me.gbWind2.ResumeLayout(False)
        Me.gbWind2.PerformLayout()
        Me.gbKLoads.ResumeLayout(False)
        Me.gbKLoads.PerformLayout()
        Me.gbDead2.ResumeLayout(False)
        Me.gbDead2.PerformLayout()
        Me.gbSID2.ResumeLayout(False)
        Me.gbSID2.PerformLayout()
        Me.gbSoil2.ResumeLayout(False)
        Me.gbSoil2.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Loads1.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Frame1_6.ResumeLayout(False)
        Me.Frame1_6.PerformLayout()
        Me.Frame1_10.ResumeLayout(False)
        Me.Frame1_10.PerformLayout()
        Me.Frame1_11.ResumeLayout(False)
        Me.Frame1_11.PerformLayout()
        Me.Loads2.ResumeLayout(False)
        Me.gbPedestrian.ResumeLayout(False)
        Me.gbPedestrian.PerformLayout()
        Me.gbBraking.ResumeLayout(False)
        Me.gbBraking.PerformLayout()
        Me.gb2Trucks.ResumeLayout(False)
        Me.gb2Trucks.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.gbTruckGroups.ResumeLayout(False)
        Me.gbTruckGroups.PerformLayout()
        Me.Loads3.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.gbTrucks.ResumeLayout(False)
        Me.gbTrucks.PerformLayout()
        Me.Loads4.ResumeLayout(False)
        Me.Frame1_15.ResumeLayout(False)
        Me.Frame1_15.PerformLayout()
        Me.Frame1_16.ResumeLayout(False)
        Me.Frame1_16.PerformLayout()
        Me.Loads5.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Frame1_17.ResumeLayout(False)
        Me.Frame1_17.PerformLayout()
        Me.Frame1_18.ResumeLayout(False)
        Me.Frame1_18.PerformLayout()
        Me.Loads6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.Loads7.ResumeLayout(False)
        Me.Loads7.PerformLayout()
        Me.gbEarthquake.ResumeLayout(False)
        Me.gbEarthquake.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Analysis.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Frame1_4.ResumeLayout(False)
        Me.Frame1_21.ResumeLayout(False)
        Me.Frame1_21.PerformLayout()
        Me.Frame1_20.ResumeLayout(False)
        Me.Frame1_20.PerformLayout()
        Me.Comb1.ResumeLayout(False)
        Me.gbDiffS1.ResumeLayout(False)
        Me.gbDiffS1.PerformLayout()
        Me.gbWind1.ResumeLayout(False)
        Me.gbWind1.PerformLayout()
        Me.gbSoil1.ResumeLayout(False)
        Me.gbSoil1.PerformLayout()
        Me.gbDiffT1.ResumeLayout(False)
        Me.gbDiffT1.PerformLayout()
        Me.gbOther1.ResumeLayout(False)
        Me.gbOther1.PerformLayout()
        Me.gbTemp1.ResumeLayout(False)
        Me.gbTemp1.PerformLayout()
        Me.gbDead1.ResumeLayout(False)
        Me.gbDead1.PerformLayout()
        Me.gbSID1.ResumeLayout(False)
        Me.gbSID1.PerformLayout()
        Me.gbThermal1.ResumeLayout(False)
        Me.gbThermal1.PerformLayout()
        Me.gbLive1.ResumeLayout(False)
        Me.gbLive1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
