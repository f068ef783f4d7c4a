Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents tbFW4 As System.Windows.Forms.TextBox
    Public WithEvents lbC2W1 As System.Windows.Forms.Label
    Public WithEvents tbFW3 As System.Windows.Forms.TextBox
    Friend WithEvents cbDead2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDead As System.Windows.Forms.CheckBox
    Friend WithEvents cbInclude As System.Windows.Forms.CheckBox
    Friend WithEvents gbDiffS2 As System.Windows.Forms.GroupBox
    Public WithEvents tbFDS As System.Windows.Forms.TextBox
    Public WithEvents lbComb2Progress As System.Windows.Forms.Label
    Friend WithEvents Loads2 As System.Windows.Forms.TabPage

    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents gb2Trucks As System.Windows.Forms.GroupBox
    Public WithEvents tb12a As System.Windows.Forms.TextBox
    Public WithEvents tb23a As System.Windows.Forms.TextBox
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents tb45a As System.Windows.Forms.TextBox
    Public WithEvents tb56a As System.Windows.Forms.TextBox
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents tb34b As System.Windows.Forms.TextBox
    Public WithEvents Label88 As System.Windows.Forms.Label

    Public WithEvents Label79 As System.Windows.Forms.Label

    Public WithEvents cmdClearC2 As System.Windows.Forms.Button
    Friend WithEvents cbDropAxles As System.Windows.Forms.CheckBox
    Public WithEvents cbGetConfirmation As System.Windows.Forms.CheckBox
    Friend WithEvents obCCFedit As System.Windows.Forms.RadioButton
    Public WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents obCCFcalc As System.Windows.Forms.RadioButton
    Friend WithEvents cbInclBraking As System.Windows.Forms.CheckBox
    Friend WithEvents cbInclBraking2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbULS4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbULS3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbULS2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbULS1 As System.Windows.Forms.CheckBox
    Public WithEvents cmdTutorial As System.Windows.Forms.Button
    Public WithEvents cmdGetLicense As System.Windows.Forms.Button

    Friend WithEvents gbQuake2 As System.Windows.Forms.GroupBox
    Public WithEvents Label86 As System.Windows.Forms.Label
    Public WithEvents tbFQ As System.Windows.Forms.TextBox
    Friend WithEvents cbMLF1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbMLF2 As System.Windows.Forms.CheckBox
    Public WithEvents lbProgress As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents cmdUnzip As System.Windows.Forms.Button
    Friend WithEvents gbPedestrian As System.Windows.Forms.GroupBox
    Public WithEvents tbPed As System.Windows.Forms.TextBox
    Public WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents gbBraking As System.Windows.Forms.GroupBox
    Public WithEvents tbStaticF As System.Windows.Forms.TextBox
    Public WithEvents tbPlusUTL As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents cbPrintPreview As System.Windows.Forms.CheckBox
    Public WithEvents lbRunProgress As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents tbRAMoment As System.Windows.Forms.TextBox
    Public WithEvents tbRAVertical As System.Windows.Forms.TextBox
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents tbLAMoment As System.Windows.Forms.TextBox
    Public WithEvents tbLAVertical As System.Windows.Forms.TextBox
    Public WithEvents Label90 As System.Windows.Forms.Label
End Class
