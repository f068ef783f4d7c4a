' Resets the workbook's bridge input cells before new data is entered, by writing empty strings to
' named ranges on the "ws", "Define" and "Thermal" worksheets. BlankGVariables first binds the
' sheet fields by tab name, then unprotects Thermal and Define so their cells can be written, then
' blanks the shared inputs. Girder and section inputs for spans 2 and 3 are blanked only when the
' span-count option buttons show those spans are unused.
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    Public NmbrSpans As Single
    ''' <summary>
    ''' Form-level sheet references, so other methods of the partial class can reach these sheets
    ''' after they have been looked up once.
    ''' </summary>
    Public ws As Microsoft.Office.Interop.Excel.Worksheet
    Public wt As Microsoft.Office.Interop.Excel.Worksheet
    Public wf2 As Microsoft.Office.Interop.Excel.Worksheet
    Public wds As Microsoft.Office.Interop.Excel.Worksheet
    Public wm As Microsoft.Office.Interop.Excel.Worksheet



    ''' <summary>
    ''' Needs xlBook open with sheets named "Define", "ws" and "Thermal", and every named range
    ''' below defined in the workbook; a missing sheet or name makes the interop call raise an error
    ''' partway through, leaving earlier cells already blank.
    ''' </summary>
    Private Sub BlankGVariables()

        'variable for referring to workbook subsheets
        wd = xlBook.Worksheets("Define")
        ' Sheets are found by tab name, so renaming a tab in the workbook breaks this lookup.
        ws = xlBook.Worksheets("ws")
        wt = xlBook.Worksheets("Thermal")

        'Unprotect worksheets
        wt.Unprotect(Password:="SheetPasswordPlaceholder")
        ' Must run before the writes below, because writing to a locked cell on a protected sheet
        ' raises an error; the "ws" sheet is not unprotected here.
        wd.Unprotect(Password:="SheetPasswordPlaceholder")

        'blank all variables
        ws.Range("D3").Value = ""
        ws.Range("D4").Value = ""
        ws.Range("D5").Value = ""


        ' From here on cells are addressed by defined name, so the names, not their cell
        ' positions, must stay stable.
        ws.Range("OverLPier").Value = ""
        ws.Range("OverRPier").Value = ""
        ' Setting Value to "" empties the cell's content while leaving its formatting in place.
        wd.Range("NmbrSpans").Value = ""
        wd.Range("LenSpan1").Value = ""
        wd.Range("LenSpan2").Value = ""
        wd.Range("LenSpan3").Value = ""
        wd.Range("LenAbutLeft").Value = ""
        wd.Range("LenAbutRight").Value = ""
        wd.Range("LenPierLeft").Value = ""
        wd.Range("LenPierRight").Value = ""
        wd.Range("LAPilesL").Value = ""
        wd.Range("RAPilesL").Value = ""
        wd.Range("LPPilesL").Value = ""
        wd.Range("RPPilesL").Value = ""

        ws.Range("AbutIntLeft").Value = ""
        ws.Range("AbutIntRight").Value = ""
        ws.Range("AbutIntPiles").Value = ""

        ws.Range("AbutNonLeft").Value = ""
        ws.Range("AbutNonRight").Value = ""

        ws.Range("AbutRigidLeft").Value = ""
        ws.Range("AbutRigidRight").Value = ""
        ws.Range("AbutRigidLegs").Value = ""

        ws.Range("PierIntLeft").Value = ""
        ws.Range("PierIntRight").Value = ""
        ws.Range("PierIntPiles").Value = ""

        ws.Range("PierNonLeft").Value = ""
        ws.Range("PierNonRight").Value = ""

        ws.Range("PierRigidLeft").Value = ""
        ws.Range("PierRigidRight").Value = ""
        ws.Range("PierRigidLegs").Value = ""

        wd.Range("ShearLA").Value = ""
        wd.Range("ShearRA").Value = ""
        wd.Range("ShearLP").Value = ""
        wd.Range("ShearRP").Value = ""
        wd.Range("SType1").Value = ""
        wd.Range("SType2").Value = ""
        wd.Range("SType3").Value = ""
        ' Span 2 data is blanked only for a one-span bridge. For example, with obSpans1 checked
        ' both this block and the span 3 block run; with obSpans2 checked only span 3 is blanked;
        ' with neither checked, span 2 and 3 values are kept.
        If obSpans1.Checked = True Then

            ' This cell lives on the Thermal sheet, which is why wt was unprotected above.
            wt.Range("DepthC2").Value = ""
            wd.Range("GirderCount2").Value = ""
            wd.Range("SuperDepth2").Value = ""
            wd.Range("G1Area2").Value = ""
            wd.Range("_GMI2").Value = ""
            wd.Range("_Gyb2").Value = ""
            wd.Range("ClassCD2").Value = ""
            wd.Range("CDDen2").Value = ""
            wd.Range("ClassC2").Value = ""
            wd.Range("CGTrans2").Value = ""
            wd.Range("CGDen2").Value = ""
            wd.Range("YMS2").Value = ""
            wd.Range("Span2E").Value = ""
            wd.Range("Span2I").Value = ""
            wd.Range("Span2I3n").Value = ""

            wd.Range("SuperA2").Value = ""
            wd.Range("GArea2").Value = ""
            wd.Range("AreaS2").Value = ""
            wd.Range("SDepth2").Value = ""
            wd.Range("SuperD2").Value = ""
            wd.Range("SuperW2").Value = ""
            wd.Range("ybgG2").Value = ""
            wd.Range("ybgG2b").Value = ""

            wd.Range("GirderName2").Value = ""
            wd.Range("SPTL2").Value = ""
            wd.Range("SPTR2").Value = ""
        End If
        ' Span 3 data is unused for both one-span and two-span bridges, so either option clears
        ' it.
        If obSpans1.Checked = True Or obSpans2.Checked = True Then

            wt.Range("DepthC3").Value = ""
            wd.Range("GirderCount3").Value = ""
            wd.Range("SuperDepth3").Value = ""
            wd.Range("G1Area3").Value = ""
            wd.Range("_GMI3").Value = ""
            wd.Range("_Gyb3").Value = ""
            wd.Range("ClassCD3").Value = ""
            wd.Range("CDDen3").Value = ""
            wd.Range("ClassC3").Value = ""
            wd.Range("CGTrans3").Value = ""
            wd.Range("CGDen3").Value = ""
            wd.Range("YMS3").Value = ""
            wd.Range("Span3E").Value = ""
            wd.Range("Span3I").Value = ""
            wd.Range("Span3I3n").Value = ""

            wd.Range("SuperA3").Value = ""
            wd.Range("GArea3").Value = ""
            wd.Range("AreaS3").Value = ""
            wd.Range("SDepth3").Value = ""
            wd.Range("SuperD3").Value = ""
            wd.Range("SuperW3").Value = ""
            wd.Range("ybgG3").Value = ""
            wd.Range("ybgG3b").Value = ""

            wd.Range("GirderName3").Value = ""
            wd.Range("SPTL3").Value = ""
            wd.Range("SPTR3").Value = ""
        End If
    End Sub

End Class
