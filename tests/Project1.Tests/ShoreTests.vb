''' <summary>
''' Drives the shore power screen's on/off and limit panels, then confirms with a poll what the load
''' service reports. The constructor starts a fresh server, opens the screen, unchecks Check1 and
''' polls. Each test therefore begins from the service's initial shore values.
''' </summary>
Public Class ShoreTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
        Node.Run(Sub()
                     PMACSmain.DefInstance.mnuOpenShore.PerformClick()
                     PMACSshore.DefInstance.Check1.Checked = False
                     Node.Poll()
                 End Sub)
    End Sub

    <Fact>
    Public Sub TurningTheSupplyOffReachesTheServiceAndTheScreen()
        Node.Run(Sub()
                     Dim screen As PMACSshore = PMACSshore.DefInstance
                     ' The on/off panel opens with On already chosen.
                     screen.TurnShoreOnOff.PerformClick()
                     Assert.True(screen.ShoreTurnOn.Checked)
                     screen.ShoreTurnOff.Checked = True
                     screen.ShoreOnOffConfirm.PerformClick()
                     Assert.False(screen.Frame1.Visible)
                     Assert.Equal("Shore Power Supply is OFF", screen.ShoreStatus.Text)
                     ' The poll confirms the service itself turned the supply off and reports no
                     ' current.
                     Node.Poll()
                     Assert.Equal(0, Variables.Shore.ShoreState)
                     Assert.Equal(0.0, Variables.Shore.ShoreCurrent)
                     Assert.Equal("Shore Power Supply is OFF", screen.ShoreStatus.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NewLimitsReachTheServiceAndAnEntryThatIsNotANumberIsRefused()
        Node.Run(Sub()
                     Dim screen As PMACSshore = PMACSshore.DefInstance
                     screen.SetShoreLimits.PerformClick()
                     screen.ShoreVLimit.Text = "9000"
                     screen.ShoreILimit.Text = "ten"
                     ' One "Invalid Shore Limit" box refuses both values. The panel stays open,
                     ' and the next poll still reads 10000 V.
                     Assert.Equal({"Invalid Shore Limit"}, Node.MessageBoxes(Sub() screen.ShoreSetLimitConfirm.PerformClick()))
                     Assert.True(screen.Frame2.Visible)
                     Node.Poll()
                     Assert.Equal(10000.0, Variables.Shore.ShoreVoltage)

                     ' A limit below what the node draws holds the shore current at it.
                     screen.ShoreILimit.Text = "0.05"
                     ' Now both limits are numbers, so 9000 V and 0.05 A reach the service.
                     screen.ShoreSetLimitConfirm.PerformClick()
                     Assert.False(screen.Frame2.Visible)
                     Assert.Equal(0.05, Variables.Shore.ShoreCurrentLimit)
                     Node.Poll()
                     Assert.Equal(9000.0, Variables.Shore.ShoreVoltage)
                     Assert.Equal(0.05, Variables.Shore.ShoreCurrent)
                     Assert.Equal("9000.0 V", screen.ShoreV.Text)
                 End Sub)
    End Sub

End Class
