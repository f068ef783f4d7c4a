' Fills the form's member-property boxes for one span and member from named ranges on the DEFINE
' and define2 worksheets of an open Excel workbook. LoadProperties checks FileStatus, raises
' Loading, blanks every field, then reads the chosen span's named ranges, shifting per-member
' values Member - 1 columns to the right. Which boxes get filled depends on each box's Visible
' state and on the first and last letters of lbComboType.Text, so visibility must be set before
' the call. It finishes by matching CurrentSection against MemberSections for spans 1 to 3,
' clearing Loading and focusing SSTab1.
Option Explicit On
Imports Microsoft.VisualBasic.FileIO
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must equal "Loaded" exactly for LoadProperties to read anything; any other value shows a
    ''' warning and leaves the form untouched.
    ''' </summary>
    Public FileStatus As String
    ''' <summary>
    ''' Set True while LoadProperties writes into the controls and back to False once all values are
    ''' in place.
    ''' </summary>
    Public Loading As Boolean
    ''' <summary>
    ''' Compared with "Ends"; together with a "Tapered" span profile it decides whether the haunch
    ''' length field is shown.
    ''' </summary>
    Public MemberText As String
    ''' <summary>
    ''' Holds the "define2" sheet, which here supplies only the EsSpan values.
    ''' </summary>
    Public wd2 As Excel.Worksheet
#Region " Load member properties "
    ''' <summary>
    ''' Span picks the set of named ranges ending in 1, 2 or 3; any other value skips every read and
    ''' leaves the fields blank. Member is 1-based, so Member 1 reads the named cell itself and
    ''' Member 3 reads two columns to its right.
    ''' </summary>
    Private Sub LoadProperties(ByRef Span As Short, ByRef Member As Short)
        'Load Span  Member properties
        Dim Matt(3) As Boolean, spanCtr As Short, ctr As Short
        If FileStatus <> "Loaded" Then MsgBox("File Not Loaded", MsgBoxStyle.Exclamation, "BRIDGframe") : Exit Sub
        Dim comType As String
        comType = lbComboType.Text
        Loading = True
        wd = xlBook.Worksheets("DEFINE")
        wd2 = xlBook.Worksheets("define2")
        wd.Activate()

        ' Clearing first keeps hidden or skipped boxes from showing values left over from a
        ' previously loaded member.
        tbGG8.Text = ""
        comboSS.Text = ""
        tbGG_1.Text = ""
        tbGG_2.Text = ""
        tbGG_3.Text = ""
        tbGG_4.Text = ""
        tbGG_5.Text = ""
        tbGG_6.Text = ""
        tbGG_7.Text = ""
        tbSG2.Text = ""
        tbSG1.Text = ""
        tbSG4.Text = ""
        tbSG7.Text = ""
        tbSG8.Text = ""
        tbSG9.Text = ""

        ' The haunch label and box start hidden; only the tapered-ends case below shows them.
        lbGG13.Visible = False
        tbSG9.Visible = False

        If Span = 1 Then
            ' Boxes are filled only while visible, so hidden ones stay blank.
            If tbGG8.Visible = True Then tbGG8.Text = wd.Range("GirderCount1").Value
            comboSS.Text = wd.Range("GirderName1").Offset(0, Member - 1).Value
            ' Uses Text, the cell as displayed with its formatting, where most other reads use
            ' Value.
            tbGG_1.Text = wd.Range("SuperDepth1").Offset(0, Member - 1).Text
            lbGG13.Visible = False
            tbSG9.Visible = False
            ' A combo type ending in "A" takes the haunch branch instead of reading the area, so
            ' tbGG_2 stays blank for those types.
            If Strings.Right(comType, 1) = "A" Then
                If MemberText = "Ends" And tbProfile1.Text = "Tapered" Then
                    lbGG13.Visible = True
                    tbSG9.Text = wd.Range("S1HaunchL").Value
                    tbSG9.Visible = True
                End If
            Else
                If tbGG_2.Visible = True Then tbGG_2.Text = wd.Range("G1Area1").Offset(0, Member - 1).Value
            End If
            If tbGG_3.Visible = True Then tbGG_3.Text = wd.Range("_GMI1").Offset(0, Member - 1).Value
            If tbGG_4.Visible = True Then tbGG_4.Text = wd.Range("_Gyb1").Offset(0, Member - 1).Value
            ' A combo type starting with "C" reads class, density and the CGTrans value from
            ' DEFINE; any other type puts the EsSpan value in tbGG_5 instead.
            If Strings.Left(lbComboType.Text, 1) = "C" Then
                If tbGG_5.Visible = True Then tbGG_5.Text = wd.Range("ClassC1").Value
                If tbGG_6.Visible = True Then tbGG_6.Text = wd.Range("CGDen1").Value
                If tbGG_7.Visible = True Then tbGG_7.Text = wd.Range("CGTrans1").Value
            Else
                If tbGG_5.Visible = True Then
                    ' An empty EsSpan cell falls back to "200000", so tbGG_5 is never left blank
                    ' in this branch.
                    If wd2.Range("EsSpan1").Text = "" Then
                        tbGG_5.Text = "200000"
                    Else
                        tbGG_5.Text = wd2.Range("EsSpan1").Value
                    End If
                End If
            End If
            If tbSG2.Visible = True Then tbSG2.Text = wd.Range("DWidthB1").Value
            ' Filled whether or not the box is visible, unlike its neighbours.
            tbSG1.Text = wd.Range("SuperW1").Value
            If tbSG4.Visible = True Then tbSG4.Text = wd.Range("SDepth1").Value
            If tbSG7.Visible = True Then tbSG7.Text = wd.Range("ClassCD1").Value
            If tbSG8.Visible = True Then tbSG8.Text = wd.Range("CDDen1").Value
        ElseIf Span = 2 Then
            If tbGG8.Visible = True Then tbGG8.Text = wd.Range("GirderCount2").Value
            comboSS.Text = wd.Range("GirderName2").Offset(0, Member - 1).Value
            tbGG_1.Text = wd.Range("SuperDepth2").Offset(0, Member - 1).Text
            If Strings.Right(comType, 1) = "A" Then
                If MemberText = "Ends" And tbProfile2.Text = "Tapered" Then
                    lbGG13.Visible = True
                    tbSG9.Text = wd.Range("S2HaunchL").Value
                    tbSG9.Visible = True
                End If
            Else
                If tbGG_2.Visible = True Then tbGG_2.Text = wd.Range("G1Area2").Offset(0, Member - 1).Value
            End If
            If tbGG_3.Visible = True Then tbGG_3.Text = wd.Range("_GMI2").Offset(0, Member - 1).Value
            If tbGG_4.Visible = True Then tbGG_4.Text = wd.Range("_Gyb2").Offset(0, Member - 1).Value
            If Strings.Left(lbComboType.Text, 1) = "C" Then
                If tbGG_5.Visible = True Then tbGG_5.Text = wd.Range("ClassC2").Value
                If tbGG_6.Visible = True Then tbGG_6.Text = wd.Range("CGDen2").Value
                If tbGG_7.Visible = True Then tbGG_7.Text = wd.Range("CGTrans2").Value
            Else
                If tbGG_5.Visible = True Then
                    If wd2.Range("EsSpan2").Text = "" Then
                        tbGG_5.Text = "200000"
                    Else
                        tbGG_5.Text = wd2.Range("EsSpan2").Value
                    End If
                End If
            End If
            If tbSG2.Visible = True Then tbSG2.Text = wd.Range("DWidthB2").Value
            tbSG1.Text = wd.Range("SuperW2").Value
            If tbSG4.Visible = True Then tbSG4.Text = wd.Range("SDepth2").Value
            If tbSG7.Visible = True Then tbSG7.Text = wd.Range("ClassCD2").Value
            If tbSG8.Visible = True Then tbSG8.Text = wd.Range("CDDen2").Value
        ElseIf Span = 3 Then
            If tbGG8.Visible = True Then tbGG8.Text = wd.Range("GirderCount3").Value
            comboSS.Text = wd.Range("GirderName3").Offset(0, Member - 1).Value
            tbGG_1.Text = wd.Range("SuperDepth3").Offset(0, Member - 1).Text
            If Strings.Right(comType, 1) = "A" Then
                If MemberText = "Ends" And tbProfile3.Text = "Tapered" Then
                    lbGG13.Visible = True
                    tbSG9.Text = wd.Range("S3HaunchL").Value
                    tbSG9.Visible = True
                End If
            Else
                If tbGG_2.Visible = True Then tbGG_2.Text = wd.Range("G1Area3").Offset(0, Member - 1).Value
            End If
            If tbGG_3.Visible = True Then tbGG_3.Text = wd.Range("_GMI3").Offset(0, Member - 1).Value
            If tbGG_4.Visible = True Then tbGG_4.Text = wd.Range("_Gyb3").Offset(0, Member - 1).Value
            If Strings.Left(lbComboType.Text, 1) = "C" Then
                If tbGG_5.Visible = True Then tbGG_5.Text = wd.Range("ClassC3").Value
                If tbGG_6.Visible = True Then tbGG_6.Text = wd.Range("CGDen3").Value
                If tbGG_7.Visible = True Then tbGG_7.Text = wd.Range("CGTrans3").Value
            Else
                If tbGG_5.Visible = True Then
                    If wd2.Range("EsSpan3").Text = "" Then
                        tbGG_5.Text = "200000"
                    Else
                        tbGG_5.Text = wd2.Range("EsSpan3").Value
                    End If
                End If
            End If
            If tbSG2.Visible = True Then tbSG2.Text = wd.Range("DWidthB3").Value
            tbSG1.Text = wd.Range("SuperW3").Value
            If tbSG4.Visible = True Then tbSG4.Text = wd.Range("SDepth3").Value
            If tbSG7.Visible = True Then tbSG7.Text = wd.Range("ClassCD3").Value
            If tbSG8.Visible = True Then tbSG8.Text = wd.Range("CDDen3").Value
        End If
        ' For each span, Matt(span) becomes True when CurrentSection equals any of the seven
        ' entries MemberSections(span, 1 to 7); element 0 is never set.
        For spanCtr = 1 To 3
            Matt(spanCtr) = False
            For ctr = 1 To 7
                If CurrentSection = MemberSections(spanCtr, ctr) Then Matt(spanCtr) = True
            Next
        Next
        ' Loading drops only after every field has been written, then focus returns to the tab
        ' control.
        Loading = False
        SSTab1.Focus()
    End Sub
#End Region
End Class
