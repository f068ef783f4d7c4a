Public Class Dialog1
    ''' <summary>
    ''' The caller's prompt picks what is offered: a profile for the span, a member count for a
    ''' Variable span, a length or a section for the member, or (no prompt) the member changes.
    ''' </summary>
    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Msg As String = MainForm.DlgMsg & ""
        Dim SectionAsked As Boolean = Msg = "" Or Msg = "Choose a Section for this Member"
        Dim LengthAsked As Boolean = Msg = "" Or Msg = "Enter Member Length"
        Dim ProfileAsked As Boolean = Msg = "Select a Profile for the Span" Or _
            Msg = "Make Profile Variable before Editing Number of Sections"
        Dim CountAsked As Boolean = Msg = "Enter Number of Sections for new Variable Profile"
        lbDlgMsg.Text = Msg
        obNewSection.Visible = SectionAsked : obCurrentSection.Visible = SectionAsked
        obOtherSection.Visible = SectionAsked : tbOtherSection.Visible = SectionAsked
        obLength.Visible = LengthAsked : tbLength.Visible = LengthAsked
        obProfile.Visible = ProfileAsked : cbProfile.Visible = ProfileAsked
        obNmbrMembers.Visible = CountAsked : tbNmbrMembers.Visible = CountAsked
        ' A change asked for alone is ticked; otherwise the user ticks the one change to make.
        obNewSection.Checked = False : obCurrentSection.Checked = False : obOtherSection.Checked = False
        obLength.Checked = LengthAsked And Not SectionAsked
        obProfile.Checked = ProfileAsked
        obNmbrMembers.Checked = CountAsked
        tbOtherSection.Text = ""
        tbLength.Text = MainForm.MemberLengths(MainForm.MySpan, MainForm.MyMember)
        tbNmbrMembers.Text = MainForm.NmbrMembers(MainForm.MySpan)
        If Msg = "Make Profile Variable before Editing Number of Sections" Then
            cbProfile.SelectedIndex = cbProfile.Items.IndexOf("Variable")
        Else
            cbProfile.SelectedIndex = cbProfile.Items.IndexOf(MainForm.Profiles(MainForm.MySpan) & "")
        End If
        ' An option ticks itself when it gets the focus, so the first focus goes to OK unless a
        ' ticked change has a box to fill.
        ActiveControl = OK_Button
        If obLength.Checked Then ActiveControl = tbLength
        If ProfileAsked Then ActiveControl = cbProfile
        If CountAsked Then ActiveControl = tbNmbrMembers
    End Sub

    ''' <summary>
    ''' Applies the one ticked change and sets Modified for ModifyProperties. An invalid entry is
    ''' refused with a message and the dialog stays open.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim Span As Short = MainForm.MySpan
        Dim Member As Short = MainForm.MyMember
        Dim Section As Short = 0
        Dim Value As Double
        If obNewSection.Checked Then
            ' The lowest number that no member of any span holds, as ModifyProperties finds it.
            Dim Used(21) As Boolean
            For s As Short = 1 To 3
                For m As Short = 1 To 7
                    If MainForm.MemberSections(s, m) >= 1 And MainForm.MemberSections(s, m) <= 21 Then Used(MainForm.MemberSections(s, m)) = True
                Next m
            Next s
            For Section = 1 To 21
                If Not Used(Section) Then Exit For
            Next Section
            If Section > 21 Then
                MsgBox("All 21 Section Numbers are in Use", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            MainForm.Modified = "NewSection"
        ElseIf obCurrentSection.Checked Then
            Value = Val(MainForm.CurrentSection & "")
            If Value < 1 Or Value > 21 Then
                MsgBox("No Current Section is Displayed", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            Section = Value
            MainForm.Modified = "CurrentSection"
        ElseIf obOtherSection.Checked Then
            ' An existing section may be shared only by spans of the same Span/Bridge Combination:
            ' Synchronize posts one section's properties by the combination shown with it.
            If IsNumeric(tbOtherSection.Text) Then Value = Val(tbOtherSection.Text)
            If Value >= 1 And Value <= 21 Then
                Dim Combo As String = MainForm.CheckCombo(Span)
                For s As Short = 1 To 3
                    Dim Holds As Boolean = False
                    For m As Short = 1 To 7
                        If MainForm.MemberSections(s, m) = Value Then Holds = True
                    Next m
                    If Holds Then
                        If MainForm.CheckCombo(s) <> Combo Then
                            MsgBox("Section " & Value & " is used by Span " & s & ", a different Span/Bridge Combination", MsgBoxStyle.Exclamation, "BRIDGframe")
                            Exit Sub
                        End If
                        Section = Value
                    End If
                Next s
            End If
            If Section = 0 Then
                MsgBox("Enter an Existing Section Number (1 to 21)", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            MainForm.Modified = "OtherSection"
        ElseIf obLength.Checked Then
            If Not IsNumeric(tbLength.Text) OrElse Val(tbLength.Text) <= 0 Then
                MsgBox("Enter a Member Length greater than 0", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            MainForm.MemberLengths(Span, Member) = Trim(tbLength.Text)
            MainForm.Modified = "Length"
        ElseIf obProfile.Checked Then
            If cbProfile.SelectedIndex < 0 Then
                MsgBox("Select a Profile for the Span", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            MainForm.Profiles(Span) = cbProfile.Text
            MainForm.Modified = "Profile"
        ElseIf obNmbrMembers.Checked Then
            If IsNumeric(tbNmbrMembers.Text) Then Value = Val(tbNmbrMembers.Text)
            If Value < 1 Or Value > 7 Or Value <> Int(Value) Then
                MsgBox("Number of Members must be 1 to 7", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            MainForm.NmbrMembers(Span) = Value
            MainForm.Modified = "NmbrSections"
        Else
            MsgBox("Select the Change to Make", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If
        If Section > 0 Then
            MainForm.MemberSections(Span, Member) = Section
            MainForm.CurrentSection = CStr(Section)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
