' Loads the Comb. 2 load-combination factors from an Excel workbook into the form, lets the user
' edit them, and sends them back to run the workbook's combination macro. The Default handler
' copies values from named cells on the "Comb" sheet into the factor boxes for the chosen limit
' state. The limit-state and dead-load handlers clear those boxes and call Comb2GBvisibility,
' which shows or enables only the boxes that state uses. The Run handler checks the load-fraction
' options, writes the state, flags and visible factors to named cells on "COMBINATION", and calls
' Combination.Run4. These handlers share the form's xlBook, ws, wc and FileStatus, and need a
' loaded file; picking a state blanks the boxes, so Default has to be clicked after the choice and
' before Run.
Imports System.IO
Imports Microsoft.Office.Interop
Imports Ionic.Zip
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Runtime.InteropServices

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    'Enters all Comb2 Values ********************************************
    'Assumes that the total ULS and SLS load are not accomodated in Comb2
    Private Sub cmdComb2Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComb2Default.Click

        ' Any failing workbook call, such as a missing sheet or named cell, jumps to ErrorHandler,
        ' and the boxes filled so far keep their new values.
        On Error GoTo ErrorHandler

        ' Each value is Offset(rows, columns) from a named cell. Offset(2, 3) is two rows below
        ' and three columns to the right of it.
        ws = xlBook.Worksheets("Comb")
        ' For ULS 1 to 4, soil reads row 2, columns 2 and 3. Tick k (cbULS1 to cbULS4) reads row k
        ' + 1 of each load it uses, and an unticked combination blanks those boxes.
        If obULS.Checked = True Then
            tbFSPa.Text = ws.Range("LCSoilD").Offset(2, 2).Value
            tbFSPb.Text = ws.Range("LCSoilD").Offset(2, 3).Value

            If cbULS1.Checked = True Then
                tbFL12.Text = ws.Range("LCLiveD").Offset(2, 2).Value
            Else
                tbFL12.Text = ""
            End If

            If cbULS2.Checked = True Then
                tbFL22.Text = ws.Range("LCLiveD").Offset(3, 2).Value
                tbFK2.Text = ws.Range("LCKLoadsD").Offset(3, 2).Value
            Else
                tbFL22.Text = ""
                tbFK2.Text = ""
            End If

            ' For example, with cbULS3 ticked, live, wind and K-load factors all come from row 4,
            ' column 2, of their own named cells.
            If cbULS3.Checked = True Then
                tbFL32.Text = ws.Range("LCLiveD").Offset(4, 2).Value
                tbFW3.Text = ws.Range("LCWindD").Offset(4, 2).Value
                tbFK3.Text = ws.Range("LCKloadsD").Offset(4, 2).Value
            Else
                tbFL32.Text = ""
                tbFW3.Text = ""
                tbFK3.Text = ""
            End If

            If cbULS4.Checked = True Then
                tbFW4.Text = ws.Range("LCWindD").Offset(5, 2).Value
                tbFK4.Text = ws.Range("LCKLoadsD").Offset(5, 2).Value
            Else
                tbFW4.Text = ""
                tbFK4.Text = ""
            End If
            ' ULS 1 to 4 has no quake factor, so any earlier quake value is blanked.
            tbFQ.Text = ""
        Else
            ' ULS 5 uses the same soil pair as ULS 1 to 4, plus the quake factor in the row of
            ' LCQuakeD itself. Live, wind and K-load boxes are left as they are.
            If obULS52.Checked = True Then
                tbFSPa.Text = ws.Range("LCSoilD").Offset(2, 2).Value
                tbFSPb.Text = ws.Range("LCSoilD").Offset(2, 3).Value
                tbFQ.Text = ws.Range("LCQuakeD").Offset(0, 2).Value
            Else
                If obSLS.Checked = True Then
                    ' SLS reads rows 1 to 5 of LCSiDD into the a boxes only. Soil comes from
                    ' column 1 of row 2 instead of columns 2 and 3.
                    tbFSD1a.Text = ws.Range("LCSiDD").Offset(1, 2).Value
                    tbFSD2a.Text = ws.Range("LCSiDD").Offset(2, 2).Value
                    tbFSD3a.Text = ws.Range("LCSiDD").Offset(3, 2).Value
                    tbFSD4a.Text = ws.Range("LCSiDD").Offset(4, 2).Value
                    tbFSD5a.Text = ws.Range("LCSiDD").Offset(5, 2).Value
                    tbFSPa.Text = ws.Range("LCSoilD").Offset(2, 1).Value
                    ' The differential-settlement factor is not read from the sheet; it is always
                    ' the literal "1".
                    tbFDS.Text = "1"
                    tbFL12.Text = ws.Range("LCLiveD").Offset(1, 2).Value
                    tbFK2.Text = ws.Range("LCKLoadsD").Offset(1, 2).Value
                Else
                    If obFLS.Checked = True Then
                        ' FLS fills one box: the live factor from row 6.
                        tbFL12.Text = ws.Range("LCLiveD").Offset(6, 2).Value
                    Else
                        ' With no state chosen the handler stops here, before any dead-load factor
                        ' is read.
                        MsgBox("ComboType (ULS, SLS, FLS) NOT Selected", MsgBoxStyle.Exclamation, "BRIDGframe")
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Dead factors are filled when either Dead or Sub/Pile Only is ticked. FLS matches no
        ' branch, so its dead boxes stay as they are.
        If cbDead2.Checked = True Or cbSubPileOnly.Checked = True Then
            If obULS.Checked = True Then
                ' ULS reads rows 1 to 4, columns 3 and 4, as a and b pairs.
                tbFD1a.Text = ws.Range("LCDeadD").Offset(1, 3).Value
                tbFD1b.Text = ws.Range("LCDeadD").Offset(1, 4).Value
                tbFD2a.Text = ws.Range("LCDeadD").Offset(2, 3).Value
                tbFD2b.Text = ws.Range("LCDeadD").Offset(2, 4).Value
                tbFD3a.Text = ws.Range("LCDeadD").Offset(3, 3).Value
                tbFD3b.Text = ws.Range("LCDeadD").Offset(3, 4).Value
                tbFD4a.Text = ws.Range("LCDeadD").Offset(4, 3).Value
                tbFD4b.Text = ws.Range("LCDeadD").Offset(4, 4).Value
            Else
                If obULS52.Checked = True Then
                    ' ULS 5 puts the same pair, row 2 and columns 2 and 3 of LCQuakeD, into all
                    ' four dead rows.
                    tbFD1a.Text = ws.Range("LCQuakeD").Offset(2, 2).Value
                    tbFD1b.Text = ws.Range("LCQuakeD").Offset(2, 3).Value
                    tbFD2a.Text = ws.Range("LCQuakeD").Offset(2, 2).Value
                    tbFD2b.Text = ws.Range("LCQuakeD").Offset(2, 3).Value
                    tbFD3a.Text = ws.Range("LCQuakeD").Offset(2, 2).Value
                    tbFD3b.Text = ws.Range("LCQuakeD").Offset(2, 3).Value
                    tbFD4a.Text = ws.Range("LCQuakeD").Offset(2, 2).Value
                    tbFD4b.Text = ws.Range("LCQuakeD").Offset(2, 3).Value
                Else
                    If obSLS.Checked = True Then
                        ' SLS fills only the a column from column 2, matching the b boxes that SLS
                        ' hides.
                        tbFD1a.Text = ws.Range("LCDeadD").Offset(1, 2).Value
                        tbFD2a.Text = ws.Range("LCDeadD").Offset(2, 2).Value
                        tbFD3a.Text = ws.Range("LCDeadD").Offset(3, 2).Value
                        tbFD4a.Text = ws.Range("LCDeadD").Offset(4, 2).Value
                    End If
                End If
            End If
        End If
