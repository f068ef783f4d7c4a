' Drives the two load-combination tabs of the main form and checks four things: what the tabs
' show, what their Default and Clear buttons put in the factor boxes, what their Run buttons write
' into the COMBINATION sheet, and what their Print buttons print. Tests that run combinations
' first load, synchronize and run the analysis, because a workbook straight after loading is
' refused with the results-cleared message. Output is cleared before the step under test so the
' assertions see only that step's lines. Print dialogs are answered by the Print helper at the
' end, which unticks every box of Dialog4 before ticking the chosen ones.
Imports BRIDGframe

Public Class CombinationTests
    ' Comb. 1 limit state and factors.
    <Fact>
    Public Sub Comb1LimitStateShowsGroupsWithDefaultFactorsAndDeadShowsItsGroup()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 16
                   ' Dead is unticked before the state changes so its group starts hidden when the
                   ' ULS 2 groups are shown.
                   Ui.Form.cbDead.Checked = False
                   Ui.Form.obULS2.Checked = True
                   Assert.True(Ui.Form.gbLive1.Visible)
                   ' Choosing ULS 2 fills its boxes with defaults at once: 1.6 for live and 1.15
                   ' for each temperature factor.
                   Assert.Equal("1.6", Ui.Form.tbFL1.Text)
                   Assert.True(Ui.Form.gbTemp1.Visible)
                   Assert.Equal("1.15", Ui.Form.tbFT1.Text)
                   Assert.Equal("1.15", Ui.Form.tbFTG1.Text)
                   Assert.Equal("1.15", Ui.Form.tbFDT1.Text)
                   Assert.Equal("1.15", Ui.Form.tbFPC.Text)
                   Assert.True(Ui.Form.gbSoil1.Visible AndAlso Ui.Form.obSoilExp.Checked)
                   ' For ULS 2 wind is hidden, and the Dead group follows the Dead box rather than
                   ' the state.
                   Assert.False(Ui.Form.gbWind1.Visible)
                   Assert.False(Ui.Form.gbDead1.Visible)
                   ' DeadLC mirrors the Dead box, reading F while it is unticked and T once it is
                   ' ticked, checked here after ULS 3 is chosen; ULS 3 also sets wind to 0.45.
                   Assert.Equal("F", Ui.Form.xlBook.Worksheets("COMBINATION").Range("DeadLC").Value)
                   Ui.Form.cbDead.Checked = True
                   Assert.True(Ui.Form.gbDead1.Visible)
                   Ui.Form.obULS3.Checked = True
                   Assert.Equal("T", Ui.Form.xlBook.Worksheets("COMBINATION").Range("DeadLC").Value)
                   Assert.Equal("0.45", Ui.Form.tbFW1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Comb1Uls5RelabelsWindAsEarthquakeAndUntickingDeadClearsItsFactors()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 16
                   ' ULS 5 reuses the wind group for earthquake, renaming the group and its option
                   ' and setting the factor to 1.0; live load and the soil expansion option are
                   ' hidden.
                   Ui.Form.obULS5.Checked = True
                   Assert.Equal("Earthquake", Ui.Form.gbWind1.Text)
                   Assert.Equal("EQ/Pos", Ui.Form.obWindDown.Text)
                   Assert.Equal("1.0", Ui.Form.tbFW1.Text)
                   Assert.False(Ui.Form.gbLive1.Visible)
                   Assert.False(Ui.Form.obSoilExp.Visible)
                   ' Going back to ULS 4 restores the wind labels and sets its 1.40 factor.
                   Ui.Form.obULS4.Checked = True
                   Assert.Equal("Wind", Ui.Form.gbWind1.Text)
                   Assert.Equal("1.40", Ui.Form.tbFW1.Text)
                   Ui.Form.cbDead.Checked = True
                   ' A factor typed while Dead is ticked is cleared, not just hidden, when Dead is
                   ' unticked.
                   Ui.Form.tbFD1.Text = "1.2"
                   Ui.Form.cbDead.Checked = False
                   Assert.False(Ui.Form.gbDead1.Visible)
                   Assert.Equal("", Ui.Form.tbFD1.Text)
               End Sub)
    End Sub

    ' Comb. 1 Run.
    <Fact>
    Public Sub CombinationsRefuseUnsetFractionsThenWriteCombinationCellsAndRunRun3AfterAnalysis()
        ' Analysis must run first; otherwise Combinations is refused as in the results-cleared
        ' test.
        Ui.LoadAndSyncProperties()
        Ui.Click(Function() Ui.Form.cmdSyncL)
        Ui.Click(Function() Ui.Form.cmdRun1)
        Ui.Output.GetStringBuilder().Clear()
        Ui.Run(Sub()
                   Ui.Form.obULS2.Checked = True
                   Ui.Form.obUseFactors.Checked = True
                   Ui.Form.obUserDefined.Checked = True
               End Sub)
        ' User-defined factors with no load-fraction option chosen are refused before anything
        ' else is checked.
        Assert.Equal({"Load Fraction Options NOT Set"}, Ui.Click(Function() Ui.Form.cmdCombinations))
        Ui.Run(Sub()
                   Ui.Form.obLFAll.Checked = True
                   Ui.Form.obDivSub.Checked = True
                   ' Once an option is chosen, the non-numeric text "half" is refused as an
                   ' amplification factor.
                   Ui.Form.tbLF2.Text = "half"
               End Sub)
        Assert.Equal({"Invalid Amplification Factor"}, Ui.Click(Function() Ui.Form.cmdCombinations))
        ' No Run3 line means both refusals came before the combination macro.
        Assert.DoesNotContain("Combination.Run3", Ui.Output.ToString())
        Ui.Run(Sub()
                   ' Dividing all load cases makes the run go ahead; tbFL1 is set away from its
                   ' 1.6 default so the written cell can only have come from the box.
                   Ui.Form.obDivAll.Checked = True
                   Ui.Form.tbFL1.Text = "1.65"
               End Sub)
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdCombinations))
        Assert.Contains("Run Combination.Run3()", Ui.Output.ToString())
        Ui.Run(Sub()
                   Dim wc = Ui.Form.xlBook.Worksheets("COMBINATION")
                   Assert.Equal("ULS 2", wc.Range("Line1").Value)
                   Assert.Equal("User", wc.Range("UseFactors").Value)
                   Assert.Equal("Divide All Load Cases Amongst Girders", wc.Range("Line2").Value)
                   ' _LF2 gets Div while _LF1 stays empty; SetCell removes a cell written with
                   ' Nothing or "", so reading it gives Nothing.
                   Assert.Equal("Div", wc.Range("_LF2").Value)
                   Assert.Null(wc.Range("_LF1").Value)
                   ' FLive reads back as the Double 1.65, because SetCell stores numeric text as a
                   ' Double.
                   Assert.Equal(1.65, wc.Range("FLive").Value)
                   ' The sheet is left protected after its cells are written.
                   Assert.True(wc.ProtectContents)
               End Sub)
    End Sub

    <Fact>
    Public Sub CombinationsRefusedWhileResultsAreCleared()
        Ui.Load()
        Ui.Output.GetStringBuilder().Clear()
        ' A freshly loaded workbook counts as cleared results: the click is refused and tab 15 is
        ' selected.
        Dim shown = Ui.Click(Function() Ui.Form.cmdCombinations)
        Assert.Equal({"Results Have Been Cleared, Run Analysis"}, shown)
        Ui.Run(Sub() Assert.Equal(15, Ui.Form.SSTab1.SelectedIndex))
        Assert.DoesNotContain("Combination.Run3", Ui.Output.ToString())
    End Sub

    ' Combination print.
    <Fact>
    Public Sub Comb1PrintPrintsTheChosenTablesWithPreview()
        Ui.Load()
        Ui.Output.GetStringBuilder().Clear()
        ' Factors, superstructure and preview are ticked; Print unticks every other box first.
        Dim shown = Print(Function() Ui.Form.cmdCombPrint, Sub(d)
                                                               d.cbFactors.Checked = True
                                                               d.cbSuper.Checked = True
                                                               d.cbPreview.Checked = True
                                                           End Sub)
        Assert.Empty(shown)
        Dim printed = Ui.Output.ToString()
        Assert.Contains("COMBINATION Preview", printed)
        ' With preview ticked the sheet is previewed and never printed.
        Assert.DoesNotContain("COMBINATION Print", printed)
        Assert.Contains("NOT Licensed", printed)
        ' Cells of a printed row are joined by tabs, so this is the Dead row followed by its 0.
        Assert.Contains("Dead" & vbTab & "0", printed)
        Assert.Contains("CombSuper - superstructure forces", printed)
        ' CombLA is left out because its box was not ticked.
        Assert.DoesNotContain("CombLA", printed)
        ' PrintComb is empty once printing is done.
        Ui.Run(Sub() Assert.Equal("", Ui.Form.PrintComb))
    End Sub

    <Fact>
    Public Sub CombPrintCancelPrintsNothing()
        Ui.Load()
        Ui.Output.GetStringBuilder().Clear()
        ' Passing Nothing makes Print press Cancel, so nothing is written.
        Dim shown = Print(Function() Ui.Form.cmdCombPrint, Nothing)
        Assert.Empty(shown)
        Assert.Equal("", Ui.Output.ToString())
    End Sub

    <Fact>
    Public Sub PileValuesPrintOnlyForComb2()
        Ui.Load()
        Ui.Output.GetStringBuilder().Clear()
        ' Piles belong only to Combinations 2: the Comb. 1 print refuses them and prints nothing,
        ' while the Comb. 2 print accepts the same choice.
        Dim shown = Print(Function() Ui.Form.cmdCombPrint, Sub(d) d.cbPiles.Checked = True)
        Assert.Equal({"Only Available for Combinations 2"}, shown)
        Assert.Equal("", Ui.Output.ToString())
        shown = Print(Function() Ui.Form.cmdComb2Print, Sub(d) d.cbPiles.Checked = True)
        Assert.Empty(shown)
        Assert.Contains("COMBINATION2 Print", Ui.Output.ToString())
        Assert.Contains("Comb2Piles - combined forces", Ui.Output.ToString())
    End Sub

    ' Comb. 2 limit state, Dead, Default, Clear, Run.
    <Fact>
    Public Sub Comb2DefaultFillsTickedUlsFactorsAndClearOrStateChangeEmptiesThem()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 7
                   ' Substructure-only is off and ULS 1 and 2 are ticked; Dead2 is toggled off and
                   ' on so its change takes effect and the Dead group is shown.
                   Ui.Form.cbSubPileOnly.Checked = False
                   Ui.Form.cbULS1.Checked = True
                   Ui.Form.cbULS2.Checked = True
                   Ui.Form.cbULS3.Checked = False
                   Ui.Form.cbULS4.Checked = False
                   Ui.Form.cbDead2.Checked = False
                   Ui.Form.cbDead2.Checked = True
                   Assert.True(Ui.Form.gbSoil2.Visible AndAlso Ui.Form.gbLive2.Visible AndAlso Ui.Form.gbKLoads.Visible AndAlso Ui.Form.gbDead2.Visible)
                   Assert.False(Ui.Form.gbQuake2.Visible)
                   ' With this choice of ticked states tbFL22 is enabled and tbFL32 is disabled.
                   Assert.True(Ui.Form.tbFL22.Enabled)
                   Assert.False(Ui.Form.tbFL32.Enabled)
               End Sub)
        ' Default shows no message and fills the enabled boxes, leaving the disabled tbFL32 empty.
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdComb2Default))
        Ui.Run(Sub()
                   Assert.Equal("1.25", Ui.Form.tbFSPa.Text)
                   Assert.Equal("0.8", Ui.Form.tbFSPb.Text)
                   Assert.Equal("1.7", Ui.Form.tbFL12.Text)
                   Assert.Equal("1.6", Ui.Form.tbFL22.Text)
                   Assert.Equal("1.15", Ui.Form.tbFK2.Text)
                   Assert.Equal("", Ui.Form.tbFL32.Text)
                   Assert.Equal("1.1", Ui.Form.tbFD1a.Text)
                   Assert.Equal("0.8", Ui.Form.tbFD4b.Text)
               End Sub)
        ' Clear empties the factor boxes that Default filled.
        Ui.Click(Function() Ui.Form.cmdClearC2)
        Ui.Run(Sub()
                   Assert.Equal("", Ui.Form.tbFSPa.Text)
                   Assert.Equal("", Ui.Form.tbFL12.Text)
                   Assert.Equal("", Ui.Form.tbFD1a.Text)
               End Sub)
        ' Boxes refilled by Default are emptied again by switching to FLS, which also hides the
        ' soil and dead groups.
        Ui.Click(Function() Ui.Form.cmdComb2Default)
        Ui.Run(Sub()
                   Ui.Form.obFLS.Checked = True
                   Assert.Equal("", Ui.Form.tbFSPa.Text)
                   Assert.Equal("", Ui.Form.tbFD1a.Text)
                   Assert.False(Ui.Form.gbSoil2.Visible)
                   Assert.False(Ui.Form.gbDead2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Comb2EachStateShowsAndDefaultsItsOwnGroups()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 7
                   Ui.Form.cbDead2.Checked = False
                   Ui.Form.cbSubPileOnly.Checked = True
                   ' Substructure-pile-only with ULS 5 shows the earthquake and dead groups and
                   ' hides live.
                   Ui.Form.obULS52.Checked = True
                   Assert.True(Ui.Form.gbQuake2.Visible AndAlso Ui.Form.tbFQ.Enabled AndAlso Ui.Form.gbDead2.Visible)
                   Assert.False(Ui.Form.gbLive2.Visible)
               End Sub)
        Ui.Click(Function() Ui.Form.cmdComb2Default)
        Ui.Run(Sub()
                   Assert.Equal("1", Ui.Form.tbFQ.Text)
                   Assert.Equal("1.25", Ui.Form.tbFD1a.Text)
                   Assert.Equal("0.8", Ui.Form.tbFD1b.Text)
                   ' SLS shows the SID, differential settlement and soil groups with only their a
                   ' boxes, so the b factors are hidden.
                   Ui.Form.obSLS.Checked = True
                   Assert.True(Ui.Form.gbSID2.Visible AndAlso Ui.Form.gbDiffS2.Visible AndAlso Ui.Form.gbSoil2.Visible)
                   Assert.False(Ui.Form.tbFSPb.Visible)
                   Assert.False(Ui.Form.tbFD1b.Visible)
                   Assert.False(Ui.Form.gbQuake2.Visible)
               End Sub)
        ' SLS defaults are mostly 1, with 0.9 for live and 0.8 for tbFK2.
        Ui.Click(Function() Ui.Form.cmdComb2Default)
        Ui.Run(Sub()
                   Assert.Equal("1", Ui.Form.tbFSD1a.Text)
                   Assert.Equal("1", Ui.Form.tbFSPa.Text)
                   Assert.Equal("1", Ui.Form.tbFDS.Text)
                   Assert.Equal("0.9", Ui.Form.tbFL12.Text)
                   Assert.Equal("0.8", Ui.Form.tbFK2.Text)
                   Assert.Equal("1", Ui.Form.tbFD1a.Text)
                   ' FLS keeps live, disables tbFK2 and hides dead, so Default then puts 1 in live
                   ' and leaves the dead factor empty.
                   Ui.Form.obFLS.Checked = True
                   Assert.True(Ui.Form.gbLive2.Visible AndAlso Ui.Form.tbFL12.Enabled)
                   Assert.False(Ui.Form.tbFK2.Enabled)
                   Assert.False(Ui.Form.gbDead2.Visible)
               End Sub)
        Ui.Click(Function() Ui.Form.cmdComb2Default)
        Ui.Run(Sub()
                   Assert.Equal("1", Ui.Form.tbFL12.Text)
                   Assert.Equal("", Ui.Form.tbFD1a.Text)
               End Sub)
    End Sub

    ' Comb. 2 Run, then its Print.
    <Fact>
    Public Sub Comb2RunWritesTheStateAndShownFactorsThenPrintPrintsItsTables()
        Ui.LoadAndSyncProperties()
        Ui.Click(Function() Ui.Form.cmdSyncL)
        Ui.Click(Function() Ui.Form.cmdRun1)
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 7
                   ' ULS with ULS 1 and 3 ticked and ULS 2 and 4 unticked gives the T, F, T, F
                   ' pattern checked after the run.
                   Ui.Form.obULS.Checked = True
                   Ui.Form.cbSubPileOnly.Checked = False
                   Ui.Form.cbDead2.Checked = True
                   Ui.Form.cbULS1.Checked = True
                   Ui.Form.cbULS2.Checked = False
                   Ui.Form.cbULS3.Checked = True
                   Ui.Form.cbULS4.Checked = False
               End Sub)
        Ui.Click(Function() Ui.Form.cmdComb2Default)
        Ui.Run(Sub()
                   ' The live factor is overwritten after Default, so a written 1.8 can only come
                   ' from the box.
                   Ui.Form.tbFL12.Text = "1.8"
                   Ui.Form.obExt12.Checked = True
                   Ui.Form.obDivRem2.Checked = True
                   Ui.Form.obDivSub2.Checked = True
               End Sub)
        Ui.Output.GetStringBuilder().Clear()
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdComb2Run))
        ' Trim drops the trailing line feed; the Run4 line must be the whole output.
        Assert.Equal("Run Combination.Run4()", Ui.Output.ToString().Trim())
        Ui.Run(Sub()
                   Dim wc = Ui.Form.xlBook.Worksheets("COMBINATION")
                   ' ULS2 is the first of four cells in a row, one per ULS box, and the others are
                   ' read with Offset along the columns.
                   Dim uls = wc.Range("ULS2")
                   Assert.Equal("ULS 1 to 4", wc.Range("Line12").Value)
                   Assert.Equal({"T", "F", "T", "F"}, {uls.Value, uls.Offset(0, 1).Value, uls.Offset(0, 2).Value, uls.Offset(0, 3).Value})
                   ' Ext1 and the two Div values come from the extension and divide options picked
                   ' after Default.
                   Assert.Equal({"T", "F", "Ext1", "Div", "Div"}, {wc.Range("DeadLC2").Value, wc.Range("SubPileLC2").Value,
                                wc.Range("UseFactors2").Value, wc.Range("_LF12").Value, wc.Range("_LF32").Value})
                   Dim live = wc.Range("FLive2")
                   ' FLive2 holds one live factor per row with the middle row empty here; New
                   ' Object() lets Nothing and Doubles share one expected array.
                   Assert.Equal(New Object() {1.8, Nothing, CDbl(Ui.Form.tbFL32.Text)}, {live.Value, live.Offset(1, 0).Value, live.Offset(2, 0).Value})
                   ' The cell right of FDead2 holds the b dead factor, compared as a Double with
                   ' tbFD1b.
                   Assert.Equal(CDbl(Ui.Form.tbFD1b.Text), wc.Range("FDead2").Offset(0, 1).Value)
                   ' SID and earthquake factors are not written in this state, so those cells stay
                   ' empty.
                   Assert.Null(wc.Range("FSIDL2").Value)
                   Assert.Null(wc.Range("FQuake2").Value)
                   Assert.True(wc.ProtectContents)
                   Assert.Equal("Combinations 2 Complete", Ui.Form.lbComb2Progress.Text)
               End Sub)
        ' Print works on the workbook Run4 just wrote, with only Factors ticked.
        Dim shown = Print(Function() Ui.Form.cmdComb2Print, Sub(d) d.cbFactors.Checked = True)
        Assert.Empty(shown)
        Assert.Contains("COMBINATION2 Print", Ui.Output.ToString())
        Assert.Contains("Dead" & vbTab & "0", Ui.Output.ToString())
    End Sub

    <Fact>
    Public Sub Comb2RunRefusedWhileResultsAreCleared()
        Ui.Load()
        Ui.Output.GetStringBuilder().Clear()
        ' Comb. 2 Run is refused like Comb. 1 before analysis, and no macro output at all is
        ' written.
        Assert.Equal({"Results Have Been Cleared, Run Analysis"}, Ui.Click(Function() Ui.Form.cmdComb2Run))
        Ui.Run(Sub() Assert.Equal(15, Ui.Form.SSTab1.SelectedIndex))
        Assert.Equal("", Ui.Output.ToString())
    End Sub

    ' Clicks a Print button and answers Dialog4: the boxes ticked (the rest unticked), then OK;
    ' Nothing: Cancel.
    Private Shared Function Print(button As Func(Of Button), tick As Action(Of Dialog4)) As List(Of String)
        ' The callback takes a Form, which is cast to Dialog4 to reach its boxes and buttons.
        Return Ui.Click(button, New Action(Of Form)(Sub(f)
                                                        Dim d = CType(f, Dialog4)
                                                        ' Every box is unticked first, so only the boxes the
                                                        ' tick action sets are on when OK is pressed.
                                                        For Each box In d.Controls.OfType(Of CheckBox)()
                                                            box.Checked = False
                                                        Next
                                                        If tick Is Nothing Then
                                                            d.Cancel_Button.PerformClick()
                                                        Else
                                                            tick(d)
                                                            d.OK_Button.PerformClick()
                                                        End If
                                                    End Sub))
    End Function
End Class
