''' <summary>
''' Drives the external-load screen against the load service; xUnit runs the constructor before each
''' test, and it calls Node.StartProgram and Node.StartServer, shows the screen and polls once. Each
''' test works inside Node.Run and acts through clicks and field edits; most then call Node.Poll and
''' check both the screen and the shared Variables state. The tests check four things: sending a
''' load's panel reaches the service on both sides and logs one row per changed side; a non-numeric
''' limit is refused; an open panel holds back the poll's redraw until it is closed; and the
''' disconnect-all menu switches every load off, while a converter double click hides an open panel.
''' </summary>
Public Class ExternalLoadTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
        Node.Run(Sub()
                     PMACSextload.DefInstance.Show()
                     Node.Poll()
                 End Sub)
    End Sub

    <Fact>
    Public Sub SendReachesTheServiceOnBothSidesAndTheNextPollShowsIt()
        Node.Run(Sub()
                     Dim screen As PMACSextload = PMACSextload.DefInstance
                     Dim rows As Integer = Variables.TableAlarmData.Rows.Count
                     Node.Click(screen._Load_400Switch_2)
                     Assert.True(screen.LoadConfig(2).Visible)
                     Assert.True(Variables.activeFlag)
                     screen.LoadSwitchOpen_400(2).Checked = True
                     screen.LoadILimit400(2).Text = "0.75"
                     screen.LoadILimit48(2).Text = "1.5"
                     screen.LoadLow(2).Checked = True
                     Node.Click(screen._LoadSend_2)
                     Assert.False(screen.LoadConfig(2).Visible)
                     Assert.False(Variables.activeFlag)
                     Assert.Equal(3S, Variables.Loads(2).LoadPrior)

                     Node.Poll()
                     Assert.False(Variables.Loads(2).Load400S)
                     Assert.Equal(0.75, Variables.Loads(2).Load400CurrentLimit)
                     Assert.True(Variables.Loads(2).Load48S)
                     Assert.Equal(1.5, Variables.Loads(2).Load48CurrentLimit)
                     Assert.True(Variables.frm.LoadSwitchOpen_400(2).Checked)
                     ' One log line for each side that changed.
                     Assert.Equal(rows + 2, Variables.TableAlarmData.Rows.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SendRefusesALimitThatIsNotANumberAndCloseResumesTheRedraw()
        Node.Run(Sub()
                     Dim screen As PMACSextload = PMACSextload.DefInstance
                     Node.Click(screen.Load_Renamed(4))
                     Assert.True(screen.LoadConfig(4).Visible)
                     screen.LoadSwitchClose_400(4).Checked = True
                     screen.LoadILimit48(4).Text = "two"
                     Assert.Equal({"Invalid Current Limit"}, Node.MessageBoxes(Sub() Node.Click(screen._LoadSend_4)))
                     Assert.True(screen.LoadConfig(4).Visible)

                     ' While the panel is open the poll leaves the screen alone.
                     Dim service As New Project1.edu.bellanex.calveto.pmacs.load_service()
                     service.setLoad("/1/external/1/v48", New Project1.edu.bellanex.calveto.pmacs.loadUpdateType With {.name = "Renamed"})
                     Node.Poll()
                     Assert.False(Variables.Loads(4).Load400S)
                     Assert.Equal("Science 1 48V", screen.LoadID48(0).Text)

                     Node.Click(screen._LoadClose_4)
                     Assert.False(screen.LoadConfig(4).Visible)
                     Node.Poll()
                     Assert.Equal("Renamed", screen.LoadID48(0).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectAllLoadsSwitchesEveryLoadOffWithItsDefaultLimit()
        Node.Run(Sub()
                     PMACSextload.DefInstance.mnuDefault.PerformClick()
                     Node.Poll()
                     For i As Integer = 0 To 7
                         Assert.False(Variables.Loads(i).Load400S)
                         Assert.False(Variables.Loads(i).Load48S)
                         Assert.Equal(1.0, Variables.Loads(i).Load48CurrentLimit)
                     Next
                     Assert.Equal("0.00 A", PMACSextload.DefInstance.Load_48I(0).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ConverterSwitchHidesTheLoadPanels()
        Node.Run(Sub()
                     Dim screen As PMACSextload = PMACSextload.DefInstance
                     Node.Click(screen._LabelLoad_1)
                     Node.Click(screen.ConverterSwitch, "DoubleClick")
                     Assert.False(screen.LoadConfig(1).Visible)
                     Node.Click(screen.LoadClose(1))
                 End Sub)
    End Sub

End Class
