Imports System.Runtime.InteropServices

Imports Microsoft.Office.Interop

Imports BRIDGframe.BasicFiles
Imports BRIDGframe.GlobalTypeDefinitions.SectionTypes
Imports BRIDGframe.GlobalTypeDefinitions.PierTypes
Imports BRIDGframe.GlobalTypeDefinitions.LoadTypes
Imports BRIDGframe.gFEM

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ' Bridge Terminology

    ' Bridge
    '   ! Spans
    '   ! | ! Sections
    '   ! | ! ! Members
    '   ! | ! ! ! Seg lengths

    ' Bridge data
    '   ! NmbrSpans
    '   ! LenSpan
    '   ! NmbrSections
    '   ! NmbrMembers
    '   ! MemberLengths

    ' Current section data
    '   ! CurrentSection
    '   ! CurrentMember
    '   !
    '   ! NmbrSeg_
    '   ! LenSeg
    '   !
    '   ! LeftEndPier
    '   ! NmbrFEMelms
    '   ! FEMlen
    '   ! LengthElm
    '   ! NmbrElm

#End Region


#Region "Loadeo Module"

    Public CurrentSection As String
    Public CurrentMember As String


    Private Sub LoadMembers()
        'This routine should be called only once when BRIDGftec.xls is opened
        'Defines, for each section, the number of spans, (the spans identification), the number of members and each member variable length

        'seq: do outside of schematic
        'loop: (cada seccion)
        '   Load NmbrMembers( seccion ) compute the total number of members (the number of members for each span are different for each length)
        '   Load members length for each section and member)

        Dim i, j As Short
        Dim cntrl As System.Windows.Forms.Control
        Dim CurrentTbTag As String


        wd = xlBook.Worksheets("DEFINE")

        'Load Members length 
        For i = 1 To 7
            ' Offset -1 + i makes i = 1 read the named cell itself and then the six cells to its
            ' right. Text takes the value as displayed.
            MemberLengths(1, i) = wd.Range("MemberLen1").Offset(0, -1 + i).Text
        Next i
        For i = 1 To 7
            MemberLengths(2, i) = wd.Range("MemberLen2").Offset(0, -1 + i).Text
        Next i
        For i = 1 To 7
            MemberLengths(3, i) = wd.Range("MemberLen3").Offset(0, -1 + i).Text
        Next i

        'Load the members number and length data
        'Section 1
        NmbrMembers(1) = wd.Range("Members1").Value
        'Section 2
        NmbrMembers(2) = wd.Range("Members2").Value
        'Section 3
        NmbrMembers(3) = wd.Range("Members3").Value


        'Write the screen members number into tb's
        tbS1Members.Text = NmbrMembers(1)
        tbS2Members.Text = NmbrMembers(2)
        tbS3Members.Text = NmbrMembers(3)



        'Make visible the needed members frame textboxes
        For Each cntrl In gbMemberLengths.Controls
            If TypeOf cntrl Is System.Windows.Forms.TextBox Then
                CurrentTbTag = cntrl.Tag
                ' The tag's first character is the section (1-3) and its last is the member (1-7),
                ' so tag "23" maps to section 2, member 3.
                j = Val(Strings.Right(CurrentTbTag, 1))
                i = Val(Strings.Left(CurrentTbTag, 1))
                ' Fields beyond the section's member count are hidden, so with NmbrMembers(2) = 4
                ' the fields for members 5-7 of section 2 disappear.
                If NmbrMembers(i) < j Then
                    cntrl.Visible = False
                Else
                    cntrl.Visible = True
                    cntrl.Text = MemberLengths(i, j)
                    DirectCast(cntrl, TextBox).BorderStyle = BorderStyle.Fixed3D
                    cntrl.ForeColor = Color.Crimson
                End If
            End If
        Next cntrl

        'Load the current units of the member
        For i = 1 To 3
            For j = 1 To 7
                ' The row offset starts at j, so the named cell itself is skipped and the values
                ' are read from the rows below it, one column per section. Non-numeric text gives
                ' 0.
                MemberSections(i, j) = Val(wd.Range("MemberSections").Offset(j, i - 1).Text)
            Next j
        Next i


        'Load Slab sections profiles
        Profiles(1) = wd.Range("SlabProfile1").Text
        Profiles(2) = wd.Range("SlabProfile2").Text
        Profiles(3) = wd.Range("SlabProfile3").Text

        ' Write into tb's
        tbProfile1.Text = Profiles(1)
        tbProfile2.Text = Profiles(2)
        tbProfile3.Text = Profiles(3)

        ' Initialize the current section and member

        CurrentSection = 0
        CurrentMember = ""

        tbCurrentSection.Text = ""
        lbComboType.Text = ""


        ' Initialize all the post_properties variables 
        For i = 1 To 3
            For j = 1 To 7
                ' Every section and member flag is set back to "N" on each load.
                PostProperties(i, j) = "N"
            Next j
        Next i

    End Sub

#End Region











#Region " GUI "


#End Region


#Region "File Excel"


    Public xlsApp As Excel.Application
    Public xlBook As Excel.Workbook
    Public wd As Excel.Worksheet


#End Region



End Class
