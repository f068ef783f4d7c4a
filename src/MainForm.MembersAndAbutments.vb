' Keeps the form's span, member and abutment inputs consistent with the chosen span count and
' abutment types, showing the boxes that apply and blanking the ones that do not. ShowHideMembers
' drives the member-length boxes from the shared NmbrMembers and MemberLengths arrays. When a
' model is loaded, it also writes the member counts to the DEFINE worksheet and resets the
' in-memory data of spans that are dropped. ShowHideAbut pairs the left and right abutment option
' buttons, then sets the visibility of the abutment, pile, stiffness and load boxes from the
' resulting checked states.
Option Explicit On
Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "BRIDGFrame form variables"

#End Region

    ''' <summary>
    ''' Text box shown and hidden together with the abutment geometry boxes in ShowHideAbut; it is
    ''' hidden but its text is not cleared when the abutment section is hidden.
    ''' </summary>
    Public WithEvents tbOCR As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Span is "1", "2" or "3"; any other value leaves the span boxes unchanged and writes nothing
    ''' to the sheet, though the member-length loop still runs. Member data lives in
    ''' NmbrMembers(span) and MemberLengths/MemberSections(span, member), with members 1 to 7.
    ''' </summary>
    Private Sub ShowHideMembers(ByRef Span As String)
        On Error GoTo ProcErr
        Dim SpCont As System.Windows.Forms.Control
        Dim SpContName As String
        Dim SpanName As String
        Dim MemberNumber As Short
        Dim MemCount As Short
        Dim MemberSpan As Short
        Dim ErrString As String

        ''''''''''''''''''''''''CONTROLS''''''''''''''''''''''''''''''''''''''''
        If Span = "1" Then
            ' Dropping to one span blanks the span 2 and 3 boxes as well as hiding them, so stale
            ' entries cannot reappear later.
            tbS2Members.Visible = False
            tbS3Members.Visible = False
            tbS2Members.Text = ""
            tbS3Members.Text = ""
            tbProfile2.Visible = False
            tbProfile2.Text = ""
            tbProfile3.Visible = False
            tbProfile3.Text = ""
        ElseIf Span = "2" Then
            tbS2Members.Visible = True
            tbS3Members.Visible = False
            tbS3Members.Text = ""
            tbProfile2.Visible = True
            tbProfile3.Visible = False
            tbProfile3.Text = ""
        ElseIf Span = "3" Then
            tbS2Members.Visible = True
            tbS3Members.Visible = True
            tbProfile2.Visible = True
            tbProfile3.Visible = True
        End If
        ' Each member-length box is shown only when its member number is within the current count
        ' for its span, and it is refilled from MemberLengths.
        For Each SpCont In gbMemberLengths.Controls
            If TypeOf SpCont Is TextBox Then
                SpContName = SpCont.Tag
                ' The Tag holds the span in its first character and the member in its last; for
                ' example, Tag "23" gives span 2, member 3, and that box is shown only while
                ' NmbrMembers(2) is at least 3.
                MemberNumber = Val(Strings.Right(SpContName, 1))
                MemberSpan = Val(Strings.Left(SpContName, 1))
                If NmbrMembers(MemberSpan) >= MemberNumber Then
                    SpCont.Visible = True
                    SpCont.Text = MemberLengths(MemberSpan, MemberNumber)
                    DirectCast(SpCont, TextBox).BorderStyle = BorderStyle.Fixed3D
                    SpCont.ForeColor = Color.Crimson
                Else
                    SpCont.Visible = False
                End If
            End If
        Next SpCont
        ' The loop hides the first box of an added span that has no members yet, so it is shown
        ' here, after the loop.
        If (Span = "2" Or Span = "3") And NmbrMembers(2) = 0 Then tbML21.Visible = True
        If Span = "3" And NmbrMembers(3) = 0 Then tbML31.Visible = True
        ' Worksheet writes and the resetting of member data for dropped spans happen only for a
        ' loaded model; otherwise only the form controls change.
        If FileStatus = "Loaded" Then
            ' The sheet is unprotected before any range is written and protected again at the end,
            ' so every write below must stay between those two calls.
            wd = xlBook.Worksheets("DEFINE")
            wd.Activate()
            ' Unprotect the worksheet before making changes
            wd.Unprotect("<worksheet-password>")
            ' One span: the counts for spans 2 and 3 are zeroed both in memory and on the sheet,
            ' and their profiles, lengths and sections are cleared for all seven members.
            If Span = "1" Then
                wd.Range("Members1").Value = NmbrMembers(1)
                NmbrMembers(2) = 0
                wd.Range("Members2").Value = 0
                NmbrMembers(3) = 0
                wd.Range("Members3").Value = 0
                Profiles(2) = ""
                Profiles(3) = ""
                For MemCount = 1 To 7
                    MemberLengths(2, MemCount) = ""
                    MemberSections(2, MemCount) = 0
                    MemberLengths(3, MemCount) = ""
                    MemberSections(3, MemCount) = 0
                Next MemCount
                wd.Range("GirderCount2").Value = ""
                wd.Range("GirderName2").Value = ""
                wd.Range("SlabProfile2").Value = ""
                BlankSpan(2, 0)       'Blank out Spans 2-7
                wd.Range("GirderCount3").Value = ""
                wd.Range("GirderName3").Value = ""
                wd.Range("SlabProfile3").Value = ""
                BlankSpan(3, 0)       'Blank out Spans 3-7
            ElseIf Span = "2" Then
                wd.Range("Members1").Value = NmbrMembers(1)
                ' A span that has just been added starts with one member, matching the first box
                ' that is forced visible above.
                If NmbrMembers(2) = 0 Then
                    NmbrMembers(2) = 1
                    wd.Range("Members2").Value = 1
                Else
                    wd.Range("Members2").Value = NmbrMembers(2)
                End If
                ' Going from three spans to two discards all of span 3's data.
                NmbrMembers(3) = 0
                wd.Range("Members3").Value = 0
                Profiles(3) = ""
                For MemCount = 1 To 7
                    MemberLengths(3, MemCount) = ""
                    MemberSections(3, MemCount) = 0
                Next MemCount
                wd.Range("GirderCount3").Value = ""
                wd.Range("GirderName3").Value = ""
                wd.Range("SlabProfile3").Value = ""
                BlankSpan(3, 0)       'Blank out Spans 3-7
            ElseIf Span = "3" Then
                ' Three spans keeps existing data and only raises a zero count to one for spans 2
                ' and 3, so no member data is cleared here.
                wd.Range("Members1").Value = NmbrMembers(1)
                If NmbrMembers(2) = 0 Then
                    NmbrMembers(2) = 1
                    wd.Range("Members2").Value = 1
                Else
                    wd.Range("Members2").Value = NmbrMembers(2)
                End If
                If NmbrMembers(3) = 0 Then
                    NmbrMembers(3) = 1
                    wd.Range("Members3").Value = 1
                Else
                    wd.Range("Members3").Value = NmbrMembers(3)
                End If
            End If
            wd.Protect("<worksheet-password>")
        End If
        Exit Sub

