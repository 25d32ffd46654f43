Imports System.Reflection
Imports System.Runtime.CompilerServices

' The children share one X display, and Mono's X11 code fails when another client's windows come and go.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Visual Basic's End ends the process that it runs in, so each test's body runs in a child process
''' of this test program, inside the program itself: its assembly runs as the entry assembly of an
''' application domain, with Form1 as the main window and stubs/ first on PATH. The body starts once
''' the main window is up.
''' </summary>
Public Module Child
    ''' <summary>The exit code of a child whose body ran to its end without End.</summary>
    Private Const Finished As Integer = 3
    Private InChild As Boolean

    Sub Main(args As String())
        Dim program = AppDomain.CreateDomain("program", Nothing, AppDomain.CurrentDomain.SetupInformation)
        program.SetData("test", args(0))
        program.DoCallBack(AddressOf RunTestOnceShown)
        program.ExecuteAssembly(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ShutisstorV1412.exe"))
    End Sub

    Private Sub RunTestOnceShown()
        InChild = True
        Dim body As EventHandler = Nothing
        body = Sub(sender, e)
                   RemoveHandler Application.Idle, body
                   Try
                       Dim test = GetType(Child).Assembly.GetTypes().Select(Function(t) t.GetMethod(CStr(AppDomain.CurrentDomain.GetData("test")))).First(Function(m) m IsNot Nothing)
                       test.Invoke(Activator.CreateInstance(test.DeclaringType), Nothing)
                       Environment.Exit(Finished)
                   Catch ex As TargetInvocationException
                       Console.WriteLine(ex.InnerException)
                       Environment.Exit(1)
                   End Try
               End Sub
        AddHandler Application.Idle, body
    End Sub

    ''' <summary>
    ''' In the test host: runs the calling test's body in a child process, checks that it ended
    ''' through End (ends) or ran to its end, and that the stand-ins' log holds just the commands
    ''' given, in any order; returns True. In the child: returns False, so that the body runs.
    ''' </summary>
    Function Parent(Optional ends As Boolean = False, Optional commands As String() = Nothing, <CallerMemberName> Optional name As String = "") As Boolean
        If InChild Then Return False
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim log = Path.Combine(dir, "commands.log")
        Directory.CreateDirectory(dir)
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ShutisstorV1412.Tests.exe") & """ " & name) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = dir}
        start.EnvironmentVariables("PATH") = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs")) & ":" & start.EnvironmentVariables("PATH")
        start.EnvironmentVariables("SHUTISSTOR_LOG") = log
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEndAsync()
            If Not child.WaitForExit(60000) Then child.Kill()
            child.WaitForExit()
            Assert.True(child.ExitCode = If(ends, 0, Finished), name & " exited " & child.ExitCode & ": " & output.Result)
        End Using
        If commands Is Nothing Then commands = {}
        ' The stand-ins may still be writing when the program has ended.
        Dim logged As String() = {}
        For i = 1 To 100
            If File.Exists(log) Then logged = File.ReadAllLines(log)
            If logged.Length >= commands.Length Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(commands.OrderBy(Function(c) c), logged.OrderBy(Function(c) c))
        Directory.Delete(dir, True)
        Return True
    End Function

    ''' <summary>The program's main window, Form1's default instance.</summary>
    ReadOnly Property MainWindow As Form1
        Get
            Return Shutisstor_V_14._1._2.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Lets the program handle its messages and timers for the given time.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The window state that the program set. Under Xvfb no window manager iconifies a window, and
    ''' Mono's WindowState reads the state back from X, so the form's own record of it is read.
    ''' </summary>
    Function StateSet(window As Form) As FormWindowState
        Return CType(GetType(Form).GetField("window_state", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(window), FormWindowState)
    End Function

    ''' <summary>Raises an event of a control or component as Windows Forms does, by its On method.</summary>
    Sub Raise(target As Object, method As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub
End Module
