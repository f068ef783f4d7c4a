' Handlers for the seismic modification factors tab copy its text boxes into named cells on the
' protected "infline" worksheet of the open workbook. Each handler unprotects the sheet, writes
' through the shared `wi` field and protects it again. The Tₐ and PGA ref buttons fill derived
' boxes, and each disables itself when it finishes. The sync handler accepts the tab only after
' Loads 6 is synchronized and both of those buttons are disabled. It then posts every input, moves
' on to tab 15 and gates the detailed run on the `Valid` flag.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO
Imports System.Math
Imports System.Environment
Imports Ionic

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "General Declarations"
#End Region

    Public WithEvents cmdSyncL As System.Windows.Forms.Button
    ''' <summary>
    ''' When checked, the sync handler writes an Importance factor of 1.5; otherwise it writes 1.
    ''' </summary>
    Friend WithEvents obL7A As System.Windows.Forms.RadioButton
    Public WithEvents cmdCalcPGA As System.Windows.Forms.Button
    Public WithEvents tbEQ12b As System.Windows.Forms.TextBox
    Public WithEvents tbEQ12a As System.Windows.Forms.TextBox
    Public WithEvents tbQuake1b As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Sets DoEQAnalysis to 1 when checked and 0 when unchecked.
    ''' </summary>
    Friend WithEvents cbEQout As System.Windows.Forms.CheckBox

