' Copies four factor tables from the "ws" worksheet of the open workbook into four blocks on the
' protected FRACTIONS2 sheet, and NmbrSpans decides which rows are filled. The sheet is
' unprotected first and protected again at the end, so all writes happen between those two calls.
' Each of the four sections repeats one row mapping. FactorsM goes to the block at ExtULS,
' Factors2M to ExtFLS, Factors3M to IntULS and Factors4M to IntFLS. The method reads and sets the
' form-level fields xlBook, wf2, ws and NmbrSpans, so xlBook must already hold an open workbook
' with both sheets and NmbrSpans must be set before the call.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Class MainForm
    Inherits Form

    ''' <summary>
    ''' Each destination block is nine rows by five columns, counted from its anchor cell, and reads
    ''' as three groups of three rows (0–2, 3–5, 6–8). Columns 0 and 2 use rows 0, 2, 3, 5, 6 and 8.
    ''' Columns 1, 3 and 4 use rows 1, 4 and 7. Source row 1 always lands in the last row of the
    ''' last group in use: row 2 when NmbrSpans is 1, row 5 when it is 2, and row 8 when it is 3.
    ''' </summary>
    Private Sub FillxlFACTORS2M()


        ' Both sheets are looked up by name on every call and stored in the shared fields wf2 and
        ' ws. If a sheet name does not exist, the Worksheets lookup fails before any cell is
        ' written.
        wf2 = xlBook.Worksheets("FRACTIONS2")
        ws = xlBook.Worksheets("ws")
        ' Writing to locked cells on a protected sheet raises an error, so this call must come
        ' before the first write. Protect at the end reuses the same password.
        wf2.Unprotect(password:="SHEET_PASSWORD_PLACEHOLDER")

        'filling cells with information from worksheet called "ws"
        wf2.Range("ExtULS").Offset(0, 0).Value = ws.Range("FactorsM").Value

        ' With one span, source row 1 goes to row 2, because row 2 is then the last row of the
        ' only group. Otherwise row 2 takes source row 3 and row 3 takes source row 4.
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(2, 0).Value = ws.Range("FactorsM").Offset(1, 0).Value
            ' Cells for unused groups are written as empty strings, not skipped. The block is
            ' overwritten in place, so this clears values left from an earlier run that had more
            ' spans.
            wf2.Range("ExtULS").Offset(3, 0).Value = ""
        Else
            wf2.Range("ExtULS").Offset(2, 0).Value = ws.Range("FactorsM").Offset(3, 0).Value
            wf2.Range("ExtULS").Offset(3, 0).Value = ws.Range("FactorsM").Offset(4, 0).Value
        End If

        ' Row 5 closes the second group. With two spans it gets source row 1, with three spans it
        ' gets source row 6, and for any other value it is blanked.
        If NmbrSpans = 2 Then
            wf2.Range("ExtULS").Offset(5, 0).Value = ws.Range("FactorsM").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(5, 0).Value = ws.Range("FactorsM").Offset(6, 0).Value
        Else
            wf2.Range("ExtULS").Offset(5, 0).Value = ""
        End If

        ' Rows 6 and 8 are filled only for three spans. Row 6 takes source row 7, and row 8 takes
        ' source row 1 again, so that row 1 stays last.
        If NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(6, 0).Value = ws.Range("FactorsM").Offset(7, 0).Value
            wf2.Range("ExtULS").Offset(8, 0).Value = ws.Range("FactorsM").Offset(1, 0).Value
        Else
            wf2.Range("ExtULS").Offset(6, 0).Value = ""
            wf2.Range("ExtULS").Offset(8, 0).Value = ""
        End If

        ' In column 1 each destination row sits one row above its source: row 1 takes source row
        ' 2, row 4 takes source row 5, and row 7 takes source row 8.
        wf2.Range("ExtULS").Offset(1, 1).Value = ws.Range("FactorsM").Offset(2, 1).Value

        ' Row 4 belongs to the second group, so it is left empty when there is only one span.
        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 1).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 1).Value = ws.Range("FactorsM").Offset(5, 1).Value
        End If
        ' Row 7 needs a third group. Because the test is <= 2, it is blanked for one or two spans
        ' and also for zero or negative values.
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 1).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 1).Value = ws.Range("FactorsM").Offset(8, 1).Value
        End If

        ' Column 2 repeats the column-0 mapping row for row, reading from source column offset 2.
        wf2.Range("ExtULS").Offset(0, 2).Value = ws.Range("FactorsM").Offset(0, 2).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(2, 2).Value = ws.Range("FactorsM").Offset(1, 2).Value
            wf2.Range("ExtULS").Offset(3, 2).Value = ""
        Else
            wf2.Range("ExtULS").Offset(2, 2).Value = ws.Range("FactorsM").Offset(3, 2).Value
            wf2.Range("ExtULS").Offset(3, 2).Value = ws.Range("FactorsM").Offset(4, 2).Value
        End If

        If NmbrSpans = 2 Then
            wf2.Range("ExtULS").Offset(5, 2).Value = ws.Range("FactorsM").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(5, 2).Value = ws.Range("FactorsM").Offset(6, 2).Value
        Else
            wf2.Range("ExtULS").Offset(5, 2).Value = ""
        End If

        If NmbrSpans = 3 Then
            wf2.Range("ExtULS").Offset(6, 2).Value = ws.Range("FactorsM").Offset(7, 2).Value
            wf2.Range("ExtULS").Offset(8, 2).Value = ws.Range("FactorsM").Offset(1, 2).Value
        Else
            wf2.Range("ExtULS").Offset(6, 2).Value = ""
            wf2.Range("ExtULS").Offset(8, 2).Value = ""
        End If

        ' Column 3 follows the column-1 pattern, taking rows 1, 4 and 7 from source rows 2, 5 and
        ' 8 in source column 3.
        wf2.Range("ExtULS").Offset(1, 3).Value = ws.Range("FactorsM").Offset(2, 3).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 3).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 3).Value = ws.Range("FactorsM").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 3).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 3).Value = ws.Range("FactorsM").Offset(8, 3).Value
        End If

        ' Column 4 is the last column copied. No block is written beyond column offset 4.
        wf2.Range("ExtULS").Offset(1, 4).Value = ws.Range("FactorsM").Offset(2, 4).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtULS").Offset(4, 4).Value = ""
        Else
            wf2.Range("ExtULS").Offset(4, 4).Value = ws.Range("FactorsM").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtULS").Offset(7, 4).Value = ""
        Else
            wf2.Range("ExtULS").Offset(7, 4).Value = ws.Range("FactorsM").Offset(8, 4)
        End If


        '-------'EXT FLS

        wf2.Range("ExtFLS").Offset(0, 0).Value = ws.Range("Factors2M")

        ' ExtFLS gets the same mapping from Factors2M. For example, with NmbrSpans = 2, column 0
        ' gets row 0 from source row 0, row 2 from source row 3, row 3 from source row 4 and row 5
        ' from source row 1, while rows 6 and 8 are set empty.
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(2, 0).Value = ws.Range("Factors2M").Offset(1, 0).Value
            wf2.Range("ExtFLS").Offset(3, 0).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(2, 0).Value = ws.Range("Factors2M").Offset(3, 0).Value
            wf2.Range("ExtFLS").Offset(3, 0).Value = ws.Range("Factors2M").Offset(4, 0).Value
        End If

        ' Source row 1 is placed here only for two spans. For one span it went to row 2 above, and
        ' for three spans it goes to row 8 below.
        If NmbrSpans = 2 Then
            wf2.Range("ExtFLS").Offset(5, 0).Value = ws.Range("Factors2M").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(5, 0).Value = ws.Range("Factors2M").Offset(6, 0).Value
        Else
            wf2.Range("ExtFLS").Offset(5, 0).Value = ""
        End If


        ' Only the values 1, 2 and 3 are matched exactly. A value such as 4 falls into every Else
        ' branch. Rows 2, 3, 4 and 7 are then filled, while rows 5, 6 and 8 are blank.
        If NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(6, 0).Value = ws.Range("Factors2M").Offset(7, 0).Value
            wf2.Range("ExtFLS").Offset(8, 0).Value = ws.Range("Factors2M").Offset(1, 0).Value
        Else
            wf2.Range("ExtFLS").Offset(6, 0).Value = ""
            wf2.Range("ExtFLS").Offset(8, 0).Value = ""
        End If

        ' The shifted-row columns of ExtFLS start here, with the same one-row offset between
        ' source and destination used for ExtULS.
        wf2.Range("ExtFLS").Offset(1, 1).Value = ws.Range("Factors2M").Offset(2, 1).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 1).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 1).Value = ws.Range("Factors2M").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 1).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 1).Value = ws.Range("Factors2M").Offset(8, 1).Value
        End If

        ' Column 2 of ExtFLS mirrors its column 0, reading from source column offset 2.
        wf2.Range("ExtFLS").Offset(0, 2).Value = ws.Range("Factors2M").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(2, 2).Value = ws.Range("Factors2M").Offset(1, 2).Value
            wf2.Range("ExtFLS").Offset(3, 2).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(2, 2).Value = ws.Range("Factors2M").Offset(3, 2).Value
            wf2.Range("ExtFLS").Offset(3, 2).Value = ws.Range("Factors2M").Offset(4, 2).Value
        End If

        If NmbrSpans = 2 Then
            wf2.Range("ExtFLS").Offset(5, 2).Value = ws.Range("Factors2M").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(5, 2).Value = ws.Range("Factors2M").Offset(6, 2).Value
        Else
            wf2.Range("ExtFLS").Offset(5, 2).Value = ""
        End If


        If NmbrSpans = 3 Then
            wf2.Range("ExtFLS").Offset(6, 2).Value = ws.Range("Factors2M").Offset(7, 2).Value
            wf2.Range("ExtFLS").Offset(8, 2).Value = ws.Range("Factors2M").Offset(1, 2).Value
        Else
            wf2.Range("ExtFLS").Offset(6, 2).Value = ""
            wf2.Range("ExtFLS").Offset(8, 2).Value = ""
        End If

        ' Columns 3 and 4 of ExtFLS again take destination rows 1, 4 and 7 from source rows 2, 5
        ' and 8.
        wf2.Range("ExtFLS").Offset(1, 3).Value = ws.Range("Factors2M").Offset(2, 3).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 3).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 3).Value = ws.Range("Factors2M").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 3).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 3).Value = ws.Range("Factors2M").Offset(8, 3).Value
        End If

        wf2.Range("ExtFLS").Offset(1, 4).Value = ws.Range("Factors2M").Offset(2, 4).Value

        If NmbrSpans = 1 Then
            wf2.Range("ExtFLS").Offset(4, 4).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(4, 4).Value = ws.Range("Factors2M").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("ExtFLS").Offset(7, 4).Value = ""
        Else
            wf2.Range("ExtFLS").Offset(7, 4).Value = ws.Range("Factors2M").Offset(8, 4).Value
        End If

        '-------'INT ULS

        wf2.Range("IntULS").Offset(0, 0).Value = ws.Range("Factors3M")

        ' IntULS is filled from Factors3M using the same rule. With one span, row 2 takes source
        ' row 1 and row 3 is cleared.
        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(2, 0).Value = ws.Range("Factors3M").Offset(1, 0).Value
            wf2.Range("IntULS").Offset(3, 0).Value = ""
        Else
            wf2.Range("IntULS").Offset(2, 0).Value = ws.Range("Factors3M").Offset(3, 0).Value
            wf2.Range("IntULS").Offset(3, 0).Value = ws.Range("Factors3M").Offset(4, 0).Value
        End If

        ' As in the blocks above, row 5 is cleared for one span. This keeps the second group empty
        ' when only the first group is in use.
        If NmbrSpans = 2 Then
            wf2.Range("IntULS").Offset(5, 0).Value = ws.Range("Factors3M").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(5, 0).Value = ws.Range("Factors3M").Offset(6, 0).Value
        Else
            wf2.Range("IntULS").Offset(5, 0).Value = ""
        End If


        ' With three spans, row 8 takes source row 1 here as well, so the three-span layout puts
        ' that row at the bottom of the block.
        If NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(6, 0).Value = ws.Range("Factors3M").Offset(7, 0).Value
            wf2.Range("IntULS").Offset(8, 0).Value = ws.Range("Factors3M").Offset(1, 0).Value
        Else
            wf2.Range("IntULS").Offset(6, 0).Value = ""
            wf2.Range("IntULS").Offset(8, 0).Value = ""
        End If

        ' Column 1 of IntULS uses only rows 1, 4 and 7, matching the other blocks. The cells in
        ' rows 0, 2, 3, 5, 6 and 8 of this column are never written.
        wf2.Range("IntULS").Offset(1, 1).Value = ws.Range("Factors3M").Offset(2, 1).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 1).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 1).Value = ws.Range("Factors3M").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 1).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 1).Value = ws.Range("Factors3M").Offset(8, 1).Value
        End If


        ' Column 2 of IntULS copies the column-0 layout, reading from source column offset 2.
        wf2.Range("IntULS").Offset(0, 2).Value = ws.Range("Factors3M").Offset(0, 2).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(2, 2).Value = ws.Range("Factors3M").Offset(1, 2).Value
            wf2.Range("IntULS").Offset(3, 2).Value = ""
        Else
            wf2.Range("IntULS").Offset(2, 2).Value = ws.Range("Factors3M").Offset(3, 2).Value
            wf2.Range("IntULS").Offset(3, 2).Value = ws.Range("Factors3M").Offset(4, 2).Value
        End If

        If NmbrSpans = 2 Then
            wf2.Range("IntULS").Offset(5, 2).Value = ws.Range("Factors3M").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(5, 2).Value = ws.Range("Factors3M").Offset(6, 2).Value
        Else
            wf2.Range("IntULS").Offset(5, 2).Value = ""
        End If


        ' Rows 6 and 8 of column 2 stay empty unless NmbrSpans is exactly 3.
        If NmbrSpans = 3 Then
            wf2.Range("IntULS").Offset(6, 2).Value = ws.Range("Factors3M").Offset(7, 2).Value
            wf2.Range("IntULS").Offset(8, 2).Value = ws.Range("Factors3M").Offset(1, 2).Value
        Else
            wf2.Range("IntULS").Offset(6, 2).Value = ""
            wf2.Range("IntULS").Offset(8, 2).Value = ""
        End If

        wf2.Range("IntULS").Offset(1, 3).Value = ws.Range("Factors3M").Offset(2, 3).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 3).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 3).Value = ws.Range("Factors3M").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 3).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 3).Value = ws.Range("Factors3M").Offset(8, 3).Value
        End If

        ' Column 4 of IntULS finishes the block with the same three-row pattern as column 3.
        wf2.Range("IntULS").Offset(1, 4).Value = ws.Range("Factors3M").Offset(2, 4).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntULS").Offset(4, 4).Value = ""
        Else
            wf2.Range("IntULS").Offset(4, 4).Value = ws.Range("Factors3M").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntULS").Offset(7, 4).Value = ""
        Else
            wf2.Range("IntULS").Offset(7, 4).Value = ws.Range("Factors3M").Offset(8, 4).Value
        End If


        '-------'INT FLS

        wf2.Range("IntFLS").Offset(0, 0).Value = ws.Range("Factors4M")

        ' IntFLS, filled from Factors4M, is the last of the four blocks and uses the identical
        ' mapping. Any change to the row layout has to be made in all four sections to keep them
        ' in step.
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(2, 0).Value = ws.Range("Factors4M").Offset(1, 0).Value
            wf2.Range("IntFLS").Offset(3, 0).Value = ""
        Else
            wf2.Range("IntFLS").Offset(2, 0).Value = ws.Range("Factors4M").Offset(3, 0).Value
            wf2.Range("IntFLS").Offset(3, 0).Value = ws.Range("Factors4M").Offset(4, 0).Value
        End If

        ' The two-span and three-span cases write different source rows into row 5, so the order
        ' of these conditions does not matter. They are mutually exclusive.
        If NmbrSpans = 2 Then
            wf2.Range("IntFLS").Offset(5, 0).Value = ws.Range("Factors4M").Offset(1, 0).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(5, 0).Value = ws.Range("Factors4M").Offset(6, 0).Value
        Else
            wf2.Range("IntFLS").Offset(5, 0).Value = ""
        End If


        ' For three spans the two lines fill rows 6 and 8 together. For other values both rows are
        ' cleared together, so neither can keep a stale value on its own.
        If NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(6, 0).Value = ws.Range("Factors4M").Offset(7, 0).Value
            wf2.Range("IntFLS").Offset(8, 0).Value = ws.Range("Factors4M").Offset(1, 0).Value
        Else
            wf2.Range("IntFLS").Offset(6, 0).Value = ""
            wf2.Range("IntFLS").Offset(8, 0).Value = ""
        End If

        ' The shifted-row columns of IntFLS begin here. Destination row 1 takes source row 2.
        wf2.Range("IntFLS").Offset(1, 1).Value = ws.Range("Factors4M").Offset(2, 1).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 1).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 1).Value = ws.Range("Factors4M").Offset(5, 1).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 1).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 1).Value = ws.Range("Factors4M").Offset(8, 1).Value
        End If

        ' Column 2 of IntFLS repeats the column-0 mapping, reading from source column offset 2.
        wf2.Range("IntFLS").Offset(0, 2).Value = ws.Range("Factors4M").Offset(0, 2).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(2, 2).Value = ws.Range("Factors4M").Offset(1, 2).Value
            wf2.Range("IntFLS").Offset(3, 2).Value = ""
        Else
            wf2.Range("IntFLS").Offset(2, 2).Value = ws.Range("Factors4M").Offset(3, 2).Value
            wf2.Range("IntFLS").Offset(3, 2).Value = ws.Range("Factors4M").Offset(4, 2).Value
        End If

        If NmbrSpans = 2 Then
            wf2.Range("IntFLS").Offset(5, 2).Value = ws.Range("Factors4M").Offset(1, 2).Value
        ElseIf NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(5, 2).Value = ws.Range("Factors4M").Offset(6, 2).Value
        Else
            wf2.Range("IntFLS").Offset(5, 2).Value = ""
        End If


        ' Row 8 of column 2 again takes source row 1 only for three spans.
        If NmbrSpans = 3 Then
            wf2.Range("IntFLS").Offset(6, 2).Value = ws.Range("Factors4M").Offset(7, 2).Value
            wf2.Range("IntFLS").Offset(8, 2).Value = ws.Range("Factors4M").Offset(1, 2).Value
        Else
            wf2.Range("IntFLS").Offset(6, 2).Value = ""
            wf2.Range("IntFLS").Offset(8, 2).Value = ""
        End If
        wf2.Range("IntFLS").Offset(1, 3).Value = ws.Range("Factors4M").Offset(2, 3).Value

        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 3).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 3).Value = ws.Range("Factors4M").Offset(5, 3).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 3).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 3).Value = ws.Range("Factors4M").Offset(8, 3).Value
        End If

        ' Column 4 of IntFLS is the final data write before the sheet is locked again.
        wf2.Range("IntFLS").Offset(1, 4).Value = ws.Range("Factors4M").Offset(2, 4).Value
        If NmbrSpans = 1 Then
            wf2.Range("IntFLS").Offset(4, 4).Value = ""
        Else
            wf2.Range("IntFLS").Offset(4, 4).Value = ws.Range("Factors4M").Offset(5, 4).Value
        End If
        If NmbrSpans <= 2 Then
            wf2.Range("IntFLS").Offset(7, 4).Value = ""
        Else
            wf2.Range("IntFLS").Offset(7, 4).Value = ws.Range("Factors4M").Offset(8, 4).Value
        End If


        ' Protect locks the sheet again with the password used for Unprotect. It runs only if
        ' every earlier write succeeds, because no error handling wraps the body.
        wf2.Protect(password:="SHEET_PASSWORD_PLACEHOLDER")

    End Sub

End Class
