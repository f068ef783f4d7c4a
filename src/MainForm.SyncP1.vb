' Posts the cross-section typed on the form for the current section into the workbook's DEFINE,
' Define2 and Thermal sheets, then checks every span for consistency. SyncP1 first requires
' geometry 2 to be synchronized and the DEFINE results to be cleared. It then unprotects the
' sheets, blanks the Define2 input cells, checks each visible text box and writes its text into
' named Define2 cells. If DefErr is still False, those values and figures derived from them are
' copied into the per-member columns of DEFINE for every member whose section equals
' CurrentSection, and each such member is marked in PostProperties. A second pass checks depths,
' member-length sums and posting state, then either disables the sync button and moves on or shows
' the message found. Runtime errors go to one handler, which reports the field named in PnError or
' ends the program.
Option Strict Off
Option Explicit On

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs CurrentMember, CurrentSection, MemberSections, MemberLengths, NmbrMembers, Profiles
    ''' and PostProperties to be filled beforehand. The worksheet variables wd, wd2, wt and wsf and
    ''' the workbook xlBook are held outside this method.
    ''' </summary>
    Private Sub SyncP1()

        Dim lComboName As String, sQQ As String, CurRadio As Short, SpanStr As String
        Dim mDepth As Double
        Dim nDepth As Double
        ' PnError always holds the message for the field being handled. If a conversion such as
        ' CDbl of non-numeric text raises error 13, the handler at L0 shows this text, so it names
        ' the field that failed.
        Dim PnError As String, IValue As Short, XSs As String
        Dim I As Integer, J As Integer
        Dim MemberTag As String

        ' Every runtime error below jumps to L0. Values already written to the sheets stay there.
        On Error GoTo L0

        '  'Don't sync if geometry 2 panel not synchronized.
        If cmdSyncG.Enabled = True Then
            ' An enabled cmdSyncG button means the geometry 2 tab has pending changes. Selecting
            ' tab index 2 sends the user there.
            MsgBox("Geometry 2 Not Synchronized", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
            SSTab1.SelectedIndex = 2
            Exit Sub
        End If

        lComboName = Me.lbComboType.Text

        ' DEFINE receives the per-span member data, and it is activated so later Select and Offset
        ' calls act on it.
        wd = xlBook.Worksheets("DEFINE")
        wd.Activate()
        wsf = xlBook.Worksheets("ws-f1")

        'Check if Result Cells in DEFINE Spreadsheet have been cleared.
        'Results must be empty for posting to be successful.
        Dim DefErr As Boolean = False

        ' The ResultsStatus cell holding "Filled" means earlier results exist. They must be
        ' emptied before new section data can be posted.
        If wd.Range("ResultsStatus").Value = "Filled" Then
            ' Style 1 is OK/Cancel, and MsgBox returns 1 only for OK, so IValue = 1 means the user
            ' agreed to clear the results.
            IValue = CShort(MsgBox("Result Tables Must be Cleared to Continue ?", 1, "BRIDGframe"))
            If IValue = 1 Then
                ' The form is hidden and Excel is shown while the workbook's own BlankResults
                ' macro runs. Both are restored afterwards.
                Me.Hide()
                wd.Unprotect("X1ol0O{Abz2TdQ%72mD")
                xlBook.Application.Visible = True
                xlBook.Application.Run("Define.BlankResults")
                wd.Protect("X1ol0O{Abz2TdQ%72mD")
                wd.Activate()
                Me.Show()
            Else
                ' On Cancel the sheet is protected again and nothing is posted.
                wd.Protect("X1ol0O{Abz2TdQ%72mD")
                Exit Sub
            End If
        End If

        '    'Check if member has been selected prior to posting
        If CurrentMember = "" Then
            MsgBox("No Member Selected", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
            Exit Sub
        End If

        ' The wait cursor is reset at the normal end and again in the error handler.
        Cursor.Current = Cursors.WaitCursor

        ' All three sheets are unprotected before any write. Every path that reaches the end
        ' protects them again.
        wd.Unprotect("X1ol0O{Abz2TdQ%72mD")
        wd2 = xlBook.Worksheets("Define2")
        wd2.Unprotect("X1ol0O{Abz2TdQ%72mD")
        wt = xlBook.Worksheets("Thermal")
        wt.Unprotect("X1ol0O{Abz2TdQ%72mD")

        'Clear all variables to be posted to blank since these may
        'not be filled in depending on section type and user entry.
        'This information may have been previously input
        'and then deleted by user.  In this case the posted info
        'when the first span was filled in would still be present.
        wd2.Range("Super1").Value = ""
        wd2.Range("Super4").Value = ""
        wd2.Range("CClass2").Value = ""
        wd2.Range("CDen2").Value = ""
        wd2.Range("ESuperS").Value = ""
        wd2.Range("GirderType").Value = ""
        wd2.Range("CClass3").Value = ""
        wd2.Range("CDen3").Value = ""
        wd2.Range("ESuperS").Value = ""
        wd2.Range("GirderCount").Value = ""
        wd2.Range("Girder1").Value = ""
        wd2.Range("Girder2").Value = ""
        wd2.Range("Girder3").Value = ""
        wd2.Range("Girder4").Value = ""
        wd2.Range("Girder6").Value = ""
        wd2.Range("EsSpan1").Value = ""
        wd2.Range("EsSpan2").Value = ""
        wd2.Range("EsSpan3").Value = ""

        ' Member index 0 is passed for every span before any new values are posted. The per-member
        ' calls with J follow later, once a member is known to be selected.
        BlankSpan(1, 0)
        BlankSpan(2, 0)
        BlankSpan(3, 0)

        PnError = "Deck Width as per A5.1.4 (cm): is INVALID"

        ' The deck width is always checked, hidden or not. IsNumeric rejects text such as "abc",
        ' and Val(...) <= 0 rejects "0" or "-3", so "12.5" passes.
        If Not IsNumeric(tbSG1.Text) Or Val(tbSG1.Text) * 1 <= 0 Then
            DefErr = SynchP1Error(PnError)
        End If

        wd2.Range("Super1").Value = tbSG1.Text
        PnError = "Deck Width ""B"": is INVALID"
        ' Each nested single-line If checks a field only when its text box is visible. Hidden
        ' fields are still written to Define2 as they are, often as blank text.
        If tbSG2.Visible = True Then If Not IsNumeric(tbSG2.Text) Or Val(tbSG2.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)

        PnError = "Deck Depth (cm): is INVALID"
        If tbSG4.Visible = True Then If Not IsNumeric(tbSG4.Text) Or Val(tbSG4.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
        wd2.Range("Super4").Value = tbSG4.Text
        PnError = "Deck Concrete ""f'c"" (MPa): is INVALID"
        If tbSG7.Visible = True Then If Not IsNumeric(tbSG7.Text) Or Val(tbSG7.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)

        wd2.Range("CClass2").Value = tbSG7.Text
        PnError = "Deck Concrete Density (kg/m³): is INVALID"
        If tbSG8.Visible = True Then If Not IsNumeric(tbSG8.Text) Or Val(tbSG8.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)

        'Note Result Class3 order is reversed below for Slab or Girder Concrete
        wd2.Range("CDen2").Value = tbSG8.Text
        ' A first letter of "C" in the combo type selects the concrete girder path (GirderType 1).
        ' Any other letter selects the steel path (GirderType 2), where tbGG_5 holds the steel
        ' modulus rather than a concrete strength.
        If Strings.Left(Me.lbComboType.Text, 1) = "C" Then
            wd2.Range("GirderType").Value = 1
            'Note Result Class3 order is reversed below for Slab or Girder Concrete
            If Strings.Right(Me.lbComboType.Text, 1) = "C" Then
                'Concrete Form
                PnError = "Girder Concrete ""f'c"" (MPa): is INVALID"
                If tbGG_5.Visible = True Then If Not IsNumeric(tbGG_5.Text) Or Val(tbGG_5.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
                wd2.Range("CClass3").Value = tbGG_5.Text
                PnError = "Girder Concrete Density (kg/m³): is INVALID"
                If tbGG_6.Visible = True Then If Not IsNumeric(tbGG_6.Text) Or Val(tbGG_6.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
                wd2.Range("CDen3").Value = tbGG_6.Text
            Else
                'Not Composite Form
                PnError = "Slab Concrete ""f'c"" (MPa): is INVALID"
                If tbGG_5.Visible = True Then If Not IsNumeric(tbGG_5.Text) Or Val(tbGG_5.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
                wd2.Range("CClass3").Value = tbGG_5.Text
                PnError = "Slab Concrete Density (kg/m³): is INVALID"
                If tbGG_6.Visible = True Then If Not IsNumeric(tbGG_6.Text) Or Val(tbGG_6.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
                wd2.Range("CDen3").Value = tbGG_6.Text
            End If
        Else
            'Not Concrete Form
            wd2.Range("GirderType").Value = 2
            PnError = "Girder Steel ""Es""(MPa): is INVALID"
            If tbGG_5.Visible = True Then If Not IsNumeric(tbGG_5.Text) Or Val(tbGG_5.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("ESuperS").Value = tbGG_5.Text
        End If

        ' The girder count must be a positive number when its box is shown.
        PnError = "Number of Girders is INVALID"
        If tbGG8.Visible Then If Not IsNumeric(tbGG8.Text) Or Val(tbGG8.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)

        ' When the count box is hidden, a count of 1 is stored. The later GArea and SuperA
        ' products then use a single girder's area.
        If tbGG8.Visible = True Then wd2.Range("GirderCount").Value = tbGG8.Text Else wd2.Range("GirderCount").Value = 1

        ' The girder name from comboSS is stored whether or not the combo box is shown. The
        ' per-member GirderName cells below test its visibility.
        wd2.Range("Girder1").Value = comboSS.Text

        'Right letter of Combo Name B Has a 3rd order profile calculation which uses the area and inertia
        If Strings.Right(Me.lbComboType.Text, 1) = "A" Or Strings.Right(Me.lbComboType.Text, 1) = "B" Then
            PnError = "Slab Depth ""dg""  is INVALID"
            If tbGG_1.Visible = True Then If Not IsNumeric(tbGG_1.Text) Or Val(tbGG_1.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder2").Value = tbGG_1.Text
            PnError = "Area of Slab ""Ag"" (cm²): is INVALID"
            If tbGG_2.Visible = True Then If Not IsNumeric(tbGG_2.Text) Or Val(tbGG_2.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder3").Value = tbGG_2.Text
            PnError = "Moment of Inertia of Slab ""Ig"" (cm^4): is INVALID"

            If tbGG_3.Visible = True Then If Not IsNumeric(tbGG_3.Text) Or Val(tbGG_3.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder4").Value = tbGG_3.Text
            PnError = "N.A. to Slab Bottom ""yb"" (cm): is INVALID"

            If tbGG_4.Visible = True Then If Not IsNumeric(tbGG_4.Text) Or Val(tbGG_4.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder6").Value = tbGG_4.Text
            PnError = "Slab Concrete at Transfer ""f'ci""(MPa): is INVALID"

            ' f'ci is only checked here and is not written to Define2. It is posted per span to
            ' CGTrans from tbGG_7 directly.
            If tbGG_7.Visible = True Then If Not IsNumeric(tbGG_7.Text) Or Val(tbGG_7.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
        Else

            '8.04 Tapering Eqtn
            PnError = "Girder Depth ""dg"" (cm): is INVALID"
            If tbGG_1.Visible = True Then If Not IsNumeric(tbGG_1.Text) Or Val(tbGG_1.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder2").Value = tbGG_1.Text
            PnError = "Area of Single Girder ""Ag"" (cm²): is INVALID"

            'Non-Composite Area and MoI are in wd2 cells Girder3 and Girder4
            If tbGG_2.Visible = True Then If Not IsNumeric(tbGG_2.Text) Or Val(tbGG_2.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder3").Value = tbGG_2.Text
            PnError = "Moment of Inertia of Single Girder ""Ig"" (cm^4): is INVALID"

            'Non-Composite Area and MoI are in wd2 cells Girder3 and Girder4
            If tbGG_3.Visible = True Then If Not IsNumeric(tbGG_3.Text) Or Val(tbGG_3.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder4").Value = tbGG_3.Text
            PnError = "N.A. to Girder Bottom ""yb"" (cm): is INVALID"

            'Non-Composite yb is in wd2 Girder cell 6
            'Composite yb is in wd2 MC Combo D cell 145
            If tbGG_4.Visible = True Then If Not IsNumeric(tbGG_4.Text) Or Val(tbGG_4.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
            wd2.Range("Girder6").Value = tbGG_4.Text
            PnError = "Girder Concrete at Transfer ""f'ci""(MPa): is INVALID"

            If tbGG_7.Visible = True Then If Not IsNumeric(tbGG_7.Text) Or Val(tbGG_7.Text) * 1 <= 0 Then DefErr = SynchP1Error(PnError)
        End If

        ' Any failed field check stops the method before DEFINE is touched.
        If DefErr = True Then Exit Sub

        PnError = "Program Error"
        'Need to Select Member Sections worksheet in order to use Offset Nxt Line
        wd.Range("MemberSections").Select()

        For I = 1 To 3
            For J = 1 To 7
                ' Row offset J and column offset I - 1 lay out the table with one column per span
                ' and one row per member. The section for span 2, member 3 lands 3 rows below and
                ' 1 column right of MemberSections.
                wd.Range("MemberSections").Offset(J, I - 1).Value = MemberSections(I, J)
            Next J
        Next I

        wd.Range("Members1").Value = NmbrMembers(1)
        wd.Range("Members2").Value = NmbrMembers(2)
        wd.Range("Members3").Value = NmbrMembers(3)

        ' These arrays are sized (3) and (3, 7), so indices 0 to 3 and 0 to 7 are valid. Row and
        ' column 0 stay False, and indices start at 1 like the spans and members.
        Dim MemberPostSectionFlag(3) As Boolean
        Dim MemberPostCurReq As Boolean 'Prevents Section Values from Erasing When Adding Member Sections.
        Dim MemberSelected(3, 7) As Boolean

        ' A member is selected when its assigned section equals CurrentSection. If
        ' MemberSections(2, 3) is 4 and CurrentSection is "4", MemberPostSectionFlag(2) and
        ' MemberSelected(2, 3) both become True.
        For I = 1 To 3 'Initialize MemberPostCurReq
            For J = 1 To 7
                'Initialize MemberSelected for Selecting Display of Members
                MemberSelected(I, J) = False
            Next
            MemberPostSectionFlag(I) = False
            For J = 1 To 7
                If MemberSections(I, J) = CDbl(CurrentSection) Then
                    MemberPostSectionFlag(I) = True 'Initialize MemberPostCurReq
                    MemberSelected(I, J) = True 'Initialize MemberSelected
                End If
            Next
        Next

        'Fix Zeroes problem
        If MemberPostSectionFlag(1) Then

            wd.Range("SlabProfile1").Value = Profiles(1)
            wd.Range("GirderCount1").Value = wd2.Range("GirderCount").Value
            wd.Range("SuperW1").Value = tbSG1.Text
            wd.Range("DWidthB1").Value = tbSG2.Text

            For J = 1 To 7

                If MemberSelected(1, J) Then

                    ' Span 1, member J is cleared just before its new values are written, and only
                    ' for members using the current section.
                    BlankSpan(1, J) 'Clears Span Results on Members Unchecked

                    'Span1 Section Pieces
                    wd.Range("SectionNumber1").Offset(0, J - 1).Value = tbCurrentSection.Text
                    If comboSS.Visible Then _
                        wd.Range("GirderName1").Offset(0, J - 1).Value = comboSS.Text Else _
                        wd.Range("GirderName1").Offset(0, J - 1).Value = ""
                    wd.Range("SuperDepth1").Offset(0, J - 1).Value = tbGG_1.Text
                    wd.Range("MemberLen1").Offset(0, J - 1).Value = MemberLengths(1, J)

                    wd.Range("SDepth1").Value = wd2.Range("Super4")
                    ' The total depth adds deck depth and girder depth, for example 20 + 120 =
                    ' 140. The deck slab area multiplies width by deck depth, for example 1000 *
                    ' 20 = 20000. Define2 holds these as cell values, and late binding converts
                    ' them.
                    wd.Range("SuperD1").Offset(0, J - 1).Value = wd2.Range("Super4").Value + wd2.Range("Girder2").Value
                    wd.Range("AreaS1").Offset(0, J - 1).Value = wd2.Range("Super1").Value * wd2.Range("Super4").Value

                    ' A last letter of "A" treats the whole section as one rectangle of deck width
                    ' b and depth d. Area is b*d, inertia is b*d^3/12 and yb is d/2. With b = 1000
                    ' and d = 50, that gives 50000, about 10416666.7 and 25. Format returns text,
                    ' so the inertia cells receive a string rounded to one decimal.
                    If Strings.Right(Me.lbComboType.Text, 1) = "A" Then
                        '8.04 Tapered Structural Section Eqtn Area and MoI Equations change for Span 1 Girder and Slab Structural Pieces
                        wd.Range("G1Area1").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text)
                        wd.Range("_GMI1").Offset(0, J - 1).Value = Format(CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) ^ 3 / 12, "#.#")
                        wd.Range("_Gyb1").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2

                        ' Girder2 was written from tbGG_1 above, so this uses the same depth as
                        ' _GMI1.
                        wd.Range("Span1I").Offset(0, J - 1).Value = Format(Me.tbSG1.Text * wd2.Range("Girder2").Value ^ 3 / 12, "#.#")

                        wd.Range("GArea1").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("SuperA1").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("ybgG1").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2 'Same as _Gyb1
                        wd.Range("ybgG1b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2
                        wd.Range("YMS1").Value = wd2.Range("ESuperS").Value

                        If tbSG9.Visible Then
                            PnError = "Length of Haunch Must be <= Length of Span/2"
                            ' The haunch length is compared with fifty times the span length text.
                            ' A span of 20 gives a limit of 1000. A failure sets DefErr, which is
                            ' acted on after all three spans are posted.
                            If Val(Me.tbSG9.Text) > Val(Me.tbSpanLen_0.Text) * 50 Then
                                DefErr = SynchP1Error(PnError)
                            End If
                            wd.Range("S1HaunchL").Value = tbSG9.Text
                        End If

                    Else
                        ' Otherwise the girder values typed on the form are copied as they are.
                        ' The totals multiply single-girder area by the girder count and, for
                        ' SuperA1, add the slab area from the ASlab cell.
                        wd.Range("G1Area1").Offset(0, J - 1).Value = wd2.Range("Girder3").Value
                        wd.Range("_GMI1").Offset(0, J - 1).Value = wd2.Range("Girder4").Value
                        wd.Range("_Gyb1").Offset(0, J - 1).Value = wd2.Range("Girder6").Value

                        wd.Range("Span1I").Offset(0, J - 1).Value = wd2.Range("ISuper").Value

                        wd.Range("GArea1").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value
                        wd.Range("SuperA1").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value + wd2.Range("ASlab").Value
                        ' The absolute value is used because the ybgGirder cell may hold a signed
                        ' distance.
                        wd.Range("ybgG1").Offset(0, J - 1).Value = Math.Abs(wd2.Range("ybgGirder").Value)

                        ' When both deck depth and girder depth are zero, there is no section to
                        ' measure from, so the cell is blanked. Otherwise the top distance is
                        ' girder depth minus |ybgGirder|, for example 120 - |-55| = 65.
                        If (wd2.Range("Super4").Value = 0 And wd2.Range("Girder2").Value = 0) Then
                            wd.Range("ybgG1b").Offset(0, J - 1).Value = ""
                        Else
                            wd.Range("ybgG1b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value - Math.Abs(wd2.Range("ybgGirder").Value)
                        End If
                        wd.Range("YMS1").Value = wd2.Range("ESlab").Value
                    End If
                    ' Concrete girders post the concrete modulus, strength class, transfer
                    ' strength and density. Steel girders post the steel modulus instead, also
                    ' store it per span in EsSpan1 on Define2, and blank the concrete cells.
                    If Strings.Left(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("Span1E").Value = wd2.Range("ESuperC").Value
                        wd.Range("ClassC1").Value = wd2.Range("CClass3").Value
                        If tbGG_7.Visible = True Then wd.Range("CGTrans1").Value = tbGG_7.Text Else wd.Range("CGTrans1").Value = ""
                        wd.Range("CGDen1").Value = wd2.Range("CDen3").Value
                    Else
                        wd.Range("Span1E").Value = wd2.Range("ESuperS").Value
                        wd2.Range("EsSpan1").Value = wd2.Range("ESuperS").Value
                        wd.Range("ClassC1").Value = ""
                        wd.Range("CGTrans1").Value = ""
                        wd.Range("CGDen1").Value = ""
                    End If

                    ' The deck concrete class and density are posted only when the combo type ends
                    ' in "C". Otherwise they are blanked.
                    If Strings.Right(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("ClassCD1").Value = wd2.Range("CClass2")
                        wd.Range("CDDen1").Value = wd2.Range("CDen2")
                    Else
                        wd.Range("ClassCD1").Value = ""
                        wd.Range("CDDen1").Value = ""
                    End If

                    ' For span types A, C1 and C2, the second inertia cell is blanked. The Thermal
                    ' sheet's DepthC1 is set once, from member 1, as girder plus deck depth, and
                    ' only for a Constant profile. Other span types take ISuper2 and the slab
                    ' depth.
                    If obS1TypeA.Checked Or obS1TypeC1.Checked Or obS1TypeC2.Checked Then
                        wd.Range("Span1I3n").Offset(0, J - 1).Value = ""
                        If J = 1 Then
                            If wd.Range("SlabProfile1").Value = "Constant" Then
                                wt.Range("DepthC1").Value = wd2.Range("Girder2").Value + wd2.Range("Super4").Value
                            Else
                                wt.Range("DepthC1").Value = ""
                            End If
                        End If

                    Else
                        wd.Range("Span1I3n").Offset(0, J - 1).Value = wd2.Range("ISuper2").Value

                        If J = 1 Then
                            wt.Range("DepthC1").Value = wd.Range("SDepth1").Value
                        End If
                    End If
                    ' The "Y" flag is what the posting check near the end looks for. Members never
                    ' flagged report that posting is still required.
                    PostProperties(1, J) = "Y"

                End If

            Next
            ' After span 1 has been posted from the section data, its default option is unchecked.
            cbUseDef1.Checked = False

        End If

        ' Span 2 follows the same steps as span 1 with the span-2 named cells. The haunch limit
        ' uses tbSpanLen_1.
        If MemberPostSectionFlag(2) Then
            wd.Range("SlabProfile2").Value = Profiles(2)
            wd.Range("GirderCount2").Value = wd2.Range("GirderCount").Value
            wd.Range("SuperW2").Value = tbSG1.Text
            wd.Range("DWidthB2").Value = tbSG2.Text

            For J = 1 To 7

                If MemberSelected(2, J) Then

                    BlankSpan(2, J)

                    'Span2 Section Pieces
                    wd.Range("SectionNumber2").Offset(0, J - 1).Value = tbCurrentSection.Text
                    If comboSS.Visible Then _
                        wd.Range("GirderName2").Offset(0, J - 1).Value = comboSS.Text Else _
                        wd.Range("GirderName2").Offset(0, J - 1).Value = ""
                    wd.Range("SuperDepth2").Offset(0, J - 1).Value = tbGG_1.Text
                    wd.Range("MemberLen2").Offset(0, J - 1).Value = MemberLengths(2, J)

                    wd.Range("SDepth2").Value = wd2.Range("Super4")
                    wd.Range("SuperD2").Offset(0, J - 1).Value = wd2.Range("Super4").Value + wd2.Range("Girder2").Value
                    wd.Range("AreaS2").Offset(0, J - 1).Value = wd2.Range("Super1").Value * wd2.Range("Super4").Value

                    If Strings.Right(Me.lbComboType.Text, 1) = "A" Then
                        '8.04 Tapered Structural Section Eqtn Area and MoI Equations change for Span 2 Girder and Slab Structural Pieces
                        wd.Range("G1Area2").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text)
                        wd.Range("_GMI2").Offset(0, J - 1).Value = Format(CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) ^ 3 / 12, "#.#")
                        wd.Range("_Gyb2").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2

                        wd.Range("Span2I").Offset(0, J - 1).Value = Format(Me.tbSG1.Text * wd2.Range("Girder2").Value ^ 3 / 12, "#.#")

                        wd.Range("GArea2").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("SuperA2").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("ybgG2").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2 'Same as _Gyb1
                        wd.Range("ybgG2b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2
                        wd.Range("YMS2").Value = wd2.Range("ESuperS").Value

                        If tbSG9.Visible Then
                            PnError = "Length of Haunch Must be <= Length of Span/2"
                            ' The haunch limit is fifty times the span 2 length text.
                            If Val(Me.tbSG9.Text) > Val(Me.tbSpanLen_1.Text) * 50 Then
                                DefErr = SynchP1Error(PnError)
                            End If
                            wd.Range("S2HaunchL").Value = tbSG9.Text
                        End If

                    Else
                        wd.Range("G1Area2").Offset(0, J - 1).Value = wd2.Range("Girder3").Value
                        wd.Range("_GMI2").Offset(0, J - 1).Value = wd2.Range("Girder4").Value
                        wd.Range("_Gyb2").Offset(0, J - 1).Value = wd2.Range("Girder6").Value

                        wd.Range("Span2I").Offset(0, J - 1).Value = wd2.Range("ISuper").Value

                        wd.Range("GArea2").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value
                        wd.Range("SuperA2").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value + wd2.Range("ASlab").Value
                        wd.Range("ybgG2").Offset(0, J - 1).Value = Math.Abs(wd2.Range("ybgGirder").Value)
                        If (wd2.Range("Super4").Value = 0 And wd2.Range("Girder2").Value = 0) Then
                            wd.Range("ybgG2b").Offset(0, J - 1).Value = ""
                        Else
                            wd.Range("ybgG2b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value - Math.Abs(wd2.Range("ybgGirder").Value)
                        End If

                        wd.Range("YMS2").Value = wd2.Range("ESlab").Value
                    End If
                    If Strings.Left(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("Span2E").Value = wd2.Range("ESuperC").Value
                        wd.Range("ClassC2").Value = wd2.Range("CClass3").Value
                        If tbGG_7.Visible = True Then wd.Range("CGTrans2").Value = tbGG_7.Text Else wd.Range("CGTrans2").Value = ""
                        wd.Range("CGDen2").Value = wd2.Range("CDen3").Value
                    Else
                        wd.Range("Span2E").Value = wd2.Range("ESuperS").Value
                        wd2.Range("EsSpan2").Value = wd2.Range("ESuperS").Value
                        wd.Range("ClassC2").Value = ""
                        wd.Range("CGTrans2").Value = ""
                        wd.Range("CGDen2").Value = ""
                    End If

                    If Strings.Right(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("ClassCD2").Value = wd2.Range("CClass2")
                        wd.Range("CDDen2").Value = wd2.Range("CDen2")
                    Else
                        wd.Range("ClassCD2").Value = ""
                        wd.Range("CDDen2").Value = ""
                    End If

                    If obS2TypeA.Checked Or obS2TypeC1.Checked Or obS2TypeC2.Checked Then
                        wd.Range("Span2I3n").Offset(0, J - 1).Value = ""
                        If J = 1 Then
                            If wd.Range("SlabProfile2").Value = "Constant" Then
                                wt.Range("DepthC2").Value = wd2.Range("Girder2").Value + wd2.Range("Super4").Value
                            Else
                                wt.Range("DepthC2").Value = ""
                            End If
                        End If

                    Else
                        wd.Range("Span2I3n").Offset(0, J - 1).Value = wd2.Range("ISuper2").Value

                        If J = 1 Then
                            wt.Range("DepthC2").Value = wd.Range("SDepth2").Value
                        End If

                    End If

                    PostProperties(2, J) = "Y"
                End If
            Next
            cbUseDef2.Checked = False
        End If


        ' Span 3 follows the same steps with the span-3 named cells. The haunch limit uses
        ' tbSpanLen_2.
        If MemberPostSectionFlag(3) Then
            wd.Range("SlabProfile3").Value = Profiles(3)
            wd.Range("GirderCount3").Value = wd2.Range("GirderCount").Value
            wd.Range("SuperW3").Value = tbSG1.Text
            wd.Range("DWidthB3").Value = tbSG2.Text

            For J = 1 To 7

                If MemberSelected(3, J) Then

                    BlankSpan(3, J)

                    'Span3 Section Pieces
                    wd.Range("SectionNumber3").Offset(0, J - 1).Value = tbCurrentSection.Text
                    If comboSS.Visible Then _
                        wd.Range("GirderName3").Offset(0, J - 1).Value = comboSS.Text Else _
                        wd.Range("GirderName3").Offset(0, J - 1).Value = ""
                    wd.Range("SuperDepth3").Offset(0, J - 1).Value = tbGG_1.Text
                    wd.Range("MemberLen3").Offset(0, J - 1).Value = MemberLengths(3, J)

                    wd.Range("SDepth3").Value = wd2.Range("Super4")
                    wd.Range("SuperD3").Offset(0, J - 1).Value = wd2.Range("Super4").Value + wd2.Range("Girder2").Value
                    wd.Range("AreaS3").Offset(0, J - 1).Value = wd2.Range("Super1").Value * wd2.Range("Super4").Value

                    If Strings.Right(Me.lbComboType.Text, 1) = "A" Then
                        '8.04 Tapered Structural Section Eqtn Area and MoI Equations change for Span 3 Girder and Slab Structural Pieces
                        wd.Range("G1Area3").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text)
                        wd.Range("_GMI3").Offset(0, J - 1).Value = Format(CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) ^ 3 / 12, "#.#")
                        wd.Range("_Gyb3").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2

                        wd.Range("Span3I").Offset(0, J - 1).Value = Format(tbSG1.Text * wd2.Range("Girder2").Value ^ 3 / 12, "#.#")

                        wd.Range("GArea3").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("SuperA3").Offset(0, J - 1).Value = CDbl(tbSG1.Text) * CDbl(tbGG_1.Text) 'Same as G1Area1
                        wd.Range("ybgG3").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2 'Same as _Gyb1
                        wd.Range("ybgG3b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value / 2
                        wd.Range("YMS3").Value = wd2.Range("ESuperS").Value

                        If tbSG9.Visible Then
                            PnError = "Length of Haunch Must be <= Length of Span/2"
                            ' The haunch limit is fifty times the span 3 length text.
                            If Val(Me.tbSG9.Text) > Val(Me.tbSpanLen_2.Text) * 50 Then
                                DefErr = SynchP1Error(PnError)
                            End If
                            wd.Range("S3HaunchL").Value = tbSG9.Text
                        End If

                    Else
                        wd.Range("G1Area3").Offset(0, J - 1).Value = wd2.Range("Girder3").Value

                        wd.Range("_GMI3").Offset(0, J - 1).Value = wd2.Range("Girder4").Value
                        wd.Range("_Gyb3").Offset(0, J - 1).Value = wd2.Range("Girder6").Value

                        wd.Range("Span3I").Offset(0, J - 1).Value = wd2.Range("ISuper").Value

                        wd.Range("GArea3").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value
                        wd.Range("SuperA3").Offset(0, J - 1).Value = wd2.Range("Girder3").Value * wd2.Range("GirderCount").Value + wd2.Range("ASlab").Value
                        wd.Range("ybgG3").Offset(0, J - 1).Value = Math.Abs(wd2.Range("ybgGirder").Value)
                        If (wd2.Range("Super4").Value = 0 And wd2.Range("Girder2").Value = 0) Then
                            wd.Range("ybgG3b").Offset(0, J - 1).Value = ""
                        Else
                            wd.Range("ybgG3b").Offset(0, J - 1).Value = wd2.Range("Girder2").Value - Math.Abs(wd2.Range("ybgGirder").Value)
                        End If
                        wd.Range("YMS3").Value = wd2.Range("ESlab").Value
                    End If
                    If Strings.Left(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("Span3E").Value = wd2.Range("ESuperC").Value
                        wd.Range("ClassC3").Value = wd2.Range("CClass3").Value
                        If tbGG_7.Visible = True Then wd.Range("CGTrans3").Value = tbGG_7.Text Else wd.Range("CGTrans3").Value = ""
                        wd.Range("CGDen3").Value = wd2.Range("CDen3").Value
                    Else
                        wd.Range("Span3E").Value = wd2.Range("ESuperS").Value
                        wd2.Range("EsSpan3").Value = wd2.Range("ESuperS").Value
                        wd.Range("ClassC3").Value = ""
                        wd.Range("CGTrans3").Value = ""
                        wd.Range("CGDen3").Value = ""
                    End If

                    If Strings.Right(Me.lbComboType.Text, 1) = "C" Then
                        wd.Range("ClassCD3").Value = wd2.Range("CClass2")
                        wd.Range("CDDen3").Value = wd2.Range("CDen2")
                    Else
                        wd.Range("ClassCD3").Value = ""
                        wd.Range("CDDen3").Value = ""
                    End If

                    If obS3TypeA.Checked Or obS3TypeC1.Checked Or obS3TypeC2.Checked Then
                        wd.Range("Span3I3n").Offset(0, J - 1).Value = ""
                        If J = 1 Then
                            If wd.Range("SlabProfile3").Value = "Constant" Then
                                wt.Range("DepthC3").Value = wd2.Range("Girder2").Value + wd2.Range("Super4").Value
                            Else
                                wt.Range("DepthC3").Value = ""
                            End If
                        End If

                    Else
                        wd.Range("Span3I3n").Offset(0, J - 1).Value = wd2.Range("ISuper2").Value
                        If J = 1 Then
                            wt.Range("DepthC3").Value = wd.Range("SDepth3").Value
                        End If
                    End If
                    PostProperties(3, J) = "Y"
                End If
            Next
            cbUseDef3.Checked = False
        End If


        'Change Background to White
        For Each objcntrl As Control In Me.gbMemberLengths.Controls
            ' Each member-length text box carries a two-character Tag, such as "23" for span 2,
            ' member 3. An empty or non-numeric Tag gives 0 and 0 through Val, which points at the
            ' unused, always-False entry of MemberSelected.
            MemberTag = objcntrl.Tag
            I = CInt(Val(Strings.Left(MemberTag, 1)))
            J = CInt(Val(Strings.Right(MemberTag, 1)))
            If TypeOf objcntrl Is TextBox Then
                ' Only the boxes of members just posted are restyled, so unposted members keep
                ' their earlier look.
                If MemberSelected(I, J) Then
                    objcntrl.ForeColor = Color.Black
                    CType(objcntrl, TextBox).BorderStyle = BorderStyle.Fixed3D
                    objcntrl.BackColor = Color.White
                End If
            End If
        Next

        wd2.Protect("X1ol0O{Abz2TdQ%72mD")
        wt.Protect("X1ol0O{Abz2TdQ%72mD")
        ' Stopping here catches DefErr set by the haunch checks during posting. DEFINE is
        ' protected again before leaving.
        If DefErr = True Then
            wd.Protect("X1ol0O{Abz2TdQ%72mD")
            Exit Sub 'Test for an error when post results is attempted.
        End If

        'VALIDITY CHECKS FOLLOW
        'VALIDITY CHECKS FOLLOW
        'Reset Text on Synchronize Botton

        Dim SectionParam(7) As Single
        Dim Span As Double
        Dim SumSpanLengths As Double

        ' SpanStr collects the validity message. A later failing check overwrites an earlier one,
        ' so the last problem found in span order is the one shown.
        SpanStr = ""
        SumSpanLengths = 0

        For I = 1 To CInt(Me.NmbrSpans)
            ' For Parabolic or Tapered spans, member 1's depth (mDepth) is compared with member
            ' 2's (nDepth). nDepth may be at most three times mDepth, so 40 and 100 pass, but 40
            ' and 130 give a message.
            If Profiles(I) = "Parabolic" Or Profiles(I) = "Tapered" Then

                If I = 1 Then
                    mDepth = CDbl(Val(wd.Range("SuperDepth1").Offset(0, 0).Text))
                    nDepth = CDbl(Val(wd.Range("SuperDepth1").Offset(0, 1).Text))
                ElseIf I = 2 Then
                    mDepth = CDbl(Val(wd.Range("SuperDepth2").Offset(0, 0).Text))
                    nDepth = CDbl(Val(wd.Range("SuperDepth2").Offset(0, 1).Text))
                ElseIf I = 3 Then
                    mDepth = CDbl(Val(wd.Range("SuperDepth3").Offset(0, 0).Text))
                    nDepth = CDbl(Val(wd.Range("SuperDepth3").Offset(0, 1).Text))
                End If

                If mDepth > nDepth Then
                    SpanStr = "Depth at Ends Must Exceed Depth at Middle"
                End If

                If mDepth * 3 < nDepth Then
                    SpanStr = "Depth at Ends Must NOT Exceed 3 * Depth at Middle"
                End If

            ElseIf Profiles(I) = "Variable" Then
                Span = 0
                For J = 1 To NmbrMembers(I)
                    If I = 1 Then
                        If IsNumeric(wd.Range("MemberLen1").Offset(0, J - 1).Text) Then _
                                            Span += Val(wd.Range("MemberLen1").Offset(0, J - 1).Text)
                    ElseIf I = 2 Then
                        If IsNumeric(wd.Range("MemberLen2").Offset(0, J - 1).Text) Then _
                                            Span += Val(wd.Range("MemberLen2").Offset(0, J - 1).Text)
                    ElseIf I = 3 Then
                        If IsNumeric(wd.Range("MemberLen3").Offset(0, J - 1).Text) Then
                            SectionParam(J) = CSng(Val(wd.Range("MemberLen3").Offset(0, J - 1).Text))
                            Span += Val(wd.Range("MemberLen3").Offset(0, J - 1).Text)
                        End If

                    End If
                Next
                Span = Math.Round(Span, 4)
                If I = 1 Then
                    If Span <> Val(wd.Range("LenSpan1").Value) Then
                        SpanStr = "Sum of Member Lengths <> Length of Span 1"
                    End If
                ElseIf I = 2 Then
                    If Span <> Val(wd.Range("LenSpan2").Value) Then
                        SpanStr = "Sum of Member Lengths <> Length of Span 2"
                    End If
                ElseIf I = 3 Then
                    If Span <> Val(wd.Range("LenSpan3").Value) Then
                        SpanStr = "Sum of Member Lengths <> Length of Span 3"
                    End If
                End If

                Span = 0

            ElseIf Profiles(I) = "Constant" Then
                If I = 1 Then
                    Span = CDbl(Val(wd.Range("MemberLen1").Offset(0, 0).Text))
                    If Span <> CDbl(Val(wd.Range("LenSpan1").Text)) Then
                        MsgBox("Member 1 Span 1 Length changed to Length of Span 1", MsgBoxStyle.Information, "BRIDGframe")
                        wd.Range("MemberLen1").Offset(0, 0).Value = wd.Range("LenSpan1").Value
                        MemberLengths(1, 1) = wd.Range("LenSpan1").Value
                        tbML11.Text = Format(Val(wd.Range("LenSpan1").Value()), "####0.000")
                    End If

                ElseIf I = 2 Then
                    Span = CDbl(Val(wd.Range("MemberLen2").Offset(0, 0).Text))
                    If Span <> CDbl(Val(wd.Range("LenSpan2").Text)) Then
                        MsgBox("Member 1 Span 2 Length changed to Length of Span 2", MsgBoxStyle.Information, "BRIDGframe")
                        wd.Range("MemberLen2").Offset(0, 0).Value = wd.Range("LenSpan2").Value
                        MemberLengths(2, 1) = wd.Range("LenSpan2").Value
                        tbML21.Text = Format(Val(wd.Range("LenSpan2").Value()), "####0.000")
                    End If
                ElseIf I = 3 Then
                    Span = CDbl(Val(wd.Range("MemberLen3").Offset(0, 0).Text))
                    If Span <> CDbl(Val(wd.Range("LenSpan3").Text)) Then
                        MsgBox("Member 1 Span 3 Length changed to Length of Span 3", MsgBoxStyle.Information, "BRIDGframe")
                        wd.Range("MemberLen3").Offset(0, 0).Value = wd.Range("LenSpan3").Value
                        MemberLengths(3, 1) = wd.Range("LenSpan3").Value
                        tbML31.Text = Format(Val(wd.Range("LenSpan3").Value()), "####0.000")
                    End If
                End If
            End If
        Next
        ' DEFINE is protected here, since the posting checks below only read the form's arrays.
        wd.Protect("X1ol0O{Abz2TdQ%72mD")
        Label3_3.Text = ""

        ' This loop finds the first member, in span order, not flagged "Y". An assigned section
        ' number means that section still needs posting, and a zero means the member has no
        ' section yet. The outer loop stops as soon as SpanStr is non-empty, and that includes a
        ' message left by the profile checks.
        For I = 1 To CInt(Me.NmbrSpans)
            For J = 1 To NmbrMembers(I)
                If PostProperties(I, J) <> "Y" Then
                    If MemberSections(I, J) <> 0 Then
                        SpanStr = "Section " & Format(MemberSections(I, J), "##") & " Posting Required"
                    Else
                        SpanStr = "Span " & Format(I, "#") & " Member " & Format(J, "#") & " Not Yet Assigned to a Section"
                    End If
                    Exit For
                End If
            Next
            If SpanStr <> "" Then
                Exit For
            End If
        Next

        ' ModelChanged is set whether or not problems remain. With no message, the sync button is
        ' disabled and tab 4 is selected. Otherwise the message goes to Label3_3 with a beep, and
        ' the button stays enabled.
        ModelChanged = True
        If SpanStr = "" Then
            cmdSyncP1.Enabled = False
            SSTab1.SelectTab(4)
        Else
            Label3_3.Text = SpanStr
            Beep()
        End If
        Me.SSTab1.Focus()

        Cursor.Current = Cursors.Default

        Exit Sub
' On error the form is shown again, because the error may have come while it was hidden for the
' BlankResults macro.
L0:     'Runs when Model Synchronization Error occurs and Send Excel button is clicked in MsgBox
        Cursor.Current = Cursors.Default

        Me.Show()
        Select Case Err.Number
            ' This error number is reported as the model spreadsheet not being found, and the
            ' method returns at once.
            Case -2147417848
                MsgBox("Model Speadsheet NOT Found")
                Exit Sub
            Case 13 'Type Mismatch
                ' Type mismatch shows the message for the field being handled. After posting
                ' starts, PnError reads "Program Error" unless a haunch check set it.
                If PnError <> "" Then MsgBox(PnError, MsgBoxStyle.Exclamation, "BRIDGframe") Else MsgBox(SpanStr, MsgBoxStyle.Exclamation, "BRIDGframe")
            Case Else
                'Display Generic Error Message
                Dim ErrMsg As String = "Error Number (cmdSyncP1) " & Err.Number & " " & Err.Description

                ' Any other error ends the whole application after the message.
                ErrMsg &= vbCr & "BRIDGframe will now End"
                MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "BRIDGframe")
                End
        End Select

        ' Only the type-mismatch path reaches here, and it protects all three sheets again before
        ' returning.
        wd.Protect("X1ol0O{Abz2TdQ%72mD")
        wd2.Protect("X1ol0O{Abz2TdQ%72mD")
        wt.Protect("X1ol0O{Abz2TdQ%72mD")

    End Sub
End Class