#Region "Seismic Mod. Factors"
    Private Sub cmdSyncL7_Click(sender As Object, e As EventArgs) Handles cmdSyncL7.Click
        ' Turns off any active error handler, so a failed workbook call raises its error instead
        ' of being skipped.
        On Error GoTo 0
        ' An enabled Loads 6 sync button means that tab is still stale, so the user is sent to tab
        ' 13.
        If cmdSyncL.Enabled = True Then
            MsgBox("Loads 6 Not Synchronized", MsgBoxStyle.Exclamation, "BRIDGframe")
            SSTab1.SelectedIndex = 13
            Exit Sub
        End If

        ' An enabled calculate button means its result was never produced, so the required order
        ' is: calculate Tₐ, then PGA ref, then sync.
        If cmdCalcTa.Enabled = True Then
            MsgBox("Click the Calculate Tₐ button", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If
        If cmdCalcPGA.Enabled = True Then
            MsgBox("Click the Calculate PGA ref button", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If


        'Seismic Mod. Factors
        xlBook.Worksheets("infline").Unprotect("<sheet-protection-password>")
        ' `wi` is shared with the other handlers and is repointed at "infline" on each write.
        wi = xlBook.Worksheets("infline")
        If cbEQout.Checked Then
            wi.range("DoEQAnalysis").Value = 1
        Else
            wi.range("DoEQAnalysis").value = 0
        End If
        wi.range("add_dead").Value = tbEQ1a.Text
        ' The three additional dead load values go in adjacent columns of the add_dead row.
        wi.range("add_dead").Offset(0, 1).Value = tbEQ1b.Text
        wi.range("add_dead").Offset(0, 2).Value = tbEQ1c.Text
        wi.range("HorizMod").Value = tbQuake1.Text
        wi.range("HorizModR").Value = tbQuake1b.Text
        ' Rows under Importance: 0 holds the factor, 1 holds the EQ11 pair, 2 holds tbQuake4 and 3
        ' holds the EQ12 pair. Column offset 1 holds the right-hand value.
        wi.range("Importance").Offset(2, 0).Value = tbQuake4.Text
        If obL7A.Checked Then
            wi.range("Importance").Value = 1.5
        Else
            wi.range("Importance").Value = 1
        End If
        ' Each side has its own named column, with the EQ2, EQ3 and EQ4 values in three
        ' consecutive rows. The Fa block below uses the same layout.
        wi.range("Sa0.2Left").Value = tbEQ2a.Text
        wi.range("Sa0.2Right").Value = tbEQ2b.Text
        wi.range("Sa0.2Left").Offset(1, 0).Value = tbEQ3a.Text
        wi.range("Sa0.2Right").Offset(1, 0).Value = tbEQ3b.Text
        wi.range("Sa0.2Left").Offset(2, 0).Value = tbEQ4a.Text
        wi.range("Sa0.2Right").Offset(2, 0).Value = tbEQ4b.Text
        wi.range("Fa0.2Left").Value = tbEQ8a.Text
        wi.range("Fa0.2Right").Value = tbEQ8b.Text
        wi.range("Fa0.2Left").Offset(1, 0).Value = tbEQ9a.Text
        wi.range("Fa0.2Right").Offset(1, 0).Value = tbEQ9b.Text
        wi.range("Fa0.2Left").Offset(2, 0).Value = tbEQ10a.Text
        wi.range("Fa0.2Right").Offset(2, 0).Value = tbEQ10b.Text
        wi.range("Importance").Offset(1, 0).Value = tbEQ11a.Text
        wi.range("Importance").Offset(1, 1).Value = tbEQ11b.Text
        wi.range("Importance").Offset(3, 0).Value = tbEQ12a.Text
        wi.range("Importance").Offset(3, 1).Value = tbEQ12b.Text
        xlBook.Worksheets("infline").Protect("<sheet-protection-password>")

        ' `Loading` is True only across the button and tab changes below and is cleared at the
        ' end.
        Loading = True

        Label3_10.Text = ""
        cmdSyncL7.Enabled = False
        cmdRun1.Enabled = True

        ' Only a `Valid` of "Y" or "R" enables the detailed run. Any other value disables it and
        ' shows the registration notice.
        If Valid = "Y" Or Valid = "R" Then
            cmdRun2.Enabled = True
        Else
            cmdRun2.Enabled = False
            MsgBox("Please Register to Enable Detailed Analysis & Complete Results Output", MsgBoxStyle.Information, "BRIDGfame")
        End If

        SSTab1.SelectTab(15)
        SSTab1.Focus()

        Loading = False

    End Sub

    ''' <summary>
    ''' Tₐ comes from the workbook's frame model: the Loads 7 inputs are posted to "infline" as
    ''' cmdSyncL7_Click writes them, Define.CalculatePeriod runs, and Tₐ for each abutment is read
    ''' back from TaLeft and TaRight. Disabling the button marks the step done.
    ''' </summary>
    Private Sub cmdCalcTa_Click(sender As Object, e As EventArgs) Handles cmdCalcTa.Click
        ' Any state other than "Loaded" means there is no workbook to write to.
        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If
        xlBook.Worksheets("infline").Unprotect("<sheet-protection-password>")
        wi = xlBook.Worksheets("infline")
        wi.range("add_dead").Value = tbEQ1a.Text
        wi.range("add_dead").Offset(0, 1).Value = tbEQ1b.Text
        wi.range("add_dead").Offset(0, 2).Value = tbEQ1c.Text
        wi.range("HorizMod").Value = tbQuake1.Text
        wi.range("HorizModR").Value = tbQuake1b.Text
        ' The inputs must be written before the macro runs, because the macro reads them from the
        ' sheet.
        xlBook.Application.Run("Define.CalculatePeriod")
        tbEQ5a.Text = wi.Range("TaLeft").Value
        tbEQ5b.Text = wi.Range("TaRight").Value
        xlBook.Worksheets("infline").Protect("<sheet-protection-password>")
        cmdCalcTa.Enabled = False
    End Sub

    ''' <summary>
    ''' PGA ref for each abutment (cl. 4.4.3.3): 0.8 x PGA where Sₐ(0.2) / PGA is less than 2.0,
    ''' otherwise PGA. PGA and PGA ref are posted to "infline", where LoadGeometry reads them back.
    ''' A PGA or Sₐ(0.2) that is not a number above 0 leaves the button enabled.
    ''' </summary>
    Private Sub cmdCalcPGA_Click(sender As Object, e As EventArgs) Handles cmdCalcPGA.Click
        Dim Side() As String = {"Left", "Right"}
        Dim PGA() As TextBox = {tbEQ6a, tbEQ6b}
        Dim Sa() As TextBox = {tbEQ2a, tbEQ2b}
        Dim PGAref() As TextBox = {tbEQ7a, tbEQ7b}
        Dim I As Integer

        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If
        For I = 0 To 1
            ' `IsNumeric` runs first because `Val` would accept text such as "3x" as 3. The check
            ' for a value above 0 also protects the division below.
            If Not IsNumeric(PGA(I).Text) OrElse Val(PGA(I).Text) <= 0 Then
                MsgBox("PGA " & Side(I) & " is INVALID", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            ' Both sides are validated before anything is written, so one bad value leaves the
            ' sheet unchanged.
            If Not IsNumeric(Sa(I).Text) OrElse Val(Sa(I).Text) <= 0 Then
                MsgBox("Sₐ(0.2) " & Side(I) & " is INVALID", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
        Next

        xlBook.Worksheets("infline").Unprotect("<sheet-protection-password>")
        wi = xlBook.Worksheets("infline")
        For I = 0 To 1
            ' For example, Sₐ 0.5 with PGA 0.3 gives a ratio of 1.67, so PGA ref is 0.24. Sₐ 0.8
            ' with PGA 0.3 gives a ratio of 2.67, so PGA ref is 0.3.
            If Val(Sa(I).Text) / Val(PGA(I).Text) < 2.0 Then
                PGAref(I).Text = CStr(0.8 * Val(PGA(I).Text))
            Else
                ' The PGA text is copied exactly as typed, not reformatted.
                PGAref(I).Text = PGA(I).Text
            End If
            ' The names resolve to AccLeft and AccRight, and PGA ref goes in the cell one row
            ' below.
            wi.Range("Acc" & Side(I)).Value = PGA(I).Text
            wi.Range("Acc" & Side(I)).Offset(1, 0).Value = PGAref(I).Text
        Next
        xlBook.Worksheets("infline").Protect("<sheet-protection-password>")
        cmdCalcPGA.Enabled = False
    End Sub
#End Region

End Class
