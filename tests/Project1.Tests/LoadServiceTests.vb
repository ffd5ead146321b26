Imports System.Threading

''' <summary>
''' Checks the poll that reads the load service into Variables and the screens, and
''' LoadDataWorkerThread, which repeats that poll. Direct tests call Node.Poll on the UI thread and
''' compare screen texts with the service's initial values. Worker tests start the thread themselves
''' and run their steps through Node.MessageBoxes to collect any error boxes. They use Pump to keep
''' the UI thread handling messages while they wait. wantAbortLoadDataThread is cleared before each
''' start and set afterwards, and the test waits for the worker to end so none is left running.
''' </summary>
Public Class LoadServiceTests

    Public Sub New()
        Node.StartProgram()
        Node.StartServer()
    End Sub

    <Fact>
    Public Sub OnePollFillsEveryScreenWithTheServicesValues()
        Node.Run(Sub()
                     ' No screen is opened first, so one poll alone must fill every form.
                     Node.Poll()
                     Dim ext As PMACSextload = PMACSextload.DefInstance
                     Assert.Equal("400.0 V", ext.V_400.Text)
                     ' Each external-load label joins the load's 400V and 48V names with CR LF.
                     Assert.Equal("Science 1 400V" & vbCrLf & "Science 1 48V", ext.LabelLoad(0).Text)
                     Assert.Equal("0.45 A", ext.Load_48I(0).Text)
                     ' A load drawing nothing still shows two decimals.
                     Assert.Equal("0.00 A", ext.Load_48I(7).Text)
                     Assert.Equal(ext.V_400.Text, Variables.frm.V_400.Text)
                     Assert.Equal("Internal 1", PMACSintload.DefInstance.LabelIntLoad5(0).Text)
                     Assert.Equal("Internal 3", PMACS12Vintload.DefInstance.LabelIntLoad12(0).Text)
                     Assert.Equal("Internal 10", PMACS48Vintload.DefInstance.LabelIntLoad48(0).Text)
                     Assert.Equal("5.0 V", PMACS5Vintload.DefInstance.V_5Int.Text)
                     Assert.Equal("Converter A is ON", PMACSmvconverterA.DefInstance.ConverterStatus.Text)
                     Assert.Equal("400.0 V", PMACSmvconverterA.DefInstance.MVConverterAOutputVDisplay.Text)
                     Assert.Equal("Shore Power Supply is ON", PMACSshore.DefInstance.ShoreStatus.Text)
                     Assert.Equal("10000.0 V", PMACSshore.DefInstance.ShoreV.Text)
                     ' 23 sensors come back with names; any other entries keep empty names.
                     Assert.Equal(23, Variables.Sensors.Count(Function(s) s.SensorName <> ""))
                     Assert.NotEqual("", PMACSengsensor.DefInstance.MVHP.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub APollShowsTheConvertersReadingsWithTheirDecimals()
        Node.Run(Sub()
                     Node.Poll()
                     ' The stand-in's converter reads 9,996,220 mV and 63 mA.
                     Assert.Equal("9996.2 V", PMACSextload.DefInstance.SciVoltMV.Text)
                     Assert.Equal("0.06 A", PMACSmvconverterA.DefInstance.MVConverterAInputIDisplay.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ALoadSwitchedOnTheServiceShowsInTheNextPollAndTheLog()
        Node.Run(Sub()
                     Node.Poll()
                     ' The row count before the change is also the index the new log row will
                     ' have.
                     Dim rows As Integer = Variables.TableAlarmData.Rows.Count
                     ' A separate client of the same web service switches the load. The path's
                     ' load number 6 is Loads(5), one below it.
                     Dim service As New Project1.edu.bellanex.calveto.pmacs.load_service()
                     service.setLoad("/1/external/6/v400", New Project1.edu.bellanex.calveto.pmacs.loadUpdateType With {.state = 1})
                     Node.Poll()
                     Assert.True(Variables.Loads(5).Load400S)
                     ' The change adds exactly one log row. Column 2 holds the load's label, and
                     ' columns 4 and 5 hold the old and new states, padded with spaces.
                     Assert.Equal(rows + 1, Variables.TableAlarmData.Rows.Count)
                     Dim line As DataRow = Variables.TableAlarmData.Rows(rows)
                     Assert.Equal("Science 6 400V", line(2))
                     Assert.Equal("     OFF", line(4))
                     Assert.Equal("     ON", line(5))
                 End Sub)
    End Sub

    <Fact>
    Public Sub WithNoServiceThePollShowsItsErrorAndGoesOn()
        ' With the server stopped, every poll the worker makes fails.
        Node.StopServer()
        Dim worker As New Thread(AddressOf Initialization.LoadDataWorkerThread)
        ' The worker's error boxes are shown on the UI thread, which answers them meanwhile.
        Dim boxes = Node.MessageBoxes(Sub()
                                          Variables.wantAbortLoadDataThread = False
                                          worker.Start()
                                          ' A condition that is never true makes Pump simply wait
                                          ' 2500 ms while the UI thread keeps handling messages.
                                          Pump(Function() False, 2500)
                                          Variables.wantAbortLoadDataThread = True
                                          ' Gives the worker up to 10 s to notice the abort flag
                                          ' and end; the assertion below confirms it did.
                                          Pump(Function() Not worker.IsAlive, 10000)
                                      End Sub)
        Assert.False(worker.IsAlive)
        Assert.Contains("Error Getting Data", boxes)
    End Sub

    <Fact>
    Public Sub AfterClearDataGridTheWorkersNextPollRefillsBothGrids()
        Dim worker As New Thread(AddressOf Initialization.LoadDataWorkerThread)
        Dim boxes = Node.MessageBoxes(Sub()
                                          ' Enough rows that both grids have scrolled down.
                                          For i As Integer = 1 To 40
                                              ' Each call adds rows to the grids.
                                              DataGridModules.LoadGrid("", "", "")
                                          Next
                                          PMACSmain.DefInstance.mnuClear.PerformClick()
                                          Assert.Equal(0, Variables.TableScienceData.Rows.Count)
                                          Variables.wantAbortLoadDataThread = False
                                          worker.Start()
                                          ' The first shore row after the clear shows that a
                                          ' worker poll has run, with 5 s at most to wait.
                                          Pump(Function() Variables.TableShoreData.Rows.Count > 0, 5000)
                                          Variables.wantAbortLoadDataThread = True
                                          Pump(Function() Not worker.IsAlive, 10000)
                                      End Sub)
        ' No error boxes means that polling into grids just cleared after scrolling did not fail.
        Assert.Empty(boxes)
        Assert.NotEqual(0, Variables.TableScienceData.Rows.Count)
    End Sub

    ''' <summary>
    ''' Keeps the calling UI thread handling messages in 20 ms steps until done returns true or the
    ''' time runs out. It returns either way, so callers check the outcome themselves.
    ''' </summary>
    Private Sub Pump(ByVal done As Func(Of Boolean), ByVal milliseconds As Integer)
        Dim deadline As Date = Date.Now.AddMilliseconds(milliseconds)
        While Not done() And Date.Now < deadline
            ' DoEvents lets queued invokes and the message-box timer run while this thread waits.
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

End Class
