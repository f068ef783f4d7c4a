' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' Workbooks.Open reads a workbook from its text form. Nothing writes the file back.
'
' THE WORKBOOK TEXT FILE FORMAT
'   - UTF-8 text, one record per line. Blank lines and lines starting with "#" are ignored.
'   - A line "[Sheet Name]" starts a new worksheet (sheets in file order; the name is what is
'     between the brackets).
'   - Any other line is a cell: ADDRESS <TAB> NAMES <TAB> VALUE. ADDRESS is an A1 address of one
'     cell (e.g. K9). NAMES is empty or a comma-separated list of names that refer to that cell on
'     this sheet. VALUE is the rest of the line after the second tab (it may be empty, which leaves
'     the cell empty but still named; it may contain spaces, e.g. "    Version"); it is stored as
'     setting a value stores it (numeric text becomes a Double). Only the first two tabs split.
'   - A file that has no "[...]" line (i.e. not in this form) opens as a single sheet named after
'     the file without its extension, each line's text in column A, like Excel opening a plain
'     text file, so a program looking for its own sheets gets error 9.

Imports System.IO
Imports System.Text

Public Class Workbooks
    Private ReadOnly Owner As Application

    Friend Sub New(app As Application)
        Owner = app
    End Sub

    Public Function Open(Filename As String) As Workbook
        Dim book As New Workbook(Owner)
        Owner.ActiveBook = book
        Dim lines As String() = File.ReadAllLines(Filename, Encoding.UTF8)
        If Not lines.Any(AddressOf IsSheetLine) Then
            Dim plain As Worksheet = book.AddSheet(Path.GetFileNameWithoutExtension(Filename))
            For i As Integer = 0 To lines.Length - 1
                plain.SetCell(i + 1, 1, lines(i))
            Next
            Return book
        End If
        Dim sheet As Worksheet = Nothing
        For i As Integer = 0 To lines.Length - 1
            Dim line As String = lines(i)
            Dim where As String = Filename & " line " & (i + 1) & ": "
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            If IsSheetLine(line) Then
                Dim name As String = line.Trim()
                name = name.Substring(1, name.Length - 2)
                If book.Worksheets.Find(name) IsNot Nothing Then Throw New InvalidDataException(where & "sheet [" & name & "] appears twice")
                sheet = book.AddSheet(name)
                Continue For
            End If
            If sheet Is Nothing Then Throw New InvalidDataException(where & "a cell before the first [Sheet] line")
            Dim fields As String() = line.Split(New Char() {ControlChars.Tab}, 3)
            Dim r1, c1, r2, c2 As Integer
            If Not Worksheet.ParseAddress(fields(0), r1, c1, r2, c2) OrElse r1 <> r2 OrElse c1 <> c2 Then
                Throw New InvalidDataException(where & "'" & fields(0) & "' is not the address of one cell")
            End If
            If fields.Length > 1 Then
                For Each n As String In fields(1).Split(","c)
                    If n.Trim() = "" Then Continue For
                    If sheet.Names.ContainsKey(n.Trim()) Then Throw New InvalidDataException(where & "name " & n.Trim() & " is already on sheet " & sheet.Name)
                    sheet.Names.Add(n.Trim(), New Range(sheet, r1, c1, 1, 1))
                Next
            End If
            If fields.Length > 2 Then sheet.SetCell(r1, c1, fields(2))
        Next
        Return book
    End Function

    Private Shared Function IsSheetLine(line As String) As Boolean
        Dim t As String = line.Trim()
        Return t.Length > 2 AndAlso t.StartsWith("[") AndAlso t.EndsWith("]")
    End Function
End Class
