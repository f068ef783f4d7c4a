' Clears a fixed set of input cells across five worksheets of the open Excel workbook by writing
' an empty string to each. It repoints the shared ws field at each sheet in turn, "DEFINE",
' "Dead", "SIDL", "SIDL2" and "TruckMP", and reaches cells mostly through defined names, so xlBook
' must already hold a workbook that has those sheets and names. When it returns, ws is left
' pointing at "TruckMP", and any later code that uses ws without reassigning it works on that
' sheet. The last seven cells have no name of their own and are found by offset from the range
' named _TL11.
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are the cell writes and the change
    ''' to ws. The cells are written one at a time, so an error from Excel on a missing sheet or
    ''' name stops the method partway and leaves every cell before that point already blank.
    ''' </summary>
    Private Sub BlankLVariables()
        ' Each later Range call resolves its name against whichever sheet ws holds at that moment,
        ' so each group of names must stay after the reassignment that selects its sheet.
        ws = xlBook.Worksheets("DEFINE")

        ws.Range("ExpD1").Value = ""            '1
        ws.Range("ExpD2").Value = ""            '1
        ws.Range("ExpD3").Value = ""            '1
        ws.Range("ExpG1").Value = ""            '1
        ws.Range("ExpG2").Value = ""            '1
        ws.Range("ExpG3").Value = ""            '1
        ws.Range("MaxT").Value = ""             '1
        ws.Range("MinT").Value = ""             '1
        ws.Range("EffT").Value = ""             '1
        ws.Range("ExtDen").Value = ""           '1
        ws.Range("ExtAngle").Value = ""         '1
        ws.Range("LAActive").Value = ""         '1
        ws.Range("RAActive").Value = ""         '1
        ws.Range("LAAtRest").Value = ""         '1
        ws.Range("RAAtRest").Value = ""         '1
        ws.Range("IntDen").Value = ""           '1
        ws.Range("IntAngle").Value = ""         '1 
        ws.Range("SPLAH").Value = ""            '1 
        ws.Range("SPRAH").Value = ""            '1
        ws.Range("SPLAW").Value = ""            '1 
        ws.Range("SPRAW").Value = ""            '1
        ' The cells from here to the end of the method carry a trailing '0 marker, where those
        ' above on this sheet carry '1; the marker changes nothing at run time.
        ws.Range("NmbrLanes").Value = ""        '0
        ws.Range("_DSE1").Value = ""            '0
        ws.Range("_DSE2").Value = ""            '0
        ws.Range("_DSE3").Value = ""            '0
        ws.Range("_DSE4").Value = ""            '0

        ' ws is switched before the "Dead" names are used; moving these lines above the switch
        ' would look the names up on "DEFINE" instead.
        ws = xlBook.Worksheets("Dead")
        ws.Range("DeadD3").Value = ""           '0
        ws.Range("_UDL11").Value = ""           '0
        ws.Range("_UDL12").Value = ""           '0
        ws.Range("_UDL13").Value = ""           '0
        ws.Range("_UDL21").Value = ""           '0
        ws.Range("_UDL22").Value = ""           '0
        ws.Range("_UDL23").Value = ""           '0
        ws.Range("_UDL31").Value = ""           '0
        ws.Range("_UDL32").Value = ""           '0
        ws.Range("_UDL33").Value = ""           '0

        ' The twelve names on "SIDL" follow a three-by-four pattern of suffixes, 11 to 43, and all
        ' twelve are cleared.
        ws = xlBook.Worksheets("SIDL")
        ws.Range("USIDL11").Value = ""          '0
        ws.Range("USIDL12").Value = ""          '0
        ws.Range("USIDL13").Value = ""          '0
        ws.Range("USIDL21").Value = ""          '0
        ws.Range("USIDL22").Value = ""          '0
        ws.Range("USIDL23").Value = ""          '0
        ws.Range("USIDL31").Value = ""          '0
        ws.Range("USIDL32").Value = ""          '0
        ws.Range("USIDL33").Value = ""          '0
        ws.Range("USIDL41").Value = ""          '0
        ws.Range("USIDL42").Value = ""          '0
        ws.Range("USIDL43").Value = ""          '0

        ' Only four cells on "SIDL2" are cleared.
        ws = xlBook.Worksheets("SIDL2")
        ws.Range("LAMoment").Value = ""         '0
        ws.Range("RAMoment").Value = ""         '0
        ws.Range("LAVertical").Value = ""       '0
        ws.Range("RAVertical").Value = ""       '0

        ' "TruckMP" is the last sheet selected, which is why ws still refers to it after the
        ' method ends.
        ws = xlBook.Worksheets("TruckMP")
        ws.Range("_TL11").Value = ""            '0
        ws.Range("_TL12").Value = ""            '0
        ws.Range("_TL13").Value = ""            '0
        ws.Range("_TL14").Value = ""            '0
        ws.Range("_TL15").Value = ""            '0
        ws.Range("_TL21").Value = ""            '0
        ws.Range("_TL22").Value = ""            '0
        ws.Range("_TL23").Value = ""            '0
        ws.Range("_TL24").Value = ""            '0
        ws.Range("_TL25").Value = ""            '0
        ws.Range("_TL31").Value = ""            '0
        ws.Range("_TL32").Value = ""            '0
        ws.Range("_TL33").Value = ""            '0
        ws.Range("_TL34").Value = ""            '0
        ws.Range("_TL35").Value = ""            '0
        ws.Range("_TL41").Value = ""            '0
        ws.Range("_TL42").Value = ""            '0
        ws.Range("_TL43").Value = ""            '0
        ws.Range("_TL44").Value = ""            '0
        ws.Range("_TL45").Value = ""            '0
        ws.Range("_TL51").Value = ""            '0
        ws.Range("_TL52").Value = ""            '0
        ws.Range("_TL53").Value = ""            '0
        ws.Range("_TL54").Value = ""            '0
        ws.Range("_TL55").Value = ""            '0
        ws.Range("_TL61").Value = ""            '0
        ws.Range("_TL62").Value = ""            '0
        ws.Range("_TL63").Value = ""            '0
        ws.Range("_TL64").Value = ""            '0
        ws.Range("_TL65").Value = ""            '0
        ' The _AXS suffixes run six groups of four, 11 to 64, against six groups of five for _TL
        ' just above.
        ws.Range("_AXS11").Value = ""           '0
        ws.Range("_AXS12").Value = ""           '0
        ws.Range("_AXS13").Value = ""           '0
        ws.Range("_AXS14").Value = ""           '0
        ws.Range("_AXS21").Value = ""           '0
        ws.Range("_AXS22").Value = ""           '0
        ws.Range("_AXS23").Value = ""           '0
        ws.Range("_AXS24").Value = ""           '0
        ws.Range("_AXS31").Value = ""           '0
        ws.Range("_AXS32").Value = ""           '0
        ws.Range("_AXS33").Value = ""           '0
        ws.Range("_AXS34").Value = ""           '0
        ws.Range("_AXS41").Value = ""           '0
        ws.Range("_AXS42").Value = ""           '0
        ws.Range("_AXS43").Value = ""           '0
        ws.Range("_AXS44").Value = ""           '0
        ws.Range("_AXS51").Value = ""           '0
        ws.Range("_AXS52").Value = ""           '0
        ws.Range("_AXS53").Value = ""           '0
        ws.Range("_AXS54").Value = ""           '0
        ws.Range("_AXS61").Value = ""           '0
        ws.Range("_AXS62").Value = ""           '0
        ws.Range("_AXS63").Value = ""           '0
        ws.Range("_AXS64").Value = ""           '0
        ' Six further names, _DLA1 to _DLA6, complete the named cells on this sheet.
        ws.Range("_DLA1").Value = ""            '0
        ws.Range("_DLA2").Value = ""            '0
        ws.Range("_DLA3").Value = ""            '0
        ws.Range("_DLA4").Value = ""            '0
        ws.Range("_DLA5").Value = ""            '0
        ws.Range("_DLA6").Value = ""            '0
        ' Offset(rows, columns) counts from the top-left of the range named _TL11; if _TL11 were
        ' C5, Offset(1, 8) would be K6, and the next four lines would reach K7 to K10.
        ws.Range("_TL11").Offset(1, 8).Value = ""
        ws.Range("_TL11").Offset(2, 8).Value = ""
        ws.Range("_TL11").Offset(3, 8).Value = ""
        ws.Range("_TL11").Offset(4, 8).Value = ""
        ws.Range("_TL11").Offset(5, 8).Value = ""
        ' These two cells sit three columns to the right of the previous column, at row offsets 4
        ' and 5; with _TL11 at C5, Offset(4, 11) would be N9 and Offset(5, 11) would be N10.
        ws.Range("_TL11").Offset(4, 11).Value = ""
        ws.Range("_TL11").Offset(5, 11).Value = ""
    End Sub

End Class
