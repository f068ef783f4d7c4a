Public Class StartTests
    <Fact>
    Public Sub StartShowsFileTabUnlicensed()
        Ui.Start()
        Ui.Run(Sub()
                   Assert.Equal(0, Ui.Form.SSTab1.SelectedIndex)
                   Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is BRIDGframe.SplashScreen AndAlso f.Visible)
                   Assert.Contains("License Status: " & vbCr, Ui.Form.Label7.Text)
                   Assert.Contains("Spans Licensed: 0", Ui.Form.Label7.Text)
                   Assert.False(Ui.Form.tbDivSuper.Enabled)
               End Sub)
    End Sub
End Class
