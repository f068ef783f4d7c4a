' Shows the given error text in a modal exclamation message box titled BRIDGframe, then always
' returns True.
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Public Function SynchP2Error(ByVal EM As String) As Boolean
        MsgBox(EM, MsgBoxStyle.Exclamation, "BRIDGframe")
        Return True
    End Function

End Class
