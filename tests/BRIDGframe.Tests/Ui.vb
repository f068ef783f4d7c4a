Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports BRIDGframe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: starts BRIDGframe as a user does (Module1.Main on its own STA thread), runs test
''' code on that thread, and answers the message boxes and dialogs the program shows.
''' </summary>
Friend Module Ui
    Public Form As MainForm
    ''' <summary>In order: a MsgBoxResult for a message box, a path for the file dialog, an
    ''' Action(Of Form) for one of the program's own dialogs. A message box with no answer
    ''' queued gets its first button, the program's own dialogs Cancel.</summary>
    Public ReadOnly Answers As New Queue(Of Object)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>What the Excel stand-in writes (macro runs and printed pages).</summary>
    Public ReadOnly Output As New StringWriter
    Public ReadOnly Model As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BRIDGftec.xls")
    ''' <summary>What the user saw: the splash while the program started, then the window.</summary>
    Public SplashShown As Boolean, SplashOpen As Boolean, StartTab As Integer, StartRun2 As Boolean
    Private WithEvents Answerer As System.Windows.Forms.Timer

    Public Sub Start()
        If Form IsNot Nothing Then Return
        Console.SetOut(Output)
        Dim t As New Thread(AddressOf Module1.Main)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Form.Invoke(CType(AddressOf Application.ExitThread, MethodInvoker))
        Do
            Thread.Sleep(10)
            SplashShown = SplashShown OrElse SplashVisible()
            Form = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault()
        Loop Until Form IsNot Nothing AndAlso Form.IsHandleCreated
        ' Form1_Load closes the splash: give it ten seconds.
        For wait = 1 To 200
            If Not SplashVisible() Then Exit For
            Thread.Sleep(50)
        Next
        Run(Sub()
                StartTab = Form.SSTab1.SelectedIndex
                StartRun2 = Form.cmdRun2.Enabled
                SplashOpen = SplashVisible()
                Answerer = New System.Windows.Forms.Timer With {.Interval = 50}
                Answerer.Start()
            End Sub)
    End Sub

    ''' <summary>Also read from the test's thread while the program's thread opens and closes forms.</summary>
    Private Function SplashVisible() As Boolean
        Try
            Return Application.OpenForms.OfType(Of SplashScreen)().Any(Function(f) f.Visible)
        Catch ex As InvalidOperationException
            Return False
        End Try
    End Function

    ''' <summary>Runs the action on the program's thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        Dim failure As Exception = Nothing
        Form.Invoke(CType(Sub()
                              Try
                                  action()
                              Catch ex As Exception
                                  failure = ex
                              End Try
                          End Sub, MethodInvoker))
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Loads a workbook through File > Load, the shipped model by default.</summary>
    Public Sub Load(Optional file As String = Nothing)
        Click(Function() Form.cmdLoad, If(file, Model))
    End Sub

    ''' <summary>Loads the shipped model or the file given (then makes an optional edit) and
    ''' synchronizes Geometry and Properties 1-3 in the order of work, member 1 of span 1 loaded
    ''' through Actions: Load.</summary>
    Public Sub LoadAndSyncProperties(Optional edit As Action = Nothing, Optional file As String = Nothing)
        Load(file)
        If edit IsNot Nothing Then Run(edit)
        Click(Function() Form.cmdSyncG)
        Raise(Form.tbML11, "OnClick", New Action(Of Form)(Sub(d) d.DialogResult = DialogResult.Yes))
        Click(Function() Form.cmdSyncP1)
        ' After Load answered Yes only leaving the tab strip enables Properties 2 Synchronize: the
        ' user's click into the tab makes the strip lose the focus first.
        Raise(Form.SSTab1, "OnLostFocus")
        Click(Function() Form.cmdSyncP2)
        Run(Sub() Assert.Equal(5, Form.SSTab1.SelectedIndex))
        Click(Function() Form.cmdSyncP3)
    End Sub

    ''' <summary>Clicks a button on its tab, answering what it shows; returns the messages it showed.</summary>
    Public Function Click(button As Func(Of Button), ParamArray queued As Object()) As List(Of String)
        Start()
        Messages.Clear()
        For Each a In queued
            Answers.Enqueue(a)
        Next
        Run(Sub()
                ' A user sees the button's tab before clicking it (PerformClick needs it visible).
                Dim page As Control = button()
                Do Until page Is Nothing OrElse TypeOf page Is TabPage
                    page = page.Parent
                Loop
                If page IsNot Nothing Then Form.SSTab1.SelectedTab = page
                button().PerformClick()
            End Sub)
        Answers.Clear()
        Return New List(Of String)(Messages)
    End Function

    ''' <summary>Raises a control event the way a user action does, e.g. Raise(box, "OnClick").</summary>
    Public Function Raise(control As Control, onEvent As String, ParamArray queued As Object()) As List(Of String)
        Messages.Clear()
        For Each a In queued
            Answers.Enqueue(a)
        Next
        Run(Sub() control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty}))
        Answers.Clear()
        Return New List(Of String)(Messages)
    End Function

    Private Function Field(owner As Object, name As String, Optional type As Type = Nothing) As Object
        Return If(type, owner.GetType()).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    ' The dialogs answered while they are still showing (Mono keeps a closed dialog's result).
    Private ReadOnly Answered As New HashSet(Of Form)

    ''' <summary>Answers after the tick: a timer does not tick again while its tick shows a dialog.</summary>
    Private Sub Later(answer As Action)
        Form.BeginInvoke(CType(Sub() answer(), MethodInvoker))
    End Sub

    Private Sub Hidden(sender As Object, e As EventArgs)
        Dim f As Form = sender
        If f.Visible Then Return
        Answered.Remove(f)
        RemoveHandler f.VisibleChanged, AddressOf Hidden
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse f Is Form OrElse Not Answered.Add(f) Then Continue For
            AddHandler f.VisibleChanged, AddressOf Hidden
            Dim kind = f.GetType().Name
            If kind = "DialogForm" AndAlso Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is String Then
                Dim file As String = Answers.Dequeue()
                CType(Field(Form.CommonDialog1Open, "fileNameComboBox", GetType(FileDialog)), ComboBox).Text = file
                Later(Sub() CType(Field(Form.CommonDialog1Open, "openSaveButton", GetType(FileDialog)), Button).PerformClick())
            ElseIf kind = "MessageBoxForm" Then
                Messages.Add(Field(f, "msgbox_text"))
                If Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is MsgBoxResult Then
                    f.DialogResult = Answers.Dequeue()
                Else
                    Select Case CType(Field(f, "msgbox_buttons"), MessageBoxButtons)
                        Case MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel : f.DialogResult = DialogResult.Yes
                        Case Else : f.DialogResult = DialogResult.OK
                    End Select
                End If
            ElseIf Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is Action(Of Form) Then
                Dim answer As Action(Of Form) = Answers.Dequeue()
                Later(Sub() answer(f))
            Else
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub
End Module
