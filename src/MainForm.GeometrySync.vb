' Copies the geometry tab of the form into the Excel model workbook and checks it in one pass when
' the geometry sync button is clicked. If results are already present, the user must agree to
' clear them first. The needed worksheets are then unprotected, and project details, span lengths
' and types, abutment and pier choices and skew are written to named ranges; each failed check
' goes to SynchGError with its message. The shared BType and NmbrSpans values set here decide
' which combination and division options are enabled and whether earthquake input is shown. Any
' run-time error jumps to a handler that restores the cursor and form, reports the error and may
' end the program.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' With Option Strict Off, text boxes are assigned straight to Single variables and cells. A
    ''' text that cannot convert raises error 13, which the handler reports with whatever check
    ''' message myError holds at that moment.
    ''' </summary>
    Private Sub cmdSyncG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncG.Click
		
		'Define all Variables
        Dim myError As String
        ' firstError starts empty and is passed to every SynchGError call; whatever it holds at
        ' the end is what Label3_2 shows when a check has failed.
        Dim firstError As String = ""
        Dim myMessage As String
        Dim Errors As Boolean
		' Single variables start at 0, so a span whose text box is empty adds nothing to the total
		' length.
		Dim LenSpan1, LenSpan2, LenSpan3, LenSpanT As Single
        Dim response As Short
		
		On Error GoTo cmdSyncG_Click_Error


        'reset worksheet
        If (wd.Range("ResultsStatus", System.Reflection.Missing.Value).Value = "Filled") Then
            response = MsgBox("Excel Workbook Must Be Cleared to Continue?", MsgBoxStyle.OkCancel, "BRIDGframe")
            If response = MsgBoxResult.Ok Then
                ' The form is hidden while the BlankResults workbook macro and ClearLoads run and
                ' is shown again afterwards. The error handler also calls Show, so a failure here
                ' does not leave the form hidden.
                Me.Hide()
                ' wd is set to DEFINE here, and every later wd write goes to that sheet.
                wd = xlBook.Worksheets("DEFINE")
                wd.Unprotect("YOUR_SHEET_PASSWORD")
                xlBook.Application.Run("Define.BlankResults")
                Call ClearLoads()
                wd.Protect("YOUR_SHEET_PASSWORD")

                Me.Show()
            Else
                Exit Sub
            End If
        End If

        'calculate total beam length
        'first find relevant spans
        Dim nspty As Short

        ' Each sheet written below is unprotected first, because a write to a protected cell
        ' raises an error and jumps to the handler.
        wd2 = xlBook.Worksheets("Define2")
        wd2.Unprotect("YOUR_SHEET_PASSWORD")

        wt = xlBook.Worksheets("Thermal")
        wt.Unprotect("YOUR_SHEET_PASSWORD")

        ws = xlBook.Worksheets("ws")
        ws.Unprotect("YOUR_SHEET_PASSWORD")

        wi = xlBook.Worksheets("infline")
        wi.Unprotect("YOUR_SHEET_PASSWORD")

        wsf = xlBook.Worksheets("ws-f1")
        wsf.Unprotect("YOUR_SHEET_PASSWORD")

        wf = xlBook.Worksheets("FRACTIONS")
        wf.Unprotect("YOUR_SHEET_PASSWORD")

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Errors = False
        BlankGVariables()

        ' Project details are copied as plain text with no checks.
        wd.Range("PName").Value = tbProject_0.Text
        wd.Range("PNumber").Value = tbProject_1.Text
        wd.Range("PClient").Value = tbProject_2.Text
        wd.Range("PFirm").Value = tbProject_3.Text
        wd.Range("PDesigner").Value = tbProject_4.Text
        wd.Range("PDate").Value = tbProject_5.Text

        ' myError is set before each check so the handler can name the field whose conversion
        ' failed. Example: span 1 text "abc" gives Val 0, so the check fails and the cell gets
        ' "0.000". Assigning "abc" to LenSpan1 then raises error 13, which is shown with this
        ' message.
        myError = "Length of Span 1 is INVALID"
        If Val(tbSpanLen_0.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
        ' Val reads leading digits only and Format pads to three decimals, so "12.5m" is written
        ' as "12.500".
        wd.Range("LenSpan1").Value = Format(Val(tbSpanLen_0.Text), "####0.000")

        'Establish span lengths from relevant spans
        If (tbSpanLen_0.Text <> "") Then
            LenSpan1 = tbSpanLen_0.Text
        End If
        ' The span count comes from the option buttons: three if obSpans3 is checked, else two if
        ' obSpans2 is checked, else one. So nspty is always 1, 2 or 3 below.
        If (obSpans3.Checked = True) Then
            nspty = 3
            'Checks
            myError = "Length of Span 2 is INVALID"
            If Val(tbSpanLen_1.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("LenSpan2").Value = Format(Val(tbSpanLen_1.Text), "####0.000")
            If (tbSpanLen_1.Text <> "") Then
                LenSpan2 = tbSpanLen_1.Text
            End If

            myError = "Length of Span 3 is INVALID"
            If Val(tbSpanLen_2.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("LenSpan3").Value = Format(Val(tbSpanLen_2.Text), "####0.000")
            If (tbSpanLen_2.Text <> "") Then
                LenSpan3 = tbSpanLen_2.Text
            End If
            ' Example: spans of 12.5, 15 and 12.5 give LenSpanT = 40, which is written to F14 on
            ' the infline sheet.
            LenSpanT = LenSpan1 + LenSpan2 + LenSpan3
        Else
            If (obSpans2.Checked = True) Then
                nspty = 2
                'Checks
                myError = "Length of Span 2 is INVALID"
                If Val(tbSpanLen_1.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LenSpan2").Value = Format(Val(tbSpanLen_1.Text), "####0.000")
                If (tbSpanLen_1.Text <> "") Then
                    LenSpan2 = tbSpanLen_1.Text
                End If

                LenSpanT = LenSpan1 + LenSpan2
            Else
                LenSpanT = LenSpan1
                nspty = 1
            End If
        End If
        wi.Range("F14").Value = LenSpanT
        ' All nine bridge-type flag cells on ws-f1 are blanked first. After the per-span choices
        ' below, each span in use then has at most one of its A, B and C cells set to "1".
        wsf.Range("S1A").Value = "" 'ws-f1!S1A
        wsf.Range("S1B").Value = "" 'ws-f1!S1B
        wsf.Range("S1C").Value = "" 'ws-f1!S1C
        wsf.Range("S2A").Value = "" 'ws-f1!S2A
        wsf.Range("S2B").Value = "" 'ws-f1!S2B
        wsf.Range("S2C").Value = "" 'ws-f1!S2C
        wsf.Range("S3A").Value = "" 'ws-f1!S3A
        wsf.Range("S3B").Value = "" 'ws-f1!S3B
        wsf.Range("S3C").Value = "" 'ws-f1!S3C

        ' Fraction cells of spans beyond the span count are blanked, their bridge type is marked
        ' "*" and their BType entry is emptied. A two-span bridge clears span 3; a single span
        ' clears spans 2 and 3.
        If (nspty = 2) Or (nspty = 1) Then
            wf.Range("S3F1").Value = "" 'FRACTIONS!S3F1
            wf.Range("S3F2").Value = "" 'FRACTIONS!S3F2
            wf.Range("S3F3").Value = "" 'FRACTIONS!S3F3
            wf.Range("S3F4").Value = "" 'FRACTIONS!S3F4
            wd.Range("BType3").Value = "*" 'define!BType3
            ' Emptying BType for a span that is not in use keeps a type left from an earlier sync
            ' from counting in the mixed-type test further down.
            BType(2) = ""
        End If
        'for single span bridge only
        If (nspty = 1) Then
            wf.Range("S2F1").Value = "" 'FRACTIONS!S2F1
            wf.Range("S2F2").Value = "" 'FRACTIONS!S2F2
            wf.Range("S2F3").Value = "" 'FRACTIONS!S2F3
            wf.Range("S2F4").Value = "" 'FRACTIONS!S2F4
            wd.Range("BType2").Value = "*" 'define!BType2
            BType(1) = ""
        End If
        ' FRACTIONS gets no more writes in this method, so it is protected as soon as the unused
        ' spans are cleared.
        wf.Protect("YOUR_SHEET_PASSWORD")

        ' NmbrSpans is the shared span count read by the mixed-type test and the earthquake logic
        ' below; the DEFINE sheet gets its own copy.
        NmbrSpans = nspty
        wd.Range("NmbrSpans").Value = nspty
        'Span 1 Definitions
        If obS1TypeA.Checked Then
            wd.Range("SType1").Value = "Type A"
            ' Each span type is stored twice: as text on DEFINE and as a code on ws, where Type A
            ' to C3 map to 1 to 5. Cells D3, D4 and D5 hold spans 1, 2 and 3.
            ws.Range("D3").Value = "1"
        Else
            If obS1TypeB.Checked Then
                wd.Range("SType1").Value = "Type B"
                ws.Range("D3").Value = "2"
            Else
                If obS1TypeC1.Checked Then
                    wd.Range("SType1").Value = "Type C1"
                    ws.Range("D3").Value = "3"
                Else
                    If obS1TypeC2.Checked Then
                        wd.Range("SType1").Value = "Type C2"
                        ws.Range("D3").Value = "4"
                    Else
                        If obS1TypeC3.Checked Then
                            wd.Range("SType1").Value = "Type C3"
                            ws.Range("D3").Value = "5"
                        Else
                            myError = "Span Type for Span 1 is NOT Set"
                            Errors = SynchGError(myError, firstError)
                        End If 'S1C3
                    End If 'S1C2
                End If 'S1C1
            End If 'S1B
        End If 'S1A
        'Bridge Type
        If obB1TypeA.Checked Then
            ' BType(0) to BType(2) hold the bridge type letters of spans 1 to 3. The matching
            ' ws-f1 flag and DEFINE cell are set in step with them.
            BType(0) = "A"
            wsf.Range("S1A").Value = "1"
            wd.Range("BType1").Value = "A"
        Else
            If obB1TypeB.Checked Then
                BType(0) = "B"
                wsf.Range("S1B").Value = "1"
                wd.Range("BType1").Value = "B"
            Else
                If obB1TypeC.Checked Then
                    BType(0) = "C"
                    wsf.Range("S1C").Value = "1"
                    wd.Range("BType1").Value = "C"
                Else
                    myError = "Bridge Type for Span 1 is NOT Set"
                    Errors = SynchGError(myError, firstError)
                End If 'OB1TypeC
            End If 'OB1TypeB
        End If 'OB1TypeA 
        'Span 2 Definitions
        If nspty > 1 Then
            If obS2TypeA.Checked Then
                wd.Range("SType2").Value = "Type A"
                ws.Range("D4").Value = "1"
            Else
                If obS2TypeB.Checked Then
                    wd.Range("SType2").Value = "Type B"
                    ws.Range("D4").Value = "2"
                Else
                    If obS2TypeC1.Checked Then
                        wd.Range("SType2").Value = "Type C1"
                        ws.Range("D4").Value = "3"
                    Else
                        If obS2TypeC2.Checked Then
                            wd.Range("SType2").Value = "Type C2"
                            ws.Range("D4").Value = "4"
                        Else
                            If obS2TypeC3.Checked Then
                                wd.Range("SType2").Value = "Type C3"
                                ws.Range("D4").Value = "5"
                            Else
                                myError = "Span Type for Span 2 is NOT Set"
                                Errors = SynchGError(myError, firstError)
                            End If 'S2C3
                        End If 'S2C2
                    End If 'S2C1
                End If 'S2B
            End If 'S2A
            'Bridge Type
            If obB2TypeA.Checked Then
                BType(1) = "A"
                wsf.Range("S2A").Value = "1"
                wd.Range("BType2").Value = "A"
            Else
                If obB2TypeB.Checked Then
                    BType(1) = "B"
                    wsf.Range("S2B").Value = "1"
                    wd.Range("BType2").Value = "B"
                Else
                    If obB2TypeC.Checked Then
                        BType(1) = "C"
                        wsf.Range("S2C").Value = "1"
                        wd.Range("BType2").Value = "C"
                    Else
                        myError = "Bridge Type for Span 2 is NOT Set"
                        Errors = SynchGError(myError, firstError)
                    End If 'OB2TypeC
                End If 'OB2TypeB
            End If 'OB2TypeA
            ' OverLPier is written only for two or more spans: an empty cell when obGirderLPC is
            ' checked, otherwise 1.
            If obGirderLPC.Checked Then
                ws.Range("OverLPier").Value = ""
            Else
                ws.Range("OverLPier").Value = 1
            End If
        End If

        If nspty = 3 Then
            'Span 3 Definitions
            If obS3TypeA.Checked Then
                wd.Range("SType3").Value = "Type A"
                ws.Range("D5").Value = "1"
            Else
                If obS3TypeB.Checked Then
                    wd.Range("SType3").Value = "Type B"
                    ws.Range("D5").Value = "2"
                Else
                    If obS3TypeC1.Checked Then
                        wd.Range("SType3").Value = "Type C1"
                        ws.Range("D5").Value = "3"
                    Else
                        If obS3TypeC2.Checked Then
                            wd.Range("SType3").Value = "Type C2"
                            ws.Range("D5").Value = "4"
                        Else
                            If obS3TypeC3.Checked Then
                                wd.Range("SType3").Value = "Type C3"
                                ws.Range("D5").Value = "5"
                            Else
                                myError = "Span Type for Span 3 is NOT Set"
                                Errors = SynchGError(myError, firstError)
                            End If 'S3C3
                        End If 'S3C2
                    End If 'S3C1
                End If 'S3B
            End If 'S3A
            'Bridge Type
            If obB3TypeA.Checked Then
                BType(2) = "A"
                wsf.Range("S3A").Value = "1"
                wd.Range("BType3").Value = "A"
            Else
                If obB3TypeB.Checked Then
                    BType(2) = "B"
                    wsf.Range("S3B").Value = "1"
                    wd.Range("BType3").Value = "B"
                Else
                    If obB3TypeC.Checked Then
                        BType(2) = "C"
                        wsf.Range("S3C").Value = "1"
                        wd.Range("BType3").Value = "C"
                    Else
                        myError = "Bridge Type for Span 3 is NOT Set"
                        Errors = SynchGError(myError, firstError)
                    End If 'OB3TypeC
                End If 'OB3TypeB
            End If 'OB3TypeA
        End If
        ' This test runs for every span count. Combinations 1 & 2 are enabled unless A or B is
        ' mixed with C, which disables them and warns the user. If every span in use is A or B,
        ' the division options are disabled. If no span is A or B, one division option per set is
        ' enabled, depending on whether factors are used.
        cmdCombinations.Enabled = True
        cmdComb2Run.Enabled = True
        ' Example: two spans of types A and C. The outer test holds because BType(0) is "A", but
        ' the two-span branch needs both spans to be A or B, so the else branch disables both
        ' combination commands and warns. Three spans of type C fail the outer test, so one
        ' division option per set is enabled.
        If (BType(0) = "A") Or (BType(1) = "A") Or (BType(2) = "A") Or (BType(0) = "B") Or (BType(1) = "B") Or (BType(2) = "B") Then
            If (NmbrSpans = 1) Then
                obDivRem.Enabled = False
                obDivAll.Enabled = False
                obDivRem2.Enabled = False
                obDivAll2.Enabled = False
            ElseIf (NmbrSpans = 2) And ((BType(0) = "A") Or (BType(0) = "B")) And ((BType(1) = "A") Or (BType(1) = "B")) Then
                obDivRem.Enabled = False
                obDivAll.Enabled = False
                obDivRem2.Enabled = False
                obDivAll2.Enabled = False
            ElseIf (NmbrSpans = 3) And ((BType(0) = "A") Or (BType(0) = "B")) And ((BType(1) = "A") Or (BType(1) = "B")) And ((BType(2) = "A") Or (BType(2) = "B")) Then
                obDivRem.Enabled = False
                obDivAll.Enabled = False
                obDivRem2.Enabled = False
                obDivAll2.Enabled = False
            Else
                cmdCombinations.Enabled = False
                cmdComb2Run.Enabled = False
                myMessage = "Design Includes Mixed Bridge Types"
                myMessage = myMessage & vbCr & "Combinations 1 & 2 Disabled"
                MsgBox(myMessage, MsgBoxStyle.Exclamation, "BRIDGframe")
            End If
        Else
            ' This branch only enables options; it never disables the other option of each pair.
            If obUseFactors.Checked = True Then
                obDivRem.Enabled = True
            Else
                obDivAll.Enabled = True
            End If
            If obUseFactors2.Checked = True Then
                obDivRem2.Enabled = True
            Else
                obDivAll2.Enabled = True
            End If
        End If
        If nspty = 3 Then
            ' OverRPier follows the same rule as OverLPier but only for three spans, since only
            ' then is there a right pier.
            If obGirderRPC.Checked Then
                ws.Range("OverRPier").Value = ""
            Else
                ws.Range("OverRPier").Value = 1
            End If

        End If
        ' ws-f1 is protected here because all of its flag cells have now been written.
        wsf.Protect("YOUR_SHEET_PASSWORD")

        'Left Abutment
        If obAbutIntL.Checked Then
            ' An integral left abutment needs a positive height and a positive pile length. Both
            ' are written as typed, not formatted like the span lengths.
            ws.Range("AbutIntLeft").Value = 1
            myError = "Length of Left Abutment is INVALID"
            If Val(tbAbutIntLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("LenAbutLeft").Value = tbAbutIntLH.Text
            myError = "Length of Left Abutment Piles is INVALID"
            If Val(tbAbutPilesLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("LAPilesL").Value = tbAbutPilesLH.Text
        Else
            If obAbutRigidL.Checked Then
                myError = "Length of Left Abutment is INVALID"
                If Val(tbAbutRigidLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LenAbutLeft").Value = tbAbutRigidLH.Text
                ws.Range("AbutRigidLeft").Value = 1
            Else
                If obAbutNonL.Checked Then
                    ' A non-integral abutment takes its shear and shoe values without any check.
                    ' The expansion option writes 1 and any other choice writes 2.
                    wd.Range("ShearLA").Value = tbShearNonLA.Text
                    wd.Range("SPTL1").Value = tbShoeNonLA.Text
                    If obAbutNonLeftExp.Checked Then
                        ws.Range("AbutNonLeft").Value = 1
                    Else
                        ws.Range("AbutNonLeft").Value = 2
                    End If
                Else
                    myError = "Incomplete Definition of Left Abutment"
                    Errors = SynchGError(myError, firstError)
                End If 'ABUT NON L
            End If 'ABUT RIG L
        End If 'ABUT INT L

        'Right Abutment
        If obAbutIntR.Checked Then
            ws.Range("AbutIntRight").Value = 1
            myError = "Length of Right Abutment is INVALID"
            If Val(tbAbutIntRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("LenAbutRight").Value = tbAbutIntRH.Text

            myError = "Length of Right Abutment Piles is INVALID"
            If Val(tbAbutPilesRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
            wd.Range("RAPilesL").Value = tbAbutPilesRH.Text
        Else
            If obAbutRigidR.Checked Then
                myError = "Length of Right Abutment is INVALID"
                If Val(tbAbutRigidRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LenAbutRight").Value = tbAbutRigidRH.Text
                ws.Range("AbutRigidRight").Value = 1
            Else
                If obAbutNonR.Checked Then
                    wd.Range("ShearRA").Value = tbShearNonRA.Text
                    ' The right abutment's shoe value goes to the right-shoe cell of the last
                    ' span; for example, SPTR3 when there are three spans.
                    If nspty = 1 Then wd.Range("SPTR1").Value = tbShoeNonRA.Text
                    If nspty = 2 Then wd.Range("SPTR2").Value = tbShoeNonRA.Text
                    If nspty = 3 Then wd.Range("SPTR3").Value = tbShoeNonRA.Text
                    If obAbutNonRightExp.Checked Then
                        ws.Range("AbutNonRight").Value = 1
                    Else
                        ws.Range("AbutNonRight").Value = 2
                    End If
                Else
                    myError = "Incomplete Definition of Right Abutment"
                    Errors = SynchGError(myError, firstError)
                End If 'ABUT NON R
            End If 'ABUT RIG R
        End If 'ABUT INT R

        ' Both abutments share one pile fixity cell, so it is written once if either abutment is
        ' integral: 1 for pinned, otherwise 2.
        If obAbutIntL.Checked Or obAbutIntR.Checked Then
            If obAbutIntPinned.Checked Then
                ws.Range("AbutIntPiles").Value = 1
            Else
                ws.Range("AbutIntPiles").Value = 2
            End If
        End If

        ' Rigid abutment legs must have one of three options: fixed writes 1, pinned writes 2 and
        ' free writes 3. Having none selected is an error.
        If obAbutRigidL.Checked Or obAbutRigidR.Checked Then
            If obAbutRigidFixed.Checked Then
                ws.Range("AbutRigidLegs").Value = 1
            Else
                If obAbutRigidPinned.Checked Then
                    ws.Range("AbutRigidLegs").Value = 2
                Else
                    If obAbutRigidFree.Checked Then
                        ws.Range("AbutRigidLegs").Value = 3
                    Else
                        myError = "Abutment Rigid Legs Option Not Selected"
                        Errors = SynchGError(myError, firstError)
                    End If
                End If
            End If
        End If

        ' This runs after both abutment blocks. So when the left abutment is integral or rigid, it
        ' also blanks ShearRA and the last span's right shoe cell, overwriting values written
        ' above for a non-integral right abutment.
        If obAbutIntL.Checked Or obAbutRigidL.Checked Then
            wd.Range("ShearLA").Value = ""
            wd.Range("SPTL1").Value = ""
            wd.Range("ShearRA").Value = ""
            If nspty = 1 Then wd.Range("SPTR1").Value = ""
            If nspty = 2 Then wd.Range("SPTR2").Value = ""
            If nspty = 3 Then wd.Range("SPTR3").Value = ""
        End If

        'Pier Left
        If obPierIntL.Checked Then
            ws.Range("PierIntLeft").Value = 1
        End If
        If obPierIntR.Checked Then
            ws.Range("PierIntRight").Value = 1
        End If
        If obPierIntL.Checked Or obPierIntR.Checked Then
            If obPierIntPinned.Checked Then
                ws.Range("PierIntPiles").Value = 1
            Else
                ws.Range("PierIntPiles").Value = 2
            End If
        End If

        'Left Pier
        If obPierNonL.Checked Then
            wd.Range("ShearLP").Value = tbShearNonLP.Text
            If nspty > 1 Then
                ' A non-integral left pier sits between spans 1 and 2, so its shoe value fills
                ' both the right shoe of span 1 and the left shoe of span 2.
                wd.Range("SPTR1").Value = tbShoeNonLP.Text
                wd.Range("SPTL2").Value = tbShoeNonLP.Text
            End If
            If obPierNonLeftExp.Checked Then
                ws.Range("PierNonLeft").Value = 1
            Else
                ws.Range("PierNonLeft").Value = 2
            End If
        End If

        'Right Pier
        If obPierNonR.Checked Then
            wd.Range("ShearRP").Value = tbShearNonRP.Text
            ' A non-integral right pier fills SPTR2 and SPTL3 in the same way, and these are
            ' written whatever the span count.
            wd.Range("SPTR2").Value = tbShoeNonRP.Text
            wd.Range("SPTL3").Value = tbShoeNonRP.Text
            If obPierNonRightExp.Checked Then
                ws.Range("PierNonRight").Value = 1
            Else
                ws.Range("PierNonRight").Value = 2
            End If
        End If

        If obPierRigidL.Checked Then
            ws.Range("PierRigidLeft").Value = 1
        End If

        If obPierRigidR.Checked Then
            ws.Range("PierRigidRight").Value = 1
        End If
        If obPierRigidL.Checked Or obPierRigidR.Checked Then
            If obPierRigidFixed.Checked Then
                ws.Range("PierRigidLegs").Value = 1
            Else
                ws.Range("PierRigidLegs").Value = 2
            End If
        End If

        ' The left pier is checked only for two or more spans, and the right pier only for three.
        ' A non-integral pier passes with no length check, while a pier with no option chosen is
        ' an error.
        If nspty > 1 Then
            If obPierIntL.Checked Then
                myError = "Length of Left Pier is INVALID"
                If Val(tbPierIntLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LenPierLeft").Value = tbPierIntLH.Text
                myError = "Length of Left Pier Piles is INVALID"
                If Val(tbPierPilesLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LPPilesL").Value = tbPierPilesLH.Text
            Else
                If obPierRigidL.Checked Then
                    myError = "Length of Left Pier is INVALID"
                    If Val(tbPierRigidLH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                    wd.Range("LenPierLeft").Value = tbPierRigidLH.Text
                Else
                    If obPierNonL.Checked Then
                    Else
                        myError = "Incomplete Definition of Left Pier"
                        Errors = SynchGError(myError, firstError)
                    End If 'PIER NON L
                End If 'PIER RIG L
            End If 'PIER INT L
        End If
        If nspty = 3 Then
            If obPierIntR.Checked Then
                myError = "Length of Right Pier is INVALID"
                If Val(tbPierIntRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("LenPierRight").Value = tbPierIntRH.Text
                myError = "Length of Right Pier Piles is INVALID"
                If Val(tbPierPilesRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                wd.Range("RPPilesL").Value = tbPierPilesRH.Text
            Else
                If obPierRigidR.Checked Then
                    myError = "Length of Right Pier is INVALID"
                    If Val(tbPierRigidRH.Text) * 1 <= 0 Then Errors = SynchGError(myError, firstError)
                    wd.Range("LenPierRight").Value = tbPierRigidRH.Text
                Else
                    If obPierNonR.Checked Then
                    Else
                        myError = "Incomplete Definition of Right Pier"
                        Errors = SynchGError(myError, firstError)
                    End If 'PIER NON R
                End If 'PIER RIG R
            End If 'PIER INT R
        End If '3 SPAN

        ' The skew text is written before it is checked, so a value outside 0 to 45 still reaches
        ' the sheet. Text that Val reads as 0, such as an empty box, passes the check.
        wd.Range("SkewDegrees").Value = tbSkewDegrees.Text
        If Val(tbSkewDegrees.Text) < 0 Or Val(tbSkewDegrees.Text) > 45 Then
            myError = "Skew Degrees Must be between 0 and 45"
            Errors = SynchGError(myError, firstError)
        End If

        ' These four sheets are protected again before the form state is reset; infline is
        ' reopened below for one more write.
        wd.Protect("YOUR_SHEET_PASSWORD")
        wd2.Protect("YOUR_SHEET_PASSWORD")
        ws.Protect("YOUR_SHEET_PASSWORD")
        wi.Protect("YOUR_SHEET_PASSWORD")

        ' Loading is held True only while the combination label, current member and posted counts
        ' are reset.
        Loading = True

        lbComboType.Text = ""
        CurrentMember = ""
        nmbrPosted = 0
        nmbrFPosted = 0

        Loading = False

        'test for a fixed support
        Dim sump As Short
        ' sump becomes 1 if any integral or rigid support is chosen. Only when every support is
        ' non-integral must at least one of them be set as fixed. Example: all four non-integral
        ' supports set to expansion leave sump at 0 and raise "One Support Must be Fixed".
        sump = 0
        If obAbutIntL.Checked Then sump = 1
        If obAbutIntR.Checked Then sump = 1
        If obAbutRigidL.Checked Then sump = 1
        If obAbutRigidR.Checked Then sump = 1
        If obPierIntL.Checked Then sump = 1
        If obPierIntR.Checked Then sump = 1
        If obPierRigidL.Checked Then sump = 1
        If obPierRigidR.Checked Then sump = 1
        If sump = 0 Then
            If obAbutNonLeftFixed.Checked Then sump = 1
            If obAbutNonRightFixed.Checked Then sump = 1
            If obPierNonLeftFixed.Checked Then sump = 1
            If obPierNonRightFixed.Checked Then sump = 1
            If sump = 0 Then
                myError = "One Support Must be Fixed"
                Errors = SynchGError(myError, firstError)
            End If
        End If

        'hide ground motion
        If obAbutNonL.Checked Then
            HideEQ = True
            HideEQ2 = False
            If NmbrSpans = 2 Then
                If obPierNonL.Checked = False Then
                    HideEQ2 = True
                    HideEQ = False
                End If
            ElseIf NmbrSpans = 3 Then
                ' For three spans, one pier that is not non-integral is enough to switch from
                ' HideEQ to HideEQ2. A single span always keeps HideEQ True here.
                If obPierNonL.Checked = False Or obPierNonR.Checked = False Then
                    HideEQ2 = True
                    HideEQ = False
                End If
            End If 'NmbrSpans
            If HideEQ2 Then
                ' Fields are emptied as well as hidden, so no earlier value stays in them.
                tbQuake1.Text = ""
                tbQuake1.Visible = False
                tbQuake1b.Text = ""
                tbQuake1b.Visible = False
                tbQuake4.Text = ""
                tbQuake4.Visible = False
                tbEQ11a.Text = ""
                tbEQ11a.Visible = False
                tbEQ11b.Text = ""
                tbEQ11b.Visible = False
                tbEQ12a.Text = ""
                tbEQ12a.Visible = False
                tbEQ12b.Text = ""
                tbEQ12b.Visible = False
            Else
                tbQuake1.Visible = True
                tbQuake1b.Visible = True
                tbQuake4.Visible = True
                tbEQ11a.Visible = True
                tbEQ11b.Visible = True
                tbEQ12a.Visible = True
                tbEQ12b.Visible = True
            End If
        Else
            ' When the left abutment is not non-integral, earthquake input is always shown and
            ' analysis stays on, whatever the piers or right abutment are.
            HideEQ = False
            tbQuake1.Visible = True
            tbQuake1b.Visible = True
            tbQuake4.Visible = True
            tbEQ11a.Visible = True
            tbEQ11b.Visible = True
            tbEQ12a.Visible = True
            tbEQ12b.Visible = True
        End If

        ' infline was protected above, so it is unprotected again and wi is fetched again before
        ' DoEQAnalysis is written.
        xlBook.Worksheets("infline").Unprotect("YOUR_SHEET_PASSWORD")
        wi = xlBook.Worksheets("infline")
        ' When HideEQ is True, earthquake analysis is turned off: the output box is unchecked,
        ' DoEQAnalysis gets 0, and the earthquake group and its sync command are disabled.
        ' Otherwise all of these are turned on and 1 is written.
        If HideEQ Then
            cbEQout.Enabled = False
            cbEQout.Checked = False
            wi.Range("DoEQAnalysis").Value = 0
            gbEarthquake.Enabled = False
            Label3_10.Text = ""
            cmdSyncL7.Enabled = False
        Else
            cbEQout.Enabled = True
            cbEQout.Checked = True
            wi.Range("DoEQAnalysis").Value = 1
            gbEarthquake.Enabled = True
            Label3_10.Text = "Click to Update " & lbFilename.Text
            cmdSyncL7.Enabled = True
        End If
        xlBook.Worksheets("infline").Protect("YOUR_SHEET_PASSWORD")

        ' If any check failed, the first failed message is shown and the sync button stays
        ' enabled. Only a clean pass marks the model as changed and moves to the fourth tab.
        If Errors Then
            Label3_2.Text = firstError
        Else
            ModelChanged = True
            cmdSyncG.Enabled = False
            Label3_0.Text = ""
            Label3_2.Text = ""
            SSTab1.SelectTab(3)
        End If
        ' Focus and the cursor reset happen on both outcomes.
        SSTab1.Focus()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Exit Sub

cmdSyncG_Click_Error:

        ' The cursor is reset and the form shown again in case the error came while the form was
        ' hidden during the results clear.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Show()
        Select Case Err.Number

            ' This error number shows the not-found message and leaves at once, without protecting
            ' the sheets again.
            Case -2147417848

                MsgBox("Model Speadsheet NOT Found")
                Exit Sub

            ' Error 13 is the VB type-mismatch code raised by the implicit conversions above. The
            ' message shown is the last check message put in myError, and execution then falls
            ' through to protect the sheets again.
            Case 13

                MsgBox(myError, MsgBoxStyle.Exclamation, "BRIDGframe")

            ' Any other error reports its number and description, and End then stops the whole
            ' application.
            Case Else
                myMessage = "Error Number (cmdSyncG) " & Err.Number & " " & Err.Description
                myMessage = myMessage & vbCr & "BRIDGframe will now End"
                MsgBox(myMessage, MsgBoxStyle.Exclamation, "BRIDGframe")
                End

        End Select

        ' These lines are reached only after error 13, and only these four sheets are protected
        ' again here.
        wd.Protect("YOUR_SHEET_PASSWORD")
        wd2.Protect("YOUR_SHEET_PASSWORD")
        ws.Protect("YOUR_SHEET_PASSWORD")
        wi.Protect("YOUR_SHEET_PASSWORD")

    End Sub
End Class
