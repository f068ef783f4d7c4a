' Keeps the bridge-support and span-property inputs of the main form consistent with what the user
' has picked. ShowHidePier shows, hides and blanks pier inputs by connection type (integral,
' rigid, non-integral). It calls SetFree whenever an integral or rigid pier is checked, so fixed
' top joints on non-integral supports are switched to expansion and reported through the shared
' field txtMsg. CheckCombo pairs a span's checked span type with its bridge type in BType and
' stores the resulting code, such as "C1/B", in SpanComboType. ShowHideProperties relabels the
' property inputs from a code of that form read from lbComboType, and UnpostProperties1 refills
' member-length boxes from MemberLengths and resets every PostProperties flag to "N".
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form


    ''PIERS
    ''Shows and hides text boxes when pier deck connection is checked
    Private Sub ShowHidePier(ByRef txtName As String)
        ''If one of the integral piers is checked then:
        If obPierIntL.Checked = True Or obPierIntR.Checked = True Then
            'conditions to vary supports from free to pinned or fixed (horizontal top joint restraint) cases
            SetFree()
            ' SetFree has just freed any fixed non-integral top joint, and it runs on every call
            ' while an integral pier is checked, not only when the box first becomes checked.
            obPierIntPinned.Visible = True
            obPierIntFixed.Visible = True
            ' If neither restraint is selected, pinned becomes the default, so the visible pair
            ' always carries a choice.
            If obPierIntPinned.Checked = False And obPierIntFixed.Checked = False Then
                obPierIntPinned.Checked = True
            End If
        ElseIf obPierIntL.Checked = False And obPierIntR.Checked = False Then
            ' The restraint options are hidden only when both integral piers are unchecked; their
            ' Checked state is kept, so checking a pier again restores the earlier choice.
            obPierIntPinned.Visible = False
            obPierIntFixed.Visible = False
        End If
        'end of conditions to vary supports
        If obPierIntL.Checked = True Then
            tbPierIntLH.Visible = True
            tbPierPilesLH.Visible = True
            tbPierPilesLMI.Visible = True
            cmbLPPname.Visible = True
            tbLPPcount.Visible = True
        Else
            ' Hiding an unchecked side's integral-pier inputs also blanks them, so a stale height,
            ' pile value, pile name or count is not left in the text.
            tbPierIntLH.Visible = False
            tbPierIntLH.Text = ""
            tbPierPilesLH.Visible = False
            tbPierPilesLMI.Visible = False
            tbPierPilesLH.Text = ""
            tbPierPilesLMI.Text = ""
            cmbLPPname.Visible = False
            tbLPPcount.Visible = False
            cmbLPPname.Text = ""
            tbLPPcount.Text = ""
        End If
        If obPierIntR.Checked = True Then
            tbPierIntRH.Visible = True
            tbPierPilesRH.Visible = True
            tbPierPilesRMI.Visible = True
            cmbRPPname.Visible = True
            tbRPPcount.Visible = True
        Else
            tbPierIntRH.Visible = False
            tbPierIntRH.Text = ""
            tbPierPilesRH.Visible = False
            tbPierPilesRMI.Visible = False
            tbPierPilesRH.Text = ""
            tbPierPilesRMI.Text = ""
            cmbRPPname.Visible = False
            tbRPPcount.Visible = False
            cmbRPPname.Text = ""
            tbRPPcount.Text = ""
        End If
        ' Rigid piers follow the same rule. With an integral and a rigid pier both checked,
        ' SetFree runs twice; the second pass finds nothing fixed and shows no second message.
        If obPierRigidL.Checked = True Or obPierRigidR.Checked = True Then
            'conditions to vary supports from free to pinned or fixed (horizontal top joint restraint) cases
            SetFree()
            obPierRigidPinned.Visible = True
            obPierRigidFixed.Visible = True
            ' Pinned is again the default when neither restraint is set.
            If obPierRigidPinned.Checked = False And obPierRigidFixed.Checked = False Then
                obPierRigidPinned.Checked = True
            End If
        ElseIf obPierRigidL.Checked = False And obPierRigidR.Checked = False Then
            obPierRigidPinned.Visible = False
            obPierRigidFixed.Visible = False
        End If
        'end of conditions to vary supports
        If obPierRigidL.Checked = True Then
            tbPierRigidLH.Visible = True
        Else
            tbPierRigidLH.Visible = False
            tbPierRigidLH.Text = ""
        End If
        If obPierRigidR.Checked = True Then
            tbPierRigidRH.Visible = True
        Else
            tbPierRigidRH.Visible = False
            tbPierRigidRH.Text = ""
        End If
        If obPierNonL.Checked = True Then
            obPierNonLeftExp.Visible = True
            obPierNonLeftFixed.Visible = True
            ' For a non-integral pier, expansion is the default: when fixed is not checked,
            ' expansion is forced on and the shear and shoe inputs are shown. A fixed joint hides
            ' them but keeps their text.
            If obPierNonLeftFixed.Checked = True Then
                tbShearNonLP.Visible = False
                tbShoeNonLP.Visible = False
            Else
                obPierNonLeftExp.Checked = True
                tbShearNonLP.Visible = True
                tbShoeNonLP.Visible = True
            End If
        Else
            ' Unchecking a non-integral pier clears both joint buttons, so checking it again
            ' passes through the branch above and starts from expansion.
            obPierNonLeftExp.Visible = False
            obPierNonLeftFixed.Visible = False
            obPierNonLeftExp.Checked = False
            obPierNonLeftFixed.Checked = False
            tbShearNonLP.Visible = False
            tbShearNonLP.Text = ""
            tbShoeNonLP.Visible = False
            tbShoeNonLP.Text = ""
        End If
        If obPierNonR.Checked = True Then
            obPierNonRightExp.Visible = True
            obPierNonRightFixed.Visible = True
            If obPierNonRightFixed.Checked = True Then
                tbShearNonRP.Visible = False
                tbShoeNonRP.Visible = False
            Else
                obPierNonRightExp.Checked = True
                tbShearNonRP.Visible = True
                tbShoeNonRP.Visible = True
            End If
        Else
            obPierNonRightExp.Visible = False
            obPierNonRightFixed.Visible = False
            obPierNonRightExp.Checked = False
            obPierNonRightFixed.Checked = False
            tbShearNonRP.Visible = False
            tbShearNonRP.Text = ""
            tbShoeNonRP.Visible = False
            tbShoeNonRP.Text = ""
        End If
        ' txtName names the support just clicked. Only then is that side's geometry shown:
        ' thickness and width for rectangular, radius for circular, and neither until a shape is
        ' picked. Any other name leaves the panel as it was.
        If txtName = "PierIntL" Or txtName = "PierRigidL" Then
            tbLPierSCount.Visible = True
            obLPierRect.Visible = True
            obLPierCirc.Visible = True
            If obLPierRect.Checked = True Then
                tbLPierThick.Visible = True
                tbLPierWidth.Visible = True
                tbLPierRadius.Visible = False
            ElseIf obLPierCirc.Checked = True Then
                tbLPierThick.Visible = False
                tbLPierWidth.Visible = False
                tbLPierRadius.Visible = True
            Else
                tbLPierThick.Visible = False
                tbLPierWidth.Visible = False
                tbLPierRadius.Visible = False
            End If
        End If
        ' With NmbrSpans = 1 the left geometry is hidden and cleared whatever txtName is, even
        ' right after the branch above showed it. The left pile inertia box, which the integral
        ' branch may have shown, is hidden and blanked too.
        If txtName = "PierNonL" Or NmbrSpans = 1 Then
            tbLPierSCount.Visible = False
            obLPierRect.Visible = False
            tbLPierThick.Visible = False
            tbLPierWidth.Visible = False
            obLPierCirc.Visible = False
            tbLPierRadius.Visible = False
            tbPierPilesLMI.Visible = False
            tbLPierSCount.Text = ""
            obLPierRect.Checked = False
            tbLPierThick.Text = ""
            tbLPierWidth.Text = ""
            obLPierCirc.Checked = False
            tbLPierRadius.Text = ""
            tbPierPilesLMI.Text = ""
        End If
        If txtName = "PierIntR" Or txtName = "PierRigidR" Then
            tbRPierSCount.Visible = True
            obRPierRect.Visible = True
            obRPierCirc.Visible = True
            If obRPierRect.Checked = True Then
                tbRPierThick.Visible = True
                tbRPierWidth.Visible = True
                tbRPierRadius.Visible = False
            ElseIf obRPierCirc.Checked = True Then
                tbRPierThick.Visible = False
                tbRPierWidth.Visible = False
                tbRPierRadius.Visible = True
            Else
                tbRPierThick.Visible = False
                tbRPierWidth.Visible = False
                tbRPierRadius.Visible = False
            End If
        End If
        ' The right side needs at least three spans. With NmbrSpans = 2 the right geometry is
        ' hidden and cleared, while the left stays available because its test is NmbrSpans = 1.
        If txtName = "PierNonR" Or NmbrSpans < 3 Then
            tbRPierSCount.Visible = False
            obRPierRect.Visible = False
            tbRPierThick.Visible = False
            tbRPierWidth.Visible = False
            obRPierCirc.Visible = False
            tbRPierRadius.Visible = False
            tbRPierSCount.Text = ""
            obRPierRect.Checked = False
            tbRPierThick.Text = ""
            tbRPierWidth.Text = ""
            obRPierCirc.Checked = False
            tbRPierRadius.Text = ""
        End If
        ' The modulus defaults to 200000 only when it is empty, so a value typed earlier is kept.
        If obAbutIntL.Checked = True Or obAbutIntR.Checked = True Or obPierIntL.Checked = True Or obPierIntR.Checked = True Then
            tbPilesE.Visible = True
            If tbPilesE.Text = "" Then tbPilesE.Text = "200000"
        Else
            ' Once none of the four integral supports is checked, the modulus is blanked, so the
            ' next integral selection gets the 200000 default again.
            tbPilesE.Visible = False
            tbPilesE.Text = ""
        End If
        ' Pint is a local "Y"/"N" flag set when any integral or rigid pier or abutment is checked.
        ' The four tests only ever set it to "Y", so their order does not matter.
        Dim Pint As String = "N"
        If obPierIntL.Checked = True Or obPierIntR.Checked = True Then
            Pint = "Y"
        End If
        If obPierRigidL.Checked = True Or obPierRigidR.Checked = True Then
            Pint = "Y"
        End If
        If obAbutIntL.Checked = True Or obAbutIntR.Checked = True Then
            Pint = "Y"
        End If
        If obAbutRigidL.Checked = True Or obAbutRigidR.Checked = True Then
            Pint = "Y"
        End If
        ' tbAG7 and tbAG8 are shown while any such support is checked and are blanked when none is
        ' left.
        If Pint = "Y" Then
            tbAG7.Visible = True
            tbAG8.Visible = True
        Else
            tbAG7.Visible = False
            tbAG8.Visible = False
            tbAG7.Text = ""
            tbAG8.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Frees the horizontal top joint of each non-integral abutment and pier that is fixed: each
    ''' one is switched to expansion and its shear and shoe inputs are shown. txtMsg is the
    ''' form-level field naming the support changed. Each test overwrites it, so when several
    ''' change, the message names only the last in the order left abutment, right abutment, left
    ''' pier, right pier. No message appears when nothing was fixed.
    ''' </summary>
    Private Sub SetFree()
        txtMsg = ""
        If obAbutNonLeftFixed.Checked = True Then
            obAbutNonLeftFixed.Checked = False
            obAbutNonLeftExp.Checked = True
            tbShearNonLA.Visible = True
            tbShoeNonLA.Visible = True
            txtMsg = "Left Non-integral Abutment"
        End If
        If obAbutNonRightFixed.Checked = True Then
            obAbutNonRightFixed.Checked = False
            obAbutNonRightExp.Checked = True
            tbShearNonRA.Visible = True
            tbShoeNonRA.Visible = True
            txtMsg = "Right Non-integral Abutment"
        End If
        If obPierNonLeftFixed.Checked = True Then
            obPierNonLeftFixed.Checked = False
            obPierNonLeftExp.Checked = True
            tbShearNonLP.Visible = True
            tbShoeNonLP.Visible = True
            txtMsg = "Left Non-integral Pier"
        End If
        If obPierNonRightFixed.Checked = True Then
            obPierNonRightFixed.Checked = False
            obPierNonRightExp.Checked = True
            tbShearNonRP.Visible = True
            tbShoeNonRP.Visible = True
            txtMsg = "Right Non-integral Pier"
        End If
        If txtMsg <> "" Then
            VB.MsgBox("Horizontal Top Joint for " & txtMsg & "Changed to Free", MsgBoxStyle.Information, "BRIDGframe")
        End If
    End Sub
    ''' <summary>
    ''' Works like SetFree, but ThisSupport names one support to leave fixed: "AbutNonLeft",
    ''' "AbutNonRight", "PierNonLeft" or "PierNonRight", compared as exact text. Any other string
    ''' frees them all. For example, ThisSupport = "PierNonLeft" with the left pier and the right
    ''' abutment both fixed frees only the abutment and reports it.
    ''' </summary>
    Private Sub SetFree2(ByRef ThisSupport As String)
        txtMsg = ""
        If obAbutNonLeftFixed.Checked = True And ThisSupport <> "AbutNonLeft" Then
            obAbutNonLeftFixed.Checked = False
            obAbutNonLeftExp.Checked = True
            tbShearNonLA.Visible = True
            tbShoeNonLA.Visible = True
            txtMsg = "Left Non-integral Abutment"
        End If
        If obAbutNonRightFixed.Checked = True And ThisSupport <> "AbutNonRight" Then
            obAbutNonRightFixed.Checked = False
            obAbutNonRightExp.Checked = True
            tbShearNonRA.Visible = True
            tbShoeNonRA.Visible = True
            txtMsg = "Right Non-integral Abutment"
        End If
        If obPierNonLeftFixed.Checked = True And ThisSupport <> "PierNonLeft" Then
            obPierNonLeftFixed.Checked = False
            obPierNonLeftExp.Checked = True
            tbShearNonLP.Visible = True
            tbShoeNonLP.Visible = True
            txtMsg = "Left Non-integral Pier"
        End If
        If obPierNonRightFixed.Checked = True And ThisSupport <> "PierNonRight" Then
            obPierNonRightFixed.Checked = False
            obPierNonRightExp.Checked = True
            tbShearNonRP.Visible = True
            tbShoeNonRP.Visible = True
            txtMsg = "Right Non-integral Pier"
        End If
        If txtMsg <> "" Then
            VB.MsgBox("Horizontal Top Joint for " & txtMsg & "Changed to Free", MsgBoxStyle.Information, "BRIDGframe")
        End If
    End Sub

    ''' <summary>
    ''' Checks that the type checked for span Span may go with the bridge type in BType(Span - 1)
    ''' and returns the code "spantype/bridgetype". For example, obS2TypeC1 checked with BType(1) =
    ''' "B" gives "C1/B", stored in SpanComboType(2). BType is zero-based, while SpanComboType is
    ''' indexed from 1.
    ''' </summary>
    Public Function CheckCombo(ByRef Span As Short) As String
        Dim S As String, FailType As String
        S = ""
        ' An empty bridge type for the span returns "" at once, with no message, and SpanComboType
        ' is left unchanged. And does not short-circuit, so BType(0) to BType(2) are all read on
        ' each call.
        If Span = 1 And BType(0) = "" Then
            Return S
        ElseIf Span = 2 And BType(1) = "" Then
            Return S
        ElseIf Span = 3 And BType(2) = "" Then
            Return S
        Else
            ' S starts as "Invalid" and each allowed pair below overwrites it. A pair not listed,
            ' such as span type A with bridge type A, or C3 with C, stays invalid. A Span outside
            ' 1 to 3 matches nothing and also stays invalid.
            S = "Invalid"
        End If
        ' The allowed pairs are: A and B only with C, C1 and C2 with A, B or C, and C3 only with
        ' B.
        If Span = 1 Then
            If obS1TypeA.Checked = True And BType(0) = "C" Then
                S = "A/C"
            End If
            If obS1TypeB.Checked = True And BType(0) = "C" Then
                S = "B/C"
            End If
            If obS1TypeC1.Checked = True And BType(0) = "A" Then
                S = "C1/A"
            End If
            If obS1TypeC1.Checked = True And BType(0) = "B" Then
                S = "C1/B"
            End If
            If obS1TypeC1.Checked = True And BType(0) = "C" Then
                S = "C1/C"
            End If
            If obS1TypeC2.Checked = True And BType(0) = "A" Then
                S = "C2/A"
            End If
            If obS1TypeC2.Checked = True And BType(0) = "B" Then
                S = "C2/B"
            End If
            If obS1TypeC2.Checked = True And BType(0) = "C" Then
                S = "C2/C"
            End If
            If obS1TypeC3.Checked = True And BType(0) = "B" Then
                S = "C3/B"
            End If
        ElseIf Span = 2 Then
            If obS2TypeA.Checked = True And BType(1) = "C" Then
                S = "A/C"
            End If
            If obS2TypeB.Checked = True And BType(1) = "C" Then
                S = "B/C"
            End If
            If obS2TypeC1.Checked = True And BType(1) = "A" Then
                S = "C1/A"
            End If
            If obS2TypeC1.Checked = True And BType(1) = "B" Then
                S = "C1/B"
            End If
            If obS2TypeC1.Checked = True And BType(1) = "C" Then
                S = "C1/C"
            End If
            If obS2TypeC2.Checked = True And BType(1) = "A" Then
                S = "C2/A"
            End If
            If obS2TypeC2.Checked = True And BType(1) = "B" Then
                S = "C2/B"
            End If
            If obS2TypeC2.Checked = True And BType(1) = "C" Then
                S = "C2/C"
            End If
            If obS2TypeC3.Checked = True And BType(1) = "B" Then
                S = "C3/B"
            End If
        ElseIf Span = 3 Then
            If obS3TypeA.Checked = True And BType(2) = "C" Then
                S = "A/C"
            End If
            If obS3TypeB.Checked = True And BType(2) = "C" Then
                S = "B/C"
            End If
            If obS3TypeC1.Checked = True And BType(2) = "A" Then
                S = "C1/A"
            End If
            If obS3TypeC1.Checked = True And BType(2) = "B" Then
                S = "C1/B"
            End If
            If obS3TypeC1.Checked = True And BType(2) = "C" Then
                S = "C1/C"
            End If
            If obS3TypeC2.Checked = True And BType(2) = "A" Then
                S = "C2/A"
            End If
            If obS3TypeC2.Checked = True And BType(2) = "B" Then
                S = "C2/B"
            End If
            If obS3TypeC2.Checked = True And BType(2) = "C" Then
                S = "C2/C"
            End If
            If obS3TypeC3.Checked = True And BType(2) = "B" Then
                S = "C3/B"
            End If
        End If
        If S = "Invalid" Then
            ' This tests C3 only on the span being checked, so the C3 text appears only when that
            ' span has C3 checked.
            If (Span = 1 And obS1TypeC3.Checked = True) Or (Span = 2 And obS2TypeC3.Checked = True) Or (Span = 3 And obS3TypeC3.Checked = True) Then
                FailType = "Span Type C3 May Only be Combined with Bridge Type B"
            Else
                FailType = "Span Types A or B May NOT be Combined with Bridge Types A or B"
                FailType = FailType & vbCr & " see clause 3.9.3 and Table 5.1"
            End If
            ' For example, span 2 with A checked and BType(1) = "A" shows the A/B rule, the clause
            ' reference, then "Span 2 Breaks this Rule". SpanComboType keeps its earlier value and
            ' "Invalid" is still returned for the caller.
            FailType = FailType & vbCr & "Span " & Format(Span, "#") & " Breaks this Rule"
            VB.MsgBox(FailType, MsgBoxStyle.Exclamation, "BRIDGframe")
        Else
            ' Only a valid code is stored, in the slot for its span; slot 0 is never written here.
            If Span = 1 Then
                SpanComboType(1) = S
            ElseIf Span = 2 Then
                SpanComboType(2) = S
            ElseIf Span = 3 Then
                SpanComboType(3) = S
            End If
        End If
        ' The result is therefore "", "Invalid" or a combination code.
        CheckCombo = S
    End Function

    ''' <summary>
    ''' Adapts the span-property inputs to the code in lbComboType. A last letter of A or B (the
    ''' bridge type) gives slab inputs without a section picker; the full codes C1/C, C2/C, A/C and
    ''' B/C give girder inputs. Any other text, such as "Invalid", changes no labels and only resets
    ''' the enabled state. Editing depends on the form field MyMember.
    ''' </summary>
    Public Sub ShowHideProperties(ByVal Member As Short)
        Dim spantext As String
        Dim wQopen(3) As Boolean
        ' Enabling everything first means each call starts editable, so inputs locked for another
        ' member are unlocked again when MyMember is 1.
        tbGG8.Enabled = True
        tbGG_5.Enabled = True
        tbGG_6.Enabled = True
        tbGG_7.Enabled = True
        tbSG2.Enabled = True
        tbSG1.Enabled = True
        tbSG4.Enabled = True
        tbSG7.Enabled = True
        tbSG8.Enabled = True

        'Span Properties
        spantext = lbComboType.Text
        ' The last character is the bridge type, so "C2/A" gives "A". A slab of type A takes no
        ' area, inertia or neutral-axis values, so those boxes are hidden and cleared along with
        ' the composite-only boxes.
        If VB.Right(spantext, 1) = "A" Then
            lbGG10.Text = "Superstructure Width as per cl.5.5.2 (cm):"
            lbGG11.Text = "Deck Depth (cm):"
            lbGG2.Text = ""
            comboSS.Visible = False
            cmdCustom.Visible = False
            obSteelSections.Visible = False
            obConcreteSections.Visible = False
            Label1_29.Text = ""
            tbGG8.Visible = False
            tbGG8.Text = ""
            lbGG3.Text = "Slab Depth (cm):"
            lbGG4.Text = ""
            tbGG_2.Visible = False
            tbGG_2.Text = ""
            lbGG5.Text = ""
            tbGG_3.Visible = False
            tbGG_3.Text = ""
            lbGG6.Text = ""
            tbGG_4.Visible = False
            tbGG_4.Text = ""
            lbGG7.Text = "Slab Concrete ""f'c""(MPa):"
            lbGG8.Text = "Slab Concrete Density (kg/m³):"
            tbGG_6.Visible = True
            ' Mid(spantext, 1, 2) is the span type: "C1/A" shows the transfer-strength box, while
            ' "C2/A" hides and blanks it.
            If Mid(spantext, 1, 2) = "C1" Then
                lbGG9.Text = "Slab Concrete at Transfer ""f'ci""(MPa):"
                tbGG_7.Visible = True
            Else
                lbGG9.Text = ""
                tbGG_7.Visible = False
                tbGG_7.Text = ""
            End If
            lbGG11.Visible = False
            tbSG4.Visible = False
            tbSG4.Text = ""
            Label1_36.Visible = False
            tbSG7.Visible = False
            tbSG7.Text = ""
            Label1_37.Visible = False
            tbSG8.Visible = False
            tbSG8.Text = ""
            lbGG12.Visible = True
            tbSG2.Visible = True
        ElseIf VB.Right(spantext, 1) = "B" Then
            lbGG10.Text = "Superstructure Width as per cl.5.5.2 (cm):"
            lbGG11.Text = "Deck Depth (cm):"
            lbGG2.Text = ""
            comboSS.Visible = False
            cmdCustom.Visible = False
            obSteelSections.Visible = False
            obConcreteSections.Visible = False
            Label1_29.Text = ""
            tbGG8.Visible = False
            tbGG8.Text = ""
            lbGG3.Text = "Slab Depth (cm):"
            lbGG4.Text = "Area of Slab ""Ag"" (cm²):"
            tbGG_2.Visible = True
            lbGG5.Text = "Moment of Inertia of Slab ""Ig"" (cm^4):"
            tbGG_3.Visible = True
            lbGG6.Text = "Slab NA to Slab Bottom ""yb"" (cm):"
            tbGG_4.Visible = True
            lbGG7.Text = "Slab Concrete ""f'c""(MPa):"
            lbGG8.Text = "Slab Concrete Density (kg/m³):"
            tbGG_6.Visible = True
            If Mid(spantext, 1, 2) = "C1" Or Mid(spantext, 1, 2) = "C3" Then
                lbGG9.Text = "Slab Concrete at Transfer ""f'ci""(MPa):"
                tbGG_7.Visible = True
            Else
                lbGG9.Text = ""
                tbGG_7.Visible = False
                tbGG_7.Text = ""
            End If
            lbGG11.Visible = False
            tbSG4.Visible = False
            tbSG4.Text = ""
            Label1_36.Visible = False
            tbSG7.Visible = False
            tbSG7.Text = ""
            Label1_37.Visible = False
            tbSG8.Visible = False
            tbSG8.Text = ""
            lbGG12.Visible = True
            tbSG2.Visible = True
        ElseIf spantext = "C1/C" Or spantext = "C2/C" Then
            lbGG12.Text = "Deck Width ""B"" (cm):"
            lbGG10.Text = "Composite Deck Width as per cl.5.5.2 (cm):"
            lbGG11.Text = "Composite Deck Depth (cm):"
            Label1_29.Text = "Name / Designation:"
            cmdCustom.Visible = False
            obSteelSections.Visible = False
            If spantext = "C2/C" Then
                comboSS.Visible = False
                obConcreteSections.Visible = False
            Else
                comboSS.Visible = True
                obConcreteSections.Visible = True
            End If
            lbGG2.Text = "Number of Girders:"
            tbGG8.Visible = True
            lbGG3.Text = "Girder Depth ""dg"" (cm):"
            lbGG4.Text = "Area of Single Girder ""Ag"" (cm²):"
            tbGG_2.Visible = True
            lbGG5.Text = "Moment of Inertia of Single Girder ""Ig"" (cm^4):"
            tbGG_3.Visible = True
            lbGG6.Text = "Naked Girder NA to Girder Bottom ""yb"" (cm):"
            tbGG_4.Visible = True
            lbGG7.Text = "Girder Concrete ""f'c""(MPa):"
            lbGG8.Text = "Girder Concrete Density (kg/m³):"
            tbGG_6.Visible = True
            If Mid(spantext, 1, 2) = "C1" Then
                lbGG9.Text = "Girder Concrete at Transfer ""f'ci""(MPa):"
                tbGG_7.Visible = True
            Else
                lbGG9.Text = ""
                tbGG_7.Visible = False
                tbGG_7.Text = ""
            End If
            lbGG11.Visible = True
            tbSG4.Visible = True
            Label1_36.Visible = True
            tbSG7.Visible = True
            Label1_37.Visible = True
            tbSG8.Visible = True
            lbGG12.Visible = False
            tbSG2.Visible = False
            tbSG2.Text = ""
        ElseIf spantext = "A/C" Or spantext = "B/C" Then
            lbGG10.Text = "Composite Deck Width as per cl.5.5.2 (cm):"
            lbGG11.Text = "Composite Deck Depth (cm):"
            Label1_29.Text = "Name / Designation:"

            comboSS.Visible = True
            obSteelSections.Visible = True
            cmdCustom.Visible = True
            obConcreteSections.Visible = False

            lbGG2.Text = "Number of Girders"
            tbGG8.Visible = True
            lbGG3.Text = "Girder Depth ""dg"" (cm):"
            lbGG4.Text = "Area of Single Girder ""Ag"" (cm²):"
            tbGG_2.Visible = True
            lbGG5.Text = "Moment of Inertia of Single Girder ""Ig"" (cm^4):"
            tbGG_3.Visible = True
            lbGG6.Text = "Naked Girder NA to Girder Bottom ""yb"" (cm):"
            tbGG_4.Visible = True
            lbGG7.Text = "Young's Modulus of Steel ""Es"" (MPa):"
            lbGG8.Text = ""
            tbGG_6.Visible = False
            tbGG_6.Text = ""
            lbGG9.Text = ""
            tbGG_7.Visible = False
            tbGG_7.Text = ""
            lbGG11.Visible = True
            tbSG4.Visible = True
            lbGG12.Visible = False
            tbSG2.Visible = False
            tbSG2.Text = ""
            If spantext = "A/C" Then
                Label1_36.Visible = False
                tbSG7.Visible = False
                Label1_37.Visible = False
                tbSG8.Visible = False
            Else
                Label1_36.Visible = True
                tbSG7.Visible = True
                Label1_37.Visible = True
                tbSG8.Visible = True
            End If
        End If

        ' Any member other than 1 sees these inputs locked, so they can be edited only while
        ' MyMember is 1.
        If MyMember <> 1 Then
            tbGG8.Enabled = False
            tbGG_5.Enabled = False
            tbGG_6.Enabled = False
            tbGG_7.Enabled = False
            tbSG2.Enabled = False
            tbSG1.Enabled = False
            tbSG4.Enabled = False
            tbSG7.Enabled = False
            tbSG8.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Refills the text boxes in gbMemberLengths from MemberLengths and then marks all 3 by 7
    ''' PostProperties entries "N". A box's Tag gives its indices: the first character is i and the
    ''' last is j, so a Tag such as "23" gives i = 2 and j = 3. A box is shown, filled, given a 3D
    ''' border and crimson text when j is within NmbrMembers(i); otherwise it is hidden and its text
    ''' is left alone.
    ''' </summary>
    Private Sub UnpostProperties1()
        Dim FoundCtl As System.Windows.Forms.Control
        Dim i, j As Short, ThisTag As String
        'unposts items from lengths form
        For Each FoundCtl In gbMemberLengths.Controls
            If TypeOf FoundCtl Is System.Windows.Forms.TextBox Then
                ' With Option Strict Off, the Tag object is converted to a string at run time.
                ThisTag = FoundCtl.Tag
                j = Val(VB.Right(ThisTag, 1))
                i = Val(VB.Left(ThisTag, 1))
                If NmbrMembers(i) < j Then
                    FoundCtl.Visible = False
                Else
                    FoundCtl.Visible = True
                    FoundCtl.Text = MemberLengths(i, j)
                    CType(FoundCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    FoundCtl.ForeColor = System.Drawing.Color.Crimson
                End If
            End If
        Next FoundCtl
        ' Each span and member pair is reset to "N", and the loops reuse i and j from the control
        ' scan above.
        For i = 1 To 3
            For j = 1 To 7
                PostProperties(i, j) = "N"
            Next j
        Next i
    End Sub
    
End Class
