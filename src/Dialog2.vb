''' <summary>
''' Fills three labels with the span, member and section values read from MainForm when loading, and
''' closes when any of its three buttons is clicked.
''' </summary>
Public Class Dialog2
    Private Sub Dialog2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbActionsSpan.Text = MainForm.MySpan
        lbActionsMember.Text = MainForm.MyMember
        lbActionsSection.Text = MainForm.MySection
        cmdAload.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves all three buttons, so each of them only closes the dialog.
    ''' </summary>
    Private Sub cmdCmd_Click(sender As Object, e As EventArgs) _
        Handles cmdAcancel.Click, cmdAload.Click, cmdAmodify.Click
        Me.Close()
    End Sub
End Class
