<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdAload = New System.Windows.Forms.Button()
        Me.cmdAmodify = New System.Windows.Forms.Button()
        Me.cmdAcancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbActionsMember = New System.Windows.Forms.Label()
        Me.lbActionsSection = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbActionsSpan = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout
        '
        'cmdAload
        '
        Me.cmdAload.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.cmdAload.Location = New System.Drawing.Point(37, 121)
        Me.cmdAload.Name = "cmdAload"
        Me.cmdAload.Size = New System.Drawing.Size(92, 25)
        Me.cmdAload.TabIndex = 1
        Me.cmdAload.Text = "Load"
        Me.cmdAload.UseVisualStyleBackColor = true
        '
        'cmdAmodify
        '
        Me.cmdAmodify.DialogResult = System.Windows.Forms.DialogResult.No
        Me.cmdAmodify.Location = New System.Drawing.Point(37, 152)
        Me.cmdAmodify.Name = "cmdAmodify"
        Me.cmdAmodify.Size = New System.Drawing.Size(92, 25)
        Me.cmdAmodify.TabIndex = 3
        Me.cmdAmodify.Text = "Modify"
        Me.cmdAmodify.UseVisualStyleBackColor = true
        '
        'cmdAcancel
        '
        Me.cmdAcancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAcancel.Location = New System.Drawing.Point(37, 183)
        Me.cmdAcancel.Name = "cmdAcancel"
        Me.cmdAcancel.Size = New System.Drawing.Size(92, 25)
        Me.cmdAcancel.TabIndex = 4
        Me.cmdAcancel.Text = "Cancel"
        Me.cmdAcancel.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(135, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Load Section Properties"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(135, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Modify Member and Span Properties"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(135, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cancel"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Member Number:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbActionsMember
        '
        Me.lbActionsMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbActionsMember.Location = New System.Drawing.Point(161, 49)
        Me.lbActionsMember.Name = "lbActionsMember"
        Me.lbActionsMember.Size = New System.Drawing.Size(42, 20)
        Me.lbActionsMember.TabIndex = 10
        Me.lbActionsMember.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbActionsSection
        '
        Me.lbActionsSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbActionsSection.Location = New System.Drawing.Point(161, 79)
        Me.lbActionsSection.Name = "lbActionsSection"
        Me.lbActionsSection.Size = New System.Drawing.Size(42, 20)
        Me.lbActionsSection.TabIndex = 12
        Me.lbActionsSection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 18)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Section Number:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbActionsSpan
        '
        Me.lbActionsSpan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbActionsSpan.Location = New System.Drawing.Point(161, 18)
        Me.lbActionsSpan.Name = "lbActionsSpan"
        Me.lbActionsSpan.Size = New System.Drawing.Size(42, 20)
        Me.lbActionsSpan.TabIndex = 14
        Me.lbActionsSpan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 18)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Span Number:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dialog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 233)
        Me.Controls.Add(Me.lbActionsSpan)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbActionsSection)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbActionsMember)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAcancel)
        Me.Controls.Add(Me.cmdAmodify)
        Me.Controls.Add(Me.cmdAload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Dialog2"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Actions"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents cmdAload As System.Windows.Forms.Button
    Friend WithEvents cmdAmodify As System.Windows.Forms.Button
    Friend WithEvents cmdAcancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lbActionsMember As Label
    Friend WithEvents lbActionsSection As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbActionsSpan As Label
    Friend WithEvents Label8 As Label
End Class
