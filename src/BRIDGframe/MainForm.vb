Imports BRIDGframe
Imports System
Imports Microsoft.Win32
Imports Ionic.Zip
Imports System.Management

Namespace Global.BRIDGframe
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents lbRunProgress As System.Windows.Forms.Label

    Public Cancelled As Boolean

    Private Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal vkey As Integer) As Integer

    Private Function CheckF1() As Boolean
        ' Any nonzero key state counts as pressed, so the key can be polled mid-run without focus
        ' or a message pump.
        If GetAsyncKeyState(System.Windows.Forms.Keys.F1) Then
            Dim iResult As Integer
            iResult = MsgBox("Press OK to Stop or Cancel to Continue", MsgBoxStyle.OkCancel, "BRIDGframe")
            If iResult = vbOK Then
                lbRunProgress.Text = "Output Cancelled"
                CheckF1 = True
                ' Only set here, never cleared, so it stays True for later checks.
                Cancelled = True
            Else
                CheckF1 = False
            End If
        Else
            CheckF1 = False
        End If
    End Function

End Class : End Namespace
