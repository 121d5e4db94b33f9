' Test helpers: the install step, one UI thread that owns every form (frmMain is global),
' and answering the message boxes and dialogs that the program shows while a test runs.
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport

    Private UiThread As Thread
    Private Marshaller As Control
    Private ReadOnly UiReady As New ManualResetEvent(False)
    Private WithEvents DialogTimer As System.Windows.Forms.Timer
    Private ReadOnly Answers As New Queue(Of MsgBoxResult)
    Private ReadOnly Handlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))

    ' The types of frmMain's children right after the program started (frmMain shown).
    Public ReadOnly StartChildren As New List(Of Type)

    ' The text of every message box shown since the last Answer call.
    Public ReadOnly Messages As New List(Of String)

    ' The program's folder, as the README's start command writes it into the registry.
    Public ReadOnly Property ProgramDirectory As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "/"
        End Get
    End Property

    ' The install step: the registry value that GetApplicationPath reads.
    Public Sub Install()
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\\Sample Labs Ltd. ®\\Programa W-2 e Informativas " & PayYear & " ©")
        key.SetValue("Program Directory", ProgramDirectory)
        key.Close()
    End Sub

    ' A new empty folder for company files.
    Public Function NewDataFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "garterex-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' Runs the action on the UI thread and rethrows what it throws.
    Public Sub OnUi(ByVal action As Action)
        EnsureUi()
        Dim failure As ExceptionDispatchInfo = Nothing
        Marshaller.Invoke(New MethodInvoker(Sub()
                                                Try
                                                    action()
                                                Catch ex As Exception
                                                    failure = ExceptionDispatchInfo.Capture(ex)
                                                End Try
                                            End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public Function OnUi(Of T)(ByVal fn As Func(Of T)) As T
        Dim result As T
        OnUi(Sub() result = fn())
        Return result
    End Function

    ' The renderings that the printer stand-in has written (Prints/ beside the program): of one report, or all.
    Public Function PrintFiles(Optional ByVal report As String = "") As List(Of String)
        Dim folder As String = IO.Path.Combine(ProgramDirectory, "Prints")
        If Not IO.Directory.Exists(folder) Then Return New List(Of String)
        Return New List(Of String)(IO.Directory.GetFiles(folder, If(report = "", "*.txt", report & "_*.txt")))
    End Function

    ' Clears Messages and queues the answers for the next message boxes; a box with no queued
    ' answer gets OK (or Yes, where it has no OK).
    Public Sub Answer(ByVal ParamArray results() As MsgBoxResult)
        SyncLock Answers
            Messages.Clear()
            Answers.Clear()
            Handlers.Clear()
            For Each r As MsgBoxResult In results
                Answers.Enqueue(r)
            Next
        End SyncLock
    End Sub

    ' Runs handle once on the next shown form of type T (a modal dialog such as a login or a picker).
    Public Sub WhenShown(Of T As Form)(ByVal handle As Action(Of T))
        SyncLock Answers
            Handlers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f As Form) handle(DirectCast(f, T))))
        End SyncLock
    End Sub

    ' The open forms of type T, children of frmMain included.
    Public Function OpenForms(Of T As Form)() As List(Of T)
        Return OnUi(Function()
                        Dim found As New List(Of T)
                        For Each f As Form In Application.OpenForms
                            If TypeOf f Is T AndAlso Not f.IsDisposed Then found.Add(DirectCast(f, T))
                        Next
                        For Each f As Form In frmMain.MdiChildren
                            If TypeOf f Is T AndAlso Not f.IsDisposed AndAlso Not found.Contains(DirectCast(f, T)) Then found.Add(DirectCast(f, T))
                        Next
                        Return found
                    End Function)
    End Function

    ' Disposes every screen left in the main window: a test class's teardown.
    Public Sub DisposeScreens()
        OnUi(Sub()
                 For Each f As Form In frmMain.MdiChildren
                     f.Dispose()
                 Next
             End Sub)
    End Sub

    ' Clicks a button through its own Click handlers.
    Public Sub Click(ByVal button As Button)
        OnUi(Sub() button.PerformClick())
    End Sub

    Private Sub EnsureUi()
        SyncLock UiReady
            If UiThread IsNot Nothing Then Return
            Install()
            ' The program runs in its users' culture (en-US), not the invariant one of a bare CI machine.
            Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
            UiThread = New Thread(AddressOf UiLoop)
            UiThread.IsBackground = True
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
            UiReady.WaitOne()
        End SyncLock
        OnUi(Sub()
                 frmMain.Show()
                 Application.DoEvents()
                 For Each child As Form In frmMain.MdiChildren
                     StartChildren.Add(child.GetType())
                 Next
             End Sub)
    End Sub

    Private Sub UiLoop()
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Marshaller = New Control()
        Marshaller.CreateControl()
        Dim handle As IntPtr = Marshaller.Handle
        DialogTimer = New System.Windows.Forms.Timer()
        DialogTimer.Interval = 50
        DialogTimer.Start()
        UiReady.Set()
        Application.Run()
    End Sub

    Private Sub DialogTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DialogTimer.Tick
        Dim forms As New List(Of Form)
        For Each f As Form In Application.OpenForms
            forms.Add(f)
        Next
        For Each f As Form In forms
            If f.IsDisposed OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Dim result As MsgBoxResult
                SyncLock Answers
                    If f.Tag IsNot Nothing Then Continue For
                    f.Tag = "answered"
                    Messages.Add(text)
                    If Answers.Count > 0 Then
                        result = Answers.Dequeue()
                    Else
                        Dim buttons As MessageBoxButtons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                        result = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, MsgBoxResult.Yes, MsgBoxResult.Ok)
                    End If
                End SyncLock
                f.DialogResult = CType(result, DialogResult)
            ElseIf f.Modal Then
                Dim handler As Action(Of Form) = Nothing
                SyncLock Answers
                    For Each h As KeyValuePair(Of Type, Action(Of Form)) In Handlers
                        If h.Key.IsInstanceOfType(f) Then
                            handler = h.Value
                            Handlers.Remove(h)
                            Exit For
                        End If
                    Next
                End SyncLock
                If handler IsNot Nothing Then handler(f)
            End If
        Next
    End Sub

End Module
