''' <summary>
''' Starts the program as a user does and checks the splash shows then closes, the File tab opens,
''' zero spans are licensed and tbDivSuper is disabled.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsFileTabUnlicensed()
        Ui.Start()
        Assert.True(Ui.SplashShown)
        Assert.False(Ui.SplashOpen)
        Assert.Equal(0, Ui.StartTab)
        Ui.Run(Sub()
                   Assert.Contains("License Status: " & vbCr, Ui.Form.Label7.Text)
                   Assert.Contains("Spans Licensed: 0", Ui.Form.Label7.Text)
                   Assert.False(Ui.Form.tbDivSuper.Enabled)
               End Sub)
    End Sub
End Class
