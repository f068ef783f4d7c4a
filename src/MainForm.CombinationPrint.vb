' Prints selected tables from the Excel workbook's combination sheets through PrintTable, for the
' first or second combination set depending on which of two buttons was clicked. The button sets
' k, which picks between the paired sheet names and start rows for each section, and PrintComb,
' whose characters are read one by one after Dialog4 closes with OK to decide which sections
' print. The project name and number are read once from the DEFINE sheet and passed to every
' PrintTable call. Row counts for the variable-length tables come from CountRows, and the form
' stays hidden with a wait cursor until printing ends or the error handler restores it.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the combination worksheet activated for this print run, which is "COMBINATION" or
    ''' "COMBINATION2".
    ''' </summary>
    Public wc As Excel.Worksheet

    ''' <summary>
    ''' One handler serves both buttons, and the sender's control name is the only thing that tells
    ''' the two sets apart.
    ''' </summary>
    Private Sub cmdCombPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCombPrint.Click, cmdComb2Print.Click

        Dim NumSupports, NumColumns As Short
        Dim PNumberName, OK, FirstSheet As String
        Dim StartRow, StartColumn, NumRows As Short
        Dim CenterText, Avoid, SecondSheet As String
        Dim Answer, k As Short

        ' Any button other than cmdCombPrint, here cmdComb2Print, falls to the second set with k =
        ' 2.
        If CType(eventSender, System.Windows.Forms.Button).Name = "cmdCombPrint" Then
            FirstSheet = "COMBINATION"
            PrintComb = "Comb1"
            k = 1
        Else
            FirstSheet = "COMBINATION2"
            PrintComb = "Comb2"
            k = 2
        End If


        ' From here on, any runtime error, such as a sheet name missing from xlBook, jumps to
        ' SheetError. PrintComb is not cleared on that path.
        On Error GoTo SheetError
        ' Any result but OK skips all printing but still clears PrintComb.
        Answer = CShort(Dialog4.ShowDialog())

        If Answer = DialogResult.OK Then

            ' Activating the combination sheet happens before any section prints, and only after
            ' the dialog returned OK.
            wc = xlBook.Worksheets(FirstSheet)
            wc.Activate()

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' The form is hidden for the whole print run. Both the normal end and SheetError call
            ' Me.Show to bring it back.
            Me.Hide()

            NumSupports = 0
            NumColumns = 0

            wd = xlBook.Worksheets("DEFINE")
            ' The name and number are joined with eight spaces, for example "Bridge A
            ' 1234", and this single string is reused as the first argument of every PrintTable
            ' call.
            PNumberName = wd.Range("PName").Value & "        "
            PNumberName = PNumberName & wd.Range("PNumber").Value

            OK = "OK"

            '*********************************************************************************
            '==> LOADING COMBINATION FACTOR
            '*********************************************************************************

            If Mid(PrintComb, 1, 1) = "1" Then

                ' The factor tables have fixed sizes: set 1 prints 40 rows from row 9, and set 2
                ' prints 33 rows from row 11, both from column 0.
                If k = 1 Then
                    SecondSheet = "CombFactors"
                    StartRow = 9
                    NumRows = 40
                Else
                    SecondSheet = "Comb2Factors"
                    StartRow = 11
                    NumRows = 33
                End If

                StartColumn = 0
                CenterText = ""
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)
            End If

            '*********************************************************************************
            '==> PRINTING LOAD CASE-1
            '*********************************************************************************


            If Mid(PrintComb, 2, 1) = "1" Then

                StartRow = 12
                StartColumn = 3
                NumRows = 4
                CenterText = "No"
                Avoid = ""

                ' Set 2 splits this section over two sheets, so both are printed with identical
                ' start row, column and row count.
                If k = 1 Then
                    SecondSheet = "CombTop"
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

                Else
                    SecondSheet = "Comb2Top"
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

                    SecondSheet = "Comb2Top2"
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)
                End If

            End If

            '*********************************************************************************
            '==> PRINTING LOAD CASE-2
            '*********************************************************************************

            If Mid(PrintComb, 3, 1) = "1" Then

                ' Only the sheet and start row differ between the sets here. The column is fixed
                ' at 4 and the row count at 4.
                If k = 1 Then
                    SecondSheet = "CombTop2"
                    StartRow = 5
                Else
                    SecondSheet = "Comb2Top3"
                    StartRow = 9
                End If
                StartColumn = 4
                NumRows = 4
                CenterText = "No"
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)
            End If

            '*********************************************************************************
            '==> PRINTING SUPERSTRUCTURES
            '*********************************************************************************

            If Mid(PrintComb, 4, 1) = "1" Then

                StartColumn = 3
                CenterText = "Yes"
                Avoid = ""

                If k = 1 Then
                    SecondSheet = "CombSuper"
                    ' NumColumns starts at 0 and is passed to CountRows only while still zero, so
                    ' it is counted at most once per click, against the first combination sheet
                    ' and this section's sheet.
                    If NumColumns = 0 Then CountRows(FirstSheet, SecondSheet, NumColumns)
                    NumRows = NumColumns
                    StartRow = 15
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)
                Else
                    SecondSheet = "Comb2Super"
                    If NumColumns = 0 Then CountRows(FirstSheet, SecondSheet, NumColumns)
                    NumRows = NumColumns
                    StartRow = 13
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

                    ' Comb2Superb reuses the row count and start row 13 just computed for
                    ' Comb2Super without recounting.
                    SecondSheet = "Comb2Superb"

                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

                End If
            End If


            '*********************************************************************************
            '==> PRINTING LONGITUDINAL ABUTMENTS AND BENTS
            '*********************************************************************************

            If Mid(PrintComb, 5, 1) = "1" Then

                If k = 1 Then
                    SecondSheet = "CombLA"
                    StartRow = 8
                Else
                    SecondSheet = "Comb2LA"
                    StartRow = 14
                End If
                StartColumn = 3
                ' The four support sections, LA, RA, LP and RP, share NumSupports. Whichever of
                ' them prints first does the counting with its own sheet, and the rest reuse that
                ' number. For example, if LA and RP are both selected, RP prints as many rows as
                ' were counted for LA.
                If NumSupports = 0 Then CountRows(FirstSheet, SecondSheet, NumSupports)
                NumRows = NumSupports
                CenterText = "Yes"
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

            End If

            '*********************************************************************************
            '==> PRINTING RIGHT ABUTMENTS AND BENTS
            '*********************************************************************************

            If Mid(PrintComb, 6, 1) = "1" Then

                If k = 1 Then
                    SecondSheet = "CombRA"
                    StartRow = 8
                Else
                    SecondSheet = "Comb2RA"
                    StartRow = 14
                End If
                StartColumn = 3
                If NumSupports = 0 Then CountRows(FirstSheet, SecondSheet, NumSupports)
                NumRows = NumSupports
                CenterText = "Yes"
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

            End If

            '*********************************************************************************
            '==> PRINTING LEFT PIERS
            '*********************************************************************************

            If Mid(PrintComb, 7, 1) = "1" Then

                If k = 1 Then
                    SecondSheet = "CombLP"
                    StartRow = 8
                Else
                    SecondSheet = "Comb2LP"
                    StartRow = 14
                End If
                StartColumn = 3
                If NumSupports = 0 Then CountRows(FirstSheet, SecondSheet, NumSupports)
                NumRows = NumSupports
                CenterText = "Yes"
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

            End If

            '*********************************************************************************
            '==> PRINTING RIGHT PIERS
            '*********************************************************************************

            If Mid(PrintComb, 8, 1) = "1" Then

                If k = 1 Then
                    SecondSheet = "CombRP"
                    StartRow = 8
                Else
                    SecondSheet = "Comb2RP"
                    StartRow = 14
                End If
                StartColumn = 3
                If NumSupports = 0 Then CountRows(FirstSheet, SecondSheet, NumSupports)
                NumRows = NumSupports
                CenterText = "Yes"
                Avoid = ""

                PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)

            End If

            '*********************************************************************************
            '==> PRINTING COMB2 PILE VALUES
            '*********************************************************************************

            If Mid(PrintComb, 10, 1) = "1" Then

                ' Character 9 of PrintComb is never tested. Character 10 selects the pile table,
                ' which is fixed at 23 rows from row 10, column 10.
                StartRow = 10
                StartColumn = 10
                NumRows = 23
                CenterText = "No"
                Avoid = ""

                ' Set 1 has no pile sheet, so selecting this section there shows a message and
                ' prints nothing.
                If k = 1 Then
                    MsgBox("Only Available for Combinations 2", MsgBoxStyle.Information, "BRIDGframe")
                Else
                    SecondSheet = "Comb2Piles"
                    PrintTable(PNumberName, SecondSheet, StartRow, StartColumn, NumRows, CenterText, Avoid)
                End If
            End If

            ' Visibility and the default cursor are restored only after every selected section has
            ' been sent to PrintTable.
            Me.Show()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End If

        ' Reached whether or not the dialog returned OK, so the next click starts from an empty
        ' selection.
        PrintComb = ""

        Exit Sub

' The form and cursor are restored before the message box, so the error is shown over the visible
' form. The handler then ends the Sub.
SheetError:
        Me.Show()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox("Error Number " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")

    End Sub

End Class
