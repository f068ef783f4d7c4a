' Copies four blocks of computed factors from the FRACTIONS2 sheet into the output sheet ws,
' reshaping each block to the span count held in NmbrSpans. Each source range (ExtULS, ExtFLS,
' IntULS, IntFLS) feeds one destination range (FactorsM, Factors2M, Factors3M, Factors4M) through
' the same fixed pattern of row and column offsets. Cells that belong to spans beyond NmbrSpans
' are set to empty strings, so values left from an earlier run do not remain. The output sheet is
' unprotected before the first write and protected again with the same password after the last
' one.
Imports BRIDGframe.TExcel

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The destination layout is the source shifted down one row. Source row 0 stays on row 0, and
    ''' source rows 1 to 7 land on destination rows 2 to 8. The freed destination row 1 in columns 0
    ''' and 2 takes the value from source row 3·NmbrSpans−1. Columns 0 and 2 carry values on rows 0,
    ''' 1, 3, 4, 6 and 7, and columns 1, 3 and 4 on rows 2, 5 and 8. Only NmbrSpans values 1, 2 and
    ''' 3 give a complete fill.
    ''' </summary>
    Private Sub FillwsFactorsM()
        ' Rebinds the form-level wf2 and ws fields, so later code in the form that uses them sees
        ' these two sheets; Worksheets(name) raises an error if either sheet name is absent from
        ' xlBook.
        wf2 = DirectCast(xlBook.Worksheets("FRACTIONS2"), Microsoft.Office.Interop.Excel.Worksheet)
        ws = DirectCast(xlBook.Worksheets("ws"), Microsoft.Office.Interop.Excel.Worksheet)
        ' Writing into locked cells of a protected sheet raises an error, so protection is lifted
        ' before any write; the same password is passed to Protect at the end.
        ws.Unprotect("X1ol0O{Abz2TdQ%72mD")

        'Factors M
        ws.Range("FactorsM").Value = wf2.Range("ExtULS").Offset(0, 0).Value
        ' Row 1 gets the closing value of the last span: source row 2 for one span, 5 for two and
        ' 8 for three, that is 3·NmbrSpans−1. Any other NmbrSpans leaves this cell untouched, so
        ' it keeps whatever it held before.
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(1, 0).Value = wf2.Range("ExtULS").Offset(2, 0).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("FactorsM").Offset(1, 0).Value = wf2.Range("ExtULS").Offset(5, 0).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(1, 0).Value = wf2.Range("ExtULS").Offset(8, 0).Value
        End If
        ' Rows 3 and 4 hold the second span's pair, copied from source rows 2 and 3. The test is
        ' NmbrSpans = 1 rather than NmbrSpans ≥ 2, so any value other than 1, including 0, fills
        ' them.
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(3, 0).Value = ""
            ws.Range("FactorsM").Offset(4, 0).Value = ""
        Else
            ws.Range("FactorsM").Offset(3, 0).Value = wf2.Range("ExtULS").Offset(2, 0).Value
            ws.Range("FactorsM").Offset(4, 0).Value = wf2.Range("ExtULS").Offset(3, 0).Value
        End If
        ' Rows 6 and 7 exist only for a third span (source rows 5 and 6), and every value other
        ' than 3 blanks them. Worked case NmbrSpans = 2: row 1 gets source row 5, rows 3 and 4 get
        ' source rows 2 and 3, and rows 6 and 7 are cleared.
        If NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(6, 0).Value = wf2.Range("ExtULS").Offset(5, 0).Value
            ws.Range("FactorsM").Offset(7, 0).Value = wf2.Range("ExtULS").Offset(6, 0).Value
        Else
            ws.Range("FactorsM").Offset(6, 0).Value = ""
            ws.Range("FactorsM").Offset(7, 0).Value = ""
        End If

        ' Column 1 follows the one-value-per-span pattern. Row 2 gets source row 1
        ' unconditionally, row 5 gets source row 4 when NmbrSpans ≠ 1, and row 8 gets source row 7
        ' when NmbrSpans = 3. Rows 0, 1, 3, 4, 6 and 7 of this column are never written here.
        ws.Range("FactorsM").Offset(2, 1).Value = wf2.Range("ExtULS").Offset(1, 1).Value
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(5, 1).Value = ""
        Else
            ws.Range("FactorsM").Offset(5, 1).Value = wf2.Range("ExtULS").Offset(4, 1).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(8, 1).Value = wf2.Range("ExtULS").Offset(7, 1).Value
        Else
            ws.Range("FactorsM").Offset(8, 1).Value = ""
        End If

        ' Temp2 is form-level state, so the 0.8 assigned here outlives this call; no line below in
        ' this method reads it.
        Temp2 = 0.8

        ' Column 2 uses the same row mapping as column 0, read from source column 2, including the
        ' 3·NmbrSpans−1 choice for row 1.
        ws.Range("FactorsM").Offset(0, 2).Value = wf2.Range("ExtULS").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(1, 2).Value = wf2.Range("ExtULS").Offset(2, 2).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("FactorsM").Offset(1, 2).Value = wf2.Range("ExtULS").Offset(5, 2).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(1, 2).Value = wf2.Range("ExtULS").Offset(8, 2).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(3, 2).Value = ""
            ws.Range("FactorsM").Offset(4, 2).Value = ""
        Else
            ws.Range("FactorsM").Offset(3, 2).Value = wf2.Range("ExtULS").Offset(2, 2).Value
            ws.Range("FactorsM").Offset(4, 2).Value = wf2.Range("ExtULS").Offset(3, 2).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(6, 2).Value = wf2.Range("ExtULS").Offset(5, 2).Value
            ws.Range("FactorsM").Offset(7, 2).Value = wf2.Range("ExtULS").Offset(6, 2).Value
        Else
            ws.Range("FactorsM").Offset(6, 2).Value = ""
            ws.Range("FactorsM").Offset(7, 2).Value = ""
        End If

        ' Columns 3 and 4 repeat the column 1 pattern with source columns 3 and 4. Destination row
        ' 2 of these columns is never blanked, since it is copied from source row 1 for every span
        ' count.
        ws.Range("FactorsM").Offset(2, 3).Value = wf2.Range("ExtULS").Offset(1, 3).Value
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(5, 3).Value = ""
        Else
            ws.Range("FactorsM").Offset(5, 3).Value = wf2.Range("ExtULS").Offset(4, 3).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(8, 3).Value = wf2.Range("ExtULS").Offset(7, 3).Value
        Else
            ws.Range("FactorsM").Offset(8, 3).Value = ""
        End If

        ' Column 4 closes the first block. After it, the 21 mapped cells of FactorsM are set for
        ' the current NmbrSpans, except row 1 of columns 0 and 2 when NmbrSpans is outside 1 to 3.
        ws.Range("FactorsM").Offset(2, 4).Value = wf2.Range("ExtULS").Offset(1, 4).Value
        If NmbrSpans = 1 Then
            ws.Range("FactorsM").Offset(5, 4).Value = ""
        Else
            ws.Range("FactorsM").Offset(5, 4).Value = wf2.Range("ExtULS").Offset(4, 4).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("FactorsM").Offset(8, 4).Value = wf2.Range("ExtULS").Offset(7, 4).Value
        Else
            ws.Range("FactorsM").Offset(8, 4).Value = ""
        End If

        ' The second block uses the same offsets as FactorsM, reading ExtFLS into Factors2M.
        ' Worked case NmbrSpans = 1: columns 0 and 2 get row 0 and row 1 (from source row 2), and
        ' columns 1, 3 and 4 get row 2 (from source row 1). Every other mapped cell is blanked.
        ws.Range("Factors2M").Value = wf2.Range("ExtFLS").Offset(0, 0).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(1, 0).Value = wf2.Range("ExtFLS").Offset(2, 0).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors2M").Offset(1, 0).Value = wf2.Range("ExtFLS").Offset(5, 0).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(1, 0).Value = wf2.Range("ExtFLS").Offset(8, 0).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(3, 0).Value = ""
            ws.Range("Factors2M").Offset(4, 0).Value = ""
        Else
            ws.Range("Factors2M").Offset(3, 0).Value = wf2.Range("ExtFLS").Offset(2, 0).Value
            ws.Range("Factors2M").Offset(4, 0).Value = wf2.Range("ExtFLS").Offset(3, 0).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(6, 0).Value = wf2.Range("ExtFLS").Offset(5, 0).Value
            ws.Range("Factors2M").Offset(7, 0).Value = wf2.Range("ExtFLS").Offset(6, 0).Value
        Else
            ws.Range("Factors2M").Offset(6, 0).Value = ""
            ws.Range("Factors2M").Offset(7, 0).Value = ""
        End If

        ws.Range("Factors2M").Offset(2, 1).Value = wf2.Range("ExtFLS").Offset(1, 1).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(5, 1).Value = ""
        Else
            ws.Range("Factors2M").Offset(5, 1).Value = wf2.Range("ExtFLS").Offset(4, 1).Value
        End If
        ' Row 8 here is filled only for three spans; at NmbrSpans = 2 it is cleared while row 5
        ' takes source row 4.
        If NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(8, 1).Value = wf2.Range("ExtFLS").Offset(7, 1).Value
        Else
            ws.Range("Factors2M").Offset(8, 1).Value = ""
        End If

        ' As in column 0, row 1 of column 2 is left unchanged when NmbrSpans is not 1, 2 or 3, but
        ' the blanking branches below still run.
        ws.Range("Factors2M").Offset(0, 2).Value = wf2.Range("ExtFLS").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(1, 2).Value = wf2.Range("ExtFLS").Offset(2, 2).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors2M").Offset(1, 2).Value = wf2.Range("ExtFLS").Offset(5, 2).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(1, 2).Value = wf2.Range("ExtFLS").Offset(8, 2).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(3, 2).Value = ""
            ws.Range("Factors2M").Offset(4, 2).Value = ""
        Else
            ws.Range("Factors2M").Offset(3, 2).Value = wf2.Range("ExtFLS").Offset(2, 2).Value
            ws.Range("Factors2M").Offset(4, 2).Value = wf2.Range("ExtFLS").Offset(3, 2).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(6, 2).Value = wf2.Range("ExtFLS").Offset(5, 2).Value
            ws.Range("Factors2M").Offset(7, 2).Value = wf2.Range("ExtFLS").Offset(6, 2).Value
        Else
            ws.Range("Factors2M").Offset(6, 2).Value = ""
            ws.Range("Factors2M").Offset(7, 2).Value = ""
        End If

        ws.Range("Factors2M").Offset(2, 3).Value = wf2.Range("ExtFLS").Offset(1, 3).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(5, 3).Value = ""
        Else
            ws.Range("Factors2M").Offset(5, 3).Value = wf2.Range("ExtFLS").Offset(4, 3).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(8, 3).Value = wf2.Range("ExtFLS").Offset(7, 3).Value
        Else
            ws.Range("Factors2M").Offset(8, 3).Value = ""
        End If

        ws.Range("Factors2M").Offset(2, 4).Value = wf2.Range("ExtFLS").Offset(1, 4).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors2M").Offset(5, 4).Value = ""
        Else
            ws.Range("Factors2M").Offset(5, 4).Value = wf2.Range("ExtFLS").Offset(4, 4).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors2M").Offset(8, 4).Value = wf2.Range("ExtFLS").Offset(7, 4).Value
        Else
            ws.Range("Factors2M").Offset(8, 4).Value = ""
        End If


        ' The third block copies IntULS into Factors3M with the identical offset scheme, so the
        ' Int blocks line up cell for cell with the Ext blocks for the same span count.
        ws.Range("Factors3M").Value = wf2.Range("IntULS").Offset(0, 0).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(1, 0).Value = wf2.Range("IntULS").Offset(2, 0).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors3M").Offset(1, 0).Value = wf2.Range("IntULS").Offset(5, 0).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(1, 0).Value = wf2.Range("IntULS").Offset(8, 0).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(3, 0).Value = ""
            ws.Range("Factors3M").Offset(4, 0).Value = ""
        Else
            ws.Range("Factors3M").Offset(3, 0).Value = wf2.Range("IntULS").Offset(2, 0).Value
            ws.Range("Factors3M").Offset(4, 0).Value = wf2.Range("IntULS").Offset(3, 0).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(6, 0).Value = wf2.Range("IntULS").Offset(5, 0).Value
            ws.Range("Factors3M").Offset(7, 0).Value = wf2.Range("IntULS").Offset(6, 0).Value
        Else
            ws.Range("Factors3M").Offset(6, 0).Value = ""
            ws.Range("Factors3M").Offset(7, 0).Value = ""
        End If

        ws.Range("Factors3M").Offset(2, 1).Value = wf2.Range("IntULS").Offset(1, 1).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(5, 1).Value = ""
        Else
            ws.Range("Factors3M").Offset(5, 1).Value = wf2.Range("IntULS").Offset(4, 1).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(8, 1).Value = wf2.Range("IntULS").Offset(7, 1).Value
        Else
            ws.Range("Factors3M").Offset(8, 1).Value = ""
        End If

        ws.Range("Factors3M").Offset(0, 2).Value = wf2.Range("IntULS").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(1, 2).Value = wf2.Range("IntULS").Offset(2, 2).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors3M").Offset(1, 2).Value = wf2.Range("IntULS").Offset(5, 2).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(1, 2).Value = wf2.Range("IntULS").Offset(8, 2).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(3, 2).Value = ""
            ws.Range("Factors3M").Offset(4, 2).Value = ""
        Else
            ws.Range("Factors3M").Offset(3, 2).Value = wf2.Range("IntULS").Offset(2, 2).Value
            ws.Range("Factors3M").Offset(4, 2).Value = wf2.Range("IntULS").Offset(3, 2).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(6, 2).Value = wf2.Range("IntULS").Offset(5, 2).Value
            ws.Range("Factors3M").Offset(7, 2).Value = wf2.Range("IntULS").Offset(6, 2).Value
        Else
            ws.Range("Factors3M").Offset(6, 2).Value = ""
            ws.Range("Factors3M").Offset(7, 2).Value = ""
        End If

        ws.Range("Factors3M").Offset(2, 3).Value = wf2.Range("IntULS").Offset(1, 3).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(5, 3).Value = ""
        Else
            ws.Range("Factors3M").Offset(5, 3).Value = wf2.Range("IntULS").Offset(4, 3).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(8, 3).Value = wf2.Range("IntULS").Offset(7, 3).Value
        Else
            ws.Range("Factors3M").Offset(8, 3).Value = ""
        End If

        ws.Range("Factors3M").Offset(2, 4).Value = wf2.Range("IntULS").Offset(1, 4).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors3M").Offset(5, 4).Value = ""
        Else
            ws.Range("Factors3M").Offset(5, 4).Value = wf2.Range("IntULS").Offset(4, 4).Value
        End If

        ' This is the last cell of Factors3M, copied from source row 7, column 4, only when
        ' NmbrSpans = 3.
        If NmbrSpans = 3 Then
            ws.Range("Factors3M").Offset(8, 4).Value = wf2.Range("IntULS").Offset(7, 4).Value
        Else
            ws.Range("Factors3M").Offset(8, 4).Value = ""
        End If

        ' The fourth block copies IntFLS into Factors4M, again with the same offsets. Because
        ' Value is read and then written, only the evaluated results move, not any formulas behind
        ' them in FRACTIONS2.
        ws.Range("Factors4M").Value = wf2.Range("IntFLS").Offset(0, 0).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(1, 0).Value = wf2.Range("IntFLS").Offset(2, 0).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors4M").Offset(1, 0).Value = wf2.Range("IntFLS").Offset(5, 0).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(1, 0).Value = wf2.Range("IntFLS").Offset(8, 0).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(3, 0).Value = ""
            ws.Range("Factors4M").Offset(4, 0).Value = ""
        Else
            ws.Range("Factors4M").Offset(3, 0).Value = wf2.Range("IntFLS").Offset(2, 0).Value
            ws.Range("Factors4M").Offset(4, 0).Value = wf2.Range("IntFLS").Offset(3, 0).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(6, 0).Value = wf2.Range("IntFLS").Offset(5, 0).Value
            ws.Range("Factors4M").Offset(7, 0).Value = wf2.Range("IntFLS").Offset(6, 0).Value
        Else
            ws.Range("Factors4M").Offset(6, 0).Value = ""
            ws.Range("Factors4M").Offset(7, 0).Value = ""
        End If

        ws.Range("Factors4M").Offset(2, 1).Value = wf2.Range("IntFLS").Offset(1, 1).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(5, 1).Value = ""
        Else
            ws.Range("Factors4M").Offset(5, 1).Value = wf2.Range("IntFLS").Offset(4, 1).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(8, 1).Value = wf2.Range("IntFLS").Offset(7, 1).Value
        Else
            ws.Range("Factors4M").Offset(8, 1).Value = ""
        End If

        ws.Range("Factors4M").Offset(0, 2).Value = wf2.Range("IntFLS").Offset(0, 2).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(1, 2).Value = wf2.Range("IntFLS").Offset(2, 2).Value
        ElseIf NmbrSpans = 2 Then
            ws.Range("Factors4M").Offset(1, 2).Value = wf2.Range("IntFLS").Offset(5, 2).Value
        ElseIf NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(1, 2).Value = wf2.Range("IntFLS").Offset(8, 2).Value
        End If
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(3, 2).Value = ""
            ws.Range("Factors4M").Offset(4, 2).Value = ""
        Else
            ws.Range("Factors4M").Offset(3, 2).Value = wf2.Range("IntFLS").Offset(2, 2).Value
            ws.Range("Factors4M").Offset(4, 2).Value = wf2.Range("IntFLS").Offset(3, 2).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(6, 2).Value = wf2.Range("IntFLS").Offset(5, 2).Value
            ws.Range("Factors4M").Offset(7, 2).Value = wf2.Range("IntFLS").Offset(6, 2).Value
        Else
            ws.Range("Factors4M").Offset(6, 2).Value = ""
            ws.Range("Factors4M").Offset(7, 2).Value = ""
        End If

        ws.Range("Factors4M").Offset(2, 3).Value = wf2.Range("IntFLS").Offset(1, 3).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(5, 3).Value = ""
        Else
            ws.Range("Factors4M").Offset(5, 3).Value = wf2.Range("IntFLS").Offset(4, 3).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(8, 3).Value = wf2.Range("IntFLS").Offset(7, 3).Value
        Else
            ws.Range("Factors4M").Offset(8, 3).Value = ""
        End If

        ' Column 4 of Factors4M is the final write before protection is restored.
        ws.Range("Factors4M").Offset(2, 4).Value = wf2.Range("IntFLS").Offset(1, 4).Value
        If NmbrSpans = 1 Then
            ws.Range("Factors4M").Offset(5, 4).Value = ""
        Else
            ws.Range("Factors4M").Offset(5, 4).Value = wf2.Range("IntFLS").Offset(4, 4).Value
        End If
        If NmbrSpans = 3 Then
            ws.Range("Factors4M").Offset(8, 4).Value = wf2.Range("IntFLS").Offset(7, 4).Value
        Else
            ws.Range("Factors4M").Offset(8, 4).Value = ""
        End If

        ' Protection goes back on only after all four blocks are written. It uses the same
        ' password as the Unprotect call, so the sheet returns to its locked state holding the new
        ' values.
        ws.Protect("X1ol0O{Abz2TdQ%72mD")
    End Sub

End Class