ProcErr:
        ' Error 91 (an object not set, such as a missing workbook) shows a message and returns.
        ' Every other error shows its number and description and then ends the whole program.
        Select Case Err.Number
            Case 91         'Excel Spreadsheet Workbook Not Found

                MsgBox("Spreadsheet Model NOT Found", MsgBoxStyle.Critical, "BRIDGframe")
                Exit Sub
        End Select
        ErrString = "Error Number (ShowHideMembers) " & CStr(Err.Number) & " " & Err.Description
        ErrString = ErrString & vbCr & "BRIDGframe will now End"
        MsgBox(ErrString, MsgBoxStyle.Exclamation, "BRIDGframe")
        End
    End Sub
    ''' <summary>
    ''' txtName names the abutment option that was just chosen. The first block pairs the two ends,
    ''' and everything after sets visibility from the resulting checked states, so the pairing must
    ''' run first.
    ''' </summary>
    Private Sub ShowHideAbut(ByRef txtName As String)
        Dim SpanEnd As String = ""

        If txtName = "AbutIntL" Or txtName = "AbutRigidL" Then
            ' Choosing an integral or rigid abutment at one end turns a non-integral opposite end
            ' into the same type. For example, AbutIntL with the right end non-integral checks the
            ' integral right option and unchecks the non-integral one.
            SpanEnd = "C"
            If obAbutNonR.Checked Then
                If txtName = "AbutIntL" Then
                    obAbutIntR.Checked = True
                Else
                    obAbutRigidR.Checked = True
                End If
                obAbutNonR.Checked = False
            End If
        ElseIf txtName = "AbutIntR" Or txtName = "AbutRigidR" Then
            SpanEnd = "C"
            If obAbutNonL.Checked Then
                If txtName = "AbutIntR" Then
                    obAbutIntL.Checked = True
                Else
                    obAbutRigidL.Checked = True
                End If
                obAbutNonL.Checked = False
            End If
        ElseIf txtName = "AbutNonL" Then
            ' Choosing a non-integral abutment at one end turns an integral or rigid opposite end
            ' non-integral and unchecks all three rigid end conditions.
            SpanEnd = "N"
            If obAbutIntR.Checked Or obAbutRigidR.Checked Then
                obAbutNonR.Checked = True
                obAbutIntR.Checked = False
                obAbutRigidR.Checked = False
                obAbutRigidFixed.Checked = False
                obAbutRigidFree.Checked = False
                obAbutRigidPinned.Checked = False
            End If
        ElseIf txtName = "AbutNonR" Then
            SpanEnd = "N"
            If obAbutIntL.Checked Or obAbutRigidL.Checked Then
                obAbutNonL.Checked = True
                obAbutIntL.Checked = False
                obAbutRigidL.Checked = False
                obAbutRigidFixed.Checked = False
                obAbutRigidFree.Checked = False
                obAbutRigidPinned.Checked = False
            End If
        End If

        ' With any integral end checked, pinned is picked as the default when neither pinned nor
        ' fixed is set, so one end condition is always selected.
        If obAbutIntL.Checked Or obAbutIntR.Checked Then
            SetFree()
            obAbutIntPinned.Visible = True
            obAbutIntFixed.Visible = True
            If obAbutIntPinned.Checked = False And obAbutIntFixed.Checked = False Then _
                obAbutIntPinned.Checked = True
        Else
            obAbutIntPinned.Visible = False
            obAbutIntFixed.Visible = False
        End If

        If obAbutIntL.Checked Then
            tbAbutIntLH.Visible = True
            tbAbutPilesLH.Visible = True
            tbAbutPilesLMI.Visible = True
            cmbLAPname.Visible = True
            tbLAPcount.Visible = True
        Else
            ' Turning an end away from integral blanks its height and pile entries as well as
            ' hiding them.
            tbAbutIntLH.Visible = False
            tbAbutIntLH.Text = ""
            tbAbutPilesLH.Visible = False
            tbAbutPilesLMI.Visible = False
            tbAbutPilesLH.Text = ""
            tbAbutPilesLMI.Text = ""
            cmbLAPname.Visible = False
            tbLAPcount.Visible = False
            cmbLAPname.Text = ""
            tbLAPcount.Text = ""
        End If

        If obAbutIntR.Checked Then
            tbAbutIntRH.Visible = True
            tbAbutPilesRH.Visible = True
            tbAbutPilesRMI.Visible = True
            cmbRAPname.Visible = True
            tbRAPcount.Visible = True
        Else
            tbAbutIntRH.Visible = False
            tbAbutIntRH.Text = ""
            tbAbutPilesRH.Visible = False
            tbAbutPilesRMI.Visible = False
            tbAbutPilesRH.Text = ""
            tbAbutPilesRMI.Text = ""
            cmbRAPname.Visible = False
            tbRAPcount.Visible = False
            cmbRAPname.Text = ""
            tbRAPcount.Text = ""
        End If

        If obAbutRigidL.Checked = True Or obAbutRigidR.Checked = True Then
            SetFree()
            obAbutRigidPinned.Visible = True
            obAbutRigidFixed.Visible = True
            ' The free end condition is offered only for a single span. With more spans, its
            ' visibility is left as it was.
            If NmbrSpans = 1 Then obAbutRigidFree.Visible = True
        Else
            obAbutRigidPinned.Visible = False
            obAbutRigidFixed.Visible = False
            obAbutRigidFree.Visible = False
        End If

        If obAbutRigidL.Checked Then
            tbAbutRigidLH.Visible = True
        Else
            tbAbutRigidLH.Visible = False
            tbAbutRigidLH.Text = ""
        End If

        If obAbutRigidR.Checked Then
            tbAbutRigidRH.Visible = True
        Else
            tbAbutRigidRH.Visible = False
            tbAbutRigidRH.Text = ""
        End If

        If obAbutNonL.Checked Then
            obAbutNonLeftExp.Visible = True
            obAbutNonLeftFixed.Visible = True
            ' A non-integral end defaults to the expansion option unless fixed is already chosen.
            ' The shear and shoe boxes are shown only for expansion.
            If obAbutNonLeftFixed.Checked = True Then
                tbShearNonLA.Visible = False
                tbShoeNonLA.Visible = False
            Else
                obAbutNonLeftExp.Checked = True
                tbShearNonLA.Visible = True
                tbShoeNonLA.Visible = True
            End If
        Else
            obAbutNonLeftExp.Visible = False
            obAbutNonLeftFixed.Visible = False
            obAbutNonLeftExp.Checked = False
            obAbutNonLeftFixed.Checked = False
            tbShearNonLA.Visible = False
            tbShearNonLA.Text = ""
            tbShoeNonLA.Visible = False
            tbShoeNonLA.Text = ""
        End If

        If obAbutNonR.Checked Then
            obAbutNonRightExp.Visible = True
            obAbutNonRightFixed.Visible = True
            If obAbutNonRightFixed.Checked = True Then
                tbShearNonRA.Visible = False
                tbShoeNonRA.Visible = False
            Else
                obAbutNonRightExp.Checked = True
                tbShearNonRA.Visible = True
                tbShoeNonRA.Visible = True
            End If
        Else
            obAbutNonRightExp.Visible = False
            obAbutNonRightFixed.Visible = False
            obAbutNonRightExp.Checked = False
            obAbutNonRightFixed.Checked = False
            tbShearNonRA.Visible = False
            tbShearNonRA.Text = ""
            tbShoeNonRA.Visible = False
            tbShoeNonRA.Text = ""
        End If

        ' SpanEnd is "C" after an integral or rigid choice and "N" after a non-integral one. Any
        ' other txtName leaves it empty, which takes the Else branch and hides and blanks all the
        ' abutment section and spring boxes.
        If SpanEnd = "C" Then
            tbLAbutSCount.Visible = True
            ' A rectangular section shows thickness and width. The second thickness is hidden when
            ' that end is integral, and a circular section shows only the radius.
            If obLAbutRect.Checked = True Then
                tbLAbutThick.Visible = True
                If obAbutIntL.Checked = True Then
                    tbLAbutThickB.Visible = False
                Else
                    tbLAbutThickB.Visible = True
                End If
                tbLAbutWidth.Visible = True
                tbLAbutRadius.Visible = False
            ElseIf obLAbutCirc.Checked Then
                tbLAbutRadius.Visible = True
                tbLAbutThick.Visible = False
                tbLAbutThickB.Visible = False
                tbLAbutWidth.Visible = False
            Else
                tbLAbutThick.Visible = False
                tbLAbutWidth.Visible = False
                tbLAbutThickB.Visible = False
                tbLAbutRadius.Visible = False
            End If
            tbRAbutSCount.Visible = True
            If obRAbutRect.Checked = True Then
                tbRAbutThick.Visible = True
                If obAbutIntR.Checked = True Then
                    tbRAbutThickB.Visible = False
                Else
                    tbRAbutThickB.Visible = True
                End If
                tbRAbutWidth.Visible = True
                tbRAbutRadius.Visible = False
            ElseIf obRAbutCirc.Checked Then
                tbRAbutThick.Visible = False
                tbRAbutThickB.Visible = False
                tbRAbutWidth.Visible = False
                tbRAbutRadius.Visible = True
            Else
                tbRAbutThick.Visible = False
                tbRAbutThickB.Visible = False
                tbRAbutWidth.Visible = False
                tbRAbutRadius.Visible = False
            End If
            obLAbutRect.Visible = True
            obRAbutRect.Visible = True
            obLAbutCirc.Visible = True
            obRAbutCirc.Visible = True
            tbAG7.Visible = True
            tbAG8.Visible = True
            tbSP_0.Visible = True
            tbSP_1.Visible = True
            tbSP_2.Visible = True
            tbSP_3.Visible = True
            tbSP_4.Visible = True
            tbSP_5.Visible = True
            tbSP_6.Visible = True
            tbSP_7.Visible = True
            tbIntAngle.Visible = True
            tbIntDen.Visible = True
            tbExtAngle.Visible = True
            tbExtDen.Visible = True
            tbOCR.Visible = True
        Else
            tbLAbutSCount.Visible = False
            tbLAbutThick.Visible = False
            tbLAbutThickB.Visible = False
            tbLAbutWidth.Visible = False
            tbLAbutRadius.Visible = False
            tbRAbutSCount.Visible = False
            tbRAbutThick.Visible = False
            tbRAbutThickB.Visible = False
            tbRAbutWidth.Visible = False
            tbRAbutRadius.Visible = False
            obLAbutRect.Visible = False
            obRAbutRect.Visible = False
            obLAbutCirc.Visible = False
            obRAbutCirc.Visible = False
            ' tbAG7 and tbAG8 are hidden and blanked here only when the non-integral left pier or
            ' single-span option is checked; otherwise they keep their current state.
            If obPierNonL.Checked Or obSpans1.Checked Then
                tbAG7.Visible = False
                tbAG8.Visible = False
                tbAG7.Text = ""
                tbAG8.Text = ""
            End If
            tbLAbutSCount.Text = ""
            tbLAbutThick.Text = ""
            tbLAbutThickB.Text = ""
            tbLAbutWidth.Text = ""
            tbLAbutRadius.Text = ""
            tbRAbutSCount.Text = ""
            tbRAbutThick.Text = ""
            tbRAbutThickB.Text = ""
            tbRAbutWidth.Text = ""
            tbRAbutRadius.Text = ""
            tbSP_0.Visible = False
            tbSP_1.Visible = False
            tbSP_2.Visible = False
            tbSP_3.Visible = False
            tbSP_4.Visible = False
            tbSP_5.Visible = False
            tbSP_6.Visible = False
            tbSP_7.Visible = False
            tbIntAngle.Visible = False
            tbIntDen.Visible = False
            tbExtAngle.Visible = False
            tbExtDen.Visible = False
            tbOCR.Visible = False
            tbSP_0.Text = ""
            tbSP_1.Text = ""
            tbSP_2.Text = ""
            tbSP_3.Text = ""
            tbSP_4.Text = ""
            tbSP_5.Text = ""
            tbSP_6.Text = ""
            tbSP_7.Text = ""
            tbIntAngle.Text = ""
            tbIntDen.Text = ""
            tbExtAngle.Text = ""
            tbExtDen.Text = ""
        End If


        ' Any integral abutment or pier shows the pile modulus. The modulus defaults to 200000
        ' only when it is empty, so a value typed earlier is kept.
        If obAbutIntL.Checked Or obAbutIntR.Checked Or obPierIntL.Checked Or obPierIntR.Checked Then
            tbPilesE.Visible = True
            If tbPilesE.Text = "" Then tbPilesE.Text = "200000"
        Else
            tbPilesE.Visible = False
            tbPilesE.Text = ""
        End If

        ' Moment and vertical boxes are shown for both ends together whenever either end is rigid
        ' or integral, and they are blanked only when neither end is.
        If obAbutRigidL.Checked Or obAbutRigidR.Checked Or obAbutIntL.Checked Or obAbutIntR.Checked Then
            tbLAMoment.Visible = True
            tbRAMoment.Visible = True
            tbLAVertical.Visible = True
            tbRAVertical.Visible = True
        Else
            tbLAMoment.Visible = False
            tbRAMoment.Visible = False
            tbLAMoment.Text = ""
            tbRAMoment.Text = ""
            tbLAVertical.Visible = False
            tbRAVertical.Visible = False
            tbLAVertical.Text = ""
            tbRAVertical.Text = ""
        End If

    End Sub

End Class
