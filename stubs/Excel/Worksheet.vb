' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' Worksheet holds its cells (keyed by row and column) and its names; PageSetup holds what is set.

Imports System.Globalization
Imports System.Runtime.InteropServices

Public Class Worksheet
    Friend Const MaxRows As Integer = 1048576
    Friend Const MaxColumns As Integer = 16384

    Private ReadOnly Book As Workbook
    Private ReadOnly Values As New Dictionary(Of Long, Object)
    Friend ReadOnly Names As New Dictionary(Of String, Range)(StringComparer.OrdinalIgnoreCase)

    Public ReadOnly Property Name As String
    Public Property Visible As XlSheetVisibility = XlSheetVisibility.xlSheetVisible
    Public Property DisplayPageBreaks As Boolean
    Public ReadOnly Property PageSetup As New PageSetup()
    Public ReadOnly Property ProtectContents As Boolean

    Friend Sub New(owner As Workbook, sheetName As String)
        Book = owner
        Name = sheetName
    End Sub

    ' Passwords are not checked.
    Public Sub Protect(Optional Password As Object = Nothing, Optional DrawingObjects As Object = Nothing)
        _ProtectContents = True
    End Sub

    Public Sub Unprotect(Optional Password As Object = Nothing)
        _ProtectContents = False
    End Sub

    Public Sub Activate()
        Book.Active = Me
    End Sub

    Public Sub [Select]()
        Book.Active = Me
    End Sub

    Public Function Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
        Return New Range(Me, RowIndex, ColumnIndex, 1, 1)
    End Function

    ' Cell1 is a name on this sheet (looked up first), an A1 address or a Range; with Cell2, the
    ' rectangle that holds both. Anything else gives Err.Number 1004; names are never made here.
    Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
        Dim a As Range = ToRange(Cell1)
        If Cell2 Is Nothing OrElse TypeOf Cell2 Is System.Reflection.Missing Then Return a
        Dim b As Range = ToRange(Cell2)
        Dim top As Integer = Math.Min(a.Row, b.Row), left As Integer = Math.Min(a.Column, b.Column)
        Dim bottom As Integer = Math.Max(a.Row + a.RowCount, b.Row + b.RowCount)
        Dim right As Integer = Math.Max(a.Column + a.ColumnCount, b.Column + b.ColumnCount)
        Return New Range(Me, top, left, bottom - top, right - left)
    End Function

    Private Function ToRange(cell As Object) As Range
        If TypeOf cell Is Range Then Return DirectCast(cell, Range)
        Dim text As String = Convert.ToString(cell, CultureInfo.InvariantCulture)
        Dim named As Range = Nothing
        If Names.TryGetValue(text, named) Then Return named
        Dim r1, c1, r2, c2 As Integer
        If ParseAddress(text, r1, c1, r2, c2) Then Return New Range(Me, r1, c1, r2 - r1 + 1, c2 - c1 + 1)
        Throw RangeError("No name or address '" & text & "' on sheet " & Name)
    End Function

    ' The rectangle of the filled cells, or Nothing when the sheet is empty.
    Friend Function UsedRange() As Range
        If Values.Count = 0 Then Return Nothing
        Dim top As Integer = MaxRows, left As Integer = MaxColumns, bottom As Integer = 1, right As Integer = 1
        For Each key As Long In Values.Keys
            Dim r As Integer = CInt(key \ MaxColumns) + 1, c As Integer = CInt(key Mod MaxColumns) + 1
            top = Math.Min(top, r) : bottom = Math.Max(bottom, r)
            left = Math.Min(left, c) : right = Math.Max(right, c)
        Next
        Return New Range(Me, top, left, bottom - top + 1, right - left + 1)
    End Function

    Friend Function GetCell(row As Integer, column As Integer) As Object
        Dim value As Object = Nothing
        Values.TryGetValue(CLng(row - 1) * MaxColumns + column - 1, value)
        Return value
    End Function

    ' Stores a value as Excel does: Nothing or "" empties the cell, numeric text becomes a
    ' Double, anything else is kept as given (Range.Value turns a Range into its value).
    Friend Sub SetCell(row As Integer, column As Integer, value As Object)
        Dim key As Long = CLng(row - 1) * MaxColumns + column - 1
        If TypeOf value Is String Then
            Dim number As Double
            If CStr(value) = "" Then
                value = Nothing
            ElseIf Double.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, number) AndAlso Not Double.IsNaN(number) AndAlso Not Double.IsInfinity(number) Then
                value = number
            End If
        End If
        If value Is Nothing Then Values.Remove(key) Else Values(key) = value
    End Sub

    ' Parses "K9", "$K$9" or "A1:J45" into the top-left and bottom-right cells.
    Friend Shared Function ParseAddress(text As String, ByRef r1 As Integer, ByRef c1 As Integer, ByRef r2 As Integer, ByRef c2 As Integer) As Boolean
        Dim parts As String() = text.Replace("$", "").Split(":"c)
        Dim ra, ca, rb, cb As Integer
        If parts.Length > 2 OrElse Not ParseCell(parts(0), ra, ca) Then Return False
        rb = ra : cb = ca
        If parts.Length = 2 AndAlso Not ParseCell(parts(1), rb, cb) Then Return False
        r1 = Math.Min(ra, rb) : r2 = Math.Max(ra, rb)
        c1 = Math.Min(ca, cb) : c2 = Math.Max(ca, cb)
        Return True
    End Function

    ' One cell: one to three letters up to XFD, then a row number from 1 to 1048576.
    Private Shared Function ParseCell(text As String, ByRef row As Integer, ByRef column As Integer) As Boolean
        Dim i As Integer = 0
        column = 0
        While i < text.Length AndAlso i < 3 AndAlso Char.ToUpperInvariant(text(i)) >= "A"c AndAlso Char.ToUpperInvariant(text(i)) <= "Z"c
            column = column * 26 + AscW(Char.ToUpperInvariant(text(i))) - AscW("A"c) + 1
            i += 1
        End While
        Dim digits As String = text.Substring(i)
        If i = 0 OrElse column > MaxColumns OrElse digits = "" OrElse digits.Length > 7 OrElse Not digits.All(Function(ch) ch >= "0"c AndAlso ch <= "9"c) Then Return False
        row = Integer.Parse(digits, CultureInfo.InvariantCulture)
        Return row >= 1 AndAlso row <= MaxRows
    End Function

    ' Excel's error for a bad range (HRESULT 0x800A03EC), which gives Err.Number 1004.
    Friend Shared Function RangeError(message As String) As COMException
        Return New COMException(message, &H800A03EC)
    End Function
End Class

Public Class PageSetup
    Public Property PrintArea As String = ""
    Public Property LeftHeader As String = ""
    Public Property CenterHeader As String = ""
    Public Property RightHeader As String = ""
    Public Property LeftFooter As String = ""
    Public Property CenterFooter As String = ""
    Public Property RightFooter As String = ""
    Public Property LeftMargin As Double
    Public Property RightMargin As Double
    Public Property TopMargin As Double
    Public Property BottomMargin As Double
    Public Property HeaderMargin As Double
    Public Property FooterMargin As Double
    Public Property Orientation As XlPageOrientation = XlPageOrientation.xlPortrait
    Public Property Zoom As Object = 100
    Public Property FitToPagesWide As Object = 1
    Public Property FitToPagesTall As Object = 1
    Public Property BlackAndWhite As Boolean
    Public Property PrintTitleRows As String = ""
    Public Property PrintTitleColumns As String = ""
End Class
