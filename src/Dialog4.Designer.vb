<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog4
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
        Me.cbFactors = New System.Windows.Forms.CheckBox()
        Me.cbLoadCase1 = New System.Windows.Forms.CheckBox()
        Me.cbLoadCase2 = New System.Windows.Forms.CheckBox()
        Me.cbSuper = New System.Windows.Forms.CheckBox()
        Me.cbLeftAbut = New System.Windows.Forms.CheckBox()
        Me.cbRightAbut = New System.Windows.Forms.CheckBox()
        Me.cbLeftPier = New System.Windows.Forms.CheckBox()
        Me.cbRightPier = New System.Windows.Forms.CheckBox()
        Me.cbPreview = New System.Windows.Forms.CheckBox()
        Me.cbPiles = New System.Windows.Forms.CheckBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout
        '
        'cbFactors
        '
        Me.cbFactors.AutoSize = true
        Me.cbFactors.Checked = true
        Me.cbFactors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFactors.Location = New System.Drawing.Point(16, 12)
        Me.cbFactors.Name = "cbFactors"
        Me.cbFactors.Size = New System.Drawing.Size(186, 17)
        Me.cbFactors.TabIndex = 0
        Me.cbFactors.Text = "Loading Combination Factors"
        Me.cbFactors.UseVisualStyleBackColor = true
        '
        'cbLoadCase1
        '
        Me.cbLoadCase1.AutoSize = true
        Me.cbLoadCase1.Checked = true
        Me.cbLoadCase1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLoadCase1.Location = New System.Drawing.Point(16, 35)
        Me.cbLoadCase1.Name = "cbLoadCase1"
        Me.cbLoadCase1.Size = New System.Drawing.Size(90, 17)
        Me.cbLoadCase1.TabIndex = 1
        Me.cbLoadCase1.Text = "Load Case 1"
        Me.cbLoadCase1.UseVisualStyleBackColor = true
        '
        'cbLoadCase2
        '
        Me.cbLoadCase2.AutoSize = true
        Me.cbLoadCase2.Checked = true
        Me.cbLoadCase2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLoadCase2.Location = New System.Drawing.Point(16, 58)
        Me.cbLoadCase2.Name = "cbLoadCase2"
        Me.cbLoadCase2.Size = New System.Drawing.Size(90, 17)
        Me.cbLoadCase2.TabIndex = 2
        Me.cbLoadCase2.Text = "Load Case 2"
        Me.cbLoadCase2.UseVisualStyleBackColor = true
        '
        'cbSuper
        '
        Me.cbSuper.AutoSize = true
        Me.cbSuper.Checked = true
        Me.cbSuper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSuper.Location = New System.Drawing.Point(16, 81)
        Me.cbSuper.Name = "cbSuper"
        Me.cbSuper.Size = New System.Drawing.Size(108, 17)
        Me.cbSuper.TabIndex = 3
        Me.cbSuper.Text = "Superstructure"
        Me.cbSuper.UseVisualStyleBackColor = true
        '
        'cbLeftAbut
        '
        Me.cbLeftAbut.AutoSize = true
        Me.cbLeftAbut.Checked = true
        Me.cbLeftAbut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLeftAbut.Location = New System.Drawing.Point(16, 104)
        Me.cbLeftAbut.Name = "cbLeftAbut"
        Me.cbLeftAbut.Size = New System.Drawing.Size(108, 17)
        Me.cbLeftAbut.TabIndex = 4
        Me.cbLeftAbut.Text = "Left Abutments"
        Me.cbLeftAbut.UseVisualStyleBackColor = true
        '
        'cbRightAbut
        '
        Me.cbRightAbut.AutoSize = true
        Me.cbRightAbut.Checked = true
        Me.cbRightAbut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbRightAbut.Location = New System.Drawing.Point(16, 127)
        Me.cbRightAbut.Name = "cbRightAbut"
        Me.cbRightAbut.Size = New System.Drawing.Size(114, 17)
        Me.cbRightAbut.TabIndex = 5
        Me.cbRightAbut.Text = "Right Abutments"
        Me.cbRightAbut.UseVisualStyleBackColor = true
        '
        'cbLeftPier
        '
        Me.cbLeftPier.AutoSize = true
        Me.cbLeftPier.Checked = true
        Me.cbLeftPier.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbLeftPier.Location = New System.Drawing.Point(16, 150)
        Me.cbLeftPier.Name = "cbLeftPier"
        Me.cbLeftPier.Size = New System.Drawing.Size(84, 17)
        Me.cbLeftPier.TabIndex = 6
        Me.cbLeftPier.Text = "Left Piers"
        Me.cbLeftPier.UseVisualStyleBackColor = true
        '
        'cbRightPier
        '
        Me.cbRightPier.AutoSize = true
        Me.cbRightPier.Checked = true
        Me.cbRightPier.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbRightPier.Location = New System.Drawing.Point(16, 173)
        Me.cbRightPier.Name = "cbRightPier"
        Me.cbRightPier.Size = New System.Drawing.Size(90, 17)
        Me.cbRightPier.TabIndex = 7
        Me.cbRightPier.Text = "Right Piers"
        Me.cbRightPier.UseVisualStyleBackColor = true
        '
        'cbPreview
        '
        Me.cbPreview.AutoSize = true
        Me.cbPreview.Location = New System.Drawing.Point(16, 204)
        Me.cbPreview.Name = "cbPreview"
        Me.cbPreview.Size = New System.Drawing.Size(102, 17)
        Me.cbPreview.TabIndex = 8
        Me.cbPreview.Text = "Print Preview"
        Me.cbPreview.UseVisualStyleBackColor = true
        '
        'cbPiles
        '
        Me.cbPiles.AutoSize = true
        Me.cbPiles.Location = New System.Drawing.Point(16, 227)
        Me.cbPiles.Name = "cbPiles"
        Me.cbPiles.Size = New System.Drawing.Size(138, 17)
        Me.cbPiles.TabIndex = 9
        Me.cbPiles.Text = "Comb. 2 Pile Values"
        Me.cbPiles.UseVisualStyleBackColor = true
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(210, 12)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = true
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(210, 41)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 11
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = true
        '
        'Dialog4
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(297, 254)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.cbPiles)
        Me.Controls.Add(Me.cbPreview)
        Me.Controls.Add(Me.cbRightPier)
        Me.Controls.Add(Me.cbLeftPier)
        Me.Controls.Add(Me.cbRightAbut)
        Me.Controls.Add(Me.cbLeftAbut)
        Me.Controls.Add(Me.cbSuper)
        Me.Controls.Add(Me.cbLoadCase2)
        Me.Controls.Add(Me.cbLoadCase1)
        Me.Controls.Add(Me.cbFactors)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Dialog4"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Combinations"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents cbFactors As CheckBox
    Friend WithEvents cbLoadCase1 As CheckBox
    Friend WithEvents cbLoadCase2 As CheckBox
    Friend WithEvents cbSuper As CheckBox
    Friend WithEvents cbLeftAbut As CheckBox
    Friend WithEvents cbRightAbut As CheckBox
    Friend WithEvents cbLeftPier As CheckBox
    Friend WithEvents cbRightPier As CheckBox
    Friend WithEvents cbPreview As CheckBox
    Friend WithEvents cbPiles As CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
