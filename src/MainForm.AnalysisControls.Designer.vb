Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdSelectAll As System.Windows.Forms.Button
    Public WithEvents cbPrint_19 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_18 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_17 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_16 As System.Windows.Forms.CheckBox
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cbPrint_0 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_1 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_2 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_3 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_5 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_7 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_9 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_10 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_11 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_12 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_13 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_14 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_15 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_4 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_6 As System.Windows.Forms.CheckBox
    Public WithEvents cbPrint_8 As System.Windows.Forms.CheckBox
    Public WithEvents Frame1_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRun2 As System.Windows.Forms.Button
    Public WithEvents tbVehLoc As System.Windows.Forms.TextBox
    Public WithEvents tbSubLoc As System.Windows.Forms.TextBox
    Public WithEvents tbSuperLoc As System.Windows.Forms.TextBox
    Public WithEvents Label1_148 As System.Windows.Forms.Label
    Public WithEvents Label1_147 As System.Windows.Forms.Label
    Public WithEvents Label1_146 As System.Windows.Forms.Label
    Public WithEvents Frame1_21 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRun1 As System.Windows.Forms.Button
    Public WithEvents tbDivSuper As System.Windows.Forms.TextBox
    Public WithEvents Label1_25 As System.Windows.Forms.Label
    Public WithEvents Frame1_20 As System.Windows.Forms.GroupBox
    Public WithEvents Analysis As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
End Class
