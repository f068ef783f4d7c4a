Public Class Dialog4
    ''' <summary>
    ''' PrintComb becomes one "0"/"1" per box in this order: factors, load case 1, load case 2,
    ''' superstructure, left and right abutments, left and right piers, print preview, Comb. 2
    ''' pile values. Cancel leaves it alone: the caller prints nothing and clears it.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim Choice As String = ""
        For Each Box As CheckBox In New CheckBox() {cbFactors, cbLoadCase1, cbLoadCase2, cbSuper,
                cbLeftAbut, cbRightAbut, cbLeftPier, cbRightPier, cbPreview, cbPiles}
            Choice &= If(Box.Checked, "1", "0")
        Next
        MainForm.PrintComb = Choice
    End Sub
End Class
