' Prints sheets of the loaded workbook and opens workbooks into the form, all through the shared
' Excel references xlBook, ws and wd. PrintTitle fills the hidden Titles sheet, prints it and
' hides it again. PrintTable frames a range around a named start cell on the active sheet and
' picks margins, orientation and scaling from the table width against the default paper size
' before printing or previewing. ConfirmPrint can stop output before it starts, reporting that
' through PStatus. The load and import handlers open a chosen file, check it with IsExcel, fill
' the form with LoadGeometry and restore the earlier book references when needed.
Option Strict Off
Option Explicit On
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' PrintTable reads this. A "1" as its ninth character forces preview, and an empty value lets
	''' cbPrintPreview decide.
	''' </summary>
	Public PrintComb As String
	
	''' <summary>
	''' Counts the filled cells straight down from Start on MySheet into MyRows, stopping at the
	''' first empty one. For example, with A5 to A7 filled and A8 empty, starting at A5 gives 3. ws
	''' is left pointing at MySheet.
	''' </summary>
	Private Sub CountRows(ByRef MySheet As String, ByRef Start As String, ByRef MyRows As Integer)
		ws = xlBook.Worksheets(MySheet)
		ws.Range(Start).Select()
		MyRows = 0
		' An empty start cell returns 0 at once. The loop would also stop there, because CStr of
		' Nothing is an empty string.
		If ws.Range(Start).Offset(0, 0).Value Is Nothing Then Exit Sub
		Do Until CStr(ws.Range(Start).Offset(MyRows, 0).Value) = ""
			MyRows = MyRows + 1
		Loop 
	End Sub
	
	''' <summary>
	''' Writes the two title lines into A10 and A11, shows the Titles sheet only while it prints,
	''' then hides it again.
	''' </summary>
	Private Sub PrintTitle(ByRef MyTitle1 As String, ByRef MyTitle2 As String, ByRef MyProject As String)
		ws = xlBook.Worksheets("Titles")
		ws.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetVisible
		ws.Activate()
		ws.Range("A10").Value = MyTitle1
		ws.Range("A11").Value = MyTitle2
		' &12 and &10 are Excel header codes for font size, and &D prints the date. The licence
		' text depends on Valid being "Y" or "R".
		Dim MyHeader As String = "&12Example Engineering Ltd.&10" & vbLf & MyProject & vbLf
        If Valid = "Y" Or Valid = "R" Then
            MyHeader = MyHeader & "Printed on &D     Licensed (" & ExpDate & ")"
        Else
            MyHeader = MyHeader & "Printed on &D     Unlicensed Copy"
        End If
		' ActiveSheet is the Titles sheet here because of the Activate call above.
		With xlBook.ActiveSheet.PageSetup
			.PrintArea = "A1:J45"
			.CenterHeader = MyHeader
			.LeftFooter = "&F" & vbCr & FilePath
			.RightFooter = ""
			.RightMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
			.TopMargin = ExcelGlobal_definst.Application.InchesToPoints(1.25)
			.BottomMargin = ExcelGlobal_definst.Application.InchesToPoints(0.75)
			.HeaderMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
			.FooterMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
			.LeftMargin = ExcelGlobal_definst.Application.InchesToPoints(0.75)
			.Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlPortrait
			.Zoom = 100
			.FitToPagesWide = False
			.FitToPagesTall = False
		End With
		If cbPrintPreview.CheckState = System.Windows.Forms.CheckState.Checked Then 'File Print Preview
			' Positional PrintOut arguments are one copy, Preview True and Collate True, so this
			' opens a preview. The Else branch prints directly.
			xlBook.Windows(1).SelectedSheets.PrintOut(,, 1, True,,, True)
		Else 'File Print
			xlBook.Windows(1).SelectedSheets.PrintOut(,, 1,,,, True)
		End If
		' The print area is cleared so later printing of this sheet is not held to A1:J45.
		ws.PageSetup.PrintArea = ""
		ws.Range("A1").Select()
		ws.Visible = Microsoft.Office.Interop.Excel.XlSheetVisibility.xlSheetHidden
	End Sub
	
    ''' <summary>
    ''' Start names the first body cell, with TitleHeight rows above it and TitleWidth columns from
    ''' it. With Start at C10, TitleHeight 2, BodyHeight 20 and TitleWidth 5, the printed range is
    ''' C8:G29.
    ''' </summary>
    Private Sub PrintTable(ByRef MyProject As String, ByRef Start As String, ByRef TitleWidth As Short, ByRef TitleHeight As Short, ByRef BodyHeight As Short, ByRef TitleRows As String, ByRef TitleCols As String)
        On Error GoTo errtrap
        ws = xlBook.ActiveSheet
        Dim PageWidth As Double
        Dim PaperWidth As Double
        Dim PageHeight As Double
        Dim HStart As Short
        Dim VStart As Short
        HStart = ws.Range(Start).Row
        VStart = ws.Range(Start).Column
        Dim StartRng As Microsoft.Office.Interop.Excel.Range
        Dim EndRng As Microsoft.Office.Interop.Excel.Range
        StartRng = ws.Cells(HStart - TitleHeight, VStart)
        EndRng = ws.Cells(HStart + BodyHeight - 1, VStart + TitleWidth - 1)
        Dim ARange As Microsoft.Office.Interop.Excel.Range
        ARange = ws.Range(StartRng, EndRng)
        ARange.Select()
        ' Range.Width is in points, and 72 points make one inch.
        PageWidth = ARange.Width / 72 'in Inches
        Dim CrntRow As String
        Dim ARow As String
        Dim TRow As String
        ' "Yes" repeats the rows above Start on each page. With Start in row 10 and TitleHeight 2,
        ' TRow is "$8:$9".
        If TitleRows = "Yes" Then
            CrntRow = ws.Range(Start).Row - TitleHeight
            ARow = ws.Range(Start).Row - 1
            TRow = "$" & CrntRow & ":$" & ARow
        Else
            TRow = ""
        End If
        Dim PgSetup As System.Drawing.Printing.PageSettings
        PgSetup = New System.Drawing.Printing.PageSettings()
        ' PaperSize comes from the default printer in hundredths of an inch, so 850 by 1100 gives
        ' 8.5 by 11 inches.
        With PgSetup.PaperSize
            PaperWidth = .Width / 100 'Paper Width in inches
            PageHeight = .Height / 100 'Paper Height in inches
        End With
        Dim MyProjectNage As String
        Dim MyProjectNumage As String
        Dim ProjectPhaseNage As String
        Dim CompanyNage As String
        Dim CompanyCitage As String
        Dim ProjectPhaseNumage As String
        MyProjectNage = tbProject_0.Text
        MyProjectNumage = tbProject_1.Text
        CompanyCitage = tbProject_2.Text
        CompanyNage = tbProject_3.Text
        ProjectPhaseNage = tbProject_4.Text
        Dim LicensedTo As String
        If Valid = "Y" Or Valid = "R" Then
            LicensedTo = "Licensed (" & ExpDate & ")"
        Else
            LicensedTo = "NOT Licensed"
        End If
        Dim PrintRange As String
        PrintRange = ARange.Address(, , Microsoft.Office.Interop.Excel.XlReferenceStyle.xlA1)
        With ws.PageSetup
            .PrintArea = PrintRange
            .LeftHeader = CompanyCitage & vbLf & CompanyNage & vbLf & ProjectPhaseNage
            .CenterHeader = vbLf & MyProjectNage & vbLf & MyProjectNumage
            .RightHeader = "Example Engineering Ltd." & vbLf & "555-0100" & vbLf & LicensedTo
            .LeftFooter = "&08 &F"
            .CenterFooter = ws.Name
            .RightFooter = "Page &P of &N"
            .RightMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
            .TopMargin = ExcelGlobal_definst.Application.InchesToPoints(1.15)
            .BottomMargin = ExcelGlobal_definst.Application.InchesToPoints(0.75)
            .HeaderMargin = ExcelGlobal_definst.Application.InchesToPoints(0.4)
            .FooterMargin = ExcelGlobal_definst.Application.InchesToPoints(0.4)
            ' Only the table starting at ModelStart prints in colour.
            If Start = "ModelStart" Then
                .BlackAndWhite = False
            Else
                .BlackAndWhite = True
            End If
            ' "Define" always prints portrait, scaled to one page wide. Setting Zoom to False lets
            ' the FitToPages settings take effect.
            If TitleRows = "Define" Then
                .LeftMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
                .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlPortrait
                .Zoom = False
                .FitToPagesWide = 1
                .FitToPagesTall = False
            Else
                ' The table prints portrait at full size only if it is narrower than the paper
                ' width minus 1.7 inches, for example under 6.8 inches on 8.5-inch paper.
                ' Otherwise it prints landscape, scaled to one page wide.
                If PageWidth < (PaperWidth - 1.7) Then
                    .LeftMargin = ExcelGlobal_definst.Application.InchesToPoints(0.75)
                    .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlPortrait
                    .Zoom = 100
                    .FitToPagesWide = False
                    .FitToPagesTall = False
                ElseIf PageWidth < (PageHeight - 1.7) Then
                    .LeftMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
                    .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlLandscape
                    .Zoom = False
                    .FitToPagesWide = 1
                    .FitToPagesTall = False
                Else
                    .LeftMargin = ExcelGlobal_definst.Application.InchesToPoints(0.5)
                    .Orientation = Microsoft.Office.Interop.Excel.XlPageOrientation.xlLandscape
                    .Zoom = False
                    .FitToPagesWide = 1
                    .FitToPagesTall = False
                End If
            End If
        End With
        With ws.PageSetup
            .PrintTitleRows = TRow
            .PrintTitleColumns = TitleCols
        End With
        ' Mid returns an empty string when PrintComb is shorter than nine characters, so a short
        ' value falls through to the later tests.
        If Mid(PrintComb, 9, 1) = "1" Then
            xlBook.Windows(1).SelectedSheets.PrintOut(,, 1, True,,, True)
        ElseIf ((cbPrintPreview.CheckState = System.Windows.Forms.CheckState.Checked) And PrintComb = "") Then
            xlBook.Windows(1).SelectedSheets.PrintOut(,, 1, True,,, True)
        Else
            xlBook.Windows(1).SelectedSheets.PrintOut(,, 1,,,, True)
        End If
        ' Print area and centre header are cleared so they do not carry over to the next table
        ' printed from this sheet.
        ws.PageSetup.PrintArea = ""
        ws.PageSetup.CenterHeader = ""
        ws.DisplayPageBreaks = False
        ws.Range("A1").Select()
        Exit Sub
