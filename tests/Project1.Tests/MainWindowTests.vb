''' <summary>
''' Checks main-window commands: the node selection box, disconnecting all external loads and
''' closing the operations log. Steps run on the UI thread through Node.Run, and Node.MessageBoxes
''' returns the captions of any boxes shown.
''' </summary>
Public Class MainWindowTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
    End Sub

    <Fact>
    Public Sub SelectionBoxOpensTheChosenScreenAndRefusesNoChoice()
        Node.Run(Sub()
                     Dim main As PMACSmain = PMACSmain.DefInstance
                     Node.Click(main.SciNode)
                     Assert.True(main.OpenSciNode.Visible)
                     ' Confirm with no choice made shows one box and leaves the selection box
                     ' open.
                     Dim boxes = Node.MessageBoxes(Sub() main.confirm.PerformClick())
                     Assert.Equal({"Nothing Chosen"}, boxes)
                     Assert.True(main.OpenSciNode.Visible)

                     main.IntLoad12.Checked = True
                     main.confirm.PerformClick()
                     Assert.False(main.OpenSciNode.Visible)
                     Assert.True(PMACS12Vintload.DefInstance.Visible)
                     ' Hidden again so the 12 V screen is not left showing.
                     PMACS12Vintload.DefInstance.Hide()
                 End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectAllExternalLoadsSwitchesThemOffOnTheService()
        Node.Run(Sub()
                     Node.Poll()
                     Assert.True(Variables.Loads(0).Load48S)
                     PMACSmain.DefInstance.mnuDisconnectExtLoad.PerformClick()
                     ' The poll must show all 8 external loads off on both their 48 V and 400 V
                     ' switches.
                     Node.Poll()
                     For i As Integer = 0 To 7
                         Assert.False(Variables.Loads(i).Load48S)
                         Assert.False(Variables.Loads(i).Load400S)
                     Next
                     ' The internal loads are left as they were.
                     Assert.True(Variables.IntLoads5(0).Load5S)
                 End Sub)
    End Sub

    <Fact>
    Public Sub OperationsLogCloseEnablesTheWindowThatOpenedIt()
        Node.Run(Sub()
                     Dim main As PMACSmain = PMACSmain.DefInstance
                     ' BeginInvoke queues the log's Button1 click before mnuAlarm opens the log
                     ' window. The click runs once that window is up, so the menu call can return.
                     main.BeginInvoke(New MethodInvoker(Sub() Variables.frm1.Button1.PerformClick()))
                     main.mnuAlarm.PerformClick()
                     Assert.False(Variables.frm1.Visible)
                     Assert.True(main.Enabled)
                 End Sub)
    End Sub

End Class
