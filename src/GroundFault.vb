Imports Project1.edu.bellanex.calveto.pmacs

Module GroundFault
    ''' <summary>
    ''' Only the four bus names below cause any action. Any other FaultedBus value switches nothing
    ''' off.
    ''' </summary>
    Public Sub GFIsolation()

        Dim i As Integer
        Dim retVal As loadListType
        Dim upLoadValue As loadUpdateType
        Dim sysvar As String
        Dim MyService As New load_service
        upLoadValue = New loadUpdateType
        '---------------------------------------------------------------------------------------------------------
        'Code will be executed from here if ground fault is detected by the PMACS-GUI
        '---------------------------------------------------------------------------------------------------------
        'Turn off the power to the faulty loads
        '(this ensures that inrush current and other parasitics do not trigger the protection again)

        If (Science.FaultedBus = "400V" Or Science.FaultedBus = "400V Return") Then
            'The 400V external Loads are faulted. Shut off the power to all of them.
            For i = 0 To 7
                ' Loads are numbered 1 to 8, hence i + 1.
                sysvar = "/1/external/" & CStr(i + 1) & "/v400"
                upLoadValue.state = 0
                retVal = MyService.setLoad(sysvar, upLoadValue)
            Next i
        ElseIf (Science.FaultedBus = "48V" Or Science.FaultedBus = "48V Return") Then
            'The 48V external Loads are faulted. Shut off the power to all of them.
            For i = 0 To 7
                sysvar = "/1/external/" & CStr(i + 1) & "/v48"
                upLoadValue.state = 0
                retVal = MyService.setLoad(sysvar, upLoadValue)
            Next i
        End If

    End Sub

    Public Sub CheckGfWorkerThread()
        Dim s As String = ""
        While True

            'must check every time to see if we should exit
            If wantAbortGfCheckThread = True Then
                ' The flag is read only at the top of each pass, so an abort waits for the current
                ' measurement to finish.
                Exit While
            End If

            ' A fault or a test stops the periodic check; until Restart turns it back on, no bus
            ' is measured.
            If Not PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled Then
                System.Threading.Thread.Sleep(1000)
                Continue While
            End If

            OnUiThread(Sub()
                           PMACSmain.DefInstance.LabelDebugThreads.Text = "busStrGF=" & busStringForGroundFaultMeasure
                           PMACSgroundfault.DefInstance.LabelDebugThreads.Text = "busStrGF=" & busStringForGroundFaultMeasure
                       End Sub)

            Try
                ThreadVersionGFDetection(busStringForGroundFaultMeasure)

                'Initialize pins
                If Not activeFlag Then
                    ' Initialization runs only after a measurement succeeds and only while
                    ' activeFlag is False.
                    OnUiThread(Sub() GFInitialize(Science))
                End If

                ' This is reached only if the measurement and the initialization both completed
                ' without throwing.
                gotNewGfMeasurement = True
            Catch ex As Exception
                'Let user know that there is a problem with connection
                Dim myErrMsg As String
                Dim errorReturnVal As Integer
                myErrMsg = "Error in getting Ground Fault Data over network." & vbCrLf & vbCrLf
                myErrMsg = myErrMsg & "Possible reasons include the following:" & vbCrLf
                myErrMsg = myErrMsg & "1. Server could be offline." & vbCrLf
                myErrMsg = myErrMsg & "2. Network cable could be disconnected." & vbCrLf & vbCrLf
                myErrMsg = myErrMsg & "Exact text of exception error information is as follows:" & vbCrLf
                myErrMsg = myErrMsg & ex.ToString()
                ' MsgBox blocks this thread until it is dismissed. The loop then retries the
                ' measurement.
                OnUiThread(Sub() errorReturnVal = MsgBox(myErrMsg, MsgBoxStyle.OkOnly, "Error Getting Ground Fault Data"))
            End Try

        End While
    End Sub

    ''' <summary>
    ''' One ground-fault measurement on bus: "v400", "v400r", "v48", "v48r" or "test". The bus's
    ''' relay is drawn closed while it is measured; the current (uA) from the service is compared
    ''' with that bus's set point, and a current above it is reported as a ground fault.
    ''' </summary>
    Public Sub ThreadVersionGFDetection(ByVal bus As String)
        Dim MyService As New load_service
        Dim gf As PMACSgroundfault = PMACSgroundfault.DefInstance
        Dim busName As String
        Dim setpoint As Double
        Dim relayOpen, relayClosed As VBTrain.GraphicalObjects.Shape
        Dim current As Integer
        Dim faulted As Boolean

        Select Case bus
            Case "v400"
                busName = "400V" : setpoint = Science.GF400HighSetpoint
                relayOpen = gf.GFSwitchAOpen : relayClosed = gf.GFSwitchAClose
            Case "v400r"
                busName = "400V Return" : setpoint = Science.GF400LowSetpoint
                relayOpen = gf.GFSwitchBOpen : relayClosed = gf.GFSwitchBClose
            Case "v48"
                busName = "48V" : setpoint = Science.GF48HighSetpoint
                relayOpen = gf.GFSwitchCOpen : relayClosed = gf.GFSwitchCClose
            Case "v48r"
                busName = "48V Return" : setpoint = Science.GF48LowSetpoint
                relayOpen = gf.GFSwitchDOpen : relayClosed = gf.GFSwitchDClose
            Case "test"
                busName = "Test" : setpoint = Science.GFTestSetpoint
                relayOpen = gf.GFSwitchEOpen : relayClosed = gf.GFSwitchEClose
            Case Else
                Throw New ArgumentException("No ground-fault relay for bus """ & bus & """.")
        End Select

        OnUiThread(Sub()
                       gf.GFBus.Text = busName
                       relayOpen.Visible = False
                       relayClosed.Visible = True
                   End Sub)
        Try
            ' The relay settles before the current is read; this also paces the measuring thread.
            System.Threading.Thread.Sleep(1000)
            current = MyService.checkGF(bus)
        Finally
            OnUiThread(Sub()
                           relayClosed.Visible = False
                           relayOpen.Visible = True
                       End Sub)
        End Try

        faulted = current > setpoint
        Select Case bus
            Case "v400"
                GFCurrent400V = current : GF400V = faulted
            Case "v400r"
                GFCurrent400VR = current : GF400VR = faulted
            Case "v48"
                GFCurrent48V = current : GF48V = faulted
            Case "v48r"
                GFCurrent48VR = current : GF48VR = faulted
        End Select
        ' The test switch injects its own fault, so a test names no faulted bus.
        If faulted And bus <> "test" Then Science.FaultedBus = busName
        mostRecentGFCurrent = current

        OnUiThread(Sub()
                       ' A measurement that was under way when the check stopped shows nothing.
                       If bus <> "test" And Not PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled Then Return
                       gf.GFCurrent.Text = CStr(current) & " uA"
                       If faulted Then
                           gf.GFDetect.Text = "Ground Fault Detected on " & busName
                           gf.GFIsolate.Visible = bus <> "test"
                           gf.GFRestart.Visible = True
                           PMACSstartup.DefInstance.TimerCheckGfNoWait.Enabled = False
                       Else
                           gf.GFDetect.Text = "No Ground Fault Detected"
                       End If
                   End Sub)
    End Sub

    ''' <summary>
    ''' Takes the high and low ground-fault set points of the "400V" or "48V" bus from a screen's
    ''' boxes and redraws every screen that shows them. An entry that is not a number changes
    ''' nothing.
    ''' </summary>
    Public Function SetGFSetpoints(ByVal bus As String, ByVal HighText As String, ByVal LowText As String) As Boolean
        If Not NumberEntered(HighText, "Invalid Set Point") OrElse Not NumberEntered(LowText, "Invalid Set Point") Then
            Return False
        End If
        If bus = "400V" Then
            Science.GF400HighSetpoint = CDbl(HighText)
            Science.GF400LowSetpoint = CDbl(LowText)
        Else
            Science.GF48HighSetpoint = CDbl(HighText)
            Science.GF48LowSetpoint = CDbl(LowText)
        End If
        GFInitialize(Science)
        Return True
    End Function
End Module
