' Drives the main window as a user would, then checks form controls and workbook ranges. Each test
' clicks buttons or raises OnClick and OnLostFocus on controls through the Ui module, queuing
' answers for the dialogs and message boxes those actions open. Queued answers are handed out in
' the order the windows appear, and each Action(Of Form) fills a dialog's controls before pressing
' OK or Cancel. Most tests run Geometry 2 Synchronize (cmdSyncG) before touching members, because
' the Synchronize buttons refuse until the step before has been done. Raise and Click return the
' texts of the message boxes shown, which the tests compare with exact strings.
Imports BRIDGframe

''' <summary>
''' Properties 1-3: member and section editing, section lists, and the three
''' Synchronize buttons, driven on the shipped model (two 30 m C1/C spans, one section).
''' </summary>
Public Class PropertiesTests
    ''' <summary>Each test starts from the shipped model loaded through File > Load.</summary>
    Public Sub New()
        ' Ui.Load goes through Click, which starts the program only on the first test; later tests
        ' reuse the same window and reload the workbook with cmdLoad, answering the file dialog
        ' with the model path.
        Ui.Load()
    End Sub

    ''' <summary>Geometry 2 Synchronize, then span 1 member 1 loaded through Actions: Load.</summary>
    Private Shared Sub SyncGeometryAndLoadSection1()
        ' cmdSyncG runs first because member clicks and Properties 1 Synchronize refuse until
        ' Geometry 2 is synchronized.
        Ui.Click(Function() Ui.Form.cmdSyncG)
        ' The member box click shows the Actions dialog, and a DialogResult of Yes picks Load,
        ' which puts the member's section on the panel.
        Ui.Raise(Ui.Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
    End Sub

    ' Member and section editing.

    <Fact>
    Public Sub VariableProfileDialogsGiveSpanTwoMembersWithSectionAndLength()
        ' Each dialog's prompt label is recorded, so the test can prove that four dialogs opened,
        ' and in which order.
        Dim prompts As New List(Of String)
        Ui.Click(Function() Ui.Form.cmdSyncG)
        ' One click opens two dialogs: choosing Variable leads to a second dialog asking for the
        ' number of sections. The two queued answers are handed out in that order.
        Ui.Raise(Ui.Form.tbProfile1, "OnClick",
                 New Action(Of Form)(Sub(d)
                                         prompts.Add(CType(d, Dialog1).lbDlgMsg.Text)
                                         CType(d, Dialog1).cbProfile.SelectedItem = "Variable"
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub),
                 New Action(Of Form)(Sub(d)
                                         prompts.Add(CType(d, Dialog1).lbDlgMsg.Text)
                                         CType(d, Dialog1).tbNmbrMembers.Text = "2"
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub))
        ' This is member 2 of span 1. Current Section assigns it the section on the panel, and a
        ' second dialog then asks for its length.
        Ui.Raise(Ui.Form.tbML12, "OnClick",
                 New Action(Of Form)(Sub(d)
                                         prompts.Add(CType(d, Dialog1).lbDlgMsg.Text)
                                         CType(d, Dialog1).obCurrentSection.Checked = True
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub),
                 New Action(Of Form)(Sub(d)
                                         prompts.Add(CType(d, Dialog1).lbDlgMsg.Text)
                                         CType(d, Dialog1).tbLength.Text = "12"
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub))
        ' With two members, only boxes 1 and 2 of span 1 are visible, and the edited box keeps a
        ' single border.
        Ui.Run(Sub()
                   Assert.Equal({"Select a Profile for the Span", "Enter Number of Sections for new Variable Profile",
                                 "Choose a Section for this Member", "Enter Member Length"}, prompts)
                   Assert.Equal("Variable", Ui.Form.tbProfile1.Text)
                   Assert.Equal("2", Ui.Form.tbS1Members.Text)
                   Assert.True(Ui.Form.tbML12.Visible)
                   Assert.False(Ui.Form.tbML13.Visible)
                   Assert.Equal("12", Ui.Form.tbML12.Text)
                   Assert.Equal("2", Ui.Form.tbCurrentSection.Text)
                   Assert.Equal(BorderStyle.FixedSingle, Ui.Form.tbML12.BorderStyle)
               End Sub)
    End Sub

    <Fact>
    Public Sub ActionsDialogLoadsModifiesOrCancels()
        Ui.Click(Function() Ui.Form.cmdSyncG)
        ' Modify, then New Section: span 2 member 1 gets section 2 and the panel shows it (members
        ' of the section shown have a grey box).
        Ui.Raise(Ui.Form.tbML21, "OnClick",
                 New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.No),
                 New Action(Of Form)(Sub(d)
                                         ' No on Actions opens Modify Properties. New Section then
                                         ' numbers a new section one above the model's only
                                         ' section, which gives 2.
                                         CType(d, Dialog1).obNewSection.Checked = True
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub))
        Ui.Run(Sub()
                   Assert.Equal("2", Ui.Form.tbCurrentSection.Text)
                   Assert.Equal(System.Drawing.Color.Gainsboro, Ui.Form.tbML21.BackColor)
               End Sub)
        ' Load: span 1 member 1 shows section 1 from the workbook.
        Ui.Raise(Ui.Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
        Ui.Run(Sub()
                   Assert.Equal("1", Ui.Form.tbCurrentSection.Text)
                   ' These values come from section 1 in the loaded workbook, so changing the
                   ' shipped model changes these expectations.
                   Assert.Equal("C1/C", Ui.Form.lbComboType.Text)
                   Assert.Equal("PC I-Girder 1400", Ui.Form.comboSS.Text)
                   Assert.Equal("140", Ui.Form.tbGG_1.Text)
               End Sub)
        ' Cancel on Actions, and Cancel on Modify Properties, change nothing.
        Ui.Raise(Ui.Form.tbML21, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Cancel))
        ' The previous Raise cancels the Actions dialog itself; this one reaches Modify Properties
        ' and cancels there, so both exits are checked.
        Ui.Raise(Ui.Form.tbML21, "OnClick",
                 New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.No),
                 New Action(Of Form)(Sub(d)
                                         CType(d, Dialog1).obCurrentSection.Checked = True
                                         CType(d, Dialog1).Cancel_Button.PerformClick()
                                     End Sub))
        Ui.Run(Sub()
                   ' The panel still shows section 1 from the Load above, and tbML21 is white
                   ' because its member now belongs to section 2.
                   Assert.Equal("1", Ui.Form.tbCurrentSection.Text)
                   Assert.Equal(System.Drawing.Color.White, Ui.Form.tbML21.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ActionsLoadOfAThirdSpanMemberShowsThatSpansGirderArea()
        ' Adds a third 30 m span of type C1 on bridge type C, so Geometry 2 Synchronize has a new
        ' span to lay out.
        Ui.Run(Sub()
                   Ui.Form.obSpans3.Checked = True
                   Ui.Form.tbSpanLen_2.Text = "30"
                   Ui.Form.obS3TypeC1.Checked = True
                   Ui.Form.obB3TypeC.Checked = True
                   Ui.Form.obPierNonR.Checked = True
               End Sub)
        Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Run(Sub()
                   ' The new span's first member box is shown for its one member.
                   Assert.True(Ui.Form.tbML31.Visible)
                   ' G1Area3 is written to the workbook only after synchronizing, so the Load
                   ' below must read span 3's area from that range into tbGG_2.
                   Ui.Form.xlBook.Worksheets("DEFINE").Range("G1Area3").Value = 5100
               End Sub)
        Ui.Raise(Ui.Form.tbML31, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
        Ui.Run(Sub() Assert.Equal("5100", Ui.Form.tbGG_2.Text))
    End Sub

    <Fact>
    Public Sub SpanProfileRulesRefuseMemberCountAndParabolicOffC2A()
        ' Under a Constant profile the span's member count is refused with a message box, and
        ' Raise returns that text.
        Ui.Click(Function() Ui.Form.cmdSyncG)
        ' (A Cancel is queued in case a dialog opens instead of the refusal.)
        Dim shown = Ui.Raise(Ui.Form.tbS1Members, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Cancel))
        ' vbCr joins the two lines of the message, and the expected string keeps the program's
        ' leading spaces exactly.
        Assert.Equal({"Number of Members for Parabolic, Tapered and Constant Profiles" & vbCr & "             is NOT Editable"}, shown)
        ' A C1/C span may be made Parabolic (Middle and Ends), but the next member click resets it.
        Ui.Raise(Ui.Form.tbProfile1, "OnClick",
                 New Action(Of Form)(Sub(d)
                                         CType(d, Dialog1).cbProfile.SelectedItem = "Parabolic"
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub))
        Ui.Run(Sub()
                   Assert.Equal("Parabolic", Ui.Form.tbProfile1.Text)
                   Assert.Equal("Middle", Ui.Form.tbML11.Text)
                   Assert.Equal("Ends", Ui.Form.tbML12.Text)
               End Sub)
        ' A member click on a Parabolic C1/C span shows the refusal and clears the profile.
        ' Contains is used because the same click may show more than one message.
        shown = Ui.Raise(Ui.Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Cancel))
        Assert.Contains("Only a C2/A Span/Bridge Combination may be Parabolic" & vbCr & "Span Details have been Reset, Please Re-enter", shown)
        Ui.Run(Sub() Assert.Equal("", Ui.Form.tbProfile1.Text))
    End Sub

    ' Section lists, Custom, Help.

    <Fact>
    Public Sub SteelSectionPickFillsPropertiesAndCustomClearsTheList()
        ' Span 1 becomes Type A on bridge type C (A/C): a steel girder span.
        Ui.Run(Sub()
                   ' The Type A option sits on tab index 1, and PerformClick only acts on a
                   ' visible control, so that tab is selected first.
                   Ui.Form.SSTab1.SelectedIndex = 1
                   Ui.Form.obS1TypeA.PerformClick()
               End Sub)
        SyncGeometryAndLoadSection1()
        Ui.Run(Sub()
                   Assert.Equal("A/C", Ui.Form.lbComboType.Text)
                   Ui.Form.obSteelSections.Checked = True
                   ' Picking index 2 of the five steel entries fills the four property boxes in
                   ' the order of the expected array.
                   Assert.Equal(5, Ui.Form.comboSS.Items.Count)
                   Assert.Equal("W610x125", Ui.Form.comboSS.Items(0))
                   Ui.Form.comboSS.SelectedIndex = 2
                   Assert.Equal({"75.3", "187", "166000", "37.65"}, {Ui.Form.tbGG_1.Text, Ui.Form.tbGG_2.Text, Ui.Form.tbGG_3.Text, Ui.Form.tbGG_4.Text})
               End Sub)
        ' Custom unchecks the list source and empties both the items and the combo text.
        Ui.Click(Function() Ui.Form.cmdCustom)
        Ui.Run(Sub()
                   Assert.False(Ui.Form.obSteelSections.Checked)
                   Assert.Empty(Ui.Form.comboSS.Items)
                   Assert.Equal("", Ui.Form.comboSS.Text)
               End Sub)
        ' Help shows exactly one message box; Assert.Single returns it, and StartsWith and
        ' EndsWith check both ends of its long text.
        Dim help = Ui.Click(Function() Ui.Form.cmdHelpP1)
        Assert.StartsWith("Click a Member Name/Length Box to select it and Show the Actions Dialog:", Assert.Single(help))
        Assert.EndsWith("All Sections must be Synchronized to Continue", help(0))
    End Sub

    <Fact>
    Public Sub ConcreteSectionListFillsFromConcreteSheet()
        SyncGeometryAndLoadSection1()
        Ui.Run(Sub()
                   Ui.Form.obConcreteSections.Checked = True
                   ' The combo items are Objects, so they are cast to String before being compared
                   ' with the expected sequence.
                   Assert.Equal({"PC I-Girder 900", "PC I-Girder 1200", "PC I-Girder 1400", "PC I-Girder 1600", "PC I-Girder 1900"},
                                Ui.Form.comboSS.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                   ' Index 1 is PC I-Girder 1200, and its properties fill tbGG_1 to tbGG_4.
                   Ui.Form.comboSS.SelectedIndex = 1
                   Assert.Equal({"120", "4200", "7600000", "58.5"}, {Ui.Form.tbGG_1.Text, Ui.Form.tbGG_2.Text, Ui.Form.tbGG_3.Text, Ui.Form.tbGG_4.Text})
               End Sub)
    End Sub

    ' The order the Synchronize buttons enforce.

    <Fact>
    Public Sub PropertiesSynchronizeButtonsWaitForTheStepBefore()
        ' Leaving the tab strip for Geometry 2's inputs marks every tab from there on as changed.
        Ui.Run(Sub() Ui.Form.SSTab1.SelectedIndex = 2)
        ' Losing the focus while tab 2 is selected marks Geometry 2 and every later tab as
        ' changed. Each Synchronize button then refuses and names the step before it.
        Ui.Raise(Ui.Form.SSTab1, "OnLostFocus")
        Assert.Equal({"Geometry 2 Not Synchronized"}, Ui.Click(Function() Ui.Form.cmdSyncP1))
        ' A refusal selects the tab of the unsynchronized step: 2 for Geometry 2, 3 for Properties
        ' 1, 4 for Properties 2.
        Ui.Run(Sub() Assert.Equal(2, Ui.Form.SSTab1.SelectedIndex))
        Assert.Equal({"Properties 1 Not Synchronized"}, Ui.Click(Function() Ui.Form.cmdSyncP2))
        Ui.Run(Sub() Assert.Equal(3, Ui.Form.SSTab1.SelectedIndex))
        Assert.Equal({"Properties 2 Not Synchronized"}, Ui.Click(Function() Ui.Form.cmdSyncP3))
        Ui.Run(Sub() Assert.Equal(4, Ui.Form.SSTab1.SelectedIndex))
        Ui.Click(Function() Ui.Form.cmdSyncG)
        ' Once Geometry 2 is synchronized, the next precondition is a member selected through
        ' Actions, and the button stays enabled until then.
        Assert.Equal({"No Member Selected"}, Ui.Click(Function() Ui.Form.cmdSyncP1))
        Ui.Run(Sub() Assert.True(Ui.Form.cmdSyncP1.Enabled))
    End Sub

    ' Properties 1 Synchronize.

    <Fact>
    Public Sub Properties1SynchronizePostsSectionToEveryMemberUsingIt()
        SyncGeometryAndLoadSection1()
        Ui.Run(Sub()
                   ' Both spans use section 1, so Synchronize must post these edits to every span
                   ' that uses it, not just span 1.
                   Ui.Form.tbSG4.Text = "25"
                   Ui.Form.tbGG8.Text = "5"
               End Sub)
        ' An empty list means Synchronize finished without any message box.
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdSyncP1))
        Ui.Run(Sub()
                   Dim define = Ui.Form.xlBook.Worksheets("DEFINE")
                   Assert.Equal(25.0, Ui.Form.xlBook.Worksheets("Define2").Range("Super4").Value)
                   ' Each span's values are checked on its own, to show that section 1 reached
                   ' span 1 and span 2 alike.
                   For Each span In {"1", "2"}
                       Assert.Equal(5.0, define.Range("GirderCount" & span).Value)
                       Assert.Equal(165.0, define.Range("SuperD" & span).Value)
                       Assert.Equal(24725.0, define.Range("GArea" & span).Value)
                       Assert.Equal(165.0, Ui.Form.xlBook.Worksheets("Thermal").Range("DepthC" & span).Value)
                   Next
                   ' On success the button is disabled, tab 4 (Properties 2) is selected, and the
                   ' member text is back to black.
                   Assert.False(Ui.Form.cmdSyncP1.Enabled)
                   Assert.Equal(4, Ui.Form.SSTab1.SelectedIndex)
                   Assert.Equal(System.Drawing.Color.Black, Ui.Form.tbML21.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub Properties1SynchronizePostsOnlyTheCurrentSectionAndNamesTheNext()
        SyncGeometryAndLoadSection1()
        ' Span 2 member 1 moves to its own section 2, and Load then puts section 1 back on the
        ' panel, so only section 1 gets edited.
        Ui.Raise(Ui.Form.tbML21, "OnClick",
                 New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.No),
                 New Action(Of Form)(Sub(d)
                                         CType(d, Dialog1).obNewSection.Checked = True
                                         CType(d, Dialog1).OK_Button.PerformClick()
                                     End Sub))
        Ui.Raise(Ui.Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
        Ui.Run(Sub() Ui.Form.tbSG1.Text = "1250")
        ' Only the current section is posted: SuperW1 becomes 1250 and SuperW2 keeps the model's
        ' 1200. The button stays enabled, and Label3_3 names section 2 as still to post.
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        Ui.Run(Sub()
                   Assert.Equal("Section 2 Posting Required", Ui.Form.Label3_3.Text)
                   Assert.True(Ui.Form.cmdSyncP1.Enabled)
                   Assert.Equal(1250.0, Ui.Form.xlBook.Worksheets("DEFINE").Range("SuperW1").Value)
                   Assert.Equal(1200.0, Ui.Form.xlBook.Worksheets("DEFINE").Range("SuperW2").Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub Properties1SynchronizeRefusesAnInvalidDeckWidth()
        SyncGeometryAndLoadSection1()
        ' Non-numeric text is refused, the input is named by its label, and nothing is written:
        ' SuperW1 keeps 1200.
        Ui.Run(Sub() Ui.Form.tbSG1.Text = "wide")
        Assert.Equal({"Deck Width as per A5.1.4 (cm): is INVALID"}, Ui.Click(Function() Ui.Form.cmdSyncP1))
        Ui.Run(Sub()
                   Assert.True(Ui.Form.cmdSyncP1.Enabled)
                   Assert.Equal(1200.0, Ui.Form.xlBook.Worksheets("DEFINE").Range("SuperW1").Value)
               End Sub)
    End Sub

    ' Properties 2 Synchronize.

    <Fact>
    Public Sub Properties2SynchronizeWritesFractionInputsForBothSpans()
        SyncGeometryAndLoadSection1()
        ' Properties 1 must succeed first, otherwise Properties 2 Synchronize refuses.
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        Ui.Run(Sub()
                   ' One input sets S1F1 and S2F1 together, while the other reaches only S2F3; the
                   ' remaining checked cells keep their model values.
                   Ui.Form.tbFactors_0.Text = "1.8"
                   Ui.Form.tbFactors_22.Text = "2.4"
               End Sub)
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdSyncP2))
        Ui.Run(Sub()
                   Dim fractions = Ui.Form.xlBook.Worksheets("FRACTIONS")
                   Assert.Equal({1.8, 1.8, 2.0, 2.4, 1.0}, {fractions.Range("S1F1").Value, fractions.Range("S2F1").Value,
                                 fractions.Range("S1F3").Value, fractions.Range("S2F3").Value, fractions.Range("S2F4").Value})
                   ' The model has two spans, so no span 3 cell is written.
                   Assert.Null(fractions.Range("S3F1").Value)
                   Assert.False(Ui.Form.cmdSyncP2.Enabled)
                   Assert.Equal(5, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub Properties2SynchronizeNamesEachInvalidEntry()
        SyncGeometryAndLoadSection1()
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        Ui.Run(Sub()
                   Ui.Form.tbFactors_0.Text = "1.8"
                   ' 1.8 is accepted, while 0 and "x" are each refused. Each refused input is
                   ' named in its own message box, in box order, and S1F1 keeps its earlier 2.1
                   ' because nothing is written.
                   Ui.Form.tbFactors_1.Text = "0"
                   Ui.Form.tbFactors_12.Text = "x"
               End Sub)
        Assert.Equal({"Distance between curb or barrier faces ""Wc"" (m): is INVALID", "Spacing ""S"" (Type B bridges) (m): is INVALID"},
                     Ui.Click(Function() Ui.Form.cmdSyncP2))
        Ui.Run(Sub()
                   Assert.True(Ui.Form.cmdSyncP2.Enabled)
                   Assert.Equal(2.1, Ui.Form.xlBook.Worksheets("FRACTIONS").Range("S1F1").Value)
                   ' Clearing every required input gives one general message instead of one per
                   ' box.
                   Ui.Form.tbFactors_0.Text = "" : Ui.Form.tbFactors_1.Text = "" : Ui.Form.tbFactors_12.Text = "" : Ui.Form.tbFactors_13.Text = ""
               End Sub)
        Assert.Equal({"Please Enter Required Data"}, Ui.Click(Function() Ui.Form.cmdSyncP2))
    End Sub

    ' Properties 3 Synchronize.

    <Fact>
    Public Sub Properties3CircularPierNeedsRadiusAndLeavesNoRectangularCells()
        SyncGeometryAndLoadSection1()
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        Ui.Click(Function() Ui.Form.cmdSyncP2)
        ' A circular left pier needs a radius. The refusal leaves DEFINE protected and the button
        ' enabled.
        Ui.Run(Sub() Ui.Form.obLPierCirc.Checked = True)
        Assert.Equal({"Left Pier Radius is INVALID"}, Ui.Click(Function() Ui.Form.cmdSyncP3))
        Ui.Run(Sub()
                   Assert.True(Ui.Form.xlBook.Worksheets("DEFINE").ProtectContents)
                   Assert.True(Ui.Form.cmdSyncP3.Enabled)
                   Ui.Form.tbLPierRadius.Text = "60"
               End Sub)
        Assert.Empty(Ui.Click(Function() Ui.Form.cmdSyncP3))
        Ui.Run(Sub()
                   Dim define2 = Ui.Form.xlBook.Worksheets("Define2")
                   ' Rectangular pier cells are emptied while LPSC2, LPR and LPS take the circular
                   ' entries. DEFINE is protected again after the write, and tab 8 is selected.
                   Assert.Equal({Nothing, Nothing, Nothing}, {define2.Range("LPSC1").Value, define2.Range("LPT").Value, define2.Range("LPW").Value})
                   Assert.Equal({2.0, 60.0}, {define2.Range("LPSC2").Value, define2.Range("LPR").Value})
                   Assert.Equal(2.0, Ui.Form.xlBook.Worksheets("DEFINE").Range("LPS").Value)
                   Assert.True(Ui.Form.xlBook.Worksheets("DEFINE").ProtectContents)
                   Assert.False(Ui.Form.cmdSyncP3.Enabled)
                   Assert.Equal(8, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub Properties3WarnsWhenPierPilesAreStifferThanThePier()
        ' The left pier becomes integral on Geometry 2, which brings in its piles.
        Ui.Run(Sub()
                   Ui.Form.obPierIntL.Checked = True
                   Ui.Form.tbPierIntLH.Text = "6.5"
                   Ui.Form.tbPierPilesLH.Text = "10"
               End Sub)
        SyncGeometryAndLoadSection1()
        Ui.Click(Function() Ui.Form.cmdSyncP1)
        Ui.Click(Function() Ui.Form.cmdSyncP2)
        Ui.Run(Sub()
                   ' Making the left pier integral allows piles; this pile choice and count make
                   ' the piles stiffer than the pier.
                   Ui.Form.cmbLPPname.SelectedIndex = 4
                   Ui.Form.tbLPPcount.Text = "80"
               End Sub)
        ' The stiffness warning stops completion: the button stays enabled and tab 5 remains
        ' selected, but the pile name and inertia are already in DEFINE.
        Ui.Click(Function() Ui.Form.cmdSyncP3)
        Ui.Run(Sub()
                   Assert.Equal("Left Pier stiffness < Piles stiffness", Ui.Form.Label3_4.Text)
                   Assert.True(Ui.Form.cmdSyncP3.Enabled)
                   Assert.Equal(5, Ui.Form.SSTab1.SelectedIndex)
                   Dim define = Ui.Form.xlBook.Worksheets("DEFINE")
                   Assert.Equal({"HP360x132", "3048000"}, {define.Range("LPPname").Text, define.Range("LPPilesI").Text})
               End Sub)
    End Sub
End Class
