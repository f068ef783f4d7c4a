' Collects load-combination settings and factor values from the form, checks them, and writes them
' into named cells of the workbook's COMBINATION sheet before running the workbook macro
' Combination.Run3. The click handler first calls CombinationResultsReady, which lets it go on
' only when analysis results are marked filled and the user accepts any unanalysed model changes.
' Both sheets are unprotected before the writes and protected again after the macro, and the form
' is hidden for that span. Any runtime error jumps to one handler that shows the form again,
' protects whichever sheets are set and reports the error.
Option Strict Off
Option Explicit On

Imports excel = Microsoft.Office.Interop.Excel
Imports VB = Microsoft.VisualBasic

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ' Partial class


    Private Sub cmdCombinations_Click(sender As Object, e As EventArgs) Handles cmdCombinations.Click

        ' A holds the limit-state name written to Line1, B and Girder hold the load-fraction text
        ' for Line2 and Line3, and C holds the support text for Line4.
        Dim A, B, C, Msg, Girder As String

        Msg = ""
        ' From here on any error, including error 91 when no workbook is loaded, jumps to Skip so
        ' the form is shown again and the sheets are protected.
        On Error GoTo Skip


        ' The guard has already shown its own message, so a False result just ends the click
        ' silently.
        If Not CombinationResultsReady() Then Exit Sub

        Msg = ""

        With wc
            ' With factors in use, one girder option and one remaining-load option must be set;
            ' otherwise User Defined needs an all-cases option, and with neither mode chosen the
            ' settings count as unset.
            If obUseFactors.Checked Then

                If obExt1.Checked = False And obExt2.Checked = False And obInt1.Checked = False And obInt2.Checked = False Then Msg = "Load Fraction Options NOT Set"
                If obLFRem.Checked = False And obDivRem.Checked = False Then Msg = "Load Fraction Options NOT Set"
            Else
                If obUserDefined.Checked Then
                    If obLFAll.Checked = False And obDivAll.Checked = False Then Msg = "Load Fraction Options NOT Set"
                Else
                    Msg = "Load Fraction Options NOT Set"
                End If
            End If

            ' The abutment and pier option is needed in every mode.
            If obLFSub.Checked = False And obDivSub.Checked = False Then Msg = "Load Fraction Options NOT Set"

            If obLFRem.Checked Then
                ' The fraction must be numeric and not negative; an empty box fails IsNumeric,
                ' while "0" passes.
                If Val(tbLF1.Text) < 0 Or (IsNumeric(tbLF1.Text) = False) Then Msg = "Invalid Load Fraction"
            End If

            If obLFAll.Checked Then
                If Val(tbLF2.Text) < 0 Or (IsNumeric(tbLF2.Text) = False) Then Msg = "Invalid Amplification Factor"
            End If

            If obLFSub.Checked Then
                If Val(tbLF3.Text) < 0 Or (IsNumeric(tbLF3.Text) = False) Then Msg = "Invalid Load Fraction"
            End If
        End With

        ' Each failed check overwrites Msg, so only the last failing check is reported, and
        ' nothing is written to the workbook when any check fails.
        If Msg <> "" Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If


        ' The form stays hidden while the sheets are written and the macro runs; it is shown again
        ' after the macro or in Skip.
        Me.Hide()

        ' The named ranges below live on COMBINATION, which must be unprotected before its cells
        ' can be written.
        wc = xlBook.Worksheets("COMBINATION")
        wc.Activate()
        wc.Unprotect("<SHEET_PASSWORD>")

        ws = xlBook.Worksheets("ws")
        ws.Unprotect("<SHEET_PASSWORD>")


        ' User Defined is the default; the checks run in order, so if several options were checked
        ' the last one tested would win.
        A = "User Defined"
        If obULS1.Checked Then A = "ULS 1"
        If obULS2.Checked Then A = "ULS 2"
        If obULS3.Checked Then A = "ULS 3"
        If obULS4.Checked Then A = "ULS 4"
        If obULS5.Checked Then A = "ULS 5"
        If obULS9.Checked Then A = "ULS 9"

        If obFLS1.Checked Then A = "FLS"
        If obSLS1.Checked Then A = "SLS 1"
        If obSLS2.Checked Then A = "SLS 2"

        wc.Range("Line1").Value = A

        ' The two modes fill complementary cells: factors mode writes a girder code to UseFactors,
        ' writes a fraction or "Div" to _LF1 and blanks _LF2, while User Defined writes "User",
        ' fills _LF2 and blanks _LF1.
        If obUseFactors.Checked Then
            B = ""
            If obExt1.Checked Then
                B = "Use FRACTIONS2 Exterior Girder ULS or SLS1"
                wc.Range("UseFactors").Value = "Ext1"
            Else
                If obExt2.Checked Then
                    B = "Use FRACTIONS2 Exterior Girder FLS or SLS2"
                    wc.Range("UseFactors").Value = "Ext2"
                Else
                    If obInt1.Checked Then
                        B = "Use FRACTIONS2 Interior Girder ULS or SLS1"
                        wc.Range("UseFactors").Value = "Int1"
                    Else
                        If obInt2.Checked Then
                            B = "Use FRACTIONS2 Interior Girder FLS or SLS2"
                            wc.Range("UseFactors").Value = "Int2"
                        End If
                    End If
                End If
            End If

            ' For example, with a remaining fraction of 0.5, _LF1 gets "0.5" and Line3 reads "Load
            ' Fraction for Remaining Load Cases: 0.5"; otherwise _LF1 gets "Div".
            If obLFRem.Checked Then
                Girder = "Load Fraction for Remaining Load Cases: " & tbLF1.Text
                wc.Range("_LF1").Value = tbLF1.Text
            Else
                Girder = "Divide Remaining Load Cases Amongst Girders"
                wc.Range("_LF1").Value = "Div"
            End If

            wc.Range("_LF2").Value = ""

            wc.Range("Line2").Value = B
            wc.Range("Line3").Value = Girder
        Else
            wc.Range("UseFactors").Value = "User"
            If obLFAll.Checked Then
                B = "Load Fraction for All Load Cases: " & tbLF2.Text
                wc.Range("_LF2").Value = tbLF2.Text
            Else
                B = "Divide All Load Cases Amongst Girders"
                wc.Range("_LF2").Value = "Div"
            End If

            wc.Range("_LF1").Value = ""

            wc.Range("Line2").Value = B
            wc.Range("Line3").Value = ""
        End If

        If obLFSub.Checked Then
            C = "Load Fraction for Abutments and Piers: " & tbLF3.Text
            wc.Range("_LF3").Value = tbLF3.Text
        Else
            C = "Divide All Load Cases Amongst Number of Supports for each Abutment and Pier"
            wc.Range("_LF3").Value = "Div"
        End If

        wc.Range("Line4").Value = C

        ' Braking and multi-lane notes apply only to ULS 1, ULS 2, ULS 3, SLS 1 and User Defined;
        ' for the other states both cells are blanked so text from an earlier run does not stay.
        If A = "ULS 1" Or A = "ULS 2" Or A = "ULS 3" Or A = "SLS 1" Or A = "User Defined" Then
            If cbInclBraking.Checked Then
                wc.Range("Line5").Value = "Braking Included"
            Else
                wc.Range("Line5").Value = "Braking NOT Included"
            End If

            If cbMLF1.Checked Then
                ' Offset(0, 2) is the cell two columns right of Line5 on the same row.
                wc.Range("Line5").Offset(0, 2).Value = "Multi-lane Live Load Factor Used"
            Else
                wc.Range("Line5").Offset(0, 2).Value = "Multi-lane Live Load Factor NOT Used"
            End If

        Else
            wc.Range("Line5").Value = ""
            wc.Range("Line5").Offset(0, 2).Value = ""
        End If

        ' With no live-load option checked, LiveLC is blanked.
        If obLivePos.Checked Then
            wc.Range("LiveLC").Value = "Pos"
        Else
            If obLiveNeg.Checked Then
                wc.Range("LiveLC").Value = "Neg"
            Else
                If obLive2Pos.Checked Then
                    wc.Range("LiveLC").Value = "Pos2"
                Else
                    If obLive2Neg.Checked Then
                        wc.Range("LiveLC").Value = "Neg2"
                    Else
                        wc.Range("LiveLC").Value = ""
                    End If
                End If
            End If
        End If

        If obLFSub.Checked Then
            wc.Range("_LF3").Value = tbLF3.Text
        Else
            wc.Range("_LF3").Value = "Div"
        End If

        ' Offset(r, 0) moves r rows down a column, so the four dead-load boxes fill the FDead cell
        ' and the three below it; the text goes in unchecked.
        wc.Range("FDead").Offset(0, 0).Value = tbFD1.Text
        wc.Range("FDead").Offset(1, 0).Value = tbFD2.Text
        wc.Range("FDead").Offset(2, 0).Value = tbFD3.Text
        wc.Range("FDead").Offset(3, 0).Value = tbFD4.Text

        wc.Range("FSIDL").Offset(0, 0).Value = tbFSD1.Text
        wc.Range("FSIDL").Offset(1, 0).Value = tbFSD2.Text
        wc.Range("FSIDL").Offset(2, 0).Value = tbFSD3.Text
        wc.Range("FSIDL").Offset(3, 0).Value = tbFSD4.Text
        wc.Range("FSIDL").Offset(4, 0).Value = tbFSD5.Text

        wc.Range("FLive").Offset(0, 0).Value = tbFL1.Text
        wc.Range("FLive").Offset(1, 0).Value = tbFL2.Text
        wc.Range("FLive").Offset(2, 0).Value = tbFL3.Text
        wc.Range("FLive").Offset(3, 0).Value = tbFL4.Text

        wc.Range("FDLCreep").Offset(0, 0).Value = tbFPC.Text

        wc.Range("FPreCreep").Offset(0, 0).Value = tbFPC.Text

        wc.Range("FDShrink").Offset(0, 0).Value = tbFDSh.Text
        wc.Range("FShrink").Offset(0, 0).Value = tbFSh.Text

        wc.Range("FTemp").Offset(0, 0).Value = tbFT1.Text
        wc.Range("FTemp").Offset(1, 0).Value = tbFT2.Text

        wc.Range("FThermal").Offset(0, 0).Value = tbFTG1.Text
        wc.Range("FThermal").Offset(1, 0).Value = tbFTG2.Text
        wc.Range("FThermal").Offset(2, 0).Value = tbFTG3.Text

        wc.Range("FDTemp").Offset(0, 0).Value = tbFDT1.Text
        wc.Range("FDTemp").Offset(1, 0).Value = tbFDT2.Text

        wc.Range("FDSet").Offset(0, 0).Value = tbFDS1.Text
        wc.Range("FDSet").Offset(1, 0).Value = tbFDS2.Text

        ' For ULS 1, ULS 5, ULS 9, SLS 2 and FLS, tbFSP1 goes to the third soil cell and the first
        ' two are blanked, so tbFSP2 is not used; for the other states the first two cells get
        ' tbFSP1 and tbFSP2 and the third is blanked.
        If obULS1.Checked Or obULS5.Checked Or obULS9.Checked Or obSLS2.Checked Or obFLS1.Checked Then
            wc.Range("FSoil").Offset(0, 0).Value = ""
            wc.Range("FSoil").Offset(1, 0).Value = ""
            wc.Range("FSoil").Offset(2, 0).Value = tbFSP1.Text

        Else
            wc.Range("FSoil").Offset(0, 0).Value = tbFSP1.Text
            wc.Range("FSoil").Offset(1, 0).Value = tbFSP2.Text
            wc.Range("FSoil").Offset(2, 0).Value = ""
        End If

        ' The same two boxes feed earthquake factors under ULS 5 and wind factors otherwise, and
        ' the unused range is blanked.
        If obULS5.Checked Then
            wc.Range("FQuake").Offset(0, 0).Value = tbFW1.Text
            wc.Range("FQuake").Offset(1, 0).Value = tbFW2.Text

            wc.Range("FWind").Offset(0, 0).Value = ""
            wc.Range("FWind").Offset(1, 0).Value = ""
        Else
            wc.Range("FWind").Offset(0, 0).Value = tbFW1.Text
            wc.Range("FWind").Offset(1, 0).Value = tbFW2.Text
            wc.Range("FQuake").Offset(0, 0).Value = ""
            wc.Range("FQuake").Offset(1, 0).Value = ""
        End If

        ' The macro is run only after every input cell above has been written.
        xlBook.Application.Run("Combination.Run3")
        Me.Show()

        ' Protection is restored here only on the normal path; the error path does the same in
        ' Skip.
        ws.Protect("<SHEET_PASSWORD>")
        wc.Protect("<SHEET_PASSWORD>")
        Exit Sub

