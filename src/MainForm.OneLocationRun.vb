' Copies the location and axle-spacing entries from the form into named cells of an open Excel
' workbook, then shows Excel to the user. The run handler unlocks four worksheets and runs the
' workbook's centroid macro. It then writes the text box values and locks the sheets again before
' making Excel visible. On any error it relocks the sheets, reports the error and ends the
' program. A second handler checks or clears twenty print boxes together, and a helper shows a
' message and returns True.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by cmdRun2 to the "infline" worksheet.
    ''' </summary>
    Public wi As Excel.Worksheet

    ''' <summary>
    ''' The sheets are unprotected first because writing to locked cells on a protected sheet raises
    ''' an error, which would jump to err_.
    ''' </summary>
    Private Sub cmdRun2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRun2.Click
        On Error GoTo err_
        wd = xlBook.Worksheets("DEFINE")
        wd.Unprotect("SHEET_PASSWORD_PLACEHOLDER")
        wi = xlBook.Worksheets("infline")
        wi.Unprotect("SHEET_PASSWORD_PLACEHOLDER")
        ws = xlBook.Worksheets("ws")
        ws.Unprotect("SHEET_PASSWORD_PLACEHOLDER")
        wt = xlBook.Worksheets("truckmp")
        wt.Unprotect("SHEET_PASSWORD_PLACEHOLDER")

        ' Runs before the form values are written, so the macro works on whatever the workbook
        ' already holds.
        xlBook.Application.Run("Define.CalculateCentroids")

        ' The same three location entries go to named cells on infline here and to the progress
        ' cells on DEFINE below.
        wi.Range("LocMoment").Value = tbSuperLoc.Text
        wi.Range("LocVeh").Value = tbVehLoc.Text
        wi.Range("LocSubStruct").Value = tbSubLoc.Text

        wd.Range("progressSuper").Value = tbSuperLoc.Text
        wd.Range("progressSub").Value = tbSubLoc.Text
        wd.Range("progressVeh").Value = tbVehLoc.Text

        wd.Range("AxleSpacing").Value = tbAxleSpacing.Text

        ' The spacing goes to the two truck cells only when this option is checked; otherwise
        ' those cells keep their current values.
        If obBCL625.Checked Then
            wt.Range("_AXS33").Value = tbAxleSpacing.Text
            wt.Range("_AXS62").Value = tbAxleSpacing.Text
        End If

        wd.Protect("SHEET_PASSWORD_PLACEHOLDER")
        wi.Protect("SHEET_PASSWORD_PLACEHOLDER")
        ws.Protect("SHEET_PASSWORD_PLACEHOLDER")
        wt.Protect("SHEET_PASSWORD_PLACEHOLDER")

        ' Excel is shown last, so the user sees the workbook only after all values are written and
        ' the sheets are relocked.
        xlBook.Application.Visible = True
        Exit Sub
err_:
        ' The sheets are relocked before the message so the workbook is left protected after the
        ' program ends.
        wi.Protect("SHEET_PASSWORD_PLACEHOLDER")
        ws.Protect("SHEET_PASSWORD_PLACEHOLDER")
        wd.Protect("SHEET_PASSWORD_PLACEHOLDER")
        wt.Protect("SHEET_PASSWORD_PLACEHOLDER")
        Dim errx As Integer
        Dim errstr As String
        errx = Err.Number

        errstr = "Error Number (cmdRun2) " & Err.Number & " " & Err.Description
        errstr = errstr & vbCr & "BRIDGframe will now End"

        ' The End that follows closes the whole program, not just this handler.
        MsgBox(errstr, MsgBoxStyle.Exclamation, "BRIDGframe")
        End
    End Sub


    ''' <summary>
    ''' The button caption holds the toggle state: "Select All" checks all twenty boxes and flips
    ''' the caption, and any other caption clears them.
    ''' </summary>
    Private Sub cmdSelectAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelectAll.Click
        If cmdSelectAll.Text = "Select All" Then
            cbPrint_0.Checked = True
            cbPrint_1.Checked = True
            cbPrint_2.Checked = True
            cbPrint_3.Checked = True
            cbPrint_4.Checked = True
            cbPrint_5.Checked = True
            cbPrint_6.Checked = True
            cbPrint_7.Checked = True
            cbPrint_8.Checked = True
            cbPrint_9.Checked = True
            cbPrint_10.Checked = True
            cbPrint_11.Checked = True
            cbPrint_12.Checked = True
            cbPrint_13.Checked = True
            cbPrint_14.Checked = True
            cbPrint_15.Checked = True
            cbPrint_16.Checked = True
            cbPrint_17.Checked = True
            cbPrint_18.Checked = True
            cbPrint_19.Checked = True
            cmdSelectAll.Text = "Select None"
        Else
            cbPrint_0.Checked = False
            cbPrint_1.Checked = False
            cbPrint_2.Checked = False
            cbPrint_3.Checked = False
            cbPrint_4.Checked = False
            cbPrint_5.Checked = False
            cbPrint_6.Checked = False
            cbPrint_7.Checked = False
            cbPrint_8.Checked = False
            cbPrint_9.Checked = False
            cbPrint_10.Checked = False
            cbPrint_11.Checked = False
            cbPrint_12.Checked = False
            cbPrint_13.Checked = False
            cbPrint_14.Checked = False
            cbPrint_15.Checked = False
            cbPrint_16.Checked = False
            cbPrint_17.Checked = False
            cbPrint_18.Checked = False
            cbPrint_19.Checked = False
            cmdSelectAll.Text = "Select All"
        End If
    End Sub

    ''' <summary>
    ''' Returns True once the message is dismissed, so a caller can use the call itself as an error
    ''' flag.
    ''' </summary>
    Public Function SynchFError(ByVal EM As String) As Boolean
        MsgBox(EM, MsgBoxStyle.Exclamation, "BRIDGframe")
        Return True
    End Function

End Class
