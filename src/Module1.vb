Module Module1
    ' The default folder for Load, kept in My.Settings.MyFilePath by File > Default.
    Public FilePath As String

    ' Licence values. No licence code sets them, so the program runs unlicensed (demo mode).
    Public Valid As String
    Public RegStatus As String
    Public SerialNum As String
    Public ExpDate As String
    Public SpansLicensed As Short
    Public XLVersion As String

    Public Sub Main()
        FilePath = My.Settings.MyFilePath
        SplashScreen.Show()
        Application.Run(MainForm)
    End Sub
End Module
