' Runs a full analysis of the loaded bridge model held in an Excel workbook when the Run button is
' clicked. It checks form and workbook state, redraws the model and optionally clears old results.
' It then steps a result location from zero up to the span count, in increments of one over the
' divisions per span, and calls a workbook macro at each step. The DEFINE, infline and ws sheets
' stay unprotected through the loop and are protected again before each later exit. Afterwards it
' records run speed, runs the output macro and updates live load fractions according to the
' selected type option.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop.Excel

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

	Private Sub cmdRun1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRun1.Click
        Dim Loc As Short
        Dim answer As Short
        Dim msg As String
		Dim ii As Short
		Dim locScaled As Integer
		Dim outsteps As Integer
		Dim progress, RunSeconds As Single
        Dim RunTime As New Stopwatch

        If FileStatus <> "Loaded" Then
            MsgBox("Nothing to Analyze, Load an XL Model", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BRIDGframe")
            SSTab1.SelectTab(0)
            Exit Sub
        End If

        ' AnalysisSteps is the divisor in the speed measurement after the loop, which runs under
        ' the same obFixVeh condition, so this guard keeps that division from using zero.
        If AnalysisSteps = 0 And obFixVeh.Checked = False Then
            MsgBox("Please Sync Loads to calculate Analysis Steps", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BRIDGframe")
            SSTab1.SelectTab(12)
            Exit Sub
        End If

        ' Val returns 0 for blank or non-numeric text, so such entries are rejected here along
        ' with zero.
        If Val(tbDivSuper.Text) < 1 Then
            MsgBox("Divisions per Span Must Be >= 1", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BRIDGframe")
            tbDivSuper.Select()
            Exit Sub
        End If

        'If Rigid legs  < 10 divisions-per-beam 
        ws = xlBook.Worksheets("ws") 'avoid error if AbutType empty
        ' Either integral piles or rigid legs (a positive sum of the two counts) raises the
        ' minimum divisions per span from 1 to 10.
        If ws.Range("AbutIntPiles").Value + ws.Range("AbutRigidLegs").Value > 0 Then
            If Val(tbDivSuper.Text) < 10 Then
                msg = "Abutment Design has Integral Piles or Rigid Legs"
                msg = msg & Chr(13) & "Divisions per Span Must Be >= 10"
                MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BRIDGframe")
                tbDivSuper.Select()
                Exit Sub
            End If
        End If

        'check spacing value in lists has been saved
        Loc = 1 ' continue
        If cmdSyncG.Enabled = True Then Loc = 0 'synched Gird but not performed any modification (post)
        If cmdSyncP1.Enabled = True Then Loc = 0
        If cmdSyncP3.Enabled = True Then Loc = 0
        If cmdSyncL.Enabled = True Then Loc = 0

        Loc = 1 'CAUSES CRASH IF TIMED IN SETTINGS ALSO BUTTONS HAVE TO BE CLICED AND LOCKED
        If Loc = 0 Then
            MsgBox("Posting Required, Unable to Analyse", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "BRIDGframe")
            Exit Sub
        End If
        ' From here on, any runtime error jumps to L4, which protects the sheets again and reports
        ' the error.
        On Error GoTo L4

        wf2 = xlBook.Worksheets("FRACTIONS2")
        ws = xlBook.Worksheets("ws")
        wm = xlBook.Worksheets("MODEL")

        ' DrawModel needs the MODEL sheet unprotected, so it is unlocked only around that macro
        ' call.
        wm.Unprotect("PLACEHOLDER_SHEET_PASSWORD")
        xlBook.Application.Run("Model.DrawModel")
        wm.Protect("PLACEHOLDER_SHEET_PASSWORD")

        'Define tab
        wd = xlBook.Worksheets("DEFINE")
        wd.Unprotect("PLACEHOLDER_SHEET_PASSWORD")
        ' Clearing StopNow first keeps a flag left over from an earlier run from ending this one
        ' at once.
        wd.Range("StopNow").Value = ""

        If wd.Range("ResultsStatus").Value <> "Cleared" Then
            answer = MsgBox("Clear Result Tables ?", MsgBoxStyle.YesNoCancel, "BRIDGframe")
            ' Yes clears the tables. No keeps the old results and goes on. Cancel protects the
            ' sheet again and leaves.
            If answer = MsgBoxResult.Yes Then
                xlBook.Application.Run("Define.BlankResults")
            ElseIf answer = MsgBoxResult.No Then
            Else
                wd.Protect("PLACEHOLDER_SHEET_PASSWORD")
                Exit Sub
            End If
        End If

        Me.Hide()
        tbSuperLoc.Text = ""
        tbSubLoc.Text = ""
        tbVehLoc.Text = ""
        tbAxleSpacing.Text = ""
        ' The form's divisions value is written into the workbook, and the loop below reads
        ' DivSuper back from the workbook, not from the text box.
        wd.Range("DivSuper").Value = tbDivSuper.Text

        xlBook.Application.Visible = True
		xlBook.Windows(1).Visible = True
		xlBook.Activate() 
        wd.Activate()
        wd.Range("A1").Activate()
        Me.Show()

        wi = xlBook.Worksheets("infline")
        wi.Unprotect("PLACEHOLDER_SHEET_PASSWORD")
        ws = xlBook.Worksheets("ws")
        ws.Unprotect("PLACEHOLDER_SHEET_PASSWORD")

        xlBook.Application.Run("Define.Run1Start")

' Run1Start can leave a message in StopNow; any non-empty text is shown to the user and the run is
' abandoned with the sheets protected again.
OutpuResultLocationsLine:
        If wd.Range("StopNow").Value <> "" Then
            msg = CStr(wd.Range("StopNow").Value)
            wd.Range("StopNow").Value = ""
            wd.Protect("PLACEHOLDER_SHEET_PASSWORD")
            wi.Protect("PLACEHOLDER_SHEET_PASSWORD")
            ws.Protect("PLACEHOLDER_SHEET_PASSWORD")
            Me.Show()
            MsgBox(msg, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "BRIDGframe")
            Exit Sub
        End If

        RunTime.Start() 'Start stopwatch
        ii = 0
        DivSuper = wd.Range("DivSuper").Value
        NmbrSpans = wd.Range("NmbrSpans").Value
        wd.Range("AxleSpacing").Value = ""

DoAnother:
        ' Holding F1 sets the same StopNow flag the workbook uses, and the flag is checked once
        ' per location.
        If GetAsyncKeyState(Keys.F1) Then wd.Range("StopNow").Value = "Yes"

        If wd.Range("StopNow").Value = "Yes" Then
            answer = MsgBox("Press OK to Stop or Cancel to Continue", MsgBoxStyle.OkCancel, "BRIDGframe")
            ' OK stops the run. Cancel clears the flag and carries on at the same position.
            If answer = MsgBoxResult.Ok Then
                wd.Range("StopNow").Value = ""
                wi.Protect("PLACEHOLDER_SHEET_PASSWORD")
                wd.Protect("PLACEHOLDER_SHEET_PASSWORD")
                ws.Protect("PLACEHOLDER_SHEET_PASSWORD")
                lbRunProgress.Text = "Analysis Cancelled - Results NOT Complete"
                Me.Show()
                Exit Sub
            Else
                wd.Range("StopNow").Value = ""
                Me.Show()
            End If
        End If

        ' The location is scaled to integer millionths and truncated before being turned back into
        ' spans. For example, DivSuper 4 and ii 3 give 3*1000000/4 = 750000, so progress is 0.75.
        ' ii is a Short, so the total number of steps must stay within its range.
        locScaled = Int(CLng(ii) * 1000000 / DivSuper)
        progress = locScaled / 1000000

        wd.Range("progressSuper").Value = progress
        wi.Range("LocMoment").Value = progress
        lbRunProgress.Text = "Analysing Result Location " & Format(progress, "####0.00") & "    (Press F1 to Pause/Stop)"

        xlBook.Application.Run("Define.MSDLoads")
        ' The test comes after MSDLoads, so the final location (progress equal to NmbrSpans, e.g.
        ' ii 8 with 2 spans and 4 divisions) is analysed before the loop ends.
        If progress = NmbrSpans Then GoTo EndAnalysis

        ii = ii + 1
        GoTo DoAnother

EndAnalysis:
        wd.Range("progressSub").Value = ""
        wi.Range("LocSubStruct").Value = ""

        RunTime.Stop() 'End stopwatch
        RunSeconds = RunTime.ElapsedMilliseconds 'Get time

        'Measure speed, if not obFixVeh (sim x2 loops)
        If obFixVeh.Checked = False Then
            ' RunSeconds holds elapsed milliseconds. For example, 30000 ms over 600 steps gives
            ' 30000*2/600 = 100. This value, the step count and the time go into cells below
            ' StopNow, and the value is also saved as MySpeed.
            outsteps = RunSeconds * 2 / AnalysisSteps
            wd.Range("StopNow").Offset(4, 0).Value = outsteps
            wd.Range("StopNow").Offset(5, 0).Value = AnalysisSteps
            wd.Range("StopNow").Offset(6, 0).Value = RunSeconds
            My.Settings.MySpeed = outsteps
        End If

        Me.Hide()
        ' OutputResults receives 1 when cbOutputAll is checked and 0 otherwise.
        xlBook.Application.Run("Define.OutputResults", If(cbOutputAll.Checked, 1, 0))
        wd.Range("AnalysisTimeStamp").Value = Now
        ModelChanged = False 'set as not ready for analysis
        lbRunProgress.Text = "Doing Fractions"

        Me.Show()
        ' Auto type only fills the factors. Auto-manual fills them and then offers the Fractions
        ' tab. Manual only offers the tab.
        If obTypeAuto.Checked = True Then
            msg = "Live Load FRACTIONS updated"
            answer = MsgBox(msg, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "BRIDGframe")
            FillxlFACTORS2() ' avoids checking for load type when auto type
        Else
            If obTypeAutoManual.Checked = True Then
                msg = "Live Load FRACTIONS updated"
                answer = MsgBox(msg, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "BRIDGframe")
                FillxlFACTORS2() 'cell unlocked but fillxlFactors2 can unlock cells
                msg = "Click OK to go to Fractions tab to Edit"
                answer = MsgBox(msg, MsgBoxStyle.OkCancel, "BRIDGframe")
                If answer = MsgBoxResult.Ok Then obTypeAutoManual.PerformClick()
            Else
                msg = "Click OK to go to Fractions tab to Edit"
                answer = MsgBox(msg, MsgBoxStyle.OkCancel, "BRIDGframe")
                If answer = MsgBoxResult.Ok Then obTypeManual.PerformClick()
            End If
        End If

        lbRunProgress.Text = "Analysis Complete"

        wi.Protect("PLACEHOLDER_SHEET_PASSWORD")
        ws.Protect("PLACEHOLDER_SHEET_PASSWORD")
        wd.Protect("PLACEHOLDER_SHEET_PASSWORD")
        Exit Sub

L4:
        ' The handler protects all four sheets and shows the form again before deciding how to
        ' report the error.
        wi.Protect("PLACEHOLDER_SHEET_PASSWORD")
        wd.Protect("PLACEHOLDER_SHEET_PASSWORD")
        ws.Protect("PLACEHOLDER_SHEET_PASSWORD")
        wm.Protect("PLACEHOLDER_SHEET_PASSWORD")
        Me.Show()

        ' Error numbers 18, 440 and 1004 are reported as the user cancelling a macro. Any other
        ' error falls through to a message with its number and description.
        Select Case Err.Number 'Trap CANCEL Transpose
            Case 18 '.Worksheets("VEHDATA").Unprotect
                MsgBox("User Cancelled Anaysis Macro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
                Exit Sub
            Case 440 ' SelectSpan.RANGE("bmdefs"). select
                MsgBox("User Cancelled Anaysis Macro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
                Exit Sub
            Case 1004 ' EnergyLine & outputLocations  y = app.run  (OutputResults)
                MsgBox("User Cancelled Output Macro", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
                Exit Sub
        End Select

        msg = "Error Number (cmdRun1) " & Err.Number & " " & Err.Description
        MsgBox(msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")


    End Sub
End Class
