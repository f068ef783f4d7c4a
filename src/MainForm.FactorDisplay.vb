' Drives the visibility, enabled state and default text of the load-factor controls on MainForm as
' the user picks a load combination and load directions. ShowHideFactors is the entry point when a
' combination radio button is checked. It requires FileStatus to be "Loaded", clears every factor
' box and direction button, then checks default directions. Checking those defaults raises the
' per-group handlers (ShowHideLive, ShowHideTemp, ShowHideSoil and the rest), which fill each
' visible box with the factor for the current combination. The shared Loading flag is True during
' that reset, so the temperature, thermal, soil and differential-temperature handlers skip
' ExpOrCont; outside a reset, ExpOrCont keeps those four groups all on the expansion side or all
' on the contraction side. ShowHideDistribution2 and ShowHideLoadFactor2 manage a second, parallel
' set of distribution controls using BType and NmbrSpans.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Ionic.Zip
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Runs on both check and uncheck of obUseFactors2 and obUserDefined2 with no sender guard, so
	''' one switch between them runs it twice and the final state follows whichever of the two is
	''' checked at that moment. obFLS decides which Ext/Int pair (the 12 or the 22 controls) is
	''' usable, and all four are unchecked first so a button in the now-disabled pair cannot stay
	''' selected.
	''' </summary>
	Public Sub ShowHideDistribution2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obUseFactors2.CheckedChanged, obUserDefined2.CheckedChanged
		
		obExt12.Checked = False
		obExt22.Checked = False
		obInt12.Checked = False
		obInt22.Checked = False
		
		If obUseFactors2.Checked Then
			
			If obFLS.Checked Then
				obExt12.Enabled = False
				obInt12.Enabled = False
				obExt22.Enabled = True
				obInt22.Enabled = True
			Else
				obExt12.Enabled = True
				obInt12.Enabled = True
				obExt22.Enabled = False
				obInt22.Enabled = False
			End If
			obDivRem2.Enabled = True
			obLFRem2.Enabled = True
			obDivAll2.Enabled = False
			obLFAll2.Enabled = False
			tbLF12.Visible = False
			obDivAll2.Checked = False
			obLFAll2.Checked = False
			obLFSub2.Checked = False
			obDivSub2.Checked = False
			tbLF12.Text = ""
			
			'Division Factor can only be used when a beam is BType A or B (i.e. beam with end connections capable of developing moment)
			If (BType(0) = "A" Or BType(1) = "A" Or BType(2) = "A" Or BType(0) = "B" Or BType(1) = "B" Or BType(2) = "B") Then
				' The division option is disabled only when every existing span has BType A or B.
				' For example, NmbrSpans = 2 with BType(0) = "A" and BType(1) = "B" disables it,
				' but BType(1) = "C" leaves it enabled. With NmbrSpans = 1 the outer test is the
				' only condition.
				If NmbrSpans = 1 Then
					obDivRem2.Enabled = False
				ElseIf NmbrSpans = 2 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") Then 'border beam
					obDivRem2.Enabled = False
				ElseIf NmbrSpans = 3 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") And (BType(2) = "A" Or BType(2) = "B") Then
					obDivRem2.Enabled = False
				End If
			End If
		Else
			' Outside factor mode only the "All" options apply, so the "Rem" options and tbLF12
			' are disabled and cleared; the same span test below then decides obDivAll2.
			obExt12.Enabled = False
			obInt12.Enabled = False
			obExt22.Enabled = False
			obInt22.Enabled = False
			obDivRem2.Enabled = False
			obLFRem2.Enabled = False
			obDivRem2.Checked = False
			obLFRem2.Checked = False
			tbLF12.Visible = False
			tbLF12.Text = ""
			obDivAll2.Enabled = True
			obLFAll2.Enabled = True
			obDivAll2.Checked = False
			obLFAll2.Checked = False
			obLFSub2.Checked = False
			obDivSub2.Checked = False
			
			If (BType(0) = "A" Or BType(1) = "A" Or BType(2) = "A" Or BType(0) = "B" Or BType(1) = "B" Or BType(2) = "B") Then
				If NmbrSpans = 1 Then
					obDivAll2.Enabled = False
				ElseIf NmbrSpans = 2 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") Then 'border beam
					obDivAll2.Enabled = False
				ElseIf NmbrSpans = 3 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") And (BType(2) = "A" Or BType(2) = "B") Then
					obDivAll2.Enabled = False
				End If
			End If
		End If
	End Sub
	''' <summary>
	''' Entry point for choosing a load combination. The loaded-model check comes before the sender
	''' test, so the message and tab switch also appear when a radio button is only being unchecked.
	''' Past it, wc is set to the COMBINATION sheet and unprotected with PW_Main so DeadLC can be
	''' written below.
	''' </summary>
	Public Sub ShowHideFactors(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obULS1.CheckedChanged, obULS2.CheckedChanged, obULS3.CheckedChanged, obULS4.CheckedChanged, obULS5.CheckedChanged, obULS9.CheckedChanged, obUser.CheckedChanged, obFLS1.CheckedChanged, obSLS2.CheckedChanged, obSLS1.CheckedChanged
		
		'Opens XL Sheet in Background
		
		Dim VarGroupFixed As Boolean
		
		If FileStatus <> "Loaded" Then
			MsgBox("Please Load an XL Model", MsgBoxStyle.Critical, "BRIDGframe")
			SSTab1.SelectTab(0)
			Exit Sub
		Else
			wc = xlBook.Worksheets("COMBINATION")
			wc.Unprotect(PW_Main)
		End If
		
		' Each change of selection fires this handler twice, once for the button losing its check
		' and once for the one gaining it; only the latter continues.
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		' Loading stays True until the end so the CheckedChanged handlers raised by the resets and
		' defaults below fill their boxes without calling ExpOrCont, which would otherwise
		' re-check buttons in other groups mid-reset.
		Loading = True
		
		obUseFactors.Checked = False
		
		obExt1.Enabled = False
		obExt2.Enabled = False
		obInt1.Enabled = False
		obInt2.Enabled = False
		obExt1.Checked = False
		obExt2.Checked = False
		obInt1.Checked = False
		obInt2.Checked = False
		
		obDivRem.Enabled = False
		obLFRem.Enabled = False
		obDivRem.Checked = False
		obLFRem.Checked = False
		tbLF1.Visible = False
		tbLF1.Text = ""
		obUserDefined.Checked = False
		obDivAll.Enabled = False
		obLFAll.Enabled = False
		tbLF2.Visible = False
		obDivAll.Checked = False
		obLFAll.Checked = False
		tbLF2.Text = ""
		obLFSub.Checked = False
		obDivSub.Checked = False
		tbFD1.Text = ""
		tbFD2.Text = ""
		tbFD3.Text = ""
		tbFD4.Text = ""
		
		tbFSD1.Text = ""
		tbFSD2.Text = ""
		tbFSD3.Text = ""
		tbFSD4.Text = ""
		tbFSD5.Text = ""
		
		tbFL1.Visible = False
		tbFL1.Text = ""
		tbFL2.Visible = False
		tbFL2.Text = ""
		tbFL3.Visible = False
		tbFL3.Text = ""
		tbFL4.Visible = False
		tbFL4.Text = ""
		
		tbFPC.Text = ""
		tbFDSh.Text = ""
		tbFSh.Text = ""
		
		tbFT1.Visible = False
		tbFT1.Text = ""
		tbFT2.Visible = False
		tbFT2.Text = ""
		
		tbFTG1.Visible = False
		tbFTG1.Text = ""
		tbFTG2.Visible = False
		tbFTG2.Text = ""
		tbFTG3.Visible = False
		tbFTG3.Text = ""
		
		tbFDT1.Visible = False
		tbFDT1.Text = ""
		tbFDT2.Visible = False
		tbFDT2.Text = ""
		
		tbFDS1.Visible = False
		tbFDS1.Text = ""
		tbFDS2.Visible = False
		tbFDS2.Text = ""
		
		tbFSP1.Visible = False
		tbFSP1.Text = ""
		tbFSP2.Visible = False
		tbFSP2.Text = ""
		
		tbFW1.Visible = False
		tbFW1.Text = ""
		tbFW2.Visible = False
		tbFW2.Text = ""
		
		' Every direction button is unchecked first so that setting a default to True later is a
		' real change. That change raises the button's handler, which writes the factor for the
		' current combination into the matching box.
		obLivePos.Checked = False
		obLiveNeg.Checked = False
		obLive2Pos.Checked = False
		obLive2Neg.Checked = False
		
		obDSPos.Checked = False
		obDSNeg.Checked = False
		
		obTempExp.Checked = False
		obTempCont.Checked = False
		
		obTGsummer.Checked = False
		obTGwinterPos.Checked = False
		obTGwinterNeg.Checked = False
		
		obDTmax.Checked = False
		obDTmin.Checked = False
		
		obSoilExp.Checked = False
		obSoilCont.Checked = False
		
		obWindUp.Checked = False
		obWindDown.Checked = False
		
		gbLive1.Visible = False
		
		gbOther1.Visible = False
		
		gbTemp1.Visible = False
		gbThermal1.Visible = False
		gbDiffS1.Visible = False
		gbDiffT1.Visible = False
		
		gbSoil1.Visible = False
		
		gbWind1.Visible = False
		
		gbSID1.Visible = True
		
		VarGroupFixed = False
		' CheckVarGroupFixed is consulted only when the first beam's BType is "C" or there is more
		' than one span, with Excel screen updating switched off first; a True result hides
		' gbSID1.
		If BType(0) = "C" Or NmbrSpans <> 1 Then
			xlsApp.ScreenUpdating = False
			Call CheckVarGroupFixed(VarGroupFixed)
			If VarGroupFixed = True Then
				gbSID1.Visible = False
			End If
		End If
		
		' obUser offers both live-load pairs, obFLS1 and obSLS2 only the second pair, and obULS4,
		' obULS5 and obULS9 leave gbLive1 hidden; every other combination offers only the first
		' pair. Checking the default raises ShowHideLive, so obULS1, for example, fills tbFL1 with
		' 1.7.
		If obUser.Checked = True Then
			gbLive1.Visible = True
			obLivePos.Enabled = True
			obLivePos.Checked = True
			obLiveNeg.Enabled = True
			obLive2Pos.Enabled = True
			obLive2Neg.Enabled = True
		ElseIf obFLS1.Checked Or obSLS2.Checked Then 
			gbLive1.Visible = True
			obLivePos.Enabled = False
			obLiveNeg.Enabled = False
			obLive2Pos.Enabled = True
			obLive2Pos.Checked = True
			obLive2Neg.Enabled = True
		ElseIf obULS4.Checked Or obULS5.Checked Or obULS9.Checked Then 
		Else
			gbLive1.Visible = True
			obLivePos.Enabled = True
			obLivePos.Checked = True
			obLiveNeg.Enabled = True
			obLive2Pos.Enabled = False
			obLive2Neg.Enabled = False
		End If
		
		' The temperature, thermal gradient and differential temperature groups default to their
		' expansion-side buttons. tbFPC and tbFSh get the same value that ShowHideTemp and
		' ShowHideThermal give these combinations. tbFDSh is hidden here and shown for every other
		' combination.
		If obULS2.Checked Or obULS3.Checked Or obULS4.Checked Then
			gbTemp1.Visible = True
			obTempExp.Checked = True
			tbFT1.Visible = True
			gbThermal1.Visible = True
			obTGsummer.Checked = True
			tbFTG1.Visible = True
			gbDiffT1.Visible = True
			obDTmax.Checked = True
			tbFDT1.Visible = True
			gbOther1.Visible = True
			tbFDSh.Visible = False
			tbFDSh.Text = ""
			If obULS2.Checked = True Then
				tbFPC.Text = "1.15"
				tbFSh.Text = "1.15"
			ElseIf obULS3.Checked = True Then 
				tbFPC.Text = "1.0"
				tbFSh.Text = "1.0"
			ElseIf obULS4.Checked = True Then 
				tbFPC.Text = "1.25"
				tbFSh.Text = "1.25"
			End If
		Else
			tbFDSh.Visible = True
		End If
		
		' gbWind1 is shared: here it is titled Wind, and for obULS5 below it is relabelled for
		' earthquake with the same two buttons, so ShowHideWind's tbFW1 and tbFW2 serve both. The
		' labels are reset each time so an earlier obULS5 caption does not persist.
		If obULS3.Checked Or obULS4.Checked Or obUser.Checked Then
			gbWind1.Text = "Wind"
			obWindDown.Text = "Downward"
			obWindUp.Text = "Upward"
			gbWind1.Visible = True
			obWindDown.Checked = True
		End If
		
		If obULS5.Checked = True Then
			gbWind1.Text = "Earthquake"
			obWindDown.Text = "EQ/Pos"
			obWindUp.Text = "EQ/Neg"
			gbWind1.Visible = True
			obWindDown.Checked = True
		End If
		
		' The tbFSD boxes were already blanked above; obULS5 blanks them again and obULS9 fills
		' all five with 1.35.
		If obULS5.Checked Or obULS9.Checked Then
			If obULS5.Checked = True Then
				tbFSD1.Text = ""
				tbFSD2.Text = ""
				tbFSD3.Text = ""
				tbFSD4.Text = ""
				tbFSD5.Text = ""
			ElseIf obULS9.Checked = True Then 
				tbFSD1.Text = "1.35"
				tbFSD2.Text = "1.35"
				tbFSD3.Text = "1.35"
				tbFSD4.Text = "1.35"
				tbFSD5.Text = "1.35"
			End If
		End If
		
		If obUser.Checked = True Then
			gbSoil1.Visible = True
			obSoilExp.Checked = True
			tbFSP1.Visible = True
			gbOther1.Visible = True
			gbDiffS1.Visible = True
			obDSPos.Checked = True
			gbTemp1.Visible = True
			obTempExp.Checked = True
			tbFT1.Visible = True
			gbThermal1.Visible = True
			obTGsummer.Checked = True
			tbFTG1.Visible = True
			gbDiffT1.Visible = True
			obDTmax.Checked = True
			tbFDT1.Visible = True
		End If
		
		' For obFLS1 the soil group shows only tbFSP1, empty, with both direction buttons hidden;
		' the first branch below applies the same layout to obULS1, obULS5 and obULS9.
		If obFLS1.Checked Then
			gbSoil1.Visible = True
			obSoilExp.Visible = False
			obSoilExp.Checked = False
			tbFSP1.Visible = True
			tbFSP1.Text = ""
			obSoilCont.Visible = False
			obSoilCont.Checked = False
			tbFSP2.Visible = False
			tbFSP2.Text = ""
		End If
		
		' obSLS1 sets its fixed factors directly and checks the expansion defaults; the raised
		' handlers then fill tbFDS1 with 1 and tbFT1, tbFTG1 and tbFDT1 with 0.8.
		If obSLS1.Checked Then
			tbFSD1.Text = "1"
			tbFSD2.Text = "1"
			tbFSD3.Text = "1"
			tbFSD4.Text = "1"
			tbFSD5.Text = "1"
			
			gbOther1.Visible = True
			tbFPC.Text = "0.8"
			tbFSh.Text = "0.8"
			tbFDSh.Text = "0.8"
			
			gbDiffS1.Visible = True
			obDSPos.Checked = True
			gbTemp1.Visible = True
			obTempExp.Checked = True
			tbFT1.Visible = True
			gbThermal1.Visible = True
			obTGsummer.Checked = True
			tbFTG1.Visible = True
			gbDiffT1.Visible = True
			obDTmax.Checked = True
			tbFDT1.Visible = True
		End If
		
		' In the final branch the soil direction follows obTempExp. Each combination reaching it
		' (obULS2, obULS3, obULS4, obUser, obSLS1) has already checked obTempExp above, so soil
		' expansion is selected.
		If obULS1.Checked Or obULS5.Checked Or obULS9.Checked Then
			gbSoil1.Visible = True
			obSoilExp.Visible = False
			obSoilExp.Checked = False
			tbFSP1.Visible = True
			tbFSP1.Text = ""
			obSoilCont.Visible = False
			obSoilCont.Checked = False
			tbFSP2.Visible = False
			tbFSP2.Text = ""
		ElseIf obSLS2.Checked Then 
			' obSLS2 hides gbSID1 whatever CheckVarGroupFixed returned and writes 0.9 to tbFL3,
			' the value ShowHideLive has already placed there for obLive2Pos.
			gbSID1.Visible = False
			tbFL3.Text = "0.9"
		ElseIf obFLS1.Checked Then 
		Else
			gbSoil1.Visible = True
			obSoilExp.Visible = True
			obSoilExp.Enabled = True
			obSoilCont.Visible = True
			obSoilCont.Enabled = True
			If obTempExp.Checked Then
				obSoilExp.Checked = True
				tbFSP1.Visible = True
			Else
				obSoilCont.Checked = True
				tbFSP2.Visible = True
			End If
		End If
		
		' The dead-load choice is written to the DeadLC named range as "T" or "F" on every
		' combination change.
		If cbDead.Checked Then
			wc.Range("DeadLC").Value2 = "T"
			gbDead1.Visible = True
		Else
			wc.Range("DeadLC").Value2 = "F"
			gbDead1.Visible = False
		End If
		
		' Braking is unavailable for obFLS1, obSLS2 and obSLS1; cbMLF1 is also cleared and
		' disabled for the first two.
		If obFLS1.Checked Or obSLS2.Checked Then
			cbInclBraking.Checked = False
			cbInclBraking.Enabled = False
			cbMLF1.Checked = False
			cbMLF1.Enabled = False
		ElseIf obSLS1.Checked Then 
			cbInclBraking.Checked = False
			cbInclBraking.Enabled = False
			cbMLF1.Enabled = True
		Else
			cbInclBraking.Enabled = True
			cbMLF1.Enabled = True
		End If
		
		' Reached only on the normal path; both early exits above return before Loading is set.
		Loading = False
	End Sub
	
	''' <summary>
	''' Each factor box is visible only while its option is checked and, for the first two, its
	''' parent mode is checked too. Hiding a box also empties it, so a hidden box never keeps an old
	''' factor.
	''' </summary>
	Private Sub ShowHideLoadFactor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obLFRem.CheckedChanged, obLFAll.CheckedChanged, obLFSub.CheckedChanged, obDivRem.CheckedChanged, obDivAll.CheckedChanged, obDivSub.CheckedChanged
		If obLFRem.Checked And obUseFactors.Checked Then
			tbLF1.Visible = True
		Else
			tbLF1.Visible = False
			tbLF1.Text = ""
		End If
		If obLFAll.Checked And obUserDefined.Checked Then
			tbLF2.Visible = True
		Else
			tbLF2.Visible = False
			tbLF2.Text = ""
		End If
		
		If obLFSub.Checked Then
			tbLF3.Visible = True
		Else
			tbLF3.Visible = False
			tbLF3.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Same rule as ShowHideLoadFactor for the second control set: tbLF12 needs obLFRem2 and
	''' obUseFactors2, tbLF22 needs obLFAll2 and obUserDefined2, and tbLF32 needs only obLFSub2.
	''' </summary>
	Private Sub ShowHideLoadFactor2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obLFRem2.CheckedChanged, obLFAll2.CheckedChanged, obLFSub2.CheckedChanged, obDivRem2.CheckedChanged, obDivAll2.CheckedChanged, obDivSub2.CheckedChanged
		
		If obLFRem2.Checked And obUseFactors2.Checked Then
			tbLF12.Visible = True
		Else
			tbLF12.Visible = False
			tbLF12.Text = ""
		End If
		
		' ObLFAll & ObUserDefined
		If obLFAll2.Checked And obUserDefined2.Checked Then
			tbLF22.Visible = True
		Else
			tbLF22.Visible = False
			tbLF22.Text = ""
		End If
		
		If obLFSub2.Checked Then
			tbLF32.Visible = True
		Else
			tbLF32.Visible = False
			tbLF32.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Only the newly checked live-load button gets a visible box, and all four boxes are hidden
	''' and emptied first. CurrentTextBox holds the default factor text, not a control.
	''' </summary>
	Public Sub ShowHideLive(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obLivePos.CheckedChanged, obLiveNeg.CheckedChanged, obLive2Pos.CheckedChanged, obLive2Neg.CheckedChanged
		
		Dim CurrentTextBox As String
		Dim CurrentRadioButton As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		CurrentRadioButton = CType(sender, System.Windows.Forms.RadioButton).Name
		
		tbFL1.Text = ""
		tbFL1.Visible = False
		tbFL2.Text = ""
		tbFL2.Visible = False
		tbFL3.Text = ""
		tbFL3.Visible = False
		tbFL4.Text = ""
		tbFL4.Visible = False
		
		CurrentTextBox = ""
		
		' First-pair factors come from the obULS1–3 or obSLS1 selection and second-pair factors
		' from obSLS2 or obFLS1; any other case leaves the box blank for the user to fill.
		' Example: with obULS2 checked, clicking obLiveNeg gives tbFL2 = 1.6.
		If CurrentRadioButton = "obLivePos" Or CurrentRadioButton = "obLiveNeg" Then
			If obULS1.Checked Then
				CurrentTextBox = "1.7"
			ElseIf obULS2.Checked Then 
				CurrentTextBox = "1.6"
			ElseIf obULS3.Checked Then 
				CurrentTextBox = "1.4"
			ElseIf obSLS1.Checked Then 
				CurrentTextBox = "0.9"
			End If
		ElseIf CurrentRadioButton = "obLive2Pos" Or CurrentRadioButton = "obLive2Neg" Then 
			If obSLS2.Checked Then
				CurrentTextBox = "0.9"
			ElseIf obFLS1.Checked Then 
				CurrentTextBox = "1"
			End If
		End If
		
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obLivePos" Then
			tbFL1.Visible = True
			tbFL1.Text = CurrentTextBox
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obLiveNeg" Then 
			tbFL2.Visible = True
			tbFL2.Text = CurrentTextBox
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obLive2Pos" Then 
			tbFL3.Visible = True
			tbFL3.Text = CurrentTextBox
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obLive2Neg" Then 
			tbFL4.Visible = True
			tbFL4.Text = CurrentTextBox
		End If
		
	End Sub
	
	''' <summary>
	''' Only obSLS1 supplies a default (1); otherwise the box is shown empty.
	''' </summary>
	Public Sub ShowHideDSet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obDSPos.CheckedChanged, obDSNeg.CheckedChanged
		
		Dim CurrentTextBox As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFDS1.Text = ""
		tbFDS1.Visible = False
		tbFDS2.Text = ""
		tbFDS2.Visible = False
		
		CurrentTextBox = ""
		If obSLS1.Checked Then
			CurrentTextBox = "1"
		End If
		
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obDSPos" Then
			tbFDS1.Visible = True
			tbFDS1.Text = CurrentTextBox
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obDSNeg" Then 
			tbFDS2.Visible = True
			tbFDS2.Text = CurrentTextBox
		End If
		
	End Sub
	
	Public Sub ShowHideWind(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obWindUp.CheckedChanged, obWindDown.CheckedChanged
		
		Dim CurrentTextBox As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFW1.Text = ""
		tbFW1.Visible = False
		tbFW2.Text = ""
		tbFW2.Visible = False
		CurrentTextBox = ""
		' Downward fills tbFW1 and upward fills tbFW2 with the same value: 0.45 for obULS3, 1.40
		' for obULS4 and 1.0 for obULS5 (the earthquake labels). For obUser the box is left blank.
		If obULS3.Checked Then
			CurrentTextBox = "0.45"
		ElseIf obULS4.Checked Then 
			CurrentTextBox = "1.40"
		ElseIf obULS5.Checked Then 
			CurrentTextBox = "1.0"
		End If
		
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obWindDown" Then
			tbFW1.Visible = True
			tbFW1.Text = CurrentTextBox
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obWindUp" Then 
			tbFW2.Visible = True
			tbFW2.Text = CurrentTextBox
		End If
		
	End Sub
	
	Public Sub ShowHideSoil(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obSoilCont.CheckedChanged, obSoilExp.CheckedChanged
		
		Dim CurrentTextBox As String
		Dim Caller As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFSP1.Text = ""
		tbFSP1.Visible = False
		tbFSP2.Text = ""
		tbFSP2.Visible = False
		
		CurrentTextBox = ""
		' obFLS1 yields an empty box and obSLS1 gives 1; every other combination also leaves the
		' box empty.
		If obFLS1.Checked Then
			CurrentTextBox = ""
		ElseIf obSLS1.Checked Then 
			CurrentTextBox = "1"
		End If
		
		Caller = ""
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obSoilExp" Then
			tbFSP1.Visible = True
			tbFSP1.Text = CurrentTextBox
			Caller = "SoilExp"
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obSoilCont" Then 
			tbFSP2.Visible = True
			tbFSP2.Text = CurrentTextBox
			Caller = "SoilCont"
		End If
		
		' Outside a reset, the chosen soil direction is pushed to the other groups through
		' ExpOrCont.
		If Loading = False Then
			Call ExpOrCont(Caller)
		End If
		
	End Sub
	
	Public Sub ShowHideThermal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obTGsummer.CheckedChanged, obTGwinterPos.CheckedChanged, obTGwinterNeg.CheckedChanged
		
		Dim CurrentTextBox As String
		Dim Caller As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFTG1.Text = ""
		tbFTG1.Visible = False
		tbFTG2.Text = ""
		tbFTG2.Visible = False
		tbFTG3.Text = ""
		tbFTG3.Visible = False
		
		CurrentTextBox = ""
		' 1.15 for obULS2, 1 for obULS3, 1.25 for obULS4, 0.8 for obSLS1, and empty for anything
		' else.
		If obULS2.Checked Then
			CurrentTextBox = "1.15"
		ElseIf obULS3.Checked Then 
			CurrentTextBox = "1"
		ElseIf obULS4.Checked Then 
			CurrentTextBox = "1.25"
		ElseIf obSLS1.Checked Then 
			CurrentTextBox = "0.8"
		End If
		
		Caller = ""
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obTGsummer" Then
			tbFTG1.Visible = True
			tbFTG1.Text = CurrentTextBox
			Caller = "Summer"
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obTGwinterPos" Then 
			tbFTG2.Visible = True
			tbFTG2.Text = CurrentTextBox
			Caller = "WinterPos"
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obTGwinterNeg" Then 
			tbFTG3.Visible = True
			tbFTG3.Text = CurrentTextBox
			Caller = "WinterNeg"
		End If
		
		If Loading = False Then
			Call ExpOrCont(Caller)
		End If
		
	End Sub
	
	Public Sub ShowHideTemp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obTempCont.CheckedChanged, obTempExp.CheckedChanged
		
		Dim CurrentTextBox As String
		Dim Caller As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFT1.Text = ""
		tbFT1.Visible = False
		tbFT2.Text = ""
		tbFT2.Visible = False
		
		' Same factors as the thermal handler, so each temperature-related box of one combination
		' carries matching values.
		CurrentTextBox = ""
		If obSLS1.Checked = True Then
			CurrentTextBox = "0.8"
		ElseIf obULS2.Checked = True Then 
			CurrentTextBox = "1.15"
		ElseIf obULS3.Checked = True Then 
			CurrentTextBox = "1"
		ElseIf obULS4.Checked = True Then 
			CurrentTextBox = "1.25"
		End If
		
		Caller = ""
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obTempExp" Then
			tbFT1.Visible = True
			tbFT1.Text = CurrentTextBox
			Caller = "TempExp"
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obTempCont" Then 
			tbFT2.Visible = True
			tbFT2.Text = CurrentTextBox
			Caller = "TempCont"
		End If
		
		If Loading = False Then
			Call ExpOrCont(Caller)
		End If
		
	End Sub
	
	Public Sub ShowHideDTemp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obDTmax.CheckedChanged, obDTmin.CheckedChanged
		
		Dim CurrentTextBox As String
		Dim Caller As String
		
		If CType(sender, System.Windows.Forms.RadioButton).Checked = False Then Exit Sub
		
		tbFDT1.Text = ""
		tbFDT1.Visible = False
		tbFDT2.Text = ""
		tbFDT2.Visible = False
		
		' Same factor table as ShowHideTemp; the Caller tag tells ExpOrCont which side was chosen.
		CurrentTextBox = ""
		If obSLS1.Checked Then
			CurrentTextBox = "0.8"
		ElseIf obULS2.Checked Then 
			CurrentTextBox = "1.15"
		ElseIf obULS3.Checked Then 
			CurrentTextBox = "1"
		ElseIf obULS4.Checked Then 
			CurrentTextBox = "1.25"
		End If
		
		Caller = ""
		If CType(sender, System.Windows.Forms.RadioButton).Name = "obDTmax" Then
			tbFDT1.Visible = True
			tbFDT1.Text = CurrentTextBox
			Caller = "DTmax"
		ElseIf CType(sender, System.Windows.Forms.RadioButton).Name = "obDTmin" Then 
			tbFDT2.Visible = True
			tbFDT2.Text = CurrentTextBox
			Caller = "DTmin"
		End If
		
		If Loading = False Then
			Call ExpOrCont(Caller)
		End If
		
	End Sub
	
	''' <summary>
	''' Keeps the temperature, thermal gradient, soil and differential temperature groups on the
	''' same side. Each Checked assignment here raises that group's handler, which calls ExpOrCont
	''' again with its own Caller; the nesting ends once all groups agree, because further
	''' assignments change nothing. Example: clicking obTempCont while obTGsummer, obSoilExp and
	''' obDTmax are checked checks obTGwinterNeg, obSoilCont and obDTmin.
	''' </summary>
	Public Sub ExpOrCont(ByVal Caller As String)
		Dim msg As String
		msg = "Expansion May NOT Be Combined with Contraction" & vbCr
		
		'If expansion radio button is clicked then other expansion boxes to be checked
		If Caller = "TempExp" Or Caller = "Summer" Or Caller = "SoilExp" Or Caller = "DTmax" Then
			If obTempCont.Checked = True Then
				obTempExp.Checked = True
			End If
			If obTGwinterPos.Checked = True Or obTGwinterNeg.Checked = True Then
				obTGsummer.Checked = True
			End If
			If obSoilCont.Checked = True Then
				obSoilExp.Checked = True
			End If
			If obDTmin.Checked = True Then
				obDTmax.Checked = True
			End If
		End If
		
		'If contraction radio button is clicked then other contraction boxes to be checked
		If Caller = "TempCont" Or Caller = "WinterPos" Or Caller = "WinterNeg" Or Caller = "SoilCont" Or Caller = "DTmin" Then
			If obTempExp.Checked = True Then
				obTempCont.Checked = True
			End If
			' Thermal contraction has two buttons: a WinterPos caller keeps obTGwinterPos, and any
			' other contraction caller chooses obTGwinterNeg.
			If obTGsummer.Checked = True Then
				If Caller = "WinterPos" Then
					obTGwinterPos.Checked = True
				Else
					obTGwinterNeg.Checked = True
				End If
			End If
			If obSoilExp.Checked = True Then
				obSoilCont.Checked = True
			End If
			If obDTmax.Checked = True Then
				obDTmin.Checked = True
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' The rule that fixes the variable load group cannot be recovered, so the flag stays False and
	''' gbSID1 stays visible, as in the single-span case.
	''' </summary>
	Private Sub CheckVarGroupFixed(ByRef VarGroupFixed As Boolean)
		VarGroupFixed = False
	End Sub
End Class
