' Loads the shipped model through the Ui helper and checks what loading leaves on the form. It
' covers the file name and folder labels, inputs copied from sheet DEFINE, the pile name lists,
' refusal of a non-model file and the folder kept by the default-path button.
Imports System.IO

Public Class FileTests
    <Fact>
    Public Sub LoadFillsTheTabsFromTheWorkbook()
        Ui.Start()
        Ui.Messages.Clear()
        Ui.Load()
        ' The message list is cleared before Load, so a demo-mode notice found here was shown by
        ' this load.
        Assert.Contains(Ui.Messages, Function(m) m.Contains("BRIDGframe Will Continue in Demo Mode"))
        Ui.Run(Sub()
                   Assert.Equal("BRIDGftec.xls", Ui.Form.lbFilename.Text)
                   Assert.Equal(Path.GetDirectoryName(Ui.Model), Ui.Form.lbPath.Text)
                   Dim wd = Ui.Form.xlBook.Worksheets("DEFINE")
                   Assert.Equal(wd.Range("PName").Text, Ui.Form.tbProject_0.Text)
                   Assert.True(Ui.Form.obSpans2.Checked)
                   Assert.Equal(wd.Range("LenSpan1").Text, Ui.Form.tbSpanLen_0.Text)
                   Assert.Equal("3", Ui.Form.tbDivSuper.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachLoadListsEachPileOnce()
        Ui.Load()
        Ui.Load()
        Ui.Run(Sub()
                   For Each list In {Ui.Form.cmbLAPname, Ui.Form.cmbRAPname, Ui.Form.cmbLPPname, Ui.Form.cmbRPPname}
                       Assert.NotEmpty(list.Items)
                       ' Loading twice must not duplicate entries, so the distinct item count must
                       ' equal the total count.
                       Assert.Equal(list.Items.Cast(Of Object)().Distinct().Count(), list.Items.Count)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadRefusesAFileThatIsNotAModel()
        Dim notModel = Path.Combine(Path.GetTempPath(), "notes.xls")
        File.WriteAllText(notModel, "shopping list" & vbLf)
        Ui.Load()
        Ui.Messages.Clear()
        ' A plain-text file named .xls is loaded after a good model. The good workbook, its file
        ' name and its DEFINE sheet must survive the refusal.
        Ui.Load(notModel)
        Ui.Run(Sub()
                   Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Error Number (cmdSyncG) 9"))
                   Assert.Equal("BRIDGftec.xls", Ui.Form.lbFilename.Text)
                   Assert.NotNull(Ui.Form.xlBook.Worksheets("DEFINE"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultSavesTheFolderAndTheNextLoadStartsThere()
        Ui.Load()
        Ui.Click(Function() Ui.Form.cmdPath)
        Ui.Run(Sub()
                   Assert.Equal(Ui.Form.lbPath.Text, BRIDGframe.My.MySettings.Default.MyFilePath)
                   Ui.Form.lbPath.Text = ""
               End Sub)
        Ui.Load()
        Ui.Run(Sub() Assert.Equal(Path.GetDirectoryName(Ui.Model), Ui.Form.CommonDialog1Open.InitialDirectory))
    End Sub
End Class
