' Copies the manual amplification-fraction grid from the form's text boxes into the FRACTIONS2
' worksheet, and switches the fractions mode stored on the FRACTIONS worksheet. Both handlers work
' through the shared worksheet variable wf and the open workbook xlBook. Each handler unprotects
' its sheet, writes to it and protects it again before calling the fill routines. The mode handler
' turns the save button and the editable grid on or off, and the save handler turns the save
' button off again once it has written the grid.
Option Explicit On
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	
#Region " Mesh Tab Procedures: used to create 3D FE mesh, including definition of materials and Fault Rock Strength (FRS)"
	
	'UPGRADE_WARNING: Event cmdSyncF2.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub cmdSyncF2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncF2.Click
		
		
		' wf is not declared here, so it is shared with the rest of the form. obType_Click points
		' it at FRACTIONS, so it must be reset to FRACTIONS2 on every click.
		wf = xlBook.Worksheets("FRACTIONS2")
		
		' Protection is lifted so the writes below are not refused on locked cells. The same
		' password protects the sheet again afterwards.
		wf.Unprotect("X1ol0O{Abz2TdQ%72mD")
		
		' Cells are placed relative to a named anchor rather than fixed addresses. In a box name,
		' the first digit is the row offset plus one. The remaining digits give the column: 1 to 5
		' map to the ULS anchor (offset = digit − 1) and 6 to 10 map to the FLS anchor (offset =
		' digit − 6). For example, tbF18 goes to ExtFLS.Offset(0, 2), since 8 − 6 = 2.
		wf.Range("ExtULS").Value = tbF11.Text
		wf.Range("ExtULS").Offset(0, 2).Value = tbF13.Text
		
		wf.Range("ExtFLS").Value = tbF16.Text
		wf.Range("ExtFLS").Offset(0, 2).Value = tbF18.Text
		
		' Rows 1, 4 and 7 fill columns 1, 3 and 4. Rows 0, 2, 3, 5, 6 and 8 fill only columns 0
		' and 2.
		wf.Range("ExtULS").Offset(1, 1).Value = tbF22.Text
		wf.Range("ExtULS").Offset(1, 3).Value = tbF24.Text
		wf.Range("ExtULS").Offset(1, 4).Value = tbF25.Text
		
		wf.Range("ExtFLS").Offset(1, 1).Value = tbF27.Text
		wf.Range("ExtFLS").Offset(1, 3).Value = tbF29.Text
		wf.Range("ExtFLS").Offset(1, 4).Value = tbF210.Text
		
		wf.Range("ExtULS").Offset(2, 0).Value = tbF31.Text
		wf.Range("ExtULS").Offset(2, 2).Value = tbF33.Text
		
		wf.Range("ExtFLS").Offset(2, 0).Value = tbF36.Text
		wf.Range("ExtFLS").Offset(2, 2).Value = tbF38.Text
		
		wf.Range("ExtULS").Offset(3, 0).Value = tbF41.Text
		wf.Range("ExtULS").Offset(3, 2).Value = tbF43.Text
		
		wf.Range("ExtFLS").Offset(3, 0).Value = tbF46.Text
		wf.Range("ExtFLS").Offset(3, 2).Value = tbF48.Text
		
		wf.Range("ExtULS").Offset(4, 1).Value = tbF52.Text
		wf.Range("ExtULS").Offset(4, 3).Value = tbF54.Text
		wf.Range("ExtULS").Offset(4, 4).Value = tbF55.Text
		
		wf.Range("ExtFLS").Offset(4, 1).Value = tbF57.Text
		wf.Range("ExtFLS").Offset(4, 3).Value = tbF59.Text
		wf.Range("ExtFLS").Offset(4, 4).Value = tbF510.Text
		
		wf.Range("ExtULS").Offset(5, 0).Value = tbF61.Text
		wf.Range("ExtULS").Offset(5, 2).Value = tbF63.Text
		
		wf.Range("ExtFLS").Offset(5, 0).Value = tbF66.Text
		wf.Range("ExtFLS").Offset(5, 2).Value = tbF68.Text
		
		wf.Range("ExtULS").Offset(6, 0).Value = tbF71.Text
		wf.Range("ExtULS").Offset(6, 2).Value = tbF73.Text
		
		wf.Range("ExtFLS").Offset(6, 0).Value = tbF76.Text
		wf.Range("ExtFLS").Offset(6, 2).Value = tbF78.Text
		
		wf.Range("ExtULS").Offset(7, 1).Value = tbF82.Text
		wf.Range("ExtULS").Offset(7, 3).Value = tbF84.Text
		wf.Range("ExtULS").Offset(7, 4).Value = tbF85.Text
		
		wf.Range("ExtFLS").Offset(7, 1).Value = tbF87.Text
		wf.Range("ExtFLS").Offset(7, 3).Value = tbF89.Text
		wf.Range("ExtFLS").Offset(7, 4).Value = tbF810.Text
		
		wf.Range("ExtULS").Offset(8, 0).Value = tbF91.Text
		wf.Range("ExtULS").Offset(8, 2).Value = tbF93.Text
		
		wf.Range("ExtFLS").Offset(8, 0).Value = tbF96.Text
		wf.Range("ExtFLS").Offset(8, 2).Value = tbF98.Text
		
		' The tbG boxes fill the internal block with the same row and column pattern as the
		' external block above.
		wf.Range("IntULS").Value = tbG11.Text
		wf.Range("IntULS").Offset(0, 2).Value = tbG13.Text
		
		wf.Range("IntFLS").Value = tbG16.Text
		wf.Range("IntFLS").Offset(0, 2).Value = tbG18.Text
		
		wf.Range("IntULS").Offset(1, 1).Value = tbG22.Text
		wf.Range("IntULS").Offset(1, 3).Value = tbG24.Text
		wf.Range("IntULS").Offset(1, 4).Value = tbG25.Text
		
		wf.Range("IntFLS").Offset(1, 1).Value = tbG27.Text
		wf.Range("IntFLS").Offset(1, 3).Value = tbG29.Text
		wf.Range("IntFLS").Offset(1, 4).Value = tbG210.Text
		
		wf.Range("IntULS").Offset(2, 0).Value = tbG31.Text
		wf.Range("IntULS").Offset(2, 2).Value = tbG33.Text
		
		wf.Range("IntFLS").Offset(2, 0).Value = tbG36.Text
		wf.Range("IntFLS").Offset(2, 2).Value = tbG38.Text
		
		wf.Range("IntULS").Offset(3, 0).Value = tbG41.Text
		wf.Range("IntULS").Offset(3, 2).Value = tbG43.Text
		
		wf.Range("IntFLS").Offset(3, 0).Value = tbG46.Text
		wf.Range("IntFLS").Offset(3, 2).Value = tbG48.Text
		
		wf.Range("IntULS").Offset(4, 1).Value = tbG52.Text
		wf.Range("IntULS").Offset(4, 3).Value = tbG54.Text
		wf.Range("IntULS").Offset(4, 4).Value = tbG55.Text
		
		wf.Range("IntFLS").Offset(4, 1).Value = tbG57.Text
		wf.Range("IntFLS").Offset(4, 3).Value = tbG59.Text
		wf.Range("IntFLS").Offset(4, 4).Value = tbG510.Text
		
		wf.Range("IntULS").Offset(5, 0).Value = tbG61.Text
		wf.Range("IntULS").Offset(5, 2).Value = tbG63.Text
		
		wf.Range("IntFLS").Offset(5, 0).Value = tbG66.Text
		wf.Range("IntFLS").Offset(5, 2).Value = tbG68.Text
		
		wf.Range("IntULS").Offset(6, 0).Value = tbG71.Text
		wf.Range("IntULS").Offset(6, 2).Value = tbG73.Text
		
		wf.Range("IntFLS").Offset(6, 0).Value = tbG76.Text
		wf.Range("IntFLS").Offset(6, 2).Value = tbG78.Text
		
		wf.Range("IntULS").Offset(7, 1).Value = tbG82.Text
		wf.Range("IntULS").Offset(7, 3).Value = tbG84.Text
		wf.Range("IntULS").Offset(7, 4).Value = tbG85.Text
		
		wf.Range("IntFLS").Offset(7, 1).Value = tbG87.Text
		wf.Range("IntFLS").Offset(7, 3).Value = tbG89.Text
		wf.Range("IntFLS").Offset(7, 4).Value = tbG810.Text
		
		wf.Range("IntULS").Offset(8, 0).Value = tbG91.Text
		wf.Range("IntULS").Offset(8, 2).Value = tbG93.Text
		
		wf.Range("IntFLS").Offset(8, 0).Value = tbG96.Text
		wf.Range("IntFLS").Offset(8, 2).Value = tbG98.Text
		
		
		' Protection is restored before FillwsFactorsM runs, so that routine sees the sheet in its
		' locked state.
		wf.Protect("X1ol0O{Abz2TdQ%72mD", )
		FillwsFactorsM()
		
		' Once the grid is written, the button stays off until obType_Click turns it on again for
		' a mode other than automatic.
		cmdSyncF2.Enabled = False
		Label3_11.Text = ""
		Label3_12.Text = "Amplification Fractions Saved in Manual Fractions Table"
	End Sub

	''' <summary>
	''' Records the fractions mode in FRACTIONS!AutoMan, where LoadGeometry reads it ("A" automatic,
	''' "B" automatic/manual, any other value manual), refills the table as LoadGeometry does for
	''' that mode and shows the Fractions tab. cmdRun1 clicks these after a run.
	''' </summary>
	Private Sub obType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obTypeAuto.Click, obTypeAutoManual.Click, obTypeManual.Click
		Dim AutoMan As String
		' Nothing is written to the workbook unless FileStatus is exactly "Loaded".
		If FileStatus <> "Loaded" Then Exit Sub
		' The default is "M" for when neither automatic option is checked. If both were checked,
		' the later test would win and give "B".
		AutoMan = "M"
		If obTypeAuto.Checked Then AutoMan = "A"
		If obTypeAutoManual.Checked Then AutoMan = "B"
		
		wf = xlBook.Worksheets("FRACTIONS")
		wf.Unprotect("X1ol0O{Abz2TdQ%72mD")
		wf.Range("AutoMan").Value = AutoMan
		wf.Protect("X1ol0O{Abz2TdQ%72mD")
		
		' Modes "A" and "B" share one fill routine. Only manual mode uses the M variant.
		If AutoMan = "M" Then FillxlFACTORS2M() Else FillxlFACTORS2()
		' FillvbFactors2 runs after the worksheet has been refilled, whichever mode was chosen.
		FillvbFactors2()
		' The table can be edited and saved in every mode but automatic.
		gbFactors2.Enabled = (AutoMan <> "A")
		gbFactors2.Visible = (AutoMan <> "A")
		cmdSyncF2.Enabled = (AutoMan <> "A")
		' SelectedIndex is zero-based, so 6 selects the seventh tab page.
		SSTab1.SelectedIndex = 6
	End Sub
#End Region 
End Class
