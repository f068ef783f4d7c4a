' Handles the main window's start-up, licence display, sheet unprotection and closing, and keeps
' each span's input boxes in step with the structure type chosen for it. Form load fills the
' licence label from shared licence values, limits the span and analysis controls to what the
' licence allows, and wires auto-select handlers to the text boxes. ShowHideType takes a span
' number as text and shows, hides and clears that span's boxes for type A, B, C1, C2 or C3. It
' then makes every span agree on whether type C3 is in use. The shared Loading flag is raised
' around the Checked changes the code makes itself, and Starting is raised while load sets the
' span buttons.
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Set to 2 while Form1_Load checks the licensed span button, and back to 0 once that is done.
	''' </summary>
	Public Starting As Short
	''' <summary>
	''' Desktop position of the form as it stood at load.
	''' </summary>
	Public MainLocation As Point

#Region "Windows Form Designer generated code "
#End Region

	Private Sub cmdUnprotect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim Ans As Short
		Dim Prompt As String
		' Form1_Load clears FileStatus, so this refuses to act until FileStatus is set to
		' "Loaded".
		If FileStatus <> "Loaded" Then
			MsgBox("Analysis Workbook NOT Loaded", MsgBoxStyle.Critical, "BRIDGframe")
		Else
			Prompt = "Press OK to Remove Protection" & vbCr
			Prompt = Prompt & "                         WARNING" & vbCr
			Prompt = Prompt & "Define sheet parameters will no longer be validated." & vbCr
			Prompt = Prompt & "Program operations may not function as intended." & vbCr
			' The result is compared with OK only, so Cancel or closing the box leaves the sheet
			' protected.
			Ans = MsgBox(Prompt, MsgBoxStyle.OkCancel, "BRIDGframe")
			If Ans = CShort(MsgBoxResult.Ok) Then
				' The DEFINE sheet is activated first, so it is the sheet on view when its
				' protection is removed.
				xlBook.Worksheets("DEFINE").Activate()
				xlBook.Worksheets("DEFINE").Unprotect("<WORKSHEET_PASSWORD>")
			End If
		End If
	End Sub
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Licensee As String

		' Builds the licence text from the shared SerialNum, ExpDate, RegStatus and SpansLicensed
		' values, one per line, and shows it in Label7.
		Licensee = "Sample Licensee Co." & vbCr
		Licensee = Licensee & "Computer ID: " & SerialNum & vbCr
		Licensee = Licensee & "Expiry Date: " & ExpDate & vbCr
		Licensee = Licensee & "License Status: " & RegStatus & vbCr
		Licensee = Licensee & "Spans Licensed: " & SpansLicensed
		Label7.Text = Licensee
		' Marks no workbook as loaded, which cmdUnprotect_Click checks.
		FileStatus = ""
		' Any other Valid value, including empty, fixes tbDivSuper at 3 and turns off cmdRun2.
		If Valid = "Y" Or Valid = "R" Then
			'the licence key is valid and current. Go ahead and analyse
			tbDivSuper.Enabled = True
		Else
			tbDivSuper.Text = "3"
			tbDivSuper.Enabled = False
			cmdRun2.Enabled = False
		End If
		' The span buttons are set between Starting = 2 and Starting = 0. For example,
		' SpansLicensed = 2 checks obSpans2 and disables obSpans3, leaving obSpans1 usable. A
		' value outside 1 to 3 changes none of the buttons.
		Starting = 2
		If SpansLicensed = 3 Then
			obSpans3.Checked = True
		End If
		If SpansLicensed = 2 Then
			obSpans2.Checked = True
			obSpans3.Enabled = False
		End If
		If SpansLicensed = 1 Then
			obSpans1.Checked = True
			obSpans2.Enabled = False
			obSpans3.Enabled = False
		End If
		Starting = 0
		' Pressing Enter on the form clicks cmdLoad.
		Me.AcceptButton = cmdLoad
		MainLocation = DesktopLocation
		SSTab1.SelectedIndex = 0
		ProgressBar1.Visible = False
		lbProgress.Visible = False
		' The splash screen is closed before this form is shown.
		SplashScreen.Close()
		Me.Show()
		Dim oControl As Control
		Dim oControl1 As Control
		Dim oControl2 As Control
		Dim Name As String
		' Walks two levels only: text boxes placed straight on a tab page, and text boxes inside a
		' group box on a tab page. A text box nested any deeper, or placed outside SSTab1, is not
		' reached here.
		For Each oControl In SSTab1.Controls
			If TypeOf oControl Is TabPage Then
				For Each oControl1 In oControl.Controls
					If TypeOf oControl1 Is TextBox Then
						AddHandler oControl1.Enter, AddressOf AutoSelectEnter
						AddHandler oControl1.Click, AddressOf AutoSelectClick
					End If
					If TypeOf oControl1 Is GroupBox Then
						For Each oControl2 In oControl1.Controls
							If TypeOf oControl2 Is TextBox Then
								Name = oControl2.Name
								AddHandler oControl2.Enter, AddressOf AutoSelectEnter
								AddHandler oControl2.Click, AddressOf AutoSelectClick
							End If
						Next
					End If
				Next
			End If
		Next
		' The tbLF boxes are wired by name, each with the same Enter and Click handlers the loop
		' gives.
		AddHandler tbLF1.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF1.Click, AddressOf AutoSelectClick
		AddHandler tbLF2.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF2.Click, AddressOf AutoSelectClick
		AddHandler tbLF3.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF3.Click, AddressOf AutoSelectClick
		AddHandler tbLF12.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF12.Click, AddressOf AutoSelectClick
		AddHandler tbLF22.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF22.Click, AddressOf AutoSelectClick
		AddHandler tbLF32.Enter, AddressOf AutoSelectEnter
		AddHandler tbLF32.Click, AddressOf AutoSelectClick
	End Sub
	''' <summary>
	''' Shows whom to ask for a licence, as the print headers name them, and this computer's ID.
	''' It makes no key and changes no licence value.
	''' </summary>
	Private Sub cmdGetLicense_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetLicense.Click
		Dim msg As String = "To Obtain a License Contact:" & vbCr
		msg = msg & "Example Engineering Ltd." & vbCr
		msg = msg & "555-0100" & vbCr & vbCr
		msg = msg & "and Quote this Computer ID: " & SerialNum
		MsgBox(msg, MsgBoxStyle.Information, "BRIDGframe")
	End Sub
	''' <summary>
	''' Raises Loading, disposes the form and then ends the whole application with End, so closing
	''' this form stops the program.
	''' </summary>
	Private Sub Form1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Loading = True
		Dispose()
		End
	End Sub

	''' <summary>
	''' Span must be "1", "2" or "3". Another number skips the per-span part, and text that is not a
	''' number makes CDbl throw further down. Each span has its own controls, offset by one per
	''' span: span 1 uses tbShr7, tbShr_10 and the suffixes _0, _3 and _6, span 2 uses tbShr8,
	''' tbShr_11 and _1, _4 and _7, and span 3 goes one further. Span is only read.
	''' </summary>
	Private Sub ShowHideType(ByRef Span As String)
		Dim Com As Boolean
		Com = False
		If Span = "1" Then
			' Types A and B get the same treatment. The shear, FEM, TCF, CCF and SCF boxes are
			' hidden and cleared, the UCL and UDL boxes are shown, and both obB1 buttons are
			' hidden and unchecked.
			If obS1TypeA.Checked Then
				tbShr7.Visible = False
				tbShr_10.Visible = False
				tbFEML_0.Visible = False
				tbFEMR_0.Visible = False
				tbTCF_3.Visible = False
				tbCCF_3.Visible = False
				tbSCF_3.Visible = False
				tbShr7.Text = ""
				tbShr_10.Text = ""
				tbFEML_0.Text = ""
				tbFEMR_0.Text = ""
				tbTCF_3.Text = ""
				tbCCF_3.Text = ""
				tbSCF_3.Text = ""

				tbUCL_0.Visible = True
				tbUCL_3.Visible = True

				tbUDL_0.Visible = True
				tbUDL_3.Visible = True
				tbUDL_6.Visible = True

				obB1TypeA.Visible = False
				obB1TypeB.Visible = False
				obB1TypeA.Checked = False
				obB1TypeB.Checked = False
			End If
			If obS1TypeB.Checked Then
				tbShr7.Visible = False
				tbShr_10.Visible = False
				tbFEML_0.Visible = False
				tbFEMR_0.Visible = False
				tbTCF_3.Visible = False
				tbCCF_3.Visible = False
				tbSCF_3.Visible = False
				tbShr7.Text = ""
				tbShr_10.Text = ""
				tbFEML_0.Text = ""
				tbFEMR_0.Text = ""
				tbTCF_3.Text = ""
				tbCCF_3.Text = ""
				tbSCF_3.Text = ""

				tbUCL_0.Visible = True
				tbUCL_3.Visible = True

				tbUDL_0.Visible = True
				tbUDL_3.Visible = True
				tbUDL_6.Visible = True

				obB1TypeA.Visible = False
				obB1TypeB.Visible = False
				obB1TypeA.Checked = False
				obB1TypeB.Checked = False
			End If
			' C1 shows every box. CCF and SCF show only when obCCFedit is checked, and their text
			' is kept either way.
			If obS1TypeC1.Checked Then
				tbShr7.Visible = True
				tbShr_10.Visible = True
				tbFEML_0.Visible = True
				tbFEMR_0.Visible = True
				tbTCF_3.Visible = True
				If obCCFedit.Checked Then
					tbCCF_3.Visible = True
					tbSCF_3.Visible = True
				Else
					tbCCF_3.Visible = False
					tbSCF_3.Visible = False
				End If
				tbUCL_0.Visible = True
				tbUCL_3.Visible = True

				tbUDL_0.Visible = True
				tbUDL_3.Visible = True
				tbUDL_6.Visible = True

				obB1TypeA.Visible = True
				obB1TypeB.Visible = True
			End If
			' C2 and C3 keep only tbShr_10 of this group, with its text, and hide and clear the
			' UCL and UDL boxes. obB1TypeB stays visible. Under C3, obB1TypeA is also hidden and
			' unchecked, so B is the only obB1 choice left.
			If obS1TypeC2.Checked Or obS1TypeC3.Checked Then
				tbShr7.Visible = False
				tbShr_10.Visible = True
				tbFEML_0.Visible = False
				tbFEMR_0.Visible = False
				tbTCF_3.Visible = False
				tbCCF_3.Visible = False
				tbSCF_3.Visible = False
				tbShr7.Text = ""
				tbFEML_0.Text = ""
				tbFEMR_0.Text = ""
				tbTCF_3.Text = ""
				tbCCF_3.Text = ""
				tbSCF_3.Text = ""

				tbUCL_0.Visible = False
				tbUCL_3.Visible = False
				tbUCL_0.Text = ""
				tbUCL_3.Text = ""

				tbUDL_0.Visible = False
				tbUDL_3.Visible = False
				tbUDL_6.Visible = False
				tbUDL_0.Text = ""
				tbUDL_3.Text = ""
				tbUDL_6.Text = ""

				obB1TypeB.Visible = True
				If obS1TypeC3.Checked Then
					obB1TypeA.Visible = False
					obB1TypeA.Checked = False
				Else
					obB1TypeA.Visible = True
				End If
			End If
		ElseIf Span = "2" Then
			' Span 2 repeats the span 1 rules with its own controls.
			If obS2TypeA.Checked Then
				tbShr8.Visible = False
				tbShr_11.Visible = False
				tbFEML_1.Visible = False
				tbFEMR_1.Visible = False
				tbTCF_4.Visible = False
				tbCCF_4.Visible = False
				tbSCF_4.Visible = False
				tbShr8.Text = ""
				tbShr_11.Text = ""
				tbFEML_1.Text = ""
				tbFEMR_1.Text = ""
				tbTCF_4.Text = ""
				tbCCF_4.Text = ""
				tbSCF_4.Text = ""

				tbUCL_1.Visible = True
				tbUCL_4.Visible = True

				tbUDL_1.Visible = True
				tbUDL_4.Visible = True
				tbUDL_7.Visible = True

				obB2TypeA.Visible = False
				obB2TypeB.Visible = False
				obB2TypeA.Checked = False
				obB2TypeB.Checked = False
			End If
			If obS2TypeB.Checked Then
				tbShr8.Visible = False
				tbShr_11.Visible = False
				tbFEML_1.Visible = False
				tbFEMR_1.Visible = False
				tbTCF_4.Visible = False
				tbCCF_4.Visible = False
				tbSCF_4.Visible = False
				tbShr8.Text = ""
				tbShr_11.Text = ""
				tbFEML_1.Text = ""
				tbFEMR_1.Text = ""
				tbTCF_4.Text = ""
				tbCCF_4.Text = ""
				tbSCF_4.Text = ""

				tbUCL_1.Visible = True
				tbUCL_4.Visible = True

				tbUDL_1.Visible = True
				tbUDL_4.Visible = True
				tbUDL_7.Visible = True

				obB2TypeA.Visible = False
				obB2TypeB.Visible = False
				obB2TypeA.Checked = False
				obB2TypeB.Checked = False
			End If

			If obS2TypeC1.Checked Then
				tbShr8.Visible = True
				tbShr_11.Visible = True
				tbFEML_1.Visible = True
				tbFEMR_1.Visible = True
				tbTCF_4.Visible = True
				If obCCFedit.Checked Then
					tbCCF_4.Visible = True
					tbSCF_4.Visible = True
				Else
					tbCCF_4.Visible = False
					tbSCF_4.Visible = False
				End If
				tbUCL_1.Visible = True
				tbUCL_4.Visible = True

				tbUDL_1.Visible = True
				tbUDL_4.Visible = True
				tbUDL_7.Visible = True

				obB2TypeA.Visible = True
				obB2TypeB.Visible = True
			End If
			If obS2TypeC2.Checked Or obS2TypeC3.Checked Then
				tbShr8.Visible = False
				tbShr_11.Visible = True
				tbFEML_1.Visible = False
				tbFEMR_1.Visible = False
				tbTCF_4.Visible = False
				tbCCF_4.Visible = False
				tbSCF_4.Visible = False
				tbShr8.Text = ""
				tbFEML_1.Text = ""
				tbFEMR_1.Text = ""
				tbTCF_4.Text = ""
				tbCCF_4.Text = ""
				tbSCF_4.Text = ""

				tbUCL_1.Visible = False
				tbUCL_4.Visible = False
				tbUCL_1.Text = ""
				tbUCL_4.Text = ""

				tbUDL_1.Visible = False
				tbUDL_4.Visible = False
				tbUDL_7.Visible = False
				tbUDL_1.Text = ""
				tbUDL_4.Text = ""
				tbUDL_7.Text = ""

				obB2TypeB.Visible = True
				If obS2TypeC3.Checked Then
					obB2TypeA.Visible = False
					obB2TypeA.Checked = False
				Else
					obB2TypeA.Visible = True
				End If
			End If
		ElseIf Span = "3" Then
			' Span 3 follows the same rules again with its own controls.
			If obS3TypeA.Checked Then
				tbShr9.Visible = False
				tbShr_12.Visible = False
				tbFEML_2.Visible = False
				tbFEMR_2.Visible = False
				tbTCF_5.Visible = False
				tbCCF_5.Visible = False
				tbSCF_5.Visible = False
				tbShr9.Text = ""
				tbShr_12.Text = ""
				tbFEML_2.Text = ""
				tbFEMR_2.Text = ""
				tbTCF_5.Text = ""
				tbCCF_5.Text = ""
				tbSCF_5.Text = ""

				tbUCL_2.Visible = True
				tbUCL_5.Visible = True

				tbUDL_2.Visible = True
				tbUDL_5.Visible = True
				tbUDL_8.Visible = True

				obB3TypeA.Visible = False
				obB3TypeB.Visible = False
				obB3TypeA.Checked = False
				obB3TypeB.Checked = False
			End If
			If obS3TypeB.Checked Then
				tbShr9.Visible = False
				tbShr_12.Visible = False
				tbFEML_2.Visible = False
				tbFEMR_2.Visible = False
				tbTCF_5.Visible = False
				tbCCF_5.Visible = False
				tbSCF_5.Visible = False
				tbShr9.Text = ""
				tbShr_12.Text = ""
				tbFEML_2.Text = ""
				tbFEMR_2.Text = ""
				tbTCF_5.Text = ""
				tbCCF_5.Text = ""
				tbSCF_5.Text = ""

				tbUCL_2.Visible = True
				tbUCL_5.Visible = True

				tbUDL_2.Visible = True
				tbUDL_5.Visible = True
				tbUDL_8.Visible = True

				obB3TypeA.Visible = False
				obB3TypeB.Visible = False
				obB3TypeA.Checked = False
				obB3TypeB.Checked = False
			End If

			If obS3TypeC1.Checked Then
				tbShr9.Visible = True
				tbShr_12.Visible = True
				tbFEML_2.Visible = True
				tbFEMR_2.Visible = True
				tbTCF_5.Visible = True
				If obCCFedit.Checked Then
					tbCCF_5.Visible = True
					tbSCF_5.Visible = True
				Else
					tbCCF_5.Visible = False
					tbSCF_5.Visible = False
				End If
				tbUCL_2.Visible = True
				tbUCL_5.Visible = True

				tbUDL_2.Visible = True
				tbUDL_5.Visible = True
				tbUDL_8.Visible = True

				obB3TypeA.Visible = True
				obB3TypeB.Visible = True
			End If

			If obS3TypeC2.Checked Or obS3TypeC3.Checked Then
				tbShr9.Visible = False
				tbShr_12.Visible = True
				tbFEML_2.Visible = False
				tbFEMR_2.Visible = False
				tbTCF_5.Visible = False
				tbCCF_5.Visible = False
				tbSCF_5.Visible = False
				tbShr9.Text = ""
				tbFEML_2.Text = ""
				tbFEMR_2.Text = ""
				tbTCF_5.Text = ""
				tbCCF_5.Text = ""
				tbSCF_5.Text = ""

				tbUCL_2.Visible = False
				tbUCL_5.Visible = False
				tbUCL_2.Text = ""
				tbUCL_5.Text = ""

				tbUDL_2.Visible = False
				tbUDL_5.Visible = False
				tbUDL_8.Visible = False
				tbUDL_2.Text = ""
				tbUDL_5.Text = ""
				tbUDL_8.Text = ""

				obB3TypeB.Visible = True
				If obS3TypeC3.Checked Then
					obB3TypeA.Visible = False
					obB3TypeA.Checked = False
				Else
					obB3TypeA.Visible = True
				End If
			End If
		End If
		' Com is set when the span just changed is on C3. Only span 1 shows the notice.
		If CDbl(Span) = 1 And obS1TypeC3.Checked Then
			Com = True
			MsgBox("Type C3 is not fully supported in this version", MsgBoxStyle.Information, "BRIDGframe")
		End If
		If CDbl(Span) = 2 And obS2TypeC3.Checked Then Com = True
		If CDbl(Span) = 3 And obS3TypeC3.Checked Then Com = True
		' C3 applies to the whole bridge: every span is moved to C3 with the same box changes as
		' above, the abutments are forced to the non option, and the labels switch to slab
		' wording. For example, choosing C3 on span 2 while span 1 is on A checks obS1TypeC3 and
		' hides and clears span 1's UCL and UDL boxes. If span 3's C3 button is visible, span 3
		' gets the same changes.
		If Com Then
			' Loading is raised while these Checked values are set directly, so code that reads
			' the flag can treat them as set by the program.
			Loading = True
			' Span 1 is forced without a visibility check, while spans 2 and 3 are forced only
			' when their C3 button is visible.
			If Not obS1TypeC3.Checked Then
				obS1TypeC3.Checked = True
				tbShr7.Visible = False
				tbShr7.Text = ""
				obB1TypeB.Visible = True
				obB1TypeA.Visible = False
				obB1TypeA.Checked = False
				tbShr_10.Visible = True
				tbFEML_0.Visible = False
				tbFEMR_0.Visible = False
				tbTCF_3.Visible = False
				tbCCF_3.Visible = False
				tbSCF_3.Visible = False
				tbFEML_0.Text = ""
				tbFEMR_0.Text = ""
				tbTCF_3.Text = ""
				tbCCF_3.Text = ""
				tbSCF_3.Text = ""

				tbUCL_0.Visible = False
				tbUCL_3.Visible = False
				tbUCL_0.Text = ""
				tbUCL_3.Text = ""

				tbUDL_0.Visible = False
				tbUDL_3.Visible = False
				tbUDL_6.Visible = False
				tbUDL_0.Text = ""
				tbUDL_3.Text = ""
				tbUDL_6.Text = ""
			End If
			If obS2TypeC3.Visible And Not obS2TypeC3.Checked Then
				obS2TypeC3.Checked = True
				tbShr8.Visible = False
				tbShr8.Text = ""
				obB2TypeB.Visible = True
				obB2TypeA.Visible = False
				obB2TypeA.Checked = False
				tbShr_11.Visible = True
				tbFEML_1.Visible = False
				tbFEMR_1.Visible = False
				tbTCF_4.Visible = False
				tbCCF_4.Visible = False
				tbSCF_4.Visible = False
				tbFEML_1.Text = ""
				tbFEMR_1.Text = ""
				tbTCF_4.Text = ""
				tbCCF_4.Text = ""
				tbSCF_4.Text = ""

				tbUCL_1.Visible = False
				tbUCL_4.Visible = False
				tbUCL_1.Text = ""
				tbUCL_4.Text = ""

				tbUDL_1.Visible = False
				tbUDL_4.Visible = False
				tbUDL_7.Visible = False
				tbUDL_1.Text = ""
				tbUDL_4.Text = ""
				tbUDL_7.Text = ""
			End If
			If obS3TypeC3.Visible And Not obS3TypeC3.Checked Then
				obS3TypeC3.Checked = True
				tbShr9.Visible = False
				tbShr9.Text = ""
				obB3TypeB.Visible = True
				obB3TypeA.Visible = False
				obB3TypeA.Checked = False
				tbShr_12.Visible = True
				tbFEML_2.Visible = False
				tbFEMR_2.Visible = False
				tbTCF_5.Visible = False
				tbCCF_5.Visible = False
				tbSCF_5.Visible = False
				tbFEML_2.Text = ""
				tbFEMR_2.Text = ""
				tbTCF_5.Text = ""
				tbCCF_5.Text = ""
				tbSCF_5.Text = ""

				tbUCL_2.Visible = False
				tbUCL_5.Visible = False
				tbUCL_2.Text = ""
				tbUCL_5.Text = ""

				tbUDL_2.Visible = False
				tbUDL_5.Visible = False
				tbUDL_8.Visible = False
				tbUDL_2.Text = ""
				tbUDL_5.Text = ""
				tbUDL_8.Text = ""
			End If
			Loading = False

			' An integral or rigid abutment choice on either side falls back to the non option
			' before those buttons are hidden.
			If obAbutIntL.Checked Then obAbutNonL.Checked = True
			If obAbutIntR.Checked Then obAbutNonR.Checked = True
			If obAbutRigidL.Checked Then obAbutNonL.Checked = True
			If obAbutRigidR.Checked Then obAbutNonR.Checked = True
			obAbutIntL.Visible = False
			obAbutIntR.Visible = False
			obAbutRigidL.Visible = False
			obAbutRigidR.Visible = False
			lbGG2.Text = "Number of Slabs:"
			lbGG3.Text = "Slab Depth ""dg"" (cm):"
			lbGG4.Text = "Area of Slab ""Ag"" (cm²):"
			lbGG5.Text = "Moment of Inertia of Slab ""Is"" (cm^4):"
			obConcreteSections.Visible = False
		Else
			' With no C3 on the span just changed, any other span still on C3 whose button is
			' visible drops to C2. For example, setting span 1 to A while spans 2 and 3 are on C3
			' moves both of them to C2, and the labels return to girder wording.
			Loading = True
			If obS1TypeC3.Visible And obS1TypeC3.Checked Then obS1TypeC2.Checked = True
			If obS2TypeC3.Visible And obS2TypeC3.Checked Then obS2TypeC2.Checked = True
			If obS3TypeC3.Visible And obS3TypeC3.Checked Then obS3TypeC2.Checked = True
			Loading = False
			obAbutIntL.Visible = True
			obAbutIntR.Visible = True
			obAbutRigidL.Visible = True
			obAbutRigidR.Visible = True
			lbGG2.Text = "Number of Girders:"
			lbGG3.Text = "Girder Depth ""dg"" (cm):"
			lbGG4.Text = "Area of Single Girder ""Ag"" (cm²):"
			lbGG5.Text = "Moment of Inertia of Single Girder ""Ig"" (cm^4):"
			obConcreteSections.Visible = True
		End If
		' The CCF calc and edit choice appears while at least one span is on C1.
		If obS1TypeC1.Checked Or obS2TypeC1.Checked Or obS3TypeC1.Checked Then
			obCCFcalc.Visible = True
			obCCFedit.Visible = True
		Else
			obCCFcalc.Visible = False
			obCCFedit.Visible = False
		End If
		' Passes the span on as a number to ShowHideComboType once all visibility here is settled.
		ShowHideComboType(CShort(Span))
	End Sub

End Class
