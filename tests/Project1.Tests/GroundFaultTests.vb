''' <summary>
''' Checks ground-fault detection on the ground-fault screen against a load service started with
''' "--fault" options that raise chosen bus readings. Each test runs its steps on the UI thread
''' through Node.Run, so forms and Variables are touched only there.
''' GroundFault.ThreadVersionGFDetection measures one bus and updates the Variables flag for that
''' bus, the shown text and Science.FaultedBus. Tests that leave a fault on screen end by pressing
''' GFRestart. The set-point class also drives the set-point panels, whose Send stores a threshold
''' that the next measurement is judged against.
''' </summary>
Public Class GroundFaultTests

    ''' <summary>
    ''' StartProgram returns at once after its first call, so every test class shares one running
    ''' program. The menu click brings the ground-fault screen up before each test.
    ''' </summary>
    Public Sub New()
        Node.StartProgram()
        Node.Run(Sub() PMACSmain.DefInstance.mnuGF.PerformClick())
    End Sub

    <Fact>
    Public Sub AMeasurementAboveItsSetPointFlagsItsBus()
        ' StartServer stops any earlier server and starts a new one, so no state carries over
        ' between tests. The option raises the 48 V reading, and the assertions below expect the
        ' stored current to exceed 2500.
        Node.StartServer("--fault", "v48=2500")
        Node.Run(Sub()
                     Dim screen As PMACSgroundfault = PMACSgroundfault.DefInstance
                     ' Cleared first, so the check below proves that this measurement set it.
                     Variables.Science.FaultedBus = ""
                     GroundFault.ThreadVersionGFDetection("v48")
                     Assert.True(Variables.GF48V)
                     Assert.True(Variables.GFCurrent48V > 2500)
                     ' mostRecentGFCurrent must hold the value of the bus just measured.
                     Assert.Equal(Variables.GFCurrent48V, Variables.mostRecentGFCurrent)
                     Assert.Equal("48V", Variables.Science.FaultedBus)
                     Assert.Equal("Ground Fault Detected on 48V", screen.GFDetect.Text)
                     Assert.True(screen.GFIsolate.Visible)
                     Assert.False(PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled)
                     ' The relay is drawn open again after the measurement.
                     Assert.False(screen.GFSwitchCClose.Visible)

                     ' Isolating switches the bus's loads off, which clears the fault.
                     screen.GFIsolate.PerformClick()
                     ' Restart is pressed before measuring the same bus again. With its loads now
                     ' off, that second measurement must clear GF48V and show the no-fault text.
                     screen.GFRestart.PerformClick()
                     GroundFault.ThreadVersionGFDetection("v48")
                     Assert.False(Variables.GF48V)
                     Assert.Equal("No Ground Fault Detected", screen.GFDetect.Text)
                 End Sub)
    End Sub

    ''' <summary>
    ''' First with a real 48 V fault and then with the test switch, the detected text must survive
    ''' about 2.5 s of the background checker running against a fault-free bus. It stays until
    ''' GFRestart.
    ''' </summary>
    <Fact>
    Public Sub AFaultOrATestStaysOnScreenWhileTheWorkerGoesOnUntilRestart()
        Node.StartServer("--fault", "v48=2500")
        For Each bus As String In {"v48", "test"}
            Node.Run(Sub()
                         If bus = "test" Then
                             PMACSgroundfault.DefInstance.GFTesting.PerformClick()
                         Else
                             GroundFault.ThreadVersionGFDetection(bus)
                         End If
                         ' The rotation has moved on to a bus with no fault.
                         Variables.busStringForGroundFaultMeasure = "v400"
                     End Sub)
            ' The test switch reports "Test" and the 48 V measurement reports "48V".
            Dim shown As String = "Ground Fault Detected on " & If(bus = "test", "Test", "48V")
            Node.Run(Sub() Assert.Equal(shown, PMACSgroundfault.DefInstance.GFDetect.Text))
            ' The abort flag is cleared before Start and set only after the sleep. Join then waits
            ' for the worker to end, so no worker is still running when the screen is checked.
            Variables.wantAbortGfCheckThread = False
            Dim worker As New Threading.Thread(AddressOf GroundFault.CheckGfWorkerThread)
            worker.Start()
            ' The sleep runs on the test thread, outside Node.Run, which leaves the UI thread free
            ' while the worker runs.
            Threading.Thread.Sleep(2500)
            Variables.wantAbortGfCheckThread = True
            worker.Join()
            Node.Run(Sub()
                         Assert.Equal(shown, PMACSgroundfault.DefInstance.GFDetect.Text)
                         Assert.True(PMACSgroundfault.DefInstance.GFRestart.Visible)
                         ' Each pass ends with Restart, the step the test expects to remove the
                         ' shown fault before the next pass.
                         PMACSgroundfault.DefInstance.GFRestart.PerformClick()
                     End Sub)
        Next
    End Sub

    <Fact>
    Public Sub AMeasurementBelowItsSetPointFlagsNothing()
        ' With this option the 400 V measurement must stay under its set point. So there is no
        ' flag, no faulted bus and the no-fault text, while GFBus still names the bus measured.
        Node.StartServer("--fault", "v400r=2500")
        Node.Run(Sub()
                     ' Cleared as in the first test, so an empty value afterwards shows nothing
                     ' set it.
                     Variables.Science.FaultedBus = ""
                     GroundFault.ThreadVersionGFDetection("v400")
                     Assert.False(Variables.GF400V)
                     Assert.Equal("", Variables.Science.FaultedBus)
                     Assert.Equal("400V", PMACSgroundfault.DefInstance.GFBus.Text)
                     Assert.Equal("No Ground Fault Detected", PMACSgroundfault.DefInstance.GFDetect.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheTestSwitchReportsAFaultOnNoBus()
        ' No fault options are given, so any fault shown can only come from the test switch.
        Node.StartServer()
        Node.Run(Sub()
                     Variables.Science.FaultedBus = ""
                     ' The test switch raises the detected text without naming a bus in
                     ' FaultedBus. It offers Restart but no Isolate.
                     PMACSgroundfault.DefInstance.GFTesting.PerformClick()
                     Assert.Equal("Ground Fault Detected on Test", PMACSgroundfault.DefInstance.GFDetect.Text)
                     Assert.Equal("", Variables.Science.FaultedBus)
                     Assert.False(PMACSgroundfault.DefInstance.GFIsolate.Visible)
                     Assert.True(PMACSgroundfault.DefInstance.GFRestart.Visible)
                 End Sub)
    End Sub

End Class

''' <summary>
''' xUnit builds a new instance for each test, so this constructor starts a fresh server with a 400
''' V reading from "v400=800" before every test here.
''' </summary>
Public Class GroundFaultSetPointTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer("--fault", "v400=800")
        Node.Run(Sub() PMACSmain.DefInstance.mnuGF.PerformClick())
    End Sub

    <Fact>
    Public Sub ANewSetPointChangesWhetherTheNextMeasurementFlagsAFault()
        Node.Run(Sub()
                     Dim screen As PMACSgroundfault = PMACSgroundfault.DefInstance
                     ' At the starting set point this reading is not flagged. The same reading is
                     ' measured again after the new set point is sent.
                     GroundFault.ThreadVersionGFDetection("v400")
                     Assert.False(Variables.GF400V)

                     screen.Set400V.PerformClick()
                     ' A high set point of 500 is what turns the unchanged reading into a fault.
                     ' The low value of 700, above the high one, is still accepted and ends up in
                     ' Variables.frm's GF400LowSetPoint box.
                     screen.GF400HighSetpoint.Text = "500"
                     screen.GF400LowSetPoint.Text = "700"
                     screen.GFSet400Send.PerformClick()
                     Assert.False(screen.GFSetpoint400.Visible)
                     Assert.False(Variables.activeFlag)
                     Assert.Equal(500.0, Variables.Science.GF400HighSetpoint)
                     Assert.Equal("500 uA", screen.GFHigh400V.Text)
                     Assert.Equal("700", Variables.frm.GF400LowSetPoint.Text)
                     GroundFault.ThreadVersionGFDetection("v400")
                     Assert.True(Variables.GF400V)
                     ' Restart clears the fault shown by the second measurement.
                     screen.GFRestart.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub ASetPointThatIsNotANumberIsRefusedAndCloseHidesThePanel()
        Node.Run(Sub()
                     Dim screen As PMACSextload = PMACSextload.DefInstance
                     ' The 48 V set-point panel is on the external-load screen, so that screen is
                     ' shown first.
                     screen.Show()
                     Dim before As Double = Variables.Science.GF48LowSetpoint
                     screen.GFSet48.PerformClick()
                     Assert.True(Variables.activeFlag)
                     screen.GF48LowSetPoint.Text = "low"
                     ' MessageBoxes answers the box and returns its caption. After the refusal,
                     ' the stored set point and the open panel are both unchanged.
                     Assert.Equal({"Invalid Set Point"}, Node.MessageBoxes(Sub() screen.GFSet48Send.PerformClick()))
                     Assert.Equal(before, Variables.Science.GF48LowSetpoint)
                     Assert.True(screen.GFSetpoint48.Visible)
                     ' Close hides the panel and clears activeFlag without storing the typed
                     ' value.
                     screen.GFSet48Close.PerformClick()
                     Assert.False(screen.GFSetpoint48.Visible)
                     Assert.False(Variables.activeFlag)
                 End Sub)
    End Sub

End Class
