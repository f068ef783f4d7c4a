' Copies four blocks of factor values from the "ws" worksheet into the protected "FRACTIONS2"
' worksheet, rearranging rows according to the form-level span count NmbrSpans. Each block pairs a
' source named range (Factors, Factors2, Factors3, Factors4) with a target named range (ExtULS,
' ExtFLS, IntULS, IntFLS) and applies the same row mapping across target columns 0 through 4.
' Slots that the current span count does not use get an empty string, which clears values left by
' an earlier run with more spans. The whole fill sits between an Unprotect and a Protect call, and
' it needs xlBook to be an open workbook that contains both sheets.
Option Explicit On
Imports Microsoft.Office.Interop.Excel

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form


#Region "old excel functions"
    ''' <summary>
    ''' All cell positions are offsets from the top-left cell of each named range, so the named
    ''' ranges fix the layout and this code only encodes the row mapping. The result depends
    ''' entirely on NmbrSpans at the time of the call. If any write throws, the Protect call at the
    ''' end is not reached and FRACTIONS2 stays unprotected.
    ''' </summary>
    Private Sub FillxlFACTORS2()

        Dim i As Integer

        'fill table 2 on excel sheet with new numbers
        i = 1
        ' wf2 and ws are form-level fields rather than locals, so this assignment also changes
        ' what those fields refer to after the method returns. Worksheets.Item throws if a sheet
        ' with that name is missing.
        wf2 = xlBook.Worksheets.Item("FRACTIONS2")
        ws = xlBook.Worksheets.Item("ws")
        ' Writing to a protected sheet fails, so the sheet is unlocked before any value is written
        ' and locked again with the same password at the end.
        wf2.Unprotect("X1ol0O{Abz2TdQ%72mD")

        'SHORT
        wf2.Range("ExtULS").Offset(0, 0).Value = ws.Range("Factors").Value
        ' Columns 0 and 2 use one mapping pattern, and source row 0 always goes to target row 0.
        ' With one span, source row 1 goes to target row 2. With more spans, target rows 2 and 3
        ' take source rows 3 and 4. Any value other than 1, including 0, takes the Else branch.
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(2, 0).Value = ws.Range("Factors").Offset(1, 0).Value
            wf2.Range("ExtULS").Offset(3, 0).Value = ""
        Else
            wf2.Range("ExtULS").Offset(2, 0).Value = ws.Range("Factors").Offset(3, 0).Value
            wf2.Range("ExtULS").Offset(3, 0).Value = ws.Range("Factors").Offset(4, 0).Value
        End If
        ' Source row 1 ends up in target row 3*NmbrSpans-1. For 2 spans that is target row 5, and
        ' for 3 spans it is target row 8 (set below), while target row 2 is used for 1 span (set
        ' above). With 3 spans, target row 5 instead takes source row 6.
        If NmbrSpans = 2 Then
            wf2.Range("ExtULS").Offset(5, 0).Value = ws.Range("Factors").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(5, 0).Value = ws.Range("Factors").Offset(6, 0).Value
        Else
            wf2.Range("ExtULS").Offset(5, 0).Value = ""
        End If
        ' Only exactly 3 spans fills target rows 6 and 8. Any other count, including 4 or more,
        ' blanks them. Together with the blank in target row 5, this means no source row 1 value
        ' is shown for counts above 3.
        If NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(6, 0).Value = ws.Range("Factors").Offset(7, 0).Value
            wf2.Range("ExtULS").Offset(8, 0).Value = ws.Range("Factors").Offset(1, 0).Value
        Else
            wf2.Range("ExtULS").Offset(6, 0).Value = ""
            wf2.Range("ExtULS").Offset(8, 0).Value = ""
        End If

        ' Columns 1, 3 and 4 use a second pattern on the rows between: target rows 1, 4 and 7 take
        ' source rows 2, 5 and 8. Target row 1 is always filled, target row 4 is blanked only for
        ' exactly 1 span, and target row 7 is filled only when NmbrSpans is above 2. The rows
        ' these columns do not write keep whatever they held before.
        wf2.Range("ExtULS").Offset(1, 1).Value = ws.Range("Factors").Offset(2, 1).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 1).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 1).Value = ws.Range("Factors").Offset(5, 1).Value
        End If
        ' This test uses "<= 2" rather than "= 3". So for 4 or more spans, target row 7 is still
        ' filled from source row 8, even though columns 0 and 2 blank their rows for that count.
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 1).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 1).Value = ws.Range("Factors").Offset(8, 1).Value
        End If

        ' Column 2 repeats the column-0 mapping exactly, with the same source rows and the same
        ' blanks. The two columns therefore stay row-aligned for every span count.
        wf2.Range("ExtULS").Offset(0, 2).Value = ws.Range("Factors").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(2, 2).Value = ws.Range("Factors").Offset(1, 2).Value
            wf2.Range("ExtULS").Offset(3, 2).Value = ""
        Else
            wf2.Range("ExtULS").Offset(2, 2).Value = ws.Range("Factors").Offset(3, 2).Value
            wf2.Range("ExtULS").Offset(3, 2).Value = ws.Range("Factors").Offset(4, 2).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("ExtULS").Offset(5, 2).Value = ws.Range("Factors").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(5, 2).Value = ws.Range("Factors").Offset(6, 2).Value
        Else
            wf2.Range("ExtULS").Offset(5, 2).Value = ""
        End If
        If NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(6, 2).Value = ws.Range("Factors").Offset(7, 2).Value
            wf2.Range("ExtULS").Offset(8, 2).Value = ws.Range("Factors").Offset(1, 2).Value
        Else
            wf2.Range("ExtULS").Offset(6, 2).Value = ""
            wf2.Range("ExtULS").Offset(8, 2).Value = ""
        End If

        ' Column 3 repeats the column-1 mapping. For example, with NmbrSpans = 2 it writes source
        ' rows 2 and 5 to target rows 1 and 4 and blanks target row 7.
        wf2.Range("ExtULS").Offset(1, 3).Value = ws.Range("Factors").Offset(2, 3).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 3).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 3).Value = ws.Range("Factors").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 3).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 3).Value = ws.Range("Factors").Offset(8, 3).Value
        End If

        ' Column 4 is the last column touched for this block. Target columns beyond offset 4 are
        ' never written by this method.
        wf2.Range("ExtULS").Offset(1, 4).Value = ws.Range("Factors").Offset(2, 4).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 4).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 4).Value = ws.Range("Factors").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 4).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 4).Value = ws.Range("Factors").Offset(8, 4)
        End If

        'LONG
        i = 2
        'column2
        wf2.Range("ExtFLS").Offset(0, 0).Value = ws.Range("Factors2")
        ' The ExtFLS block repeats the ExtULS mapping exactly, using Factors2 as its source. A
        ' change to the row mapping has to be made in all four blocks to keep them consistent.
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(2, 0).Value = ws.Range("Factors2").Offset(1, 0).Value
            wf2.Range("ExtFLS").Offset(3, 0).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(2, 0).Value = ws.Range("Factors2").Offset(3, 0).Value
            wf2.Range("ExtFLS").Offset(3, 0).Value = ws.Range("Factors2").Offset(4, 0).Value
        End If
        ' As in the first block, with 2 spans source row 1 moves down to target row 5 and target
        ' row 2 takes source row 3.
        If NmbrSpans = 2 Then
            wf2.Range("ExtFLS").Offset(5, 0).Value = ws.Range("Factors2").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(5, 0).Value = ws.Range("Factors2").Offset(6, 0).Value
        Else
            wf2.Range("ExtFLS").Offset(5, 0).Value = ""
        End If
        ' With 3 spans, target row 6 takes source row 7 and target row 8 takes source row 1. For
        ' every other count both rows are cleared.
        If NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(6, 0).Value = ws.Range("Factors2").Offset(7, 0).Value
            wf2.Range("ExtFLS").Offset(8, 0).Value = ws.Range("Factors2").Offset(1, 0).Value
        Else
            wf2.Range("ExtFLS").Offset(6, 0).Value = ""
            wf2.Range("ExtFLS").Offset(8, 0).Value = ""
        End If

        ' Columns 1, 3 and 4 of this block follow the interleaved rows 1, 4 and 7, reading source
        ' rows 2, 5 and 8.
        wf2.Range("ExtFLS").Offset(1, 1).Value = ws.Range("Factors2").Offset(2, 1).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 1).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 1).Value = ws.Range("Factors2").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 1).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 1).Value = ws.Range("Factors2").Offset(8, 1).Value
        End If

        ' Column 2 mirrors column 0 of this block, reading the same source rows from the Factors2
        ' block's column 2.
        wf2.Range("ExtFLS").Offset(0, 2).Value = ws.Range("Factors2").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(2, 2).Value = ws.Range("Factors2").Offset(1, 2).Value
            wf2.Range("ExtFLS").Offset(3, 2).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(2, 2).Value = ws.Range("Factors2").Offset(3, 2).Value
            wf2.Range("ExtFLS").Offset(3, 2).Value = ws.Range("Factors2").Offset(4, 2).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("ExtFLS").Offset(5, 2).Value = ws.Range("Factors2").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(5, 2).Value = ws.Range("Factors2").Offset(6, 2).Value
        Else
            wf2.Range("ExtFLS").Offset(5, 2).Value = ""
        End If
        If NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(6, 2).Value = ws.Range("Factors2").Offset(7, 2).Value
            wf2.Range("ExtFLS").Offset(8, 2).Value = ws.Range("Factors2").Offset(1, 2).Value
        Else
            wf2.Range("ExtFLS").Offset(6, 2).Value = ""
            wf2.Range("ExtFLS").Offset(8, 2).Value = ""
        End If

        ' Column 3 is filled the same way as column 1, so a source value at offset (5,3) appears
        ' only when NmbrSpans is not 1.
        wf2.Range("ExtFLS").Offset(1, 3).Value = ws.Range("Factors2").Offset(2, 3).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 3).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 3).Value = ws.Range("Factors2").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 3).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 3).Value = ws.Range("Factors2").Offset(8, 3).Value
        End If

        ' The last column of the ExtFLS block; target row 7 stays blank unless NmbrSpans exceeds
        ' 2.
        wf2.Range("ExtFLS").Offset(1, 4).Value = ws.Range("Factors2").Offset(2, 4).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 4).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 4).Value = ws.Range("Factors2").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 4).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 4).Value = ws.Range("Factors2").Offset(8, 4).Value
        End If

        'Now int
        i = 3
        'short- 
        wf2.Range("IntULS").Offset(0, 0).Value = ws.Range("Factors3")
        ' The IntULS block uses the same mapping with Factors3 as its source. For example, with 1
        ' span, target rows 0 and 2 hold source rows 0 and 1, and every other column-0 slot
        ' written here is blanked.
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(2, 0).Value = ws.Range("Factors3").Offset(1, 0).Value
            wf2.Range("IntULS").Offset(3, 0).Value = ""
        Else
            wf2.Range("IntULS").Offset(2, 0).Value = ws.Range("Factors3").Offset(3, 0).Value
            wf2.Range("IntULS").Offset(3, 0).Value = ws.Range("Factors3").Offset(4, 0).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("IntULS").Offset(5, 0).Value = ws.Range("Factors3").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(5, 0).Value = ws.Range("Factors3").Offset(6, 0).Value
        Else
            wf2.Range("IntULS").Offset(5, 0).Value = ""
        End If
        ' Target rows 6 and 8 are filled only for exactly 3 spans, matching the external blocks.
        If NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(6, 0).Value = ws.Range("Factors3").Offset(7, 0).Value
            wf2.Range("IntULS").Offset(8, 0).Value = ws.Range("Factors3").Offset(1, 0).Value
        Else
            wf2.Range("IntULS").Offset(6, 0).Value = ""
            wf2.Range("IntULS").Offset(8, 0).Value = ""
        End If

        ' The interleaved columns start here for IntULS. Target row 1 always takes source row 2,
        ' whatever the span count.
        wf2.Range("IntULS").Offset(1, 1).Value = ws.Range("Factors3").Offset(2, 1).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 1).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 1).Value = ws.Range("Factors3").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 1).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 1).Value = ws.Range("Factors3").Offset(8, 1).Value
        End If

        ' Column 2 of IntULS follows the same branch sequence as column 0 above.
        wf2.Range("IntULS").Offset(0, 2).Value = ws.Range("Factors3").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(2, 2).Value = ws.Range("Factors3").Offset(1, 2).Value
            wf2.Range("IntULS").Offset(3, 2).Value = ""
        Else
            wf2.Range("IntULS").Offset(2, 2).Value = ws.Range("Factors3").Offset(3, 2).Value
            wf2.Range("IntULS").Offset(3, 2).Value = ws.Range("Factors3").Offset(4, 2).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("IntULS").Offset(5, 2).Value = ws.Range("Factors3").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(5, 2).Value = ws.Range("Factors3").Offset(6, 2).Value
        Else
            wf2.Range("IntULS").Offset(5, 2).Value = ""
        End If
        If NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(6, 2).Value = ws.Range("Factors3").Offset(7, 2).Value
            wf2.Range("IntULS").Offset(8, 2).Value = ws.Range("Factors3").Offset(1, 2).Value
        Else
            wf2.Range("IntULS").Offset(6, 2).Value = ""
            wf2.Range("IntULS").Offset(8, 2).Value = ""
        End If

        ' Column 3 of IntULS, with the same blanking rules as its column 1.
        wf2.Range("IntULS").Offset(1, 3).Value = ws.Range("Factors3").Offset(2, 3).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 3).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 3).Value = ws.Range("Factors3").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 3).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 3).Value = ws.Range("Factors3").Offset(8, 3).Value
        End If

        ' Column 4 of IntULS. With NmbrSpans = 3, all three interleaved rows 1, 4 and 7 are
        ' filled.
        wf2.Range("IntULS").Offset(1, 4).Value = ws.Range("Factors3").Offset(2, 4).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 4).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 4).Value = ws.Range("Factors3").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 4).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 4).Value = ws.Range("Factors3").Offset(8, 4).Value
        End If

        'long--- 
        i = 4
        wf2.Range("IntFLS").Offset(0, 0).Value = ws.Range("Factors4")
        ' The IntFLS block is the fourth and last, sourced from Factors4. With NmbrSpans = 3,
        ' target row 0 gets source row 0, rows 2, 3, 5 and 6 get source rows 3, 4, 6 and 7, and
        ' row 8 gets source row 1.
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(2, 0).Value = ws.Range("Factors4").Offset(1, 0).Value
            wf2.Range("IntFLS").Offset(3, 0).Value = ""
        Else
            wf2.Range("IntFLS").Offset(2, 0).Value = ws.Range("Factors4").Offset(3, 0).Value
            wf2.Range("IntFLS").Offset(3, 0).Value = ws.Range("Factors4").Offset(4, 0).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("IntFLS").Offset(5, 0).Value = ws.Range("Factors4").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(5, 0).Value = ws.Range("Factors4").Offset(6, 0).Value
        Else
            wf2.Range("IntFLS").Offset(5, 0).Value = ""
        End If
        ' For counts other than 3, target rows 6 and 8 are emptied, so leftover three-span values
        ' do not remain visible.
        If NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(6, 0).Value = ws.Range("Factors4").Offset(7, 0).Value
            wf2.Range("IntFLS").Offset(8, 0).Value = ws.Range("Factors4").Offset(1, 0).Value
        Else
            wf2.Range("IntFLS").Offset(6, 0).Value = ""
            wf2.Range("IntFLS").Offset(8, 0).Value = ""
        End If

        ' Target rows 1, 4 and 7 in this column come from source rows 2, 5 and 8, each shifted by
        ' the same three-row stride as the other blocks.
        wf2.Range("IntFLS").Offset(1, 1).Value = ws.Range("Factors4").Offset(2, 1).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 1).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 1).Value = ws.Range("Factors4").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 1).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 1).Value = ws.Range("Factors4").Offset(8, 1).Value
        End If

        ' Column 2 of IntFLS uses the same mapping as its column 0.
        wf2.Range("IntFLS").Offset(0, 2).Value = ws.Range("Factors4").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(2, 2).Value = ws.Range("Factors4").Offset(1, 2).Value
            wf2.Range("IntFLS").Offset(3, 2).Value = ""
        Else
            wf2.Range("IntFLS").Offset(2, 2).Value = ws.Range("Factors4").Offset(3, 2).Value
            wf2.Range("IntFLS").Offset(3, 2).Value = ws.Range("Factors4").Offset(4, 2).Value
        End If
        If NmbrSpans = 2 Then
            wf2.Range("IntFLS").Offset(5, 2).Value = ws.Range("Factors4").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(5, 2).Value = ws.Range("Factors4").Offset(6, 2).Value
        Else
            wf2.Range("IntFLS").Offset(5, 2).Value = ""
        End If
        If NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(6, 2).Value = ws.Range("Factors4").Offset(7, 2).Value
            wf2.Range("IntFLS").Offset(8, 2).Value = ws.Range("Factors4").Offset(1, 2).Value
        Else
            wf2.Range("IntFLS").Offset(6, 2).Value = ""
            wf2.Range("IntFLS").Offset(8, 2).Value = ""
        End If

        ' Column 3 of IntFLS fills target row 4 for any count other than 1, and target row 7 only
        ' for counts above 2.
        wf2.Range("IntFLS").Offset(1, 3).Value = ws.Range("Factors4").Offset(2, 3).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 3).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 3).Value = ws.Range("Factors4").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 3).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 3).Value = ws.Range("Factors4").Offset(8, 3).Value
        End If

        ' Column 4 of IntFLS holds the final data writes before the sheet is locked again.
        wf2.Range("IntFLS").Offset(1, 4).Value = ws.Range("Factors4").Offset(2, 4).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 4).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 4).Value = ws.Range("Factors4").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 4).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 4).Value = ws.Range("Factors4").Offset(8, 4).Value
        End If

        i = 5
        ' The sheet is relocked with the same password passed to Unprotect, so a later call can
        ' unlock it again the same way.
        wf2.Protect("X1ol0O{Abz2TdQ%72mD")
    End Sub


#End Region

End Class
