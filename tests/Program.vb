<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as Module1.Main starts it, on a UI thread of its own, against a stand-in
''' printer state that the tests write, and answers the dialogs it opens: message boxes are read
''' and closed, file dialogs get FileAnswer, the print dialog prints, and the printer choice takes
''' PortAnswer.
''' </summary>
Friend Module Program
    Public ReadOnly StateFile As String = Path.Combine(Path.GetTempPath(), "ds2tools-tests-" & Process.GetCurrentProcess().Id & ".txt")
    Public ReadOnly Messages As New List(Of String)
    Public FileAnswer As String
    Public PortAnswer As Integer

    Private host As Control
    Private uiThread As Threading.Thread
    Private mainForm As frmMain
    Private ReadOnly answered As New Dictionary(Of Form, Date)

    ''' <summary>The running program's main window; starts the program when it is not running.</summary>
    Public Function Main() As frmMain
        If mainForm IsNot Nothing AndAlso Not mainForm.IsDisposed Then Return mainForm
        mainForm = Nothing
        If Not File.Exists(StateFile) Then WriteState()
        Environment.SetEnvironmentVariable("DS2_PRINTER", StateFile)
        Dim ready As New Threading.ManualResetEvent(False)
        Dim ui As New Threading.Thread(Sub()
                                           host = New Control()
                                           host.CreateControl()
                                           AddHandler Application.Idle, AddressOf FindMain
                                           ready.Set()
                                           Module1.Main()
                                           RemoveHandler Application.Idle, AddressOf FindMain
                                       End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.IsBackground = True
        If uiThread Is Nothing Then AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf EndProgram
        uiThread = ui
        ui.Start()
        ready.WaitOne()
        WaitFor(Function() mainForm IsNot Nothing)
        Return mainForm
    End Function

    ''' <summary>Ends the program's UI thread before the test domain unloads, so the unload does not abort it mid-paint.</summary>
    Private Sub EndProgram(ByVal sender As Object, ByVal e As EventArgs)
        If Not host.IsHandleCreated Then Return
        host.BeginInvoke(New Action(AddressOf Application.ExitThread))
        uiThread.Join(10000)
    End Sub

    ''' <summary>Takes the main window once it is the only form shown (Mono keeps a hidden print status form open).</summary>
    Private Sub FindMain(ByVal sender As Object, ByVal e As EventArgs)
        Dim shown() As Form = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray()
        If mainForm Is Nothing AndAlso shown.Length = 1 Then mainForm = TryCast(shown(0), frmMain)
    End Sub

    ''' <summary>Runs action on the program's UI thread and answers its dialogs until it returns.</summary>
    Public Sub Run(ByVal action As Action)
        Dim done As IAsyncResult = host.BeginInvoke(action)
        Do Until done.AsyncWaitHandle.WaitOne(50)
            host.Invoke(New Action(AddressOf AnswerDialog))
        Loop
        host.EndInvoke(done)
    End Sub

    ''' <summary>Lets the program run, answering its dialogs, until condition holds (at most 60 s).</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(60)
        Do Until CBool(host.Invoke(condition))
            If Now > limit Then Throw New TimeoutException()
            host.Invoke(New Action(AddressOf AnswerDialog))
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The open form of type T of the running program, Nothing when there is none.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return CType(host.Invoke(New Func(Of T)(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault())), T)
    End Function

    ''' <summary>Opens the job's form from its menu item, as a user does; a fresh instance when fresh is set.</summary>
    Public Function Open(Of T As Form)(ByVal item As ToolStripMenuItem, Optional ByVal fresh As Boolean = False) As T
        If fresh AndAlso OpenForm(Of T)() IsNot Nothing Then Run(Sub() OpenForm(Of T)().Close())
        Run(Sub() item.PerformClick())
        Return OpenForm(Of T)()
    End Function

    ''' <summary>Runs action on the program's UI thread with the printer gone, so that its reads and writes fail.</summary>
    Public Sub WithoutPrinter(ByVal action As Action)
        Dim port As Integer = GetCvPort.CvPort
        GetCvPort.CvPort = -1
        Try
            Run(action)
        Finally
            GetCvPort.CvPort = port
        End Try
    End Sub

    Private Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        Do Until type.GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) IsNot Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(target)
    End Function

    ''' <summary>
    ''' Answers the topmost modal dialog, again each second while it stays open. The answer is
    ''' posted, not run here, so a dialog that it opens in turn does not hold up the caller.
    ''' </summary>
    Private Sub AnswerDialog()
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing OrElse (answered.ContainsKey(dialog) AndAlso Now < answered(dialog).AddSeconds(1)) Then Return
        Dim first As Boolean = Not answered.ContainsKey(dialog)
        answered(dialog) = Now
        Dim answer As Action = Nothing
        Select Case dialog.GetType().Name
            Case "MessageBoxForm"
                If first Then Messages.Add(CStr(Field(dialog, "msgbox_text")))
                answer = AddressOf CType(Field(dialog, "buttons"), Button())(0).PerformClick
            Case "DialogForm"
                Dim owner As Object = Field(dialog, "owner")
                If TypeOf owner Is PrintDialog Then
                    answer = AddressOf CType(Field(owner, "accept_button"), Button).PerformClick
                Else
                    CType(owner, FileDialog).FileName = FileAnswer
                    owner.GetType().BaseType.GetField("disable_form_closed_event", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(owner, True)
                    answer = Sub() dialog.DialogResult = DialogResult.OK
                End If
            Case "frmPortSetting"
                CType(dialog, frmPortSetting).Combo1.SelectedIndex = PortAnswer
                answer = AddressOf CType(dialog, frmPortSetting).Command1.PerformClick
        End Select
        If answer IsNot Nothing Then host.BeginInvoke(answer)
    End Sub

    ''' <summary>Writes the stand-in printer's state: its shipped state with the given KEY=value lines over it.</summary>
    Public Sub WriteState(ByVal ParamArray lines() As String)
        Dim state As New List(Of String)(File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "printer.txt")))
        For Each line As String In lines
            Dim key As String = line.Substring(0, line.IndexOf("="c) + 1)
            state.RemoveAll(Function(l) l.StartsWith(key))
            state.Add(line)
        Next
        File.WriteAllLines(StateFile, state)
    End Sub

    ''' <summary>The value under key in the stand-in printer's state, Nothing when it has none.</summary>
    Public Function State(ByVal key As String) As String
        Return File.ReadAllLines(StateFile).Where(Function(l) l.StartsWith(key & "=")).Select(Function(l) l.Substring(key.Length + 1)).FirstOrDefault()
    End Function
End Module
