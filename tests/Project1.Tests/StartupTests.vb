Imports System.IO

Public Class StartupTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so StartProgram is called before
    ''' every test.
    ''' </summary>
    Public Sub New()
        Node.StartProgram()
    End Sub

    <Fact>
    Public Sub StartUpShowsBothDataFilesAndEstimatesTheLastRecord()
        ' The form checks run inside Node.Run, while the estimate checks after it read values
        ' directly.
        Node.Run(Sub()
                     Dim main As PMACSmain = PMACSmain.DefInstance
                     Assert.StartsWith("Shore Station data", main.ShoreData.Text)
                     Assert.StartsWith("Science Node data", main.SciData.Text)
                     Assert.Contains("9907.5", main.SciData.Text)
                     Assert.Equal(11, Variables.SSSize)
                     Assert.Equal(11, Variables.SNSize)
                 End Sub)
        ' The last records: shore 10000.5 V and 1.50 A at the shore, 9907.5 V at the node, RL 60.
        Assert.Equal(9907.5 + 60 * 1.5, Node.StartupEstimate(0, 0), 6)
        Assert.Equal(1.5, Node.StartupEstimate(1, 0), 6)
        ' The shore-end voltage is the last shore reading less the 90 V line drop, here 10000.5 -
        ' 90 = 9910.5.
        Assert.Equal(Variables.SSV(11) - 60 * 1.5, Node.StartupEstimate(2, 0), 6)
    End Sub

    <Fact>
    Public Sub AnIncompleteRecordStopsTheReadAndLeavesTheFileFreeForTheNext()
        Dim data As String = Path.Combine(Node.DataFolder, "ShoreData.txt")
        Dim whole As String = File.ReadAllText(data)
        Try
            ' Appends a line holding only a date and a time, an incomplete record, so reading the
            ' shore data must throw.
            File.WriteAllText(data, whole & """03/29/2005"",""12:00:00""" & vbCrLf)
            Node.Run(Sub() Assert.ThrowsAny(Of Exception)(Function() EMS.SaveData(1)))
        Finally
            ' The original contents are restored in Finally, so later tests see the unchanged file
            ' even if the assertion fails.
            File.WriteAllText(data, whole)
        End Try
        ' A second read must succeed and give 11 again, which shows the failed read left the file
        ' usable.
        Node.Run(Sub() EMS.SaveData(1))
        Assert.Equal(11, Variables.SSSize)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowStopsBothWorkersAfterTheyPolled()
        Assert.True(Node.WorkersRanBeforeClose)
        Assert.True(Variables.wantAbortGfCheckThread)
        Assert.False(PMACSmain.DefInstance.threadLoadData.IsAlive)
        Assert.False(PMACSmain.DefInstance.threadGfMeasure.IsAlive)
        ' Their polls reached the screens through the UI thread.
        Assert.NotEqual(0, Variables.TableScienceData.Rows.Count)
        Assert.NotEqual("", PMACSmain.DefInstance.TextBoxDebugThreads.Text)
    End Sub

    <Fact>
    Public Sub StateEstimationRunWritesItsLogAndShowsIt()
        Dim log As String = Path.Combine(Node.DataFolder, "StateEstimationLog.txt")
        Dim boxes = Node.MessageBoxes(Sub() PMACSmain.DefInstance.mnuSERun.PerformClick())
        Dim lines As String() = File.ReadAllLines(log)
        Assert.Equal("State estimation Log", lines(0))
        ' One line per record, 0 to SNSize.
        Assert.Equal(2 + 12, lines.Length)
        Assert.StartsWith("03/29/2005", lines(2))
        ' lines(13) is the last record's line, and it must appear in the log box.
        Node.Run(Sub() Assert.Contains(lines(13), PMACSmain.DefInstance.SELog.Text))
        ' The run must show exactly one message box.
        Assert.Single(boxes)
    End Sub

End Class
