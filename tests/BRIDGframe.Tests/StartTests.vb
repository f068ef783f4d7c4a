Public Class StartTests
    <Fact>
    Public Sub StartShowsFileTabUnlicensed()
        Ui.Start()
        Assert.Equal(0, Ui.StartTab)
        Assert.False(Ui.SplashShown)
        Ui.Run(Sub()
                   Assert.Contains("License Status: " & vbCr, Ui.Form.Label7.Text)
                   Assert.Contains("Spans Licensed: 0", Ui.Form.Label7.Text)
                   Assert.False(Ui.Form.tbDivSuper.Enabled)
               End Sub)
    End Sub
End Class
