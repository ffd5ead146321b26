''' <summary>
''' Drives the internal-load screens through their per-load config panels and checks the load
''' service's state on the next poll. A test opens a screen from the main menu, opens a load's
''' panel, chooses open or close, types a current limit and presses Send. Node.Poll then runs one
''' LoadData pass, so Variables.IntLoads5, IntLoads12 and IntLoads48 show what the service now
''' holds. A panel sets activeFlag while open, and Send or Close clears it.
''' </summary>
Public Class InternalLoadTests

    ''' <summary>
    ''' A fresh server per test means the loads start from the service's initial states, such as
    ''' load 0 on at 0.5 A.
    ''' </summary>
    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
    End Sub

    <Fact>
    Public Sub FiveVoltSendSwitchesTheLoadAndSetsItsLimit()
        Node.Run(Sub()
                     PMACSmain.DefInstance.mnuIntLoad5.PerformClick()
                     Dim screen As PMACS5Vintload = PMACS5Vintload.DefInstance
                     ' Polled first so Variables reflects the service before any click.
                     Node.Poll()
                     Assert.True(Variables.IntLoads5(1).Load5S)
                     ' Node.Click raises OnClick through reflection, as a user's click would. The
                     ' indicator for load index 1 opens that load's config panel.
                     Node.Click(screen._Switch5_1)
                     Assert.True(screen.IntLoad5Config(1).Visible)
                     Assert.True(Variables.activeFlag)
                     ' Open with a limit of 0.35 must turn the load off on the service. After the
                     ' poll, the limit reads back both into Variables and into the text box.
                     screen.IntLoad5SwitchOpen(1).Checked = True
                     screen.Int5ILimit(1).Text = "0.35"
                     Node.Click(screen._IntLoad5Send_1)
                     Assert.False(screen.IntLoad5Config(1).Visible)
                     Assert.False(Variables.activeFlag)
                     Node.Poll()
                     Assert.False(Variables.IntLoads5(1).Load5S)
                     Assert.Equal(0.35, Variables.IntLoads5(1).LoadCurrentLimit)
                     Assert.Equal("0.35", screen.Int5ILimit(1).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub FiveVoltSendRefusesALimitThatIsNotANumber()
        Node.Run(Sub()
                     PMACSmain.DefInstance.mnuIntLoad5.PerformClick()
                     Dim screen As PMACS5Vintload = PMACS5Vintload.DefInstance
                     Node.Poll()
                     ' Here the panel for load 0 is opened through _IntLoad5_0 rather than the
                     ' switch indicator.
                     Node.Click(screen._IntLoad5_0)
                     screen.IntLoad5SwitchOpen(0).Checked = True
                     screen.Int5ILimit(0).Text = "half an amp"
                     ' Send with a non-numeric limit shows a single "Invalid Current Limit" box
                     ' and keeps the panel open.
                     Dim boxes = Node.MessageBoxes(Sub() Node.Click(screen._IntLoad5Send_0))
                     Assert.Equal({"Invalid Current Limit"}, boxes)
                     Assert.True(screen.IntLoad5Config(0).Visible)
                     Node.Click(screen._IntLoad5Close_0)
                     Assert.False(screen.IntLoad5Config(0).Visible)
                     Assert.False(Variables.activeFlag)
                     ' The poll shows the refused send changed nothing on the service: load 0 is
                     ' still on at 0.5 A.
                     Node.Poll()
                     Assert.True(Variables.IntLoads5(0).Load5S)
                     Assert.Equal(0.5, Variables.IntLoads5(0).LoadCurrentLimit)
                 End Sub)
    End Sub

End Class

Public Class InternalScreensTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
        ' One poll before each test fills the internal-load variables from the service.
        Node.Run(Sub() Node.Poll())
    End Sub

    <Fact>
    Public Sub AllInternalSwitchIndicatorOpensThePanelAndSendSwitchesTheLoad()
        Node.Run(Sub()
                     PMACSmain.DefInstance.mnuIntload.PerformClick()
                     Dim screen As PMACSintload = PMACSintload.DefInstance
                     Assert.False(Variables.IntLoads12(0).Load12S)
                     ' The 12 V indicator on the all-internal screen answers a DoubleClick, which
                     ' is raised here through OnDoubleClick.
                     Node.Click(screen._Switch12_0, "DoubleClick")
                     Assert.True(screen.IntLoad12Config(0).Visible)
                     screen.IntLoad12SwitchClose(0).Checked = True
                     screen.Int12ILimit(0).Text = "2.5"
                     Node.Click(screen._IntLoad12Send_0)
                     Assert.False(screen.IntLoad12Config(0).Visible)
                     Node.Poll()
                     Assert.True(Variables.IntLoads12(0).Load12S)
                     Assert.Equal(2.5, Variables.IntLoads12(0).LoadCurrentLimit)
                     ' After the poll, the separate 12 V screen also shows the now-closed load in
                     ' red.
                     Assert.Equal(Drawing.Color.Red, PMACS12Vintload.DefInstance.Switch12(0).BackColor)
                     screen.mnuExit.PerformClick()
                     Assert.False(screen.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub FortyEightVoltDefaultsGiveEachLoadItsStartUpLimit()
        Node.Run(Sub()
                     PMACSmain.DefInstance.mnuIntLoad48.PerformClick()
                     ' The poll that follows Defaults shows what the service applied. Load 6 must
                     ' end at 0.25 A.
                     PMACS48Vintload.DefInstance.mnuDefault.PerformClick()
                     Node.Poll()
                     For i As Integer = 0 To 6
                         ' A default of 0 A leaves the service's limit as it was.
                         If Variables.IntLoads48(i).DefaultCurrentLimit > 0 Then
                             Assert.Equal(Variables.IntLoads48(i).DefaultCurrentLimit, Variables.IntLoads48(i).LoadCurrentLimit)
                         End If
                     Next
                     Assert.Equal(0.25, Variables.IntLoads48(6).LoadCurrentLimit)
                 End Sub)
    End Sub

End Class
