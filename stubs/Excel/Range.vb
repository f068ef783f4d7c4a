' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' Range is a rectangle of cells on one sheet: its top-left cell and its size.

Imports System.Globalization

Public Class Range
    Private Const ColumnWidth As Double = 48 ' points, one fixed width for every column

    Private ReadOnly Sheet As Worksheet
    Public ReadOnly Property Row As Integer
    Public ReadOnly Property Column As Integer
    Friend ReadOnly Property RowCount As Integer
    Friend ReadOnly Property ColumnCount As Integer

    ' A rectangle off the sheet gives Err.Number 1004, as in Excel.
    Friend Sub New(owner As Worksheet, topRow As Integer, leftColumn As Integer, rows As Integer, columns As Integer)
        If topRow < 1 OrElse leftColumn < 1 OrElse topRow + rows - 1 > Worksheet.MaxRows OrElse leftColumn + columns - 1 > Worksheet.MaxColumns Then
            Throw Worksheet.RangeError("The range is off the sheet " & owner.Name)
        End If
        Sheet = owner
        Row = topRow
        Column = leftColumn
        RowCount = rows
        ColumnCount = columns
    End Sub

    ' Reading gives the top-left cell's value (Nothing when empty); setting fills every cell.
    Public Property Value As Object
        Get
            Return Sheet.GetCell(Row, Column)
        End Get
        Set(newValue As Object)
            If TypeOf newValue Is Range Then newValue = DirectCast(newValue, Range).Value
            For r As Integer = Row To Row + RowCount - 1
                For c As Integer = Column To Column + ColumnCount - 1
                    Sheet.SetCell(r, c, newValue)
                Next
            Next
        End Set
    End Property

    Public WriteOnly Property Value2 As Object
        Set(newValue As Object)
            Value = newValue
        End Set
    End Property

    Public ReadOnly Property Text As String
        Get
            Return TextOf(Value)
        End Get
    End Property

    ' The value as General format shows it: "" when empty, numbers in the invariant culture.
    Friend Shared Function TextOf(value As Object) As String
        If value Is Nothing Then Return ""
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Public Function Offset(Optional RowOffset As Integer = 0, Optional ColumnOffset As Integer = 0) As Range
        Return New Range(Sheet, Row + RowOffset, Column + ColumnOffset, RowCount, ColumnCount)
    End Function

    ' One cell counted from the top-left one (1, 1), possibly past the rectangle; setting it
    ' writes that cell's value, as in wd.Range("X")(1, 3) = "".
    Default Public Property Item(RowIndex As Integer, ColumnIndex As Integer) As Object
        Get
            Return New Range(Sheet, Row + RowIndex - 1, Column + ColumnIndex - 1, 1, 1)
        End Get
        Set(newValue As Object)
            Dim cell As New Range(Sheet, Row + RowIndex - 1, Column + ColumnIndex - 1, 1, 1)
            cell.Value = newValue
        End Set
    End Property

    ' "$A$1" or "$C$5:$J$45"; only the A1 reference style is written.
    Public Function Address(Optional RowAbsolute As Boolean = True, Optional ColumnAbsolute As Boolean = True,
                            Optional ReferenceStyle As XlReferenceStyle = XlReferenceStyle.xlA1) As String
        Dim topLeft As String = CellAddress(Row, Column, RowAbsolute, ColumnAbsolute)
        If RowCount = 1 AndAlso ColumnCount = 1 Then Return topLeft
        Return topLeft & ":" & CellAddress(Row + RowCount - 1, Column + ColumnCount - 1, RowAbsolute, ColumnAbsolute)
    End Function

    Private Shared Function CellAddress(r As Integer, c As Integer, rowAbsolute As Boolean, columnAbsolute As Boolean) As String
        Dim letters As String = ""
        While c > 0
            letters = ChrW(AscW("A"c) + (c - 1) Mod 26) & letters
            c = (c - 1) \ 26
        End While
        Return If(columnAbsolute, "$", "") & letters & If(rowAbsolute, "$", "") & r.ToString(CultureInfo.InvariantCulture)
    End Function

    Public ReadOnly Property Width As Double
        Get
            Return ColumnCount * ColumnWidth
        End Get
    End Property

    Public Sub [Select]()
        Sheet.Activate()
    End Sub

    Public Sub Activate()
        Sheet.Activate()
    End Sub
End Class
