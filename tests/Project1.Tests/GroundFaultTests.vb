Public Class GroundFaultTests

    Public Sub New()
        Node.StartProgram()
        Node.Run(Sub() PMACSmain.DefInstance.mnuGF.PerformClick())
    End Sub

    <Fact>
    Public Sub AMeasurementAboveItsSetPointFlagsItsBus()
        Node.StartServer("--fault", "v48=2500")
        Node.Run(Sub()
                     Dim screen As PMACSgroundfault = PMACSgroundfault.DefInstance
                     Variables.Science.FaultedBus = ""
                     GroundFault.ThreadVersionGFDetection("v48")
                     Assert.True(Variables.GF48V)
                     Assert.True(Variables.GFCurrent48V > 2500)
                     Assert.Equal(Variables.GFCurrent48V, Variables.mostRecentGFCurrent)
                     Assert.Equal("48V", Variables.Science.FaultedBus)
                     Assert.Equal("Ground Fault Detected on 48V", screen.GFDetect.Text)
                     Assert.True(screen.GFIsolate.Visible)
                     Assert.False(PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled)
                     ' The relay is drawn open again after the measurement.
                     Assert.False(screen.GFSwitchCClose.Visible)

                     ' Isolating switches the bus's loads off, which clears the fault.
                     screen.GFIsolate.PerformClick()
                     GroundFault.ThreadVersionGFDetection("v48")
                     Assert.False(Variables.GF48V)
                     Assert.Equal("No Ground Fault Detected", screen.GFDetect.Text)
                     screen.GFRestart.PerformClick()
                 End Sub)
    End Sub

    <Fact>
    Public Sub AMeasurementBelowItsSetPointFlagsNothing()
        Node.StartServer("--fault", "v400r=2500")
        Node.Run(Sub()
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
        Node.StartServer()
        Node.Run(Sub()
                     Variables.Science.FaultedBus = ""
                     PMACSgroundfault.DefInstance.GFTesting.PerformClick()
                     Assert.Equal("Ground Fault Detected on Test", PMACSgroundfault.DefInstance.GFDetect.Text)
                     Assert.Equal("", Variables.Science.FaultedBus)
                     Assert.False(PMACSgroundfault.DefInstance.GFIsolate.Visible)
                     Assert.True(PMACSgroundfault.DefInstance.GFRestart.Visible)
                 End Sub)
    End Sub

End Class
