''' <summary>Run analysis (cmdRun1), one-location calculation (cmdRun2), Print results.</summary>
Public Class AnalysisTests
    Implements IDisposable

    ''' <summary>After each test: print options off and the window back on the File tab, where the
    ''' session's other tests expect it.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Tick with no boxes unticks every box of the print frame and ticks none, so no sheet,
        ' preview or confirmation option is carried into the next test.
        Tick()
        Ui.Run(Sub() Ui.Form.SSTab1.SelectedIndex = 0)
    End Sub

    <Fact>
    Public Sub RunAnalysesEveryLocationAndShowsAnalysisComplete()
        LoadAndSynchronize()
        ' Output is cleared after loading and synchronizing so only the lines the run itself
        ' writes are compared below.
        Ui.Output.GetStringBuilder().Clear()
        Dim messages = Ui.Click(Function() Ui.Form.cmdRun1)
        ' 2 spans x 3 divisions + 1 = 7 locations.
        Dim expected = {"Run Model.DrawModel()", "Run Define.Run1Start()"}.
            Concat(Enumerable.Repeat("Run Define.MSDLoads()", 7)).Concat({"Run Define.OutputResults(1)"})
        ' RemoveEmptyEntries drops the empty piece after the final line feed; the comparison is
        ' ordered, so drawing and start must come before the seven load runs and the output step
        ' must come last.
        Assert.Equal(expected, Ui.Output.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
        ' The fractions notice is the only message expected during the whole run.
        Assert.Equal({"Live Load FRACTIONS updated"}, messages)
        Ui.Run(Sub()
                   Assert.Equal("Analysis Complete", Ui.Form.lbRunProgress.Text)
                   ' progressSuper is compared as a Double after CDbl, while the time stamp is
                   ' only required to be non-empty.
                   Assert.Equal(2.0, CDbl(Ui.Form.xlBook.Worksheets("DEFINE").Range("progressSuper").Value))
                   Assert.NotEqual("", CStr(Ui.Form.xlBook.Worksheets("DEFINE").Range("AnalysisTimeStamp").Value))
               End Sub)
    End Sub

    <Fact>
    Public Sub RunShowsTheWindowAgainWhenTheOutputStepFails()
        ' Without the AnalysisTimeStamp cell, the step after the output macro fails with error 1004.
        Dim noTimeStamp = IO.Path.Combine(IO.Path.GetTempPath(), "no-time-stamp.xls")
        ' Emptying the NAMES field after B217 keeps the cell but drops its name, so a lookup of
        ' AnalysisTimeStamp finds neither a name nor an address and raises the COMException with
        ' HRESULT 0x800A03EC, which reads as error 1004.
        IO.File.WriteAllText(noTimeStamp, IO.File.ReadAllText(Ui.Model).Replace("B217" & vbTab & "AnalysisTimeStamp", "B217" & vbTab))
        LoadAndSynchronize(file:=noTimeStamp)
        ' The test expects that failure to surface as this single message.
        Assert.Equal({"User Cancelled Output Macro"}, Ui.Click(Function() Ui.Form.cmdRun1))
        ' The window must be shown again even though the run failed.
        Ui.Run(Sub() Assert.True(Ui.Form.Visible))
    End Sub

    <Fact>
    Public Sub RunRefusesRigidAbutmentLegsWithDemoDivisions()
        ' The edit is applied to the loaded form before synchronizing, so the rigid fixed abutment
        ' legs and their values are part of the model being run.
        LoadAndSynchronize(Sub()
                               Ui.Form.obAbutRigidL.Checked = True
                               Ui.Form.obAbutRigidFixed.Checked = True
                               Ui.Form.tbAbutRigidLH.Text = "5" : Ui.Form.tbAbutRigidRH.Text = "5"
                               Ui.Form.tbLAbutSCount.Text = "2" : Ui.Form.tbLAbutRadius.Text = "0.6"
                               Ui.Form.tbRAbutSCount.Text = "2" : Ui.Form.tbRAbutRadius.Text = "0.6"
                           End Sub)
        Ui.Output.GetStringBuilder().Clear()
        Dim messages = Ui.Click(Function() Ui.Form.cmdRun1)
        ' Both lines of the refusal come in one message, joined by a carriage return.
        Assert.Equal({"Abutment Design has Integral Piles or Rigid Legs" & vbCr & "Divisions per Span Must Be >= 10"}, messages)
        ' Empty output shows the refusal happens before any macro runs, the model drawing
        ' included.
        Assert.Equal("", Ui.Output.ToString())
        ' The Run button stays enabled so the input can be corrected and the run tried again.
        Ui.Run(Sub() Assert.True(Ui.Form.cmdRun1.Enabled))
    End Sub

    <Fact>
    Public Sub OneLocationRunStaysDisabledUnlicensedWithRegisterMessage()
        ' The register notice is expected among the messages of the synchronize step.
        Dim messages = LoadAndSynchronize()
        Assert.Contains("Please Register to Enable Detailed Analysis & Complete Results Output", messages)
        Ui.Run(Sub()
                   Assert.False(Ui.Form.cmdRun2.Enabled)
                   Assert.True(Ui.Form.cmdRun1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub OneLocationRunIsDisabledFromTheStartAndAfterALoadAnsweredNo()
        Ui.Start()
        ' StartRun2 is expected to be false right after start, before any load.
        Assert.False(Ui.StartRun2)
        ' The load is answered Ok, then No; after that No the one-location button must stay
        ' disabled.
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model, MsgBoxResult.Ok, MsgBoxResult.No)
        Ui.Run(Sub() Assert.False(Ui.Form.cmdRun2.Enabled))
    End Sub

    <Fact>
    Public Sub PrintPrintsTickedSheetsNotLicensedAndUnticksThem()
        Ui.Load()
        Tick(Ui.Form.cbPrint_0, Ui.Form.cbPrint_1)
        Ui.Output.GetStringBuilder().Clear()
        ' Without the confirmation box, printing shows no message at all.
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdPrint))
        Dim lines = Ui.Output.ToString().Split({vbLf}, StringSplitOptions.None)
        ' Each printed sheet writes a line ending in Print or Preview; filtering to those lines
        ' checks that both sheets printed, DEFINE first, and that none was previewed.
        Assert.Equal({"DEFINE Print", "MODEL Print"}, lines.Where(Function(l) l.EndsWith(" Print") Or l.EndsWith(" Preview")))
        ' The line after each sheet's Print line holds its header text, which must carry the NOT
        ' Licensed mark and the sheet name.
        Assert.Contains("Example Engineering Ltd. / 555-0100 / NOT Licensed | &08 &F | DEFINE |", lines(Array.IndexOf(lines, "DEFINE Print") + 1))
        Assert.Contains("Example Engineering Ltd. / 555-0100 / NOT Licensed | &08 &F | MODEL |", lines(Array.IndexOf(lines, "MODEL Print") + 1))
        ' Two lines after DEFINE Print comes the sheet's first row; TrimEnd drops the tabs of
        ' trailing empty cells, and the double tab is an empty cell between the two titles.
        Assert.Equal("BRIDGframe - Bridge Definition" & vbTab & vbTab & "Canadian Bridge Analysis", lines(Array.IndexOf(lines, "DEFINE Print") + 2).TrimEnd(vbTab))
        ' Printing unticks the sheets it printed.
        Ui.Run(Sub() Assert.False(Ui.Form.cbPrint_0.Checked Or Ui.Form.cbPrint_1.Checked))
    End Sub

    <Fact>
    Public Sub SelectAllTicksEverySheetAndSelectNoneUnticksThem()
        Tick()
        Dim caption As String = Nothing
        Ui.Run(Sub() caption = Ui.Form.cmdSelectAll.Text)
        If caption = "Select None" Then Ui.Click(Function() Ui.Form.cmdSelectAll) ' left so earlier in the session
        Ui.Click(Function() Ui.Form.cmdSelectAll)
        Ui.Run(Sub()
                   Assert.Equal("Select None", Ui.Form.cmdSelectAll.Text)
                   ' Select All ticks twenty boxes of the frame but leaves cover pages, preview
                   ' and confirmation unticked.
                   Assert.Equal(20, Ui.Form.Frame1_4.Controls.OfType(Of CheckBox)().Count(Function(b) b.Checked))
                   Assert.False(Ui.Form.cbPrint_20.Checked Or Ui.Form.cbPrintPreview.Checked Or Ui.Form.cbGetConfirmation.Checked)
               End Sub)
        Ui.Click(Function() Ui.Form.cmdSelectAll)
        Ui.Run(Sub()
                   Assert.Equal("Select All", Ui.Form.cmdSelectAll.Text)
                   Assert.Equal(0, Ui.Form.Frame1_4.Controls.OfType(Of CheckBox)().Count(Function(b) b.Checked))
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintPreviewWithCoverPagesPreviewsTitlePageBeforeSheet()
        Ui.Load()
        ' cbPrint_20 asks for cover pages, so the title page is previewed just before DEFINE.
        Tick(Ui.Form.cbPrint_0, Ui.Form.cbPrint_20, Ui.Form.cbPrintPreview)
        Ui.Output.GetStringBuilder().Clear()
        Ui.Click(Function() Ui.Form.cmdPrint)
        Dim lines = Ui.Output.ToString().Split({vbLf}, StringSplitOptions.None)
        Assert.Equal({"Titles Preview", "DEFINE Preview"}, lines.Where(Function(l) l.EndsWith(" Print") Or l.EndsWith(" Preview")))
        Dim title = Array.IndexOf(lines, "Titles Preview")
        ' The line right after the title page's Preview line is its header text.
        Assert.Contains("Printed on &D     Unlicensed Copy |", lines(title + 1))
        ' Rows 10 and 11 of the title page (A1:J45) carry the sheet's two titles.
        Assert.Equal({"BRIDGframe", "Canadian Bridge Analysis"}, lines.Skip(title + 11).Take(2).Select(Function(l) l.TrimEnd(vbTab)))
    End Sub

    <Fact>
    Public Sub GetConfirmationCancelStopsPrintingAndKeepsRestTicked()
        Ui.Load()
        Tick(Ui.Form.cbPrint_0, Ui.Form.cbPrint_1, Ui.Form.cbGetConfirmation)
        Ui.Output.GetStringBuilder().Clear()
        ' Ok answers the first confirmation and Cancel answers the second.
        Dim messages = Ui.Click(Function() Ui.Form.cmdPrint, MsgBoxResult.Ok, MsgBoxResult.Cancel)
        ' One prompt comes before each ticked sheet, so DEFINE prints after the Ok and MODEL is
        ' never reached after the Cancel.
        Assert.Equal(Enumerable.Repeat("Click OK (or Press Enter Key) to Continue Printing", 2), messages)
        Assert.StartsWith("DEFINE Print" & vbLf, Ui.Output.ToString())
        Assert.DoesNotContain("MODEL Print", Ui.Output.ToString())
        Ui.Run(Sub()
                   ' The sheet printed before the Cancel is unticked, while the skipped one keeps
                   ' its tick for a later print.
                   Assert.False(Ui.Form.cbPrint_0.Checked)
                   Assert.True(Ui.Form.cbPrint_1.Checked)
               End Sub)
    End Sub

    ''' <summary>Load, then the Synchronize steps up to Loads 6 (after an optional edit of the loaded
    ''' form); returns the messages of Loads Synchronize.</summary>
    Private Shared Function LoadAndSynchronize(Optional edit As Action = Nothing, Optional file As String = Nothing) As List(Of String)
        Ui.LoadAndSyncProperties(edit, file)
        Return Ui.Click(Function() Ui.Form.cmdSyncL)
    End Function

    ''' <summary>Unticks every box of the Analysis print frame, then ticks those given.</summary>
    Private Shared Sub Tick(ParamArray boxes As CheckBox())
        Ui.Start()
        Ui.Run(Sub()
                   ' Going through every CheckBox of the frame covers the preview, confirmation
                   ' and cover-page boxes too, not just the sheet boxes.
                   For Each box In Ui.Form.Frame1_4.Controls.OfType(Of CheckBox)()
                       box.Checked = False
                   Next
                   ' With an empty ParamArray this loop does nothing and the frame stays fully
                   ' unticked.
                   For Each box In boxes
                       box.Checked = True
                   Next
               End Sub)
    End Sub
End Class
