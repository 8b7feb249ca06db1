Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as its user would. Every step runs on one thread, since the program's
''' forms are the default instances of the thread that makes them, and each test starts the
''' program anew on a clean registry.
''' </summary>
Friend Module Ui

    Private ReadOnly steps As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartThread()

    Private Function StartThread() As Thread
        ' Mono's WebBrowser loads the engine stand-in, mono-webkit.dll beside the tests.
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Dim thread As New Thread(Sub()
                                     For Each stepToRun As Action In steps.GetConsumingEnumerable()
                                         stepToRun()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    ''' <summary>
    ''' Runs a test's body on the program's thread and passes on what it throws.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            steps.Add(Sub()
                          Try
                              body()
                          Catch ex As Exception
                              failure = ExceptionDispatchInfo.Capture(ex)
                          End Try
                          done.Set()
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public ReadOnly Property Forms As Global.ZenraRen.My.MyProject.MyForms
        Get
            Return Global.ZenraRen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every form, removes the program's registry key, lets the test store what it needs
    ''' there, and starts the program as My.Application does.
    ''' </summary>
    Public Sub StartProgram(Optional ByVal prepare As Action = Nothing)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Forms.sn_main = Nothing
        Forms.sn_registration = Nothing
        Forms.sn_about = Nothing
        Forms.sn_animation_216x288 = Nothing
        Forms.sn_animation_288x216 = Nothing
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ExampleVendor", False)
        If prepare IsNot Nothing Then prepare()
        Dim program As New Global.ZenraRen.My.MyApplication()
        GetType(Global.ZenraRen.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(program, Nothing)
        Dim mainForm As Form = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(program), Form)
        mainForm.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Stores a value in the registry as the program stores it.
    ''' </summary>
    Public Sub Store(ByVal name As String, ByVal value As String)
        With Forms.sn_main
            .f_set_registry_key(.f_simple_encrypt(name), .f_simple_encrypt(value))
        End With
    End Sub

    ''' <summary>
    ''' Starts the program and goes past the registration dialog with Trial.
    ''' </summary>
    Public Sub StartTrial()
        StartProgram()
        Forms.sn_registration.btn_ok.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Selects the node of tv_main at the path of node texts below "Module".
    ''' </summary>
    Public Sub Choose(ByVal ParamArray path() As String)
        Dim node As TreeNode = Forms.sn_main.tv_main.Nodes(0)
        For Each text As String In path
            node = node.Nodes.Cast(Of TreeNode).First(Function(child) child.Text = text)
        Next
        Forms.sn_main.tv_main.SelectedNode = node
        Application.DoEvents()
    End Sub

    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Lets the program handle its messages and timers until the condition holds or some
    ''' seconds have gone by.
    ''' </summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 5)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Does what shows a MessageBox, closes the box as a user would, and gives back its text.
    ''' </summary>
    Public Function AnswerMessageBox(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm")
                                       If box Is Nothing Then Return
                                       timer.Stop()
                                       ' Mono's MessageBox is a form that keeps its message in this field.
                                       text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                       box.Close()
                                   End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function
End Module