Skip:
        Me.Show()
        ' Either sheet may still be Nothing if the error came before it was set, so each is
        ' checked before protecting.
        If ws IsNot Nothing Then ws.Protect("<SHEET_PASSWORD>")
        If wc IsNot Nothing Then wc.Protect("<SHEET_PASSWORD>")
        ' Error 91 is an unset object reference, reported here as the spreadsheet not being
        ' loaded; any other error shows its number and description.
        Select Case Err.Number
            Case 91
                MsgBox("Model Speadsheet NOT Loaded")
            Case Else
                Msg = "Error Number (cmdCombinations) " & Err.Number & " " & Err.Description
                Msg = Msg & vbCr & "BRIDGframe will now End"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "BRIDGframe")
        End Select
    End Sub

    ''' <summary>
    ''' The guards of Comb. 1 and Comb. 2 Run: the results must be filled, and after a change the
    ''' user goes on with the old results (OK) or goes to analyse (Cancel). False opens the
    ''' Analysis tab. With no workbook loaded wd is Nothing, and the caller's handler gets error 91.
    ''' </summary>
    Private Function CombinationResultsReady() As Boolean
        Dim Msg As String

        ' Any value other than the text "Filled" counts as cleared results.
        If wd.Range("ResultsStatus").Value <> "Filled" Then
            MsgBox("Results Have Been Cleared, Run Analysis", MsgBoxStyle.Critical, "BRIDGframe")
            SSTab1.SelectTab(15)
            Return False
        End If

        If ModelChanged Then
            Msg = "Current Model has NOT been Analysed with Recent Changes"
            Msg = Msg & vbCr & "Press OK to Continue with Old Results, Press Cancel to Analyse"
            ' Only Cancel stops here, while OK goes on with the old results.
            If MsgBox(Msg, MsgBoxStyle.OkCancel, "BRIDGframe") = MsgBoxResult.Cancel Then
                SSTab1.SelectTab(15)
                Return False
            End If
        End If
        ' Reached only with filled results and either no pending changes or OK pressed.
        Return True
    End Function

End Class
