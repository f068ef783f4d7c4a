''' <summary>
''' Fractions mode and Save, the Loads 1-6 inputs, Loads 6 Synchronize and Loads 7
''' Calculate Tₐ, Calculate PGA ref and Synchronize, driven through MainForm on the shipped model workbook.
''' </summary>
Public Class LoadsTests
    ' ---- Fractions mode and Save ----

    <Fact>
    Public Sub ManualFractionsModeIsWrittenAndSaveWritesBothTables()
        Ui.Load()
        Ui.Run(Sub()
                   ' The manual factor is set in sheet ws first, so the Manual click can be seen
                   ' copying it into FRACTIONS2 ExtULS and showing it to three decimals: 0.66 as
                   ' "0.660".
                   Ui.Form.xlBook.Worksheets("ws").Range("FactorsM").Value = 0.66
                   Ui.Form.SSTab1.SelectedIndex = 15
                   ' With tab index 15 selected, the Manual option writes M to FRACTIONS AutoMan
                   ' and sends the form to tab index 6 with the manual grid shown.
                   Ui.Form.obTypeManual.PerformClick()
                   Assert.Equal("M", Ui.Form.xlBook.Worksheets("FRACTIONS").Range("AutoMan").Value)
                   Assert.Equal(6, Ui.Form.SSTab1.SelectedIndex)
                   Assert.Equal(0.66, Ui.Form.xlBook.Worksheets("FRACTIONS2").Range("ExtULS").Value)
                   Assert.Equal("0.660", Ui.Form.tbF11.Text)
                   Assert.True(Ui.Form.gbFactors2.Visible)
                   Ui.Form.tbF11.Text = "0.7"
               End Sub)
        ' After the edit to 0.7, cmdSyncF2 writes the value to both FRACTIONS2 ExtULS and ws
        ' FactorsM. It then disables itself and reports the save on Label3_12.
        Ui.Click(Function() Ui.Form.cmdSyncF2)
        Ui.Run(Sub()
                   Assert.Equal(0.7, Ui.Form.xlBook.Worksheets("FRACTIONS2").Range("ExtULS").Value)
                   Assert.Equal(0.7, Ui.Form.xlBook.Worksheets("ws").Range("FactorsM").Value)
                   Assert.False(Ui.Form.cmdSyncF2.Enabled)
                   Assert.Equal("Amplification Fractions Saved in Manual Fractions Table", Ui.Form.Label3_12.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoManualRefillsFromTheCalculatedTableAndAutoHidesTheGrid()
        Ui.Load()
        Ui.Run(Sub()
                   ' The calculated factor 0.61 goes into ws Factors, so Auto/Manual mode can be
                   ' seen refilling the grid from it.
                   Ui.Form.xlBook.Worksheets("ws").Range("Factors").Value = 0.61
                   Ui.Form.SSTab1.SelectedIndex = 15
                   Ui.Form.obTypeAutoManual.PerformClick()
                   ' AutoMan stores the modes as M for manual, B for auto/manual and A for auto.
                   Assert.Equal("B", Ui.Form.xlBook.Worksheets("FRACTIONS").Range("AutoMan").Value)
                   Assert.Equal("0.610", Ui.Form.tbF11.Text)
                   Assert.True(Ui.Form.cmdSyncF2.Enabled)
                   ' Tab 15 is selected again before the Auto click, since a mode click can leave
                   ' the form on tab index 6, as the Auto check below shows.
                   Ui.Form.SSTab1.SelectedIndex = 15
                   ' Auto hides the grid and disables the save button that Auto/Manual had
                   ' enabled.
                   Ui.Form.obTypeAuto.PerformClick()
                   Assert.Equal("A", Ui.Form.xlBook.Worksheets("FRACTIONS").Range("AutoMan").Value)
                   Assert.Equal(6, Ui.Form.SSTab1.SelectedIndex)
                   Assert.False(Ui.Form.gbFactors2.Visible)
                   Assert.False(Ui.Form.cmdSyncF2.Enabled)
               End Sub)
    End Sub

    ' ---- Loads 1-6 inputs ----

    <Fact>
    Public Sub TruckChoiceFillsTheTruckTableFromSheetWs()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 9
                   ' A standard truck fills the table from cells around ws CL_750, where
                   ' Offset(row, column) counts from that range's top-left cell. The boxes are
                   ' locked against typing.
                   Ui.Form.obCL750.Checked = True
                   Dim truck = Ui.Form.xlBook.Worksheets("ws").Range("CL_750")
                   Assert.Equal("60", Ui.Form.tbTLA_0.Text)
                   Assert.Equal(truck.Offset(2, 1).Text, Ui.Form.tbTLA_1.Text)
                   Assert.Equal(truck.Offset(6, 0).Text, Ui.Form.tbTLA_24.Text)
                   Assert.Equal(truck.Offset(9, 0).Text, Ui.Form.tbAS_6.Text)
                   Assert.Equal(truck.Offset(13, 0).Text, Ui.Form.tbDLA_0.Text)
                   Assert.False(Ui.Form.tbTLA_0.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub UserTruckFreesTheBoxesAndOffersTruckGroups()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 9
                   ' A user-defined truck unlocks the boxes, allows saving the truck and offers
                   ' truck groups. Choosing two groups shows their frame with the caption "2 Truck
                   ' Groups".
                   Ui.Form.obUserTruck.Checked = True
                   Assert.True(Ui.Form.tbTLA_0.Enabled)
                   Assert.True(Ui.Form.gbTruckGroups.Visible)
                   Assert.True(Ui.Form.cbSaveTruck.Enabled)
                   Ui.Form.obGroups2.Checked = True
                   Assert.True(Ui.Form.gb2Trucks.Visible)
                   Assert.Equal("2 Truck Groups", Ui.Form.gb2Trucks.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub VehiclePositionEnablesItsOwnBoxAndTheBclTruckDropsFixed()
        Ui.Load()
        Ui.Run(Sub()
                   ' The increment and fixed vehicle options each enable only their own box and
                   ' disable the other.
                   Ui.Form.obIncrVeh.Checked = True
                   Assert.True(Ui.Form.tbIncrVehicle.Enabled)
                   Assert.False(Ui.Form.tbFixVehicle.Enabled)
                   Ui.Form.obFixVeh.Checked = True
                   Assert.True(Ui.Form.tbFixVehicle.Enabled)
                   Assert.False(Ui.Form.tbIncrVehicle.Enabled)
               End Sub)
        ' The BCL truck, picked through OnClick, shows an advisory. It also unticks and disables
        ' the fixed vehicle option and empties and disables its box.
        Dim shown = Ui.Raise(Ui.Form.obBCL625, "OnClick")
        Assert.Contains(shown, Function(m) m.StartsWith("Please refer to the manual for suggestions regarding vehicle"))
        Ui.Run(Sub()
                   Assert.False(Ui.Form.obFixVeh.Checked)
                   Assert.False(Ui.Form.obFixVeh.Enabled)
                   Assert.Equal("", Ui.Form.tbFixVehicle.Text)
                   Assert.False(Ui.Form.tbFixVehicle.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThermalDefaultsWaitForProperties1ThenFillFromTheSpanType()
        Ui.Load()
        ' A typed 0.5 shows whether the default checkbox touches the box. Before Properties 1 is
        ' synchronized the click is refused, the form jumps to tab index 3 and 0.5 stays.
        Ui.Run(Sub() Ui.Form.tbExpG_0.Text = "0.5")
        Assert.Equal({"Properties 1 Requires Synchronizing"}, Ui.Raise(Ui.Form.cbUseDef1, "OnClick"))
        Ui.Run(Sub()
                   Assert.Equal(3, Ui.Form.SSTab1.SelectedIndex)
                   Assert.Equal("0.5", Ui.Form.tbExpG_0.Text)
                   ' The box is set unticked, so the next raised click, which toggles it, turns
                   ' the defaults on.
                   Ui.Form.cbUseDef1.Checked = False
               End Sub)
        ' Properties 1 needs geometry synchronized first. The tbML11 click opens a dialog that the
        ' callback answers Yes before cmdSyncP1 runs.
        Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Raise(Ui.Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        ' Span 1 is type C1 on bridge type C (C1/C): both coefficients default to 0.000010.
        Ui.Raise(Ui.Form.cbUseDef1, "OnClick")
        Ui.Run(Sub()
                   Assert.Equal("0.000010", Ui.Form.tbExpD_0.Text)
                   Assert.Equal("0.000010", Ui.Form.tbExpG_0.Text)
               End Sub)
        ' A second click unticks the defaults, and the G coefficient reads 0.0.
        Ui.Raise(Ui.Form.cbUseDef1, "OnClick")
        Ui.Run(Sub() Assert.Equal("0.0", Ui.Form.tbExpG_0.Text))
    End Sub

    <Fact>
    Public Sub EditedCreepFactorsShowTheBoxesOfTheC1SpansInUse()
        Ui.Load()
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 12
                   ' With two spans in use, edited creep and shrinkage factors show boxes 3 and 4
                   ' but not 5. Switching back to calculated hides them again.
                   Ui.Form.obCCFedit.Checked = True
                   Assert.True(Ui.Form.tbCCF_3.Visible AndAlso Ui.Form.tbSCF_3.Visible)
                   Assert.True(Ui.Form.tbCCF_4.Visible AndAlso Ui.Form.tbSCF_4.Visible)
                   Assert.False(Ui.Form.tbCCF_5.Visible OrElse Ui.Form.tbSCF_5.Visible)
                   Ui.Form.obCCFcalc.Checked = True
                   Assert.False(Ui.Form.tbCCF_3.Visible OrElse Ui.Form.tbSCF_3.Visible OrElse Ui.Form.tbCCF_4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyDataCopiesOnlyTheTickedRowsFromSpan1()
        Ui.Load()
        Dim dse4 As String = Nothing
        Ui.Run(Sub()
                   ' Unticking the first copy box keeps the typed 9 in tbUCL_0 out of span 2,
                   ' which keeps 2.4. The ticked boxes carry the UDL rows and the settlement of
                   ' 12.
                   Ui.Form.cbCopy_0.Checked = False
                   Ui.Form.cbCopy_5.Checked = True
                   Ui.Form.cbCopy21.Checked = True
                   Ui.Form.tbUCL_0.Text = "9"
                   Ui.Form.tbUDL_0.Text = "80"
                   Ui.Form.tbUDL_6.Text = "82"
                   Ui.Form.tbDSE1.Text = "12"
                   ' The fourth settlement value is kept to show that cmdCopy leaves it alone.
                   dse4 = Ui.Form.tbDSE4.Text
               End Sub)
        Ui.Click(Function() Ui.Form.cmdCopy)
        Ui.Run(Sub()
                   Assert.Equal("80", Ui.Form.tbUDL_1.Text)
                   Assert.Equal("82", Ui.Form.tbUDL_7.Text)
                   Assert.Equal("2.4", Ui.Form.tbUCL_1.Text)
                   ' Two spans: settlement goes to the pier and the right abutment only.
                   Assert.Equal("12", Ui.Form.tbDSE2.Text)
                   Assert.Equal("12", Ui.Form.tbDSE3.Text)
                   Assert.Equal(dse4, Ui.Form.tbDSE4.Text)
               End Sub)
    End Sub

    ' ---- Loads Synchronize (Loads 6) ----

    <Fact>
    Public Sub LoadsSynchronizeWritesTheLoadCellsAndEnablesRun()
        ' LoadAndSyncProperties brings the form to where Loads Synchronize is allowed. The model
        ' runs in demo mode, so one registration message is expected.
        Ui.LoadAndSyncProperties()
        Ui.Run(Sub()
                   Ui.Form.obCL750.Checked = True
                   Ui.Form.tbUCL_0.Text = "3.1"
                   Ui.Form.tbUDL_0.Text = "70"
                   Ui.Form.tbSIDL_0.Text = "5.5"
                   Ui.Form.tbStaticF.Text = "200"
                   Ui.Form.tbPed.Text = "2"
                   Ui.Form.tbShr4.Text = "9000"
                   Ui.Form.tbDSH_0.Text = "11000"
                   Ui.Form.tbFEML_0.Text = "15"
               End Sub)
        Dim shown = Ui.Click(Function() Ui.Form.cmdSyncL)
        Assert.Equal({"Please Register to Enable Detailed Analysis & Complete Results Output"}, shown)
        Ui.Run(Sub()
                   Dim book = Ui.Form.xlBook
                   ' Each typed box lands as a number in a named cell on its own sheet, for
                   ' example tbUCL_0 "3.1" to CONSTR _UCL11 and tbFEML_0 "15" to PCRP FEML1. The
                   ' CL-750 first axle of 60 goes to TruckMP _TL11.
                   Assert.Equal(3.1, book.Worksheets("CONSTR").Range("_UCL11").Value)
                   Assert.Equal(70.0, book.Worksheets("DEAD").Range("_UDL11").Value)
                   Assert.Equal(5.5, book.Worksheets("SIDL").Range("USIDL11").Value)
                   Assert.Equal(60.0, book.Worksheets("TruckMP").Range("_TL11").Value)
                   Assert.Equal(6, book.Worksheets("infline").Range("TrucksUsed").Value)
                   Assert.Equal(200.0, book.Worksheets("BRAKE").Range("BrakingForce").Value)
                   Assert.Equal(2.0, book.Worksheets("PED").Range("UPL").Value)
                   Assert.Equal(9000.0, book.Worksheets("SHR").Range("_Shr13").Value)
                   Assert.Equal(11000.0, book.Worksheets("DSHR").Range("_DSH11").Value)
                   Assert.Equal(15.0, book.Worksheets("PCRP").Range("FEML1").Value)
                   ' After writing, SIDL2 is protected again and a fixed vehicle gives the short
                   ' time message. Run is then enabled and the form moves to tab index 14.
                   Assert.True(book.Worksheets("SIDL2").ProtectContents)
                   Assert.Equal("Very Little Time Required for Analysis of Fixed Vehicle Location", Ui.Form.lbRunProgress.Text)
                   Assert.True(Ui.Form.cmdRun1.Enabled)
                   Assert.False(Ui.Form.cmdSyncL.Enabled)
                   Assert.Equal(14, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadsSynchronizeFinishesForTheBclTruckWithNoIncrementLength()
        Ui.LoadAndSyncProperties()
        ' The BCL truck turns the fixed vehicle off and leaves the increment box empty.
        Ui.Raise(Ui.Form.obBCL625, "OnClick")
        Ui.Click(Function() Ui.Form.cmdSyncL)
        ' cmdSyncL disabling itself shows that the sync finished, even with the increment box
        ' empty.
        Ui.Run(Sub() Assert.False(Ui.Form.cmdSyncL.Enabled))
    End Sub

    <Fact>
    Public Sub LoadsSynchronizeNeedsProperties3First()
        Ui.Load()
        ' A plain Load has not synchronized Properties 3, so Loads Synchronize refuses, shows tab
        ' index 5 and stays enabled.
        Assert.Equal({"Properties 3 Not Synchronized"}, Ui.Click(Function() Ui.Form.cmdSyncL))
        Ui.Run(Sub()
                   Assert.Equal(5, Ui.Form.SSTab1.SelectedIndex)
                   Assert.True(Ui.Form.cmdSyncL.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadsSynchronizeRefusesABadIncrementLength()
        Ui.LoadAndSyncProperties()
        Ui.Run(Sub()
                   Ui.Form.obIncrVeh.Checked = True
                   Ui.Form.tbIncrVehicle.Text = "0"
               End Sub)
        ' Zero and a non-number give separate messages. Either way nothing is written, so
        ' IncrVehicle keeps the shipped text Fixed.
        Assert.Equal({"Increment Length for Advancing Vehicles Must be > 0"}, Ui.Click(Function() Ui.Form.cmdSyncL))
        Ui.Run(Sub() Ui.Form.tbIncrVehicle.Text = "one")
        Assert.Equal({"Increment Length for Advancing Vehicles Must be Numeric"}, Ui.Click(Function() Ui.Form.cmdSyncL))
        Ui.Run(Sub()
                   Assert.True(Ui.Form.cmdSyncL.Enabled)
                   Assert.Equal("Fixed", Ui.Form.xlBook.Worksheets("DEFINE").Range("IncrVehicle").Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadsSynchronizeShrinkageAgeWarningKeepsRunDisabled()
        Ui.LoadAndSyncProperties()
        ' This shear value trips the t versus t1 check for span 1. The error leaves Loads
        ' Synchronize enabled, Run disabled and Label3_9 asking for fixes.
        Ui.Run(Sub() Ui.Form.tbShr7.Text = "20000")
        Assert.Equal({"On Loads 5, 't' must be greater than 't1' for Span1"}, Ui.Click(Function() Ui.Form.cmdSyncL))
        Ui.Run(Sub()
                   Assert.Equal("Fix Errors Reported", Ui.Form.Label3_9.Text)
                   Assert.True(Ui.Form.cmdSyncL.Enabled)
                   Assert.False(Ui.Form.cmdRun1.Enabled)
               End Sub)
    End Sub

    ' ---- Loads 7 Calculate Tₐ, Calculate PGA ref, Synchronize ----

    <Fact>
    Public Sub Loads7CalculationsThenSynchronizeWriteTheSeismicCellsAndEnableRun()
        Ui.LoadAndSyncProperties()
        Ui.Click(Function() Ui.Form.cmdSyncL)
        Ui.Run(Sub()
                   Ui.Form.tbEQ1a.Text = "2.5"
                   Ui.Form.tbQuake1.Text = "12"
                   Ui.Form.tbEQ6a.Text = "0.3"
                   Ui.Form.tbEQ2a.Text = "0.5"
                   Ui.Form.tbEQ6b.Text = "0.2"
                   Ui.Form.tbEQ2b.Text = "0.6"
                   ' Inputs: tbEQ1a to add_dead, tbQuake1 to HorizMod, tbEQ6a/b as left and right
                   ' PGA, tbEQ2a/b to the Sa0.2 cells, and option L7A.
                   Ui.Form.obL7A.Checked = True
               End Sub)
        ' Synchronize refuses until both calculations have run, asking first for Calculate Tₐ and
        ' then for Calculate PGA ref.
        Assert.Equal({"Click the Calculate Tₐ button"}, Ui.Click(Function() Ui.Form.cmdSyncL7))
        ' The captured output is cleared, so only what Calculate Tₐ prints is compared.
        Ui.Output.GetStringBuilder().Clear()
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdCalcTa))
        Assert.Equal("Run Define.CalculatePeriod()", Ui.Output.ToString().Trim())
        Assert.Equal({"Click the Calculate PGA ref button"}, Ui.Click(Function() Ui.Form.cmdSyncL7))
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdCalcPGA))
        Ui.Run(Sub()
                   Dim infline = Ui.Form.xlBook.Worksheets("infline")
                   ' The calculations write 2.5 and 12 to infline and fill tbEQ5a and tbEQ5b with
                   ' 0.42.
                   Assert.Equal({2.5, 12.0}, {infline.Range("add_dead").Value, infline.Range("HorizMod").Value})
                   Assert.Equal({"0.42", "0.42"}, {Ui.Form.tbEQ5a.Text, Ui.Form.tbEQ5b.Text})
                   ' Sₐ(0.2) / PGA: 1.67 on the left (0.8 x PGA), 3 on the right (PGA).
                   Assert.Equal({"0.24", "0.2"}, {Ui.Form.tbEQ7a.Text, Ui.Form.tbEQ7b.Text})
                   ' Each Acc cell holds the PGA and the cell below it the value shown in tbEQ7:
                   ' 0.3 and 0.24 on the left, 0.2 and 0.2 on the right. Both calculate buttons
                   ' are then disabled.
                   Assert.Equal({0.3, 0.24, 0.2, 0.2}, {infline.Range("AccLeft").Value, infline.Range("AccLeft").Offset(1, 0).Value,
                                infline.Range("AccRight").Value, infline.Range("AccRight").Offset(1, 0).Value})
                   Assert.False(Ui.Form.cmdCalcTa.Enabled OrElse Ui.Form.cmdCalcPGA.Enabled)
               End Sub)
        Ui.Click(Function() Ui.Form.cmdSyncL7)
        Ui.Run(Sub()
                   Dim infline = Ui.Form.xlBook.Worksheets("infline")
                   ' L7A is written as Importance 1.5, matching the last test where 1.5 loads back
                   ' as L7A. The Sa0.2 cells take the typed 0.5 and 0.6, infline is protected
                   ' again and Run is enabled on tab index 15.
                   Assert.Equal(1.5, infline.Range("Importance").Value)
                   Assert.Equal({0.5, 0.6}, {infline.Range("Sa0.2Left").Value, infline.Range("Sa0.2Right").Value})
                   Assert.True(infline.ProtectContents)
                   Assert.False(Ui.Form.cmdSyncL7.Enabled)
                   Assert.True(Ui.Form.cmdRun1.Enabled)
                   Assert.Equal(15, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculatePgaRefRefusesAnInvalidPga()
        Ui.Load()
        ' Leaving a Loads 1-6 tab enables the calculations again.
        Ui.Run(Sub() Ui.Form.SSTab1.SelectedIndex = 13)
        Ui.Raise(Ui.Form.SSTab1, "OnLostFocus")
        Ui.Run(Sub() Ui.Form.tbEQ6b.Text = "0")
        ' A zero right PGA is refused before anything is written, so the button stays enabled and
        ' AccLeft keeps the shipped 0.28.
        Assert.Equal({"PGA Right is INVALID"}, Ui.Click(Function() Ui.Form.cmdCalcPGA))
        Ui.Run(Sub()
                   Assert.True(Ui.Form.cmdCalcPGA.Enabled)
                   Assert.Equal(0.28, Ui.Form.xlBook.Worksheets("infline").Range("AccLeft").Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadReadsTheImportanceFactorAndTheDeadLoadsOfSpans1And2()
        Dim majorRoute = IO.Path.Combine(IO.Path.GetTempPath(), "major-route.xls")
        Dim shipped = "B28" & vbTab & "Importance" & vbTab & "1" & vbLf
        ' Both search strings are the model's own text lines. Importance 1 in B28 becomes 1.5, and
        ' String.Format turns the zero add_dead pair in B25 and C25 into 12 and 14.
        Dim deadLoads = "B25" & vbTab & "add_dead" & vbTab & "{0}" & vbLf & "C25" & vbTab & vbTab & "{1}" & vbLf
        IO.File.WriteAllText(majorRoute, IO.File.ReadAllText(Ui.Model).Replace(shipped, shipped.Replace("1" & vbLf, "1.5" & vbLf)) _
                             .Replace(String.Format(deadLoads, 0, 0), String.Format(deadLoads, 12, 14)))
        Ui.Load(majorRoute)
        Ui.Run(Sub()
                   ' Importance 1.5 selects L7A, and the dead loads fill tbEQ1a and tbEQ1b.
                   ' Reloading the shipped model with Importance 1 selects L7B instead.
                   Assert.True(Ui.Form.obL7A.Checked AndAlso Not Ui.Form.obL7B.Checked)
                   Assert.Equal({"12", "14"}, {Ui.Form.tbEQ1a.Text, Ui.Form.tbEQ1b.Text})
               End Sub)
        Ui.Load()
        Ui.Run(Sub() Assert.True(Ui.Form.obL7B.Checked AndAlso Not Ui.Form.obL7A.Checked))
    End Sub
End Class