' Normal completion leaves here so that execution does not fall into the handler.
Exit Sub

ErrorHandler:
        ' Reprotects the sheet if ws was set, so an error does not leave it open.
        If ws IsNot Nothing Then ws.Protect("<SHEET_PASSWORD>")
        ' Errors 91 and 9 both give the not-a-design-file message. Any other error shows its
        ' number and description.
        Select Case Err.Number
            Case 91
                MsgBox("File Loaded is NOT a Bridge Design File", MsgBoxStyle.Exclamation, "BRIDGframe")
            Case 9
                MsgBox("File Loaded is NOT a Bridge Design File", MsgBoxStyle.Exclamation, "BRIDGframe")
            Case Else
                MsgBox("Error Number " & Err.Number & " " & Err.Description,
                       MsgBoxStyle.Exclamation, "BRIDGframe")
        End Select
    End Sub


    ''' <summary>
    ''' Comb. 2's counterpart of cmdCombinations_Click: the same guards, then the Comb. 2 state and
    ''' the factor boxes that the state shows (Comb2GBvisibility) go to COMBINATION, and the
    ''' workbook's Combination.Run4 runs. A hidden or empty factor box writes "".
    ''' </summary>
    Private Sub cmdComb2Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComb2Run.Click
        Dim A, Msg As String

        Msg = ""
        On Error GoTo Skip

        ' With no workbook loaded wd is Nothing, and error 91 goes to Skip.
        If Not CombinationResultsReady() Then Exit Sub

        If obUseFactors2.Checked Then
            ' Each failed check overwrites Msg, so only the last failure is shown.
            If obExt12.Checked = False And obExt22.Checked = False And obInt12.Checked = False And obInt22.Checked = False Then Msg = "Load Fraction Options NOT Set"
            If obLFRem2.Checked = False And obDivRem2.Checked = False Then Msg = "Load Fraction Options NOT Set"
        ElseIf obUserDefined2.Checked Then
            If obLFAll2.Checked = False And obDivAll2.Checked = False Then Msg = "Load Fraction Options NOT Set"
        Else
            ' When neither Use Factors nor User Defined is chosen, the run always stops.
            Msg = "Load Fraction Options NOT Set"
        End If
        If obLFSub2.Checked = False And obDivSub2.Checked = False Then Msg = "Load Fraction Options NOT Set"
        ' The value checks come last, so they outrank the unset-option message. For example,
        ' obLFRem2 with tbLF12 = "-1" gives "Invalid Load Fraction", and so does "abc", because
        ' IsNumeric is False.
        If obLFRem2.Checked And (Val(tbLF12.Text) < 0 Or IsNumeric(tbLF12.Text) = False) Then Msg = "Invalid Load Fraction"
        If obLFAll2.Checked And (Val(tbLF22.Text) < 0 Or IsNumeric(tbLF22.Text) = False) Then Msg = "Invalid Amplification Factor"
        If obLFSub2.Checked And (Val(tbLF32.Text) < 0 Or IsNumeric(tbLF32.Text) = False) Then Msg = "Invalid Load Fraction"
        If Msg <> "" Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If

        ' Refresh repaints the label now, before the long macro call holds the UI thread.
        lbComb2Progress.Text = "Running Combinations 2"
        lbComb2Progress.Refresh()
        wc = xlBook.Worksheets("COMBINATION")
        ' The sheet must be unprotected before the named cells below can be written.
        wc.Unprotect("<SHEET_PASSWORD>")

        A = ""
        ' Only one of these radio buttons can be checked, so A holds at most one label. With none
        ' checked it stays "".
        If obULS.Checked Then A = "ULS 1 to 4"
        If obULS52.Checked Then A = "ULS 5"
        If obSLS.Checked Then A = "SLS 1"
        If obFLS.Checked Then A = "FLS"
        wc.Range("Line12").Value = A
        ' The four ULS ticks go to four adjacent cells in one row as "T" or "F".
        wc.Range("ULS2").Offset(0, 0).Value = If(cbULS1.Checked, "T", "F")
        wc.Range("ULS2").Offset(0, 1).Value = If(cbULS2.Checked, "T", "F")
        wc.Range("ULS2").Offset(0, 2).Value = If(cbULS3.Checked, "T", "F")
        wc.Range("ULS2").Offset(0, 3).Value = If(cbULS4.Checked, "T", "F")
        wc.Range("DeadLC2").Value = If(cbDead2.Checked, "T", "F")
        wc.Range("SubPileLC2").Value = If(cbSubPileOnly.Checked, "T", "F")

        ' "Div" in a fraction cell selects dividing among girders or supports.
        If obUseFactors2.Checked Then
            ' Validation has already made sure one of the four is checked, so UseFactors2 is
            ' always written here.
            If obExt12.Checked Then wc.Range("UseFactors2").Value = "Ext1"
            If obExt22.Checked Then wc.Range("UseFactors2").Value = "Ext2"
            If obInt12.Checked Then wc.Range("UseFactors2").Value = "Int1"
            If obInt22.Checked Then wc.Range("UseFactors2").Value = "Int2"
            ' The cell gets the typed fraction when obLFRem2 is checked, otherwise "Div". The
            ' user-defined cell _LF22 is blanked so only one mode's value is left.
            wc.Range("_LF12").Value = If(obLFRem2.Checked, tbLF12.Text, "Div")
            wc.Range("_LF22").Value = ""
        Else
            ' This branch is reached only with obUserDefined2 checked, since validation stops the
            ' run otherwise.
            wc.Range("UseFactors2").Value = "User"
            wc.Range("_LF12").Value = ""
            wc.Range("_LF22").Value = If(obLFAll2.Checked, tbLF22.Text, "Div")
        End If
        ' The sub/pile fraction is written in both modes, from tbLF32 or as "Div".
        wc.Range("_LF32").Value = If(obLFSub2.Checked, tbLF32.Text, "Div")

        ' Dead factors form a 4-by-2 block: rows 1 to 4, with column 0 for the a factors and
        ' column 1 for the b factors.
        wc.Range("FDead2").Offset(0, 0).Value = Comb2Factor(tbFD1a)
        wc.Range("FDead2").Offset(1, 0).Value = Comb2Factor(tbFD2a)
        wc.Range("FDead2").Offset(2, 0).Value = Comb2Factor(tbFD3a)
        wc.Range("FDead2").Offset(3, 0).Value = Comb2Factor(tbFD4a)
        wc.Range("FDead2").Offset(0, 1).Value = Comb2Factor(tbFD1b)
        wc.Range("FDead2").Offset(1, 1).Value = Comb2Factor(tbFD2b)
        wc.Range("FDead2").Offset(2, 1).Value = Comb2Factor(tbFD3b)
        wc.Range("FDead2").Offset(3, 1).Value = Comb2Factor(tbFD4b)

        ' SIDL factors form a 5-by-2 block laid out the same way. Under SLS the hidden b boxes
        ' write "".
        wc.Range("FSIDL2").Offset(0, 0).Value = Comb2Factor(tbFSD1a)
        wc.Range("FSIDL2").Offset(1, 0).Value = Comb2Factor(tbFSD2a)
        wc.Range("FSIDL2").Offset(2, 0).Value = Comb2Factor(tbFSD3a)
        wc.Range("FSIDL2").Offset(3, 0).Value = Comb2Factor(tbFSD4a)
        wc.Range("FSIDL2").Offset(4, 0).Value = Comb2Factor(tbFSD5a)
        wc.Range("FSIDL2").Offset(0, 1).Value = Comb2Factor(tbFSD1b)
        wc.Range("FSIDL2").Offset(1, 1).Value = Comb2Factor(tbFSD2b)
        wc.Range("FSIDL2").Offset(2, 1).Value = Comb2Factor(tbFSD3b)
        wc.Range("FSIDL2").Offset(3, 1).Value = Comb2Factor(tbFSD4b)
        wc.Range("FSIDL2").Offset(4, 1).Value = Comb2Factor(tbFSD5b)

        ' A soil pair across two columns, then the single differential-settlement cell.
        wc.Range("FSoil2").Offset(0, 0).Value = Comb2Factor(tbFSPa)
        wc.Range("FSoil2").Offset(0, 1).Value = Comb2Factor(tbFSPb)
        wc.Range("FDSet2").Value = Comb2Factor(tbFDS)

        ' Live, wind and K-load factors run down one column each. The row is the box's place in
        ' its group, not its ULS number; for example tbFK2 goes to row 0.
        wc.Range("FLive2").Offset(0, 0).Value = Comb2Factor(tbFL12)
        wc.Range("FLive2").Offset(1, 0).Value = Comb2Factor(tbFL22)
        wc.Range("FLive2").Offset(2, 0).Value = Comb2Factor(tbFL32)
        wc.Range("FWind2").Offset(0, 0).Value = Comb2Factor(tbFW3)
        wc.Range("FWind2").Offset(1, 0).Value = Comb2Factor(tbFW4)
        wc.Range("FKLoads2").Offset(0, 0).Value = Comb2Factor(tbFK2)
        wc.Range("FKLoads2").Offset(1, 0).Value = Comb2Factor(tbFK3)
        wc.Range("FKLoads2").Offset(2, 0).Value = Comb2Factor(tbFK4)
        wc.Range("FQuake2").Value = Comb2Factor(tbFQ)

        ' The macro runs while the sheet is still unprotected.
        xlBook.Application.Run("Combination.Run4")
        ' Protection is restored only after the macro has returned.
        wc.Protect("<SHEET_PASSWORD>")
        lbComb2Progress.Text = "Combinations 2 Complete"
        Exit Sub

Skip:
        ' Reprotects whichever sheet wc refers to and blanks the progress label after a failure.
        If wc IsNot Nothing Then wc.Protect("<SHEET_PASSWORD>")
        lbComb2Progress.Text = ""
        Select Case Err.Number
            Case 91
                MsgBox("Model Spreadsheet NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            Case Else
                MsgBox("Error Number (cmdComb2Run) " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
        End Select
    End Sub

    ' A factor box that the Comb. 2 state hides writes "".
    Private Function Comb2Factor(ByVal Box As TextBox) As String
        ' Visible reads False when any parent group is hidden, so every box in a hidden group
        ' writes "". Enabled is not checked, so a disabled but visible box still sends its text.
        If Box.Visible Then Return Box.Text
        Return ""
    End Function

    Private Sub cbDead2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
            Handles cbDead2.CheckedChanged
        Dim ComboType As String = ""
        Dim dummy3 As String = ""

        ' Without a loaded file there is no workbook to use, so the user is sent back to the first
        ' tab.
        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectTab(0)
            Exit Sub
        End If

        ' ****************************************
        'Comb Worksheet values - initial comments
        '*****************************************
        wc = xlBook.Worksheets("Comb")
        ' The Comb sheet is unprotected while the controls change and protected again at the end.
        wc.Unprotect("<SHEET_PASSWORD>")

        ' Toggling Dead clears every factor box, so Default has to be clicked again to refill
        ' them.
        cmdClearC2.PerformClick()

        ' Under SLS only the a column shows, and under either ULS state both columns show. The
        ' Comb2GBvisibility call below then sets the same groups again from its own rules.
        If cbDead2.Checked = True Then
            If obSLS.Checked = True Then
                gbDead2.Visible = True
                tbFD1b.Visible = False
                tbFD2b.Visible = False
                tbFD3b.Visible = False
                tbFD4b.Visible = False
                lbMx1.Visible = False
                lbMn1.Visible = False
                dummy3 = "obSLS"
            ElseIf obULS.Checked = True Then
                gbDead2.Visible = True
                tbFD1b.Visible = True
                tbFD2b.Visible = True
                tbFD3b.Visible = True
                tbFD4b.Visible = True
                lbMx1.Visible = True
                lbMn1.Visible = True
                dummy3 = "obULS"
            ElseIf obULS52.Checked = True Then
                gbDead2.Visible = True
                tbFD1b.Visible = True
                tbFD2b.Visible = True
                tbFD3b.Visible = True
                tbFD4b.Visible = True
                lbMx1.Visible = True
                lbMn1.Visible = True
                dummy3 = "obULS52"
            ElseIf obFLS.Checked = True Then
                dummy3 = "obFLS"
            End If
        Else
            If obSLS.Checked = True Then
                dummy3 = "obSLS"
            ElseIf obULS.Checked = True Then
                dummy3 = "obULS"
            ElseIf obULS52.Checked = True Then
                dummy3 = "obULS52"
            ElseIf obFLS.Checked = True Then
                dummy3 = "obFLS"
            End If
        End If

        ' dummy3 carries the same state code as ComboType in the limit-state handler.
        Comb2GBvisibility(dummy3)

        wc.Protect("<SHEET_PASSWORD>")

    End Sub

    ''' <summary>
    ''' A radio button raises this for the one losing its check as well; only the newly checked
    ''' one goes on, so a change of limit state clears and redraws once.
    ''' </summary>
    Private Sub obULS_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
            Handles obULS.CheckedChanged, obULS52.CheckedChanged, obSLS.CheckedChanged, obFLS.CheckedChanged,
                    cbULS1.CheckedChanged, cbULS2.CheckedChanged, cbULS3.CheckedChanged, cbULS4.CheckedChanged,
                    cbSubPileOnly.CheckedChanged
        Dim ComboType As String = ""

        ' Check boxes skip this test and always redraw, whether ticked or unticked.
        If TypeOf eventSender Is RadioButton Then
            If CType(eventSender, RadioButton).Checked = False Then Exit Sub
        End If

        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectTab(0)
            Exit Sub
        End If

        ' Any change of state or ULS tick blanks every factor box before the layout is redrawn.
        cmdClearC2.PerformClick()

        ' The order matters only if several were checked at once: SLS comes first, then ULS, ULS 5
        ' and FLS.
        If obSLS.Checked = True Then
            ComboType = "obSLS"
        ElseIf obULS.Checked = True Then
            ComboType = "obULS"
        ElseIf obULS52.Checked = True Then
            ComboType = "obULS52"
        ElseIf obFLS.Checked = True Then
            ComboType = "obFLS"
        End If

        Comb2GBvisibility(ComboType)

    End Sub

    ' Clears every Comb2 factor box that cmdComb2Default fills.
    Private Sub cmdClearC2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearC2.Click
        tbFSPa.Text = ""
        tbFSPb.Text = ""
        tbFL12.Text = ""
        tbFL22.Text = ""
        tbFL32.Text = ""
        tbFW3.Text = ""
        tbFW4.Text = ""
        tbFK2.Text = ""
        tbFK3.Text = ""
        tbFK4.Text = ""
        tbFQ.Text = ""
        tbFSD1a.Text = ""
        tbFSD2a.Text = ""
        tbFSD3a.Text = ""
        tbFSD4a.Text = ""
        tbFSD5a.Text = ""
        tbFDS.Text = ""
        tbFD1a.Text = ""
        tbFD1b.Text = ""
        tbFD2a.Text = ""
        tbFD2b.Text = ""
        tbFD3a.Text = ""
        tbFD3b.Text = ""
        tbFD4a.Text = ""
        tbFD4b.Text = ""
    End Sub

    ''' <summary>
    ''' Comb2's counterpart of ShowHideFactors: shows the groups, and enables the boxes, that
    ''' cmdComb2Default fills for ComboType ("obULS", "obULS52", "obSLS" or "obFLS"), and hides
    ''' the rest. An empty ComboType hides them all.
    ''' </summary>
    Private Sub Comb2GBvisibility(ByVal ComboType As String)

        ' Everything starts hidden or disabled, so the result depends only on the current state
        ' and ticks, not on what was shown before.
        gbDead2.Visible = False
        gbSID2.Visible = False
        gbSoil2.Visible = False
        gbDiffS2.Visible = False
        gbLive2.Visible = False
        gbWind2.Visible = False
        gbKLoads.Visible = False
        gbQuake2.Visible = False
        tbFL12.Enabled = False
        tbFL22.Enabled = False
        tbFL32.Enabled = False
        tbFW3.Enabled = False
        tbFW4.Enabled = False
        tbFK2.Enabled = False
        tbFK3.Enabled = False
        tbFK4.Enabled = False
        tbFQ.Enabled = False

        ' For example, ULS with cbULS2 and cbULS4 ticked shows the soil, live, wind and K-load
        ' groups, enables tbFL22, tbFK2, tbFW4 and tbFK4, and leaves tbFL12, tbFL32, tbFW3 and
        ' tbFK3 disabled.
        If ComboType = "obULS" Then
            gbSoil2.Visible = True
            tbFSPb.Visible = True
            gbLive2.Visible = True
            gbWind2.Visible = True
            gbKLoads.Visible = True
            ' Each ULS tick enables the boxes that Default fills for it.
            If cbULS1.Checked = True Then
                tbFL12.Enabled = True
            End If
            If cbULS2.Checked = True Then
                tbFL22.Enabled = True
                tbFK2.Enabled = True
            End If
            If cbULS3.Checked = True Then
                tbFL32.Enabled = True
                tbFW3.Enabled = True
                tbFK3.Enabled = True
            End If
            If cbULS4.Checked = True Then
                tbFW4.Enabled = True
                tbFK4.Enabled = True
            End If
        ElseIf ComboType = "obULS52" Then
            ' ULS 5 shows both soil boxes and the quake group, and leaves the live, wind and
            ' K-load groups hidden.
            gbSoil2.Visible = True
            tbFSPb.Visible = True
            gbQuake2.Visible = True
            tbFQ.Enabled = True
        ElseIf ComboType = "obSLS" Then
            ' SLS fills only the a factors, so the b boxes and the lbMx2 and lbMn2 labels are
            ' hidden.
            gbSID2.Visible = True
            tbFSD1b.Visible = False
            tbFSD2b.Visible = False
            tbFSD3b.Visible = False
            tbFSD4b.Visible = False
            tbFSD5b.Visible = False
            lbMx2.Visible = False
            lbMn2.Visible = False
            gbSoil2.Visible = True
            tbFSPb.Visible = False
            gbDiffS2.Visible = True
            gbLive2.Visible = True
            tbFL12.Enabled = True
            gbKLoads.Visible = True
            tbFK2.Enabled = True
        ElseIf ComboType = "obFLS" Then
            ' FLS shows only the live group with its first box enabled. Its dead group stays
            ' hidden even when Dead is ticked.
            gbLive2.Visible = True
            tbFL12.Enabled = True
        End If

        ' Default fills dead factors for ULS, ULS 5 and SLS only. The b column follows cbDead2's
        ' handler.
        If (cbDead2.Checked = True Or cbSubPileOnly.Checked = True) And
                (ComboType = "obULS" Or ComboType = "obULS52" Or ComboType = "obSLS") Then
            gbDead2.Visible = True
            ' The b column and the lbMx1 and lbMn1 labels show for both ULS states and hide for
            ' SLS.
            For Each Column As Control In New Control() {tbFD1b, tbFD2b, tbFD3b, tbFD4b, lbMx1, lbMn1}
                Column.Visible = (ComboType <> "obSLS")
            Next
        End If

    End Sub

    ''' <summary>
    ''' Combination 1's dead-load tick shows its dead group, or hides it and blanks its four
    ''' factors, after the same loaded-file check.
    ''' </summary>
    Private Sub cbDead_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
            Handles cbDead.CheckedChanged

        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectTab(0)
            Exit Sub
        End If

        wc = xlBook.Worksheets("COMBINATION")

        If cbDead.Checked = True Then
            gbDead1.Visible = True
        Else
            ' Blanking on untick means a hidden group carries no old factors.
            gbDead1.Visible = False
            tbFD1.Text = ""
            tbFD2.Text = ""
            tbFD3.Text = ""
            tbFD4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' All three radio buttons share this handler, and it reads whichever is checked now. The event
    ''' for the button losing its check gives the same result as the one gaining it.
    ''' </summary>
    Private Sub obGroups1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
                                         Handles obGroups1.CheckedChanged, obGroups2.CheckedChanged, obGroups3.CheckedChanged
        If obGroups1.Checked = True Then
            lbGroups.Text = "6 trucks each utilizing one of the 6 Cases (Loads 3 tab)"
            lbGroups.Text = lbGroups.Text & vbCrLf & "with a maximum of 5 axles each"
            gb2Trucks.Visible = False
        ElseIf obGroups2.Checked = True Then
            lbGroups.Text = "2 truck groups:"
            ' "&&" shows a single ampersand, because a label with mnemonics on would treat a lone
            ' "&" as an access-key marker.
            lbGroups.Text = lbGroups.Text & vbCrLf & "   Group 1 using Cases 1, 2 && 3 (Loads 3 tab)"
            lbGroups.Text = lbGroups.Text & vbCrLf & "   Group 2 using Cases 4, 5 && 6"
            lbGroups.Text = lbGroups.Text & vbCrLf & "with a maximum of 15 axles in each group"
            gb2Trucks.Visible = True
            gb2Trucks.Text = "2 Truck Groups"
            ' Two groups hide Label88 and tb34b and show Label62 and Label74. One group does the
            ' reverse, and six trucks hides gb2Trucks entirely.
            Label88.Visible = False
            tb34b.Visible = False
            Label62.Visible = True
            Label74.Visible = True
        ElseIf obGroups3.Checked = True Then
            lbGroups.Text = vbCrLf & vbCrLf & "1 truck group utilizing Cases 1 to 6 (Loads 3 tab)"
            lbGroups.Text = lbGroups.Text & vbCrLf & "with a maximum of 30 axles"
            gb2Trucks.Visible = True
            gb2Trucks.Text = "1 Truck Group"
            Label88.Visible = True
            tb34b.Visible = True
            Label62.Visible = False
            Label74.Visible = False
        End If

    End Sub

End Class
