' Clears the entered load inputs from several protected worksheets of the open workbook xlBook.
' Named cells are reset to empty strings, and the two truck spacing cells are reset to zero. Each
' sheet is unprotected first, its cells are edited through the form-level ws and wi references,
' and it is then protected again with the same password, so all writes must stay between the two
' blocks. THERMAL is unprotected and protected again, but none of its cells is changed here.
Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub ClearLoads()
        ' Writing to a protected sheet fails, so every sheet edited below is unprotected before
        ' any value is cleared.
        xlBook.Worksheets("CONSTR").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("DEAD").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("THERMAL").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("SHR").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("DSHR").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("PCRP").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")

        xlBook.Worksheets("TruckMP").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("infline").Unprotect(Password:="X1ol0O{Abz2TdQ%72mD")

        ' ws is a form-level field that is pointed at each sheet in turn, and it is left referring
        ' to TruckMP when the method ends.
        ws = xlBook.Worksheets("CONSTR")
        ws.Range("_UCL11").Value = ""
        ws.Range("_UCL12").Value = ""
        ws.Range("_UCL13").Value = ""

        ws.Range("_UCL21").Value = ""
        ws.Range("_UCL22").Value = ""
        ws.Range("_UCL23").Value = ""

        ws = xlBook.Worksheets("DEAD")
        ws.Range("_UDL11").Value = ""
        ws.Range("_UDL12").Value = ""
        ws.Range("_UDL13").Value = ""

        ws.Range("_UDL21").Value = ""
        ws.Range("_UDL22").Value = ""
        ws.Range("_UDL23").Value = ""
        ' DeadD3 is cleared along with the second group of named DEAD cells.
        ws.Range("DeadD3").Value = ""

        ws.Range("_UDL31").Value = ""
        ws.Range("_UDL32").Value = ""
        ws.Range("_UDL33").Value = ""

        ws = xlBook.Worksheets("SHR")
        ws.Range("_Shr12").Value = ""
        ws.Range("DSH11Shr").Value = ""
        ws.Range("DSH21Shr").Value = ""
        ws.Range("DSH31Shr").Value = ""
        ws.Range("_Shr13").Value = ""

        ws.Range("_Shr23").Value = ""
        ws.Range("_Shr33").Value = ""

        ws.Range("_Shr112").Value = ""
        ws.Range("_Shr212").Value = ""
        ws.Range("_Shr312").Value = ""

        ws = xlBook.Worksheets("DSHR")
        ws.Range("_DSH11").Value = ""
        ws.Range("_DSH21").Value = ""
        ws.Range("_DSH31").Value = ""

        ws = xlBook.Worksheets("PCRP")
        ws.Range("FEML1").Value = ""
        ws.Range("FEML2").Value = ""
        ws.Range("FEML3").Value = ""

        ws.Range("FEMR1").Value = ""
        ws.Range("FEMR2").Value = ""
        ws.Range("FEMR3").Value = ""

        ws.Range("_TCF21").Value = ""
        ws.Range("_TCF22").Value = ""
        ws.Range("_TCF23").Value = ""

        ws.Range("_CCF11").Value = ""
        ws.Range("_CCF12").Value = ""
        ws.Range("_CCF13").Value = ""

        ws = xlBook.Worksheets("TruckMP")
        ' These cells are found relative to the named cell _TL11. Offset(1, 8) means one row down
        ' and eight columns right, and rows 1 to 5 are cleared in that column.
        ws.Range("_TL11").Offset(1, 8).Value = ""
        ws.Range("_TL11").Offset(2, 8).Value = ""
        ws.Range("_TL11").Offset(3, 8).Value = ""
        ws.Range("_TL11").Offset(4, 8).Value = ""
        ws.Range("_TL11").Offset(5, 8).Value = ""

        ' In the column eleven to the right of _TL11, only rows 4 and 5 are cleared.
        ws.Range("_TL11").Offset(4, 11).Value = ""
        ws.Range("_TL11").Offset(5, 11).Value = ""

        wi = xlBook.Worksheets("infline")
        ' The spacing is reset to 0 rather than blank, unlike the other inputs, and the cell
        ' directly below TruckSpacing is reset the same way.
        wi.Range("TruckSpacing").Value = 0
        wi.Range("TruckSpacing").Offset(1, 0).Value = 0

        ' The same eight sheets are protected again with the same password, so they are locked
        ' once the inputs are cleared.
        xlBook.Worksheets("CONSTR").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("DEAD").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("THERMAL").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("SHR").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("DSHR").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("PCRP").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("TruckMP").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
        xlBook.Worksheets("infline").Protect(Password:="X1ol0O{Abz2TdQ%72mD")
    End Sub

End Class
