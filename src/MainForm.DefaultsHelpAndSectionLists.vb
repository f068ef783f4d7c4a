' Event handlers on the main form that fill default coefficients for each span, show help and
' tutorial text, open the span member and profile dialog, load standard section names from the
' open Excel workbook, copy section or pile values into their boxes, and enable the distribution
' option buttons. The handlers share module state: BType (one type letter per span, indexed 0 to
' 2), Profiles, MemberLengths, StdSections, PileSections, DlgMsg, MainLocation, xlBook and ws.
' Order matters in two places: Properties 1 must be synchronized before defaults are filled, and a
' model must be loaded before the span dialog opens. MainLocation is kept current by the
' LocationChanged handler so that the dialogs open at a fixed offset from the form.
Imports System.Math
Imports Microsoft.Office.Interop
Imports Ionic.Zip
Imports System.Windows.Input

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs on Click, so Checked already shows the new state. When checked, SpanCombo is built from
    ''' the span's checked type button and its BType letter, and it picks which coefficient boxes
    ''' get defaults. Example: obS1TypeA checked with BType(0) = "C" gives "A/C", so tbExpG_0 and
    ''' tbExpD_0 both become 0.000012. A pairing not listed, such as type A on an "A" bridge type,
    ''' leaves SpanCombo empty and changes no box.
    ''' </summary>
    Private Sub cbUseDef_CheckedChanged(sender As Object, e As EventArgs) Handles cbUseDef1.Click, cbUseDef2.Click, cbUseDef3.Click
        Dim SpanCombo As String = ""
        ' An enabled cmdSyncP1 means Properties 1 is not synchronized. The handler then switches
        ' to tab index 3 and leaves before any box is written.
        If cmdSyncP1.Enabled = True Then
            MsgBox("Properties 1 Requires Synchronizing", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectedIndex = 3
            Exit Sub
        End If
        ' The three cases are alike. Check box n reads the obSnType buttons and BType(n-1), and
        ' writes tbExpD_(n-1) and tbExpG_(n-1).
        Select Case CType(sender, CheckBox).Name
            Case cbUseDef1.Name
                If cbUseDef1.Checked Then
                    ' These tests run independently, so if more than one matched, the last match
                    ' wins.
                    If obS1TypeA.Checked And BType(0) = "C" Then SpanCombo = "A/C"
                    If obS1TypeB.Checked And BType(0) = "C" Then SpanCombo = "B/C"
                    If obS1TypeC1.Checked And BType(0) = "A" Then SpanCombo = "C1/A"
                    If obS1TypeC1.Checked And BType(0) = "B" Then SpanCombo = "C1/B"
                    If obS1TypeC1.Checked And BType(0) = "C" Then SpanCombo = "C1/C"
                    If obS1TypeC2.Checked And BType(0) = "A" Then SpanCombo = "C2/A"
                    If obS1TypeC2.Checked And BType(0) = "B" Then SpanCombo = "C2/B"
                    If obS1TypeC2.Checked And BType(0) = "C" Then SpanCombo = "C2/C"
                    If obS1TypeC3.Checked And BType(0) = "B" Then SpanCombo = "C3/B"
                    ' Only the C1/C and C2/C pairings set both boxes. The C1, C2 and C3 pairings
                    ' on an A or B type set only the G box and leave the D box as it was.
                    If SpanCombo = "C1/C" Or SpanCombo = "C2/C" Then
                        tbExpD_0.Text = "0.000010"
                        tbExpG_0.Text = "0.000010"
                    ElseIf (SpanCombo = "C2/A" Or SpanCombo = "C2/B") Then
                        tbExpG_0.Text = "0.000010"
                    ElseIf (SpanCombo = "C1/A" Or SpanCombo = "C1/B") Then
                        tbExpG_0.Text = "0.000010"
                    ElseIf SpanCombo = "C3/B" Then
                        tbExpG_0.Text = "0.000010"
                    ElseIf SpanCombo = "A/C" Or SpanCombo = "B/C" Then
                        tbExpG_0.Text = "0.000012"
                        If SpanCombo = "A/C" Then
                            tbExpD_0.Text = "0.000012"
                        Else
                            tbExpD_0.Text = "0.000010"
                        End If
                    End If
                Else
                    ' Unchecking resets both boxes to "0.0", whatever the span combination is.
                    tbExpD_0.Text = "0.0"
                    tbExpG_0.Text = "0.0"
                End If
            ' Same logic as span 1, with BType(1) and the _1 boxes.
            Case cbUseDef2.Name
                If cbUseDef2.Checked Then
                    If obS2TypeA.Checked And BType(1) = "C" Then SpanCombo = "A/C"
                    If obS2TypeB.Checked And BType(1) = "C" Then SpanCombo = "B/C"
                    If obS2TypeC1.Checked And BType(1) = "A" Then SpanCombo = "C1/A"
                    If obS2TypeC1.Checked And BType(1) = "B" Then SpanCombo = "C1/B"
                    If obS2TypeC1.Checked And BType(1) = "C" Then SpanCombo = "C1/C"
                    If obS2TypeC2.Checked And BType(1) = "A" Then SpanCombo = "C2/A"
                    If obS2TypeC2.Checked And BType(1) = "B" Then SpanCombo = "C2/B"
                    If obS2TypeC2.Checked And BType(1) = "C" Then SpanCombo = "C2/C"
                    If obS2TypeC3.Checked And BType(1) = "B" Then SpanCombo = "C3/B"
                    If SpanCombo = "C1/C" Or SpanCombo = "C2/C" Then
                        tbExpD_1.Text = "0.000010"
                        tbExpG_1.Text = "0.000010"
                    ElseIf (SpanCombo = "C2/A" Or SpanCombo = "C2/B") Then
                        tbExpG_1.Text = "0.000010"
                    ElseIf (SpanCombo = "C1/A" Or SpanCombo = "C1/B") Then
                        tbExpG_1.Text = "0.000010"
                    ElseIf SpanCombo = "C3/B" Then
                        tbExpG_1.Text = "0.000010"
                    ElseIf SpanCombo = "A/C" Or SpanCombo = "B/C" Then
                        tbExpG_1.Text = "0.000012"
                        If SpanCombo = "A/C" Then
                            tbExpD_1.Text = "0.000012"
                        Else
                            tbExpD_1.Text = "0.000010"
                        End If
                    End If
                Else
                    tbExpD_1.Text = "0.0"
                    tbExpG_1.Text = "0.0"
                End If
            ' Same logic as span 1, with BType(2) and the _2 boxes.
            Case cbUseDef3.Name
                If cbUseDef3.Checked Then
                    If obS3TypeA.Checked And BType(2) = "C" Then SpanCombo = "A/C"
                    If obS3TypeB.Checked And BType(2) = "C" Then SpanCombo = "B/C"
                    If obS3TypeC1.Checked And BType(2) = "A" Then SpanCombo = "C1/A"
                    If obS3TypeC1.Checked And BType(2) = "B" Then SpanCombo = "C1/B"
                    If obS3TypeC1.Checked And BType(2) = "C" Then SpanCombo = "C1/C"
                    If obS3TypeC2.Checked And BType(2) = "A" Then SpanCombo = "C2/A"
                    If obS3TypeC2.Checked And BType(2) = "B" Then SpanCombo = "C2/B"
                    If obS3TypeC2.Checked And BType(2) = "C" Then SpanCombo = "C2/C"
                    If obS3TypeC3.Checked And BType(2) = "B" Then SpanCombo = "C3/B"
                    If SpanCombo = "C1/C" Or SpanCombo = "C2/C" Then
                        tbExpD_2.Text = "0.000010"
                        tbExpG_2.Text = "0.000010"
                    ElseIf (SpanCombo = "C2/A" Or SpanCombo = "C2/B") Then
                        tbExpG_2.Text = "0.000010"
                    ElseIf (SpanCombo = "C1/A" Or SpanCombo = "C1/B") Then
                        tbExpG_2.Text = "0.000010"
                    ElseIf SpanCombo = "C3/B" Then
                        tbExpG_2.Text = "0.000010"
                    ElseIf SpanCombo = "A/C" Or SpanCombo = "B/C" Then
                        tbExpG_2.Text = "0.000012"
                        If SpanCombo = "A/C" Then
                            tbExpD_2.Text = "0.000012"
                        Else
                            tbExpD_2.Text = "0.000010"
                        End If
                    End If
                Else
                    tbExpD_2.Text = "0.0"
                    tbExpG_2.Text = "0.0"
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Builds the Properties 1 help text line by line, joined with vbCr, and shows it in one
    ''' information box.
    ''' </summary>
    Private Sub cmdHelpP1_Click(sender As Object, e As EventArgs) Handles cmdHelpP1.Click
        Dim msg As String = "Click a Member Name/Length Box to select it and Show the Actions Dialog:" + vbCr
        msg = msg & "    -the Load button loads the Section Properties of the selected Member" + vbCr
        msg = msg & "    -the Synchronize button loads these Properties and Synchronizes the Section" + vbCr
        msg = msg & "    -the Modify button shows the Modify Properties Dialog (see below)" + vbCr
        msg = msg & "    -the Cancel button does what all Cancel buttons do" + vbCr + vbCr
        msg = msg & "The Modify Properties Dialog is used to Change the following:" + vbCr
        msg = msg & "   - Section Number of Member selected may be changed to: " + vbCr
        msg = msg & "        - New: the first available unused Section Number" + vbCr
        msg = msg & "        - Current: the number of the Current Section (the one now displayed)" + vbCr
        msg = msg & "        - Other: any existing Section Number (subject to Grouping rules)" + vbCr
        msg = msg & "   - Length of selected Member" + vbCr
        msg = msg & "   - Profile of the Span of the Member selected" + vbCr
        msg = msg & "   - Number of Members in this Span" + vbCr + vbCr
        msg = msg & "   Only 1 change at a time is allowed" + vbCr + vbCr
        msg = msg & "All Members using the Current Section properties are displayed with a Black border" + vbCr
        msg = msg & "Synchronized Sections are shown in Black Type" + vbCr
        msg = msg & "Sections Not Synchronized are shown in Crimson Type" + vbCr
        msg = msg & "All Sections must be Synchronized to Continue"
        MsgBox(msg, MsgBoxStyle.Information, "BRIDGframe")
    End Sub
    ''' <summary>
    ''' Shows the tab order and the synchronize dependencies between tabs as a single message.
    ''' </summary>
    Private Sub cmdTutorial_Click(sender As Object, e As EventArgs) Handles cmdTutorial.Click
        Dim msg As String = "Work through the Tabs in this order:" + vbCr + vbCr
        msg = msg & "1. File: Load an XL Model (every other Tab needs one)" + vbCr
        msg = msg & "2. Geometry 1 and Geometry 2: Spans and Supports, then Synchronize on Geometry 2" + vbCr
        msg = msg & "3. Properties 1: Synchronize every Section (needs Geometry 2 Synchronized)" + vbCr
        msg = msg & "4. Properties 2: Synchronize (needs Properties 1 Synchronized)" + vbCr
        msg = msg & "5. Properties 3: Synchronize (needs Properties 2 Synchronized)" + vbCr
        msg = msg & "6. Fractions: choose Automatic, Automatic/Manual or Manual;" + vbCr
        msg = msg & "        Manual Fractions are edited here and Saved" + vbCr
        msg = msg & "7. Loads 1 to 6: Synchronize on Loads 6 (needs Properties 3 Synchronized)," + vbCr
        msg = msg & "        then Loads 7: Synchronize (needs Loads 6 Synchronized)" + vbCr
        msg = msg & "8. Analysis: Run (needs Loads Synchronized)" + vbCr
        msg = msg & "9. Analysis: Print the Results" + vbCr
        msg = msg & "10. Comb. 1 and Comb. 2: Load Combinations (need the Analysis Results)" + vbCr + vbCr
        msg = msg & "A change on any Tab must be Synchronized again before the next Run"
        MsgBox(msg, MsgBoxStyle.Information, "BRIDGframe")
    End Sub
    ''' <summary>
    ''' Shared by the three Members boxes and the three Profile boxes. The span number comes from
    ''' the control's name, and DlgMsg is set to say what Dialog1 is being opened for. A Members box
    ''' on a Parabolic, Tapered or Constant profile stops early with a message.
    ''' </summary>
    Private Sub tbSpanProperties_Click(sender As Object, e As EventArgs) Handles tbS1Members.Click, tbS2Members.Click, tbS3Members.Click, tbProfile1.Click, tbProfile2.Click, tbProfile3.Click
        Dim objectname As String
        Dim span As Short
        Dim dlgResults As String
        Dim profile As String
        Dim mm As Short
        Dim member As Short
        Dim ShowComboWarning(21) As Boolean

        ' Both dialogs are placed at fixed offsets from MainLocation, so they follow the form when
        ' it is moved.
        My.Forms.Dialog2.DesktopLocation = New Point(MainLocation.X + 350, MainLocation.Y + 275)
        My.Forms.Dialog1.DesktopLocation = New Point(MainLocation.X + 310, MainLocation.Y + 160)

        ' Every path below reads model data, so nothing runs until FileStatus is "Loaded".
        ' Otherwise the File tab is shown.
        If FileStatus <> "Loaded" Then
            MsgBox("No XL Model Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectedIndex = 0
            Exit Sub
        End If

        Dim BeenThere As Boolean = False

        objectname = CType(sender, TextBox).Name
        ' Names beginning "tbP" (tbProfile1 to 3) carry the span as their last character. The
        ' Members boxes carry it as the fourth character: "tbS2Members" gives "2", which converts
        ' to a Short span of 2.
        If Microsoft.VisualBasic.Left(objectname, 3) = "tbP" Then
            span = Microsoft.VisualBasic.Right(objectname, 1)
            DlgMsg = "Select a Profile for the Span"
        Else
            span = Microsoft.VisualBasic.Mid(objectname, 4, 1)
            If span = 1 Then
                profile = Profiles(1)
            ElseIf span = 2 Then
                profile = Profiles(2)
            Else
                profile = Profiles(3)
            End If

            ' An empty profile asks for a Variable profile first, and a Variable profile asks for
            ' a section count. Any other profile text ends the handler with a message.
            If profile = "" Then
                DlgMsg = "Make Profile Variable before Editing Number of Sections"
            ElseIf Profiles(span) = "Variable" Then
                DlgMsg = "Enter Number of Sections for new Variable Profile"
            Else
                Dim msg As String = "Number of Members for Parabolic, Tapered and Constant Profiles" + vbCr
                msg = msg & "             is NOT Editable"
                MsgBox(msg, MsgBoxStyle.Information, "BRIDGframe")
                SSTab1.Focus()
                Exit Sub
            End If
        End If

        ' The member, span and section context is set before CheckCombo and the dialog run.
        ' CurrentMember becomes "Default" plus the span digit plus "0", for example "Default20"
        ' for span 2.
        MyMember = 1
        MySpan = span
        MySection = 0

        CurrentMember = "Default" & Format(span, "#") & "0"
        ' CheckCombo returning "Invalid" stops the handler before any dialog or reset.
        If CheckCombo(span) = "Invalid" Then
            Exit Sub
        End If

        ' Parabolic and Tapered are kept only for a C2/A span. Otherwise the span's profile, its
        ' seven member lengths and its profile box are blanked, and the dialog still opens
        ' afterwards so the details can be re-entered.
        If (Profiles(span) = "Parabolic" Or Profiles(span) = "Tapered") And SpanComboType(span) <> "C2/A" Then
            Profiles(span) = ""
            For member = 1 To 7
                MemberLengths(span, member) = ""
            Next

            If span = 1 Then
                tbProfile1.Text = ""
            ElseIf span = 2 Then
                tbProfile2.Text = ""
            ElseIf span = 3 Then
                tbProfile3.Text = ""
            End If
            Dim msg As String = "Only a C2/A Span/Bridge Combination may be Parabolic or Tapered"
            msg = msg & vbCr & "Span Details have been Reset, Please Re-enter"
            MsgBox(msg, MsgBoxStyle.Exclamation, "BRIDGframe")

        End If


        ' ShowDialog's DialogResult is stored as text and compared with 1, which is
        ' DialogResult.OK. mm is never assigned here, so ModifyProperties receives 0.
        dlgResults = My.Forms.Dialog1.ShowDialog()
        If dlgResults = 1 Then
            ModifyProperties(span, mm, sender)
            ' If DlgMsg still asks for the Variable section count after ModifyProperties, a beep
            ' and a second dialog collect it. Cancelling either dialog clears DlgMsg.
            If DlgMsg = "Enter Number of Sections for new Variable Profile" Then
                Beep()
                dlgResults = My.Forms.Dialog1.ShowDialog()
                If dlgResults = 1 Then
                    ModifyProperties(span, mm, sender)
                Else
                    DlgMsg = ""
                End If
            End If
        Else
            DlgMsg = ""
        End If
        ' Focus goes back to the tab control on every path that reaches here.
        SSTab1.Focus()
    End Sub
    ''' <summary>
    ''' Stores the form position that the dialog offsets in tbSpanProperties_Click are based on.
    ''' </summary>
    Private Sub Form1_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        MainLocation = Me.DesktopLocation
    End Sub
    ''' <summary>
    ''' Column 0 of StdSections holds the name shown in comboSS, and columns 1 to 4 fill tbGG_1 to
    ''' tbGG_4. An index of -1, as when the list is cleared, leaves the boxes unchanged.
    ''' </summary>
    Private Sub comboSS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSS.SelectedIndexChanged
        Dim I As Short = comboSS.SelectedIndex
        If I < 0 Then Exit Sub
        tbGG_1.Text = StdSections(I, 1)
        tbGG_2.Text = StdSections(I, 2)
        tbGG_3.Text = StdSections(I, 3)
        tbGG_4.Text = StdSections(I, 4)
    End Sub
    ''' <summary>
    ''' Loads the "Steel" sheet of xlBook into StdSections, reading five cells per row from A2 down,
    ''' and adds each name to comboSS. Unchecking the button does nothing here. Any error jumps to
    ''' Err1, which reports its number and description.
    ''' </summary>
    Private Sub obSteelSections_CheckedChanged(sender As Object, e As EventArgs) Handles obSteelSections.CheckedChanged
        On Error GoTo Err1
        Dim I, J As Short, Dummy As String
        If obSteelSections.Checked Then
            Cursor.Current = Cursors.WaitCursor
            ws = xlBook.Worksheets("Steel")
            comboSS.Items.Clear()
            ' BeginUpdate and EndUpdate keep comboSS from redrawing after each added name.
            comboSS.BeginUpdate()
            I = 0
            Do
                For J = 0 To 4
                    StdSections(I, J) = ws.Range("A2").Offset(I, J).Value
                Next J
                ' A row whose second cell is empty ends the list. That row is still stored in
                ' StdSections but never added to comboSS.
                If StdSections(I, 1) = "" Then Exit Do
                comboSS.Items.Add(StdSections(I, 0))
                I = I + 1
                If I > 425 Then Exit Do
            Loop
            comboSS.EndUpdate()
            Cursor.Current = Cursors.Default
        End If
        Exit Sub
' Reached through On Error. It shows the error and ends the handler, leaving comboSS with whatever
' rows had been loaded.
Err1:   Dim ErrorNum As Integer = Err.Number
        MsgBox("Error Number " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
    End Sub
    ''' <summary>
    ''' Same loading as obSteelSections_CheckedChanged, but from the "Concrete" sheet and capped at
    ''' rows 0 to 320.
    ''' </summary>
    Private Sub obConcreteSections_CheckedChanged(sender As Object, e As EventArgs) Handles obConcreteSections.CheckedChanged
        On Error GoTo Err1
        Dim I, J As Short, Dummy As String
        If obConcreteSections.Checked Then
            Cursor.Current = Cursors.WaitCursor
            ws = xlBook.Worksheets("Concrete")
            comboSS.Items.Clear()
            comboSS.BeginUpdate()
            I = 0
            Do
                For J = 0 To 4
                    StdSections(I, J) = ws.Range("A2").Offset(I, J).Value
                Next J
                If StdSections(I, 1) = "" Then Exit Do
                comboSS.Items.Add(StdSections(I, 0))
                I = I + 1
                If I > 320 Then Exit Do
            Loop
            comboSS.EndUpdate()
            Cursor.Current = Cursors.Default
        End If
        Exit Sub
Err1:   Dim ErrorNum As Integer = Err.Number
        MsgBox("Error Number " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
    End Sub
    ''' <summary>
    ''' A section not in the list: the Steel Sections choice and the list are cleared, so the name
    ''' is typed into comboSS and the four properties into their boxes. Choosing Steel Sections
    ''' again reloads the list.
    ''' </summary>
    Private Sub cmdCustom_Click(sender As Object, e As EventArgs) Handles cmdCustom.Click
        ' If clearing the list raises a selection change with index -1,
        ' comboSS_SelectedIndexChanged ignores it. The unchecked button also loads nothing, so the
        ' typed values stay in place.
        obSteelSections.Checked = False
        comboSS.Items.Clear()
        comboSS.Text = ""
    End Sub
    ''' <summary>
    ''' One handler serves four combo boxes. Each copies column 1 of the chosen PileSections row
    ''' into its own text box and ignores an index of -1.
    ''' </summary>
    Private Sub cmbLAPname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLAPname.SelectedIndexChanged, cmbRAPname.SelectedIndexChanged, cmbLPPname.SelectedIndexChanged, cmbRPPname.SelectedIndexChanged
        Dim I As Short
        Select Case CType(sender, ComboBox).Name
            Case "cmbLAPname"
                I = cmbLAPname.SelectedIndex
                If I >= 0 Then tbAbutPilesLMI.Text = PileSections(I, 1)
            Case "cmbRAPname"
                I = cmbRAPname.SelectedIndex
                If I >= 0 Then tbAbutPilesRMI.Text = PileSections(I, 1)
            Case "cmbLPPname"
                I = cmbLPPname.SelectedIndex
                If I >= 0 Then tbPierPilesLMI.Text = PileSections(I, 1)
            Case "cmbRPPname"
                I = cmbRPPname.SelectedIndex
                If I >= 0 Then tbPierPilesRMI.Text = PileSections(I, 1)
        End Select
    End Sub
    ''' <summary>
    ''' Handles both distribution buttons. The live-load buttons follow the load case: FLS1 or SLS2
    ''' enables only obLive2Pos and obLive2Neg, User enables all four, and any other case enables
    ''' only obLivePos and obLiveNeg. With obUseFactors checked, obExt and obInt follow the same
    ''' pattern and the "Rem" pair is used. Otherwise obExt and obInt are all disabled and the "All"
    ''' pair is used. The pair not in use is disabled and unchecked, and its factor box is hidden
    ''' and cleared.
    ''' </summary>
    Public Sub ShowHideDistribution(sender As Object, e As EventArgs) Handles obUseFactors.CheckedChanged, obUserDefined.CheckedChanged
        If obUseFactors.Checked Then
            If obFLS1.Checked Or obSLS2.Checked Then
                obExt1.Enabled = False
                obInt1.Enabled = False
                obExt2.Enabled = True
                obInt2.Enabled = True
                obLivePos.Enabled = False
                obLiveNeg.Enabled = False
                obLive2Pos.Enabled = True
                obLive2Neg.Enabled = True
            ElseIf obUser.Checked Then
                obExt1.Enabled = True
                obInt1.Enabled = True
                obExt2.Enabled = True
                obInt2.Enabled = True
                obLivePos.Enabled = True
                obLiveNeg.Enabled = True
                obLive2Pos.Enabled = True
                obLive2Neg.Enabled = True
            Else
                obExt1.Enabled = True
                obInt1.Enabled = True
                obExt2.Enabled = False
                obInt2.Enabled = False
                obLivePos.Enabled = True
                obLiveNeg.Enabled = True
                obLive2Pos.Enabled = False
                obLive2Neg.Enabled = False
            End If
            obDivRem.Enabled = True
            obLFRem.Enabled = True
            obDivAll.Enabled = False
            obLFAll.Enabled = False
            tbLF2.Visible = False
            obDivAll.Checked = False
            obLFAll.Checked = False
            tbLF2.Text = ""
            ' obDivRem is disabled only when every span counted by NmbrSpans has BType "A" or "B".
            ' Example: with NmbrSpans = 2, BType(0) = "A" and BType(1) = "B", it is disabled. If
            ' BType(1) = "C", it stays enabled. Any NmbrSpans other than 1, 2 or 3 leaves it
            ' enabled.
            If (BType(0) = "A" Or BType(1) = "A" Or BType(2) = "A" Or
                     BType(0) = "B" Or BType(1) = "B" Or BType(2) = "B") Then
                If NmbrSpans = 1 Then
                    obDivRem.Enabled = False
                ElseIf (NmbrSpans = 2 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B")) Then
                    obDivRem.Enabled = False
                ElseIf (NmbrSpans = 3 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") And (BType(2) = "A" Or BType(2) = "B")) Then
                    obDivRem.Enabled = False
                End If
            End If
        Else
            obExt1.Enabled = False
            obExt2.Enabled = False
            obInt1.Enabled = False
            obInt2.Enabled = False

            ' Without factors, the live-load buttons still follow the load case exactly as in the
            ' factors branch.
            If obFLS1.Checked Or obSLS2.Checked Then
                obLivePos.Enabled = False
                obLiveNeg.Enabled = False
                obLive2Pos.Enabled = True
                obLive2Neg.Enabled = True
            ElseIf obUser.Checked Then
                obLivePos.Enabled = True
                obLiveNeg.Enabled = True
                obLive2Pos.Enabled = True
                obLive2Neg.Enabled = True
            Else
                obLivePos.Enabled = True
                obLiveNeg.Enabled = True
                obLive2Pos.Enabled = False
                obLive2Neg.Enabled = False
            End If
            obDivRem.Enabled = False
            obLFRem.Enabled = False
            obDivRem.Checked = False
            obLFRem.Checked = False
            tbLF1.Visible = False
            tbLF1.Text = ""
            obDivAll.Enabled = True
            obLFAll.Enabled = True
            ' Same all-spans test as above, applied to obDivAll instead of obDivRem.
            If BType(0) = "A" Or BType(1) = "A" Or BType(2) = "A" Or
               BType(0) = "B" Or BType(1) = "B" Or BType(2) = "B" Then
                If NmbrSpans = 1 Then
                    obDivAll.Enabled = False
                ElseIf (NmbrSpans = 2 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B")) Then
                    obDivAll.Enabled = False

                ElseIf (NmbrSpans = 3 And (BType(0) = "A" Or BType(0) = "B") And (BType(1) = "A" Or BType(1) = "B") And (BType(2) = "A" Or BType(2) = "B")) Then
                    obDivAll.Enabled = False
                End If
            End If


        End If
    End Sub

End Class
