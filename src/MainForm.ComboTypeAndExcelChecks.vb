' Shows, hides and clears each span's input text boxes on the form according to that span's combo
' type, checks that the open Excel workbook is a model spreadsheet, and reports synchronisation
' errors. ShowHideComboType reads the SpanComboType entry for one span and the result of
' CheckCombo, then sets that span's SIDL, ExpD, DSH and Shr boxes. IsExcel reads the DEFINE sheet
' of xlBook through the wd field, so xlBook must be set before it is called. SynchGError shows a
' message and records the first one in a string owned by the caller.
Option Strict Off
Option Explicit On
Imports Excel = Microsoft.Office.Interop.Excel
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Handles only spans 1 to 3; any other Span value changes nothing and returns an empty string.
	''' Each span owns a fixed set of boxes: SIDL indices Span-1, Span+2, Span+5 and Span+8 (span 2
	''' gives 1, 4, 7, 10), ExpD and DSH index Span-1, and Shr index Span+3.
	''' </summary>
	Private Function ShowHideComboType(ByVal Span As Short) As String
        'use to handle span combotype and shear reinforcement
        Dim s As String 'ErrorMessage
        Dim c As Short
        s = "" 'reset
        If Span = 1 Then
            c = 1
            ' An invalid combo only sets the message; the blocks below still run on whatever
            ' string SpanComboType holds, and a type matching none of them leaves every box as it
            ' was.
            If CheckCombo(c) = "Invalid" Then
                s = "ComboType for Span 1 is Invalid"
            End If
            ' The combo type strings tested in these blocks all differ, so at most one block runs
            ' per span. Boxes being shown keep their text, while boxes being hidden are also
            ' cleared, so a hidden box never keeps an earlier value.
            If SpanComboType(1) = "C1/C" Or SpanComboType(1) = "C2/C" Then ' the 2 Tee side have concrete
                tbSIDL_0.Visible = True
                tbSIDL_3.Visible = True
                tbSIDL_6.Visible = True
                tbSIDL_9.Visible = True
                tbExpD_0.Visible = True
                tbDSH_0.Visible = True
                ' C1/C and C2/C show the same boxes except the shear box, which only C1/C shows.
                If SpanComboType(1) = "C1/C" Then 'no shear connectors in C F to CW
                    tbShr4.Visible = True
                Else
                    tbShr4.Visible = False
                    tbShr4.Text = ""
                End If
            End If
            If SpanComboType(1) = "C2/A" Or SpanComboType(1) = "C2/B" Or SpanComboType(1) = "C3/B" Then ' Tee side is concrete
                tbSIDL_0.Visible = True
                tbSIDL_3.Visible = True
                tbSIDL_6.Visible = True
                tbSIDL_9.Visible = True
                tbExpD_0.Visible = False
                ' A hidden ExpD box is set to 0.0 rather than emptied, unlike the DSH and Shr
                ' boxes, so it still holds a number.
                tbExpD_0.Text = "0.0"
                tbDSH_0.Visible = False
                tbDSH_0.Text = ""
                tbShr4.Visible = False
                tbShr4.Text = ""
            End If
            ' Only these two types hide the four SIDL boxes; every other type listed here shows
            ' them.
            If SpanComboType(1) = "C1/A" Or SpanComboType(1) = "C1/B" Then ' nothing on Tee side
                tbSIDL_0.Visible = False
                tbSIDL_3.Visible = False
                tbSIDL_6.Visible = False
                tbSIDL_9.Visible = False
                tbSIDL_0.Text = ""
                tbSIDL_3.Text = ""
                tbSIDL_6.Text = ""
                tbSIDL_9.Text = ""
                tbExpD_0.Visible = False
                tbExpD_0.Text = "0.0"
                tbDSH_0.Visible = False
                tbDSH_0.Text = ""
                tbShr4.Visible = False
                tbShr4.Text = ""
            End If
            If SpanComboType(1) = "A/C" Or SpanComboType(1) = "B/C" Then
                tbSIDL_0.Visible = True
                tbSIDL_3.Visible = True
                tbSIDL_6.Visible = True
                tbSIDL_9.Visible = True
                tbExpD_0.Visible = True
                ' A/C and B/C both show SIDL and ExpD and hide the shear box; only B/C also shows
                ' DSH.
                If SpanComboType(1) = "A/C" Then
                    tbDSH_0.Visible = False
                    tbDSH_0.Text = ""
                Else
                    tbDSH_0.Visible = True
                End If
                tbShr4.Visible = False
                tbShr4.Text = ""
            End If
        End If
        If Span = 2 Then
            c = 2
            ' Span 2 repeats the span 1 rules on the boxes with index 1, 4, 7 and 10 and shear box
            ' 5.
            If CheckCombo(c) = "Invalid" Then
                s = "ComboType for Span 2 is Invalid"
            End If
            If SpanComboType(2) = "C1/C" Or SpanComboType(2) = "C2/C" Then ' the 2 Tee side have concrete
                tbSIDL_1.Visible = True
                tbSIDL_4.Visible = True
                tbSIDL_7.Visible = True
                tbSIDL_10.Visible = True
                tbExpD_1.Visible = True
                tbDSH_1.Visible = True
                If SpanComboType(2) = "C1/C" Then 'no shear connectors in C F to CW
                    tbShr5.Visible = True
                Else
                    tbShr5.Visible = False
                    tbShr5.Text = ""
                End If
            End If
            If SpanComboType(2) = "C2/A" Or SpanComboType(2) = "C2/B" Or SpanComboType(2) = "C3/B" Then
                ' Tee side is concrete
                tbSIDL_1.Visible = True
                tbSIDL_4.Visible = True
                tbSIDL_7.Visible = True
                tbSIDL_10.Visible = True
                tbExpD_1.Visible = False
                tbExpD_1.Text = "0.0"
                tbDSH_1.Visible = False
                tbDSH_1.Text = ""
                tbShr5.Visible = False
                tbShr5.Text = ""
            End If
            If SpanComboType(2) = "C1/A" Or SpanComboType(2) = "C1/B" Then ' nothing on Tee side
                tbSIDL_1.Visible = False
                tbSIDL_4.Visible = False
                tbSIDL_7.Visible = False
                tbSIDL_10.Visible = False
                tbSIDL_1.Text = ""
                tbSIDL_4.Text = ""
                tbSIDL_7.Text = ""
                tbSIDL_10.Text = ""
                tbExpD_1.Visible = False
                tbExpD_1.Text = "0.0"
                tbDSH_1.Visible = False
                tbDSH_1.Text = ""
                tbShr5.Visible = False
                tbShr5.Text = ""
            End If
            If SpanComboType(2) = "A/C" Or SpanComboType(2) = "B/C" Then
                tbSIDL_1.Visible = True
                tbSIDL_4.Visible = True
                tbSIDL_7.Visible = True
                tbSIDL_10.Visible = True
                tbExpD_1.Visible = True
                If SpanComboType(2) = "A/C" Then
                    tbDSH_1.Visible = False
                    tbDSH_1.Text = ""
                Else
                    tbDSH_1.Visible = True
                End If
                tbShr5.Visible = False
                tbShr5.Text = ""
            End If
        End If
        If Span = 3 Then
            c = 3
            ' Span 3 follows the same rules using indices 2, 5, 8 and 11 and shear box 6.
            If CheckCombo(c) = "Invalid" Then
                s = "ComboType for Span 3 is Invalid"
            End If
            If SpanComboType(3) = "C1/C" Or SpanComboType(3) = "C2/C" Then  ' tee can have 6 studs
                tbSIDL_2.Visible = True
                tbSIDL_5.Visible = True
                tbSIDL_8.Visible = True
                tbSIDL_11.Visible = True
                tbExpD_2.Visible = True
                tbDSH_2.Visible = True
                If SpanComboType(3) = "C1/C" Then 'shear connector on Tee not C F to CW
                    tbShr6.Visible = True
                Else
                    tbShr6.Visible = False
                    tbShr6.Text = ""
                End If
            End If
            If SpanComboType(3) = "C2/A" Or SpanComboType(3) = "C2/B" Or SpanComboType(3) = "C3/B" Then
                ' Tee side is concrete no shear connectors
                tbSIDL_2.Visible = True
                tbSIDL_5.Visible = True
                tbSIDL_8.Visible = True
                tbSIDL_11.Visible = True
                tbExpD_2.Visible = False
                tbExpD_2.Text = "0.0"
                tbDSH_2.Visible = False
                tbDSH_2.Text = ""
                tbShr6.Visible = False
                tbShr6.Text = ""
            End If
            If SpanComboType(3) = "C1/A" Or SpanComboType(3) = "C1/B" Then ' nothing on Tee side
                tbSIDL_2.Visible = False
                tbSIDL_5.Visible = False
                tbSIDL_8.Visible = False
                tbSIDL_11.Visible = False
                tbSIDL_2.Text = ""
                tbSIDL_5.Text = ""
                tbSIDL_8.Text = ""
                tbSIDL_11.Text = ""
                tbExpD_2.Visible = False
                tbExpD_2.Text = "0.0"
                tbDSH_2.Visible = False
                tbDSH_2.Text = ""
                tbShr6.Visible = False
                tbShr6.Text = ""
            End If
            If SpanComboType(3) = "A/C" Or SpanComboType(3) = "B/C" Then
                tbSIDL_2.Visible = True
                tbSIDL_5.Visible = True
                tbSIDL_8.Visible = True
                tbSIDL_11.Visible = True
                tbExpD_2.Visible = True
                If SpanComboType(3) = "A/C" Then
                    tbDSH_2.Visible = False
                    tbDSH_2.Text = ""
                Else
                    tbDSH_2.Visible = True
                End If
                tbShr6.Visible = False
                tbShr6.Text = ""
            End If
        End If
        ' Only the message for the requested span is returned; it is empty when CheckCombo did not
        ' report Invalid.
        Return s
    End Function

	''' <summary>
	''' Returns True only when the DEFINE sheet exists and its K9 cell displays exactly four spaces
	''' followed by Version; any error raised on the way is handled below and yields False.
	''' </summary>
	Private Function IsExcel() As Boolean
		On Error GoTo Err_Handler
        ' Looking up a sheet name that is not in the workbook raises an error, which jumps to
        ' Err_Handler. Range.Text is the cell's displayed text, so any change to the spacing or
        ' formatting of K9 makes the match fail. In the one-line If below, the Else part runs both
        ' the False assignment and the message box.
        wd = xlBook.Worksheets("DEFINE")
        'Note: "Version" is at K9 in DEFINE in Ver 41
        If wd.Range("K9").Text = "    Version" Then IsExcel = True Else _
                  IsExcel = False : MsgBox("Model Speadsheet NOT Found", MsgBoxStyle.Exclamation, "BRIDGframe")
        Exit Function
Err_Handler:
         ' Error -2147417848 is reported with the same not-found message as a failed K9 match; any
         ' other error shows its number and description.
         Select Case Err.Number
            Case -2147417848
                MsgBox("Model Speadsheet NOT Found", MsgBoxStyle.Exclamation, "BRIDGframe")
                IsExcel = False
                Exit Function
            Case Else
                ' Both branches return False, so callers can tell an error from a missing version
                ' cell only by the message shown.
                MsgBox("Error Number (cmdSyncG) " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
                IsExcel = False
        End Select
    End Function
	
	''' <summary>
	''' Shows EM as a warning, keeps it in FirstEM if no earlier check failed, and always returns
	''' True, whatever the message.
	''' </summary>
	Public Function SynchGError(ByVal EM As String, ByRef FirstEM As String) As Boolean
		' MsgBox is modal, so the caller waits until the user dismisses each warning.
		MsgBox(EM, MsgBoxStyle.Exclamation, "BRIDGframe")
		' FirstEM is passed ByRef, so the caller's variable keeps the first message across several
		' calls; an empty string means none is stored yet, and later messages are shown but not
		' kept.
		If FirstEM = "" Then FirstEM = EM
		SynchGError = True
    End Function

End Class
