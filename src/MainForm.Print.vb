' Prints the workbook sheets whose check boxes are ticked on the form, one sheet group per box, in
' the fixed order of the If blocks below. The click handler first reads the span layout from the
' form and builds one header string from two named cells on DEFINE. Then, for each ticked box, it
' asks ConfirmPrint, optionally calls PrintTitle, activates the worksheet through ws and passes
' its named ranges one by one to PrintTable. SRow, SCol, ERow, Section and Title are reused across
' calls, so any value not reset before a call carries over from the call before it. Any runtime
' error jumps to one handler that restores the form and reports the error.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports Microsoft.Win32
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sheets are handled top to bottom in the order of the If blocks, not in check box number
    ''' order. cbPrint_17 and cbPrint_18 come before cbPrint_16, which is handled last.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Dim Ver As String
        ' Range is a String holding the name of a workbook named range, not a Range object. Calls
        ' such as ws.Range("...") still reach the worksheet member, so the local name does not get
        ' in their way.
        Dim mytable, Range, Section As String
        ' BSupSpan and ECol are computed once from the form and reused by every sheet. ECol is the
        ' ERow given to whole-superstructure tables, and BSupSpan is the ERow given to abutment
        ' and pier tables.
        Dim SRow, SCol, ERow, ECol, BSupSpan As Short
        Dim Title As String

        ' From here on, any runtime error ends all remaining printing and transfers control to
        ' PrintMsg. Examples are a missing worksheet or named range, text in tbDivSuper that CDbl
        ' cannot read, or a value too large for a Short.
        On Error GoTo PrintMsg

        ' The wait cursor is put back to Default both at the normal end of the handler and in
        ' PrintMsg.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' BSupSpan is the number of divisions plus one. Example: tbDivSuper.Text "10" gives 10,
        ' plus 1 is 11. CShort rounds a fractional result to the nearest even whole number, so
        ' "9.5" gives 10.5 and then 10.
        BSupSpan = CShort(CDbl(tbDivSuper.Text) + 1)
        ' ECol is BSupSpan times NmbrSpans. Example: 11 * 3 = 33. A product above 32767 cannot be
        ' stored in a Short and ends in PrintMsg.
        ECol = CShort(BSupSpan * NmbrSpans)

        ' wd is used only to read the job name and number for the header. Printing itself goes
        ' through ws.
        wd = xlBook.Worksheets("DEFINE")

        ' mytable becomes the header passed to every PrintTitle and PrintTable call: the PName
        ' value, eight spaces, then the PNumber value. Example: PName "Bridge A" and PNumber "123"
        ' give "Bridge A        123".
        mytable = wd.Range("PName").Value & "        " ' Put or change Job or owner name here
        mytable = mytable & wd.Range("PNumber").Value '     and/or here.

        ' Ver is handed to ConfirmPrint before every sheet, and every block checks it for "Cancel"
        ' right after the call. No other value stops printing.
        Ver = "OK" ' all defaults to Print
        ' Each flag becomes "C" when its integral or rigid option is selected and stays "N"
        ' otherwise. In the blocks below, only supports flagged "C" get their abutment or pier
        ' tables printed.
        Dim LeftAbut, RightAbut As String
        Dim LeftPier, RightPier As String
        LeftAbut = "N"
        RightAbut = "N"
        LeftPier = "N"
        RightPier = "N"
        ' Both option buttons of a pair lead to the same flag, so integral and rigid supports
        ' print the same set of tables.
        If obAbutIntL.Checked = True Or obAbutRigidL.Checked Then LeftAbut = "C"
        If obAbutIntR.Checked = True Or obAbutRigidR.Checked Then RightAbut = "C"
        If obPierIntL.Checked = True Or obPierRigidL.Checked Then LeftPier = "C"
        If obPierIntR.Checked = True Or obPierRigidR.Checked Then RightPier = "C"

        ' DEFINE sheet. Every block follows the same order: confirm, show a status text, make the
        ' optional PrintTitle call, activate the sheet, print its ranges, and clear the box.
        If cbPrint_0.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' ConfirmPrint runs once per sheet, so a user who ticked several boxes is asked
            ' several times. On "Cancel" the handler returns at once, which bypasses the closing
            ' lines that clear Label11 and restore the cursor. Boxes of sheets already printed
            ' stay cleared, and the rest stay ticked.
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            ' Label11 shows which sheet is being printed. It is cleared again at the end of the
            ' handler or in PrintMsg.
            Label11.Text = "Printing DEFINE Sheet.........please wait"

            ' cbPrint_20 switches the PrintTitle call on or off for every block that has one.
            ' MODEL and the two FRACTIONS sheets have no such branch.
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "BRIDGframe"
                Const NextMain As String = "Canadian Bridge Analysis"

                ' PrintTitle receives its two text arguments in call order, followed by the
                ' header. The names UL and NextMain do not decide which argument comes first.
                PrintTitle(UL, NextMain, mytable)
            End If

            ' ws is pointed at the sheet and the sheet is activated before any PrintTable call.
            ' Every block repeats this for its own worksheet.
            ws = xlBook.Worksheets("DEFINE")
            ws.Activate()

            ' SCol 0 is used only for DEFINE, MODEL and the two FRACTIONS sheets. The load sheets
            ' use 3, 4 or 5.
            Range = "DefineStart"
            SRow = 11
            SCol = 0
            ' The end row is the row number of the DefinePrintEnd cell rather than a constant, so
            ' it follows the sheet if rows are inserted above that cell. If DefinePrintEnd sits in
            ' row 120, ERow is 120.
            ERow = ws.Range("DefinePrintEnd").Row
            Section = "Define"
            Title = ""

            ' DEFINE goes out as a single table starting at DefineStart.
            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' With Option Strict Off, False converts to 0, which is CheckState.Unchecked. Clearing
            ' the box means a second click on the button does not print this sheet again.
            cbPrint_0.CheckState = False

        End If

        ' MODEL sheet. It has no PrintTitle branch, and its end row 33 is fixed rather than taken
        ' from the span layout.
        If cbPrint_1.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing MODEL Sheet.........please wait"

            ws = xlBook.Worksheets("MODEL")
            ws.Activate()

            Range = "ModelStart"
            SRow = 17
            SCol = 0
            ERow = 33
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            cbPrint_1.CheckState = False

        End If


        ' Construction loads. All four ranges are superstructure tables, so they share ERow = ECol
        ' and Section "Yes".
        If cbPrint_2.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing CONSTR Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "CONSTRUCTION LOADS"

                ' Only one constant is defined here, so an empty string fills the second text
                ' argument.
                PrintTitle(NextMain, "", mytable)
            End If

            ws = xlBook.Worksheets("CONSTR")
            ws.Activate()

            Range = "ConstrSuper"
            SRow = 4
            SCol = 3
            ' ERow follows the superstructure row count. Example: 33 for three spans of ten
            ' divisions each.
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Between the four calls only Range and SRow change. SCol 3, ERow ECol, Section "Yes"
            ' and the empty Title carry over from the first call, while SRow alternates 4, 10, 4,
            ' 10.
            Range = "ConstrSuper2"
            SRow = 10

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "ConstrSuper3"
            SRow = 4

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' ConstrSuper1 is printed last, after ConstrSuper3. The calls run in this written
            ' order, not in name order.
            Range = "ConstrSuper1"
            SRow = 10

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            cbPrint_2.CheckState = False

        End If

        ' Dead loads: two support tables, then the superstructure table.
        If cbPrint_3.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing DEAD Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "DEAD LOADS"
                Const NextMain As String = ""

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("Dead")
            ws.Activate()

            Range = "DeadSupports"
            ' DeadSupports starts at SCol 5. DeadSupports2 below moves to SCol 4 and SRow 3 but
            ' keeps ERow 4, the value support tables on the later sheets use as well.
            SRow = 17
            SCol = 5
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DeadSupports2"
            SRow = 3
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The superstructure table switches Section to "Yes" and ERow to ECol. Later sheets
            ' set both values back explicitly before their support tables.
            Range = "DeadSuper"
            SRow = 14
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            cbPrint_3.CheckState = False

        End If

        ' Superimposed dead loads. This block has plain and B variants of the support and
        ' superstructure tables, per-support tables, and four optional HO tables at the end.
        If cbPrint_4.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing SIDL Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "SUPERIMPOSED"
                Const NextMain As String = "DEAD LOADS"

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("SIDL")
            ws.Activate()

            Range = "SIDSupports"
            SRow = 12
            SCol = 5
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The two B ranges pass the column address "$B:$C" as Title, while every other call
            ' passes an empty string. Title is therefore reset to "" before the next plain range.
            Range = "SIDSupportsB"
            SRow = 10
            Title = "$B:$C"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' SIDSuper sets SRow, SCol, ERow and Section again, because SIDSupportsB left ERow 4
            ' and Section "No".
            Range = "SIDSuper"
            SRow = 12
            SCol = 5
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' SIDSuperB keeps ERow ECol and Section "Yes" from SIDSuper. Its SRow drops to 10 and
            ' SCol to 4.
            Range = "SIDSuperB"
            SRow = 10
            SCol = 4
            Title = "$B:$C"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Abutment and pier tables use ERow = BSupSpan, the row count of one span (11 for ten
            ' divisions). SRow 14 and SCol 4 apply to all four of them, and each branch sets its
            ' own range name before printing.
            SRow = 14
            Range = "SIDRA"
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then
                Range = "SIDLA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "SIDRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            ' A left pier table is printed only with two or more spans, and a right pier table
            ' only with exactly three. Example: NmbrSpans 2 with both pier flags "C" prints SIDLP
            ' and skips SIDRP.
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "SIDLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "SIDRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The SIDL box is cleared here, before the HO tables. An error in one of those tables
            ' therefore leaves the box already unchecked.
            cbPrint_4.CheckState = False

            ' Each HO table is printed only when the Text of its named range, converted with CStr,
            ' is not empty. HO sections with nothing shown are skipped.
            If CStr(ws.Range("SIDSupportsHO").Text) <> "" Then
                Range = "SIDSupportsHO"
                SRow = 6
                SCol = 4
                ' The HO support table sets ERow back to 4 and Section to "No" after the
                ' superstructure values left by the earlier tables.
                ERow = 4
                Section = "No"
                Title = ""

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            If CStr(ws.Range("SIDSuperHO").Text) <> "" Then
                Range = "SIDSuperHO"
                SRow = 7
                SCol = 3
                ' SIDSuperHO uses ECol and Section "Yes", like the other superstructure tables.
                ERow = ECol
                Section = "Yes"
                Title = ""

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' Neither this block nor the next sets Section, so it carries whatever the HO blocks
            ' above last left. It is "Yes" after SIDSuperHO, "No" if only SIDSupportsHO ran, and
            ' "Yes" from SIDSuper if neither ran.
            If CStr(ws.Range("SIDLAHO").Text) <> "" Then
                Range = "SIDLAHO"
                SRow = 8
                SCol = 4
                ERow = BSupSpan
                Title = ""

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' SIDLPHO depends only on its own text. It is not gated by the pier flags or the span
            ' count, unlike SIDLP above.
            If CStr(ws.Range("SIDLPHO").Text) <> "" Then
                Range = "SIDLPHO"
                SRow = 8
                SCol = 4
                ERow = BSupSpan
                Title = ""

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
        End If

        ' Wingwall barrier loads under cbPrint_19. They are handled after the SIDL block and
        ' before the live load sheets.
        If cbPrint_19.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing SIDL2 Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "WINGWALLS"
                Const NextMain As String = "BARRIERS ON WINGWALLS"

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("SIDL2")
            ws.Activate()

            ' Support tables here start at SRow 7 and SCol 4 with the usual ERow 4 and Section
            ' "No".
            Range = "SID2Supports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The superstructure table keeps SRow 7 and SCol 4 but switches to ECol and "Yes".
            Range = "SID2Super"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' SID2LA is set before the test, so the left abutment branch prints it directly, and
            ' the other branches overwrite Range first. SRow 5 and SCol 3 apply to all four
            ' support tables.
            Range = "SID2LA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "SID2RA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "SID2LP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "SID2RP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_19.CheckState = False

        End If

        ' cbPrint_5 gates three consecutive sheets: LIVE, LIVE2 and BRAKE. It is cleared only at
        ' the end of the BRAKE block, so one tick prints all three, each after its own
        ' confirmation.
        If cbPrint_5.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing LIVE Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "LIVE LOADS (TRUCK & LANE)"

                ' Only NextMain is defined, so the second text argument is an empty string.
                PrintTitle(NextMain, "", mytable)
            End If

            ws = xlBook.Worksheets("LIVE")
            ws.Activate()

            ' Section is set to "No" here and is never set to "Yes" on this sheet. The
            ' superstructure and deflection tables below therefore go out with "No", unlike SIDL.
            Range = "MaxLSupports"
            SRow = 10
            SCol = 3
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' MinLSupports reuses SRow 10, SCol 3 and ERow 4 from MaxLSupports.
            Range = "MinLSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' LiveSupportsHP moves to SCol 4 and SRow 9 but keeps ERow 4 and Section "No".
            Range = "LiveSupportsHP"
            SCol = 4
            SRow = 9

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The superstructure table starts at SRow 16 on this sheet, later than on most sheets.
            Range = "MaxLSuper"
            SRow = 16
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' MaxLLA is set before the test, so it is printed when the left abutment is "C". The
            ' other three branches replace the name.
            Range = "MaxLLA"
            SRow = 14
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "MaxLRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "MaxLLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "MaxLRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The deflection table covers the whole superstructure, so ERow goes back from
            ' BSupSpan to ECol. Title still holds "" from the setup above.
            Range = "MaxLDef"
            SRow = 4
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
        End If

        ' This is the second sheet under cbPrint_5. The box is still ticked here because only the
        ' BRAKE block clears it.
        If cbPrint_5.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing LIVE2 Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "LIVE TRUCK LOADS 2"
                Const NextMain As String = ""

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("LIVE2")
            ws.Activate()

            ' LIVE2 repeats the LIVE layout with its own range names: SRow 10 and SCol 3 for
            ' supports, 9 and 4 for the HP table, 16 and 4 for the superstructure.
            Range = "MaxL2Supports"
            SRow = 10
            SCol = 3
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "MinL2Supports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "Live2SupportsHP"
            SCol = 4
            SRow = 9

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "MaxL2Super"
            SRow = 16
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The per-support tables use SRow 14 and SCol 3, the same as on LIVE.
            Range = "MaxL2LA"
            SRow = 14
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "MaxL2RA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "MaxL2LP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "MaxL2RP"
                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The LIVE2 deflection table spans ECol rows, like MaxLDef.
            Range = "MaxL2Def"
            SRow = 4
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
        End If

        ' This is the third sheet under cbPrint_5. If the user cancels here, LIVE and LIVE2 are
        ' already printed and the box stays ticked, so the next click offers all three again.
        If cbPrint_5.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing BRAKE Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "BRAKING Loads"

                PrintTitle(NextMain, "", mytable)
            End If

            ws = xlBook.Worksheets("BRAKE")
            ws.Activate()

            ' BRAKE has two load groups, BL and BR, each with supports, superstructure and
            ' per-support tables. Section stays "No" throughout.
            Range = "BLSupports"
            SRow = 8
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' BRSupports reuses every parameter of BLSupports.
            Range = "BRSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' BLSuper switches to SRow 7 and ERow ECol while keeping SCol 4.
            Range = "BLSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "BLLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "BLRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "BLLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "BLRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The BR superstructure table is printed only after all BL per-support tables, so the
            ' two groups come out one after the other rather than interleaved.
            Range = "BRSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The BR per-support tables use SRow 5, SCol 3 and ERow BSupSpan, the same as BL.
            Range = "BRLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "BRRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "BRLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "BRRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' This clears cbPrint_5 for all three sheets it controls.
            cbPrint_5.CheckState = False

        End If

        ' Expansion and contraction loads. Section is set to "No" once and never changed on this
        ' sheet, and Title is set only for the first call, so both carry through every later call.
        If cbPrint_6.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing TEMPE&C Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "EXPANSION &"
                Const NextMain As String = "CONTRACTION LOADS"

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("TEMPE&C")
            ws.Activate()

            Range = "TECmaxSupports"
            SRow = 8
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' TECminSupports reuses the parameters of TECmaxSupports.
            Range = "TECminSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' TECmaxSuper changes SRow to 7 and ERow to ECol, while SCol stays 4.
            Range = "TECmaxSuper"
            SRow = 7
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Per-support tables for the max case use SRow 5, SCol 3 and ERow BSupSpan.
            Range = "TECmaxLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "TECmaxRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "TECmaxLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "TECmaxRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' SRow, SCol and ERow must be set again here, because the per-support tables above
            ' left 5, 3 and BSupSpan.
            Range = "TECminSuper"
            SRow = 7
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "TECminLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "TECminRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "TECminLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "TECminRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            cbPrint_6.CheckState = False

        End If

        ' Thermal gradient loads come in three groups (sum, wip, win). Each group has a support
        ' table at the top and its own superstructure and per-support tables further down.
        If cbPrint_7.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing THERMAL Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "THERMAL GRADIENT"
                Const UL As String = "LOADS"

                ' Arguments are passed as (NextMain, UL), the reverse of most blocks. PrintTitle
                ' gets them in call order whatever the constant names are.
                PrintTitle(NextMain, UL, mytable)
            End If

            ws = xlBook.Worksheets("THERMAL")
            ws.Activate()

            ' The three support tables share SRow 7, SCol 4, ERow 4 and Section "No".
            Range = "THERsumSupports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "THERwipSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "THERwinSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' From here Section is "Yes" for the rest of this sheet, including the per-support
            ' tables.
            Range = "THERsumSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "THERsumLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "THERsumRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "THERsumLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "THERsumRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' Each later group sets SRow, SCol and ERow again, because the previous group's
            ' per-support tables left 5, 3 and BSupSpan in place.
            Range = "THERwipSuper"
            SRow = 7
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "THERwipLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "THERwipRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "THERwipLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "THERwipRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The win group repeats the same three-step reset before its superstructure table.
            Range = "THERwinSuper"
            SRow = 7
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "THERwinLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "THERwinRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "THERwinLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "THERwinRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            cbPrint_7.CheckState = False

        End If

        ' Differential expansion and contraction loads, in a max and a min group.
        If cbPrint_8.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing DTEMP Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "DIFFERENTIAL EXPANSION"
                Const NextMain As String = "& CONTRACTION LOADS"

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("DTEMP")
            ws.Activate()

            Range = "DTmxSupports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DTmnSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DTmxSuper"
            ' DTEMP superstructure tables start at SRow 9 rather than the 7 used on most sheets.
            SRow = 9
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DTmxLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "DTmxRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "DTmxLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "DTmxRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The min group resets SRow 9, SCol 4 and ERow ECol after the max per-support tables.
            Range = "DTmnSuper"
            SRow = 9
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DTmnLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "DTmnRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "DTmnLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "DTmnRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_8.CheckState = False

        End If

        ' Differential shrinkage loads: one support table, one superstructure table and the
        ' per-support tables.
        If cbPrint_9.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing DSHR Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "DIFFERENTIAL"
                Const UL As String = "SHRINKAGE LOADS"

                PrintTitle(NextMain, UL, mytable)
            End If

            ws = xlBook.Worksheets("DSHR")
            ws.Activate()

            Range = "DSSupports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DSSuper"
            ' As on DTEMP, the superstructure table starts at SRow 9.
            SRow = 9
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DSLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "DSRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "DSLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "DSRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            cbPrint_9.CheckState = False

        End If

        ' Shrinkage loads. The support table starts at SRow 8, while the superstructure table uses
        ' 7.
        If cbPrint_10.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing SHR Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "SHRINKAGE LOADS"
                Const NextMain As String = ""

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("SHR")
            ws.Activate()

            Range = "HSSupports"
            SRow = 8
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "HSSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "HSLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "HSRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "HSLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "HSRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            cbPrint_10.CheckState = False

        End If

        ' Soil pressure loads in three cases (max, min and notemp). Each case has a support table
        ' at the top and its own superstructure and per-support tables below.
        If cbPrint_11.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing SOIL Sheet.........please wait"

            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "SOIL PRESSURE LOADS"

                PrintTitle(NextMain, "", mytable)
            End If

            ws = xlBook.Worksheets("SOIL")
            ws.Activate()

            Range = "SOILmaxSupports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' The min and notemp support tables reuse every parameter of SOILmaxSupports.
            Range = "SOILminSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "SOILnotempSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Section switches to "Yes" here and stays "Yes" for all remaining SOIL tables.
            Range = "SOILmaxSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "SOILmaxLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "SOILmaxRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "SOILmaxLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "SOILmaxRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The min case resets SRow, SCol and ERow after the max per-support tables.
            Range = "SOILminSuper"
            SRow = 7
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "SOILminLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "SOILminRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "SOILminLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "SOILminRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The box is cleared here, before the notemp tables, and again after them. An error in
            ' a notemp table therefore still leaves it unchecked.
            cbPrint_11.CheckState = False

            ' Section and Title are set again, although they already hold "Yes" and "".
            Range = "SOILnotempSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "SOILnotempLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "SOILnotempRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "SOILnotempLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "SOILnotempRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_11.CheckState = False

        End If

        ' Vertical wind loads. Down and up tables are printed in pairs inside each support branch,
        ' so a selected support always gets both.
        If cbPrint_12.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing WIND Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "VERTICAL WIND LOADS"
                Const NextMain As String = ""

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("WIND")
            ws.Activate()

            ' Both wind support tables use SRow 11 and SCol 3.
            Range = "WindDownSupports"
            SRow = 11
            SCol = 3
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "WindUpSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "WindSuper"
            SRow = 10
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' WindUpSuper reuses SRow 10, ERow ECol and Section "Yes" from WindSuper. Setting SCol
            ' to 4 leaves it unchanged.
            Range = "WindUpSuper"
            SCol = 4

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Per-support wind tables start at SRow 8 and span BSupSpan rows.
            Range = "WindLA"
            SRow = 8
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "WindUpLA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "WindRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "WindUpRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "WindLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "WindUpLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "WindRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "WindUpRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_12.CheckState = False

        End If

        ' Differential settlement loads, with P and N tables paired in the same way as the wind
        ' down and up tables.
        If cbPrint_13.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing DSETT Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "DIFFERENTIAL"
                Const UL As String = "SETTLEMENT LOADS"

                PrintTitle(NextMain, UL, mytable)
            End If

            ws = xlBook.Worksheets("DSETT")
            ws.Activate()

            ' The two support tables share SRow 11, SCol 3, ERow 4 and Section "No".
            Range = "DSetPSupports"
            SRow = 11
            SCol = 3
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)


            Range = "DSetNSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DSetPSuper"
            SRow = 10
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' DSetNSuper reuses every parameter of DSetPSuper.
            Range = "DSetNSuper"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Each selected support gets its P table and then its N table, with SRow 8 and SCol 3.
            Range = "DSetPLA"
            SRow = 8
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "DSetNLA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "DSetPRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "DSetNRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "DSetPLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "DSetNLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "DSetPRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

                Range = "DSetNRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_13.CheckState = False

        End If

        ' Dead and superimposed dead load creep: support, superstructure and per-support tables.
        If cbPrint_14.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing DCRP Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "DEAD & SUPERIMPOSED"
                Const NextMain As String = "DEAD LOAD CREEP"

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("DCRP")
            ws.Activate()

            Range = "DCrpSupports"
            SRow = 7
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DCrpSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "DCrpLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "DCrpRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "DCrpLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "DCrpRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_14.CheckState = False

        End If

        ' Prestress creep. The support table starts at SRow 8, while the superstructure table uses
        ' 7.
        If cbPrint_15.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing PCRP Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "PRESTRESS CREEP"
                Const UL As String = ""

                ' UL is empty, so the second text argument is an empty string.
                PrintTitle(NextMain, UL, mytable)
            End If

            ws = xlBook.Worksheets("PCRP")
            ws.Activate()

            Range = "PCrpSupports"
            SRow = 8
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "PCrpSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Section = "Yes"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "PCrpLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "PCrpRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "PCrpLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "PCrpRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_15.CheckState = False

        End If

        ' Earthquake loads in two groups, QL and QR. Section stays "No" for every table, as on
        ' LIVE and BRAKE.
        If cbPrint_17.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing EARTHQUAKE Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const UL As String = "EARTHQUAKE Loads"
                Const NextMain As String = ""

                PrintTitle(UL, NextMain, mytable)
            End If

            ws = xlBook.Worksheets("EQ")
            ws.Activate()

            Range = "QLSupports"
            SRow = 8
            SCol = 4
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' QRSupports reuses every parameter of QLSupports.
            Range = "QRSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "QLSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "QLLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "QLRA"
                ' SCol is set to 3 again here, although it already holds 3 from the QLLA setup.
                SCol = 3

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "QLLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "QLRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' QRSuper resets SRow, SCol and ERow after the QL per-support tables.
            Range = "QRSuper"
            SRow = 7
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "QRLA"
            SRow = 5
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "QRRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "QRLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "QRRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            cbPrint_17.CheckState = False

        End If

        ' cbPrint_18 gates FRACTIONS and FRACTIONS2 and is cleared only after the second sheet.
        ' Neither sheet has a PrintTitle branch, and ERow 81 is a fixed value independent of the
        ' span layout.
        If cbPrint_18.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing FRACTIONS Sheet.........please wait"
            ws = xlBook.Worksheets("FRACTIONS")
            ws.Activate()

            Range = "FactorsStart"
            SRow = 9
            SCol = 0
            ERow = 81
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

        End If

        ' The same box leads to a second confirmation for FRACTIONS2.
        If cbPrint_18.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing FRACTIONS2 Sheet.........please wait"
            ws = xlBook.Worksheets("FRACTIONS2")
            ws.Activate()

            ' FRACTIONS2 is sent as two ranges. Both start at SRow 13 and SCol 0.
            Range = "Factors2Start"
            SRow = 13
            SCol = 0
            ERow = 32
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' Factors2Next keeps SRow 13 and SCol 0 but stops at ERow 18.
            Range = "Factors2Next"
            ERow = 18

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            cbPrint_18.CheckState = False

        End If

        ' Pedestrian loads are printed last although the box is cbPrint_16. The layout mirrors
        ' LIVE, with Section "No" throughout.
        If cbPrint_16.CheckState = Windows.Forms.CheckState.Checked Then
            ConfirmPrint(Ver)
            If Ver = "Cancel" Then Return

            Label11.Text = "Printing PED Sheet.........please wait"
            If cbPrint_20.CheckState = Windows.Forms.CheckState.Checked Then
                Const NextMain As String = "PEDESTRIAN LOADS"
                Const UL As String = ""

                PrintTitle(NextMain, UL, mytable)
            End If

            ws = xlBook.Worksheets("PED")
            ws.Activate()

            Range = "MaxPSupports"
            SRow = 10
            SCol = 3
            ERow = 4
            Section = "No"
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "MinPSupports"

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            ' PedSupportsHP starts at SRow 4, where LiveSupportsHP on LIVE uses 9.
            Range = "PedSupportsHP"
            SCol = 4
            SRow = 4

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "MaxPSuper"
            SRow = 16
            SCol = 4
            ERow = ECol
            Title = ""

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            Range = "MaxPLA"
            SRow = 14
            SCol = 3
            ERow = BSupSpan
            Title = ""
            If LeftAbut = "C" Then

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If RightAbut = "C" Then
                Range = "MaxPRA"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans > 1 And LeftPier = "C" Then
                Range = "MaxPLP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If
            If NmbrSpans = 3 And RightPier = "C" Then
                Range = "MaxPRP"

                PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)
            End If

            ' The pedestrian deflection table spans ECol rows, like the live load deflection
            ' tables.
            Range = "MaxPDef"
            SRow = 4
            SCol = 4
            ERow = ECol

            PrintTable(mytable, Range, SRow, SCol, ERow, Section, Title)

            cbPrint_16.CheckState = False

        End If

        ' Normal end: Me.Show brings the form back, the status text is cleared and the default
        ' cursor is restored.
        Me.Show()
        Label11.Text = ""
        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub

' The error handler does the same reset as the normal end, then shows Err.Number and
' Err.Description. Sheets printed before the error keep their cleared boxes, and the failing sheet
' and those after it stay ticked unless their block had already cleared the box.
PrintMsg:
        Me.Show()
        Label11.Text = ""
        Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox("Error Number " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
    End Sub
End Class
