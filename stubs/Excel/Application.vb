' A stand-in for Excel written for BRIDGframe from its callers in src/; it is not Excel's interop.
' Application opens workbooks from the text form (Workbooks.vb) and records macro runs. Of a macro it
' applies only the one effect the program reads back: Define.OutputResults sets the active workbook's
' DEFINE!ResultsStatus to "Filled", Define.BlankResults sets it to "Cleared".

Imports System.Globalization

Public Class Application
    Public Property Visible As Boolean = False
    Public Property ScreenUpdating As Boolean = True
    Public ReadOnly Property Workbooks As Workbooks

    ' The workbook last opened or activated.
    Friend ActiveBook As Workbook

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    ' The workbook's VBA macros are not rebuilt: one line names the macro and its arguments,
    ' e.g. "Run Define.OutputResults(1)" or "Run Define.MSDLoads()", and nothing else changes but
    ' ResultsStatus.
    Public Function Run(Macro As Object, ParamArray Args() As Object) As Object
        Dim parts As New List(Of String)
        For Each a As Object In Args
            parts.Add(Convert.ToString(a, CultureInfo.InvariantCulture))
        Next
        Console.Out.WriteLine("Run " & Convert.ToString(Macro, CultureInfo.InvariantCulture) & "(" & String.Join(", ", parts) & ")")
        Console.Out.Flush()
        Select Case Convert.ToString(Macro, CultureInfo.InvariantCulture)
            Case "Define.OutputResults"
                ActiveBook.Worksheets("DEFINE").Range("ResultsStatus").Value = "Filled"
            Case "Define.BlankResults"
                ActiveBook.Worksheets("DEFINE").Range("ResultsStatus").Value = "Cleared"
        End Select
        Return Nothing
    End Function

    Public Function InchesToPoints(Inches As Double) As Double
        Return Inches * 72
    End Function
End Class

' Global gives the one shared Application (New Excel.Global, then .Application).
Public Class [Global]
    Private Shared ReadOnly SharedApplication As New Application()

    Public ReadOnly Property Application As Application
        Get
            Return SharedApplication
        End Get
    End Property
End Class
