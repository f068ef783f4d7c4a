' Validates the deck-geometry factor boxes and, once they pass, writes them into the protected
' FRACTIONS worksheet for each span. It then refreshes the span type selectors and moves to the
' next tab. The handler will not run until the first properties tab has been synchronized, which
' it checks by whether that tab's button is still enabled. Errors raised along the way jump to a
' handler that turns error numbers into messages and reprotects the worksheets.
Option Strict Off
Option Explicit On

Imports System.Resources
Imports System.ComponentModel
Imports System
Imports System.Math
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Form-level count; the click handler copies it into a local on entry.
	''' </summary>
	Public nmbrFPosted As Short
	
	''' <summary>
	''' Held at form level so the error handler can reprotect them. The click handler assigns wf;
	''' wsf is only reprotected here.
	''' </summary>
	Public wsf As Excel.Worksheet
	Public wf As Excel.Worksheet
	
	Private Sub cmdSyncP2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncP2.Click
		Dim nErr As Boolean
		Dim ErrMsg As String
		Dim ErrMsg2, comment As String
		
		Dim holdnmbrFPosted As Short

        holdnmbrFPosted = nmbrFPosted
        On Error GoTo ErrHndlr


        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' cmdSyncP1 stays enabled while properties 1 is unsynchronized, so the user is sent to tab
        ' index 3 to finish that first.
        If cmdSyncP1.Enabled = True Then        'still 1 to be synched
            MsgBox("Properties 1 Not Synchronized", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
            SSTab1.SelectedIndex = 3
            Exit Sub
        End If
        ' One non-blank box is enough to start validation; all four blank goes to the Else branch.
        If tbFactors_0.Text <> "" Or tbFactors_1.Text <> "" Or tbFactors_12.Text <> "" Or tbFactors_13.Text <> "" Then
            comment = "" 'ready for main errors, will be reset at end of msgbox routine
            ErrMsg = "Center of exterior lane to adjacent outside face of barrier (m): is INVALID"
            ' Val reads only a leading number, so "" or "abc" give 0 and fail, while "2.5m" gives
            ' 2.5 and passes.
            If Val(tbFactors_0.Text) * 1 <= 0 Then
                nErr = SynchFError(ErrMsg)
            End If
            ErrMsg = "Distance between curb or barrier faces ""Wc"" (m): is INVALID"
            If Val(tbFactors_1.Text) * 1 <= 0 Then
                nErr = SynchFError(ErrMsg)
            End If
            ErrMsg = "Spacing ""S"" (Type B bridges) (m): is INVALID"
            If Val(tbFactors_12.Text) * 1 <= 0 Then
                nErr = SynchFError(ErrMsg)
            End If
            ErrMsg = "Overhang length of deck slab ""Sc"" (m): is INVALID"
            ' The overhang is checked only while its box is enabled.
            If tbFactors_13.Enabled = True And Val(tbFactors_13.Text) * 1 <= 0 Then
                nErr = SynchFError(ErrMsg)
            End If
            ' Each failing check overwrites nErr, so the return of the last failing SynchFError
            ' decides whether to stop before the workbook is touched.
            If nErr = True Then Exit Sub


            ' The sheet must be unprotected before cells are written; it is protected again once
            ' the type selectors succeed.
            wf = xlBook.Worksheets("FRACTIONS")
            wf.Unprotect("X1ol0O{Abz2TdQ%72mD")
            wf.Range("S1F1").Value = tbFactors_0.Text
            wf.Range("S1F2").Value = tbFactors_1.Text
            wf.Range("S1F3").Value = tbFactors_12.Text
            wf.Range("S1F4").Value = tbFactors_13.Text
            ' Span 1 is always written. Later spans reuse the shared lane and width boxes but have
            ' their own spacing and overhang boxes, so NmbrSpans = 2 fills rows S1 and S2 only.
            If NmbrSpans > 1 Then
                wf.Range("S2F1").Value = tbFactors_0.Text
                wf.Range("S2F2").Value = tbFactors_1.Text
                wf.Range("S2F3").Value = tbFactors_22.Text
                wf.Range("S2F4").Value = tbFactors_23.Text
            End If
            If NmbrSpans = 3 Then
                wf.Range("S3F1").Value = tbFactors_0.Text
                wf.Range("S3F2").Value = tbFactors_1.Text
                wf.Range("S3F3").Value = tbFactors_32.Text
                wf.Range("S3F4").Value = tbFactors_33.Text
                '''11feb2020 for lsd
            End If


            ' A non-empty return is treated as failure. With one span, comment keeps this result,
            ' so the later checks re-test the same value.
            comment = ShowHideComboType(1)    '''25may03change "Truss" to "Type A" and "Cantilever" to "Type B"
            If comment <> "" Then
                MsgBox(comment & "(should never happen)", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            If NmbrSpans > 1 Then
                comment = ShowHideComboType(2)    '''25may03change "Truss" to "Type A" and "Cantilever" to "Type B"
            End If
            If comment <> "" Then
                MsgBox(comment & "(should never happen)", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If
            If NmbrSpans = 3 Then
                comment = ShowHideComboType(3)    '''25may03change "Truss" to "Type A" and "Cantilever" to "Type B"
            End If
            If comment <> "" Then
                MsgBox(comment & "(should never happen)", MsgBoxStyle.Exclamation, "BRIDGframe")
                Exit Sub
            End If

            wf.Protect("X1ol0O{Abz2TdQ%72mD")
            ' Disabling the button marks properties 2 as synchronized, as cmdSyncP1 does for
            ' properties 1.
            cmdSyncP2.Enabled = False
            Me.Label3_11.Text = ""
            SSTab1.SelectTab(5)
        Else                       'factors are empty, entered on Properties-1 Tab

            ErrMsg = "Please Enter Required Data"
            nErr = SynchFError(ErrMsg)
            Exit Sub

        End If
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

ErrHndlr:
        Cursor.Current = System.Windows.Forms.Cursors.Default

        Select Case Err.Number
            Case -2147417848 ' objects Workbook failing (old way Case 462 BUT NEW -2147467259)
                MsgBox("Model Speadsheet NOT Found")
                Exit Sub

            ' ErrMsg still holds the text of the last check set before the error.
            Case 13 'Hopefully will catch "Type mismatch" error without single digit
                MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "BRIDGframe")

            Case 1004 'General Application or Object Defined Error : if macros NOT enabled
                MsgBox("Error - Macros NOT Enabled", MsgBoxStyle.Exclamation, "BRIDGframe")

            Case Else
                ErrMsg2 = "Error Number (cmdSyncF) " & Err.Number & " " & Err.Description
                ErrMsg2 = ErrMsg2 & Chr(13) & "BRIDGframe will now End"
                ' End terminates the whole application, not just this handler.
                MsgBox(ErrMsg2, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "BRIDGframe")
                End
        End Select

        ' Recoverable cases fall through to here, so the sheets are locked again; the first case
        ' exits before reaching it.
        wd.Protect("X1ol0O{Abz2TdQ%72mD")
        wf.Protect("X1ol0O{Abz2TdQ%72mD")
        wsf.Protect("X1ol0O{Abz2TdQ%72mD")

    End Sub
End Class
