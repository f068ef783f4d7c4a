Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.obTypeAutoManual = New System.Windows.Forms.RadioButton()
        Me.obTypeManual = New System.Windows.Forms.RadioButton()
        Me.obTypeAuto = New System.Windows.Forms.RadioButton()
        Me.Frame1_4 = New System.Windows.Forms.GroupBox()
        Me.cbPrintPreview = New System.Windows.Forms.CheckBox()
        Me.cbGetConfirmation = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbPrint_20 = New System.Windows.Forms.CheckBox()
        Me.cmdSelectAll = New System.Windows.Forms.Button()
        Me.cbPrint_19 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_18 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_17 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_16 = New System.Windows.Forms.CheckBox()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cbPrint_0 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_1 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_2 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_3 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_5 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_7 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_9 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_10 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_11 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_12 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_13 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_14 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_15 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_4 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_6 = New System.Windows.Forms.CheckBox()
        Me.cbPrint_8 = New System.Windows.Forms.CheckBox()
        Me.Frame1_21 = New System.Windows.Forms.GroupBox()
        Me.tbAxleSpacing = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdRun2 = New System.Windows.Forms.Button()
        Me.tbVehLoc = New System.Windows.Forms.TextBox()
        Me.tbSubLoc = New System.Windows.Forms.TextBox()
        Me.tbSuperLoc = New System.Windows.Forms.TextBox()
        Me.Label1_148 = New System.Windows.Forms.Label()
        Me.Label1_147 = New System.Windows.Forms.Label()
        Me.Label1_146 = New System.Windows.Forms.Label()
        Me.Frame1_20 = New System.Windows.Forms.GroupBox()
        Me.cbOutputAll = New System.Windows.Forms.CheckBox()
        Me.lbRunProgress = New System.Windows.Forms.Label()
        Me.cmdRun1 = New System.Windows.Forms.Button()
        Me.tbDivSuper = New System.Windows.Forms.TextBox()
        Me.Label1_25 = New System.Windows.Forms.Label()
        Me.Comb1 = New System.Windows.Forms.TabPage()
        Me.cmdCombPrint = New System.Windows.Forms.Button()
        Me.cmdCombinations = New System.Windows.Forms.Button()
        Me.gbDiffS1 = New System.Windows.Forms.GroupBox()
        Me.obDSNeg = New System.Windows.Forms.RadioButton()
        Me.tbFDS2 = New System.Windows.Forms.TextBox()
        Me.obDSPos = New System.Windows.Forms.RadioButton()
        Me.tbFDS1 = New System.Windows.Forms.TextBox()
        Me.gbWind1 = New System.Windows.Forms.GroupBox()
        Me.obWindUp = New System.Windows.Forms.RadioButton()
        Me.tbFW2 = New System.Windows.Forms.TextBox()
        Me.obWindDown = New System.Windows.Forms.RadioButton()
        Me.tbFW1 = New System.Windows.Forms.TextBox()
        Me.gbSoil1 = New System.Windows.Forms.GroupBox()
        Me.obSoilCont = New System.Windows.Forms.RadioButton()
        Me.tbFSP2 = New System.Windows.Forms.TextBox()
        Me.obSoilExp = New System.Windows.Forms.RadioButton()
        Me.tbFSP1 = New System.Windows.Forms.TextBox()
        Me.gbDiffT1 = New System.Windows.Forms.GroupBox()
        Me.obDTmin = New System.Windows.Forms.RadioButton()
        Me.tbFDT2 = New System.Windows.Forms.TextBox()
        Me.obDTmax = New System.Windows.Forms.RadioButton()
        Me.tbFDT1 = New System.Windows.Forms.TextBox()
        Me.gbOther1 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.tbFSh = New System.Windows.Forms.TextBox()
        Me.tbFDSh = New System.Windows.Forms.TextBox()
        Me.tbFPC = New System.Windows.Forms.TextBox()
        Me.gbTemp1 = New System.Windows.Forms.GroupBox()
        Me.obTempCont = New System.Windows.Forms.RadioButton()
        Me.tbFT2 = New System.Windows.Forms.TextBox()
        Me.obTempExp = New System.Windows.Forms.RadioButton()
        Me.tbFT1 = New System.Windows.Forms.TextBox()
        Me.gbDead1 = New System.Windows.Forms.GroupBox()
        Me.lbDead4 = New System.Windows.Forms.Label()
        Me.lbDead3 = New System.Windows.Forms.Label()
        Me.lbDead2 = New System.Windows.Forms.Label()
        Me.lbDead1 = New System.Windows.Forms.Label()
        Me.tbFD4 = New System.Windows.Forms.TextBox()
        Me.tbFD2 = New System.Windows.Forms.TextBox()
        Me.tbFD3 = New System.Windows.Forms.TextBox()
        Me.tbFD1 = New System.Windows.Forms.TextBox()
        Me.gbSID1 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tbFSD5 = New System.Windows.Forms.TextBox()
        Me.lbSDead4 = New System.Windows.Forms.Label()
        Me.lbSDead3 = New System.Windows.Forms.Label()
        Me.lbSDead2 = New System.Windows.Forms.Label()
        Me.lbSDead1 = New System.Windows.Forms.Label()
        Me.tbFSD4 = New System.Windows.Forms.TextBox()
        Me.tbFSD2 = New System.Windows.Forms.TextBox()
        Me.tbFSD3 = New System.Windows.Forms.TextBox()
        Me.tbFSD1 = New System.Windows.Forms.TextBox()
        Me.gbThermal1 = New System.Windows.Forms.GroupBox()
        Me.obTGwinterPos = New System.Windows.Forms.RadioButton()
        Me.tbFTG2 = New System.Windows.Forms.TextBox()
        Me.obTGwinterNeg = New System.Windows.Forms.RadioButton()
        Me.tbFTG3 = New System.Windows.Forms.TextBox()
        Me.obTGsummer = New System.Windows.Forms.RadioButton()
        Me.tbFTG1 = New System.Windows.Forms.TextBox()
        Me.gbLive1 = New System.Windows.Forms.GroupBox()
        Me.cbMLF1 = New System.Windows.Forms.CheckBox()
        Me.cbInclBraking = New System.Windows.Forms.CheckBox()
        Me.obLive2Neg = New System.Windows.Forms.RadioButton()
        Me.tbFL4 = New System.Windows.Forms.TextBox()
        Me.obLiveNeg = New System.Windows.Forms.RadioButton()
        Me.tbFL2 = New System.Windows.Forms.TextBox()
        Me.obLive2Pos = New System.Windows.Forms.RadioButton()
        Me.tbFL3 = New System.Windows.Forms.TextBox()
        Me.obLivePos = New System.Windows.Forms.RadioButton()
        Me.tbFL1 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.tbLF3 = New System.Windows.Forms.TextBox()
        Me.obLFSub = New System.Windows.Forms.RadioButton()
        Me.obDivSub = New System.Windows.Forms.RadioButton()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.tbLF2 = New System.Windows.Forms.TextBox()
        Me.obLFAll = New System.Windows.Forms.RadioButton()
        Me.obDivAll = New System.Windows.Forms.RadioButton()
        Me.obUserDefined = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.tbLF1 = New System.Windows.Forms.TextBox()
        Me.obLFRem = New System.Windows.Forms.RadioButton()
        Me.obDivRem = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.obUseFactors = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.obInt1 = New System.Windows.Forms.RadioButton()
        Me.obInt2 = New System.Windows.Forms.RadioButton()
        Me.obExt1 = New System.Windows.Forms.RadioButton()
        Me.obExt2 = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbDead = New System.Windows.Forms.CheckBox()
        Me.obSLS2 = New System.Windows.Forms.RadioButton()
        Me.obSLS1 = New System.Windows.Forms.RadioButton()
        Me.obFLS1 = New System.Windows.Forms.RadioButton()
        Me.obUser = New System.Windows.Forms.RadioButton()
        Me.obULS9 = New System.Windows.Forms.RadioButton()
        Me.obULS5 = New System.Windows.Forms.RadioButton()
        Me.obULS4 = New System.Windows.Forms.RadioButton()
        Me.obULS3 = New System.Windows.Forms.RadioButton()
        Me.obULS2 = New System.Windows.Forms.RadioButton()
        Me.obULS1 = New System.Windows.Forms.RadioButton()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.SSTab1.SuspendLayout
        Me.FileTab.SuspendLayout
        Me.Geo1.SuspendLayout
        Me.Frame1_1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.Panel12.SuspendLayout
        Me.Panel13.SuspendLayout
        Me.Panel7.SuspendLayout
        Me.Panel6.SuspendLayout
        Me.Frame1_0.SuspendLayout
        Me.Panel33.SuspendLayout
        Me.pnlS3.SuspendLayout
        Me.pnlS2.SuspendLayout
        Me.pnlS1.SuspendLayout
        Me.pnlB3.SuspendLayout
        Me.pnlB2.SuspendLayout
        Me.pnlB1.SuspendLayout
        Me.Geo2.SuspendLayout
        Me.Frame1_8.SuspendLayout
        Me.Frame1_9.SuspendLayout
        Me.Panel19.SuspendLayout
        Me.Panel18.SuspendLayout
        Me.Frame1_7.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.Panel16.SuspendLayout
        Me.Panel17.SuspendLayout
        Me.Panel14.SuspendLayout
        Me.Panel15.SuspendLayout
        Me.Prop1.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.gbMemberLengths.SuspendLayout
        Me.Frame1_3.SuspendLayout
        Me.Prop2.SuspendLayout
        Me.gbSuperXSection.SuspendLayout
        Me.gbBridgePlatform.SuspendLayout
        Me.Prop3.SuspendLayout
        Me.Frame1_5.SuspendLayout
        Me.Panel24.SuspendLayout
        Me.Panel23.SuspendLayout
        Me.Panel22.SuspendLayout
        Me.Panel21.SuspendLayout
        Me.Factors2.SuspendLayout
        Me.gbFactors2.SuspendLayout
        Me.Comb2.SuspendLayout
        Me.gbQuake2.SuspendLayout
        Me.gbDiffS2.SuspendLayout
        Me.gbLive2.SuspendLayout
        Me.gbWind2.SuspendLayout
        Me.gbKLoads.SuspendLayout
        Me.gbDead2.SuspendLayout
        Me.gbSID2.SuspendLayout
        Me.gbSoil2.SuspendLayout
        Me.GroupBox19.SuspendLayout
        Me.Panel27.SuspendLayout
        Me.Panel28.SuspendLayout
        Me.Panel29.SuspendLayout
        Me.Panel30.SuspendLayout
        Me.Panel31.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.Loads1.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.Frame1_6.SuspendLayout
        Me.Frame1_10.SuspendLayout
        Me.Frame1_11.SuspendLayout
        Me.Loads2.SuspendLayout
        Me.gbPedestrian.SuspendLayout
        Me.gbBraking.SuspendLayout
        Me.gb2Trucks.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.gbTruckGroups.SuspendLayout
        Me.Loads3.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.gbTrucks.SuspendLayout
        Me.Loads4.SuspendLayout
        Me.Frame1_15.SuspendLayout
        Me.Frame1_16.SuspendLayout
        Me.Loads5.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.GroupBox13.SuspendLayout
        Me.Frame1_17.SuspendLayout
        Me.Frame1_18.SuspendLayout
        Me.Loads6.SuspendLayout
        Me.GroupBox10.SuspendLayout
        Me.Loads7.SuspendLayout
        Me.gbEarthquake.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.Analysis.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.Frame1_4.SuspendLayout
        Me.Frame1_21.SuspendLayout
        Me.Frame1_20.SuspendLayout
        Me.Comb1.SuspendLayout
        Me.gbDiffS1.SuspendLayout
        Me.gbWind1.SuspendLayout
        Me.gbSoil1.SuspendLayout
        Me.gbDiffT1.SuspendLayout
        Me.gbOther1.SuspendLayout
        Me.gbTemp1.SuspendLayout
        Me.gbDead1.SuspendLayout
        Me.gbSID1.SuspendLayout
        Me.gbThermal1.SuspendLayout
        Me.gbLive1.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.Panel25.SuspendLayout
        Me.Panel5.SuspendLayout
        Me.Panel9.SuspendLayout
        Me.Panel8.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.SuspendLayout
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me.FileTab)
        Me.SSTab1.Controls.Add(Me.Geo1)
        Me.SSTab1.Controls.Add(Me.Geo2)
        Me.SSTab1.Controls.Add(Me.Prop1)
        Me.SSTab1.Controls.Add(Me.Prop2)
        Me.SSTab1.Controls.Add(Me.Prop3)
        Me.SSTab1.Controls.Add(Me.Factors2)
        Me.SSTab1.Controls.Add(Me.Comb2)
        Me.SSTab1.Controls.Add(Me.Loads1)
        Me.SSTab1.Controls.Add(Me.Loads2)
        Me.SSTab1.Controls.Add(Me.Loads3)
        Me.SSTab1.Controls.Add(Me.Loads4)
        Me.SSTab1.Controls.Add(Me.Loads5)
        Me.SSTab1.Controls.Add(Me.Loads6)
        Me.SSTab1.Controls.Add(Me.Loads7)
        Me.SSTab1.Controls.Add(Me.Analysis)
        Me.SSTab1.Controls.Add(Me.Comb1)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SSTab1.HotTrack = true
        Me.SSTab1.ItemSize = New System.Drawing.Size(120, 21)
        Me.SSTab1.Location = New System.Drawing.Point(6, 3)
        Me.SSTab1.Multiline = true
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.Padding = New System.Drawing.Point(12, 2)
        Me.SSTab1.SelectedIndex = 4
        Me.SSTab1.Size = New System.Drawing.Size(726, 616)
        Me.SSTab1.TabIndex = 0
        '
        'FileTab
        '
        Me.FileTab.BackColor = System.Drawing.SystemColors.Control
        Me.FileTab.Controls.Add(Me.cmdUnzip)
        Me.FileTab.Controls.Add(Me.lbProgress)
        Me.FileTab.Controls.Add(Me.ProgressBar1)
        Me.FileTab.Controls.Add(Me.cmdGetLicense)
        Me.FileTab.Controls.Add(Me.cmdTutorial)
        Me.FileTab.Controls.Add(Me.Label22)
        Me.FileTab.Controls.Add(Me.cmdImport)
        Me.FileTab.Controls.Add(Me.lbFilename)
        Me.FileTab.Controls.Add(Me.lbPath)
        Me.FileTab.Controls.Add(Me.Label48)
        Me.FileTab.Controls.Add(Me.Label1_0)
        Me.FileTab.Controls.Add(Me.Label1_1)
        Me.FileTab.Controls.Add(Me.Label1_8)
        Me.FileTab.Controls.Add(Me.Label1_7)
        Me.FileTab.Controls.Add(Me.Label1_6)
        Me.FileTab.Controls.Add(Me.Label1_5)
        Me.FileTab.Controls.Add(Me.Label1_3)
        Me.FileTab.Controls.Add(Me.Label1_4)
        Me.FileTab.Controls.Add(Me.Label1_166)
        Me.FileTab.Controls.Add(Me.Label7)
        Me.FileTab.Controls.Add(Me.tbProject_5)
        Me.FileTab.Controls.Add(Me.tbProject_4)
        Me.FileTab.Controls.Add(Me.tbProject_3)
        Me.FileTab.Controls.Add(Me.tbProject_2)
        Me.FileTab.Controls.Add(Me.tbProject_0)
        Me.FileTab.Controls.Add(Me.cmdLoad)
        Me.FileTab.Controls.Add(Me.tbProject_1)
        Me.FileTab.Controls.Add(Me.cmdPath)
        Me.FileTab.Location = New System.Drawing.Point(4, 46)
        Me.FileTab.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.FileTab.Name = "FileTab"
        Me.FileTab.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.FileTab.Size = New System.Drawing.Size(718, 566)
        Me.FileTab.TabIndex = 0
        Me.FileTab.Text = "File"
        '
        'cmdUnzip
        '
        Me.cmdUnzip.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUnzip.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUnzip.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdUnzip.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdUnzip.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUnzip.Location = New System.Drawing.Point(594, 11)
        Me.cmdUnzip.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdUnzip.Name = "cmdUnzip"
        Me.cmdUnzip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUnzip.Size = New System.Drawing.Size(104, 30)
        Me.cmdUnzip.TabIndex = 590
        Me.cmdUnzip.Text = "Unzip"
        Me.cmdUnzip.UseVisualStyleBackColor = false
        Me.cmdUnzip.Visible = false
        '
        'lbProgress
        '
        Me.lbProgress.BackColor = System.Drawing.Color.Transparent
        Me.lbProgress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbProgress.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbProgress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbProgress.Location = New System.Drawing.Point(24, 16)
        Me.lbProgress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProgress.Name = "lbProgress"
        Me.lbProgress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbProgress.Size = New System.Drawing.Size(124, 17)
        Me.lbProgress.TabIndex = 589
        Me.lbProgress.Text = "Download Progress:"
        Me.lbProgress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(158, 12)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(420, 23)
        Me.ProgressBar1.TabIndex = 588
        '
        'cmdGetLicense
        '
        Me.cmdGetLicense.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetLicense.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetLicense.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGetLicense.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGetLicense.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetLicense.Location = New System.Drawing.Point(594, 468)
        Me.cmdGetLicense.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdGetLicense.Name = "cmdGetLicense"
        Me.cmdGetLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetLicense.Size = New System.Drawing.Size(104, 30)
        Me.cmdGetLicense.TabIndex = 574
        Me.cmdGetLicense.Text = "Get License"
        Me.cmdGetLicense.UseVisualStyleBackColor = false
        Me.cmdGetLicense.Visible = false
        '
        'cmdTutorial
        '
        Me.cmdTutorial.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTutorial.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTutorial.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdTutorial.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdTutorial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTutorial.Location = New System.Drawing.Point(594, 432)
        Me.cmdTutorial.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdTutorial.Name = "cmdTutorial"
        Me.cmdTutorial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTutorial.Size = New System.Drawing.Size(104, 30)
        Me.cmdTutorial.TabIndex = 573
        Me.cmdTutorial.Text = "Tutorial"
        Me.cmdTutorial.UseVisualStyleBackColor = false
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(347, 126)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(239, 17)
        Me.Label22.TabIndex = 569
        Me.Label22.Text = "Old Version Workbook:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdImport
        '
        Me.cmdImport.BackColor = System.Drawing.SystemColors.Control
        Me.cmdImport.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdImport.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdImport.Location = New System.Drawing.Point(594, 119)
        Me.cmdImport.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImport.Size = New System.Drawing.Size(104, 30)
        Me.cmdImport.TabIndex = 568
        Me.cmdImport.Text = "Import"
        Me.cmdImport.UseVisualStyleBackColor = false
        '
        'lbFilename
        '
        Me.lbFilename.BackColor = System.Drawing.SystemColors.Control
        Me.lbFilename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFilename.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbFilename.ForeColor = System.Drawing.Color.Red
        Me.lbFilename.Location = New System.Drawing.Point(159, 198)
        Me.lbFilename.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFilename.Name = "lbFilename"
        Me.lbFilename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFilename.Size = New System.Drawing.Size(545, 17)
        Me.lbFilename.TabIndex = 567
        Me.lbFilename.Text = "Not Loaded"
        '
        'lbPath
        '
        Me.lbPath.BackColor = System.Drawing.SystemColors.Control
        Me.lbPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPath.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbPath.Location = New System.Drawing.Point(159, 153)
        Me.lbPath.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPath.Name = "lbPath"
        Me.lbPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPath.Size = New System.Drawing.Size(545, 34)
        Me.lbPath.TabIndex = 566
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(347, 54)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(239, 17)
        Me.Label48.TabIndex = 564
        Me.Label48.Text = "Required BRIDGframe Workbook:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_0
        '
        Me.Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_0.Location = New System.Drawing.Point(57, 153)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_0.Size = New System.Drawing.Size(94, 19)
        Me.Label1_0.TabIndex = 2
        Me.Label1_0.Text = "Path:"
        Me.Label1_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_1.Location = New System.Drawing.Point(56, 198)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_1.Size = New System.Drawing.Size(94, 19)
        Me.Label1_1.TabIndex = 3
        Me.Label1_1.Text = "Filename:"
        Me.Label1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_8
        '
        Me.Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_8.Location = New System.Drawing.Point(36, 371)
        Me.Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_8.Size = New System.Drawing.Size(114, 19)
        Me.Label1_8.TabIndex = 9
        Me.Label1_8.Text = "Date:"
        Me.Label1_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_7.Location = New System.Drawing.Point(25, 342)
        Me.Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_7.Size = New System.Drawing.Size(123, 19)
        Me.Label1_7.TabIndex = 8
        Me.Label1_7.Text = "Designer:"
        Me.Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_6.Location = New System.Drawing.Point(25, 315)
        Me.Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_6.Size = New System.Drawing.Size(123, 19)
        Me.Label1_6.TabIndex = 7
        Me.Label1_6.Text = "Design Firm:"
        Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_5.Location = New System.Drawing.Point(36, 286)
        Me.Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_5.Size = New System.Drawing.Size(114, 19)
        Me.Label1_5.TabIndex = 6
        Me.Label1_5.Text = "Client:"
        Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_3.Location = New System.Drawing.Point(25, 230)
        Me.Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_3.Size = New System.Drawing.Size(123, 19)
        Me.Label1_3.TabIndex = 4
        Me.Label1_3.Text = "Project Name:"
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_4.Location = New System.Drawing.Point(19, 257)
        Me.Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_4.Size = New System.Drawing.Size(130, 19)
        Me.Label1_4.TabIndex = 5
        Me.Label1_4.Text = "Project Number:"
        Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1_166
        '
        Me.Label1_166.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_166.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_166.Location = New System.Drawing.Point(390, 90)
        Me.Label1_166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_166.Name = "Label1_166"
        Me.Label1_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_166.Size = New System.Drawing.Size(195, 17)
        Me.Label1_166.TabIndex = 1
        Me.Label1_166.Text = "Set Path as Default:"
        Me.Label1_166.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.Location = New System.Drawing.Point(26, 432)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(503, 89)
        Me.Label7.TabIndex = 562
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbProject_5
        '
        Me.tbProject_5.AcceptsReturn = true
        Me.tbProject_5.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_5.Location = New System.Drawing.Point(159, 366)
        Me.tbProject_5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_5.MaxLength = 0
        Me.tbProject_5.Name = "tbProject_5"
        Me.tbProject_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_5.Size = New System.Drawing.Size(226, 22)
        Me.tbProject_5.TabIndex = 18
        '
        'tbProject_4
        '
        Me.tbProject_4.AcceptsReturn = true
        Me.tbProject_4.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_4.Location = New System.Drawing.Point(159, 338)
        Me.tbProject_4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_4.MaxLength = 0
        Me.tbProject_4.Name = "tbProject_4"
        Me.tbProject_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_4.Size = New System.Drawing.Size(547, 22)
        Me.tbProject_4.TabIndex = 17
        '
        'tbProject_3
        '
        Me.tbProject_3.AcceptsReturn = true
        Me.tbProject_3.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_3.Location = New System.Drawing.Point(159, 309)
        Me.tbProject_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_3.MaxLength = 0
        Me.tbProject_3.Name = "tbProject_3"
        Me.tbProject_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_3.Size = New System.Drawing.Size(547, 22)
        Me.tbProject_3.TabIndex = 16
        '
        'tbProject_2
        '
        Me.tbProject_2.AcceptsReturn = true
        Me.tbProject_2.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_2.Location = New System.Drawing.Point(159, 283)
        Me.tbProject_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_2.MaxLength = 0
        Me.tbProject_2.Name = "tbProject_2"
        Me.tbProject_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_2.Size = New System.Drawing.Size(547, 22)
        Me.tbProject_2.TabIndex = 15
        '
        'tbProject_0
        '
        Me.tbProject_0.AcceptsReturn = true
        Me.tbProject_0.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_0.Location = New System.Drawing.Point(159, 226)
        Me.tbProject_0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_0.MaxLength = 0
        Me.tbProject_0.Name = "tbProject_0"
        Me.tbProject_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_0.Size = New System.Drawing.Size(547, 22)
        Me.tbProject_0.TabIndex = 13
        '
        'cmdLoad
        '
        Me.cmdLoad.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLoad.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLoad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdLoad.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLoad.Location = New System.Drawing.Point(594, 47)
        Me.cmdLoad.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLoad.Size = New System.Drawing.Size(104, 30)
        Me.cmdLoad.TabIndex = 12
        Me.cmdLoad.Text = "Load"
        Me.cmdLoad.UseVisualStyleBackColor = false
        '
        'tbProject_1
        '
        Me.tbProject_1.AcceptsReturn = true
        Me.tbProject_1.BackColor = System.Drawing.SystemColors.Window
        Me.tbProject_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbProject_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbProject_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbProject_1.Location = New System.Drawing.Point(159, 254)
        Me.tbProject_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbProject_1.MaxLength = 0
        Me.tbProject_1.Name = "tbProject_1"
        Me.tbProject_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbProject_1.Size = New System.Drawing.Size(229, 22)
        Me.tbProject_1.TabIndex = 14
        '
        'cmdPath
        '
        Me.cmdPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPath.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdPath.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPath.Location = New System.Drawing.Point(594, 83)
        Me.cmdPath.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdPath.Name = "cmdPath"
        Me.cmdPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPath.Size = New System.Drawing.Size(104, 30)
        Me.cmdPath.TabIndex = 0
        Me.cmdPath.Text = "Default"
        Me.cmdPath.UseVisualStyleBackColor = false
        '
        'Geo1
        '
        Me.Geo1.BackColor = System.Drawing.SystemColors.Control
        Me.Geo1.Controls.Add(Me.Label3_0)
        Me.Geo1.Controls.Add(Me.Frame1_1)
        Me.Geo1.Controls.Add(Me.Frame1_0)
        Me.Geo1.Location = New System.Drawing.Point(4, 46)
        Me.Geo1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Geo1.Name = "Geo1"
        Me.Geo1.Size = New System.Drawing.Size(718, 566)
        Me.Geo1.TabIndex = 1
        Me.Geo1.Text = "Geometry 1"
        '
        'Label3_0
        '
        Me.Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label3_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label3_0.Location = New System.Drawing.Point(28, 524)
        Me.Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_0.Size = New System.Drawing.Size(666, 21)
        Me.Label3_0.TabIndex = 20
        '
        'Frame1_1
        '
        Me.Frame1_1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_1.Controls.Add(Me.Label2)
        Me.Frame1_1.Controls.Add(Me.GroupBox2)
        Me.Frame1_1.Controls.Add(Me.GroupBox1)
        Me.Frame1_1.Controls.Add(Me.Panel12)
        Me.Frame1_1.Controls.Add(Me.Panel13)
        Me.Frame1_1.Controls.Add(Me.tbShoeNonLA)
        Me.Frame1_1.Controls.Add(Me.tbShoeNonRA)
        Me.Frame1_1.Controls.Add(Me.tbShearNonLA)
        Me.Frame1_1.Controls.Add(Me.tbShearNonRA)
        Me.Frame1_1.Controls.Add(Me.Label1_22)
        Me.Frame1_1.Controls.Add(Me.Label1_24)
        Me.Frame1_1.Controls.Add(Me.Label1_23)
        Me.Frame1_1.Controls.Add(Me.Label1_21)
        Me.Frame1_1.Controls.Add(Me.Panel7)
        Me.Frame1_1.Controls.Add(Me.Panel6)
        Me.Frame1_1.Controls.Add(Me.tbAbutPilesRH)
        Me.Frame1_1.Controls.Add(Me.tbAbutPilesLH)
        Me.Frame1_1.Controls.Add(Me.tbAbutRigidRH)
        Me.Frame1_1.Controls.Add(Me.tbAbutRigidLH)
        Me.Frame1_1.Controls.Add(Me.tbAbutIntRH)
        Me.Frame1_1.Controls.Add(Me.tbAbutIntLH)
        Me.Frame1_1.Controls.Add(Me.Label1_19)
        Me.Frame1_1.Controls.Add(Me.Label1_18)
        Me.Frame1_1.Controls.Add(Me.Label1_17)
        Me.Frame1_1.Controls.Add(Me.Label1_16)
        Me.Frame1_1.Controls.Add(Me.Label1_15)
        Me.Frame1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_1.Location = New System.Drawing.Point(10, 198)
        Me.Frame1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_1.Size = New System.Drawing.Size(703, 310)
        Me.Frame1_1.TabIndex = 1
        Me.Frame1_1.TabStop = false
        Me.Frame1_1.Text = "Abutments - Continuous"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(6, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Abutments - Non-continuous"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.obAbutIntL)
        Me.GroupBox2.Controls.Add(Me.obAbutRigidL)
        Me.GroupBox2.Controls.Add(Me.obAbutNonL)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(145, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(58, 285)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Left"
        '
        'obAbutIntL
        '
        Me.obAbutIntL.AutoSize = true
        Me.obAbutIntL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutIntL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutIntL.Location = New System.Drawing.Point(15, 29)
        Me.obAbutIntL.Name = "obAbutIntL"
        Me.obAbutIntL.Size = New System.Drawing.Size(28, 20)
        Me.obAbutIntL.TabIndex = 0
        Me.obAbutIntL.TabStop = true
        Me.obAbutIntL.Text = "    "
        Me.obAbutIntL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutIntL.UseVisualStyleBackColor = true
        '
        'obAbutRigidL
        '
        Me.obAbutRigidL.AutoSize = true
        Me.obAbutRigidL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutRigidL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutRigidL.Location = New System.Drawing.Point(15, 96)
        Me.obAbutRigidL.Name = "obAbutRigidL"
        Me.obAbutRigidL.Size = New System.Drawing.Size(28, 20)
        Me.obAbutRigidL.TabIndex = 1
        Me.obAbutRigidL.TabStop = true
        Me.obAbutRigidL.Text = "    "
        Me.obAbutRigidL.UseVisualStyleBackColor = true
        '
        'obAbutNonL
        '
        Me.obAbutNonL.AutoSize = true
        Me.obAbutNonL.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutNonL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonL.Location = New System.Drawing.Point(15, 223)
        Me.obAbutNonL.Name = "obAbutNonL"
        Me.obAbutNonL.Size = New System.Drawing.Size(28, 20)
        Me.obAbutNonL.TabIndex = 3
        Me.obAbutNonL.TabStop = true
        Me.obAbutNonL.Text = "    "
        Me.obAbutNonL.UseVisualStyleBackColor = true
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.obAbutIntR)
        Me.GroupBox1.Controls.Add(Me.obAbutNonR)
        Me.GroupBox1.Controls.Add(Me.obAbutRigidR)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(210, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(58, 285)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Right"
        '
        'obAbutIntR
        '
        Me.obAbutIntR.AutoSize = true
        Me.obAbutIntR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutIntR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutIntR.Location = New System.Drawing.Point(15, 56)
        Me.obAbutIntR.Name = "obAbutIntR"
        Me.obAbutIntR.Size = New System.Drawing.Size(28, 20)
        Me.obAbutIntR.TabIndex = 0
        Me.obAbutIntR.TabStop = true
        Me.obAbutIntR.Text = "    "
        Me.obAbutIntR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.obAbutIntR.UseVisualStyleBackColor = true
        '
        'obAbutNonR
        '
        Me.obAbutNonR.AutoSize = true
        Me.obAbutNonR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutNonR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonR.Location = New System.Drawing.Point(15, 249)
        Me.obAbutNonR.Name = "obAbutNonR"
        Me.obAbutNonR.Size = New System.Drawing.Size(28, 20)
        Me.obAbutNonR.TabIndex = 3
        Me.obAbutNonR.TabStop = true
        Me.obAbutNonR.Text = "    "
        Me.obAbutNonR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.obAbutNonR.UseVisualStyleBackColor = true
        '
        'obAbutRigidR
        '
        Me.obAbutRigidR.AutoSize = true
        Me.obAbutRigidR.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.obAbutRigidR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutRigidR.Location = New System.Drawing.Point(15, 123)
        Me.obAbutRigidR.Name = "obAbutRigidR"
        Me.obAbutRigidR.Size = New System.Drawing.Size(28, 20)
        Me.obAbutRigidR.TabIndex = 1
        Me.obAbutRigidR.TabStop = true
        Me.obAbutRigidR.Text = "    "
        Me.obAbutRigidR.UseVisualStyleBackColor = true
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.obAbutNonRightExp)
        Me.Panel12.Controls.Add(Me.obAbutNonRightFixed)
        Me.Panel12.Location = New System.Drawing.Point(274, 262)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(139, 25)
        Me.Panel12.TabIndex = 16
        '
        'obAbutNonRightExp
        '
        Me.obAbutNonRightExp.AutoSize = true
        Me.obAbutNonRightExp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonRightExp.Location = New System.Drawing.Point(67, 2)
        Me.obAbutNonRightExp.Name = "obAbutNonRightExp"
        Me.obAbutNonRightExp.Size = New System.Drawing.Size(52, 20)
        Me.obAbutNonRightExp.TabIndex = 1
        Me.obAbutNonRightExp.TabStop = true
        Me.obAbutNonRightExp.Text = "Free"
        Me.obAbutNonRightExp.UseVisualStyleBackColor = true
        '
        'obAbutNonRightFixed
        '
        Me.obAbutNonRightFixed.AutoSize = true
        Me.obAbutNonRightFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonRightFixed.Location = New System.Drawing.Point(3, 2)
        Me.obAbutNonRightFixed.Name = "obAbutNonRightFixed"
        Me.obAbutNonRightFixed.Size = New System.Drawing.Size(58, 20)
        Me.obAbutNonRightFixed.TabIndex = 0
        Me.obAbutNonRightFixed.TabStop = true
        Me.obAbutNonRightFixed.Text = "Fixed"
        Me.obAbutNonRightFixed.UseVisualStyleBackColor = true
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.obAbutNonLeftExp)
        Me.Panel13.Controls.Add(Me.obAbutNonLeftFixed)
        Me.Panel13.Location = New System.Drawing.Point(274, 235)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(139, 25)
        Me.Panel13.TabIndex = 15
        '
        'obAbutNonLeftExp
        '
        Me.obAbutNonLeftExp.AutoSize = true
        Me.obAbutNonLeftExp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonLeftExp.Location = New System.Drawing.Point(67, 2)
        Me.obAbutNonLeftExp.Name = "obAbutNonLeftExp"
        Me.obAbutNonLeftExp.Size = New System.Drawing.Size(52, 20)
        Me.obAbutNonLeftExp.TabIndex = 1
        Me.obAbutNonLeftExp.TabStop = true
        Me.obAbutNonLeftExp.Text = "Free"
        Me.obAbutNonLeftExp.UseVisualStyleBackColor = true
        '
        'obAbutNonLeftFixed
        '
        Me.obAbutNonLeftFixed.AutoSize = true
        Me.obAbutNonLeftFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutNonLeftFixed.Location = New System.Drawing.Point(3, 2)
        Me.obAbutNonLeftFixed.Name = "obAbutNonLeftFixed"
        Me.obAbutNonLeftFixed.Size = New System.Drawing.Size(58, 20)
        Me.obAbutNonLeftFixed.TabIndex = 0
        Me.obAbutNonLeftFixed.TabStop = true
        Me.obAbutNonLeftFixed.Text = "Fixed"
        Me.obAbutNonLeftFixed.UseVisualStyleBackColor = true
        '
        'tbShoeNonLA
        '
        Me.tbShoeNonLA.AcceptsReturn = true
        Me.tbShoeNonLA.BackColor = System.Drawing.SystemColors.Window
        Me.tbShoeNonLA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShoeNonLA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShoeNonLA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShoeNonLA.Location = New System.Drawing.Point(564, 237)
        Me.tbShoeNonLA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShoeNonLA.MaxLength = 0
        Me.tbShoeNonLA.Name = "tbShoeNonLA"
        Me.tbShoeNonLA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShoeNonLA.Size = New System.Drawing.Size(82, 22)
        Me.tbShoeNonLA.TabIndex = 31
        '
        'tbShoeNonRA
        '
        Me.tbShoeNonRA.AcceptsReturn = true
        Me.tbShoeNonRA.BackColor = System.Drawing.SystemColors.Window
        Me.tbShoeNonRA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShoeNonRA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShoeNonRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShoeNonRA.Location = New System.Drawing.Point(564, 263)
        Me.tbShoeNonRA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShoeNonRA.MaxLength = 0
        Me.tbShoeNonRA.Name = "tbShoeNonRA"
        Me.tbShoeNonRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShoeNonRA.Size = New System.Drawing.Size(82, 22)
        Me.tbShoeNonRA.TabIndex = 32
        '
        'tbShearNonLA
        '
        Me.tbShearNonLA.AcceptsReturn = true
        Me.tbShearNonLA.BackColor = System.Drawing.SystemColors.Window
        Me.tbShearNonLA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShearNonLA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShearNonLA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShearNonLA.Location = New System.Drawing.Point(438, 236)
        Me.tbShearNonLA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShearNonLA.MaxLength = 0
        Me.tbShearNonLA.Name = "tbShearNonLA"
        Me.tbShearNonLA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShearNonLA.Size = New System.Drawing.Size(82, 22)
        Me.tbShearNonLA.TabIndex = 23
        '
        'tbShearNonRA
        '
        Me.tbShearNonRA.AcceptsReturn = true
        Me.tbShearNonRA.BackColor = System.Drawing.SystemColors.Window
        Me.tbShearNonRA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tbShearNonRA.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tbShearNonRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbShearNonRA.Location = New System.Drawing.Point(438, 263)
        Me.tbShearNonRA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tbShearNonRA.MaxLength = 0
        Me.tbShearNonRA.Name = "tbShearNonRA"
        Me.tbShearNonRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbShearNonRA.Size = New System.Drawing.Size(82, 22)
        Me.tbShearNonRA.TabIndex = 24
        '
        'Label1_22
        '
        Me.Label1_22.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_22.Location = New System.Drawing.Point(274, 194)
        Me.Label1_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_22.Name = "Label1_22"
        Me.Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_22.Size = New System.Drawing.Size(120, 35)
        Me.Label1_22.TabIndex = 12
        Me.Label1_22.Text = "Horizontal Joint at Abutment Top"
        Me.Label1_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_24
        '
        Me.Label1_24.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_24.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_24.Location = New System.Drawing.Point(545, 194)
        Me.Label1_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_24.Name = "Label1_24"
        Me.Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_24.Size = New System.Drawing.Size(135, 35)
        Me.Label1_24.TabIndex = 28
        Me.Label1_24.Text = "Shoe Plate Thickness (mm)"
        Me.Label1_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_23
        '
        Me.Label1_23.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_23.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_23.Location = New System.Drawing.Point(414, 194)
        Me.Label1_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_23.Name = "Label1_23"
        Me.Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_23.Size = New System.Drawing.Size(129, 35)
        Me.Label1_23.TabIndex = 20
        Me.Label1_23.Text = "Total Bearing Shear Stiffness (kN/mm)"
        Me.Label1_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1_21
        '
        Me.Label1_21.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_21.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_21.Location = New System.Drawing.Point(31, 252)
        Me.Label1_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_21.Name = "Label1_21"
        Me.Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_21.Size = New System.Drawing.Size(84, 24)
        Me.Label1_21.TabIndex = 4
        Me.Label1_21.Text = "Non-integral:"
        Me.Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.obAbutRigidFree)
        Me.Panel7.Controls.Add(Me.obAbutRigidFixed)
        Me.Panel7.Controls.Add(Me.obAbutRigidPinned)
        Me.Panel7.Location = New System.Drawing.Point(404, 97)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(121, 96)
        Me.Panel7.TabIndex = 19
        '
        'obAbutRigidFree
        '
        Me.obAbutRigidFree.AutoSize = true
        Me.obAbutRigidFree.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutRigidFree.Location = New System.Drawing.Point(3, 68)
        Me.obAbutRigidFree.Name = "obAbutRigidFree"
        Me.obAbutRigidFree.Size = New System.Drawing.Size(84, 20)
        Me.obAbutRigidFree.TabIndex = 2
        Me.obAbutRigidFree.TabStop = true
        Me.obAbutRigidFree.Text = "Free Legs"
        Me.obAbutRigidFree.UseVisualStyleBackColor = true
        '
        'obAbutRigidFixed
        '
        Me.obAbutRigidFixed.AutoSize = true
        Me.obAbutRigidFixed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutRigidFixed.Location = New System.Drawing.Point(3, 40)
        Me.obAbutRigidFixed.Name = "obAbutRigidFixed"
        Me.obAbutRigidFixed.Size = New System.Drawing.Size(90, 20)
        Me.obAbutRigidFixed.TabIndex = 1
        Me.obAbutRigidFixed.TabStop = true
        Me.obAbutRigidFixed.Text = "Fixed Legs"
        Me.obAbutRigidFixed.UseVisualStyleBackColor = true
        '
        'obAbutRigidPinned
        '
        Me.obAbutRigidPinned.AutoSize = true
        Me.obAbutRigidPinned.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.obAbutRigidPinned.Location = New System.Drawing.Point(3, 14)
        Me.obAbutRigidPinned.Name = "obAbutRigidPinned"
        Me.obAbutRigidPinned.Size = New System.Drawing.Size(98, 20)
        Me.obAbutRigidPinned.TabIndex = 0
        Me.obAbutRigidPinned.TabStop = true
        Me.obAbutRigidPinned.Text = "Pinned Legs"
        Me.obAbutRigidPinned.UseVisualStyleBackColor = true
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.obAbutIntFixed)
    End Sub
End Class
