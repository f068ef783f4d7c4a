' Holds the main window's state and lifecycle. The constructor builds the controls and Dispose
' releases them. CheckF1 lets calling code poll the F1 key and ask the user whether to stop.
' Fixed-size arrays and scalar fields hold the working data that the form's other members read and
' write, and the public ones can be reached from outside the form. When the user chooses to stop,
' CheckF1 changes two pieces of shared state: the Cancelled flag and the progress label.
Imports Microsoft.Office.Interop

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' MyBase.New must run first. VB then runs the field initializers, including the array
        ' allocations and the Excel.Global object, before InitializeComponent creates the
        ' controls.
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so managed components are released
        ' only then. components is Nothing when the designer added none.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases, so the window handle is released even when Disposing
        ' is False.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' In this Win32 call, the high bit of the result is set while the key is down, and the low bit
    ''' is set if the key was pressed since the previous call.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal vkey As Integer) As Integer

    Private Function CheckF1() As Boolean
        ' Any nonzero result counts as True. A press since the last poll therefore triggers the
        ' prompt even if F1 has already been released.
        If GetAsyncKeyState(System.Windows.Forms.Keys.F1) Then
            Dim iResult As Integer
            ' MsgBox is modal and blocks until the user answers. OK returns vbOK and Cancel
            ' returns vbCancel.
            iResult = MsgBox("Press OK to Stop or Cancel to Continue", MsgBoxStyle.OkCancel, "BRIDGframe")
            If iResult = vbOK Then
                lbRunProgress.Text = "Output Cancelled"
                CheckF1 = True
                ' Cancelled stays True after this point, because it is not reset here.
                Cancelled = True
            Else
                CheckF1 = False
            End If
        Else
            CheckF1 = False
        End If
    End Function

#Region "Variable Definitions"
    ''' <summary>
    ''' VB array sizes give the upper index, so Single(6) holds 7 values at indices 0 to 6. The same
    ''' rule applies to every allocation below.
    ''' </summary>
    Private DLa As Single() = New Single(6) {}
    Private PierShear As Short() = New Short(3) {}
    Private BType As String() = New String(2) {}
    Public NmbrMembers As Short() = New Short(3) {}
    Public Profiles As String() = New String(3) {}
    ''' <summary>
    ''' Short(3, 7) gives 4 rows by 8 columns, indexed (0..3, 0..7). MemberLengths and
    ''' PostProperties use the same shape.
    ''' </summary>
    Public MemberSections As Short(,) = New Short(3, 7) {}
    Public MemberLengths As String(,) = New String(3, 7) {}
    Private SpanComboType As String() = New String(3) {}
    Private PostProperties As String(,) = New String(3, 7) {}
    ''' <summary>
    ''' StdSections holds 426 rows of 5 columns, and PileSections holds 96 rows of 2 columns.
    ''' </summary>
    Private StdSections As String(,) = New String(425, 4) {}
    Private PileSections As String(,) = New String(95, 1) {}
    Private SBSini As Integer = 0
    Private MyBytes As Long = 0
    Private MySpeed As Integer = 0
    Private TruckName As String = ""
    Private ModelChanged As Boolean = False
    Private Cancelled As Boolean = False
    Private HideEQ As Boolean = False
    Private HideEQ2 As Boolean = False
    Private DivSuper As Short
    Private AnalysisSteps As Integer
    Private lenS1, lenS2, lenS3, lenBridge As Single
    Private Temp2 As Single
    Private nmbrPosted As Short
    Private EnterTime As Double
    Private txtMsg, txtName, ThisSupport, PreviousMember As String
    Private Const PW_Main As String = "<SHEET_PASSWORD>"
    ' Shared with Dialog1 and Dialog2 through the form's default instance.
    Public MySpan, MyMember, MySection As Short
    Public DlgMsg, Modified As String
    ''' <summary>
    ''' This object is created during form construction, so an Excel Global COM object exists for
    ''' the whole life of the form.
    ''' </summary>
    Private ExcelGlobal_definst As New Excel.Global

    ''' <summary>
    ''' WithEvents lets Handles clauses wire up these controls' events. Assigning a new control to
    ''' one of these fields moves its handlers to the new control.
    ''' </summary>
    Public WithEvents Label1_0 As Label
    Public WithEvents Label1_1 As Label
    Public WithEvents Label1_8 As Label
    Public WithEvents Label1_7 As Label
    Public WithEvents Label1_6 As Label
    Public WithEvents Label1_5 As Label
    Public WithEvents Label1_3 As Label
    Public WithEvents Label1_4 As Label
    Public WithEvents Label1_166 As Label
    Public WithEvents Label7 As Label
    Public WithEvents tbProject_5 As TextBox
    Public WithEvents tbProject_4 As TextBox
    Public WithEvents tbProject_3 As TextBox
    Public WithEvents tbProject_2 As TextBox
    Public WithEvents tbProject_0 As TextBox
    Public WithEvents cmdLoad As Button
    Public WithEvents tbProject_1 As TextBox
    Public WithEvents cmdPath As Button
    Public WithEvents FileTab As TabPage
    Public WithEvents tbAbutPilesRH As TextBox
    Public WithEvents tbAbutPilesLH As TextBox
    Public WithEvents tbAbutRigidRH As TextBox
    Public WithEvents tbAbutRigidLH As TextBox
    Public WithEvents tbAbutIntRH As TextBox
    Public WithEvents tbAbutIntLH As TextBox
    Public WithEvents Label1_19 As Label
    Public WithEvents Label1_18 As Label
    Public WithEvents Label1_17 As Label
    Public WithEvents Label1_16 As Label
    Public WithEvents Label1_15 As Label
    Public WithEvents Frame1_1 As GroupBox
    Public WithEvents tbSpanLen_2 As TextBox
    Public WithEvents tbSpanLen_1 As TextBox
    Public WithEvents tbSpanLen_0 As TextBox
    Public WithEvents Label1_14 As Label
    Public WithEvents Label1_13 As Label
    Public WithEvents Label1_12 As Label
    Public WithEvents Label1_11 As Label
    Public WithEvents Label1_10 As Label
    Public WithEvents Label1_9 As Label
    Public WithEvents Frame1_0 As GroupBox
    Public WithEvents Geo1 As TabPage
    Public WithEvents cmdSyncG As Button
    Public WithEvents Label1_71 As Label
    Public WithEvents Label1_70 As Label
    Public WithEvents Frame1_9 As GroupBox
    Public WithEvents tbPierIntLH As TextBox
    Public WithEvents tbPierIntRH As TextBox
    Public WithEvents tbPierRigidLH As TextBox
    Public WithEvents tbPierRigidRH As TextBox
    Public WithEvents tbPierPilesLH As TextBox
    Public WithEvents tbPierPilesRH As TextBox
    Public WithEvents Label1_62 As Label
    Public WithEvents Label1_63 As Label
    Public WithEvents Label1_64 As Label
    Public WithEvents Label1_65 As Label
    Public WithEvents Label1_61 As Label
    Public WithEvents Frame1_7 As GroupBox
    Public WithEvents Label3_2 As Label
    Public WithEvents Geo2 As TabPage
    Public WithEvents Factors2 As TabPage
    Public WithEvents Label3_3 As Label
    Public WithEvents cmdSyncP1 As Button
    Public WithEvents tbGG8 As TextBox
    Public WithEvents tbGG_1 As TextBox
    Public WithEvents tbGG_2 As TextBox
    Public WithEvents tbGG_3 As TextBox
    Public WithEvents tbGG_4 As TextBox
    Public WithEvents tbGG_5 As TextBox
    Public WithEvents tbGG_6 As TextBox

#End Region
End Class
'END OF SOURCE CODE
