' Handles the support and member-section controls of the bridge input form. Pier fixity buttons
' show or hide the shear and shoe inputs and call SetFree2. Shape buttons swap radius fields for
' thickness and width fields. Member-length boxes drive a dialog loop: SectionLength_Click reads
' the span and member from the clicked box, shows Dialog1 or Dialog2, and on a Modify result calls
' ModifyProperties. ModifyProperties acts on the shared Modified string and refreshes the view
' through ShowHideProperties, LoadProperties and ShowHideProfile. The arrays Profiles,
' MemberSections, MemberLengths, NmbrMembers and PostProperties are indexed by span 1–3 and member
' 1–7, and DlgMsg carries any follow-up prompt between these calls.
Option Strict Off
Option Explicit On
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Acts only when the button becomes checked, so the matching uncheck event of another option
    ''' does not call ShowHidePier a second time.
    ''' </summary>
    Private Sub obPierNonR_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierNonR.CheckedChanged
        If obPierNonR.Checked Then
            ShowHidePier("PierNonR")
        End If
    End Sub
    Private Sub obPierNonLeftFixed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierNonLeftFixed.CheckedChanged
        If obPierNonLeftFixed.Checked Then
            ' A fixed pier is refused while the left abutment is integral or rigid: the user is
            ' warned, the expansion option is checked instead, and the shear and shoe inputs stay
            ' visible.
            If obAbutIntL.Checked Or obAbutRigidL.Checked Then
                txtMsg = "Abutments are Continuous with Superstructure"
                txtMsg = txtMsg & Chr(13) & Chr(10) & "Piers must be Free"
                MsgBox(txtMsg, MsgBoxStyle.Exclamation, "BRIDGframe")
                obPierNonLeftExp.Checked = True
                tbShearNonLP.Visible = True
                tbShoeNonLP.Visible = True
            Else
                ' ThisSupport holds the support name only for the duration of the SetFree2 call
                ' and is then cleared, so it is empty again once the handler returns.
                ThisSupport = "PierNonLeft" : SetFree2(ThisSupport) : ThisSupport = ""
                ' A fixed pier needs no shear or shoe input, so the boxes are hidden and emptied
                ' to keep stale values from being read later.
                tbShearNonLP.Visible = False : tbShearNonLP.Text = ""
                tbShoeNonLP.Visible = False : tbShoeNonLP.Text = ""
            End If
        Else
            ' On uncheck, the shear and shoe inputs are shown again but keep their text, which is
            ' empty if the fixed branch cleared it before.
            tbShearNonLP.Visible = True
            tbShoeNonLP.Visible = True
        End If
    End Sub
    Private Sub obPierNonRightFixed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obPierNonRightFixed.CheckedChanged
        If obPierNonRightFixed.Checked Then
            ' Tests the same left-abutment options as the left pier handler, so both piers share
            ' one abutment condition.
            If obAbutIntL.Checked Or obAbutRigidL.Checked Then
                txtMsg = "Abutments are Continuous with Superstructure"
                txtMsg = txtMsg & Chr(13) & Chr(10) & "Piers must be Free"
                MsgBox(txtMsg, MsgBoxStyle.Exclamation, "BRIDGframe")
                obPierNonRightExp.Checked = True
                tbShearNonRP.Visible = True
                tbShoeNonRP.Visible = True
            Else
                ThisSupport = "PierNonRight" : SetFree2(ThisSupport) : ThisSupport = ""
                tbShearNonRP.Visible = False : tbShearNonRP.Text = ""
                tbShoeNonRP.Visible = False : tbShoeNonRP.Text = ""
            End If
        Else
            tbShearNonRP.Visible = True
            tbShoeNonRP.Visible = True
        End If
    End Sub
    Private Sub obLAbutRect_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obLAbutRect.CheckedChanged
        If obLAbutRect.Checked Then
            tbLAbutRadius.Text = ""
            tbLAbutRadius.Visible = False
            tbLAbutThick.Visible = True
            ' An integral left abutment has no second thickness box; otherwise it is shown with
            ' the other rectangular dimensions.
            If obAbutIntL.Checked Then tbLAbutThickB.Visible = False Else tbLAbutThickB.Visible = True
            tbLAbutWidth.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Switching to circular clears every rectangular dimension before hiding it, so only the
    ''' radius survives for this abutment.
    ''' </summary>
    Private Sub obLAbutCirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obLAbutCirc.CheckedChanged
        If obLAbutCirc.Checked Then
            tbLAbutThick.Text = "" : tbLAbutThickB.Text = "" : tbLAbutWidth.Text = ""
            tbLAbutRadius.Visible = True
            tbLAbutThick.Visible = False : tbLAbutThickB.Visible = False : tbLAbutWidth.Visible = False
        End If
    End Sub
    Private Sub obRAbutRect_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obRAbutRect.CheckedChanged
        If obRAbutRect.Checked Then
            tbRAbutRadius.Text = ""
            tbRAbutRadius.Visible = False
            tbRAbutThick.Visible = True
            ' Mirrors the left abutment: the second thickness is hidden only when the right
            ' abutment is integral.
            If obAbutIntR.Checked Then tbRAbutThickB.Visible = False Else tbRAbutThickB.Visible = True
            tbRAbutWidth.Visible = True
        End If
    End Sub
    Private Sub obRAbutCirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obRAbutCirc.CheckedChanged
        If obRAbutCirc.Checked Then
            tbRAbutThick.Text = "" : tbRAbutThickB.Text = "" : tbRAbutWidth.Text = ""
            tbRAbutRadius.Visible = True
            tbRAbutThick.Visible = False : tbRAbutThickB.Visible = False : tbRAbutWidth.Visible = False
        End If
    End Sub
    Private Sub obLPierRect_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obLPierRect.CheckedChanged
        If obLPierRect.Checked Then
            ' The radius is cleared and hidden so that a rectangular pier carries only thickness
            ' and width values.
            tbLPierRadius.Text = ""
            tbLPierRadius.Visible = False : tbLPierThick.Visible = True : tbLPierWidth.Visible = True
        End If
    End Sub
    Private Sub obLPierCirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obLPierCirc.CheckedChanged
        If obLPierCirc.Checked Then
            tbLPierThick.Text = "" : tbLPierWidth.Text = ""
            tbLPierRadius.Visible = True : tbLPierThick.Visible = False : tbLPierWidth.Visible = False
        End If
    End Sub
    Private Sub obRPierRect_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obRPierRect.CheckedChanged
        If obRPierRect.Checked Then
            tbRPierRadius.Text = ""
            tbRPierRadius.Visible = False : tbRPierThick.Visible = True : tbRPierWidth.Visible = True
        End If
    End Sub
    Private Sub obRPierCirc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obRPierCirc.CheckedChanged
        If obRPierCirc.Checked Then
            tbRPierThick.Text = "" : tbRPierWidth.Text = ""
            tbRPierRadius.Visible = True : tbRPierThick.Visible = False : tbRPierWidth.Visible = False
        End If
    End Sub
    Private Sub obAbutRigidFree_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles obAbutRigidFree.CheckedChanged
        If obAbutRigidFree.Checked Then
            ' A free rigid abutment uses none of the tbDSE inputs, so all four are hidden and
            ' emptied.
            tbDSE1.Visible = False : tbDSE2.Visible = False : tbDSE3.Visible = False : tbDSE4.Visible = False
            tbDSE1.Text = "" : tbDSE2.Text = "" : tbDSE3.Text = "" : tbDSE4.Text = ""
        Else
            ' Boxes 1 and 2 always return, 3 needs more than one span and 4 exactly three; for
            ' example NmbrSpans = 2 shows tbDSE1 to tbDSE3.
            tbDSE1.Visible = True : tbDSE2.Visible = True
            If NmbrSpans > 1 Then tbDSE3.Visible = True
            If NmbrSpans = 3 Then tbDSE4.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the member-length boxes of one span to match its profile, then restyles every
    ''' visible box in all spans by how its section relates to the section of the given member.
    ''' </summary>
    Private Sub ShowHideProfile(ByVal Span As Short, ByVal Member As Short)
        Dim MyCtl As System.Windows.Forms.Control
        Dim ControlSpan As Short
        Dim ControlMember As Short
        Dim Sections As Short
        Dim Temp As Short
        Dim NewProfile As String
        ' Parabolic and tapered spans always have exactly two members, named "Middle" and "Ends"
        ' both on screen and in MemberLengths.
        If Profiles(Span) = "Parabolic" Or Profiles(Span) = "Tapered" Then
            If Span = 1 Then
                tbS1Members.Text = "2"
            ElseIf Span = 2 Then
                tbS2Members.Text = "2"
            ElseIf Span = 3 Then
                tbS3Members.Text = "2"
            End If
            ' Temp keeps the section number of the edited member so the styling loop can find
            ' other boxes that share that section.
            NmbrMembers(Span) = 2 : Temp = MemberSections(Span, Member)
            For Each MyCtl In gbMemberLengths.Controls
                If TypeOf MyCtl Is System.Windows.Forms.TextBox Then
                    ' Each length box's Tag encodes its position: the first character is the span
                    ' and the last is the member, so a Tag of "23" means span 2, member 3.
                    ControlSpan = Val(Strings.Left(MyCtl.Tag, 1))
                    ControlMember = Val(Strings.Right(MyCtl.Tag, 1))
                    If ControlSpan = Span Then
                        If ControlMember = 1 Then
                            MyCtl.Visible = True : MyCtl.Text = "Middle" : MemberLengths(Span, 1) = "Middle"
                        ElseIf ControlMember = 2 Then
                            MyCtl.Visible = True : MyCtl.Text = "Ends" : MemberLengths(Span, 2) = "Ends"
                        Else
                            MyCtl.Text = "" : MyCtl.Visible = False
                        End If
                    End If
                End If
            Next MyCtl
        ElseIf Profiles(Span) = "Variable" Then
            ' A variable span shows as many boxes as its member-count textbox says; the text is
            ' converted implicitly to Short, so it must hold a number.
            If Span = 1 Then
                Sections = tbS1Members.Text
            ElseIf Span = 2 Then
                Sections = tbS2Members.Text
            ElseIf Span = 3 Then
                Sections = tbS3Members.Text
            End If
            Temp = MemberSections(Span, Member)
            For Each MyCtl In gbMemberLengths.Controls
                If TypeOf MyCtl Is System.Windows.Forms.TextBox Then
                    ControlSpan = Val(Strings.Left(MyCtl.Tag, 1))
                    ControlMember = Val(Strings.Right(MyCtl.Tag, 1))
                    If ControlSpan = Span Then
                        ' Boxes beyond the count are emptied and hidden; for example Sections = 3
                        ' keeps members 1 to 3 and hides 4 to 7.
                        If ControlMember <= Sections Then
                            MyCtl.Visible = True
                        Else : MyCtl.Text = "" : MyCtl.Visible = False
                        End If
                    End If
                End If
            Next MyCtl
        Else
            ' Any other profile, including an empty one, is reduced to a single member whose box
            ' stays visible.
            If Span = 1 Then
                tbS1Members.Text = "1"
            ElseIf Span = 2 Then
                tbS2Members.Text = "1"
            ElseIf Span = 3 Then
                tbS3Members.Text = "1"
            End If
            NmbrMembers(Span) = 1 : Temp = MemberSections(Span, Member)
            For Each MyCtl In gbMemberLengths.Controls
                If TypeOf MyCtl Is System.Windows.Forms.TextBox Then
                    ControlSpan = Val(Strings.Left(MyCtl.Tag, 1))
                    ControlMember = Val(Strings.Right(MyCtl.Tag, 1))
                    If ControlSpan = Span Then
                        If ControlMember = 1 Then
                            MyCtl.Visible = True
                            ' Only a constant profile copies the span length into member 1; other
                            ' single-member profiles leave the box empty.
                            If Profiles(Span) = "Constant" Then
                                If Span = 1 Then
                                    MyCtl.Text = tbSpanLen_0.Text
                                    MemberLengths(Span, 1) = tbSpanLen_0.Text
                                ElseIf Span = 2 Then
                                    MyCtl.Text = tbSpanLen_1.Text
                                    MemberLengths(Span, 1) = tbSpanLen_1.Text
                                ElseIf Span = 3 Then
                                    MyCtl.Text = tbSpanLen_2.Text
                                    MemberLengths(Span, 1) = tbSpanLen_2.Text
                                End If
                            Else
                                MyCtl.Text = ""
                            End If
                        Else
                            MyCtl.Text = "" : MyCtl.Visible = False
                        End If
                    End If
                End If
            Next MyCtl
        End If

        ' NewProfile is the combination of the edited span; it is compared below with each other
        ' box's span to decide whether a shared section may stay shared.
        NewProfile = CheckCombo(Span)
        For Each MyCtl In gbMemberLengths.Controls
            If TypeOf MyCtl Is System.Windows.Forms.TextBox And MyCtl.Visible Then
                Dim CtlName As String
                CtlName = MyCtl.Name
                ControlSpan = Val(Strings.Left(MyCtl.Tag, 1))
                ControlMember = Val(Strings.Right(MyCtl.Tag, 1))
                ' A member with no section yet is drawn crimson with a 3D border to mark it as
                ' unassigned.
                If MemberSections(ControlSpan, ControlMember) = 0 Then
                    CType(MyCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    MyCtl.ForeColor = System.Drawing.Color.Crimson
                ElseIf MemberSections(ControlSpan, ControlMember) = Temp Then
                    If CheckCombo(ControlSpan) = NewProfile Then
                        CType(MyCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                        CType(MyCtl, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.Gainsboro
                    Else
                        MemberSections(ControlSpan, ControlMember) = 0
                        CType(MyCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                        CType(MyCtl, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.White
                    End If
                    MyCtl.ForeColor = System.Drawing.Color.Crimson
                    ' Either way the shared members are marked "N" in PostProperties, so their
                    ' properties count as not posted after this change.
                    PostProperties(ControlSpan, ControlMember) = "N"
                ElseIf MyCtl.ForeColor = System.Drawing.Color.Black Then
                    CType(MyCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Else
                    CType(MyCtl, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    CType(MyCtl, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.White
                    MyCtl.ForeColor = System.Drawing.Color.Crimson
                End If
            End If
        Next MyCtl
        SSTab1.Focus()
    End Sub

    ''' <summary>
    ''' Handles all 21 length boxes, three spans of seven members each, and drives the section
    ''' dialogs for the clicked member.
    ''' </summary>
    Private Sub SectionLength_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbML11.Click, tbML12.Click, tbML13.Click, tbML14.Click, tbML15.Click, tbML16.Click, tbML17.Click, tbML21.Click, tbML22.Click, tbML23.Click, tbML24.Click, tbML25.Click, tbML26.Click, tbML27.Click, tbML31.Click, tbML32.Click, tbML33.Click, tbML34.Click, tbML35.Click, tbML36.Click, tbML37.Click
        Dim CRslt As String
        Dim Temp As String
        Dim MSpan As Short
        Dim MMember As Short
        Dim MSection As Short
        Dim DlgList(3) As Boolean
        Dim MPFlag(21) As Boolean
        Dim ThisFlag As Boolean
        Dim ThisLoc As System.Drawing.Point
        ' Both dialogs are placed at fixed offsets from MainLocation before either can be shown.
        ThisLoc.X = MainLocation.X + 350 : ThisLoc.Y = MainLocation.Y + 275
        Dialog2.DesktopLocation = ThisLoc
        ThisLoc.X = MainLocation.X + 310 : ThisLoc.Y = MainLocation.Y + 160
        Dialog1.DesktopLocation = ThisLoc
        ' Nothing can be edited until FileStatus is "Loaded"; otherwise the user is sent back to
        ' the first tab.
        If FileStatus <> "Loaded" Then
            MsgBox("No XL Model Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectedIndex = 0
            Exit Sub
        End If
        ThisFlag = False
        Temp = CType(eventSender, System.Windows.Forms.TextBox).Tag
        MSpan = Val(Strings.Left(Temp, 1))
        MMember = Val(Strings.Right(Temp, 1))
        MemberText = CType(eventSender, System.Windows.Forms.TextBox).Text
        ' The clicked member's section is read before any dialog runs; MSection = 0 means the
        ' member has no section yet.
        MSection = MemberSections(MSpan, MMember)
        MyMember = MMember
        MySpan = MSpan
        MySection = MSection
        ' Both statements after Then belong to the single-line If, so an invalid combination only
        ' refocuses the tabs and leaves.
        If CheckCombo(MSpan) = "Invalid" Then SSTab1.Focus() : Exit Sub
        ' A parabolic or tapered profile is valid only for a "C2/A" combination; otherwise the
        ' span's profile and all seven lengths are cleared and the user must enter them again.
        If (Profiles(MSpan) = "Parabolic" Or Profiles(MSpan) = "Tapered") And SpanComboType(MSpan) <> "C2/A" Then
            Profiles(MSpan) = ""
            For Fix1 As Short = 1 To 7
                MemberLengths(MSpan, Fix1) = ""
            Next Fix1
            If MSpan = 1 Then
                tbProfile1.Text = ""
            ElseIf MSpan = 2 Then
                tbProfile2.Text = ""
            ElseIf MSpan = 3 Then
                tbProfile3.Text = ""
            End If
            Temp = "Only a C2/A Span/Bridge Combination may be Parabolic"
            Temp = Temp & Chr(13) & "Span Details have been Reset, Please Re-enter"
            MsgBox(Temp, MsgBoxStyle.Exclamation, "BRIDGframe")
        End If
        ' The previous member name is saved before CurrentMember is overwritten with the clicked
        ' box.
        PreviousMember = CurrentMember
        CurrentMember = CType(eventSender, System.Windows.Forms.TextBox).Name
        ' CurrentSection is 0 only before any section has been shown, so the first click loads
        ' that member's properties without asking.
        If CurrentSection = 0 Then
            CurrentSection = CStr(MSection)
            lbComboType.Text = SpanComboType(MSpan)
            DlgMsg = "" : tbCurrentSection.Text = MSection
            ShowHideProperties(MMember)
            LoadProperties(MSpan, MMember)
            ShowHideProfile(MSpan, MMember)
        End If
        ' With no profile set, Dialog1 prompts for one; a result of 1 (DialogResult.OK, marked
        ' Modify) runs ModifyProperties, and while DlgMsg is left non-empty the dialog is
        ' reopened, up to three times in all.
        If Profiles(MSpan) = "" Then
            DlgMsg = "Select a Profile for the Span"
            CRslt = Dialog1.ShowDialog()
            If CRslt = 1 Then 'Modify
                ModifyProperties(MSpan, MMember, eventSender)
                If DlgMsg <> "" Then
                    CRslt = Dialog1.ShowDialog()
                    If CRslt = 1 Then
                        ModifyProperties(MSpan, MMember, eventSender)
                        If DlgMsg <> "" Then
                            CRslt = Dialog1.ShowDialog()
                            If CRslt = 1 Then 'Modify
                                ModifyProperties(MSpan, MMember, eventSender)
                                If DlgMsg <> "" Then
                                    MsgBox("Too Many Nested Steps, Please Redo Last Change", MsgBoxStyle.Exclamation, "BRIDGframe")
                                    DlgMsg = ""
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf MSection = 0 Then
            DlgMsg = "Choose a Section for this Member"
            CRslt = Dialog1.ShowDialog()
            If CRslt = 1 Then
                ModifyProperties(MSpan, MMember, eventSender)
                If DlgMsg <> "" Then
                    Beep()
                    CRslt = Dialog1.ShowDialog()
                    If CRslt = 1 Then
                        ModifyProperties(MSpan, MMember, eventSender)
                        If DlgMsg <> "" Then
                            MsgBox("Too Many Nested Steps, Please Redo Last Change", MsgBoxStyle.Exclamation, "BRIDGframe")
                            DlgMsg = ""
                        End If
                    End If
                End If
            End If
        Else
            ' For an assigned section, Dialog2 asks first: 6 (DialogResult.Yes) only displays the
            ' section, and 7 (DialogResult.No) opens Dialog1 to modify it with up to three rounds.
            CRslt = Dialog2.ShowDialog()
            If CRslt = 6 Then  'Yes: Info on Current Section
                lbComboType.Text = SpanComboType(MSpan)
                CurrentSection = CStr(MSection)
                tbCurrentSection.Text = CurrentSection
                ShowHideProperties(MMember)
                LoadProperties(MSpan, MMember)
                ShowHideProfile(MSpan, MMember)
            ElseIf CRslt = 7 Then
                CRslt = Dialog1.ShowDialog()
                If CRslt = 1 Then
                    ModifyProperties(MSpan, MMember, eventSender)
                    If DlgMsg <> "" Then
                        CRslt = Dialog1.ShowDialog()
                        If CRslt = 1 Then
                            ModifyProperties(MSpan, MMember, eventSender)
                            If DlgMsg <> "" Then
                                CRslt = Dialog1.ShowDialog()
                                If CRslt = 1 Then
                                    ModifyProperties(MSpan, MMember, eventSender)
                                    If DlgMsg <> "" Then
                                        MsgBox("Too Many Nested Steps, Please Redo Last Change", MsgBoxStyle.Exclamation, "BRIDGframe")
                                        DlgMsg = ""
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                SSTab1.Focus()
            End If
        End If
        SSTab1.Focus()
    End Sub
    ''' <summary>
    ''' Applies the change named by Modified to the given span and member, then reloads the property
    ''' panel and the length boxes. It sets DlgMsg when another dialog round is needed.
    ''' </summary>
    Private Sub ModifyProperties(ByVal Span As Short, ByVal Member As Short, ByVal sender As Object)
        ' These locals hide the form-level MyMember and MySpan, so values that SectionLength_Click
        ' stored there are not read here.
        Dim MyMember As Short
        Dim MySpan As Short
        Dim Fix1 As Short
        Dim Unused(21) As Boolean
        Dim Temp As String
        Dim MyCtl As System.Windows.Forms.Control
        Dim Skipflag As Boolean = False
        Temp = ""
        ' A variable profile with no length for this member leaves a prompt in DlgMsg; for any
        ' other case DlgMsg is cleared.
        If MemberLengths(Span, Member) = "" And Profiles(Span) = "Variable" Then
            DlgMsg = "Enter Member Length"
        Else
            DlgMsg = "" 'clear 'Modify' prompt
        End If
        ' For "OtherSection", the first member holding CurrentSection is found by scanning span 1
        ' members 1 to 7, then span 2, then span 3; if none matches, the given span and member are
        ' kept.
        If Modified = "OtherSection" Then
            lbComboType.Text = SpanComboType(Span) : tbCurrentSection.Text = CurrentSection
            Skipflag = False
            For Fix1 = 1 To 3
                For Fix2 As Short = 1 To 7
                    ' CurrentSection is converted with CDbl here, so it must hold a numeric
                    ' string.
                    If MemberSections(Fix1, Fix2) = CDbl(CurrentSection) Then
                        Span = Fix1 : Member = Fix2 : Skipflag = True
                        Exit For
                    End If
                Next Fix2
                If Skipflag Then Exit For
            Next Fix1
            ShowHideProperties(Member)
            LoadProperties(Span, Member)
            ShowHideProfile(Span, Member)
        ElseIf Modified = "NewSection" Then
            lbComboType.Text = SpanComboType(Span) : tbCurrentSection.Text = CurrentSection
            ShowHideProperties(Member)
            LoadProperties(Span, Member)
            ShowHideProfile(Span, Member)
            Skipflag = False
        ElseIf Modified = "CurrentSection" Then
            ' "CurrentSection" only redraws the length boxes; the property panel is left as it is.
            ShowHideProfile(Span, Member)
            Skipflag = False
        ElseIf Modified = "Profile" Then
            ' A profile change drops the span back to one member and clears all seven sections and
            ' lengths before a fresh section number is given.
            MySpan = 1
            'Change profile becomes a New Section, Change back to ---
            If Span = 1 Then
                tbML11.Text = ""
                tbS1Members.Text = "1"
                For Fix2 As Short = 1 To 7
                    MemberSections(1, Fix2) = 0 : MemberLengths(1, Fix2) = ""
                Next Fix2
                NmbrMembers(1) = 1
            ElseIf Span = 2 Then
                tbML21.Text = ""
                tbS2Members.Text = "1"
                For Fix2 As Short = 1 To 7
                    MemberSections(2, Fix2) = 0 : MemberLengths(2, Fix2) = ""
                Next Fix2
                NmbrMembers(2) = 1
            ElseIf Span = 3 Then
                tbML31.Text = ""
                tbS3Members.Text = "1"
                For Fix2 As Short = 1 To 7
                    MemberSections(3, Fix2) = 0 : MemberLengths(3, Fix2) = ""
                Next Fix2
                NmbrMembers(3) = 1
            End If
            ' True entries in Unused mark section numbers already in use anywhere, and the next
            ' loop stops at the lowest free number; for example, with 1, 2 and 4 in use it stops
            ' at 3.
            For Fix1 = 1 To 3
                For Fix2 As Short = 1 To 7
                    If MemberSections(Fix1, Fix2) > 0 Then Unused(MemberSections(Fix1, Fix2)) = True
                Next Fix2
            Next
            ' After the span was cleared, the other two spans hold at most 14 sections, so a free
            ' number from 1 to 15 is always found.
            For Fix1 = 1 To 21
                If Unused(Fix1) = 0 Then Exit For
            Next
            ' The new section always belongs to member 1 and becomes the current section, stored
            ' as trimmed text.
            Member = 1 : MemberSections(Span, Member) = Fix1 : CurrentSection = Trim(Str(Fix1))
            lbComboType.Text = SpanComboType(Span)
            If Span = 1 Then
                tbProfile1.Text = Profiles(1) : Temp = Profiles(1)
            ElseIf Span = 2 Then
                tbProfile2.Text = Profiles(2) : Temp = Profiles(2)
            ElseIf Span = 3 Then
                tbProfile3.Text = Profiles(3) : Temp = Profiles(3)
            End If
            ' A variable profile still needs its member count, so DlgMsg asks for it and the
            ' caller reopens Dialog1.
            If Temp = "Variable" Then
                DlgMsg = "Enter Number of Sections for new Variable Profile"
            End If
            tbCurrentSection.Text = CurrentSection
            ShowHideProperties(Member)
            LoadProperties(Span, Member)
            ShowHideProfile(Span, Member)
        ElseIf Modified = "Length" Then
            'check to see if Section is a match for this length.
            For Each MyCtl In gbMemberLengths.Controls
                If TypeOf MyCtl Is System.Windows.Forms.TextBox Then
                    If MyCtl.Visible Then
                        If Val(Strings.Left(MyCtl.Tag, 1)) = Span And Val(Strings.Right(MyCtl.Tag, 1)) = Member Then
                            MyCtl.Text = MemberLengths(Span, Member)
                            MyCtl.ForeColor = System.Drawing.Color.Crimson
                        End If
                    End If
                End If
            Next MyCtl
            PostProperties(Span, Member) = "N"
            ' If the edited member holds a different section from the one on show, that section
            ' becomes current and is reloaded.
            If CurrentSection <> MemberSections(Span, Member) Then
                CurrentSection = (MemberSections(Span, Member))
                lbComboType.Text = SpanComboType(Span) : tbCurrentSection.Text = CurrentSection
                ShowHideProperties(Member)
                LoadProperties(Span, Member)
                ShowHideProfile(Span, Member)
            End If
        ElseIf Modified = "NmbrSections" Then
            ' Copies the new member count into the span's textbox, then clears the sections of
            ' members beyond it; for example, a count of 3 zeroes members 4 to 7.
            MyMember = NmbrMembers(Span)
            If Span = 1 Then
                tbS1Members.Text = MyMember
            ElseIf Span = 2 Then
                tbS2Members.Text = MyMember
            ElseIf Span = 3 Then
                tbS3Members.Text = MyMember
            End If
            For MySpan = MyMember + 1 To 7
                MemberSections(Span, MySpan) = 0
            Next MySpan
            ShowHideProfile(Span, Member)
            ' If the edited member no longer exists, the last remaining member becomes current;
            ' for example, Member 5 with a count of 3 moves to member 3.
            If Member > MyMember Then
                Member = MyMember : CurrentSection = MemberSections(Span, Member)
                lbComboType.Text = SpanComboType(Span) : tbCurrentSection.Text = CurrentSection
                ShowHideProperties(Member)
                LoadProperties(Span, Member)
                ShowHideProfile(Span, Member)
            End If
        End If
    End Sub
End Class
