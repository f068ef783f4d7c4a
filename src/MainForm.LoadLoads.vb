' Copies saved input values from named cells in the workbook into the form's text boxes and turns
' stored codes into option-button and check-box states, so the form shows a previously saved job.
' LoadLoads goes sheet by sheet, pointing the shared ws field at each sheet before reading its
' names. The shared wi field is set to the "infline" sheet partway through and is used from then
' on for the truck, spacing, drop-axle and earthquake codes. Where a selection drives other
' controls, LoadLoads also calls the matching handler (Truck_CheckedChanged, obCCF) directly.
' obCCF shows or hides the creep and shrinkage factor boxes from the creep option, each span's
' type and NmbrSpans.
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing


Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub LoadLoads()

        ' xlBook must already be open. Each read goes to whichever sheet ws last pointed at, so
        ' every block has to follow its own sheet assignment. A sheet or range name that does not
        ' exist makes the Excel call raise an error.
        ws = CType(xlBook.Worksheets.Item("CONSTR"), Excel.Worksheet)
        tbUCL_0.Text = ws.Range("_UCL11").Value
        tbUCL_1.Text = ws.Range("_UCL12").Value
        tbUCL_2.Text = ws.Range("_UCL13").Value
        tbUCL_3.Text = ws.Range("_UCL21").Value
        tbUCL_4.Text = ws.Range("_UCL22").Value
        tbUCL_5.Text = ws.Range("_UCL23").Value

        ws = CType(xlBook.Worksheets.Item("DEAD"), Excel.Worksheet)
        tbUDLD_0.Text = ws.Range("DeadD1").Value
        tbUDLD_1.Text = ws.Range("DeadD2").Value
        tbUDLD_2.Text = ws.Range("DeadD3").Value
        lbDead3.Text = ws.Range("DeadD3").Value    ' set corresponding labels in earthquake and settlement analysis panels
        lbDead32.Text = ws.Range("DeadD3").Value
        ' Two-digit suffixes fill the nine boxes row by row: _UDL11 goes to tbUDL_0, _UDL13 to
        ' tbUDL_2, _UDL21 to tbUDL_3, and so on up to _UDL33 in tbUDL_8.
        tbUDL_0.Text = ws.Range("_UDL11").Value
        tbUDL_1.Text = ws.Range("_UDL12").Value
        tbUDL_2.Text = ws.Range("_UDL13").Value
        tbUDL_3.Text = ws.Range("_UDL21").Value
        tbUDL_4.Text = ws.Range("_UDL22").Value
        tbUDL_5.Text = ws.Range("_UDL23").Value
        tbUDL_6.Text = ws.Range("_UDL31").Value
        tbUDL_7.Text = ws.Range("_UDL32").Value
        tbUDL_8.Text = ws.Range("_UDL33").Value

        ws = CType(xlBook.Worksheets.Item("SIDL"), Excel.Worksheet)
        tbSIDLD_0.Text = ws.Range("SIDL1").Value
        lbSDead1.Text = ws.Range("SIDL1").Value   ' set corresponding labels in earthquake and settlement analysis panels
        lbSDead12.Text = ws.Range("SIDL1").Value
        tbSIDLD_1.Text = ws.Range("SIDL2").Value
        lbSDead2.Text = ws.Range("SIDL2").Value
        lbSDead22.Text = ws.Range("SIDL2").Value
        tbSIDLD_2.Text = ws.Range("SIDL3").Value
        lbSDead3.Text = ws.Range("SIDL3").Value
        lbSDead32.Text = ws.Range("SIDL3").Value
        tbSIDLD_3.Text = ws.Range("SIDL4").Value
        lbSDead4.Text = ws.Range("SIDL4").Value
        lbSDead42.Text = ws.Range("SIDL4").Value
        ' Same row-by-row order over four rows of three, so USIDL41 to USIDL43 land in tbSIDL_9 to
        ' tbSIDL_11.
        tbSIDL_0.Text = ws.Range("USIDL11").Value
        tbSIDL_1.Text = ws.Range("USIDL12").Value
        tbSIDL_2.Text = ws.Range("USIDL13").Value
        tbSIDL_3.Text = ws.Range("USIDL21").Value
        tbSIDL_4.Text = ws.Range("USIDL22").Value
        tbSIDL_5.Text = ws.Range("USIDL23").Value
        tbSIDL_6.Text = ws.Range("USIDL31").Value
        tbSIDL_7.Text = ws.Range("USIDL32").Value
        tbSIDL_8.Text = ws.Range("USIDL33").Value
        tbSIDL_9.Text = ws.Range("USIDL41").Value
        tbSIDL_10.Text = ws.Range("USIDL42").Value
        tbSIDL_11.Text = ws.Range("USIDL43").Value
        ' If either abutment on either side is rigid or integral, the four abutment boxes are
        ' shown and filled from SIDL2. Otherwise they are hidden and blanked, so values from an
        ' earlier job cannot stay on the form.
        If obAbutRigidL.Checked Or obAbutRigidR.Checked Or obAbutIntL.Checked Or obAbutIntR.Checked Then
            tbLAMoment.Visible = True : tbRAMoment.Visible = True : tbLAVertical.Visible = True : tbRAVertical.Visible = True
            ws = CType(xlBook.Worksheets.Item("SIDL2"), Excel.Worksheet)
            tbLAMoment.Text = ws.Range("LAMoment").Value
            tbRAMoment.Text = ws.Range("RAMoment").Value
            tbLAVertical.Text = ws.Range("LAVertical").Value
            tbRAVertical.Text = ws.Range("RAVertical").Value
        Else
            tbLAMoment.Visible = False : tbRAMoment.Visible = False : tbLAMoment.Text = "" : tbRAMoment.Text = ""
            tbLAVertical.Visible = False : tbRAVertical.Visible = False : tbLAVertical.Text = "" : tbRAVertical.Text = ""
        End If

        ws = CType(xlBook.Worksheets.Item("DEFINE"), Excel.Worksheet)
        tbDSE1.Text = ws.Range("_DSE1").Value
        tbDSE2.Text = ws.Range("_DSE2").Value
        tbDSE3.Text = ws.Range("_DSE3").Value
        tbDSE4.Text = ws.Range("_DSE4").Value
        ' A numeric IncrVehicle selects the incremental-vehicle option and shows that number.
        ' Anything else, including text, selects the fixed option and shows progressVeh instead.
        If IsNumeric(ws.Range("IncrVehicle").Value) Then
            obIncrVeh.Checked = True
            tbIncrVehicle.Text = CStr(ws.Range("IncrVehicle").Value)
        Else
            obFixVeh.Checked = True
            tbFixVehicle.Text = ws.Range("progressVeh").Value
        End If
        tbNmbrLanes.Text = ws.Range("NmbrLanes").Value
        tbMaxT.Text = ws.Range("MaxT").Value
        tbMinT.Text = ws.Range("MinT").Value
        tbEffT.Text = ws.Range("EffT").Value
        ' The six-decimal format rounds the shown value; 0.0000117 appears as 0.000012.
        tbExpD_0.Text = Format(ws.Range("ExpD1").Value, "0.000000")
        tbExpD_1.Text = Format(ws.Range("ExpD2").Value, "0.000000")
        tbExpD_2.Text = Format(ws.Range("ExpD3").Value, "0.000000")
        tbExpG_0.Text = Format(ws.Range("ExpG1").Value, "0.000000")
        tbExpG_1.Text = Format(ws.Range("ExpG2").Value, "0.000000")
        tbExpG_2.Text = Format(ws.Range("ExpG3").Value, "0.000000")
        tbSP_0.Text = ws.Range("SPLAW").Value
        tbSP_1.Text = ws.Range("SPRAW").Value
        tbSP_2.Text = ws.Range("SPLAH").Value
        tbSP_3.Text = ws.Range("SPRAH").Value
        tbSP_4.Text = ws.Range("LAActive").Value
        tbSP_5.Text = ws.Range("RAActive").Value
        tbSP_6.Text = ws.Range("LAAtRest").Value
        tbSP_7.Text = ws.Range("RAAtRest").Value
        tbIntAngle.Text = ws.Range("IntAngle").Value
        tbExtAngle.Text = ws.Range("ExtAngle").Value
        tbIntDen.Text = ws.Range("IntDen").Value
        tbExtDen.Text = ws.Range("ExtDen").Value

        ' wi is set here but ws still points at DEFINE, so OCR on the next line is read from
        ' DEFINE.
        wi = CType(xlBook.Worksheets.Item("infline"), Excel.Worksheet)
        tbOCR.Text = ws.Range("OCR").Value
        ws = CType(xlBook.Worksheets.Item("PED"), Excel.Worksheet)
        tbPed.Text = ws.Range("UPL").Value
        ws = CType(xlBook.Worksheets.Item("BRAKE"), Excel.Worksheet)
        tbStaticF.Text = ws.Range("BrakingForce").Value
        tbPlusUTL.Text = ws.Range("BFplus").Value
        ws = CType(xlBook.Worksheets.Item("truckmp"), Excel.Worksheet)

        Dim aa As Object
        aa = ""
        ' Codes 1, 2, 3, 4 and 6 pick a fixed truck option. Any other value, such as 5 or an empty
        ' cell, falls through to the user-defined truck.
        If wi.Range("TrucksUsed").Value = 1 Then obCL625.Checked = True _
        Else If wi.Range("TrucksUsed").Value = 2 Then obCL625ONT.Checked = True _
        Else If wi.Range("TrucksUsed").Value = 3 Then obBCL625.Checked = True _
        Else If wi.Range("TrucksUsed").Value = 4 Then obCL800AB.Checked = True _
        Else If wi.Range("TrucksUsed").Value = 6 Then obCL750.Checked = True _
        Else obUserTruck.Checked = True
        ' The truck handler is run directly with a string sender and no event arguments, so it
        ' runs for the loaded truck even if setting Checked raised no change event.
        Truck_CheckedChanged(aa, Nothing)

        ws = CType(xlBook.Worksheets.Item("truckmp"), Excel.Worksheet)
        ' The flag one row below TruckSpacing is tested first and wins when both cells hold 1.
        ' Three groups fill five spacings from column offset 8. Two groups blank tb34b and take
        ' the last two spacings from column offset 11. Any other case selects one group and leaves
        ' the spacing boxes unchanged.
        If wi.Range("TruckSpacing").Offset(1, 0).Value = 1 Then obGroups3.Checked = True : tb12a.Text = ws.Range("_TL11").Offset(1, 8).Value : tb23a.Text = ws.Range("_TL11").Offset(2, 8).Value : tb34b.Text = ws.Range("_TL11").Offset(3, 8).Value : tb45a.Text = ws.Range("_TL11").Offset(4, 8).Value : tb56a.Text = ws.Range("_TL11").Offset(5, 8).Value _
        Else If wi.Range("TruckSpacing").Value = 1 Then obGroups2.Checked = True : tb34b.Text = "" : tb12a.Text = ws.Range("_TL11").Offset(1, 8).Value : tb23a.Text = ws.Range("_TL11").Offset(2, 8).Value : tb45a.Text = ws.Range("_TL11").Offset(4, 11).Value : tb56a.Text = ws.Range("_TL11").Offset(5, 11).Value _
        Else obGroups1.Checked = True

        If wi.Range("DropAxles").Value = 1 Then cbDropAxles.Checked = True _
        Else cbDropAxles.Checked = False

        ws = CType(xlBook.Worksheets.Item("trucku"), Excel.Worksheet)
        tbUTL.Text = ws.Range("UTL").Value
        tbUTLplus.Text = ws.Range("UTLplus").Value

        ws = CType(xlBook.Worksheets.Item("WIND"), Excel.Worksheet)
        tbUWL.Text = ws.Range("UWL").Value
        ws = CType(xlBook.Worksheets.Item("SHR"), Excel.Worksheet)
        tbShr4.Text = ws.Range("_Shr13").Value
        tbShr5.Text = ws.Range("_Shr23").Value
        tbShr6.Text = ws.Range("_Shr33").Value
        tbShr7.Text = ws.Range("Shrt1").Value
        tbShr8.Text = ws.Range("Shrt2").Value
        tbShr9.Text = ws.Range("Shrt3").Value

        'load shrinkage variables
        tbShr_0.Text = ws.Range("_Shr12").Value
        tbShr_10.Text = ws.Range("_Shr112").Value
        tbShr_11.Text = ws.Range("_Shr212").Value
        tbShr_12.Text = ws.Range("_Shr312").Value

        ' a1 to a3 come from SHR and a4 to a6 from DSHR. Each tbDSH box shows the larger of its
        ' pair; for example, a1 = 2.5 and a4 = 1 shows "2.5".
        Dim a1, a2, a3, a4, a5, a6 As Single
        a1 = ws.Range("DSH11Shr").Value
        a2 = ws.Range("DSH21Shr").Value
        a3 = ws.Range("DSH31Shr").Value
        ws = CType(xlBook.Worksheets.Item("DSHR"), Excel.Worksheet)
        a4 = ws.Range("_DSH11").Value
        a5 = ws.Range("_DSH21").Value
        a6 = ws.Range("_DSH31").Value
        If a1 > a4 Then tbDSH_0.Text = CStr(a1) Else tbDSH_0.Text = CStr(a4)
        If a2 > a5 Then tbDSH_1.Text = CStr(a2) Else tbDSH_1.Text = CStr(a5)
        If a3 > a6 Then tbDSH_2.Text = CStr(a3) Else tbDSH_2.Text = CStr(a6)
        ' If the larger value of a pair is zero, the box is blanked instead of showing "0".
        If Math.Max(a1, a4) = 0 Then tbDSH_0.Text = ""
        If Math.Max(a2, a5) = 0 Then tbDSH_1.Text = ""
        If Math.Max(a3, a6) = 0 Then tbDSH_2.Text = ""
        ws = CType(xlBook.Worksheets.Item("PCRP"), Excel.Worksheet)
        tbFEML_0.Text = ws.Range("FEML1").Value
        tbFEML_1.Text = ws.Range("FEML2").Value
        tbFEML_2.Text = ws.Range("FEML3").Value
        tbFEMR_0.Text = ws.Range("FEMR1").Value
        tbFEMR_1.Text = ws.Range("FEMR2").Value
        tbFEMR_2.Text = ws.Range("FEMR3").Value

        tbTCF_3.Text = ws.Range("_TCF21").Value
        tbTCF_4.Text = ws.Range("_TCF22").Value
        tbTCF_5.Text = ws.Range("_TCF23").Value
        ' Calculated factors blank the creep and shrinkage boxes; otherwise they are filled from
        ' PCRP _CCF and DSHR _SCF. CheckedChanged fires only when the state actually changes. So
        ' if the wanted option is already checked, obCCF is called directly, and otherwise
        ' checking the option raises it.
        If ws.Range("CCFMethod").Value = "Calculated" Then
            ws = CType(xlBook.Worksheets.Item("DCRP"), Excel.Worksheet)
            tbCCF_3.Text = ""
            tbCCF_4.Text = ""
            tbCCF_5.Text = ""

            If obCCFcalc.Checked Then
                obCCF(obCCFcalc, EventArgs.Empty)
            Else
                obCCFcalc.Checked = True
            End If
            tbSCF_3.Text = ""
            tbSCF_4.Text = ""
            tbSCF_5.Text = ""
        Else
            ws = CType(xlBook.Worksheets.Item("PCRP"), Excel.Worksheet)
            tbCCF_3.Text = ws.Range("_CCF11").Value
            tbCCF_4.Text = ws.Range("_CCF12").Value
            tbCCF_5.Text = ws.Range("_CCF13").Value
            If obCCFedit.Checked Then
                obCCF(obCCFedit, EventArgs.Empty)
            Else
                obCCFedit.Checked = True
            End If
            ws = CType(xlBook.Worksheets.Item("DSHR"), Excel.Worksheet)
            tbSCF_3.Text = ws.Range("_SCF11").Value
            tbSCF_4.Text = ws.Range("_SCF12").Value
            tbSCF_5.Text = ws.Range("_SCF13").Value
        End If

        'Earthquake parameters
        tbQuake1.Text = wi.Range("HorizMod").Value
        tbQuake1b.Text = wi.Range("HorizModR").Value
        tbQuake4.Text = wi.Range("Importance").Offset(2, 0).Value
        ' Only an importance value of exactly 1.5 selects obL7A. Both options are set explicitly
        ' so the pair never ends up both checked or both clear.
        If wi.Range("Importance").Value = 1.5 Then
            obL7A.Checked = True
            obL7B.Checked = False
        Else
            obL7A.Checked = False
            obL7B.Checked = True
        End If
        ' Earthquake inputs can be edited only when the stored flag is 1; any other value clears
        ' the output box and disables the group.
        If wi.Range("DoEQAnalysis").Value = 1 Then
            cbEQout.Checked = True
            gbEarthquake.Enabled = True
        Else
            cbEQout.Checked = False
            gbEarthquake.Enabled = False
        End If
        ' Additional dead loads of spans 1 to 3
        tbEQ1a.Text = wi.Range("add_dead").Value
        tbEQ1b.Text = wi.Range("add_dead").Offset(0, 1).Value
        tbEQ1c.Text = wi.Range("add_dead").Offset(0, 2).Value
        tbEQ2a.Text = wi.Range("Sa0.2Left").Value
        tbEQ3a.Text = wi.Range("Sa0.2Left").Offset(1, 0).Value
        tbEQ4a.Text = wi.Range("Sa0.2Left").Offset(2, 0).Value
        tbEQ2b.Text = wi.Range("Sa0.2Right").Value
        tbEQ3b.Text = wi.Range("Sa0.2Right").Offset(1, 0).Value
        tbEQ4b.Text = wi.Range("Sa0.2Right").Offset(2, 0).Value
        tbEQ6a.Text = wi.Range("AccLeft").Value
        tbEQ6b.Text = wi.Range("AccRight").Value
        ' Left and right values come from paired named cells, with a second row one cell below
        ' each. The Importance block holds its extra values at row offsets 1 to 3, with left in
        ' column 0 and right in column 1.
        tbEQ7a.Text = wi.Range("AccLeft").Offset(1, 0).Value
        tbEQ7b.Text = wi.Range("AccRight").Offset(1, 0).Value
        tbEQ8a.Text = wi.Range("Fa0.2Left").Value
        tbEQ9a.Text = wi.Range("Fa0.2Left").Offset(1, 0).Value
        tbEQ10a.Text = wi.Range("Fa0.2Left").Offset(2, 0).Value
        tbEQ11a.Text = wi.Range("Importance").Offset(1, 0).Value
        tbEQ12a.Text = wi.Range("Importance").Offset(3, 0).Value
        tbEQ8b.Text = wi.Range("Fa0.2Right").Value
        tbEQ9b.Text = wi.Range("Fa0.2Right").Offset(1, 0).Value
        tbEQ10b.Text = wi.Range("Fa0.2Right").Offset(2, 0).Value
        tbEQ11b.Text = wi.Range("Importance").Offset(1, 1).Value
        tbEQ12b.Text = wi.Range("Importance").Offset(3, 1).Value

    End Sub

    ''' <summary>
    ''' Edited creep factors show the creep and shrinkage factor boxes of each span in use whose type
    ''' is C1; Calculated hides all six.
    ''' </summary>
    Private Sub obCCF(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles obCCFcalc.CheckedChanged, obCCFedit.CheckedChanged
        ' Boxes with suffix 3, 4 and 5 belong to spans 1, 2 and 3. A span's boxes appear only when
        ' edited factors are chosen, the span's C1 option is checked and the span exists. For
        ' example, with NmbrSpans = 2 and every span set to C1, the _3 and _4 boxes show and the
        ' _5 boxes stay hidden.
        Dim Show1, Show2, Show3 As Boolean
        Show1 = obCCFedit.Checked And obS1TypeC1.Checked
        Show2 = obCCFedit.Checked And obS2TypeC1.Checked And NmbrSpans >= 2
        Show3 = obCCFedit.Checked And obS3TypeC1.Checked And NmbrSpans = 3
        tbCCF_3.Visible = Show1
        tbSCF_3.Visible = Show1
        tbCCF_4.Visible = Show2
        tbSCF_4.Visible = Show2
        tbCCF_5.Visible = Show3
        tbSCF_5.Visible = Show3
    End Sub
End Class
