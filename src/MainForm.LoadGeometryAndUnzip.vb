' Loads a bridge model from the open workbook into the form's controls, and extracts zip archives
' into the working folder. LoadGeometry reads pile sections, project details, spans, bearing
' types, abutment and pier supports, pile data and earthquake visibility from named ranges on
' several worksheets. It then calls LoadMembers and LoadLoads, sets default options, records the
' registration state on DEFINE and asks whether to force synchronisation. It depends on shared
' state set elsewhere, including xlBook and wd, and fills NmbrSpans, Valid, BType and PileSections
' for later use. cmdUnzip_Click opens a zip with Ionic.Zip, hooks Unzip_ExtractProgress to drive
' the progress bar, and extracts every entry into FilePath.
Imports Ionic.Zip
Imports System.Math
Imports System.Management
Imports System.Security.Cryptography
Imports System.IO

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads from wd long before reassigning it to DEFINE near the end, so the caller must already
    ''' have pointed wd at the definition sheet and opened xlBook. Any runtime error jumps to
    ''' ErrorHandler, which reports errpos so the message names the stage that failed.
    ''' </summary>
    Private Sub LoadGeometry()

        Dim idx As Short
        Dim N3, msg As String
        Dim errpos As String = ""

        ' This prefix is replaced just before LoadMembers and LoadLoads, so an error message names
        ' the stage reached.
        errpos = "Error Number - LoadGeometry() "
        On Error GoTo ErrorHandler

        Cursor.Current = Cursors.WaitCursor
        ' Set before any sheet is read, so FileStatus stays "Loaded" even if a later read fails
        ' into the handler.
        FileStatus = "Loaded"

            'Extract Valid File Information From Spreadheet
            ws = xlBook.Worksheets("Piles")

            ' Reads at most 96 rows starting at A2 on the Piles sheet, with column A going to slot
            ' 0 and column B to slot 1. The first row whose column B is empty ends the table, but
            ' that row is still stored as the end marker. Example: rows 2 to 4 filled and B5 blank
            ' gives entries 0 to 2 plus a blank marker at index 3.
            For idx = 0 To 95
                PileSections(idx, 0) = ws.Range("A2").Offset(idx, 0).Value
                PileSections(idx, 1) = ws.Range("A2").Offset(idx, 1).Value
                If PileSections(idx, 1) = "" Then Exit For
            Next

            ' Each of the four pile-name lists is filled from the same table and stops at the same
            ' marker, so all four offer identical names. BeginUpdate and EndUpdate hold off
            ' repainting while the items are added.
            cmbLAPname.BeginUpdate()
            cmbLAPname.Items.Clear()
            For idx = 0 To 95
                If PileSections(idx, 1) = "" Then Exit For
                cmbLAPname.Items.Add(PileSections(idx, 0))
            Next
            cmbLAPname.EndUpdate()

            cmbRAPname.BeginUpdate()
            cmbRAPname.Items.Clear()
            For idx = 0 To 95
                If PileSections(idx, 1) = "" Then Exit For
                cmbRAPname.Items.Add(PileSections(idx, 0))
            Next
            cmbRAPname.EndUpdate()

            cmbLPPname.BeginUpdate()
            cmbLPPname.Items.Clear()
            For idx = 0 To 95
                If PileSections(idx, 1) = "" Then Exit For
                cmbLPPname.Items.Add(PileSections(idx, 0))
            Next
            cmbLPPname.EndUpdate()

            cmbRPPname.BeginUpdate()
            cmbRPPname.Items.Clear()
            For idx = 0 To 95
                If PileSections(idx, 1) = "" Then Exit For
                cmbRPPname.Items.Add(PileSections(idx, 0))
            Next
            cmbRPPname.EndUpdate()

            ' ws now points at the "ws" sheet instead of Piles, so every later ws.Range read comes
            ' from that sheet.
            wd2 = xlBook.Worksheets("define2")
            ws = xlBook.Worksheets("ws")
            wsf = xlBook.Worksheets("ws-f1")
            tbProject_0.Text = wd.Range("PName").Value
            tbProject_1.Text = wd.Range("PNumber").Value
            tbProject_2.Text = wd.Range("PClient").Value
            tbProject_3.Text = wd.Range("PFirm").Value
            tbProject_4.Text = wd.Range("PDesigner").Value
            tbProject_5.Text = wd.Range("PDate").Value

            ' NmbrSpans decides which span 2 and span 3 controls are filled below. The branches
            ' handle 1, 2 and 3 spans.
            NmbrSpans = wd.Range("NmbrSpans").Value
            lenS1 = wd.Range("LenSpan1").Value
            lenS2 = wd.Range("LenSpan2").Value
            lenS3 = wd.Range("LenSpan3").Value

            ' A model with more spans than SpansLicensed only produces a warning and sets Valid to
            ' "N". Loading continues, and Valid later decides whether DivSuper is loaded and what
            ' Registered records.
            If NmbrSpans > SpansLicensed Then
                N3 = "Number of Spans in Model Exceeds Number Licensed"
                N3 = N3 & vbCr & "BRIDGframe Will Continue in Demo Mode"
                MsgBox(N3, MsgBoxStyle.Exclamation, "BRIDGframe")
                Valid = "N"
            End If
            NmbrMembers(1) = wd.Range("Members1").Value
            NmbrMembers(2) = wd.Range("Members2").Value
            NmbrMembers(3) = wd.Range("Members3").Value
            ' Set before the option buttons below are checked, and this method leaves it True.
            Loading = True
            ' D3 holds a code from 1 to 5 that picks the span 1 type. Any other value checks no
            ' button. Only code 1 also writes BType(0), and the bearing flags read further down
            ' overwrite it when any of them equals 1.
            If ws.Range("D3").Value = 1 Then obS1TypeA.Checked = True : BType(0) = "A"
            If ws.Range("D3").Value = 2 Then obS1TypeB.Checked = True
            If ws.Range("D3").Value = 3 Then obS1TypeC1.Checked = True
            If ws.Range("D3").Value = 4 Then obS1TypeC2.Checked = True
            If ws.Range("D3").Value = 5 Then obS1TypeC3.Checked = True

            'Determine which Bearing Factor Table
            wf = xlBook.Worksheets("FRACTIONS")
            cmdSyncF2.Enabled = False
            ' An AutoMan value of "A" fills the automatic factor table and hides the editable
            ' factor group. "B" fills the same table but leaves the group editable and the sync
            ' button on. Any other value, including an empty cell, is treated as manual and filled
            ' by FillxlFACTORS2M. All three branches then call FillvbFactors2.
            If wf.Range("AutoMan").Value = "A" Then 'Automatic
                obTypeAuto.Checked = True
                FillxlFACTORS2()
                FillvbFactors2()
                gbFactors2.Enabled = False
                gbFactors2.Visible = False
                cmdSyncF2.Enabled = False
            ElseIf wf.Range("AutoMan").Value = "B" Then 'Automatic/Manual
                obTypeAutoManual.Checked = True
                FillxlFACTORS2()
                FillvbFactors2()
                gbFactors2.Enabled = True
                gbFactors2.Visible = True
                cmdSyncF2.Enabled = True
            Else
                obTypeManual.Checked = True
                FillxlFACTORS2M()
                FillvbFactors2()
                gbFactors2.Enabled = True
                gbFactors2.Visible = True
                cmdSyncF2.Enabled = True
            End If
            ' Span 2 factors are read only when there is more than one span, and span 3 factors
            ' only when there are three.
            wf = xlBook.Worksheets("FRACTIONS")
            tbFactors_0.Text = wf.Range("S1F1").Value
            tbFactors_1.Text = wf.Range("S1F2").Value
            tbFactors_12.Text = wf.Range("S1F3").Value
            tbFactors_13.Text = wf.Range("S1F4").Value
            If NmbrSpans > 1 Then
                tbFactors_22.Text = wf.Range("S2F3").Value
                tbFactors_23.Text = wf.Range("S2F4").Value
            End If
            If NmbrSpans = 3 Then
                tbFactors_32.Text = wf.Range("S3F3").Value
                tbFactors_33.Text = wf.Range("S3F4").Value
            End If

            ' Each bearing flag equal to 1 checks its button, stores its letter in BType(0) and
            ' sets the factor boxes. A disables both boxes, B enables only tbFactors_12, and C
            ' enables both. Example: S1B = 1 with the other flags at 0 gives BType(0) = "B", with
            ' tbFactors_12 editable and tbFactors_13 locked. When several flags equal 1, the later
            ' line wins.
            If wsf.Range("S1A").Value = 1 Then obB1TypeA.Checked = True : BType(0) = "A" : tbFactors_12.Enabled = False : tbFactors_13.Enabled = False
            If wsf.Range("S1B").Value = 1 Then obB1TypeB.Checked = True : BType(0) = "B" : tbFactors_12.Enabled = True : tbFactors_13.Enabled = False
            If wsf.Range("S1C").Value = 1 Then obB1TypeC.Checked = True : BType(0) = "C" : tbFactors_12.Enabled = True : tbFactors_13.Enabled = True
            tbSpanLen_0.Text = wd.Range("LenSpan1").Value

            ' Span 2 repeats the span 1 logic, using D4 and the S2 flags and writing into
            ' BType(1). Span 3 below uses D5 and the S3 flags and writes into BType(2).
            If NmbrSpans > 1 Then
                If ws.Range("D4").Value = 1 Then obS2TypeA.Checked = True
                If ws.Range("D4").Value = 2 Then obS2TypeB.Checked = True
                If ws.Range("D4").Value = 3 Then obS2TypeC1.Checked = True
                If ws.Range("D4").Value = 4 Then obS2TypeC2.Checked = True
                If ws.Range("D4").Value = 5 Then obS2TypeC3.Checked = True

                If wsf.Range("S2A").Value = 1 Then obB2TypeA.Checked = True : BType(1) = "A" : tbFactors_22.Enabled = False : tbFactors_23.Enabled = False
                If wsf.Range("S2B").Value = 1 Then obB2TypeB.Checked = True : BType(1) = "B" : tbFactors_22.Enabled = True : tbFactors_23.Enabled = False
                If wsf.Range("S2C").Value = 1 Then obB2TypeC.Checked = True : BType(1) = "C" : tbFactors_22.Enabled = True : tbFactors_23.Enabled = True
                tbSpanLen_1.Text = wd.Range("LenSpan2").Value
            End If

            If NmbrSpans = 3 Then
                If ws.Range("D5").Value = 1 Then obS3TypeA.Checked = True
                If ws.Range("D5").Value = 2 Then obS3TypeB.Checked = True
                If ws.Range("D5").Value = 3 Then obS3TypeC1.Checked = True
                If ws.Range("D5").Value = 4 Then obS3TypeC2.Checked = True
                If ws.Range("D5").Value = 5 Then obS3TypeC3.Checked = True

                If wsf.Range("S3A").Value = 1 Then obB3TypeA.Checked = True : BType(2) = "A" : tbFactors_32.Enabled = False : tbFactors_33.Enabled = False
                If wsf.Range("S3B").Value = 1 Then obB3TypeB.Checked = True : BType(2) = "B" : tbFactors_32.Enabled = True : tbFactors_33.Enabled = False
                If wsf.Range("S3C").Value = 1 Then obB3TypeC.Checked = True : BType(2) = "C" : tbFactors_32.Enabled = True : tbFactors_33.Enabled = True
                tbSpanLen_2.Text = wd.Range("LenSpan3").Value
            End If

            ' Each span option button is cleared and then set, so Checked really changes and
            ' CheckedChanged is raised even when that button was already selected.
            ShowHideComboType(1)
            If NmbrSpans = 3 Then
                obSpans3.Checked = False
                obSpans3.Checked = True
                ShowHideComboType(2)
                ShowHideComboType(3)
            ElseIf NmbrSpans = 2 Then
                obSpans2.Checked = False
                obSpans2.Checked = True
                ShowHideComboType(2)
            Else
                obSpans1.Checked = False
                obSpans1.Checked = True
            End If
            lbComboType.Text = SpanComboType(1)
            ShowHideProperties(1)

            tbSG9.Visible = False
            lbGG13.Visible = False

            ' Each side flagged integral checks its option and copies the abutment height and pile
            ' length. Pile fixity is read only when at least one side is integral: 1 means pinned
            ' and anything else means fixed.
            If ws.Range("AbutIntLeft").Value = 1 Then obAbutIntL.Checked = True : tbAbutIntLH.Text = wd.Range("LenAbutLeft").Value : tbAbutPilesLH.Text = wd.Range("LAPilesL").Value
            If ws.Range("AbutIntRight").Value = 1 Then obAbutIntR.Checked = True : tbAbutIntRH.Text = wd.Range("LenAbutRight").Value : tbAbutPilesRH.Text = wd.Range("RAPilesL").Value

            If ws.Range("AbutIntLeft").Value = 1 Or ws.Range("AbutIntRight").Value = 1 Then
                If ws.Range("AbutIntPiles").Value = 1 Then obAbutIntPinned.Checked = True Else obAbutIntFixed.Checked = True
            End If

            If ws.Range("AbutRigidLeft").Value = 1 Then obAbutRigidL.Checked = True : tbAbutRigidLH.Text = wd.Range("LenAbutLeft").Value
            If ws.Range("AbutRigidRight").Value = 1 Then obAbutRigidR.Checked = True : tbAbutRigidRH.Text = wd.Range("LenAbutRight").Value

            ' Leg codes are 1 for fixed, 2 for pinned and 3 for free. Any other value leaves all
            ' three options as they were.
            If ws.Range("AbutRigidLeft").Value = 1 Or ws.Range("AbutRigidRight").Value = 1 Then
                If ws.Range("AbutRigidLegs").Value = 1 Then
                    obAbutRigidFixed.Checked = True
                Else
                    If ws.Range("AbutRigidLegs").Value = 2 Then
                        obAbutRigidPinned.Checked = True
                    Else
                        If ws.Range("AbutRigidLegs").Value = 3 Then obAbutRigidFree.Checked = True
                    End If
                End If
            End If

            ' Section data for the left abutment is read when it is rigid or integral. A width
            ' value selects the rectangular section with width and thickness. Otherwise the
            ' circular section with a radius is used. Bottom thickness applies only to a rigid
            ' left abutment.
            If ws.Range("AbutRigidLeft").Value = 1 Or ws.Range("AbutIntLeft").Value = 1 Then
                tbLAbutSCount.Text = wd.Range("LAS").Value
                If wd.Range("AbutLW").Value <> Nothing Then
                    obLAbutRect.Checked = True : tbLAbutWidth.Text = wd.Range("AbutLW").Value : tbLAbutThick.Text = wd.Range("AbutLT").Value
                Else
                    obLAbutCirc.Checked = True : tbLAbutRadius.Text = wd.Range("AbutLR").Value
                End If
            End If

            If ws.Range("AbutRigidLeft").Value = 1 Then tbLAbutThickB.Text = wd.Range("AbutLTB").Value

            If ws.Range("AbutRigidRight").Value = 1 Or ws.Range("AbutIntRight").Value = 1 Then
                tbRAbutSCount.Text = wd.Range("RAS").Value
                If wd.Range("AbutRW").Value <> Nothing Then
                    obRAbutRect.Checked = True : tbRAbutWidth.Text = wd.Range("AbutRW").Value : tbRAbutThick.Text = wd.Range("AbutRT").Value
                Else
                    obRAbutCirc.Checked = True : tbRAbutRadius.Text = wd.Range("AbutRR").Value
                End If
            End If

            If ws.Range("AbutRigidRight").Value = 1 Then tbRAbutThickB.Text = wd.Range("AbutRTB").Value

            ' Code 1 means an expansion support and also copies the shear and shoe values. Code 2
            ' means fixed and copies nothing. Other codes leave the non-integral option unchecked.
            If ws.Range("AbutNonLeft").Value = 1 Then
                obAbutNonL.Checked = True : obAbutNonLeftExp.Checked = True
                tbShearNonLA.Text = wd.Range("ShearLA").Value : tbShoeNonLA.Text = wd.Range("SPTL1").Value
            Else
                If ws.Range("AbutNonLeft").Value = 2 Then obAbutNonL.Checked = True : obAbutNonLeftFixed.Checked = True

            End If

            If ws.Range("AbutNonRight").Value = 1 Then
                obAbutNonR.Checked = True : obAbutNonRightExp.Checked = True
                tbShearNonRA.Text = wd.Range("ShearRA").Value
                ' The right abutment shoe comes from the SPTR cell numbered by the span count.
                ' Example: with 2 spans it reads SPTR2.
                If NmbrSpans = 1 Then tbShoeNonRA.Text = wd.Range("SPTR1").Value
                If NmbrSpans = 2 Then tbShoeNonRA.Text = wd.Range("SPTR2").Value
                If NmbrSpans = 3 Then tbShoeNonRA.Text = wd.Range("SPTR3").Value
            Else
                If ws.Range("AbutNonRight").Value = 2 Then obAbutNonR.Checked = True : obAbutNonRightFixed.Checked = True
            End If

            ' N3 is reused to name the abutment panel to show. The left side is tested first
            ' (integral, rigid, non-integral), then the right side replaces it whenever any right
            ' option is checked. Example: left integral and right rigid gives "AbutRigidR". When
            ' nothing is checked, an empty string is passed.
            N3 = ""
            If obAbutIntL.Checked = True Then
                N3 = "AbutIntL"
            Else
                If obAbutRigidL.Checked = True Then
                    N3 = "AbutRigidL"
                Else
                    If obAbutNonL.Checked = True Then N3 = "AbutNonL"
                End If
            End If
            If obAbutIntR.Checked = True Then
                N3 = "AbutIntR"
            Else
                If obAbutRigidR.Checked = True Then
                    N3 = "AbutRigidR"
                Else
                    If obAbutNonR.Checked = True Then N3 = "AbutNonR"
                End If
            End If

            ShowHideAbut(N3)

            ' Piers follow the abutment pattern, except that rigid pier legs accept only codes 1
            ' (fixed) and 2 (pinned).
            If ws.Range("PierIntLeft").Value = 1 Then obPierIntL.Checked = True : tbPierIntLH.Text = wd.Range("LenPierLeft").Value : tbPierPilesLH.Text = wd.Range("LPPilesL").Value
            If ws.Range("PierIntRight").Value = 1 Then obPierIntR.Checked = True : tbPierIntRH.Text = wd.Range("LenPierRight").Value : tbPierPilesRH.Text = wd.Range("RPPilesL").Value

            If ws.Range("PierIntLeft").Value = 1 Or ws.Range("PierIntRight").Value = 1 Then
                If ws.Range("PierIntPiles").Value = 1 Then obPierIntPinned.Checked = True Else obPierIntFixed.Checked = True
            End If

            If ws.Range("PierRigidLeft").Value = 1 Then obPierRigidL.Checked = True : tbPierRigidLH.Text = wd.Range("LenPierLeft").Value
            If ws.Range("PierRigidRight").Value = 1 Then obPierRigidR.Checked = True : tbPierRigidRH.Text = wd.Range("LenPierRight").Value

            If ws.Range("PierRigidLeft").Value = 1 Or ws.Range("PierRigidRight").Value = 1 Then
                If ws.Range("PierRigidLegs").Value = 1 Then
                    obPierRigidFixed.Checked = True
                Else
                    If ws.Range("PierRigidLegs").Value = 2 Then obPierRigidPinned.Checked = True
                End If
            End If

            If ws.Range("PierRigidLeft").Value = 1 Or ws.Range("PierIntLeft").Value = 1 Then
                tbLPierSCount.Text = wd.Range("LPS").Value
                ' For piers, rectangular and circular are tested separately. Each option is
                ' checked when its own cell has a value and explicitly unchecked otherwise.
                If wd.Range("PierLW").Value <> Nothing Then obLPierRect.Checked = True : tbLPierWidth.Text = wd.Range("PierLW").Value : tbLPierThick.Text = wd.Range("PierLT").Value _
                    Else obLPierRect.Checked = False
                If wd.Range("PierLR").Value <> Nothing Then obLPierCirc.Checked = True : tbLPierRadius.Text = wd.Range("PierLR").Value _
                 Else obLPierCirc.Checked = False

            End If

            If ws.Range("PierRigidRight").Value = 1 Or ws.Range("PierIntRight").Value = 1 Then
                tbRPierSCount.Text = wd.Range("RPS").Value
                If wd.Range("PierRW").Value <> Nothing Then obRPierRect.Checked = True : tbRPierWidth.Text = wd.Range("PierRW").Value : tbRPierThick.Text = wd.Range("PierRT").Value _
                    Else obRPierRect.Checked = False
                If wd.Range("PierRR").Value <> Nothing Then obRPierCirc.Checked = True : tbRPierRadius.Text = wd.Range("PierRR").Value _
                 Else obRPierCirc.Checked = False

            End If

            ' The left pier expansion shoe is read from SPTR1 only when there is more than one
            ' span. The right pier shoe is read from SPTR2 only with three spans.
            If ws.Range("PierNonLeft").Value = 1 Then
                obPierNonL.Checked = True : obPierNonLeftExp.Checked = True : tbShearNonLP.Text = wd.Range("ShearLP").Value
                If NmbrSpans > 1 Then
                    tbShoeNonLP.Text = wd.Range("SPTR1").Value
                End If
            Else
                If ws.Range("PierNonLeft").Value = 2 Then obPierNonL.Checked = True : obPierNonLeftFixed.Checked = True
            End If

            If ws.Range("PierNonRight").Value = 1 Then
                obPierNonR.Checked = True : obPierNonRightExp.Checked = True : tbShearNonRP.Text = wd.Range("ShearRP").Value
                If NmbrSpans = 3 Then
                    tbShoeNonRP.Text = wd.Range("SPTR2").Value
                End If
            Else
                If ws.Range("PierNonRight").Value = 2 Then obPierNonR.Checked = True : obPierNonRightFixed.Checked = True
            End If

            tbSkewDegrees.Text = wd.Range("SkewDegrees").Value
            ' A value of 1 selects the N girder option over the pier, and any other value selects
            ' C. The same rule applies to the right pier.
            If ws.Range("OverLPier").Value = 1 Then obGirderLPN.Checked = True Else obGirderLPC.Checked = True
            If ws.Range("OverRPier").Value = 1 Then obGirderRPN.Checked = True Else obGirderRPC.Checked = True

            ' Copied only when the cell's displayed text is non-empty, so an empty cell leaves the
            ' current box contents.
            If wd.Range("PilesE").Text <> "" Then tbPilesE.Text = wd.Range("PilesE").Value

            tbAG8.Text = wd.Range("CDenSupports").Value
            tbAG7.Text = wd2.Range("CClass1").Value
            tbAbutPilesLMI.Text = wd.Range("LAPmoment").Value
            tbAbutPilesRMI.Text = wd.Range("RAPmoment").Value
            tbPierPilesLMI.Text = wd.Range("LPPmoment").Value
            tbPierPilesRMI.Text = wd.Range("RPPmoment").Value

            ' The names are set only after the four lists were filled at the top of the method.
            cmbLAPname.Text = wd.Range("LAPname").Value
            cmbRAPname.Text = wd.Range("RAPname").Value
            cmbLPPname.Text = wd.Range("LPPname").Value
            cmbRPPname.Text = wd.Range("RPPname").Value

            tbLAPcount.Text = wd.Range("LAPcount").Value
            tbRAPcount.Text = wd.Range("RAPcount").Value
            tbLPPcount.Text = wd.Range("LPPcount").Value
            tbRPPcount.Text = wd.Range("RPPcount").Value

            ' HideEQ starts True only when the left abutment is non-integral. With 2 spans and a
            ' left pier that is not non-integral, or with 3 spans and either pier not
            ' non-integral, HideEQ2 becomes True and HideEQ False, so the quake boxes are blanked
            ' and hidden. Example: 3 spans with a non-integral left abutment and left pier and an
            ' integral right pier hides the boxes but keeps the group enabled. With 1 span the
            ' boxes stay visible but the group is disabled.
            If obAbutNonL.Checked Then
                HideEQ = True
                HideEQ2 = False
                If NmbrSpans = 2 Then
                    If obPierNonL.Checked = False Then
                        HideEQ2 = True
                        HideEQ = False
                    End If

                ElseIf NmbrSpans = 3 Then
                    If obPierNonL.Checked = False Or obPierNonR.Checked = False Then
                        HideEQ2 = True
                        HideEQ = False
                    End If
                End If
                If HideEQ2 = True Then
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
                ' HideEQ2 is not assigned on this branch and keeps whatever value it already held.
                HideEQ = False
                tbQuake1.Visible = True
                tbQuake1b.Visible = True
                tbQuake4.Visible = True

                tbEQ11a.Visible = True
                tbEQ11b.Visible = True
                tbEQ12a.Visible = True
                tbEQ12b.Visible = True
            End If

            'Deal with properties that are unique to an spreadsheet up date
            If HideEQ = True Then
                cbEQout.Enabled = False
                gbEarthquake.Enabled = False
                Label3_10.Text = ""
                cmdSyncL7.Enabled = False
            Else
                cbEQout.Enabled = True
                gbEarthquake.Enabled = True
                Label3_10.Text = "Click to Update " & lbFilename.Text
                cmdSyncL7.Enabled = True
            End If

            ' errpos is updated before each call, so a failure inside either routine is reported
            ' under that routine's name.
            errpos = "Error Number - LoadMembers() "
            LoadMembers()

            errpos = "Error Number - LoadLoads() "
            LoadLoads()

            ' Fixed default selections are applied after every load, whatever the file held.
            obULS1.Checked = True
            obUseFactors.Checked = True
            obDivSub.Checked = True

            obULS.Checked = True
            obUseFactors2.Checked = True
            obDivSub2.Checked = True

            ' wd is switched to DEFINE and the sheet is unprotected only long enough to write
            ' Registered. A Valid of "Y" or "R" loads DivSuper and records "Yes". Otherwise it
            ' records "No" and leaves tbDivSuper unchanged.
            wd = xlBook.Worksheets("DEFINE")
            wd.Unprotect("<SHEET_PASSWORD>")
            If Valid = "Y" Or Valid = "R" Then
                tbDivSuper.Text = wd.Range("DivSuper").Value
                wd.Range("Registered").Value = "Yes"
            Else
                wd.Range("Registered").Value = "No"
            End If
            wd.Protect("<SHEET_PASSWORD>")

            ' All sync prompts are cleared and the sync buttons disabled. Then only the loads sync
            ' (cmdSyncL) is re-enabled with its prompt. The L7 prompt and button are cleared here
            ' whatever the earthquake branch set earlier.
            Label3_0.Text = ""
            Label3_2.Text = ""
            Label3_3.Text = ""
            Label3_4.Text = ""
            Label3_9.Text = ""
            Label3_11.Text = ""

            cmdSyncG.Enabled = False
            cmdSyncP2.Enabled = False
            cmdSyncP1.Enabled = False
            cmdSyncP3.Enabled = False
            Label3_9.Text = "Click to Update " & lbFilename.Text
            cmdSyncL.Enabled = True
            cmdSyncL7.Enabled = False
            Label3_10.Text = ""

            ' The form is shown, enabled and kept on top so the prompts that follow appear over
            ' it. TopMost is turned off again once the question is answered.
            Me.Show()
            Me.Enabled = True
            TopMost = True

        ' This extra message naming XLVersion appears only when RegStatus is "Developer".
        If RegStatus = "Developer" Then
            msg = "Hey Sam - Model Version: " & XLVersion
            msg = msg & vbCr & "this version has NOT been confirmed to be current"
            MsgBox(msg, MsgBoxStyle.Information, "BRIDGframe")
        End If


            Msg = "Click Yes to Force Synchronization (recommended)" & vbCr
            Msg = Msg & "Click No to Disable Forced Synchronization (advanced)"
            ' A Yes answer shows every sync prompt, enables the sync buttons and disables both run
            ' buttons until the sheets are synchronised. No or Cancel keeps the state set above.
            Dim B As String = MsgBox(Msg, MsgBoxStyle.YesNoCancel, "BRIDGframe")

            If B = vbYes Then 'if user wants to sync sheets, force it
                Label3_0.Text = "Click Synchronize Button on Geometry 2 to Update " & lbFilename.Text
                Label3_2.Text = "Click to Update " & lbFilename.Text
                cmdSyncG.Enabled = True
                Label3_3.Text = "Click to Update " & lbFilename.Text
                cmdSyncP1.Enabled = True
                Label3_4.Text = "Click to Update " & lbFilename.Text
                cmdSyncP3.Enabled = True
                Label3_9.Text = "Click to Update " & lbFilename.Text
                cmdSyncL.Enabled = True
                cmdRun1.Enabled = False
                cmdRun2.Enabled = False
            End If

            SSTab1.Focus()
            TopMost = False

            Cursor.Current = Cursors.Default
            Exit Sub
' The handler restores the cursor, shows the form and reports errpos with the error number and
' description. The method then ends, so any controls not yet reached keep their earlier contents.
ErrorHandler:
            Cursor.Current = Cursors.Default
            Me.Show()
            Dim errnumber As Integer = Err.Number
            msg = errpos & Err.Number & " " & Err.Description
            MsgBox(msg, MsgBoxStyle.Exclamation, "BRIDGframe")
    End Sub

    ''' <summary>
    ''' Extracts a chosen .zip into the default folder FilePath, replacing files of the same name,
    ''' with the progress bar showing the entries extracted until it ends. A file that cannot be
    ''' read as a zip is reported.
    ''' </summary>
    Private Sub cmdUnzip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnzip.Click
        ' Declared before the error handler takes effect, so UnzipError can dispose an archive
        ' that was opened before a failure.
        Dim zip As ZipFile = Nothing
        CommonDialog1Open.InitialDirectory = FilePath
        CommonDialog1Open.Filter = "Zip Files (*.zip)|*.zip"
        ' Cancelling the dialog leaves everything untouched. Error handling starts only after a
        ' file is chosen.
        If CommonDialog1Open.ShowDialog() <> DialogResult.OK Then Exit Sub
        On Error GoTo UnzipError
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        lbProgress.Visible = True
        lbProgress.Refresh()
        ' A file that cannot be read as a zip raises an error here and goes straight to
        ' UnzipError.
        zip = ZipFile.Read(CommonDialog1Open.FileName)
        ' The handler is attached before ExtractAll, so every extracted entry moves the progress
        ' bar.
        AddHandler zip.ExtractProgress, AddressOf Unzip_ExtractProgress
        ' Files with the same name in FilePath are replaced without asking.
        zip.ExtractAll(FilePath, ExtractExistingFileAction.OverwriteSilently)
        zip.Dispose()
        ProgressBar1.Visible = False
        lbProgress.Visible = False
        Exit Sub
UnzipError:
        ' The archive is disposed only if Read had succeeded, and the progress controls are hidden
        ' before the error is reported.
        If zip IsNot Nothing Then zip.Dispose()
        ProgressBar1.Visible = False
        lbProgress.Visible = False
        MsgBox("Error Number (cmdUnzip) " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
    End Sub

    ''' <summary>
    ''' Only the after-entry events are used. Maximum is set from EntriesTotal before Value, so
    ''' Value stays within range. Example: after the second of 4 entries, Maximum is 4 and Value is
    ''' 2, a half-filled bar. Refresh repaints at once because extraction runs inside the click
    ''' handler.
    ''' </summary>
    Private Sub Unzip_ExtractProgress(ByVal sender As Object, ByVal e As ExtractProgressEventArgs)
        If e.EventType = ZipProgressEventType.Extracting_AfterExtractEntry Then
            ProgressBar1.Maximum = e.EntriesTotal
            ProgressBar1.Value = e.EntriesExtracted
            ProgressBar1.Refresh()
        End If
    End Sub

End Class
