' Every test works through the shared Ui helper. Controls are read and set inside Ui.Run, and
' buttons are fired with Ui.Click or Ui.Raise, whose returned strings the assertions treat as the
' messages shown. Results are read back from the loaded workbook through
' xlBook.Worksheets(...).Range(...). Most tests begin by clicking cmdLoad with Ui.Model, so each
' starts from the shipped model. Scratch files go into fresh GUID-named folders, and the shared
' values Module1.FilePath and MySettings.MySpeed are put back in Finally blocks.
Imports System.IO
Imports BRIDGframe

''' <summary>
''' File > Import, Tutorial, Get License and Unzip, Geometry editing and
''' Geometry Synchronize, each driven through MainForm on the shipped model workbook.
''' </summary>
Public Class GeometryFileTests
    ' --- Import an old-version workbook ---

    <Fact>
    Public Sub ImportFillsTheFormAndGeometrySynchronizeWritesItIntoTheLoadedWorkbook()
        ' The older-version copy gets its own GUID-named folder, so its name cannot clash with
        ' another test's scratch file.
        Dim old = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "BRIDGftec-v40.xls")
        ' The model is handled as text whose lines hold a cell, a name and a value separated by
        ' tabs. Rewriting the B11 LenSpan1 line from 30 to 27.5 gives a copy that differs only in
        ' span 1's length.
        File.WriteAllText(old, File.ReadAllText(Ui.Model).Replace("B11" & vbTab & "LenSpan1" & vbTab & "30", "B11" & vbTab & "LenSpan1" & vbTab & "27.5"))
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Dim loaded As Object = Nothing
        ' Keeps the workbook object opened by cmdLoad, so the import can be shown not to replace
        ' it.
        Ui.Run(Sub() loaded = Ui.Form.xlBook)
        ' Import fills the form only: LenSpan1 stays 30 in the workbook until cmdSyncG writes the
        ' form's 27.5 back.
        Ui.Click(Function() Ui.Form.cmdImport, old)
        Ui.Run(Sub()
                   Assert.Equal("27.5", Ui.Form.tbSpanLen_0.Text)
                   Assert.Same(loaded, Ui.Form.xlBook)
                   Assert.Equal("30", Ui.Form.xlBook.Worksheets("DEFINE").Range("LenSpan1").Text)
               End Sub)
        Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Run(Sub()
                   Assert.Equal("27.5", Ui.Form.xlBook.Worksheets("DEFINE").Range("LenSpan1").Text)
                   ' F14 holds the total length: the imported 27.5 plus the shipped 30 of span 2
                   ' gives 57.5, just as it equals the lone 24.5 in the single-span test below.
                   Assert.Equal("57.5", Ui.Form.xlBook.Worksheets("infline").Range("F14").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportRefusesAFileThatIsNotAModelAndKeepsTheLoadedWorkbook()
        Dim notModel = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "notes.xls")
        File.WriteAllText(notModel, "shopping list" & vbLf)
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Dim loaded As Object = Nothing
        Ui.Run(Sub() loaded = Ui.Form.xlBook)
        ' A non-model file must leave the loaded workbook, the wd reference to its DEFINE sheet
        ' and the span 1 value of 30 as cmdLoad set them. The message carries the cmdSyncG prefix
        ' as the code reports it.
        Dim shown = Ui.Click(Function() Ui.Form.cmdImport, notModel)
        Ui.Run(Sub()
                   Assert.Contains(shown, Function(m) m.StartsWith("Error Number (cmdSyncG) 9"))
                   Assert.Same(loaded, Ui.Form.xlBook)
                   Assert.Same(Ui.Form.xlBook.Worksheets("DEFINE"), Ui.Form.wd)
                   Assert.Equal("30", Ui.Form.tbSpanLen_0.Text)
               End Sub)
    End Sub

    ' --- Tutorial, Get License, Unzip ---

    <Fact>
    Public Sub TutorialShowsTheOrderOfWork()
        Ui.Start()
        Dim shown = Ui.Click(Function() Ui.Form.cmdTutorial)
        ' Assert.Single fails on zero or several messages and returns the one text.
        Dim text = Assert.Single(shown)
        Assert.StartsWith("Work through the Tabs in this order:", text)
        ' Each heading must come before the next, compared by position in the text. The text is
        ' passed as the failure message, so a wrong order shows what was displayed.
        Assert.True(text.IndexOf("1. File: Load") < text.IndexOf("Synchronize on Geometry 2") AndAlso
                    text.IndexOf("Synchronize on Geometry 2") < text.IndexOf("3. Properties 1") AndAlso
                    text.IndexOf("3. Properties 1") < text.IndexOf("8. Analysis: Run"), text)
    End Sub

    <Fact>
    Public Sub GetLicenseShowsTheComputerIdAndLicensorAndChangesNoLicenceValue()
        Ui.Start()
        Dim before As Object() = Nothing
        ' Snapshots the licence values and label before the click. Assert.Equal on two object
        ' arrays compares them item by item, so a change to any one fails the test.
        Ui.Run(Sub() before = {Module1.Valid, Module1.RegStatus, Module1.SerialNum, Module1.ExpDate, Module1.SpansLicensed, Ui.Form.Label7.Text})
        Dim shown = Ui.Raise(Ui.Form.cmdGetLicense, "OnClick")
        Dim text = Assert.Single(shown)
        Assert.Contains("Example Engineering Ltd.", text)
        ' The computer ID in the message must be the Module1.SerialNum value that the snapshot
        ' also holds.
        Assert.Contains("Computer ID: " & Module1.SerialNum, text)
        Ui.Run(Sub() Assert.Equal(before, New Object() {Module1.Valid, Module1.RegStatus, Module1.SerialNum, Module1.ExpDate, Module1.SpansLicensed, Ui.Form.Label7.Text}))
    End Sub

    <Fact>
    Public Sub UnzipExtractsTheChosenZipIntoTheDefaultFolderWithProgress()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' The archive lives in a second GUID folder apart from the target, so the target holds
        ' only what the unzip writes.
        Dim zipPath = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "models.zip")
        ' Ionic.Zip builds an archive with a root entry and a nested one, so extraction must also
        ' create the models subfolder.
        Using zip As New Ionic.Zip.ZipFile()
            zip.AddEntry("a.txt", "first")
            zip.AddEntry("models/b.txt", "second")
            zip.Save(zipPath)
        End Using
        Ui.Start()
        Dim saved As String = Nothing
        Ui.Run(Sub()
                   ' FilePath is where the unzip extracts. It points at the empty temp folder and
                   ' is restored in Finally even if an assertion fails.
                   saved = Module1.FilePath
                   Module1.FilePath = folder
                   Ui.Form.SSTab1.SelectedIndex = 0
               End Sub)
        Try
            Ui.Raise(Ui.Form.cmdUnzip, "OnClick", zipPath)
            Assert.Equal("first", File.ReadAllText(Path.Combine(folder, "a.txt")))
            Assert.Equal("second", File.ReadAllText(Path.Combine(folder, "models", "b.txt")))
            Ui.Run(Sub()
                       ' Two entries give a progress maximum of 2. A finished run leaves the value
                       ' at that maximum and hides the bar and its label again.
                       Assert.Equal(2, Ui.Form.ProgressBar1.Maximum)
                       Assert.Equal(2, Ui.Form.ProgressBar1.Value)
                       Assert.False(Ui.Form.ProgressBar1.Visible OrElse Ui.Form.lbProgress.Visible)
                   End Sub)
            ' The model workbook is not an archive, so it must give one cmdUnzip error and still
            ' leave the progress controls hidden.
            Dim shown = Ui.Raise(Ui.Form.cmdUnzip, "OnClick", Ui.Model)
            Assert.StartsWith("Error Number (cmdUnzip)", Assert.Single(shown))
            Ui.Run(Sub() Assert.False(Ui.Form.ProgressBar1.Visible OrElse Ui.Form.lbProgress.Visible))
        Finally
            Ui.Run(Sub() Module1.FilePath = saved)
        End Try
    End Sub

    ' --- Geometry editing ---

    <Fact>
    Public Sub SpanCountOptionsShowAndClearTheSpanInputs()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 1
                   ' Three spans shows the third length box and its panel. Dropping to one span
                   ' then hides span 2's box and panel, clears its text and unticks the left rigid
                   ' pier option.
                   Ui.Form.obSpans3.Checked = True
                   Assert.True(Ui.Form.tbSpanLen_2.Visible AndAlso Ui.Form.pnlS3.Visible)
                   Ui.Form.obSpans1.Checked = True
                   Assert.False(Ui.Form.tbSpanLen_1.Visible OrElse Ui.Form.pnlS2.Visible)
                   Assert.Equal("", Ui.Form.tbSpanLen_1.Text)
                   Assert.False(Ui.Form.obPierRigidL.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub IntegralLeftAbutmentMakesTheRightEndIntegralAndShowsTheirLengths()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedIndex = 1
                   ' An integral left abutment switches the right end to integral too. It shows
                   ' both integral length boxes, selects the pinned option, and hides and clears
                   ' the right non-integral shear input.
                   Ui.Form.obAbutIntL.Checked = True
                   Assert.True(Ui.Form.obAbutIntR.Checked)
                   Assert.False(Ui.Form.obAbutNonR.Checked)
                   Assert.True(Ui.Form.tbAbutIntLH.Visible AndAlso Ui.Form.tbAbutIntRH.Visible AndAlso Ui.Form.obAbutIntPinned.Checked)
                   Assert.False(Ui.Form.tbShearNonRA.Visible)
                   Assert.Equal("", Ui.Form.tbShearNonRA.Text)
                   ' A typed pile modulus outlives later abutment and pier choices.
                   Ui.Form.tbPilesE.Text = "210000"
                   Ui.Form.obAbutRigidL.Checked = True
                   Ui.Form.obPierRigidL.Checked = True
                   Assert.Equal("210000", Ui.Form.tbPilesE.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SpanTypeC3OnOneSpanMakesTheOtherSpansC3SlabSpans()
        ' The shipped spans are C1: span 1 shows its first shear box and bridge type A.
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub()
                   ' Span 1's shear box gets a value so the test can see that making the spans C3
                   ' hides and empties it.
                   Ui.Form.tbShr7.Text = "20000"
                   Ui.Form.SSTab1.SelectedIndex = 1
               End Sub)
        ' C3 on span 2 must carry over to span 1. Shear boxes are checked on tab Loads5, then tab
        ' 1 shows that type A is no longer offered for span 1 while type B is.
        Ui.Raise(Ui.Form.obS2TypeC3, "OnClick")
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedTab = Ui.Form.Loads5
                   Assert.True(Ui.Form.obS1TypeC3.Checked)
                   Assert.False(Ui.Form.tbShr7.Visible)
                   Assert.Equal("", Ui.Form.tbShr7.Text)
                   Ui.Form.SSTab1.SelectedIndex = 1
                   Assert.False(Ui.Form.obB1TypeA.Visible)
                   Assert.True(Ui.Form.obB1TypeB.Visible)
               End Sub)
        ' Reloading restores the shipped spans for the mirror case: C3 on span 1 must spread to
        ' span 2, hide tbShr8 and remove type A from span 2.
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub()
                   Ui.Form.tbShr8.Text = "20000"
                   Ui.Form.SSTab1.SelectedIndex = 1
               End Sub)
        Ui.Raise(Ui.Form.obS1TypeC3, "OnClick")
        Ui.Run(Sub()
                   Ui.Form.SSTab1.SelectedTab = Ui.Form.Loads5
                   Assert.True(Ui.Form.obS2TypeC3.Checked)
                   Assert.False(Ui.Form.tbShr8.Visible)
                   Ui.Form.SSTab1.SelectedIndex = 1
                   Assert.False(Ui.Form.obB2TypeA.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub FixedAbutmentIsRefusedBesideAContinuousPierElseHidesItsBearingInputs()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub() Ui.Form.SSTab1.SelectedIndex = 1)
        ' With the shipped continuous piers, a fixed left abutment is refused with exactly this
        ' message. The expansion option then stays selected with its shear input shown.
        Dim shown = Ui.Raise(Ui.Form.obAbutNonLeftFixed, "OnClick")
        Assert.Equal({"Piers are Continuous with Superstructure" & vbCrLf & "Abutments must be Free"}, shown)
        Ui.Run(Sub()
                   Assert.True(Ui.Form.obAbutNonLeftExp.Checked)
                   Assert.True(Ui.Form.tbShearNonLA.Visible)
                   ' Once the left pier is non-continuous the fixed choice holds. The abutment's
                   ' shear and shoe inputs are hidden and the shear one is emptied.
                   Ui.Form.obPierNonL.Checked = True
                   Ui.Form.obAbutNonLeftFixed.Checked = True
                   Assert.True(Ui.Form.obAbutNonLeftFixed.Checked)
                   Assert.False(Ui.Form.tbShearNonLA.Visible OrElse Ui.Form.tbShoeNonLA.Visible)
                   Assert.Equal("", Ui.Form.tbShearNonLA.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditedSpanLengthIsKeptForTheLoadsTimeEstimate()
        ' Loaded without forced synchronization (No), Loads 6 Synchronize is open straight away.
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model, MsgBoxResult.Ok, MsgBoxResult.No)
        Dim speed As Integer
        Ui.Run(Sub()
                   speed = BRIDGframe.My.MySettings.Default.MySpeed
                   ' A fixed MySpeed makes the estimate depend only on the inputs set here. The
                   ' user's value is restored in Finally.
                   BRIDGframe.My.MySettings.Default.MySpeed = 2400
                   Ui.Form.obIncrVeh.Checked = True
                   Ui.Form.tbIncrVehicle.Text = "1"
                   Ui.Form.tbSpanLen_0.Text = "50"
               End Sub)
        Try
            ' The edited 50 is committed through a raised LostFocus, as when a user leaves the
            ' box, before cmdSyncL computes its estimate.
            Ui.Raise(Ui.Form.tbSpanLen_0, "OnLostFocus")
            Ui.Click(Function() Ui.Form.cmdSyncL)
            ' 2 spans x 3 divisions x (16 + 23 / 2 + (80 - 9.4) + 4) steps x 2400 / 120000 (a 60 m
            ' bridge would give 9.9).
            Ui.Run(Sub()
                       Assert.Equal("Estimated Time Required for Analysis = 12.3minutes", Ui.Form.lbRunProgress.Text)
                       ' The increment text "1" is stored in DEFINE IncrVehicle as the number 1.
                       Assert.Equal(1.0, Ui.Form.xlBook.Worksheets("DEFINE").Range("IncrVehicle").Value)
                   End Sub)
        Finally
            Ui.Run(Sub() BRIDGframe.My.MySettings.Default.MySpeed = speed)
        End Try
    End Sub

    ' --- Geometry Synchronize ---

    <Fact>
    Public Sub GeometrySynchronizeWritesCellsAndOpensProperties1()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub()
                   ' One span of 24.5 with a fixed left abutment. The checks expect span 2's
                   ' entries to be cleared, BType2 marked "*" and no message shown.
                   Ui.Form.tbProject_0.Text = "Single Span Bridge"
                   Ui.Form.obSpans1.Checked = True
                   Ui.Form.obAbutNonLeftFixed.Checked = True
                   Ui.Form.tbSpanLen_0.Text = "24.5"
               End Sub)
        Dim shown = Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Run(Sub()
                   Assert.Empty(shown)
                   Dim book = Ui.Form.xlBook
                   Assert.Equal({"Single Span Bridge", "1", "24.5", "*"}, {"PName", "NmbrSpans", "LenSpan1", "BType2"}.Select(Function(n) book.Worksheets("DEFINE").Range(n).Text))
                   ' Sheet ws gets D3 and AbutNonLeft, while ws-f1 marks span 1 with 1 and leaves
                   ' span 2 empty, as FRACTIONS does with S2F1.
                   Assert.Equal({"3", "2"}, {"D3", "AbutNonLeft"}.Select(Function(n) book.Worksheets("ws").Range(n).Text))
                   Assert.Equal({"1", ""}, {"S1C", "S2C"}.Select(Function(n) book.Worksheets("ws-f1").Range(n).Text))
                   Assert.Equal("", book.Worksheets("FRACTIONS").Range("S2F1").Text)
                   Assert.Equal("24.5", book.Worksheets("infline").Range("F14").Text)
                   ' A successful sync disables its own button and moves to tab index 3. The
                   ' refused sync in the last test keeps the button enabled.
                   Assert.False(Ui.Form.cmdSyncG.Enabled)
                   Assert.Equal(3, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub GeometrySynchronizeDisablesCombinationsForMixedBridgeTypes()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        ' Type A on span 2 beside the shipped C gives a mixed design, which one message reports
        ' while both combination buttons are disabled.
        Ui.Run(Sub() Ui.Form.obB2TypeA.Checked = True)
        Assert.Equal({"Design Includes Mixed Bridge Types" & vbCr & "Combinations 1 & 2 Disabled"}, Ui.Click(Function() Ui.Form.cmdSyncG))
        Ui.Run(Sub() Assert.False(Ui.Form.cmdCombinations.Enabled OrElse Ui.Form.cmdComb2Run.Enabled))
        ' The shipped design (C and C) enables them again.
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Run(Sub() Assert.True(Ui.Form.cmdCombinations.Enabled AndAlso Ui.Form.cmdComb2Run.Enabled))
    End Sub

    <Fact>
    Public Sub GeometrySynchronizeRefusesABadSpanLengthAndStaysEnabled()
        Ui.Click(Function() Ui.Form.cmdLoad, Ui.Model)
        Ui.Run(Sub() Ui.Form.tbSpanLen_1.Text = "0")
        Dim shown = Ui.Click(Function() Ui.Form.cmdSyncG)
        Ui.Run(Sub()
                   ' A zero span 2 length is refused by name. cmdSyncG stays enabled and the form
                   ' shows tab index 2, where the value can be corrected.
                   Assert.Equal({"Length of Span 2 is INVALID"}, shown)
                   Assert.True(Ui.Form.cmdSyncG.Enabled)
                   Assert.Equal(2, Ui.Form.SSTab1.SelectedIndex)
               End Sub)
    End Sub
End Class
