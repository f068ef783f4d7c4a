' Pushes the load inputs from the form into the Excel workbook held in xlBook and readies the form
' for an analysis run. cmdSyncL_Click first runs guard checks that can exit before any sheet
' changes. It then unprotects the load worksheets, writes each text box into a named range,
' protects the sheets again and estimates the analysis time from the vehicle increment and the
' bridge length. The worksheet variables ws, wd, wds and wi are reassigned as it goes, so the
' sheet a Range call hits depends on the last assignment above it. cmdCopy_Click only copies text
' between boxes on the form, and the workbook sees those values on the next sync.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates, writes and protects in that order. The soil, shrinkage and thickness checks only
    ''' warn through MsgBox and set Errors, so every value is still written. The outcome shows only
    ''' at the end: a non-empty Errors leaves cmdSyncL enabled and shows "Fix Errors Reported"
    ''' instead of enabling the run buttons.
    ''' </summary>
    Private Sub cmdSyncL_Click(sender As Object, e As EventArgs) Handles cmdSyncL.Click
        Dim answer As Short
        Dim Errors As String = ""
        Dim spacing As Single
        Dim NmbrVehicle As Short
        Dim DS1, DS2, DS3 As Short
        Dim AnalysisTime As Single
        Dim LG As Boolean = False
        Dim LG2 As Boolean = True
        ' Turns off any active error handler, so a failing COM call on an absent sheet or range
        ' name raises to the caller and the remaining steps do not run.
        On Error GoTo 0

        wd = xlBook.Worksheets("DEFINE")

        ' While the Properties 3 sync button is still enabled, that data has not been pushed. The
        ' load sync stops here and switches to tab index 5 before any cell has been touched.
        If cmdSyncP3.Enabled Then
            MsgBox("Properties 3 Not Synchronized", vbOKOnly + vbExclamation, "BRIDGframe")
            SSTab1.SelectedIndex = 5
            Exit Sub
        End If

        ' The increment is checked only for advancing vehicles. A blank or non-numeric box fails
        ' IsNumeric, and "0" or "-2" fails the > 0 test.
        If obIncrVeh.Checked Then
            If IsNumeric(tbIncrVehicle.Text) Then
                If Val(tbIncrVehicle.Text) <= 0 Then
                    MsgBox("Increment Length for Advancing Vehicles Must be > 0", vbOKOnly + vbExclamation, "BRIDGframe")
                    Exit Sub
                End If
            Else
                MsgBox("Increment Length for Advancing Vehicles Must be Numeric", vbOKOnly + vbExclamation, "BRIDGframe")
                Exit Sub
            End If
        End If

        ' Loads cannot change while the result tables hold values. OK hides this form, makes Excel
        ' visible and runs the workbook macro Define.BlankResults with DEFINE unprotected, then
        ' protects it and shows the form again. Cancel exits without running the macro.
        If wd.Range("ResultsStatus").Value = "Filled" Then
            answer = MsgBox("Result Tables Must be Cleared to Continue ?", vbOKCancel, "BRIDGframe")
            If answer = MsgBoxResult.Ok Then
                Me.Hide()
                wd.Unprotect(Password:="<sheet-password>")
                xlBook.Application.Visible = True
                xlBook.Application.Run("Define.BlankResults")
                wd.Protect(Password:="<sheet-password>")
                wd.Activate()
                Me.Show()
            Else
                wd.Protect(Password:="<sheet-password>")
                Exit Sub
            End If
        End If

        ' A user-defined truck needs one of the three group options, because the TruckSpacing
        ' flags written further down are chosen from them. Tab 9 is opened before the message.
        If obUserTruck.Checked Then
            If obGroups1.Checked = False And obGroups2.Checked = False And obGroups3.Checked = False Then
                SSTab1.SelectTab(9)
                MsgBox("Truck Groups Option Must be Selected", vbOKOnly + vbExclamation, "BRIDGframe")
                Exit Sub
            End If
        End If

        ' Protected sheets reject writes to their cells, so every sheet written below is
        ' unprotected before the first write and protected again near the end. The early exits
        ' above this point leave protection as it was.
        Cursor.Current = Cursors.WaitCursor
        wd.Unprotect(Password:="<sheet-password>")
        xlBook.Worksheets("CONSTR").Unprotect("<sheet-password>")
        xlBook.Worksheets("DEAD").Unprotect("<sheet-password>")
        xlBook.Worksheets("SIDL").Unprotect("<sheet-password>")
        xlBook.Worksheets("SIDL2").Unprotect("<sheet-password>")
        xlBook.Worksheets("truckmp").Unprotect("<sheet-password>")
        xlBook.Worksheets("trucku").Unprotect("<sheet-password>")
        xlBook.Worksheets("THERMAL").Unprotect("<sheet-password>")
        xlBook.Worksheets("DSHR").Unprotect("<sheet-password>")
        xlBook.Worksheets("WIND").Unprotect("<sheet-password>")
        xlBook.Worksheets("DSett").Unprotect("<sheet-password>")
        xlBook.Worksheets("SHR").Unprotect("<sheet-password>")
        xlBook.Worksheets("DCRP").Unprotect("<sheet-password>")
        xlBook.Worksheets("PCRP").Unprotect("<sheet-password>")
        xlBook.Worksheets("infline").Unprotect("<sheet-password>")
        xlBook.Worksheets("BRAKE").Unprotect("<sheet-password>")
        xlBook.Worksheets("PED").Unprotect("<sheet-password>")
        xlBook.Worksheets("ws").Unprotect("<sheet-password>")

        ' Runs after the sheets are unprotected and before any value is written.
        Call BlankLVariables()

        ws = xlBook.Worksheets("DEFINE")
        ' Val stops at the first non-numeric character and returns 0 for empty or text input, so
        ' "", "abc" and "-1" are all replaced by 1 and the user is told. "2.5" passes and is
        ' written as typed.
        If Val(tbNmbrLanes.Text) * 1 <= 0 Then
            tbNmbrLanes.Text = "1"
            MsgBox("INVALID Entry, Number of Design Lanes on Loads 3 set to 1", vbOKOnly + vbExclamation, "BRIDGframe")
        End If
        ws.Range("NmbrLanes").Value = tbNmbrLanes.Text

        ' IncrVehicle holds either the increment length or the word "Fixed". progressVeh is
        ' written only for a fixed vehicle, so with advancing vehicles it keeps its previous
        ' value.
        If obIncrVeh.Checked Then
            ws.Range("IncrVehicle").Value = tbIncrVehicle.Text
        Else
            ws.Range("IncrVehicle").Value = "Fixed"
            ws.Range("progressVeh").Value = tbFixVehicle.Text
        End If


        ws.Range("MaxT").Value = tbMaxT.Text
        ws.Range("MinT").Value = tbMinT.Text
        ws.Range("EffT").Value = tbEffT.Text


        ' A zero, blank or non-numeric entry clears ExpD1 instead of writing 0, while the matching
        ' ExpG value is written either way. Spans 2 and 3 repeat the same rule.
        If Val(tbExpD_0.Text) = 0 Then
            ws.Range("ExpD1").Value = ""
        Else
            ws.Range("ExpD1").Value = tbExpD_0.Text
        End If
        ws.Range("ExpG1").Value = tbExpG_0.Text

        If Val(tbExpD_1.Text) = 0 Then
            ws.Range("ExpD2").Value = ""
        Else
            ws.Range("ExpD2").Value = tbExpD_1.Text
        End If
        ws.Range("ExpG2").Value = tbExpG_1.Text

        If Val(tbExpD_2.Text) = 0 Then
            ws.Range("ExpD3").Value = ""
        Else
            ws.Range("ExpD3").Value = tbExpD_2.Text
        End If
        ws.Range("ExpG3").Value = tbExpG_2.Text

        ws.Range("SPLAW").Value = tbSP_0.Text
        ws.Range("SPRAW").Value = tbSP_1.Text
        ws.Range("IntAngle").Value = tbIntAngle.Text
        ws.Range("ExtAngle").Value = tbExtAngle.Text
        ws.Range("IntDen").Value = tbIntDen.Text
        ws.Range("ExtDen").Value = tbExtDen.Text
        ws.Range("OCR").Value = tbOCR.Text

        ' VB's And binds tighter than Or, so this reads as (interior left abutment and soil height
        ' above tbAbutIntLH) or (rigid left abutment and soil height above tbAbutRigidLH). It only
        ' warns: SPLAH is still written below.
        If obAbutIntL.Checked And Val(tbSP_2.Text) > Val(tbAbutIntLH.Text) Or obAbutRigidL.Checked And Val(tbSP_2.Text) > Val(tbAbutRigidLH.Text) Then
            Errors = "Height of Interior Soil Exceeds Height of Left Abutment"
            MsgBox(Errors, vbOKOnly + vbExclamation, "BRIDGframe")
        End If
        ' Same test for the right abutment, using tbSP_3 against the right-side heights.
        If obAbutIntR.Checked And Val(tbSP_3.Text) > Val(tbAbutIntRH.Text) Or obAbutRigidR.Checked And Val(tbSP_3.Text) > Val(tbAbutRigidRH.Text) Then
            Errors = "Height of Interior Soil Exceeds Height of Right Abutment"
            MsgBox(Errors, vbOKOnly + vbExclamation, "BRIDGframe")
        End If

        ws.Range("SPLAH").Value = tbSP_2.Text
        ws.Range("SPRAH").Value = tbSP_3.Text
        ws.Range("LAActive").Value = tbSP_4.Text
        ws.Range("RAActive").Value = tbSP_5.Text
        ws.Range("LAAtRest").Value = tbSP_6.Text
        ws.Range("RAAtRest").Value = tbSP_7.Text

        ws = xlBook.Worksheets("BRAKE")
        ws.Range("BrakingForce").Value = tbStaticF.Text
        ws.Range("BFplus").Value = tbPlusUTL.Text

        ws = xlBook.Worksheets("PED")
        ws.Range("UPL").Value = tbPed.Text

        ws = xlBook.Worksheets("CONSTR")
        ws.Range("_UCL11").Value = tbUCL_0.Text
        ws.Range("_UCL12").Value = tbUCL_1.Text
        ws.Range("_UCL13").Value = tbUCL_2.Text
        ws.Range("_UCL21").Value = tbUCL_3.Text
        ws.Range("_UCL22").Value = tbUCL_4.Text
        ws.Range("_UCL23").Value = tbUCL_5.Text

        ws = xlBook.Worksheets("DEAD")
        ws.Range("_UDL11").Value = tbUDL_0.Text
        ws.Range("_UDL12").Value = tbUDL_1.Text
        ws.Range("_UDL13").Value = tbUDL_2.Text
        ws.Range("_UDL21").Value = tbUDL_3.Text
        ws.Range("_UDL22").Value = tbUDL_4.Text
        ws.Range("_UDL23").Value = tbUDL_5.Text
        ws.Range("DeadD3").Value = tbUDLD_2.Text
        ws.Range("_UDL31").Value = tbUDL_6.Text
        ws.Range("_UDL32").Value = tbUDL_7.Text
        ws.Range("_UDL33").Value = tbUDL_8.Text

        ws = xlBook.Worksheets("SIDL")
        ws.Range("SIDL1").Value = tbSIDLD_0.Text
        ws.Range("USIDL11").Value = tbSIDL_0.Text
        ws.Range("USIDL12").Value = tbSIDL_1.Text
        ws.Range("USIDL13").Value = tbSIDL_2.Text
        ws.Range("SIDL2").Value = tbSIDLD_1.Text
        ws.Range("USIDL21").Value = tbSIDL_3.Text
        ws.Range("USIDL22").Value = tbSIDL_4.Text
        ws.Range("USIDL23").Value = tbSIDL_5.Text
        ws.Range("SIDL3").Value = tbSIDLD_2.Text
        ws.Range("USIDL31").Value = tbSIDL_6.Text
        ws.Range("USIDL32").Value = tbSIDL_7.Text
        ws.Range("USIDL33").Value = tbSIDL_8.Text
        ws.Range("SIDL4").Value = tbSIDLD_3.Text
        ws.Range("USIDL41").Value = tbSIDL_9.Text
        ws.Range("USIDL42").Value = tbSIDL_10.Text
        ws.Range("USIDL43").Value = tbSIDL_11.Text

        If obAbutIntL.Checked Then LG = True
        If obAbutIntR.Checked Then LG = True
        If obAbutRigidL.Checked Then LG = True
        If obAbutRigidR.Checked Then LG = True
        If obPierIntL.Checked Then LG = True
        If obPierIntR.Checked Then LG = True
        If obPierRigidL.Checked Then LG = True
        If obPierRigidR.Checked Then LG = True
        If SpanComboType(1) <> "C1/A" And SpanComboType(1) <> "C1/B" Then LG2 = False
        If SpanComboType(2) <> "C1/A" And SpanComboType(2) <> "C1/B" Then LG2 = False
        If SpanComboType(3) <> "C1/A" And SpanComboType(3) <> "C1/B" Then LG2 = False

        If LG = True And LG2 = False Then
            Dim SIDL1 As Single
            SIDL1 = 0
            SIDL1 = Val(tbSIDL_0.Text)
            SIDL1 = SIDL1 + Val(tbSIDL_3.Text)
            SIDL1 = SIDL1 + Val(tbSIDL_6.Text)
            SIDL1 = SIDL1 + Val(tbSIDL_9.Text)
            If NmbrSpans > 1 Then
                SIDL1 = 0
                SIDL1 = SIDL1 + Val(tbSIDL_1.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_4.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_7.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_10.Text)
            End If
            If NmbrSpans = 3 Then
                SIDL1 = 0
                SIDL1 = SIDL1 + Val(tbSIDL_2.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_5.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_8.Text)
                SIDL1 = SIDL1 + Val(tbSIDL_11.Text)
            End If

        End If

        ws = xlBook.Worksheets("SIDL2")
        ws.Range("LAMoment").Value = tbLAMoment.Text
        ws.Range("LAVertical").Value = tbLAVertical.Text
        ws.Range("RAMoment").Value = tbRAMoment.Text
        ws.Range("RAVertical").Value = tbRAVertical.Text

        ' wi points at infline here and is still that sheet when TruckSpacing and DropAxles are
        ' written further down. It moves to Wind only at the UWL step, so any write to infline
        ' must stay above that reassignment.
        wi = xlBook.Worksheets("infline")
        ' obCL625 writes 1, obCL625ONT 2, obBCL625 3, obCL800AB 4 and obCL750 6. The value 5 is
        ' written when none of these is checked.
        If obCL625.Checked Then
            wi.Range("TrucksUsed").Value = 1
        ElseIf obCL625ONT.Checked Then
            wi.Range("TrucksUsed").Value = 2
        ElseIf obBCL625.Checked Then
            wi.Range("TrucksUsed").Value = 3
        ElseIf obCL800AB.Checked Then
            wi.Range("TrucksUsed").Value = 4
        ElseIf obCL750.Checked Then
            wi.Range("TrucksUsed").Value = 6
        Else
            wi.Range("TrucksUsed").Value = 5
        End If

        ws = xlBook.Worksheets("TruckMP")

        ' Cell _TLrc takes box tbTLA_n with n = (r - 1) + 6 * (c - 1). For example, _TL34 has r =
        ' 3 and c = 4, giving n = 2 + 18 = 20.
        ws.Range("_TL11").Value = tbTLA_0.Text
        ws.Range("_TL12").Value = tbTLA_6.Text
        ws.Range("_TL13").Value = tbTLA_12.Text
        ws.Range("_TL14").Value = tbTLA_18.Text
        ws.Range("_TL15").Value = tbTLA_24.Text
        ws.Range("_TL21").Value = tbTLA_1.Text
        ws.Range("_TL22").Value = tbTLA_7.Text
        ws.Range("_TL23").Value = tbTLA_13.Text
        ws.Range("_TL24").Value = tbTLA_19.Text
        ws.Range("_TL25").Value = tbTLA_25.Text
        ws.Range("_TL31").Value = tbTLA_2.Text
        ws.Range("_TL32").Value = tbTLA_8.Text
        ws.Range("_TL33").Value = tbTLA_14.Text
        ws.Range("_TL34").Value = tbTLA_20.Text
        ws.Range("_TL35").Value = tbTLA_26.Text
        ws.Range("_TL41").Value = tbTLA_3.Text
        ws.Range("_TL42").Value = tbTLA_9.Text
        ws.Range("_TL43").Value = tbTLA_15.Text
        ws.Range("_TL44").Value = tbTLA_21.Text
        ws.Range("_TL45").Value = tbTLA_27.Text
        ws.Range("_TL51").Value = tbTLA_4.Text
        ws.Range("_TL52").Value = tbTLA_10.Text
        ws.Range("_TL53").Value = tbTLA_16.Text
        ws.Range("_TL54").Value = tbTLA_22.Text
        ws.Range("_TL55").Value = tbTLA_28.Text
        ws.Range("_TL61").Value = tbTLA_5.Text
        ws.Range("_TL62").Value = tbTLA_11.Text
        ws.Range("_TL63").Value = tbTLA_17.Text
        ws.Range("_TL64").Value = tbTLA_23.Text
        ws.Range("_TL65").Value = tbTLA_29.Text

        ' Same index rule with four positions: _AXSrc takes tbAS_((r - 1) + 6 * (c - 1)), so
        ' _AXS62 maps to tbAS_5 + 6 = tbAS_11.
        ws.Range("_AXS11").Value = tbAS_0.Text
        ws.Range("_AXS12").Value = tbAS_6.Text
        ws.Range("_AXS13").Value = tbAS_12.Text
        ws.Range("_AXS14").Value = tbAS_18.Text
        ws.Range("_AXS21").Value = tbAS_1.Text
        ws.Range("_AXS22").Value = tbAS_7.Text
        ws.Range("_AXS23").Value = tbAS_13.Text
        ws.Range("_AXS24").Value = tbAS_19.Text
        ws.Range("_AXS31").Value = tbAS_2.Text
        ws.Range("_AXS32").Value = tbAS_8.Text
        ' With obBCL625 checked, _AXS33 and _AXS62 (below) receive the fixed value 6.6, and the
        ' boxes tbAS_14 and tbAS_11 are not used for TruckMP.
        If obBCL625.Checked Then
            ws.Range("_AXS33").Value = 6.6
        Else
            ws.Range("_AXS33").Value = tbAS_14.Text
        End If
        ws.Range("_AXS34").Value = tbAS_20.Text
        ws.Range("_AXS41").Value = tbAS_3.Text
        ws.Range("_AXS42").Value = tbAS_9.Text
        ws.Range("_AXS43").Value = tbAS_15.Text
        ws.Range("_AXS44").Value = tbAS_21.Text
        ws.Range("_AXS51").Value = tbAS_4.Text
        ws.Range("_AXS52").Value = tbAS_10.Text
        ws.Range("_AXS53").Value = tbAS_16.Text
        ws.Range("_AXS54").Value = tbAS_22.Text
        ws.Range("_AXS61").Value = tbAS_5.Text
        If obBCL625.Checked Then
            ws.Range("_AXS62").Value = 6.6
        Else
            ws.Range("_AXS62").Value = tbAS_11.Text
        End If
        ws.Range("_AXS63").Value = tbAS_17.Text
        ws.Range("_AXS64").Value = tbAS_23.Text

        ws.Range("_DLA1").Value = tbDLA_0.Text
        ws.Range("_DLA2").Value = tbDLA_1.Text
        ws.Range("_DLA3").Value = tbDLA_2.Text
        ws.Range("_DLA4").Value = tbDLA_3.Text
        ws.Range("_DLA5").Value = tbDLA_4.Text
        ws.Range("_DLA6").Value = tbDLA_5.Text

        ' Copies the same grid to the "ws" sheet, relative to the User_Defined cell. Row r's
        ' values go to column offset r - 1, with the _TL values in row offsets 2 to 6, the _AXS
        ' values in 8 to 11 and the _DLA values in 13. tbAS_14 and tbAS_11 are saved as typed even
        ' when TruckMP got 6.6.
        If cbSaveTruck.Checked = True Then
            ws = xlBook.Worksheets("ws")
            ws.Range("User_Defined").Offset(2, 0).Value = tbTLA_0.Text
            ws.Range("User_Defined").Offset(3, 0).Value = tbTLA_6.Text
            ws.Range("User_Defined").Offset(4, 0).Value = tbTLA_12.Text
            ws.Range("User_Defined").Offset(5, 0).Value = tbTLA_18.Text
            ws.Range("User_Defined").Offset(6, 0).Value = tbTLA_24.Text
            ws.Range("User_Defined").Offset(2, 1).Value = tbTLA_1.Text
            ws.Range("User_Defined").Offset(3, 1).Value = tbTLA_7.Text
            ws.Range("User_Defined").Offset(4, 1).Value = tbTLA_13.Text
            ws.Range("User_Defined").Offset(5, 1).Value = tbTLA_19.Text
            ws.Range("User_Defined").Offset(6, 1).Value = tbTLA_25.Text
            ws.Range("User_Defined").Offset(2, 2).Value = tbTLA_2.Text
            ws.Range("User_Defined").Offset(3, 2).Value = tbTLA_8.Text
            ws.Range("User_Defined").Offset(4, 2).Value = tbTLA_14.Text
            ws.Range("User_Defined").Offset(5, 2).Value = tbTLA_20.Text
            ws.Range("User_Defined").Offset(6, 2).Value = tbTLA_26.Text
            ws.Range("User_Defined").Offset(2, 3).Value = tbTLA_3.Text
            ws.Range("User_Defined").Offset(3, 3).Value = tbTLA_9.Text
            ws.Range("User_Defined").Offset(4, 3).Value = tbTLA_15.Text
            ws.Range("User_Defined").Offset(5, 3).Value = tbTLA_21.Text
            ws.Range("User_Defined").Offset(6, 3).Value = tbTLA_27.Text
            ws.Range("User_Defined").Offset(2, 4).Value = tbTLA_4.Text
            ws.Range("User_Defined").Offset(3, 4).Value = tbTLA_10.Text
            ws.Range("User_Defined").Offset(4, 4).Value = tbTLA_16.Text
            ws.Range("User_Defined").Offset(5, 4).Value = tbTLA_22.Text
            ws.Range("User_Defined").Offset(6, 4).Value = tbTLA_28.Text
            ws.Range("User_Defined").Offset(2, 5).Value = tbTLA_5.Text
            ws.Range("User_Defined").Offset(3, 5).Value = tbTLA_11.Text
            ws.Range("User_Defined").Offset(4, 5).Value = tbTLA_17.Text
            ws.Range("User_Defined").Offset(5, 5).Value = tbTLA_23.Text
            ws.Range("User_Defined").Offset(6, 5).Value = tbTLA_29.Text
            ws.Range("User_Defined").Offset(8, 0).Value = tbAS_0.Text
            ws.Range("User_Defined").Offset(9, 0).Value = tbAS_6.Text
            ws.Range("User_Defined").Offset(10, 0).Value = tbAS_12.Text
            ws.Range("User_Defined").Offset(11, 0).Value = tbAS_18.Text
            ws.Range("User_Defined").Offset(8, 1).Value = tbAS_1.Text
            ws.Range("User_Defined").Offset(9, 1).Value = tbAS_7.Text
            ws.Range("User_Defined").Offset(10, 1).Value = tbAS_13.Text
            ws.Range("User_Defined").Offset(11, 1).Value = tbAS_19.Text
            ws.Range("User_Defined").Offset(8, 2).Value = tbAS_2.Text
            ws.Range("User_Defined").Offset(9, 2).Value = tbAS_8.Text

            ws.Range("User_Defined").Offset(10, 2).Value = tbAS_14.Text

            ws.Range("User_Defined").Offset(11, 2).Value = tbAS_20.Text
            ws.Range("User_Defined").Offset(8, 3).Value = tbAS_3.Text
            ws.Range("User_Defined").Offset(9, 3).Value = tbAS_9.Text
            ws.Range("User_Defined").Offset(10, 3).Value = tbAS_15.Text
            ws.Range("User_Defined").Offset(11, 3).Value = tbAS_21.Text
            ws.Range("User_Defined").Offset(8, 4).Value = tbAS_4.Text
            ws.Range("User_Defined").Offset(9, 4).Value = tbAS_10.Text
            ws.Range("User_Defined").Offset(10, 4).Value = tbAS_16.Text
            ws.Range("User_Defined").Offset(11, 4).Value = tbAS_22.Text
            ws.Range("User_Defined").Offset(8, 5).Value = tbAS_5.Text

            ws.Range("User_Defined").Offset(9, 5).Value = tbAS_11.Text

            ws.Range("User_Defined").Offset(10, 5).Value = tbAS_17.Text
            ws.Range("User_Defined").Offset(11, 5).Value = tbAS_23.Text
            ws.Range("User_Defined").Offset(13, 0).Value = tbDLA_0.Text
            ws.Range("User_Defined").Offset(13, 1).Value = tbDLA_1.Text
            ws.Range("User_Defined").Offset(13, 2).Value = tbDLA_2.Text
            ws.Range("User_Defined").Offset(13, 3).Value = tbDLA_3.Text
            ws.Range("User_Defined").Offset(13, 4).Value = tbDLA_4.Text
            ws.Range("User_Defined").Offset(13, 5).Value = tbDLA_5.Text
        End If

        ' Exactly one branch writes the TruckSpacing pair: obGroups3 gives 0 then 1, obGroups2
        ' gives 1 then 0, and any other choice gives 0 and 0. ws is set back to truckMP in each
        ' branch because the save step may have pointed it at the "ws" sheet.
        If obGroups3.Checked = True Then
            ws = xlBook.Worksheets("truckMP")
            ws.Range("_TL11").Offset(1, 8).Value = tb12a.Text
            ws.Range("_TL11").Offset(2, 8).Value = tb23a.Text
            ws.Range("_TL11").Offset(3, 8).Value = tb34b.Text
            ws.Range("_TL11").Offset(4, 8).Value = tb45a.Text
            ws.Range("_TL11").Offset(5, 8).Value = tb56a.Text

            ' Group 3 fills all five cells at column offset 8 from _TL11 and blanks the two at
            ' offset 11. Group 2 keeps only the first two offset 8 cells and fills the offset 11
            ' pair instead.
            ws.Range("_TL11").Offset(4, 11).Value = ""
            ws.Range("_TL11").Offset(5, 11).Value = ""
            wi.Range("TruckSpacing").Value = 0
            wi.Range("TruckSpacing").Offset(1, 0).Value = 1
        ElseIf obGroups2.Checked = True Then
            ws = xlBook.Worksheets("truckMP")
            ws.Range("_TL11").Offset(1, 8).Value = tb12a.Text
            ws.Range("_TL11").Offset(2, 8).Value = tb23a.Text
            ws.Range("_TL11").Offset(3, 8).Value = ""
            ws.Range("_TL11").Offset(4, 8).Value = ""
            ws.Range("_TL11").Offset(5, 8).Value = ""

            ws.Range("_TL11").Offset(4, 11).Value = tb45a.Text
            ws.Range("_TL11").Offset(5, 11).Value = tb56a.Text
            wi.Range("TruckSpacing").Value = 1
            wi.Range("TruckSpacing").Offset(1, 0).Value = 0
        Else
            wi.Range("TruckSpacing").Value = 0
            wi.Range("TruckSpacing").Offset(1, 0).Value = 0
        End If

        ' DropAxles is stored as 1 or 0, not as a Boolean.
        If cbDropAxles.Checked Then
            wi.Range("DropAxles").Value = 1
        Else
            wi.Range("DropAxles").Value = 0
        End If

        ws = xlBook.Worksheets("TruckU")
        ws.Range("UTL").Value = tbUTL.Text
        ws.Range("UTLplus").Value = tbUTLplus.Text

        ws = xlBook.Worksheets("SHR")
        ws.Range("_Shr12").Value = tbShr_0.Text

        ' wds holds DSHR while ws still points at SHR from the line above. So the _DSH cells go to
        ' DSHR and the DSHxxShr cells go to SHR.
        wds = xlBook.Worksheets("DSHR")
        ' CheckCombo runs for span 1 unconditionally, for span 2 when there are two or more spans,
        ' and for span 3 only with three. All of this happens before SpanComboType is read below.
        CheckCombo(1)
        If NmbrSpans > 1 Then CheckCombo(2)
        If NmbrSpans = 3 Then CheckCombo(3)

        ' The span type picks the sheet. "C1/C" or "B/C" puts tbDSH_0 in DSHR, "C2/C" puts it in
        ' SHR, and the cell on the other sheet is blanked, so the value never sits in both. Any
        ' other type blanks both. Spans 2 and 3 follow the same rule.
        If SpanComboType(1) = "C1/C" Or SpanComboType(1) = "B/C" Then
            wds.Range("_DSH11").Value = tbDSH_0.Text
        Else
            wds.Range("_DSH11").Value = ""
        End If

        If SpanComboType(1) = "C2/C" Then
            ws.Range("DSH11Shr").Value = tbDSH_0.Text
        Else
            ws.Range("DSH11Shr").Value = ""
        End If

        If SpanComboType(2) = "C1/C" Or SpanComboType(2) = "B/C" Then
            wds.Range("_DSH21").Value = tbDSH_1.Text
        Else
            wds.Range("_DSH21").Value = ""
        End If

        If SpanComboType(2) = "C2/C" Then
            ws.Range("DSH21Shr").Value = tbDSH_1.Text
        Else
            ws.Range("DSH21Shr").Value = ""
        End If
        If SpanComboType(3) = "C1/C" Or SpanComboType(3) = "B/C" Then
            wds.Range("_DSH31").Value = tbDSH_2.Text
        Else
            wds.Range("_DSH31").Value = ""
        End If
        If SpanComboType(3) = "C2/C" Then
            ws.Range("DSH31Shr").Value = tbDSH_2.Text
        Else
            ws.Range("DSH31Shr").Value = ""
        End If

        ' From here wi refers to Wind, not infline.
        wi = xlBook.Worksheets("Wind")
        wi.Range("UWL").Value = tbUWL.Text
        ws = xlBook.Worksheets("DEFINE")
        ws.Range("_DSE1").Value = tbDSE1.Text
        ws.Range("_DSE2").Value = tbDSE2.Text
        ws.Range("_DSE3").Value = tbDSE3.Text
        ws.Range("_DSE4").Value = tbDSE4.Text

        ws = xlBook.Worksheets("SHR")
        ' Warns only for a "C1/C" span, and only when tbShr7 is strictly greater than tbShr4, so
        ' equal values pass. The values are written below regardless.
        If SpanComboType(1) = "C1/C" And Val(tbShr7.Text) > Val(tbShr4.Text) Then
            Errors = "On Loads 5, 't' must be greater than 't1' for Span1"
            MsgBox(Errors, vbOKOnly + vbExclamation, "BRIDGframe")
        End If
        If SpanComboType(2) = "C1/C" And Val(tbShr8.Text) > Val(tbShr5.Text) Then
            Errors = "On Loads 5, 't' must be greater than 't1' for Span2"
            MsgBox(Errors, vbOKOnly + vbExclamation, "BRIDGframe")
        End If
        If SpanComboType(3) = "C1/C" And Val(tbShr9.Text) > Val(tbShr6.Text) Then
            Errors = "On Loads 5, 't' must be greater than 't1' for Span3"
            MsgBox(Errors, vbOKOnly + vbExclamation, "BRIDGframe")
        End If

        ws.Range("_Shr13").Value = tbShr4.Text
        ws.Range("_Shr23").Value = tbShr5.Text
        ws.Range("_Shr33").Value = tbShr6.Text
        ws.Range("Shrt1").Value = tbShr7.Text
        ws.Range("Shrt2").Value = tbShr8.Text
        ws.Range("Shrt3").Value = tbShr9.Text

        ' Span types A and B blank _Shr112, and any other type writes tbShr_10. Spans 2 and 3
        ' repeat this with their own options and boxes.
        If obS1TypeA.Checked Or obS1TypeB.Checked Then
            ws.Range("_Shr112").Value = ""
        Else
            ws.Range("_Shr112").Value = tbShr_10.Text
        End If
        If obS2TypeA.Checked Or obS2TypeB.Checked Then
            ws.Range("_Shr212").Value = ""
        Else
            ws.Range("_Shr212").Value = tbShr_11.Text
        End If
        If obS3TypeA.Checked Or obS3TypeB.Checked Then
            ws.Range("_Shr312").Value = ""
        Else
            ws.Range("_Shr312").Value = tbShr_12.Text
        End If

        ws = xlBook.Worksheets("PCRP")
        ws.Range("FEML1").Value = tbFEML_0.Text
        ws.Range("FEML2").Value = tbFEML_1.Text
        ws.Range("FEML3").Value = tbFEML_2.Text
        ws.Range("FEMR1").Value = tbFEMR_0.Text
        ws.Range("FEMR2").Value = tbFEMR_1.Text
        ws.Range("FEMR3").Value = tbFEMR_2.Text
        ws.Range("_TCF21").Value = tbTCF_3.Text
        ws.Range("_TCF22").Value = tbTCF_4.Text
        ws.Range("_TCF23").Value = tbTCF_5.Text

        ' CF Factors
        If obCCFcalc.Checked Then
            ' In the calculated case the factors are copied cell by cell from DEFINE's CCCF and
            ' CSCF ranges into PCRP and DSHR, so they take whatever DEFINE holds at this moment.
            ' CCFMethod records which source was used.
            wd = xlBook.Worksheets("DEFINE")
            ws = xlBook.Worksheets("PCRP")
            ws.Range("_CCF11").Value = wd.Range("CCCF1").Value
            ws.Range("_CCF12").Value = wd.Range("CCCF2").Value
            ws.Range("_CCF13").Value = wd.Range("CCCF3").Value
            ws.Range("CCFMethod").Value = "Calculated"
            ws = xlBook.Worksheets("DSHR")
            ws.Range("_SCF11").Value = wd.Range("CSCF1").Value
            ws.Range("_SCF12").Value = wd.Range("CSCF2").Value
            ws.Range("_SCF13").Value = wd.Range("CSCF3").Value
        Else
            ' The edited case writes the span boxes tbCCF_3 to _5 and tbSCF_3 to _5 instead.
            ws = xlBook.Worksheets("PCRP")
            ws.Range("_CCF11").Value = tbCCF_3.Text
            ws.Range("_CCF12").Value = tbCCF_4.Text
            ws.Range("_CCF13").Value = tbCCF_5.Text
            ws.Range("CCFMethod").Value = "Edited"
            ws = xlBook.Worksheets("DSHR")
            ws.Range("_SCF11").Value = tbSCF_3.Text
            ws.Range("_SCF12").Value = tbSCF_4.Text
            ws.Range("_SCF13").Value = tbSCF_5.Text
        End If

        ' wd is set to DEFINE again before protection. Excel sheet names are not case sensitive,
        ' so "Dead", "Thermal", "DShr" and "Shr" reach the same sheets that were unprotected as
        ' "DEAD", "THERMAL", "DSHR" and "SHR".
        wd = xlBook.Worksheets("DEFINE")
        wd.Protect(Password:="<sheet-password>")
        xlBook.Worksheets("CONSTR").Protect("<sheet-password>")
        xlBook.Worksheets("Dead").Protect("<sheet-password>")
        xlBook.Worksheets("SIDL").Protect("<sheet-password>")
        xlBook.Worksheets("TruckMP").Protect("<sheet-password>")
        xlBook.Worksheets("TruckU").Protect("<sheet-password>")
        xlBook.Worksheets("Thermal").Protect("<sheet-password>")
        xlBook.Worksheets("DShr").Protect("<sheet-password>")
        xlBook.Worksheets("Wind").Protect("<sheet-password>")
        xlBook.Worksheets("DSett").Protect("<sheet-password>")
        xlBook.Worksheets("Shr").Protect("<sheet-password>")
        xlBook.Worksheets("DCRP").Protect("<sheet-password>")
        xlBook.Worksheets("PCRP").Protect("<sheet-password>")
        xlBook.Worksheets("SIDL2").Protect("<sheet-password>")
        xlBook.Worksheets("infline").Protect("<sheet-password>")
        xlBook.Worksheets("BRAKE").Protect("<sheet-password>")
        xlBook.Worksheets("PED").Protect("<sheet-password>")
        xlBook.Worksheets("ws").Protect("<sheet-password>")

        lbDead1.Text = tbUDLD_0.Text
        lbDead2.Text = tbUDLD_1.Text
        ' Mid(text, 1, 22) keeps at most the first 22 characters. A 30-character description shows
        ' only 22, and a shorter one is shown whole. The first two dead load captions are not
        ' trimmed.
        lbDead3.Text = Mid(tbUDLD_2.Text, 1, 22)
        lbSDead1.Text = Mid(tbSIDLD_0.Text, 1, 22)
        lbSDead2.Text = Mid(tbSIDLD_1.Text, 1, 22)
        lbSDead3.Text = Mid(tbSIDLD_2.Text, 1, 22)
        lbSDead4.Text = Mid(tbSIDLD_3.Text, 1, 22)

        ' The same captions go to a second set of labels, with the same trimming.
        lbDead12.Text = tbUDLD_0.Text
        lbDead22.Text = tbUDLD_1.Text
        lbDead32.Text = Mid(tbUDLD_2.Text, 1, 22)
        lbSDead12.Text = Mid(tbSIDLD_0.Text, 1, 22)
        lbSDead22.Text = Mid(tbSIDLD_1.Text, 1, 22)
        lbSDead32.Text = Mid(tbSIDLD_2.Text, 1, 22)
        lbSDead42.Text = Mid(tbSIDLD_3.Text, 1, 22)

        ' Val gives 0 for a blank or non-numeric increment, and with a fixed vehicle the box may
        ' hold anything. A spacing of 0 or less skips the step count, so AnalysisSteps keeps its
        ' earlier value.
        spacing = Val(tbIncrVehicle.Text)
        DivSuper = wd.Range("DivSuper").Value
        ' lenBridge is the sum of the three span lengths and feeds DS3 below.
        lenBridge = lenS1 + lenS2 + lenS3

        ' Example with BCL625 and spacing 2: Int(11.4 / 2) = Int(5.7) = 5, so NmbrVehicle = 6.
        ' Other trucks, or a spacing of 0 or less, count as one vehicle.
        If obBCL625.Checked And spacing > 0 Then
            NmbrVehicle = Int(11.4 / spacing) + 1
        Else
            NmbrVehicle = 1
        End If
        ' Continuing with spacing 2, lenBridge 60, NmbrSpans 3 and DivSuper 10: DS1 = 8, DS2 =
        ' CShort(11.4) = 11, and DS3 = 50.6 / 2 = 25.3, stored as 25. The bracket is 8 + 11 * 6 /
        ' 2 + 25 * 6 + 4 = 195, giving 3 * 10 * 195 = 5850 steps. The / operator divides in
        ' floating point, so 11 * 6 / 2 is exactly 33.
        If spacing > 0 Then
            DS1 = CShort(16 / spacing)
            DS2 = CShort(22.8 / spacing)
            DS3 = (lenBridge + 29.4 - 38.8) / spacing
            AnalysisSteps = NmbrSpans * DivSuper * (DS1 + DS2 * NmbrVehicle / 2 + DS3 * NmbrVehicle + 4)
        End If
        MySpeed = My.Settings.MySpeed
        If obFixVeh.Checked Then
            lbRunProgress.Text = "Very Little Time Required for Analysis of Fixed Vehicle Location"
        Else
            ' MySpeed comes from the user settings, and below 1 no estimate is shown. Otherwise,
            ' with 5850 steps and MySpeed 2, AnalysisTime = 5850 * 2 / 120000 = 0.0975, which the
            ' format shows as 0.1.
            If MySpeed < 1 Then
                lbRunProgress.Text = "Analysis Speed Index will be Calibrated with this Run"
            Else
                AnalysisTime = AnalysisSteps * MySpeed / 120000
                lbRunProgress.Text = "Estimated Time Required for Analysis = " & Format(AnalysisTime, "####0.0") & "minutes"
            End If
        End If

        ' ModelChanged is set whether or not warnings were raised.
        ModelChanged = True
        ' Errors holds only the last warning raised. Any warning keeps cmdSyncL enabled so the
        ' user can correct the boxes and sync again.
        If Errors = "" Then
            ' Loading is held True while the buttons and tabs change and is cleared at the end of
            ' this branch.
            Loading = True
            cmdSyncL.Enabled = False
            Label3_9.Text = ""
            ' cmdRun2 is enabled only when Valid is "Y" or "R"; cmdRun1 is enabled either way.
            If Valid = "Y" Or Valid = "R" Then
                cmdRun2.Enabled = True
            Else
                cmdRun2.Enabled = False
                MsgBox("Please Register to Enable Detailed Analysis & Complete Results Output", vbOKOnly + vbInformation, "BRIDGfame")
            End If
            cmdRun1.Enabled = True
            ' HideEQ selects tab 15 with cmdSyncL7 disabled. Otherwise the form selects tab 14,
            ' enables cmdSyncL7 and sets a caption naming the current file.
            If HideEQ = True Then
                SSTab1.SelectTab(15)
                Label3_10.Text = ""
                cmdSyncL7.Enabled = False
            Else
                SSTab1.SelectTab(14)
                Label3_10.Text = "Click to Update " & lbFilename.Text
                cmdSyncL7.Enabled = True
            End If
            SSTab1.Focus()
            Loading = False
            Cursor.Current = Cursors.Default
        Else
            Label3_9.Text = "Fix Errors Reported"
        End If
    End Sub

    ''' <summary>
    ''' Copies span 1's values to span 2 and span 3 for each ticked row, and the left abutment's
    ''' values to the right abutment and the other supports. The span count handlers untick and
    ''' hide the boxes of spans not in use; settlement follows the span count as its boxes do.
    ''' </summary>
    Private Sub cmdCopy_Click(sender As Object, e As EventArgs) Handles cmdCopy.Click
        'Construction Loads
        If cbCopy_0.Checked Then
            ' Each span 1 box goes to the same-named box with index plus one for span 2 and plus
            ' two for span 3. For example, tbUCL_0 and tbUCL_3 go to _1 and _4 here and to _2 and
            ' _5 under cbCopy_8, and every group below follows that pattern.
            tbUCL_1.Text = tbUCL_0.Text
            tbUCL_4.Text = tbUCL_3.Text
        End If
        If cbCopy_8.Checked Then
            tbUCL_2.Text = tbUCL_0.Text
            tbUCL_5.Text = tbUCL_3.Text
        End If

        'Shrinkage and Creep Properties
        If cbCopy_3.Checked Then
            ' Only the value of tbDSH_0 is carried over. Whether it lands in DSHR or SHR at sync
            ' depends on each span's own type.
            tbShr5.Text = tbShr4.Text
            tbShr8.Text = tbShr7.Text
            tbShr_11.Text = tbShr_10.Text
            tbDSH_1.Text = tbDSH_0.Text
        End If
        If cbCopy_11.Checked Then
            tbShr6.Text = tbShr4.Text
            tbShr9.Text = tbShr7.Text
            tbShr_12.Text = tbShr_10.Text
            tbDSH_2.Text = tbDSH_0.Text
        End If

        'Shrinkage and Creep Forces
        If cbCopy_4.Checked Then
            tbFEML_1.Text = tbFEML_0.Text
            tbFEMR_1.Text = tbFEMR_0.Text
            tbTCF_4.Text = tbTCF_3.Text
            tbCCF_4.Text = tbCCF_3.Text
            tbSCF_4.Text = tbSCF_3.Text
        End If
        If cbCopy_12.Checked Then
            tbFEML_2.Text = tbFEML_0.Text
            tbFEMR_2.Text = tbFEMR_0.Text
            tbTCF_5.Text = tbTCF_3.Text
            tbCCF_5.Text = tbCCF_3.Text
            tbSCF_5.Text = tbSCF_3.Text
        End If

        'Dead Loads
        If cbCopy_5.Checked Then
            ' Only the load values are copied. The description boxes tbUDLD_ and tbSIDLD_ keep
            ' their own text.
            tbUDL_1.Text = tbUDL_0.Text
            tbUDL_4.Text = tbUDL_3.Text
            tbUDL_7.Text = tbUDL_6.Text
        End If
        If cbCopy_13.Checked Then
            tbUDL_2.Text = tbUDL_0.Text
            tbUDL_5.Text = tbUDL_3.Text
            tbUDL_8.Text = tbUDL_6.Text
        End If

        'Superimposed Dead Loads
        If cbCopy_6.Checked Then
            tbSIDL_1.Text = tbSIDL_0.Text
            tbSIDL_4.Text = tbSIDL_3.Text
            tbSIDL_7.Text = tbSIDL_6.Text
            tbSIDL_10.Text = tbSIDL_9.Text
        End If
        If cbCopy_14.Checked Then
            tbSIDL_2.Text = tbSIDL_0.Text
            tbSIDL_5.Text = tbSIDL_3.Text
            tbSIDL_8.Text = tbSIDL_6.Text
            tbSIDL_11.Text = tbSIDL_9.Text
        End If

        'Soil Pressure from Left to Right Abutment
        If cbCopy20.Checked Then
            ' The left abutment boxes use the even indices 0, 2, 4 and 6, and each right abutment
            ' partner is the next odd index.
            tbSP_1.Text = tbSP_0.Text
            tbSP_3.Text = tbSP_2.Text
            tbSP_5.Text = tbSP_4.Text
            tbSP_7.Text = tbSP_6.Text
        End If

        'Wingwall Loads from Left to Right Abutment
        If cbCopy22.Checked Then
            ' Both wingwall values are overwritten together, so a right abutment edited on its own
            ' is lost when this box is ticked.
            tbRAMoment.Text = tbLAMoment.Text
            tbRAVertical.Text = tbLAVertical.Text
        End If

        'Settlement from Left Abutment to Other Supports
        If cbCopy21.Checked Then
            tbDSE2.Text = tbDSE1.Text
            If NmbrSpans > 1 Then tbDSE3.Text = tbDSE1.Text
            If NmbrSpans = 3 Then tbDSE4.Text = tbDSE1.Text
        End If
    End Sub
End Class
