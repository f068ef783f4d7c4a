<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.lbDlgMsg = New System.Windows.Forms.Label()
        Me.obNewSection = New System.Windows.Forms.RadioButton()
        Me.obCurrentSection = New System.Windows.Forms.RadioButton()
        Me.obOtherSection = New System.Windows.Forms.RadioButton()
        Me.tbOtherSection = New System.Windows.Forms.TextBox()
        Me.obLength = New System.Windows.Forms.RadioButton()
        Me.tbLength = New System.Windows.Forms.TextBox()
        Me.obProfile = New System.Windows.Forms.RadioButton()
        Me.cbProfile = New System.Windows.Forms.ComboBox()
        Me.obNmbrMembers = New System.Windows.Forms.RadioButton()
        Me.tbNmbrMembers = New System.Windows.Forms.TextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout
        '
        'lbDlgMsg
        '
        Me.lbDlgMsg.Location = New System.Drawing.Point(12, 12)
        Me.lbDlgMsg.Name = "lbDlgMsg"
        Me.lbDlgMsg.Size = New System.Drawing.Size(306, 30)
        Me.lbDlgMsg.TabIndex = 0
        '
        'obNewSection
        '
        Me.obNewSection.AutoSize = true
        Me.obNewSection.Location = New System.Drawing.Point(24, 50)
        Me.obNewSection.Name = "obNewSection"
        Me.obNewSection.Size = New System.Drawing.Size(84, 17)
        Me.obNewSection.TabIndex = 1
        Me.obNewSection.TabStop = true
        Me.obNewSection.Text = "New Section"
        Me.obNewSection.UseVisualStyleBackColor = true
        '
        'obCurrentSection
        '
        Me.obCurrentSection.AutoSize = true
        Me.obCurrentSection.Location = New System.Drawing.Point(24, 74)
        Me.obCurrentSection.Name = "obCurrentSection"
        Me.obCurrentSection.Size = New System.Drawing.Size(98, 17)
        Me.obCurrentSection.TabIndex = 2
        Me.obCurrentSection.TabStop = true
        Me.obCurrentSection.Text = "Current Section"
        Me.obCurrentSection.UseVisualStyleBackColor = true
        '
        'obOtherSection
        '
        Me.obOtherSection.AutoSize = true
        Me.obOtherSection.Location = New System.Drawing.Point(24, 98)
        Me.obOtherSection.Name = "obOtherSection"
        Me.obOtherSection.Size = New System.Drawing.Size(93, 17)
        Me.obOtherSection.TabIndex = 3
        Me.obOtherSection.TabStop = true
        Me.obOtherSection.Text = "Other Section:"
        Me.obOtherSection.UseVisualStyleBackColor = true
        '
        'tbOtherSection
        '
        Me.tbOtherSection.Location = New System.Drawing.Point(170, 96)
        Me.tbOtherSection.Name = "tbOtherSection"
        Me.tbOtherSection.Size = New System.Drawing.Size(50, 20)
        Me.tbOtherSection.TabIndex = 4
        '
        'obLength
        '
        Me.obLength.AutoSize = true
        Me.obLength.Location = New System.Drawing.Point(24, 122)
        Me.obLength.Name = "obLength"
        Me.obLength.Size = New System.Drawing.Size(97, 17)
        Me.obLength.TabIndex = 5
        Me.obLength.TabStop = true
        Me.obLength.Text = "Member Length:"
        Me.obLength.UseVisualStyleBackColor = true
        '
        'tbLength
        '
        Me.tbLength.Location = New System.Drawing.Point(170, 120)
        Me.tbLength.Name = "tbLength"
        Me.tbLength.Size = New System.Drawing.Size(80, 20)
        Me.tbLength.TabIndex = 6
        '
        'obProfile
        '
        Me.obProfile.AutoSize = true
        Me.obProfile.Location = New System.Drawing.Point(24, 50)
        Me.obProfile.Name = "obProfile"
        Me.obProfile.Size = New System.Drawing.Size(84, 17)
        Me.obProfile.TabIndex = 7
        Me.obProfile.TabStop = true
        Me.obProfile.Text = "Span Profile:"
        Me.obProfile.UseVisualStyleBackColor = true
        '
        'cbProfile
        '
        Me.cbProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProfile.FormattingEnabled = true
        Me.cbProfile.Items.AddRange(New Object() {"Constant", "Variable", "Parabolic", "Tapered"})
        Me.cbProfile.Location = New System.Drawing.Point(170, 48)
        Me.cbProfile.Name = "cbProfile"
        Me.cbProfile.Size = New System.Drawing.Size(100, 21)
        Me.cbProfile.TabIndex = 8
        '
        'obNmbrMembers
        '
        Me.obNmbrMembers.AutoSize = true
        Me.obNmbrMembers.Location = New System.Drawing.Point(24, 50)
        Me.obNmbrMembers.Name = "obNmbrMembers"
        Me.obNmbrMembers.Size = New System.Drawing.Size(132, 17)
        Me.obNmbrMembers.TabIndex = 9
        Me.obNmbrMembers.TabStop = true
        Me.obNmbrMembers.Text = "Members in Span (1-7):"
        Me.obNmbrMembers.UseVisualStyleBackColor = true
        '
        'tbNmbrMembers
        '
        Me.tbNmbrMembers.Location = New System.Drawing.Point(170, 48)
        Me.tbNmbrMembers.Name = "tbNmbrMembers"
        Me.tbNmbrMembers.Size = New System.Drawing.Size(50, 20)
        Me.tbNmbrMembers.TabIndex = 10
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(162, 158)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 11
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = true
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(243, 158)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 12
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = true
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(330, 193)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.tbNmbrMembers)
        Me.Controls.Add(Me.obNmbrMembers)
        Me.Controls.Add(Me.cbProfile)
        Me.Controls.Add(Me.obProfile)
        Me.Controls.Add(Me.tbLength)
        Me.Controls.Add(Me.obLength)
        Me.Controls.Add(Me.tbOtherSection)
        Me.Controls.Add(Me.obOtherSection)
        Me.Controls.Add(Me.obCurrentSection)
        Me.Controls.Add(Me.obNewSection)
        Me.Controls.Add(Me.lbDlgMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Modify Properties"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents lbDlgMsg As Label
    Friend WithEvents obNewSection As RadioButton
    Friend WithEvents obCurrentSection As RadioButton
    Friend WithEvents obOtherSection As RadioButton
    Friend WithEvents tbOtherSection As TextBox
    Friend WithEvents obLength As RadioButton
    Friend WithEvents tbLength As TextBox
    Friend WithEvents obProfile As RadioButton
    Friend WithEvents cbProfile As ComboBox
    Friend WithEvents obNmbrMembers As RadioButton
    Friend WithEvents tbNmbrMembers As TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