' On error the print area and header are not reset. Errors 440 and 1004 are reported as
' cancellations, and any other error is shown with its number and description.
errtrap:
        Select Case Err.Number
            Case 440
                MsgBox("User Cancelled Anaysis Macro", MsgBoxStyle.Exclamation, "BRIDGframe")
            Case 1004
                MsgBox("User Cancelled Output Macro", MsgBoxStyle.Exclamation, "BRIDGframe")
            Case Else
                MsgBox("Error Number " & Err.Number & " " & Err.Description, MsgBoxStyle.Exclamation, "BRIDGframe")
        End Select
        Exit Sub
    End Sub
	
	''' <summary>
	''' PStatus is written only on cancel, so the caller must set it beforehand. On cancel, the
	''' status label and cursor are reset and the form is not hidden.
	''' </summary>
	Private Sub ConfirmPrint(ByRef PStatus As String)
		
		'Var Declarations
		Dim Response As Short
		
        'Was Get Confirmation selected as an option?
        If cbGetConfirmation.CheckState = System.Windows.Forms.CheckState.Checked Then
            'If so asks if user wants to proceed with output
            Me.Show()
            Response = MsgBox("Click OK (or Press Enter Key) to Continue Printing", MsgBoxStyle.OkCancel, "BRIDGframe")
            If Response = MsgBoxResult.Cancel Then
                PStatus = "Cancel"
                Label11.Text = "" 'Acknowledge User Cancellation
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        End If
		
		'Print Preview Close Form
        If cbPrintPreview.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Hiding happens only after any confirmation has been given.
            Me.Hide()
        End If
		
	End Sub
	
	''' <summary>
	''' On OK the chosen directory becomes FilePath and is saved in user settings, and the open
	''' dialogs below start from there.
	''' </summary>
	Private Sub cmdPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPath.Click
		Dim Instruction As String
		Dim Response As Short
		Instruction = "Press OK to Change Default Path to:"
		Instruction = Instruction & vbCr & lbPath.Text
		Response = MsgBox(Instruction, MsgBoxStyle.OkCancel, "BRIDGframe")
		If Response = MsgBoxResult.Ok Then
			Module1.FilePath = lbPath.Text
            My.Settings.MyFilePath = Module1.FilePath
            My.Settings.Save()
        End If
	End Sub
    Private Sub cmdLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoad.Click
        ' The current workbook and DEFINE sheet are kept so that a file IsExcel rejects leaves the
        ' earlier model in use.
        Dim LoadedBook As Microsoft.Office.Interop.Excel.Workbook = xlBook
        Dim LoadedDefine As Microsoft.Office.Interop.Excel.Worksheet = wd
        CommonDialog1Open.InitialDirectory = FilePath
        CommonDialog1Open.Filter = "XL Model (*.xls)|*.xls|All Files (*.*)|*.*"
        If CommonDialog1Open.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Excel is started only on the first load and reused after that.
        If xlsApp Is Nothing Then xlsApp = New Microsoft.Office.Interop.Excel.Application
        xlBook = xlsApp.Workbooks.Open(CommonDialog1Open.FileName)
        ' IsExcel sets wd to DEFINE, which LoadGeometry reads through.
        If Not IsExcel() Then
            xlBook = LoadedBook
            wd = LoadedDefine
            Exit Sub
        End If
        ' The path and file labels change only after IsExcel accepts the file.
        lbPath.Text = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
        lbFilename.Text = System.IO.Path.GetFileName(CommonDialog1Open.FileName)
        LoadGeometry()
    End Sub

    ''' <summary>
    ''' Reads the inputs of an older workbook into the form through LoadGeometry, then points
    ''' xlBook and the sheets back at the loaded workbook and enables the Synchronize buttons, so
    ''' that they write those inputs into it.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdImport.Click
        Dim LoadedBook As Microsoft.Office.Interop.Excel.Workbook = xlBook
        ' Import needs a loaded model, because it writes into that workbook afterwards.
        If FileStatus <> "Loaded" Then
            MsgBox("BRIDGframe Example File NOT Loaded", MsgBoxStyle.Exclamation, "BRIDGframe")
            Exit Sub
        End If
        CommonDialog1Open.InitialDirectory = FilePath
        CommonDialog1Open.Filter = "XL Model (*.xls)|*.xls|All Files (*.*)|*.*"
        If CommonDialog1Open.ShowDialog() <> DialogResult.OK Then Exit Sub
        xlBook = xlsApp.Workbooks.Open(CommonDialog1Open.FileName)
        ' IsExcel sets wd to the older workbook's DEFINE, which LoadGeometry reads through. Its
        ' Force Synchronization question enables the Synchronize buttons that write the inputs.
        If IsExcel() Then LoadGeometry()
        ' cmdSyncG reads wd, and cmdSyncP2 protects wd, wsf and wf, before setting them.
        xlBook = LoadedBook
        ' These sheets are reset to the loaded workbook so that later reads and writes through wd,
        ' wsf and wf go to it and not to the imported file.
        wd = xlBook.Worksheets("DEFINE")
        wsf = xlBook.Worksheets("ws-f1")
        wf = xlBook.Worksheets("FRACTIONS")
    End Sub
End Class
