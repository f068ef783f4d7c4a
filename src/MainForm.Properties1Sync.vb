' Clears per-member columns of span-specific named ranges, shows a sync error message, and starts
' the sync when the cmdSyncP1 button is clicked. BlankSpan reads the shared MemberSections array
' to decide which of columns 1 to 7 to empty in each range reached through wd.Range. With Option
' Strict Off, the indexing on wd.Range(...) is late-bound and resolved at run time. SynchP1Error
' always returns True, so its result can be stored directly as an error flag.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

#Region "SyncP1"
    ''' <summary>
    ''' Clears a column when MemberSections(Span, x) is zero or x equals Member. For example, with
    ''' MemberSections(1, 1..7) = 5, 3, 0, 0, 0, 0, 0 and Member = 2, columns 2 to 7 are cleared and
    ''' column 1 keeps its values. A Span other than 1, 2 or 3 changes nothing, and a Member outside
    ''' 1 to 7 clears only the zero columns.
    ''' </summary>
    Private Sub BlankSpan(ByVal Span As Short, ByVal Member As Short)
        Dim x As Short
        If Span = 1 Then
            For x = 1 To 7
                ' Or evaluates both tests, which is harmless here because neither test has side
                ' effects.
                If MemberSections(1, x) = 0 Or x = Member Then
                    ' (1, x) addresses row 1, column x inside each named range, and assigning an
                    ' empty string empties that cell. The 23 names in this block must all exist,
                    ' or the late-bound call fails at run time.
                    wd.Range("SectionNumber1")(1, x) = ""
                    wd.Range("GirderName1")(1, x) = ""
                    wd.Range("SuperDepth1")(1, x) = ""
                    wd.Range("MemberLen1")(1, x) = ""
                    wd.Range("G1Area1")(1, x) = ""
                    wd.Range("_GMI1")(1, x) = ""
                    wd.Range("_Gyb1")(1, x) = ""
                    wd.Range("Span1I")(1, x) = ""
                    wd.Range("Span1I3n")(1, x) = ""
                    wd.Range("GArea1")(1, x) = ""
                    wd.Range("SuperA1")(1, x) = ""
                    wd.Range("ybgG1")(1, x) = ""
                    wd.Range("ybgG1b")(1, x) = ""
                    wd.Range("YMS1")(1, x) = ""
                    wd.Range("Span1E")(1, x) = ""
                    wd.Range("SDepth1")(1, x) = ""
                    wd.Range("SuperD1")(1, x) = ""
                    wd.Range("AreaS1")(1, x) = ""
                    wd.Range("ClassC1")(1, x) = ""
                    wd.Range("CGTrans1")(1, x) = ""
                    wd.Range("CGDen1")(1, x) = ""
                    wd.Range("ClassCD1")(1, x) = ""
                    wd.Range("CDDen1")(1, x) = ""
                End If
            Next
        ElseIf Span = 2 Then
            ' Span 2 repeats the span 1 logic, using row 2 of MemberSections and the range names
            ' ending in 2.
            For x = 1 To 7
                If MemberSections(2, x) = 0 Or x = Member Then
                    wd.Range("SectionNumber2")(1, x) = ""
                    wd.Range("GirderName2")(1, x) = ""
                    wd.Range("SuperDepth2")(1, x) = ""
                    wd.Range("MemberLen2")(1, x) = ""
                    wd.Range("G1Area2")(1, x) = ""
                    wd.Range("_GMI2")(1, x) = ""
                    wd.Range("_Gyb2")(1, x) = ""
                    wd.Range("Span2I")(1, x) = ""
                    wd.Range("Span2I3n")(1, x) = ""
                    wd.Range("GArea2")(1, x) = ""
                    wd.Range("SuperA2")(1, x) = ""
                    wd.Range("ybgG2")(1, x) = ""
                    wd.Range("ybgG2b")(1, x) = ""
                    wd.Range("YMS2")(1, x) = ""
                    wd.Range("Span2E")(1, x) = ""
                    wd.Range("SDepth2")(1, x) = ""
                    wd.Range("SuperD2")(1, x) = ""
                    wd.Range("AreaS2")(1, x) = ""
                    wd.Range("ClassC2")(1, x) = ""
                    wd.Range("CGTrans2")(1, x) = ""
                    wd.Range("CGDen2")(1, x) = ""
                    wd.Range("ClassCD2")(1, x) = ""
                    wd.Range("CDDen2")(1, x) = ""
                End If
            Next
        ElseIf Span = 3 Then
            ' Span 3 repeats the same logic, using row 3 of MemberSections and the range names
            ' ending in 3.
            For x = 1 To 7
                If MemberSections(3, x) = 0 Or x = Member Then
                    wd.Range("SectionNumber3")(1, x) = ""
                    wd.Range("GirderName3")(1, x) = ""
                    wd.Range("SuperDepth3")(1, x) = ""
                    wd.Range("MemberLen3")(1, x) = ""
                    wd.Range("G1Area3")(1, x) = ""
                    wd.Range("_GMI3")(1, x) = ""
                    wd.Range("_Gyb3")(1, x) = ""
                    wd.Range("Span3I")(1, x) = ""
                    wd.Range("Span3I3n")(1, x) = ""
                    wd.Range("GArea3")(1, x) = ""
                    wd.Range("SuperA3")(1, x) = ""
                    wd.Range("ybgG3")(1, x) = ""
                    wd.Range("ybgG3b")(1, x) = ""
                    wd.Range("YMS3")(1, x) = ""
                    wd.Range("Span3E")(1, x) = ""
                    wd.Range("SDepth3")(1, x) = ""
                    wd.Range("SuperD3")(1, x) = ""
                    wd.Range("AreaS3")(1, x) = ""
                    wd.Range("ClassC3")(1, x) = ""
                    wd.Range("CGTrans3")(1, x) = ""
                    wd.Range("CGDen3")(1, x) = ""
                    wd.Range("ClassCD3")(1, x) = ""
                    wd.Range("CDDen3")(1, x) = ""
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Shows EM in a message box with an exclamation icon and a fixed title, then returns True so a
    ''' caller can write flag = SynchP1Error(text).
    ''' </summary>
    Public Function SynchP1Error(ByVal EM As String) As Boolean
        MsgBox(EM, MsgBoxStyle.Exclamation, "BRIDGframe")
        Return True
    End Function

    ''' <summary>
    ''' Does no work of its own and simply hands the click to SyncP1.
    ''' </summary>
    Private Sub cmdSyncP1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncP1.Click
        SyncP1()
    End Sub
#End Region

End Class
