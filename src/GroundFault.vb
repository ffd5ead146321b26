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

            PMACSmain.DefInstance.LabelDebugThreads.Text = "busStrGF=" & busStringForGroundFaultMeasure
            PMACSgroundfault.DefInstance.LabelDebugThreads.Text = "busStrGF=" & busStringForGroundFaultMeasure

            Try
                ThreadVersionGFDetection(busStringForGroundFaultMeasure)

                'Initialize pins
                If Not activeFlag Then
                    ' Initialization runs only after a measurement succeeds and only while
                    ' activeFlag is False.
                    GFInitialize(Science)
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
                errorReturnVal = MsgBox(myErrMsg, MsgBoxStyle.OkOnly, "Error Getting Ground Fault Data")
            End Try

        End While
    End Sub
End Module
