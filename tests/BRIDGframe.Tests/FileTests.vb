Imports System.IO

Public Class FileTests
    <Fact>
    Public Sub LoadRefusesAFileThatIsNotAModel()
        Dim notModel = Path.Combine(Path.GetTempPath(), "notes.xls")
        File.WriteAllText(notModel, "shopping list" & vbLf)
        Ui.Start()
        Ui.Messages.Clear()
        Ui.Load(notModel)
        Ui.Run(Sub()
                   Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Error Number (cmdSyncG) 9"))
                   Assert.NotEqual("notes.xls", Ui.Form.lbFilename.Text)
               End Sub)
    End Sub
End Class
