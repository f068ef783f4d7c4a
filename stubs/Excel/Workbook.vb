' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' Workbook, its collection of sheets, and its one window, whose selected sheets print.

Imports System.Globalization

Public Class Workbook
    Public ReadOnly Property Application As Application
    Public ReadOnly Property Worksheets As Sheets
    Private ReadOnly MainWindow As Window

    Friend Sub New(app As Application)
        Application = app
        Worksheets = New Sheets()
        MainWindow = New Window(Me)
    End Sub

    ' The sheet last activated or selected; the first sheet when the workbook opens.
    Friend Active As Worksheet

    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            Return Active
        End Get
    End Property

    Public Sub Activate()
        Application.ActiveBook = Me
    End Sub

    Public ReadOnly Property Windows(Index As Integer) As Window
        Get
            If Index <> 1 Then Throw New IndexOutOfRangeException("The workbook has one window.")
            Return MainWindow
        End Get
    End Property

    Friend Function AddSheet(name As String) As Worksheet
        Dim sheet As New Worksheet(Me, name)
        Worksheets.List.Add(sheet)
        If Active Is Nothing Then Active = sheet
        Return sheet
    End Function
End Class

Public Class Window
    Private ReadOnly Book As Workbook
    Public Property Visible As Boolean = True

    Friend Sub New(owner As Workbook)
        Book = owner
    End Sub

    ' The selected sheet is the active one (Activate and Select both make a sheet active).
    Public ReadOnly Property SelectedSheets As Sheets
        Get
            Dim selected As New Sheets()
            selected.List.Add(Book.ActiveSheet)
            Return selected
        End Get
    End Property
End Class

Public Class Sheets
    Friend ReadOnly List As New List(Of Worksheet)

    ' A sheet by name, compared without case; a missing sheet gives Err.Number 9.
    Default Public ReadOnly Property Item(Index As Object) As Worksheet
        Get
            Dim sheet As Worksheet = Find(Convert.ToString(Index, CultureInfo.InvariantCulture))
            If sheet Is Nothing Then Throw New IndexOutOfRangeException("Subscript out of range: no sheet " & Convert.ToString(Index, CultureInfo.InvariantCulture))
            Return sheet
        End Get
    End Property

    Friend Function Find(name As String) As Worksheet
        Return List.Find(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
    End Function

    ' The print device: for each sheet, a line "<Name> Print" or "<Name> Preview", a line with the
    ' six headers and footers (left, center, right header, then footers) joined by " | " with
    ' their line breaks shown as " / ", then each row of the print area (the used cells when
    ' PrintArea is "") with the cells' Text joined by tabs.
    Public Sub PrintOut(Optional [From] As Object = Nothing, Optional [To] As Object = Nothing, Optional Copies As Object = Nothing,
                        Optional Preview As Object = Nothing, Optional ActivePrinter As Object = Nothing,
                        Optional PrintToFile As Object = Nothing, Optional Collate As Object = Nothing)
        Dim isPreview As Boolean = Preview IsNot Nothing AndAlso Convert.ToBoolean(Preview, CultureInfo.InvariantCulture)
        For Each sheet As Worksheet In List
            Dim p As PageSetup = sheet.PageSetup
            Console.Out.WriteLine(sheet.Name & If(isPreview, " Preview", " Print"))
            Dim hf As String() = {p.LeftHeader, p.CenterHeader, p.RightHeader, p.LeftFooter, p.CenterFooter, p.RightFooter}
            For i As Integer = 0 To hf.Length - 1
                hf(i) = If(hf(i), "").Replace(vbCrLf, " / ").Replace(vbCr, " / ").Replace(vbLf, " / ")
            Next
            Console.Out.WriteLine(String.Join(" | ", hf))
            Dim area As Range = If(String.IsNullOrEmpty(p.PrintArea), sheet.UsedRange(), sheet.Range(p.PrintArea))
            If area IsNot Nothing Then
                For r As Integer = 1 To area.RowCount
                    Dim texts As New List(Of String)
                    For c As Integer = 1 To area.ColumnCount
                        texts.Add(Range.TextOf(sheet.GetCell(area.Row + r - 1, area.Column + c - 1)))
                    Next
                    Console.Out.WriteLine(String.Join(vbTab, texts))
                Next
            End If
        Next
        Console.Out.Flush()
    End Sub
End Class
