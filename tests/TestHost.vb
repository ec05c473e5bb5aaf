Imports System.Threading

' All tests drive the one main window on one UI thread, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread with its own message loop, as the running program does,
''' and points the local application data folder and PATH at test places before any program code runs.
''' Tests name the program's modules (globalvariables, ...) only inside Ui: Mono may set up a module
''' that a method names when it compiles the method, which would make the main window on the test thread.
''' </summary>
Public Module TestHost

    Public ReadOnly DataHome As String = MakeDataHome()
    Public ReadOnly AppFolder As String = Path.Combine(DataHome, "ValdaNix", "Easy Gamer Utility")
    Private uiControl As Control

    Private Function MakeDataHome() As String
        Dim home = Path.Combine(Path.GetTempPath(), "egu-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Path.Combine(home, "share"))
        Environment.SetEnvironmentVariable("HOME", home)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(home, "share"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(home, "config"))
        Dim stubs = Path.Combine(TestSourceFolder(), "..", "stubs")
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("EGU_STUB_LOG", Path.Combine(home, "share", "stubs.log"))
        ' The cmd.exe stand-in pings this machine instead of the servers the Ping Tool names.
        Environment.SetEnvironmentVariable("EGU_PING_HOST", "127.0.0.1")
        EnsureUiThread()
        Return Path.Combine(home, "share")
    End Function

    Private Function TestSourceFolder(<Runtime.CompilerServices.CallerFilePath> Optional here As String = "") As String
        Return Path.GetDirectoryName(here)
    End Function

    Private Sub EnsureUiThread()
        If uiControl IsNot Nothing Then Return
        ' Only locals are touched on the new thread: this runs while the module itself is being set up.
        Dim ready As New ManualResetEventSlim()
        Dim made As Control = Nothing
        Dim failed As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    ' The program's own handler (My.Application) is not running here; log instead of
                                    ' letting WinForms open its modal error dialog, which would stall every later test.
                                    AddHandler Application.ThreadException, Sub(o, ev) File.AppendAllText(Path.Combine(Path.GetTempPath(), "egu-tests-ui-errors.log"), ev.Exception.ToString() & vbLf)
                                    ' The first control made sets the thread that Await continuations return to, and
                                    ' the program's globals make the main window when first used, so both happen here.
                                    made = New Control()
                                    made.CreateControl()
                                    Dim handle = made.Handle
                                    Dim unused = globalvariables.localappdata
                                Catch ex As Exception
                                    ' E.g. no display: reported on the test thread rather than waited for.
                                    failed = ex
                                End Try
                                ready.Set()
                                If failed Is Nothing Then Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not ready.Wait(TimeSpan.FromMinutes(1)) Then Throw New Exception("The UI thread did not start (an error while Mono compiled it).")
        If failed IsNot Nothing Then Throw New Exception("The UI thread could not start: " & failed.Message, failed)
        uiControl = made
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Ui(action As Action)
        EnsureUiThread()
        Dim failure As Exception = Nothing
        uiControl.Invoke(Sub()
                             Try
                                 action()
                             Catch ex As Exception
                                 failure = ex
                             End Try
                         End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function Ui(Of T)(getter As Func(Of T)) As T
        Dim result As T
        Ui(Sub() result = getter())
        Return result
    End Function

    ''' <summary>Waits, letting the UI thread run, until the condition (read on the UI thread) holds.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < until
            If Ui(condition) Then Return True
            Thread.Sleep(50)
        End While
        Return False
    End Function

    ''' <summary>Clicks a control on the UI thread as the user does (labels and picture boxes have no PerformClick).</summary>
    Public Sub ClickOn(target As Control)
        Ui(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty}))
    End Sub

    ''' <summary>
    ''' Waits for a message box, closes it and returns its text. Its modal loop still runs the test's calls.
    ''' </summary>
    Public Function CloseMessageBox() As String
        Dim message As Form = Nothing
        Assert.True(WaitFor(Function()
                                message = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                Return message IsNot Nothing
                            End Function, 30))
        Dim text = Ui(Function() CStr(message.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(message)))
        Ui(Sub() message.Close())
        ' Disposed once its modal loop has ended: left to the finalizer at exit, an owned form
        ' crashes Mono's test host.
        Assert.True(WaitFor(Function() Not message.Visible))
        Ui(Sub() message.Dispose())
        Return text
    End Function

    ''' <summary>The stand-ins' log lines (explorer.exe, cmd.exe, taskmgr.exe calls).</summary>
    Public Function StubLog() As String
        Dim logPath = Environment.GetEnvironmentVariable("EGU_STUB_LOG")
        Return If(File.Exists(logPath), File.ReadAllText(logPath), "")
    End Function

    ''' <summary>The main window, loaded once as the program loads it.</summary>
    Public Function MainForm() As Form1
        Ui(Sub()
               If Not Easy_Gamer_Utility.My.MyProject.Forms.Form1.Visible Then Easy_Gamer_Utility.My.MyProject.Forms.Form1.Show()
           End Sub)
        ' Form1_Load runs on after its first Await; it clears EGUFirstLoadDontSave when it is done.
        WaitFor(Function() EGUFirstLoadDontSave = "False", 60)
        Return Ui(Function() Easy_Gamer_Utility.My.MyProject.Forms.Form1)
    End Function

    ''' <summary>A small game: a script that makes the marker file when it starts.</summary>
    Public Function GameScript(name As String, marker As String) As String
        Dim game = Path.Combine(DataHome, name)
        File.WriteAllText(game, "#!/bin/sh" & vbLf & "touch """ & marker & """" & vbLf)
        Process.Start("chmod", "+x """ & game & """").WaitForExit()
        Return game
    End Function

    ''' <summary>
    ''' Runs the real program with a switch on its own display (an Xvfb without reset) and with its own
    ''' home folder, while the shell line watch runs beside it ($! is the program), and returns what
    ''' both printed. Mono sometimes cannot open a display that is there, so such a start is made
    ''' again, up to three times in all.
    ''' </summary>
    Public Function RunProgram(home As String, switch As String, watch As String) As String
        Dim start As New ProcessStartInfo("xvfb-run", "-a -s ""-screen 0 1280x1024x24 -noreset"" bash -c 'timeout 40 mono ""$EGU_EXE"" " & switch & " & " & watch & "'") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        start.EnvironmentVariables("HOME") = home
        start.EnvironmentVariables("XDG_DATA_HOME") = Path.Combine(home, "share")
        start.EnvironmentVariables("EGU_EXE") = New Uri(GetType(Form1).Assembly.CodeBase).LocalPath
        Dim output = ""
        For attempt = 1 To 3
            Using program = Process.Start(start)
                Dim errors = program.StandardError.ReadToEndAsync()
                output = program.StandardOutput.ReadToEnd() & errors.Result
                Assert.True(program.WaitForExit(60000))
            End Using
            If Not output.Contains("Could not open display") Then Exit For
        Next
        Return output
    End Function

End Module
