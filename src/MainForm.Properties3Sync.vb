' Copies the bridge support properties entered on the form into the Excel workbook and checks
' them. The Define2 sheet takes the raw inputs, and its derived cells are then copied to the
' Define model sheet along with pile data from the form. Every run blanks the branch-dependent
' cells first, then writes and validates the inputs. Errors stop the run at two gates, and a final
' stiffness check compares each support with its piles. The Properties 2 sync must already be
' done, and both sheets are unprotected only while the code writes to them.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	

	Private Sub cmdSyncP3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncP3.Click
		
		' Any runtime error jumps to SyncError. ErrorMSG is set just before each check, so a
		' type-mismatch error (13) shows the message for the field that was being handled.
		On Error GoTo SyncError
		
		'Local Variable Declarations
		
		Dim AbutIS As Long
		' The inertia and modulus holders start at zero. A support that is not modelled, such as a
		' pier on a one-span bridge, keeps zero and cannot fail the stiffness test below.
		Dim AbutIL As Long
		Dim AbutIR As Long
		Dim PierIL As Long
		Dim PierIR As Long
		Dim PilesIL As Double
		Dim PilesIR As Double
		Dim PilesIt As Double
		Dim PilesItR As Double
		Dim PilesE As Long
		Dim ResponseOp As Short
		Dim ErrorsFound As Boolean
		Dim ErrorMSG As String
		
		
		ErrorsFound = False
		ErrorMSG = ""
		
		'****Select Define Sheet
		wd = xlBook.Worksheets("Define")
		
		'****Check Properties Synchronization
		If cmdSyncP2.Enabled = True Then
			' Properties 2 must be synchronized first, because this routine builds on those
			' values; the user is sent to that tab (index 4).
			MsgBox("Properties 2 Not Synchronized", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "BRIDGframe")
			'****Switch to Properties Page
			SSTab1.SelectedIndex = 4
			Exit Sub
		End If
		
		'****Check for Filled Results Tables
		If wd.Range("ResultsStatus").Value = "Filled" Then
			' With Option Strict Off, the MsgBoxResult is stored in a Short and compared with
			' MsgBoxResult.Ok below.
			ResponseOp = MsgBox("Result Tables Must be Cleared to Continue ?", MsgBoxStyle.OKCancel, "BRIDGframe")
			Select Case ResponseOp
				Case MsgBoxResult.Ok
					'Clear Results Tables
					Me.Hide()
					' The Define sheet is unprotected so the workbook macro Define.BlankResults
					' can clear the results, with Excel shown and this form hidden while it runs.
					wd.Unprotect("X1ol0O{Abz2TdQ%72mD")
					xlBook.Application.Visible = True
					xlBook.Application.Run("Define.BlankResults")
					wd.Protect("X1ol0O{Abz2TdQ%72mD")
					'Continue With Synchronization
					wd.Activate()
					Show()
				Case Else
					'Exit Synchronization
					wd.Protect("X1ol0O{Abz2TdQ%72mD")
					Exit Sub
				
			End Select
		End If
		
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		'****Select Define2 Sheet
		wd2 = xlBook.Worksheets("Define2")
		
		'Unprotect Spreadsheets
		wd2.Unprotect("X1ol0O{Abz2TdQ%72mD")
		' Both sheets stay unprotected until the error gates or the end, because BlankP2Variables
		' and every write below touch them.
		wd.Unprotect("X1ol0O{Abz2TdQ%72mD")
		
		'****Blank Properties 2 Variables
		Call BlankP2Variables()
		
		'****Check for and Save Any Errors then Write Variables to Spreadsheet
		
		'**Youngs Modulus
		If tbPilesE.Visible = True Then
			' The validation pattern is used for every field: Val reads the leading number of the
			' text, so "" or "abc" give 0 and fail, while "12abc" gives 12 and passes. ErrorsFound
			' takes whatever SynchP2Error returns, and the text is written to the sheet even when
			' invalid.
			ErrorMSG = "Youngs Modulus 'E' of Piles (MPa): is INVALID"
			If Val(tbPilesE.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			wd2.Range("EPilesS").Value = tbPilesE.Text
		Else
			wd2.Range("EPilesS").Value = ""
		End If
		
		'**Abutment and Piers
		If tbAG7.Visible = True Then
			ErrorMSG = "Abutment/Pier Concrete ""f'c"" (MPa): is INVALID"
			If Val(tbAG7.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			ErrorMSG = "Abutment/Pier Concrete (kg/m³): is INVALID"
			If Val(tbAG8.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			wd2.Range("CClass1").Value = tbAG7.Text
			wd2.Range("CDen1").Value = tbAG8.Text
		Else
			wd2.Range("CClass1").Value = ""
			wd2.Range("CDen1").Value = ""
		End If
		
		'**Left Abutment
		If tbLAbutSCount.Visible = True Then
			' A rectangular support fills the "1" count cell plus thickness and width; otherwise
			' the "2" count cell and radius are filled. The unused set stays blank from
			' BlankP2Variables.
			ErrorMSG = "Nmbr Supports - Left Abutment is INVALID"
			If Val(tbLAbutSCount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			'**Type Determination
			If obLAbutRect.Checked = True Then
				wd2.Range("LASC1").Value = tbLAbutSCount.Text
				ErrorMSG = "Left Abutment Thickness at Top is INVALID"
				If Val(tbLAbutThick.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Left Abutment Thickness at Top Exceeds 3 Times Bottom Thickness"
				' A blank bottom thickness skips both taper checks. With top 1.2 and bottom 0.3,
				' 1.2 > 0.9 fails the first check; with bottom 0.5, both checks pass.
				If tbLAbutThickB.Text <> "" And Val(tbLAbutThick.Text) > Val(tbLAbutThickB.Text) * 3 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Left Abutment Thickness at Bottom Exceeds Top Thickness"
				If tbLAbutThickB.Text <> "" And Val(tbLAbutThickB.Text) > Val(tbLAbutThick.Text) Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LAT").Value = tbLAbutThick.Text
				' LATB is written only for a real taper. The comparison is on text, so "0.5" and
				' "0.50" count as different.
				If tbLAbutThickB.Text <> "" And tbLAbutThickB.Text <> tbLAbutThick.Text Then
					wd2.Range("LATB").Value = tbLAbutThickB.Text
				End If
				ErrorMSG = "Left Abutment Width is INVALID"
				If Val(tbLAbutWidth.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LAW").Value = tbLAbutWidth.Text
			Else
				wd2.Range("LASC2").Value = tbLAbutSCount.Text
				ErrorMSG = "Left Abutment Radius is INVALID"
				If Val(tbLAbutRadius.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LAR").Value = tbLAbutRadius.Text
			End If
		End If
		
		'**Right Abutment
		If tbRAbutSCount.Visible = True Then
			ErrorMSG = "Nmbr Supports - Right Abutment is INVALID"
			If Val(tbRAbutSCount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			'**Type Determination
			If obRAbutRect.Checked = True Then
				wd2.Range("RASC1").Value = tbRAbutSCount.Text
				ErrorMSG = "Right Abutment Thickness at Top is INVALID"
				If Val(tbRAbutThick.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Right Abutment Thickness at Top Exceeds 3 Times Bottom Thickness"
				If tbRAbutThickB.Text <> "" And Val(tbRAbutThick.Text) > Val(tbRAbutThickB.Text) * 3 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Right Abutment Thickness at Bottom Exceeds Top Thickness"
				If tbRAbutThickB.Text <> "" And Val(tbRAbutThickB.Text) > Val(tbRAbutThick.Text) Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RAT").Value = tbRAbutThick.Text
				If tbRAbutThickB.Text <> "" And tbRAbutThickB.Text <> tbRAbutThick.Text Then
					wd2.Range("RATB").Value = tbRAbutThickB.Text
				End If
				ErrorMSG = "Right Abutment Width is INVALID"
				If Val(tbRAbutWidth.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RAW").Value = tbRAbutWidth.Text
			Else
				wd2.Range("RASC2").Value = tbRAbutSCount.Text
				ErrorMSG = "Right Abutment Radius is INVALID"
				If Val(tbRAbutRadius.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RAR").Value = tbRAbutRadius.Text
			End If
		End If
		
		'**Left Pier
		If NmbrSpans > 1 And tbLPierSCount.Visible = True Then
			ErrorMSG = "Nmbr Supports - Left Pier is INVALID"
			If Val(tbLPierSCount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			'**Type Determination
			If obLPierRect.Checked = True Then
				wd2.Range("LPSC1").Value = tbLPierSCount.Text
				ErrorMSG = "Left Pier Thickness is INVALID"
				If Val(tbLPierThick.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LPT").Value = tbLPierThick.Text
				ErrorMSG = "Left Pier Width is INVALID"
				If Val(tbLPierWidth.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LPW").Value = tbLPierWidth.Text
			Else
				wd2.Range("LPSC2").Value = tbLPierSCount.Text
				ErrorMSG = "Left Pier Radius is INVALID"
				If Val(tbLPierRadius.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("LPR").Value = tbLPierRadius.Text
			End If
		End If
		
		'**Right Pier
		If NmbrSpans = 3 And tbRPierSCount.Visible = True Then
			ErrorMSG = "Nmbr Supports - Right Pier is INVALID"
			If Val(tbRPierSCount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			'**Type Determination
			If obRPierRect.Checked = True Then
				wd2.Range("RPSC1").Value = tbRPierSCount.Text
				ErrorMSG = "Right Pier Thickness is INVALID"
				If Val(tbRPierThick.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RPT").Value = tbRPierThick.Text
				ErrorMSG = "Right Pier Width is INVALID"
				If Val(tbRPierWidth.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RPW").Value = tbRPierWidth.Text
			Else
				wd2.Range("RPSC2").Value = tbRPierSCount.Text
				ErrorMSG = "Right Pier Radius is INVALID"
				If Val(tbRPierRadius.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd2.Range("RPR").Value = tbRPierRadius.Text
			End If
		End If
		
		' Define2 is re-protected before the first error gate, so it is protected on both exits.
		wd2.Protect("X1ol0O{Abz2TdQ%72mD")
		
		' First gate: input errors stop the run before anything is copied to the Define sheet.
		If ErrorsFound = True Then
			wd.Protect("X1ol0O{Abz2TdQ%72mD")
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Exit Sub
		End If
		
		'**Write Properties 2 Variables to Model Spreadsheet and Calculate Stiffness
		
		'****Abutment Concrete
		wd.Range("CDenSupports").Value = wd2.Range("CDen1").Value
		
		'**Left Abutment
		If wd2.Range("EAbut").Value > 0 Then
			wd.Range("SupportsE").Value = wd2.Range("EAbut").Value
			AbutIS = wd2.Range("EAbut").Value
		End If
		
		'**Piles
		wd.Range("PilesE").Value = wd2.Range("EPilesS").Value
		' Assigning the Val result to a Long rounds it to a whole number.
		PilesE = Val(wd2.Range("EPilesS").Value)
		
		'**Left Abutment
		If obLAbutRect.Checked = True Then
			wd.Range("LAbutI").Value = wd2.Range("ILAbutR").Value
			If tbLAbutThickB.Visible = True Then
				wd.Range("AbutLTB").Value = wd2.Range("LATB").Value
				wd.Range("LAbutIB").Value = wd2.Range("ILAbutRB").Value
			End If
			AbutIL = Val(wd2.Range("ILAbutR").Value)
			wd.Range("LAS").Value = wd2.Range("LASC1").Value
		Else
			wd.Range("LAbutI").Value = wd2.Range("ILAbutC").Value
			AbutIL = Val(wd2.Range("ILAbutC").Value)
			wd.Range("LAS").Value = wd2.Range("LASC2").Value
		End If
		'**Left Abutment Piles
		PilesIL = Val(tbAbutPilesLMI.Text) * Val(tbLAPcount.Text)
		' Pile errors are only caught at the second gate, after some Define cells have already
		' been written.
		If tbAbutPilesLMI.Visible = True Then
			ErrorMSG = "Left Abutment Piles - Moment of Inertia is INVALID"
			If Val(tbAbutPilesLMI.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			ErrorMSG = "Left Abutment Pile Count is Invalid"
			If Val(tbLAPcount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			wd.Range("LAPmoment").Value = tbAbutPilesLMI.Text
			wd.Range("LAPname").Value = Me.cmbLAPname.Text
			wd.Range("LAPcount").Value = tbLAPcount.Text
			wd.Range("LAPilesI").Value = CStr(PilesIL)
		End If
		
		'**Right Abutment
		If obRAbutRect.Checked = True Then
			wd.Range("RAbutI").Value = wd2.Range("IRAbutR").Value
			If tbRAbutThickB.Visible = True Then
				wd.Range("AbutRTB").Value = wd2.Range("RATB").Value
				wd.Range("RAbutIB").Value = wd2.Range("IRAbutRB").Value
			End If
			AbutIR = Val(wd2.Range("IRAbutR").Value)
			wd.Range("RAS").Value = wd2.Range("RASC1").Value
		Else
			wd.Range("RAbutI").Value = wd2.Range("IRAbutC").Value
			AbutIR = Val(wd2.Range("IRAbutC").Value)
			wd.Range("RAS").Value = wd2.Range("RASC2").Value
		End If
		'**Right Abutment Piles
		PilesIR = Val(tbAbutPilesRMI.Text) * Val(tbRAPcount.Text)
		If tbAbutPilesRMI.Visible = True Then
			ErrorMSG = "Right Abutment Piles - Moment of Inertia is INVALID"
			If Val(tbAbutPilesRMI.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			ErrorMSG = "Right Abutment Pile Count is Invalid"
			If Val(tbRAPcount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
			wd.Range("RAPmoment").Value = tbAbutPilesRMI.Text
			wd.Range("RAPname").Value = Me.cmbRAPname.Text
			wd.Range("RAPcount").Value = tbRAPcount.Text
			wd.Range("RAPilesI").Value = CStr(PilesIR)
		End If
		
		' Pier values are copied only for the spans that exist, matching the checks at the pier
		' input blocks.
		If NmbrSpans > 1 Then
			
			'**Left Pier
			If obLPierRect.Checked = True Then
				wd.Range("LPierI").Value = wd2.Range("ILPierR").Value
				PierIL = Val(wd2.Range("ILPierR").Value)
				wd.Range("LPS").Value = wd2.Range("LPSC1").Value
			Else
				wd.Range("LPierI").Value = wd2.Range("ILPierC").Value
				PierIL = Val(wd2.Range("ILPierC").Value)
				wd.Range("LPS").Value = wd2.Range("LPSC2").Value
			End If
			'**Left Pier Piles
			PilesIt = Val(tbPierPilesLMI.Text) * Val(tbLPPcount.Text)
			If tbPierPilesLMI.Visible = True Then
				ErrorMSG = "Left Pier Piles - Moment of Inertia is INVALID"
				If Val(tbPierPilesLMI.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Left Pier Pile Count is Invalid"
				If Val(tbLPPcount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd.Range("LPPmoment").Value = tbPierPilesLMI.Text
				wd.Range("LPPname").Value = Me.cmbLPPname.Text
				wd.Range("LPPcount").Value = tbLPPcount.Text
				wd.Range("LPPilesI").Value = CStr(PilesIt)
			End If
		End If
		
		If NmbrSpans = 3 Then
			
			'**Right Pier
			If obRPierRect.Checked = True Then
				wd.Range("RPierI").Value = wd2.Range("IRPierR").Value
				PierIR = Val(wd2.Range("IRPierR").Value)
				wd.Range("RPS").Value = wd2.Range("RPSC1").Value
			Else
				wd.Range("RPierI").Value = wd2.Range("IRPierC").Value
				PierIR = Val(wd2.Range("IRPierC").Value)
				wd.Range("RPS").Value = wd2.Range("RPSC2").Value
			End If
			'**Right Pier Piles
			PilesItR = Val(tbPierPilesRMI.Text) * Val(tbRPPcount.Text)
			If tbPierPilesRMI.Visible = True Then
				ErrorMSG = "Right Pier Piles - Moment of Inertia is INVALID"
				If Val(tbPierPilesRMI.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				ErrorMSG = "Right Pier Pile Count is Invalid"
				If Val(tbRPPcount.Text) * 1 <= 0 Then ErrorsFound = SynchP2Error(ErrorMSG)
				wd.Range("RPPmoment").Value = tbPierPilesRMI.Text
				wd.Range("RPPname").Value = Me.cmbRPPname.Text
				wd.Range("RPPcount").Value = tbRPPcount.Text
				wd.Range("RPPilesI").Value = CStr(PilesItR)
			End If
		End If
		
		' Second gate, for pile input errors found while copying.
		If ErrorsFound = True Then
			wd.Protect("X1ol0O{Abz2TdQ%72mD")
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			Exit Sub
		End If
		
		'Check Stiffness
		ErrorMSG = ""
		If PilesE * PilesIL > AbutIS * AbutIL Then
			ErrorMSG = "Left Abutment stiffness < Piles stiffness"
		ElseIf PilesE * PilesIR > AbutIS * AbutIR Then 
			ErrorMSG = "Right Abutment stiffness < Piles stiffness"
		ElseIf PilesE * PilesIt > AbutIS * PierIL Then 
			ErrorMSG = "Left Pier stiffness < Piles stiffness"
		ElseIf PilesE * PilesItR > AbutIS * PierIR Then 
			ErrorMSG = "Right Pier stiffness < Piles stiffness"
		End If
		
		' The model is marked changed even when a stiffness warning is shown. In that case the
		' sync button stays enabled and the message stays in Label3_4.
		ModelChanged = True
		If ErrorMSG <> "" Then
			Beep()
			Label3_4.Text = ErrorMSG
		Else
			cmdSyncP3.Enabled = False
			Label3_4.Text = ""
			' On success this step is closed off and the user moves on to tab 8.
			SSTab1.SelectTab(8)
		End If
		
		wd.Protect("X1ol0O{Abz2TdQ%72mD")
		SSTab1.Focus()
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Exit Sub
		
' The handler restores the cursor and re-shows the form, since it may have been hidden for the
' results macro.
SyncError: 
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
		Show()
		' This error code is treated as the model workbook being gone, so the handler leaves
		' without trying to re-protect the sheets.
		If Err.Number = -2147417848 Then
			MsgBox("Model Speadsheet NOT Found")
			Exit Sub
		ElseIf Err.Number = 13 Then 
			' Error 13 is shown with the current field message, not as a raw error.
			MsgBox(ErrorMSG, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "BRIDGframe")
		Else 
			MsgBox("Error Number (cmdSyncP2)" & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "BRIDGframe")
		End If
		' Other errors end with both sheets re-protected, since they may have been left
		' unprotected mid-run.
		wd.Protect("X1ol0O{Abz2TdQ%72mD")
		wd2.Protect("X1ol0O{Abz2TdQ%72mD")
		
		Exit Sub
	End Sub
	''' <summary>
	''' Blanks the Define2 and DEFINE support cells that cmdSyncP3 writes only in some branches, so
	''' no value of an earlier support type stays behind. Both sheets must already be unprotected.
	''' The computed cells are never blanked.
	''' </summary>
	Private Sub BlankP2Variables()
		' CellName is reused by both loops, each of which runs over an array literal of named
		' ranges.
		Dim CellName As String
		' These are the Define2 input cells that only one rectangular or circular branch writes.
		For Each CellName In New String() {"LASC1", "LASC2", "LAT", "LATB", "LAW", "LAR", "RASC1", "RASC2", "RAT", "RATB", "RAW", "RAR", _
			"LPSC1", "LPSC2", "LPT", "LPW", "LPR", "RPSC1", "RPSC2", "RPT", "RPW", "RPR"}
			wd2.Range(CellName).Value = ""
		Next
		' These are the Define cells that cmdSyncP3 fills only under conditions such as
		' visibility, span count or EAbut > 0, so stale values would otherwise survive.
		For Each CellName In New String() {"SupportsE", "AbutLTB", "LAbutIB", "AbutRTB", "RAbutIB", _
			"LAPmoment", "LAPname", "LAPcount", "LAPilesI", "RAPmoment", "RAPname", "RAPcount", "RAPilesI", _
			"LPierI", "LPS", "LPPmoment", "LPPname", "LPPcount", "LPPilesI", "RPierI", "RPS", "RPPmoment", "RPPname", "RPPcount", "RPPilesI"}
			wd.Range(CellName).Value = ""
		Next
	End Sub
End Class
