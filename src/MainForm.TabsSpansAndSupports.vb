' Keeps the main form's tab control, span-count, girder and bent type, abutment and pier option
' buttons in step with a loaded model. When focus leaves the tab control, labels are set to prompt
' for the synchronize buttons that still need clicking, and the run buttons are disabled. The
' one-, two- and three-span handlers show or hide and clear the per-span boxes. They then call
' ShowHideType for each span in order, ShowHidePier, and ShowHideMembers last. The handlers share
' form fields such as Loading, Starting, FileStatus, NmbrSpans, nmbrPosted, nmbrFPosted, BType,
' txtName, ThisSupport and lenS1 to lenS3.
Option Strict Off
Option Explicit On
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Runs when focus leaves the tab control and uses the selected tab index to decide which
    ''' synchronize steps are now out of date. The branches cascade: a lower tab index enables more
    ''' synchronize buttons. Leaving from tab 4 enables cmdSyncP2, cmdSyncP3 and cmdSyncL but leaves
    ''' cmdSyncG and cmdSyncP1 as they were. Every branch requires FileStatus to be "Loaded"; with
    ''' no model loaded nothing changes.
    ''' </summary>
    Private Sub SSTab1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTab1.LostFocus

        If Loading = True Then Exit Sub
        ' The index is kept as a String, so the implicit conversion allowed by Option Strict Off
        ' applies, and each test turns it back with Val. For example, index 3 becomes "3" and then
        ' Val gives 3.
        Dim intTab As String = SSTab1.SelectedIndex
        ' The form's active control is read here so that moving to the file-selection controls
        ' below can be ignored.
        Dim thisCtrl As String = Me.ActiveControl.Name

        ' Starting counts LostFocus events still to be ignored. Each ignored event lowers it by
        ' one, so a value of 2 skips the next two events.
        If Starting > 0 Then 'change tabs already checked first time
            Starting = Starting - 1
            Exit Sub
        End If
        ' Moving to the path or filename display, Browse or Load leaves the synchronize prompts
        ' and run buttons untouched.
        If thisCtrl = "lbPath" Or thisCtrl = "lbFilename" Then Exit Sub
        If thisCtrl = "cmdBrowse" Or thisCtrl = "cmdLoad" Then Exit Sub

        ' Tabs 0 to 2 reach back to the geometry data, so every synchronize button is enabled and
        ' properties are unposted. Only this branch calls UnpostProperties1.
        If (Val(intTab) = 0 Or Val(intTab) = 1 Or Val(intTab) = 2) And FileStatus = "Loaded" Then
            Label3_0.Text = "Click Synchronize Button on Geometry 2 to Update " & lbFilename.Text
            Label3_2.Text = "Click to Update " & lbFilename.Text
            cmdSyncG.Enabled = True
            Label3_3.Text = "Click to Update " & lbFilename.Text
            cmdSyncP1.Enabled = True
            Label3_11.Text = "Click to Update " & lbFilename.Text
            cmdSyncP2.Enabled = True
            Label3_4.Text = "Click to Update " & lbFilename.Text
            cmdSyncP3.Enabled = True
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
            UnpostProperties1()
        ElseIf Val(intTab) = 3 And FileStatus = "Loaded" Then
            Label3_3.Text = "Click to Update " & lbFilename.Text
            cmdSyncP1.Enabled = True
            Label3_11.Text = "Click to Update " & lbFilename.Text
            cmdSyncP2.Enabled = True
            Label3_4.Text = "Click to Update " & lbFilename.Text
            cmdSyncP3.Enabled = True
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
        ElseIf Val(intTab) = 4 And FileStatus = "Loaded" Then
            Label3_11.Text = "Click to Update " & lbFilename.Text
            cmdSyncP2.Enabled = True
            Label3_4.Text = "Click to Update " & lbFilename.Text
            cmdSyncP3.Enabled = True
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
        ElseIf Val(intTab) = 5 And FileStatus = "Loaded" Then
            Label3_4.Text = "Click to Update " & lbFilename.Text
            cmdSyncP3.Enabled = True
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
        ElseIf Val(intTab) = 6 And FileStatus = "Loaded" Then
            If obTypeAutoManual.Checked = True Then
                Label3_12.Text = "Modify Calculated Fractions, then Click to Save as Manual Fractions"
            Else
                Label3_12.Text = "Modify Saved Manual Fractions, then Click to Save Changes"
            End If
            cmdSyncF2.Enabled = True
        ElseIf Val(intTab) >= 7 And Val(intTab) <= 13 And FileStatus = "Loaded" Then
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdCalcTa.Enabled = True
            cmdCalcPGA.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
        ElseIf Val(intTab) = 14 And FileStatus = "Loaded" Then
            Label3_10.Text = "Click to Update " & lbFilename.Text
            cmdSyncL7.Enabled = True
            cmdRun1.Enabled = False
            cmdRun2.Enabled = False
        End If

    End Sub

    Private Sub SSTab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseUp
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
    End Sub
	
	''' <summary>
	''' Records the time a text box was entered, as seconds from Timer, and selects all of its text.
	''' AutoSelectClick compares its click time against EnterTime. The sender must be a TextBox for
	''' the casts to succeed.
	''' </summary>
	Private Sub AutoSelectEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
		EnterTime = Microsoft.VisualBasic.DateAndTime.Timer
		CType(sender, System.Windows.Forms.TextBox).SelectionStart = 0
		CType(sender, System.Windows.Forms.TextBox).SelectionLength = Len(CType(sender, System.Windows.Forms.TextBox).Text)
	End Sub
	
    ''' <summary>
    ''' Selects all the text again when a click arrives just after the box was entered, so the
    ''' focusing click does not leave only a caret. For example, Enter at 100.00 and a click at
    ''' 100.10 gives 0.10, which is under 0.25, so all text is reselected. A click at 101.00 gives
    ''' 1.00, and the caret stays where the user clicked.
    ''' </summary>
    Private Sub AutoSelectClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ClickTime As Double
        Dim TimeElapsed As Double

        'By doing this, we ensure that if the user has selected o text n the Enter  Event, we do not
        'deselect it.
        ClickTime = Microsoft.VisualBasic.DateAndTime.Timer
        TimeElapsed = ClickTime - EnterTime
        If TimeElapsed < 0.25 Then

            CType(sender, System.Windows.Forms.TextBox).SelectionStart = 0
            CType(sender, System.Windows.Forms.TextBox).SelectionLength = Len(CType(sender, System.Windows.Forms.TextBox).Text)
        End If

    End Sub

    ''' <summary>
    ''' Sets the form up for a one-span bridge. It acts only when the button becomes checked, so the
    ''' event raised when it is unchecked does nothing.
    ''' </summary>
    Private Sub obSpans1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obSpans1.CheckedChanged
        If obSpans1.Checked Then
            ' While Starting is 2, span changes are ignored entirely, and no controls are shown,
            ' hidden or cleared.
            If Starting = 2 Then Exit Sub
            ' Without a loaded model, the choice is undone, a warning is shown and the user is
            ' returned to the first tab.
            If FileStatus <> "Loaded" Then
                obSpans1.Checked = False
                MsgBox("No XL Model Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
                SSTab1.SelectedIndex = 0
                Exit Sub
            End If
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Both posting counters are reset, the same as in the two- and three-span handlers,
            ' and NmbrSpans records the new count for other code to read.
            nmbrPosted = 0
            nmbrFPosted = 0
            NmbrSpans = 1

            ' With one span, every box that belongs to spans 2 and 3 or to either pier is hidden
            ' and blanked, so values from an earlier multi-span layout do not stay behind.
            tbSpanLen_1.Visible = False
            tbSpanLen_2.Visible = False
            tbSpanLen_1.Text = ""
            tbSpanLen_2.Text = ""
            ' All six pier options are unchecked so that ShowHidePier can be called below with an
            ' empty name.
            obPierIntL.Checked = False
            obPierNonL.Checked = False
            obPierRigidL.Checked = False
            obPierIntR.Checked = False
            obPierNonR.Checked = False
            obPierRigidR.Checked = False
            obPierIntL.Visible = False
            obPierNonL.Visible = False
            obPierRigidL.Visible = False
            obPierIntR.Visible = False
            obPierNonR.Visible = False
            obPierRigidR.Visible = False
            tbShearNonLP.Visible = False
            tbShearNonLP.Text = ""
            tbShoeNonLP.Visible = False
            tbShoeNonLP.Text = ""
            tbShearNonRP.Visible = False
            tbShearNonRP.Text = ""
            tbShoeNonRP.Visible = False
            tbShoeNonRP.Text = ""
            pnlS2.Visible = False
            pnlS3.Visible = False
            pnlB2.Visible = False
            pnlB3.Visible = False
            tbS2Members.Text = ""
            tbS2Members.Visible = False
            tbS3Members.Text = ""
            tbS3Members.Visible = False
            obGirderRPC.Visible = False
            obGirderRPN.Visible = False
            obGirderLPC.Visible = False
            obGirderLPN.Visible = False
            ' The rigid-abutment free option is shown only for one span with a rigid abutment at
            ' either end. The two- and three-span handlers hide and uncheck it.
            If obAbutRigidL.Checked Or obAbutRigidR.Checked Then obAbutRigidFree.Visible = True
            tbDSE3.Visible = False
            tbDSE4.Visible = False
            tbDSE3.Text = ""
            tbDSE4.Text = ""

            tbUCL_1.Visible = False
            tbUCL_4.Visible = False
            tbUCL_2.Visible = False
            tbUCL_5.Visible = False
            tbUDL_1.Visible = False
            tbUDL_4.Visible = False
            tbUDL_7.Visible = False
            tbUDL_2.Visible = False
            tbUDL_5.Visible = False
            tbUDL_8.Visible = False
            tbSIDL_1.Visible = False
            tbSIDL_4.Visible = False
            tbSIDL_7.Visible = False
            tbSIDL_10.Visible = False
            tbSIDL_2.Visible = False
            tbSIDL_5.Visible = False
            tbSIDL_8.Visible = False
            tbSIDL_11.Visible = False
            tbUCL_1.Text = ""
            tbUCL_4.Text = ""
            tbUCL_2.Text = ""
            tbUCL_5.Text = ""
            tbUDL_1.Text = ""
            tbUDL_4.Text = ""
            tbUDL_7.Text = ""
            tbUDL_2.Text = ""
            tbUDL_5.Text = ""
            tbUDL_8.Text = ""
            tbSIDL_1.Text = ""
            tbSIDL_4.Text = ""
            tbSIDL_7.Text = ""
            tbSIDL_10.Text = ""
            tbSIDL_2.Text = ""
            tbSIDL_5.Text = ""
            tbSIDL_8.Text = ""
            tbSIDL_11.Text = ""

            tbExpD_1.Visible = False
            tbExpG_1.Visible = False
            cbUseDef2.Visible = False
            tbExpD_1.Text = ""
            tbExpG_1.Text = ""
            tbExpD_2.Visible = False
            tbExpG_2.Visible = False
            cbUseDef3.Visible = False
            tbExpD_2.Text = ""
            tbExpG_2.Text = ""

            tbShr5.Visible = False
            tbShr8.Visible = False
            tbShr_11.Visible = False
            tbDSH_1.Visible = False
            tbShr5.Text = ""
            tbShr8.Text = ""
            tbShr_11.Text = ""
            tbDSH_1.Text = ""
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
            tbShr6.Visible = False
            tbShr9.Visible = False
            tbShr_12.Visible = False
            tbDSH_2.Visible = False
            tbShr6.Text = ""
            tbShr9.Text = ""
            tbShr_12.Text = ""
            tbDSH_2.Text = ""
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

            ' Copy check boxes are hidden and unchecked for one span. The multi-span handlers show
            ' and check them.
            cbCopy_0.Visible = False
            cbCopy_0.CheckState = System.Windows.Forms.CheckState.Unchecked
            cbCopy_3.Visible = False
            cbCopy_4.Visible = False
            cbCopy_5.Visible = False
            cbCopy_6.Visible = False
            cbCopy_3.Checked = False
            cbCopy_4.Checked = False
            cbCopy_5.Checked = False
            cbCopy_6.Checked = False
            cbCopy_8.Visible = False
            cbCopy_8.Checked = False
            cbCopy_11.Visible = False
            cbCopy_12.Visible = False
            cbCopy_13.Visible = False
            cbCopy_14.Visible = False
            cbCopy_11.Checked = False
            cbCopy_12.Checked = False
            cbCopy_13.Checked = False
            cbCopy_14.Checked = False
            tbFactors_22.Visible = False
            tbFactors_23.Visible = False
            tbFactors_32.Visible = False
            tbFactors_33.Visible = False
            tbEQ1b.Visible = False
            tbEQ1c.Visible = False
            ' Only span 1's type is refreshed, and ShowHidePier gets an empty name because no pier
            ' exists.
            Call ShowHideType("1")
            Call ShowHidePier("")
            Call ShowHideMembers("1")

            ' Restores the normal cursor after the wait cursor set above.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Sets the form up for two spans: span 2 controls and the left pier are shown, and span 3 and
    ''' right pier controls are hidden and blanked. The guards at the top match the one-span
    ''' handler.
    ''' </summary>
    Private Sub obSpans2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obSpans2.CheckedChanged
        If obSpans2.Checked Then
            If Starting = 2 Then Exit Sub
            If FileStatus <> "Loaded" Then
                obSpans2.Checked = False
                MsgBox("No XL Model Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
                SSTab1.SelectedIndex = 0
                Exit Sub
            End If

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            nmbrPosted = 0 'this forces the current properties to be posted
            nmbrFPosted = 0

            NmbrSpans = 2

            ' tbSpanLen_0 is span 1, so tbSpanLen_1 is span 2 and tbSpanLen_2 is span 3, as read
            ' in tbSpanLen_LostFocus.
            tbSpanLen_1.Visible = True
            tbSpanLen_2.Visible = False
            tbSpanLen_2.Text = ""

            ' txtName is a form field set from whichever left pier option is checked. If none is
            ' checked, it keeps the value it held before, and that value is what reaches
            ' ShowHidePier.
            If obPierIntL.Checked Then txtName = "PierIntL"
            If obPierNonL.Checked Then
                txtName = "PierNonL"
                tbShearNonLP.Visible = True
                tbShoeNonLP.Visible = True
            End If
            ' With two spans there is only the left pier, so the right pier's shear and shoe boxes
            ' are hidden and blanked.
            tbShearNonRP.Visible = False
            tbShearNonRP.Text = ""
            tbShoeNonRP.Visible = False
            tbShoeNonRP.Text = ""
            If obPierRigidL.Checked Then txtName = "PierRigidL"
            pnlS2.Visible = True
            pnlS3.Visible = False
            pnlB2.Visible = True
            pnlB3.Visible = False
            tbS2Members.Visible = True
            tbS3Members.Text = ""
            tbS3Members.Visible = False


            obPierIntL.Visible = True
            obPierNonL.Visible = True
            obPierRigidL.Visible = True
            ' Right pier options are hidden and also unchecked, so a three-span choice made
            ' earlier does not carry over.
            obPierIntR.Visible = False
            obPierNonR.Visible = False
            obPierRigidR.Visible = False
            obPierIntR.Checked = False
            obPierNonR.Checked = False
            obPierRigidR.Checked = False
            obGirderRPC.Visible = False
            obGirderRPN.Visible = False
            obGirderLPC.Visible = True
            obGirderLPN.Visible = True
            ' The free option for rigid abutments is available only with one span, so it is hidden
            ' and unchecked here.
            obAbutRigidFree.Visible = False
            obAbutRigidFree.Checked = False
            tbDSE3.Visible = True
            tbDSE4.Visible = False
            tbDSE4.Text = ""

            ' Load boxes with suffixes 1, 4, 7 and 10 are shown with span 2. Those with 2, 5, 8
            ' and 11 go with span 3, so they are hidden and blanked.
            tbUCL_1.Visible = True
            tbUCL_4.Visible = True
            tbUCL_2.Visible = False
            tbUCL_5.Visible = False
            tbUDL_1.Visible = True
            tbUDL_4.Visible = True
            tbUDL_7.Visible = True
            tbUDL_2.Visible = False
            tbUDL_5.Visible = False
            tbUDL_8.Visible = False
            tbSIDL_1.Visible = True
            tbSIDL_4.Visible = True
            tbSIDL_7.Visible = True
            tbSIDL_10.Visible = True
            tbSIDL_2.Visible = False
            tbSIDL_5.Visible = False
            tbSIDL_8.Visible = False
            tbSIDL_11.Visible = False
            tbUCL_2.Text = ""
            tbUCL_5.Text = ""
            tbUDL_2.Text = ""
            tbUDL_5.Text = ""
            tbUDL_8.Text = ""
            tbSIDL_2.Text = ""
            tbSIDL_5.Text = ""
            tbSIDL_8.Text = ""
            tbSIDL_11.Text = ""

            tbExpD_1.Visible = True
            tbExpG_1.Visible = True
            tbExpD_2.Visible = False
            tbExpG_2.Visible = False
            cbUseDef2.Visible = True
            tbExpD_2.Text = ""
            tbExpG_2.Text = ""
            cbUseDef3.Visible = False

            tbShr5.Visible = True
            tbShr8.Visible = True
            tbDSH_1.Visible = True
            tbFEML_1.Visible = True
            tbFEMR_1.Visible = True
            tbTCF_4.Visible = True
            tbShr6.Visible = False
            tbShr9.Visible = False
            tbShr_12.Visible = False
            tbDSH_2.Visible = False
            tbShr6.Text = ""
            tbShr9.Text = ""
            tbShr_12.Text = ""
            tbDSH_2.Text = ""
            tbFEML_2.Visible = False
            tbFEMR_2.Visible = False
            tbTCF_5.Visible = False
            tbFEML_2.Text = ""
            tbFEMR_2.Text = ""
            tbTCF_5.Text = ""

            ' Span 2's copy boxes are shown and checked by default. cbCopy_8 and cbCopy_11 to
            ' cbCopy_14 appear only with three spans, so they are hidden and unchecked.
            cbCopy_0.Visible = True
            cbCopy_0.CheckState = System.Windows.Forms.CheckState.Checked
            cbCopy_3.Visible = True
            cbCopy_4.Visible = True
            cbCopy_5.Visible = True
            cbCopy_6.Visible = True
            cbCopy_3.Checked = True
            cbCopy_4.Checked = True
            cbCopy_5.Checked = True
            cbCopy_6.Checked = True
            cbCopy_8.Visible = False
            cbCopy_8.CheckState = System.Windows.Forms.CheckState.Unchecked
            cbCopy_11.Visible = False
            cbCopy_12.Visible = False
            cbCopy_13.Visible = False
            cbCopy_14.Visible = False
            cbCopy_11.Checked = False
            cbCopy_12.Checked = False
            cbCopy_13.Checked = False
            cbCopy_14.Checked = False
            tbFactors_22.Visible = True
            tbFactors_23.Visible = True
            tbFactors_32.Visible = False
            tbFactors_33.Visible = False
            tbEQ1b.Visible = True
            tbEQ1c.Visible = False

            ' Types are refreshed span by span before the pier and member layouts, in the same
            ' order as the three-span handler.
            Call ShowHideType("1")
            Call ShowHideType("2")

            Call ShowHidePier(txtName)

            Call ShowHideMembers("2")

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Sets the form up for three spans by showing every span, pier and girder control. Unlike the
    ''' one- and two-span handlers, it blanks no boxes, so values already typed stay in place.
    ''' </summary>
    Private Sub obSpans3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obSpans3.CheckedChanged
        If obSpans3.Checked Then
            If Starting = 2 Then Exit Sub
            If FileStatus <> "Loaded" Then
                obSpans3.Checked = False
                MsgBox("No XL Model Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
                SSTab1.SelectedIndex = 0
                Exit Sub
            End If
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            nmbrPosted = 0 'this forces the current properties to be posted
            nmbrFPosted = 0

            NmbrSpans = 3

            tbSpanLen_1.Visible = True
            tbSpanLen_2.Visible = True

            ' Only the left pier's name is placed in txtName and passed to ShowHidePier. The same
            ' field rules apply as in the two-span handler.
            If obPierIntL.Checked Then txtName = "PierIntL"
            If obPierNonL.Checked Then
                txtName = "PierNonL"
                tbShearNonLP.Visible = True
                tbShoeNonLP.Visible = True
                ' With three spans, the right pier shear and shoe fields are shown here when the
                ' left pier is non-integral; ShowHidePier below sets them again from the right pier.
                tbShearNonRP.Visible = True
                tbShoeNonRP.Visible = True
            End If
            If obPierRigidL.Checked Then txtName = "PierRigidL"
            pnlS2.Visible = True
            pnlS3.Visible = True
            pnlB2.Visible = True
            pnlB3.Visible = True
            tbS2Members.Visible = True
            tbS3Members.Visible = True

            obPierIntL.Visible = True
            obPierNonL.Visible = True
            obPierRigidL.Visible = True
            obPierIntR.Visible = True
            obPierNonR.Visible = True
            obPierRigidR.Visible = True
            obGirderRPC.Visible = True
            obGirderRPN.Visible = True
            obGirderLPC.Visible = True
            obGirderLPN.Visible = True
            ' As with two spans, the free option for rigid abutments is hidden and unchecked.
            obAbutRigidFree.Visible = False
            obAbutRigidFree.Checked = False
            tbDSE3.Visible = True
            tbDSE4.Visible = True

            tbUCL_1.Visible = True
            tbUCL_4.Visible = True
            tbUCL_2.Visible = True
            tbUCL_5.Visible = True
            tbUDL_1.Visible = True
            tbUDL_4.Visible = True
            tbUDL_7.Visible = True
            tbUDL_2.Visible = True
            tbUDL_5.Visible = True
            tbUDL_8.Visible = True
            tbSIDL_1.Visible = True
            tbSIDL_4.Visible = True
            tbSIDL_7.Visible = True
            tbSIDL_10.Visible = True
            tbSIDL_2.Visible = True
            tbSIDL_5.Visible = True
            tbSIDL_8.Visible = True
            tbSIDL_11.Visible = True
            tbExpD_1.Visible = True
            tbExpG_1.Visible = True
            cbUseDef2.Visible = True
            tbExpD_2.Visible = True
            tbExpG_2.Visible = True
            cbUseDef3.Visible = True

            tbShr5.Visible = True
            tbShr8.Visible = True
            tbDSH_1.Visible = True
            tbFEML_1.Visible = True
            tbFEMR_1.Visible = True
            tbTCF_4.Visible = True
            tbShr6.Visible = True
            tbShr9.Visible = True
            tbDSH_2.Visible = True
            tbFEML_2.Visible = True
            tbFEMR_2.Visible = True
            tbTCF_5.Visible = True
            ' All copy boxes for spans 2 and 3 are shown and checked, including cbCopy_8.
            cbCopy_0.Visible = True
            cbCopy_0.CheckState = System.Windows.Forms.CheckState.Checked
            cbCopy_3.Visible = True
            cbCopy_4.Visible = True
            cbCopy_5.Visible = True
            cbCopy_6.Visible = True
            cbCopy_3.Checked = True
            cbCopy_4.Checked = True
            cbCopy_5.Checked = True
            cbCopy_6.Checked = True
            cbCopy_11.Visible = True
            cbCopy_12.Visible = True
            cbCopy_13.Visible = True
            cbCopy_14.Visible = True
            cbCopy_11.Checked = True
            cbCopy_12.Checked = True
            cbCopy_13.Checked = True
            cbCopy_14.Checked = True
            cbCopy_8.Visible = True
            cbCopy_8.CheckState = System.Windows.Forms.CheckState.Checked
            tbFactors_22.Visible = True
            tbFactors_23.Visible = True
            tbFactors_32.Visible = True
            tbFactors_33.Visible = True
            tbEQ1b.Visible = True
            tbEQ1c.Visible = True

            ' Refreshes span types 1 to 3 in order, then the pier and the member layout for three
            ' spans.
            Call ShowHideType("1")
            Call ShowHideType("2")
            Call ShowHideType("3")

            Call ShowHidePier(txtName)

            Call ShowHideMembers("3")

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        End If

    End Sub

    ''' <summary>
    ''' Keeps the span lengths for the run time estimate made by the Loads Synchronize. All three
    ''' are read, so a box blanked for an unused span gives 0.
    ''' </summary>
    Private Sub tbSpanLen_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbSpanLen_0.LostFocus, tbSpanLen_1.LostFocus, tbSpanLen_2.LostFocus
        ' Val reads digits up to the first character it cannot parse. "12.5 m" gives 12.5, and
        ' "abc" or an empty box gives 0.
        lenS1 = Val(tbSpanLen_0.Text)
        lenS2 = Val(tbSpanLen_1.Text)
        lenS3 = Val(tbSpanLen_2.Text)
    End Sub

    ''' <summary>
    ''' The five span 1 type buttons share this handler. It is skipped while Loading, so
    ''' ShowHideType runs only after the user changes a type.
    ''' </summary>
    Private Sub obS1Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obS1TypeA.Click, obS1TypeC1.Click, obS1TypeB.Click, obS1TypeC2.Click, obS1TypeC3.Click
        If Loading = True Then Exit Sub
        Call ShowHideType("1")
    End Sub

    ''' <summary>
    ''' Records bent 1's type in BType(0); the array is zero-based while ShowHideComboType takes 1.
    ''' Type A fixes the first factor at "1" and disables both boxes. Type B enables the first
    ''' factor and keeps its text. Type C blanks the first factor and enables both.
    ''' </summary>
    Private Sub obB1Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obB1TypeC.Click, obB1TypeB.Click, obB1TypeA.Click
        Dim err_msg As String

        If obB1TypeA.Checked Then
            BType(0) = "A"
            tbFactors_12.Text = "1"
            tbFactors_12.Enabled = False
            tbFactors_13.Text = ""
            tbFactors_13.Enabled = False
        End If
        If obB1TypeB.Checked Then
            BType(0) = "B"
            tbFactors_12.Enabled = True
            tbFactors_13.Text = ""
            tbFactors_13.Enabled = False
        End If
        If obB1TypeC.Checked Then
            BType(0) = "C"
            tbFactors_12.Text = ""
            tbFactors_12.Enabled = True
            tbFactors_13.Enabled = True
        End If
        ' BType and the factor boxes are updated even while Loading. Only the combination check is
        ' deferred until loading ends.
        If Not Loading Then
            ' A non-empty string from ShowHideComboType is shown as a warning. The selection
            ' itself is not reverted.
            err_msg = ShowHideComboType(1)
            If err_msg <> "" Then
                MsgBox(err_msg, MsgBoxStyle.Exclamation, "BRIDGframe")
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' The span 2 type buttons share this handler, with the same Loading guard as span 1.
    ''' </summary>
    Private Sub obS2Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obS2TypeC2.Click, obS2TypeC1.Click, obS2TypeB.Click, obS2TypeA.Click, obS2TypeC3.Click
        If Loading = True Then Exit Sub

        Call ShowHideType("2")

    End Sub

    ''' <summary>
    ''' Same rules as bent 1, using BType(1), tbFactors_22 and tbFactors_23, with the check run for
    ''' number 2.
    ''' </summary>
    Private Sub obB2Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obB2TypeC.Click, obB2TypeB.Click, obB2TypeA.Click
        Dim err_msg As String

        If obB2TypeA.Checked Then
            BType(1) = "A"
            tbFactors_22.Text = "1"
            tbFactors_22.Enabled = False
            tbFactors_23.Text = ""
            tbFactors_23.Enabled = False
        End If
        If obB2TypeB.Checked Then
            BType(1) = "B"
            tbFactors_22.Enabled = True
            tbFactors_23.Text = ""
            tbFactors_23.Enabled = False
        End If
        If obB2TypeC.Checked Then
            BType(1) = "C"
            tbFactors_22.Text = ""
            tbFactors_22.Enabled = True
            tbFactors_23.Enabled = True
        End If
        If Not Loading Then
            err_msg = ShowHideComboType(2)
            If err_msg <> "" Then
                MsgBox(err_msg, MsgBoxStyle.Exclamation, "BRIDGframe")
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' The span 3 type buttons share this handler, with the same Loading guard.
    ''' </summary>
    Private Sub obS3Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obS3TypeC2.Click, obS3TypeC1.Click, obS3TypeB.Click, obS3TypeA.Click, obS3TypeC3.Click
        If Loading = True Then Exit Sub

        Call ShowHideType("3")

    End Sub

    ''' <summary>
    ''' Same rules as bent 1, using BType(2), tbFactors_32 and tbFactors_33, with the check run for
    ''' number 3.
    ''' </summary>
    Private Sub obB3Type_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obB3TypeC.Click, obB3TypeB.Click, obB3TypeA.Click
        Dim err_msg As String

        If obB3TypeA.Checked Then
            BType(2) = "A"
            tbFactors_32.Text = "1"
            tbFactors_32.Enabled = False
            tbFactors_33.Text = ""
            tbFactors_33.Enabled = False
        End If
        If obB3TypeB.Checked Then
            BType(2) = "B"
            tbFactors_32.Enabled = True
            tbFactors_33.Text = ""
            tbFactors_33.Enabled = False
        End If
        If obB3TypeC.Checked Then
            BType(2) = "C"
            tbFactors_32.Text = ""
            tbFactors_32.Enabled = True
            tbFactors_33.Enabled = True
        End If
        If Not Loading Then
            err_msg = ShowHideComboType(3)
            If err_msg <> "" Then
                MsgBox(err_msg, MsgBoxStyle.Exclamation, "BRIDGframe")
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Each abutment handler acts only when its button becomes checked. It passes the support name
    ''' to ShowHideAbut and ignores the unchecked event.
    ''' </summary>
    Private Sub obAbutIntL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutIntL.CheckedChanged
        If obAbutIntL.Checked Then
            Call ShowHideAbut("AbutIntL")
        End If
    End Sub

    Private Sub obAbutRigidL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutRigidL.CheckedChanged
        If obAbutRigidL.Checked Then
            Call ShowHideAbut("AbutRigidL")
        End If
    End Sub

    Private Sub obAbutIntR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutIntR.CheckedChanged
        If obAbutIntR.Checked Then
            Call ShowHideAbut("AbutIntR")
        End If
    End Sub

    Private Sub obAbutRigidR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutRigidR.CheckedChanged
        If obAbutRigidR.Checked Then
            Call ShowHideAbut("AbutRigidR")
        End If
    End Sub

    ''' <summary>
    ''' A fixed left non-integral abutment is refused when the left pier is integral or rigid. The
    ''' message explains this, and the expansion option is checked instead, with its shear and shoe
    ''' boxes shown.
    ''' </summary>
    Private Sub obAbutNonLeftFixed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutNonLeftFixed.CheckedChanged
        If obAbutNonLeftFixed.Checked Then
            If obPierIntL.Checked Or obPierRigidL.Checked Then
                txtMsg = "Piers are Continuous with Superstructure"
                txtMsg = txtMsg & vbCrLf & "Abutments must be Free"
                MsgBox(txtMsg, MsgBoxStyle.Exclamation, "BRIDGframe")
                obAbutNonLeftExp.Checked = True
                tbShearNonLA.Visible = True
                tbShoeNonLA.Visible = True
            Else
                ' ThisSupport holds the support name only while SetFree2 runs and is blanked right
                ' after.
                ThisSupport = "AbutNonLeft"
                Call SetFree2(ThisSupport)
                ThisSupport = ""
                ' A fixed abutment has its shear and shoe boxes hidden and blanked.
                tbShearNonLA.Visible = False
                tbShearNonLA.Text = ""
                tbShoeNonLA.Visible = False
                tbShoeNonLA.Text = ""
            End If
        Else
            ' When Fixed is unchecked, the shear and shoe boxes are shown again, and any text they
            ' hold is kept.
            tbShearNonLA.Visible = True
            tbShoeNonLA.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the left-side handler, but checks the right pier options and uses the right
    ''' abutment's boxes and the "AbutNonRight" name.
    ''' </summary>
    Private Sub obAbutNonRightFixed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutNonRightFixed.CheckedChanged
        If obAbutNonRightFixed.Checked Then
            If obPierIntR.Checked Or obPierRigidR.Checked Then
                txtMsg = "Piers are Continuous with Superstructure"
                txtMsg = txtMsg & vbCrLf & "Abutments must be Free"
                MsgBox(txtMsg, MsgBoxStyle.Exclamation, "BRIDGframe")
                obAbutNonRightExp.Checked = True
                tbShearNonRA.Visible = True
                tbShoeNonRA.Visible = True
            Else
                ThisSupport = "AbutNonRight"
                Call SetFree2(ThisSupport)
                ThisSupport = ""
                tbShearNonRA.Visible = False
                tbShearNonRA.Text = ""
                tbShoeNonRA.Visible = False
                tbShoeNonRA.Text = ""
            End If
        Else
            tbShearNonRA.Visible = True
            tbShoeNonRA.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Acts only on becoming checked, like the other abutment handlers.
    ''' </summary>
    Private Sub obAbutNonL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutNonL.CheckedChanged
        If obAbutNonL.Checked Then
            Call ShowHideAbut("AbutNonL")
        End If

    End Sub

    Private Sub obAbutNonR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutNonR.CheckedChanged
        If obAbutNonR.Checked Then
            Call ShowHideAbut("AbutNonR")
        End If
    End Sub

    ''' <summary>
    ''' Each pier handler acts only when its button becomes checked and passes the matching name to
    ''' ShowHidePier, the same names the span handlers place in txtName.
    ''' </summary>
    Private Sub obPierIntL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierIntL.CheckedChanged
        If obPierIntL.Checked Then
            Call ShowHidePier("PierIntL")
        End If

    End Sub

    Private Sub obPierIntR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierIntR.CheckedChanged
        If obPierIntR.Checked Then
            Call ShowHidePier("PierIntR")
        End If
    End Sub

    Private Sub obPierRigidL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierRigidL.CheckedChanged
        If obPierRigidL.Checked Then
            Call ShowHidePier("PierRigidL")
        End If
    End Sub

    Private Sub obPierRigidR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierRigidR.CheckedChanged
        If obPierRigidR.Checked Then
            Call ShowHidePier("PierRigidR")
        End If
    End Sub

    Private Sub obPierNonL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierNonL.CheckedChanged
        If obPierNonL.Checked Then
            Call ShowHidePier("PierNonL")
        End If
    End Sub

End Class
