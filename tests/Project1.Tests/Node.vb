' Test helper: starts the load-service stand-in and the program itself on one UI thread, as its
' Main does, and runs each test's steps on that thread.
Imports System.Diagnostics
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Node

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly DataFolder As String = Path.Combine(Folder, "C:", "MARS PMACS 03_29_05")

    Private server As Process
    Private ReadOnly answered As New List(Of String)
    Private uiThread As Thread
    Private startup As PMACSstartup

    ''' <summary>The state estimate that start-up left, before any poll ran.</summary>
    Public StartupEstimate(,) As Double
    ''' <summary>Whether both workers were running before the window was closed.</summary>
    Public WorkersRanBeforeClose As Boolean

    ''' <summary>Starts a fresh stand-in (new state), with its command-line options.</summary>
    Public Sub StartServer(ParamArray options As String())
        StopServer()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, "PmacsServer.exe") & """ http://127.0.0.1:8089/pmacs " & String.Join(" ", options))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        server = Process.Start(info)
        server.StandardOutput.ReadLine()
    End Sub

    Public Sub StopServer()
        If server IsNot Nothing AndAlso Not server.HasExited Then
            server.Kill()
            server.WaitForExit()
        End If
        server = Nothing
    End Sub

    ''' <summary>
    ''' Starts the program once: the start-up window, the main window and both workers. Once the
    ''' workers have polled, the window is closed (the close is then cancelled, so the forms stay
    ''' for the tests) and they stop.
    ''' </summary>
    Public Sub StartProgram()
        If uiThread IsNot Nothing Then Return
        Environment.CurrentDirectory = Folder
        StartServer()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() StopServer()
        Dim started As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  WindowsFormsSynchronizationContext.AutoInstall = False
                                  AnswerMessageBoxes()
                                  startup = PMACSstartup.DefInstance
                                  AddHandler startup.Load, Sub()
                                                               KeepStartupEstimate()
                                                               started.Set()
                                                           End Sub
                                  Application.Run(startup)
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        started.WaitOne()
        CloseAfterFirstPolls()
    End Sub

    ' Apart from StartProgram, since the runtime may set up Variables as soon as a method that
    ' names it is compiled, and the program must be the first to do that, on its own thread.
    Private Sub CloseAfterFirstPolls()
        Dim deadline As Date = Date.Now.AddSeconds(30)
        While (Variables.TableAlarmData.Rows.Count = 0 Or Not Variables.gotNewGfMeasurement) And Date.Now < deadline
            Thread.Sleep(50)
        End While
        Run(Sub()
                Dim main As PMACSmain = PMACSmain.DefInstance
                WorkersRanBeforeClose = main.threadLoadData.IsAlive And main.threadGfMeasure.IsAlive
                AddHandler startup.Closing, Sub(sender As Object, e As System.ComponentModel.CancelEventArgs) e.Cancel = True
                startup.Close()
            End Sub)
    End Sub

    Private Sub KeepStartupEstimate()
        StartupEstimate = CType(Variables.x_est.Clone(), Double(,))
    End Sub

    ''' <summary>Runs the steps on the UI thread; an exception there fails the test.</summary>
    Public Sub Run(ByVal steps As Action)
        MessageBoxes(steps)
    End Sub

    ''' <summary>
    ''' Runs the steps on the UI thread and returns the captions of the message boxes they showed;
    ''' every box is answered with its default button.
    ''' </summary>
    Public Function MessageBoxes(ByVal steps As Action) As List(Of String)
        Dim first As Integer = answered.Count
        Dim failure As ExceptionDispatchInfo = Nothing
        startup.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 steps()
                                             Catch ex As Exception
                                                 failure = ExceptionDispatchInfo.Capture(ex)
                                             End Try
                                         End Sub))
        If failure IsNot Nothing Then failure.Throw()
        Return answered.Skip(first).ToList()
    End Function

    ''' <summary>Answers every message box the program shows, keeping its caption.</summary>
    Private Sub AnswerMessageBoxes()
        Dim answer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                                        answered.Add(box.Text)
                                        box.Close()
                                    Next
                                End Sub
        answer.Start()
    End Sub

    ''' <summary>Raises a control's Click or DoubleClick as a user's click does.</summary>
    Public Sub Click(ByVal target As Control, Optional ByVal eventName As String = "Click")
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>One poll, as LoadDataWorkerThread runs it.</summary>
    Public Sub Poll()
        Dim Y As Integer
        Initialization.LoadData(Y)
    End Sub

End Module
