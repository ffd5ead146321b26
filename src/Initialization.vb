' Polls a power-monitoring web service for external loads, internal loads, buses, sensors, the
' pair of medium-voltage converters and shore power, stores each reading in shared arrays and
' structures, and draws them into labels, radio buttons, colours and line shapes on several forms.
' LoadDataWorkerThread wakes every 700 ms and runs LoadData through OnUiThread. LoadData fills
' Loads, IntLoads5, IntLoads12, IntLoads48, LowVoltageBus, Sensors, MVConverters, Science and
' Shore, then passes each record to the matching Initialize routine that draws it. Load records
' keep last poll's state and current limit, so a first sighting or a change adds a line to the
' alarm grid. DefaultData, DisconnectExtLoad, DisconnectIntLoad and SendIntLoad write settings
' back to the service.
Option Strict Off
Option Explicit On
Imports System.Web.Services
Imports System.Web.Services.Protocols

''' <summary>
''' These routines share the arrays and structures they fill, such as Loads, Sensors, LowVoltageBus
''' and Shore, rather than passing readings between each other. Whatever LoadData stored last is
''' what every form shows, and a routine that draws from one of these (MVConverterInitialize reads
''' LowVoltageBus) depends on LoadData having filled it first.
''' </summary>
Module Initialization

    ''' <summary>
    ''' Routes one sensor reading to its label by matching the name exactly against the fixed
    ''' strings below. A name that matches no Case changes nothing and raises no error. Each value
    ''' shows one decimal, so 21.37 appears as "21.4". The control index comes from the name, not
    ''' from the sensor's position in the service list, so reordering that list does not move
    ''' readings between labels. Like the other Initialize functions, it sets no return value, so a
    ''' caller storing the result into an Integer gets 0.
    ''' </summary>
    Public Function SensorInitialize(ByRef Sensors As Sensor)
        Select Case Sensors.SensorName
            Case "temp/mv/1"
                ' The six medium-voltage temperatures fill MVT in name order, with the suffix
                ' minus one as the index: "temp/mv/1" goes to MVT(0) and "temp/mv/6" goes to
                ' MVT(5).
                PMACSengsensor.DefInstance.MVT(0).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/mv/2"
                PMACSengsensor.DefInstance.MVT(1).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/mv/3"
                PMACSengsensor.DefInstance.MVT(2).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/mv/4"
                PMACSengsensor.DefInstance.MVT(3).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/mv/5"
                PMACSengsensor.DefInstance.MVT(4).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/mv/6"
                PMACSengsensor.DefInstance.MVT(5).Text = Format(Sensors.SensorValue, "0.0")
            ' LVWetT is not in name order. xlc/a is index 0, ilc is 1, bm is 2, idc is 3, comms/a
            ' is 4 and comms/b is 5. xlc/b goes to its own label instead of the array, so adding a
            ' wet-side sensor means picking the index by hand.
            Case "temp/ilc"
                PMACSengsensor.DefInstance.LVWetT(1).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/bm"
                PMACSengsensor.DefInstance.LVWetT(2).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/xlc/a"
                PMACSengsensor.DefInstance.LVWetT(0).Text = Format(Sensors.SensorValue, "0.0")
            ' LVDryT is filled as laser/east 0, laser/west 1, edfa/east 2, edfa/west 3, top 5 and
            ' bottom 6. No case here writes index 4, so that element keeps whatever text it had.
            Case "temp/edfa/west"
                PMACSengsensor.DefInstance.LVDryT(3).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/bottom"
                PMACSengsensor.DefInstance.LVDryT(6).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/edfa/east"
                PMACSengsensor.DefInstance.LVDryT(2).Text = Format(Sensors.SensorValue, "0.0")
            ' Humidity and the two pressures each have one label rather than an array slot, and
            ' they use the same one-decimal format as the temperatures.
            Case "humidity"
                PMACSengsensor.DefInstance.LVDryRH.Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/top"
                PMACSengsensor.DefInstance.LVDryT(5).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/laser/east"
                PMACSengsensor.DefInstance.LVDryT(0).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/xlc/b"
                PMACSengsensor.DefInstance.LVWet_XLC_B_Temp.Text = Format(Sensors.SensorValue, "0.0")
            Case "pressure/fluid"
                PMACSengsensor.DefInstance.LVWetFP.Text = Format(Sensors.SensorValue, "0.0")
            Case "pressure/lv"
                PMACSengsensor.DefInstance.LVWetHP.Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/laser/west"
                PMACSengsensor.DefInstance.LVDryT(1).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/comms/a"
                PMACSengsensor.DefInstance.LVWetT(4).Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/idc"
                PMACSengsensor.DefInstance.LVWetT(3).Text = Format(Sensors.SensorValue, "0.0")
            Case "pressure/mv"
                PMACSengsensor.DefInstance.MVHP.Text = Format(Sensors.SensorValue, "0.0")
            Case "temp/comms/b"
                PMACSengsensor.DefInstance.LVWetT(5).Text = Format(Sensors.SensorValue, "0.0")
        End Select
    End Function
    ''' <summary>
    ''' Copies the four ground-fault setpoints in SciNode (400 V high and low, 48 V high and low)
    ''' onto the external-load form, the ground-fault form and frm. Labels get a " uA" suffix and
    ''' the setpoint text boxes get the bare number, so a setpoint of 150 reads "150 uA" on a label
    ''' and "150" in a box. LoadData calls this only while activeFlag is False and passes the shared
    ''' Science record.
    ''' </summary>
    Public Sub GFInitialize(ByRef SciNode As ScienceNode)
        PMACSextload.DefInstance.GFHigh400.Text = CStr(SciNode.GF400HighSetpoint) + " uA"
        PMACSextload.DefInstance.GFLow400.Text = CStr(SciNode.GF400LowSetpoint) + " uA"
        PMACSextload.DefInstance.GFHigh48.Text = CStr(SciNode.GF48HighSetpoint) + " uA"
        PMACSextload.DefInstance.GFLow48.Text = CStr(SciNode.GF48LowSetpoint) + " uA"

        ' These four labels take the module-level GFCurrent400V, GFCurrent400VR, GFCurrent48V and
        ' GFCurrent48VR values rather than anything in SciNode.
        PMACSextload.DefInstance.GFHigh400.Text = CStr(GFCurrent400V) + " uA"
        PMACSextload.DefInstance.GFLow400.Text = CStr(GFCurrent400VR) + " uA"
        PMACSextload.DefInstance.GFHigh48.Text = CStr(GFCurrent48V) + " uA"
        PMACSextload.DefInstance.GFLow48.Text = CStr(GFCurrent48VR) + " uA"
        PMACSextload.DefInstance.GF400HighSetpoint.Text = CStr(SciNode.GF400HighSetpoint)
        PMACSextload.DefInstance.GF400LowSetPoint.Text = CStr(SciNode.GF400LowSetpoint)
        PMACSextload.DefInstance.GF48HighSetpoint.Text = CStr(SciNode.GF48HighSetpoint)
        PMACSextload.DefInstance.GF48LowSetPoint.Text = CStr(SciNode.GF48LowSetpoint)

        ' On the ground-fault form the label names end in V (GFHigh400V and the rest). Only
        ' setpoints are written there, and no GFCurrent values.
        PMACSgroundfault.DefInstance.GFHigh400V.Text = CStr(SciNode.GF400HighSetpoint) + " uA"
        PMACSgroundfault.DefInstance.GFLow400V.Text = CStr(SciNode.GF400LowSetpoint) + " uA"
        PMACSgroundfault.DefInstance.GFHigh48V.Text = CStr(SciNode.GF48HighSetpoint) + " uA"
        PMACSgroundfault.DefInstance.GFLow48V.Text = CStr(SciNode.GF48LowSetpoint) + " uA"
        PMACSgroundfault.DefInstance.GF400HighSetpoint.Text = CStr(SciNode.GF400HighSetpoint)
        PMACSgroundfault.DefInstance.GF400LowSetPoint.Text = CStr(SciNode.GF400LowSetpoint)
        PMACSgroundfault.DefInstance.GF48HighSetpoint.Text = CStr(SciNode.GF48HighSetpoint)
        PMACSgroundfault.DefInstance.GF48LowSetPoint.Text = CStr(SciNode.GF48LowSetpoint)

        ' frm receives the same sequence of writes as the external-load form above, so the two
        ' stay in step.
        frm.GFHigh400.Text = CStr(SciNode.GF400HighSetpoint) + " uA"
        frm.GFLow400.Text = CStr(SciNode.GF400LowSetpoint) + " uA"
        frm.GFHigh48.Text = CStr(SciNode.GF48HighSetpoint) + " uA"
        frm.GFLow48.Text = CStr(SciNode.GF48LowSetpoint) + " uA"

        frm.GFHigh400.Text = CStr(GFCurrent400V) + " uA"
        frm.GFLow400.Text = CStr(GFCurrent400VR) + " uA"
        frm.GFHigh48.Text = CStr(GFCurrent48V) + " uA"
        frm.GFLow48.Text = CStr(GFCurrent48VR) + " uA"
        frm.GF400HighSetpoint.Text = CStr(SciNode.GF400HighSetpoint)
        frm.GF400LowSetPoint.Text = CStr(SciNode.GF400LowSetpoint)
        frm.GF48HighSetpoint.Text = CStr(SciNode.GF48HighSetpoint)
        frm.GF48LowSetPoint.Text = CStr(SciNode.GF48LowSetpoint)

    End Sub
    ''' <summary>
    ''' Shows shore voltage, current and power on the main form, and voltage and current on the
    ''' external-load form, frm and the shore form. Power is worked out here as current times
    ''' voltage. For example, 375.0 V and 2.40 A show "900.0 W". Voltage keeps one decimal and
    ''' current two.
    ''' </summary>
    Public Function ShoreInitialize(ByRef Shore As ShoreStation)

        PMACSmain.DefInstance.SSVdisplay.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
        PMACSmain.DefInstance.SSIdisplay.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"
        PMACSmain.DefInstance.SSPdisplay.Text = Format(Shore.ShoreCurrent * Shore.ShoreVoltage, "#0.0") + " W"

        PMACSextload.DefInstance.ShoreVoltMV.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
        PMACSextload.DefInstance.ShoreCurrMV.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"

        frm.ShoreVoltMV.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
        frm.ShoreCurrMV.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"

        ' Only a ShoreState of exactly 1 counts as on and is shown in green. Zero or any other
        ' value reported by the service shows the red OFF text.
        If Shore.ShoreState = 1 Then
            PMACSshore.DefInstance.ShoreStatus.ForeColor = System.Drawing.Color.YellowGreen
            PMACSshore.DefInstance.ShoreStatus.Text = "Shore Power Supply is ON"
        Else
            PMACSshore.DefInstance.ShoreStatus.ForeColor = System.Drawing.Color.Red
            PMACSshore.DefInstance.ShoreStatus.Text = "Shore Power Supply is OFF"
        End If

        ' The shore form repeats voltage and current, but it does not show the power figure that
        ' the main form gets.
        PMACSshore.DefInstance.ShoreV.Text = Format(Shore.ShoreVoltage, "#0.0") + " V"
        PMACSshore.DefInstance.ShoreI.Text = Format(Shore.ShoreCurrent, "#0.00") + " A"

    End Function
    ''' <summary>
    ''' Matches BusName against five fixed names. The first match wins, and any other name,
    ''' including a sixth bus from the service, leaves every form unchanged. Each branch shows
    ''' voltage with one decimal, current with two, and power as their product. For example, 48.0 V
    ''' and 1.25 A give "48.0 V", "1.25 A" and "60.0 W".
    ''' </summary>
    Public Function BusInitialize(ByRef Busses As Bus)
        ' The two external buses are drawn on both the external-load form and frm. The three
        ' internal buses each appear only on their own voltage's load form.
        If Busses.BusName = "external/v400" Then

            PMACSextload.DefInstance.V_400.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            PMACSextload.DefInstance.I_400.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            PMACSextload.DefInstance.Ext400VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

            frm.V_400.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            frm.I_400.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            frm.Ext400VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

        ElseIf Busses.BusName = "external/v48" Then

            PMACSextload.DefInstance.V_48.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            PMACSextload.DefInstance.I_48.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            PMACSextload.DefInstance.Ext48VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

            frm.V_48.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            frm.I_48.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            frm.Ext48VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

        ElseIf Busses.BusName = "internal/v48" Then

            PMACS48Vintload.DefInstance.V_48Int.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            PMACS48Vintload.DefInstance.I_48Int.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            PMACS48Vintload.DefInstance.Int48VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

        ElseIf Busses.BusName = "internal/v12" Then

            PMACS12Vintload.DefInstance.V_12Int.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            PMACS12Vintload.DefInstance.I_12Int.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            PMACS12Vintload.DefInstance.Int12VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"
        ElseIf Busses.BusName = "internal/v5" Then
            PMACS5Vintload.DefInstance.V_5Int.Text = Format(Busses.BusVoltage, "#0.0") + " V"
            PMACS5Vintload.DefInstance.I_5Int.Text = Format(Busses.BusCurrent, "##0.00") + " A"
            PMACS5Vintload.DefInstance.Int5VBusPower.Text = Format(Busses.BusVoltage * Busses.BusCurrent, "#0.0") + " W"

        End If

    End Function

    ''' <summary>
    ''' Draws one external load slot, which pairs a 400 V output and a 48 V output, on the
    ''' external-load form and on frm. Loadindex is 1-based, so a slot with Loadindex 3 drives
    ''' element 2 of every control array. A Loadindex of 0, or one past the array size, makes the
    ''' indexing throw. For the switch and deadface of each side, closed ticks the Close radio,
    ''' clears Open and paints the indicator red, while open does the reverse and paints it white.
    ''' </summary>
    Public Function LoadInitialize(ByRef Loads As Load)


        ' Because Load400S is Boolean, the = True and = False tests together cover every case, so
        ' each call sets the 400 V switch controls one way or the other. The same holds for the
        ' three blocks that follow.
        If Loads.Load400S = True Then
            PMACSextload.DefInstance.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Red

            frm.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = True
            frm.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = False
            frm.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.Red


        ElseIf Loads.Load400S = False Then
            PMACSextload.DefInstance.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.White

            frm.LoadSwitchClose_400(Loads.Loadindex - 1).Checked = False
            frm.LoadSwitchOpen_400(Loads.Loadindex - 1).Checked = True
            frm.Load_400Switch(Loads.Loadindex - 1).BackColor = Color.White

        End If
        If Loads.Load400D = True Then
            PMACSextload.DefInstance.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.Red

            frm.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = True
            frm.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = False
            frm.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.Red

        ElseIf Loads.Load400D = False Then
            PMACSextload.DefInstance.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.White

            frm.LoadDeadfaceClose_400(Loads.Loadindex - 1).Checked = False
            frm.LoadDeadfaceOpen_400(Loads.Loadindex - 1).Checked = True
            frm.Load_400Deadface(Loads.Loadindex - 1).BackColor = Color.White

        End If
        If Loads.Load48S = True Then
            PMACSextload.DefInstance.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Red

            frm.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = True
            frm.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = False
            frm.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.Red

        ElseIf Loads.Load48S = False Then
            PMACSextload.DefInstance.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.White

            frm.LoadSwitchClose_48(Loads.Loadindex - 1).Checked = False
            frm.LoadSwitchOpen_48(Loads.Loadindex - 1).Checked = True
            frm.Load_48Switch(Loads.Loadindex - 1).BackColor = Color.White

        End If

        If Loads.Load48D = True Then
            PMACSextload.DefInstance.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.Red

            frm.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = True
            frm.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = False
            frm.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.Red

        ElseIf Loads.Load48D = False Then
            PMACSextload.DefInstance.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.White

            frm.LoadDeadfaceClose_48(Loads.Loadindex - 1).Checked = False
            frm.LoadDeadfaceOpen_48(Loads.Loadindex - 1).Checked = True
            frm.Load_48Deadface(Loads.Loadindex - 1).BackColor = Color.White

        End If

        ' LoadPrior 1, 2 and 3 select the High, Medium and Low radio respectively. Any other value
        ' leaves all three as they were. LoadData always stores 1, so during polling the High
        ' radio is the one ticked.
        If Loads.LoadPrior = 1 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = False

            frm.LoadHigh(Loads.Loadindex - 1).Checked = True
            frm.LoadMedium(Loads.Loadindex - 1).Checked = False
            frm.LoadLow(Loads.Loadindex - 1).Checked = False

        ElseIf Loads.LoadPrior = 2 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = True
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = False

            frm.LoadHigh(Loads.Loadindex - 1).Checked = False
            frm.LoadMedium(Loads.Loadindex - 1).Checked = True
            frm.LoadLow(Loads.Loadindex - 1).Checked = False
        ElseIf Loads.LoadPrior = 3 Then
            PMACSextload.DefInstance.LoadHigh(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadMedium(Loads.Loadindex - 1).Checked = False
            PMACSextload.DefInstance.LoadLow(Loads.Loadindex - 1).Checked = True

            frm.LoadHigh(Loads.Loadindex - 1).Checked = False
            frm.LoadMedium(Loads.Loadindex - 1).Checked = False
            frm.LoadLow(Loads.Loadindex - 1).Checked = True
        End If


        ' The combined label shows two lines, the 400 V name and then the 48 V name, joined by
        ' vbCrLf. The ID labels show each name alone.
        PMACSextload.DefInstance.LabelLoad(Loads.Loadindex - 1).Text = CStr(Loads.Load400Name) + vbCrLf + CStr(Loads.Load48Name)
        PMACSextload.DefInstance.LoadID400(Loads.Loadindex - 1).Text = CStr(Loads.Load400Name)
        PMACSextload.DefInstance.LoadID48(Loads.Loadindex - 1).Text = CStr(Loads.Load48Name)

        ' Current limits use plain CStr with no unit or fixed decimals, so 1.5 shows "1.5" and 2
        ' shows "2". This differs from the two-decimal current readings below.
        PMACSextload.DefInstance.LoadILimit400(Loads.Loadindex - 1).Text = CStr(Loads.Load400CurrentLimit)
        PMACSextload.DefInstance.LoadILimit48(Loads.Loadindex - 1).Text = CStr(Loads.Load48CurrentLimit)

        frm.LabelLoad(Loads.Loadindex - 1).Text = CStr(Loads.Load400Name) + vbCrLf + CStr(Loads.Load48Name)
        frm.LoadID400(Loads.Loadindex - 1).Text = CStr(Loads.Load400Name)
        frm.LoadID48(Loads.Loadindex - 1).Text = CStr(Loads.Load48Name)

        frm.LoadILimit400(Loads.Loadindex - 1).Text = CStr(Loads.Load400CurrentLimit)
        frm.LoadILimit48(Loads.Loadindex - 1).Text = CStr(Loads.Load48CurrentLimit)

        ' A negative reading is shown as "0.00 A" rather than a minus value. Any other reading
        ' keeps two decimals, so 0.5 shows "0.50 A" and 123.456 shows about "123.46 A".
        If Loads.Load400Current < 0 Then
            PMACSextload.DefInstance.Load_400I(Loads.Loadindex - 1).Text = Format(0, "0.00") + " A"
            frm.Load_400I(Loads.Loadindex - 1).Text = Format(0, "0.00") + " A"
        Else
            PMACSextload.DefInstance.Load_400I(Loads.Loadindex - 1).Text = Format(Loads.Load400Current, "##0.00") + " A"
            frm.Load_400I(Loads.Loadindex - 1).Text = Format(Loads.Load400Current, "##0.00") + " A"
        End If
        If Loads.Load48Current < 0 Then
            PMACSextload.DefInstance.Load_48I(Loads.Loadindex - 1).Text = Format(0, "0.00") + " A"
            frm.Load_48I(Loads.Loadindex - 1).Text = Format(0, "0.00") + " A"
        Else
            PMACSextload.DefInstance.Load_48I(Loads.Loadindex - 1).Text = Format(Loads.Load48Current, "##0.00") + " A"
            frm.Load_48I(Loads.Loadindex - 1).Text = Format(Loads.Load48Current, "##0.00") + " A"
        End If

    End Function
    ''' <summary>
    ''' Expects at least two converter records, A at index 0 and B at index 1. Only the status pairs
    ''' (1, 0) and (0, 1) get a full redraw of lines, values and status text. Every other
    ''' combination only changes dash styles and hides both Line96 and Line99, leaving text from the
    ''' previous call in place. LoadData sets the statuses from the service's active field before
    ''' calling this.
    ''' </summary>
    Public Function MVConverterInitialize(ByRef MVConverters() As MVConverter)

        Dim iDs As Integer

        If MVConverters(0).ConverterStatus = 1 And MVConverters(1).ConverterStatus = 0 Then
            PMACSextload.DefInstance.ConA.ForeColor = System.Drawing.Color.Red
            PMACSextload.DefInstance.Line11.BorderWidth = 3
            PMACSextload.DefInstance.Line11.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSextload.DefInstance.Line12.BorderWidth = 3
            PMACSextload.DefInstance.Line12.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line96.Visible = True
            PMACSextload.DefInstance.Line99.Visible = False

            PMACSextload.DefInstance.Line9.BorderWidth = 3
            PMACSextload.DefInstance.Line9.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSextload.DefInstance.Line10.BorderWidth = 3
            PMACSextload.DefInstance.Line10.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.SciVoltMV.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") + " V"
            PMACSextload.DefInstance.SciCurrMV.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") + " A"

            frm.ConA.ForeColor = System.Drawing.Color.Red
            frm.Line11.BorderWidth = 3
            frm.Line11.BorderDashStyle = Drawing2D.DashStyle.Dash
            frm.Line12.BorderWidth = 3
            frm.Line12.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line96.Visible = True
            frm.Line99.Visible = False

            frm.Line9.BorderWidth = 3
            frm.Line9.BorderDashStyle = Drawing2D.DashStyle.Dash
            frm.Line10.BorderWidth = 3
            frm.Line10.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.SciVoltMV.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") + " V"
            frm.SciCurrMV.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") + " A"

            ' The two converter forms always get opposite texts and colours: green ON for the
            ' active one and red OFF for the other.
            PMACSmvconverterA.DefInstance.ConverterStatus.Text = "Converter A is ON"
            PMACSmvconverterB.DefInstance.ConverterStatus.Text = "Converter B is OFF"
            PMACSmvconverterA.DefInstance.ConverterStatus.ForeColor = System.Drawing.Color.LightGreen
            PMACSmvconverterB.DefInstance.ConverterStatus.ForeColor = System.Drawing.Color.Red

            PMACSmvconverterA.DefInstance.MVConverterAInputVDisplay.Text = Format(MVConverters(0).ConverterVoltage, "#0.0") + " V"
            PMACSmvconverterA.DefInstance.MVConverterAInputIDisplay.Text = Format(MVConverters(0).ConverterCurrent, "##0.00") + " A"
            ' Output voltage and current come from LowVoltageBus(1) rather than from the converter
            ' record. LoadData fetches buses before the converter data, so this reflects the same
            ' poll.
            PMACSmvconverterA.DefInstance.MVConverterAOutputVDisplay.Text = Format(LowVoltageBus(1).BusVoltage, "#0.0") + " V"
            PMACSmvconverterA.DefInstance.MVConverterAOutputIDisplay.Text = Format(LowVoltageBus(1).BusCurrent, "##0.00") + " A"
            ' The inactive converter's input, output and stage boxes show "N/A" instead of keeping
            ' stale numbers.
            PMACSmvconverterB.DefInstance.MVConverterBInputVDisplay.Text = "N/A"
            PMACSmvconverterB.DefInstance.MVConverterBInputIDisplay.Text = "N/A"
            PMACSmvconverterB.DefInstance.MVConverterBOutputVDisplay.Text = "N/A"
            PMACSmvconverterB.DefInstance.MVConverterBOutputIDisplay.Text = "N/A"
            ' Six stages, indexes 0 to 5, are written for each converter. Each stage value is
            ' divided by 1000, so 12500 shows "12.5 V". ConverterStages needs at least six
            ' elements or the indexing throws.
            For iDs = 0 To 5

                PMACSmvconverterA.DefInstance.MVConverterAStageVoltage(iDs).Text = Format((MVConverters(0).ConverterStages(iDs)) / 1000, "#0.0") + " V"
                PMACSmvconverterB.DefInstance.MVConverterBStageVoltage(iDs).Text = "N/A"

            Next
        ElseIf MVConverters(0).ConverterStatus = 0 And MVConverters(1).ConverterStatus = 1 Then
            PMACSextload.DefInstance.ConB.ForeColor = System.Drawing.Color.Red
            PMACSextload.DefInstance.Line8.BorderWidth = 3
            PMACSextload.DefInstance.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line96.Visible = False
            PMACSextload.DefInstance.Line99.Visible = True

            PMACSextload.DefInstance.Line6.BorderWidth = 3
            PMACSextload.DefInstance.Line6.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSextload.DefInstance.Line7.BorderWidth = 3
            PMACSextload.DefInstance.Line7.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.SciVoltMV.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") + " V"
            PMACSextload.DefInstance.SciCurrMV.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") + " A"

            frm.ConB.ForeColor = System.Drawing.Color.Red
            frm.Line8.BorderWidth = 3
            frm.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line96.Visible = False
            frm.Line99.Visible = True

            frm.Line6.BorderWidth = 3
            frm.Line6.BorderDashStyle = Drawing2D.DashStyle.Dash
            frm.Line7.BorderWidth = 3
            frm.Line7.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.SciVoltMV.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") + " V"
            frm.SciCurrMV.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") + " A"

            PMACSmvconverterB.DefInstance.ConverterStatus.Text = "Converter B is ON"
            PMACSmvconverterA.DefInstance.ConverterStatus.Text = "Converter A is OFF"
            PMACSmvconverterB.DefInstance.ConverterStatus.ForeColor = System.Drawing.Color.LightGreen
            PMACSmvconverterA.DefInstance.ConverterStatus.ForeColor = System.Drawing.Color.Red

            PMACSmvconverterB.DefInstance.MVConverterBInputVDisplay.Text = Format(MVConverters(1).ConverterVoltage, "#0.0") + " V"
            PMACSmvconverterB.DefInstance.MVConverterBInputIDisplay.Text = Format(MVConverters(1).ConverterCurrent, "##0.00") + " A"
            PMACSmvconverterB.DefInstance.MVConverterBOutputVDisplay.Text = Format(LowVoltageBus(1).BusVoltage, "#0.0") + " V"
            PMACSmvconverterB.DefInstance.MVConverterBOutputIDisplay.Text = Format(LowVoltageBus(1).BusCurrent, "##0.00") + " A"

            PMACSmvconverterA.DefInstance.MVConverterAInputVDisplay.Text = "N/A"
            PMACSmvconverterA.DefInstance.MVConverterAInputIDisplay.Text = "N/A"
            PMACSmvconverterA.DefInstance.MVConverterAOutputVDisplay.Text = "N/A"
            PMACSmvconverterA.DefInstance.MVConverterAOutputIDisplay.Text = "N/A"

            ' Mirrors the A loop with the roles swapped: B's stages get voltages and A's get
            ' "N/A".
            For iDs = 0 To 5
                PMACSmvconverterB.DefInstance.MVConverterBStageVoltage(iDs).Text = Format((MVConverters(1).ConverterStages(iDs)) / 1000, "#0.0") + " V"
                PMACSmvconverterA.DefInstance.MVConverterAStageVoltage(iDs).Text = "N/A"
            Next
        Else
            PMACSextload.DefInstance.Line11.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSextload.DefInstance.Line12.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line99.Visible = False

            PMACSextload.DefInstance.Line9.BorderDashStyle = Drawing2D.DashStyle.Dash
            PMACSextload.DefInstance.Line10.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line96.Visible = False

            PMACSextload.DefInstance.Line6.BorderDashStyle = Drawing2D.DashStyle.Dash

            PMACSextload.DefInstance.Line7.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line11.BorderDashStyle = Drawing2D.DashStyle.Dash
            frm.Line12.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line99.Visible = False

            frm.Line9.BorderDashStyle = Drawing2D.DashStyle.Dash
            frm.Line10.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line8.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line96.Visible = False

            frm.Line6.BorderDashStyle = Drawing2D.DashStyle.Dash

            frm.Line7.BorderDashStyle = Drawing2D.DashStyle.Dash

        End If

    End Function
    ''' <summary>
    ''' Draws one 48 V internal load on the 48 V internal form and on the combined internal form.
    ''' Loadindex runs from 10 to 16 for these records, so subtracting 10 gives control indexes 0 to
    ''' 6. For example, Loadindex 12 drives element 2. A closed switch ticks Close and paints red,
    ''' and an open one ticks Open and paints white.
    ''' </summary>
    Public Function IntLoad48Initialize(ByRef IntLoads As IntLoad48)

        If IntLoads.Load48S = True Then
            PMACS48Vintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = True
            PMACS48Vintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = False
            PMACS48Vintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Red

            PMACSintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = True
            PMACSintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = False
            PMACSintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.Red
        Else
            PMACS48Vintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = False
            PMACS48Vintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = True
            PMACS48Vintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.White

            PMACSintload.DefInstance.IntLoad48SwitchClose(IntLoads.Loadindex - 10).Checked = False
            PMACSintload.DefInstance.IntLoad48SwitchOpen(IntLoads.Loadindex - 10).Checked = True
            PMACSintload.DefInstance.Switch48(IntLoads.Loadindex - 10).BackColor = Color.White

        End If
        PMACS48Vintload.DefInstance.LabelIntLoad48(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadName)
        PMACS48Vintload.DefInstance.LoadID48Int(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadName)

        PMACSintload.DefInstance.LabelIntLoad48(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadName)
        PMACSintload.DefInstance.LoadID48Int(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadName)
        ' A negative current shows "0.00 A". Any other value shows two decimals on both forms.
        If IntLoads.LoadCurrent < 0 Then
            PMACS48Vintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(0, "0.00") + " A"
            PMACSintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(0, "0.00") + " A"
        Else
            PMACS48Vintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
            PMACSintload.DefInstance.Load_48IntI(IntLoads.Loadindex - 10).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
        End If


        ' The voltage label exists only on the 48 V form and shows the fixed value LoadData
        ' stores, so it reads "48". The current limit shows as plain CStr on both forms.
        PMACS48Vintload.DefInstance.Int48V(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadVoltage)
        PMACS48Vintload.DefInstance.Int48ILimit(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadCurrentLimit)
        PMACSintload.DefInstance.Int48ILimit(IntLoads.Loadindex - 10).Text = CStr(IntLoads.LoadCurrentLimit)

    End Function

    ''' <summary>
    ''' Same drawing as the 48 V routine, for 12 V loads on the 12 V and combined internal forms.
    ''' Loadindex runs from 3 to 9 here, so subtracting 3 gives control indexes 0 to 6. For example,
    ''' Loadindex 3 drives element 0.
    ''' </summary>
    Public Function IntLoad12Initialize(ByRef IntLoads As IntLoad12)

        If IntLoads.Load12S = True Then

            PMACS12Vintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = True
            PMACS12Vintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = False
            PMACS12Vintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Red

            PMACSintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = True
            PMACSintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = False
            PMACSintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.Red
        Else
            PMACS12Vintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = False
            PMACS12Vintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = True
            PMACS12Vintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.White

            PMACSintload.DefInstance.IntLoad12SwitchClose(IntLoads.Loadindex - 3).Checked = False
            PMACSintload.DefInstance.IntLoad12SwitchOpen(IntLoads.Loadindex - 3).Checked = True
            PMACSintload.DefInstance.Switch12(IntLoads.Loadindex - 3).BackColor = Color.White
        End If

        PMACS12Vintload.DefInstance.LabelIntLoad12(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadName)
        PMACS12Vintload.DefInstance.LoadID12Int(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadName)

        PMACSintload.DefInstance.LabelIntLoad12(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadName)
        PMACSintload.DefInstance.LoadID12Int(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadName)
        ' Negative readings show "0.00 A", the same rule as for every other load.
        If IntLoads.LoadCurrent < 0 Then
            PMACS12Vintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(0, "0.00") + " A"
            PMACSintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(0, "0.00") + " A"
        Else
            PMACS12Vintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
            PMACSintload.DefInstance.Load_12IntI(IntLoads.Loadindex - 3).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
        End If

        ' Int12V shows the constant 12 set in LoadData, and the limit shows as plain CStr.
        PMACS12Vintload.DefInstance.Int12V(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadVoltage)
        PMACS12Vintload.DefInstance.Int12ILimit(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadCurrentLimit)
        PMACSintload.DefInstance.Int12ILimit(IntLoads.Loadindex - 3).Text = CStr(IntLoads.LoadCurrentLimit)

    End Function

    ''' <summary>
    ''' Same drawing for the two 5 V loads on the 5 V and combined internal forms. Loadindex is 1 or
    ''' 2, so subtracting 1 gives control indexes 0 and 1.
    ''' </summary>
    Public Function IntLoad5Initialize(ByRef IntLoads As IntLoad5)

        If IntLoads.Load5S = True Then
            PMACS5Vintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = True
            PMACS5Vintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = False
            PMACS5Vintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Red

            PMACSintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = True
            PMACSintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = False
            PMACSintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.Red

        Else
            PMACS5Vintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = False
            PMACS5Vintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = True
            PMACS5Vintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.White

            PMACSintload.DefInstance.IntLoad5SwitchClose(IntLoads.Loadindex - 1).Checked = False
            PMACSintload.DefInstance.IntLoad5SwitchOpen(IntLoads.Loadindex - 1).Checked = True
            PMACSintload.DefInstance.Switch5(IntLoads.Loadindex - 1).BackColor = Color.White

        End If

        PMACS5Vintload.DefInstance.LabelIntLoad5(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadName)
        PMACS5Vintload.DefInstance.LoadID5Int(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadName)

        PMACSintload.DefInstance.LabelIntLoad5(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadName)
        PMACSintload.DefInstance.LoadID5Int(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadName)
        ' As elsewhere, a negative current shows "0.00 A".
        If IntLoads.LoadCurrent < 0 Then
            PMACS5Vintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(0, "0.00") + " A"
            PMACSintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(0, "0.00") + " A"
        Else
            PMACS5Vintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
            PMACSintload.DefInstance.Load_5IntI(IntLoads.Loadindex - 1).Text = Format(IntLoads.LoadCurrent, "##0.00") + " A"
        End If


        ' Int5V shows the constant 5 from LoadData, and the limit appears on both forms.
        PMACS5Vintload.DefInstance.Int5V(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadVoltage)
        PMACS5Vintload.DefInstance.Int5ILimit(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadCurrentLimit)
        PMACSintload.DefInstance.Int5ILimit(IntLoads.Loadindex - 1).Text = CStr(IntLoads.LoadCurrentLimit)

    End Function
    ''' <summary>
    ''' Turns a service timestamp, given as whole seconds since midnight on 1 January 1970 plus a
    ''' microsecond count, into "date hh:mm:ss.micro" text. The date and time pass through strings
    ''' in the current culture, so the date part's layout follows the machine's regional settings.
    ''' Neither ByRef argument is changed.
    ''' </summary>
    Public Function ConvertTime(ByRef Seconds As Integer, ByRef Microseconds As Integer) As String

        Dim UTCTime As String
        Dim UTCDateTime As String
        Dim UTCTimeSeconds As String
        Dim TimeStr As String
        Dim DateStr As String
        Dim UTCDateTimeusecs As String

        ' DateAdd counts Seconds forward from midnight on 1 January 1970. For example, 90061
        ' seconds gives 1 day, 1 hour, 1 minute and 1 second, which is 01:01:01 on 2 January 1970.
        UTCDateTime = CStr(DateAdd(DateInterval.Second, Seconds, DateSerial(1970, 1, 1)))
        UTCDateTimeusecs = CStr(Microseconds)
        ' DateValue and TimeValue parse the culture-formatted string back, splitting it into a
        ' date-only part and a time-only part.
        DateStr = CStr(DateValue(UTCDateTime))
        UTCTime = CStr(TimeValue(UTCDateTime))
        UTCTimeSeconds = CStr(Second(CDate(UTCTime)))

        ' The "0#" format forces two digits, so 1 second becomes "01" and 42 stays "42".
        UTCTimeSeconds = Format(CDbl(UTCTimeSeconds), "0#")
        ' ShortTime gives hours and minutes only, so the seconds are appended separately on the
        ' next line.
        TimeStr = FormatDateTime(CDate(UTCTime), DateFormat.ShortTime)

        ' The microseconds are appended as their plain decimal digits. With the 90061 example and
        ' 250000 microseconds, the result ends in "01:01:01.250000".
        Return DateStr + " " + TimeStr + ":" + UTCTimeSeconds + "." + UTCDateTimeusecs

    End Function

    ''' <summary>
    ''' Runs on a worker thread as an endless polling loop that ends only when
    ''' wantAbortLoadDataThread is set. Each pass waits 700 ms, then refreshes every load, bus,
    ''' sensor, converter and shore reading and updates the alarm grids. A failed pass shows an
    ''' error box and the loop carries on with the next pass.
    ''' </summary>
    Public Sub LoadDataWorkerThread()

        Dim ErrStr As String = ""
        Dim ErrInt As Integer

        Dim Y As Integer

        While True

            ' The sleep comes before the first poll, so the first data appears about 700 ms after
            ' the thread starts. Together with the time the poll itself takes, this sets the
            ' refresh rate.
            System.Threading.Thread.Sleep(700)
            ' The abort flag is read once per pass, after the sleep. A poll already under way
            ' finishes before the loop exits, so stopping can take up to 700 ms plus one poll.
            If wantAbortLoadDataThread Then
                Exit While
            End If
            ' Control.Invoke rethrows an exception from the delegate on the calling thread. A
            ' service or drawing failure inside LoadData therefore lands in this Catch, and the
            ' While loop survives it.
            Try
                ' The poll and its screen work run on the UI thread; only the wait stays here.
                OnUiThread(Sub()
                ' LoadData has to run first in this delegate. It refreshes SensorUTCTime,
                ' MVConvertertsecs, MVConvertertusecs and the load arrays that the grid calls
                ' below read.
                Dim p = LoadData(Y)

                Dim Stimestr As String
                Dim Sdatetime As String
                Dim Sdatetimeusecs As String
                Dim Sdatestr As String

                Stimestr = CStr(DateAdd(DateInterval.Second, Sensortsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Sensortusecs)

                ' The main form's clock shows the sensor timestamp produced by LoadData a moment
                ' earlier in this same pass.
                PMACSmain.DefInstance.DateTime.Text = SensorUTCTime

                'Execute the XMl commands to get Load Data
                'Load all LoadDataGrid structures with data
                'Loads in loops for count of 16 for External/Internal Loads

                Sdatestr = CStr(DateAdd(DateInterval.Second, MVConvertertsecs, DateSerial(1970, 1, 1)))
                ' LoadGrid receives three values: the sensor time text, the converter timestamp
                ' converted to a date string, and the converter's microsecond count as text.
                Sdatetimeusecs = CStr(MVConvertertusecs)
                LoadGrid(SensorUTCTime, Sdatestr, Sdatetimeusecs)

                'Checks to Change in Ext/Int Load State for all Loads and puts it in the LoadDataGrid Alarm
                'Then Calls initialization to update Ext/Int Loads page

                LoadSEGrid(SensorUTCTime)
                           End Sub)

            Catch ex As Exception
                ' The beep comes before the message box, so the operator is alerted even before
                ' the box appears.
                Beep()

                ' The message lists the likely network causes and then appends ex.ToString(),
                ' which includes the exception type, message and stack trace.
                ErrStr = "Error in getting Load Data over network." + vbNewLine + vbNewLine
                ErrStr = ErrStr + "Possible reasons include the following:" + vbNewLine
                ErrStr = ErrStr + "1. Server could be offline." + vbNewLine
                ErrStr = ErrStr + "2. Network cable could be disconnected." + vbNewLine + vbNewLine

                ErrStr = ErrStr + "Exact text of exception error information is as follows:" + vbNewLine
                ErrStr += ex.ToString()

                ' The box is shown through the UI thread and Invoke waits for it. No new poll
                ' starts until the operator clicks OK, so repeated failures produce one box at a
                ' time rather than a pile of them.
                OnUiThread(Sub() ErrInt = MsgBox(ErrStr, MsgBoxStyle.OKOnly, "Error Getting Data"))

            End Try
        End While

    End Sub
    ''' <summary>
    ''' Fetches every reading from the service in a fixed order: external loads, internal loads,
    ''' buses, sensors, the medium-voltage converters and then shore power. Each result is stored in
    ''' the shared arrays, and each record is drawn through its Initialize routine. Load state
    ''' changes are tracked against the previous poll. If any service call throws, everything after
    ''' it is skipped for this pass, while arrays already updated keep their new values.
    ''' </summary>
    Public Function LoadData(ByRef Y As Integer)

        ' A new service proxy is made on every call and is used for all six requests in this pass.
        Dim ServiceL As New edu.bellanex.calveto.pmacs.load_service()
        Dim LoadL As edu.bellanex.calveto.pmacs.loadListType
        Dim intI As Integer
        Dim Result As Integer

        Dim Sdatestr As String
        Dim Sdatetimeusecs As String

        Dim uri As String

        uri = "/1/external"

        ' The external list is expected to hold 16 entries. Entries 0 to 7 are the 48 V sides and
        ' entries 8 to 15 are the 400 V sides of the same eight slots. A shorter list makes the
        ' data indexing below throw.
        LoadL = ServiceL.getLoads(uri)

        ' The raw seconds and microseconds are kept alongside the formatted time because the alarm
        ' lines later rebuild their own date text from them.
        Exttsecs = LoadL.tsecs
        Exttusecs = LoadL.tusecs
        ExtUTCTime = ConvertTime(LoadL.tsecs, LoadL.tusecs)

        PMACSextload.DefInstance.DateTime.Text = ExtUTCTime
        frm.DateTime.Text = ExtUTCTime

        ' Slot intI pairs data(intI) for 48 V with data(intI + 8) for 400 V. For example, Loads(2)
        ' takes data(2) and data(10), and its Loadindex becomes 3 for the 1-based drawing code.
        For intI = 0 To 7
            Loads(intI).Loadindex = CShort(intI + 1)
            Loads(intI).LoadPrior = 1
            Loads(intI).Load48Name = LoadL.data(intI).name
            Loads(intI).load48Error = LoadL.data(intI).error
            ' Currents and limits arrive in thousandths and are divided by 1000 for display. For
            ' example, 2500 becomes 2.5 and shows as "2.50 A".
            Loads(intI).Load48Current = LoadL.data(intI).current / 1000
            Loads(intI).Load48CurrentLimit = (LoadL.data(intI).current_limit) / 1000
            Loads(intI).Load48DInt = LoadL.data(intI).deadface
            Loads(intI).Load48SInt = LoadL.data(intI).switch
            Loads(intI).Load48BInt = LoadL.data(intI).breaker

            Loads(intI).Load400Name = LoadL.data(intI + 8).name
            Loads(intI).Load400Error = LoadL.data(intI + 8).error
            Loads(intI).Load400Current = LoadL.data(intI + 8).current / 1000
            Loads(intI).Load400CurrentLimit = (LoadL.data(intI + 8).current_limit) / 1000
            Loads(intI).Load400DInt = LoadL.data(intI + 8).deadface
            Loads(intI).Load400SInt = LoadL.data(intI + 8).switch
            Loads(intI).Load400BInt = LoadL.data(intI + 8).breaker

            ' The change flags are cleared here so that only the checks below can raise them
            ' during this pass.
            Loads(intI).Change400 = False
            Loads(intI).Change48 = False

            ' The service reports switches and deadfaces as 1 or 0. Any other value leaves the
            ' Boolean from the previous poll unchanged, and so does not alter the load's state.
            If Loads(intI).Load400SInt = 1 Then
                Loads(intI).Load400S = True
            ElseIf Loads(intI).Load400SInt = 0 Then
                Loads(intI).Load400S = False
            End If

            If Loads(intI).Load400DInt = 1 Then
                Loads(intI).Load400D = True
            ElseIf Loads(intI).Load400DInt = 0 Then
                Loads(intI).Load400D = False
            End If

            If Loads(intI).Load48SInt = 1 Then
                Loads(intI).Load48S = True
            ElseIf Loads(intI).Load48SInt = 0 Then
                Loads(intI).Load48S = False
            End If

            If Loads(intI).Load48DInt = 1 Then
                Loads(intI).Load48D = True
            ElseIf Loads(intI).Load48DInt = 0 Then
                Loads(intI).Load48D = False
            End If


            ' LoadState400 combines deadface and switch. Deadface closed with switch closed gives
            ' 1, deadface closed with switch open gives 0, and deadface open gives -1 whatever the
            ' switch is doing.
            If Loads(intI).Load400D = True Then        'Used only to determine the state of the load. not to display
                If Loads(intI).Load400S = True Then         'See Below for Explanation of what the LoadState Variable means
                    Loads(intI).LoadState400 = 1
                Else
                    Loads(intI).LoadState400 = 0
                End If
            Else
                Loads(intI).LoadState400 = -1
            End If

            ' The 48 V side follows the same three-way rule using Load48D and Load48S.
            If Loads(intI).Load48D = True Then          'Used only to determine the state of the load. not to display
                If Loads(intI).Load48S = True Then      'See Below for Explanation of what the LoadState Variable means
                    Loads(intI).LoadState48 = 1
                Else
                    Loads(intI).LoadState48 = 0
                End If
            Else
                Loads(intI).LoadState48 = -1
            End If
            'LoadState variable is used to determine what state the load is in. for eg. if the load is on
            'then the loadstate =1, if the load is off loadstate = 0, if the load is connected then
            'the loadstate = -1 ( 0 for the initialize case)

            If Loads(intI).ChangeType400 = 0 Then  'Used to cirmumvent +/-1 Current Limit Bug 1 = No change in switch or current limit 2=Load State has changed Alarm
                ' ChangeType400 is 0 only before a slot's first pass, because it is set to 1 at
                ' the end of every pass. The first poll therefore always records an alarm line,
                ' with ChangeType still 0 when it is recorded.
                Loads(intI).Change400 = True                    ' 0 Used to bypass Check when the Switch is Created
            Else
                ' After the first pass, the previous poll is compared with this one. The same
                ' state and the same limit record nothing. The same state with a new limit records
                ' type 1. A new state records type 2. For example, if the state was 1 last poll
                ' and the switch has now opened, giving 0, type 2 is recorded.
                If Loads(intI).LoadState400 = Loads(intI).Load400OldState Then
                    ' The limits are compared with exact equality after the division by 1000, so
                    ' any difference in the returned number counts as a change.
                    If Loads(intI).Load400CurrentLimit = Loads(intI).Load400OldCurrentLimit Then
                        Loads(intI).Change400 = False
                    Else
                        Loads(intI).Change400 = True
                        Loads(intI).ChangeType400 = 1
                    End If
                Else
                    Loads(intI).Change400 = True
                    Loads(intI).ChangeType400 = 2
                End If
            End If

            ' The 48 V side repeats the same first-pass rule and the same comparison, using its
            ' own ChangeType48, old state and old limit.
            If Loads(intI).ChangeType48 = 0 Then  'Used to cirmumvent +/-1 Current Limit Bug 1 = No change in switch or current limit 2=Load State has changed Alarm
                Loads(intI).Change48 = True                    ' 0 Used to bypass Check when the Switch is Created
            Else
                If Loads(intI).LoadState48 = Loads(intI).Load48OldState Then
                    If Loads(intI).Load48CurrentLimit = Loads(intI).Load48OldCurrentLimit Then
                        Loads(intI).Change48 = False
                    Else
                        Loads(intI).Change48 = True
                        Loads(intI).ChangeType48 = 1
                    End If
                Else
                    Loads(intI).Change48 = True
                    Loads(intI).ChangeType48 = 2
                End If
            End If


            ' AddAlarmLineToDataGrid receives the record with ChangeType already set to 0, 1 or 2.
            ' The last argument tells which output it concerns: 1 means the 400 V side and 2 the
            ' 48 V side, while 3, 4 and 5 below mean internal 48 V, 12 V and 5 V.
            If Loads(intI).Change400 = True Then
                Sdatestr = CStr(DateAdd(DateInterval.Second, Exttsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Exttusecs)
                AddAlarmLineToDataGrid(Sdatestr, Sdatetimeusecs, Loads(intI), 1)
                Loads(intI).Change400 = False
            End If

            If Loads(intI).Change48 = True Then
                Sdatestr = CStr(DateAdd(DateInterval.Second, Exttsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Exttusecs)
                AddAlarmLineToDataGrid(Sdatestr, Sdatetimeusecs, Loads(intI), 2)
                Loads(intI).Change48 = False
            End If

            ' Resetting to 1 after the alarm check means later passes compare against the previous
            ' poll instead of forcing a line.
            Loads(intI).ChangeType400 = 1
            Loads(intI).ChangeType48 = 1

            ' The old values are saved only after the comparison and the alarm, so the next poll
            ' compares against this one.
            Loads(intI).Load48OldState = Loads(intI).LoadState48
            Loads(intI).Load400OldState = Loads(intI).LoadState400

            Loads(intI).Load48OldCurrentLimit = Loads(intI).Load48CurrentLimit
            Loads(intI).Load400OldCurrentLimit = Loads(intI).Load400CurrentLimit

            ' While activeFlag is True, the records, old values and alarm lines still update but
            ' the load controls are left untouched. Buses, sensors, converters and shore are drawn
            ' either way.
            If activeFlag = False Then
                Result = LoadInitialize(Loads(intI))
            End If

        Next intI

        ' The internal list is one 16-entry list split by voltage. Entries 0 and 1 are 5 V,
        ' entries 2 to 8 are 12 V and entries 9 to 15 are 48 V.
        uri = "/1/internal"

        LoadL = ServiceL.getLoads(uri)


        Inttsecs = LoadL.tsecs
        Inttusecs = LoadL.tusecs
        IntUTCTime = ConvertTime(LoadL.tsecs, LoadL.tusecs)

        ' The same internal timestamp is shown on the combined internal form and on all three
        ' per-voltage forms.
        PMACSintload.DefInstance.DateTime.Text = IntUTCTime
        PMACS48Vintload.DefInstance.DateTime.Text = IntUTCTime
        PMACS12Vintload.DefInstance.DateTime.Text = IntUTCTime
        PMACS5Vintload.DefInstance.DateTime.Text = IntUTCTime
        For intI = 0 To 1
            IntLoads5(intI).Loadindex = CShort(intI + 1)
            ' The voltage is a fixed label value, not a measurement from the service.
            IntLoads5(intI).LoadVoltage = 5
            IntLoads5(intI).LoadCurrentLimit = (LoadL.data(intI).current_limit) / 1000
            IntLoads5(intI).LoadCurrent = LoadL.data(intI).current / 1000
            IntLoads5(intI).LoadError = LoadL.data(intI).error
            IntLoads5(intI).LoadName = LoadL.data(intI).name
            IntLoads5(intI).LoadPort = LoadL.data(intI).port
            IntLoads5(intI).Load5SInt = LoadL.data(intI).switch

            ' Internal loads have no deadface, so LoadState is only ever 1 or 0. A switch value
            ' other than 0 or 1 keeps the previous LoadState and Load5S.
            If IntLoads5(intI).Load5SInt = 0 Then
                IntLoads5(intI).Load5S = False
                IntLoads5(intI).LoadState = 0
            ElseIf IntLoads5(intI).Load5SInt = 1 Then
                IntLoads5(intI).Load5S = True
                IntLoads5(intI).LoadState = 1
            End If
            ' Internal loads follow the same rules as external ones: type 0 forces a line on the
            ' first pass, a changed limit gives type 1 and a changed switch gives type 2.
            If IntLoads5(intI).ChangeType = 0 Then 'Used to cirmumvent +/-1 Current Limit Bug 1 = No change in switch or current limit 2=Load State has changed Alarm
                IntLoads5(intI).Change = True 'Force a check if the incoming LoadState=LoadOldState ;0 Used to bypass Check when the Switch is Created
            Else
                If IntLoads5(intI).LoadState = IntLoads5(intI).LoadOldState Then
                    If IntLoads5(intI).LoadCurrentLimit = IntLoads5(intI).LoadOldCurrentLimit Then
                        IntLoads5(intI).Change = False
                    Else
                        IntLoads5(intI).Change = True
                        IntLoads5(intI).ChangeType = 1
                    End If
                Else
                    IntLoads5(intI).Change = True
                    IntLoads5(intI).ChangeType = 2
                End If
            End If
            If IntLoads5(intI).Change = True Then
                Sdatestr = CStr(DateAdd(DateInterval.Second, Inttsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Inttusecs)
                AddAlarmLineToDataGrid(Sdatestr, Sdatetimeusecs, IntLoads5(intI), 5)
                IntLoads5(intI).Change = False


            End If
            IntLoads5(intI).ChangeType = 1
            IntLoads5(intI).LoadOldState = IntLoads5(intI).LoadState
            IntLoads5(intI).LoadOldCurrentLimit = IntLoads5(intI).LoadCurrentLimit
            If activeFlag = False Then
                Result = IntLoad5Initialize(IntLoads5(intI))
            End If
        Next intI

        For intI = 0 To 6
            ' Loadindex is set to intI + 3, giving 3 to 9, which IntLoad12Initialize maps back to
            ' controls 0 to 6. The data comes from entries 2 to 8 of the list.
            IntLoads12(intI).Loadindex = CShort(intI + 3)
            IntLoads12(intI).LoadVoltage = 12
            IntLoads12(intI).LoadCurrentLimit = (LoadL.data(intI + 2).current_limit) / 1000
            IntLoads12(intI).LoadCurrent = LoadL.data(intI + 2).current / 1000
            IntLoads12(intI).LoadError = LoadL.data(intI + 2).error
            IntLoads12(intI).LoadName = LoadL.data(intI + 2).name
            IntLoads12(intI).LoadPort = LoadL.data(intI + 2).port
            IntLoads12(intI).Load12SInt = LoadL.data(intI + 2).switch
            If IntLoads12(intI).Load12SInt = 0 Then
                IntLoads12(intI).Load12S = False
                IntLoads12(intI).LoadState = 0
            ElseIf IntLoads12(intI).Load12SInt = 1 Then
                IntLoads12(intI).Load12S = True
                IntLoads12(intI).LoadState = 1
            End If
            If IntLoads12(intI).ChangeType = 0 Then 'Used to cirmumvent +/-1 Current Limit Bug 1 = No change in switch or current limit 2=Load State has changed Alarm
                IntLoads12(intI).Change = True 'Force a check if the incoming LoadState=LoadOldState ;0 Used to bypass Check when the Switch is Created
            Else
                If IntLoads12(intI).LoadState = IntLoads12(intI).LoadOldState Then
                    If IntLoads12(intI).LoadCurrentLimit = IntLoads12(intI).LoadOldCurrentLimit Then
                        IntLoads12(intI).Change = False
                    Else
                        IntLoads12(intI).Change = True
                        IntLoads12(intI).ChangeType = 1
                    End If
                Else
                    IntLoads12(intI).Change = True
                    IntLoads12(intI).ChangeType = 2
                End If
            End If
            If IntLoads12(intI).Change = True Then
                Sdatestr = CStr(DateAdd(DateInterval.Second, Inttsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Inttusecs)
                ' Category 4 marks these alarm lines as 12 V internal loads.
                AddAlarmLineToDataGrid(Sdatestr, Sdatetimeusecs, IntLoads12(intI), 4)
                IntLoads12(intI).Change = False


            End If
            IntLoads12(intI).ChangeType = 1
            IntLoads12(intI).LoadOldState = IntLoads12(intI).LoadState
            IntLoads12(intI).LoadOldCurrentLimit = IntLoads12(intI).LoadCurrentLimit
            If activeFlag = False Then
                Result = IntLoad12Initialize(IntLoads12(intI))
            End If
        Next intI

        For intI = 0 To 6
            ' Loadindex is set to intI + 10, giving 10 to 16, while the data comes from entries 9
            ' to 15. IntLoad48Initialize subtracts 10, so IntLoads48(0) draws at control 0.
            IntLoads48(intI).Loadindex = CShort(intI + 10)
            IntLoads48(intI).LoadVoltage = 48
            IntLoads48(intI).LoadCurrentLimit = (LoadL.data(intI + 9).current_limit) / 1000
            IntLoads48(intI).LoadCurrent = LoadL.data(intI + 9).current / 1000
            IntLoads48(intI).LoadError = LoadL.data(intI + 9).error
            IntLoads48(intI).LoadName = LoadL.data(intI + 9).name
            IntLoads48(intI).LoadPort = LoadL.data(intI + 9).port
            IntLoads48(intI).Load48SInt = LoadL.data(intI + 9).switch
            If IntLoads48(intI).Load48SInt = 0 Then
                IntLoads48(intI).Load48S = False
                IntLoads48(intI).LoadState = 0
            ElseIf IntLoads48(intI).Load48SInt = 1 Then
                IntLoads48(intI).Load48S = True
                IntLoads48(intI).LoadState = 1
            End If
            If IntLoads48(intI).ChangeType = 0 Then 'Used to cirmumvent +/-1 Current Limit Bug 1 = No change in switch or current limit 2=Load State has changed Alarm
                IntLoads48(intI).Change = True 'Force a check if the incoming LoadState=LoadOldState ;0 Used to bypass Check when the Switch is Created
            Else
                If IntLoads48(intI).LoadState = IntLoads48(intI).LoadOldState Then
                    If IntLoads48(intI).LoadCurrentLimit = IntLoads48(intI).LoadOldCurrentLimit Then
                        IntLoads48(intI).Change = False
                    Else
                        IntLoads48(intI).Change = True
                        IntLoads48(intI).ChangeType = 1
                    End If
                Else
                    IntLoads48(intI).Change = True
                    IntLoads48(intI).ChangeType = 2
                End If
            End If
            If IntLoads48(intI).Change = True Then
                Sdatestr = CStr(DateAdd(DateInterval.Second, Inttsecs, DateSerial(1970, 1, 1)))
                Sdatetimeusecs = CStr(Inttusecs)
                ' Category 3 marks these alarm lines as 48 V internal loads.
                AddAlarmLineToDataGrid(Sdatestr, Sdatetimeusecs, IntLoads48(intI), 3)
                IntLoads48(intI).Change = False


            End If
            IntLoads48(intI).ChangeType = 1
            IntLoads48(intI).LoadOldState = IntLoads48(intI).LoadState
            IntLoads48(intI).LoadOldCurrentLimit = IntLoads48(intI).LoadCurrentLimit
            If activeFlag = False Then
                Result = IntLoad48Initialize(IntLoads48(intI))
            End If
        Next intI
        ' Buses are fetched before the converter data because MVConverterInitialize reads
        ' LowVoltageBus(1) when it draws a converter's output.
        uri = "/1/bus"

        Dim BusL As edu.bellanex.calveto.pmacs.busListType
        BusL = ServiceL.getBuses(uri)

        Bustsecs = BusL.tsecs
        Bustusecs = BusL.tusecs
        BusUTCTime = ConvertTime(BusL.tsecs, BusL.tusecs)

        ' Six buses are read, so the list needs at least six entries. Voltage and current are
        ' divided by 1000. BusInitialize draws only the five names it recognises.
        For intI = 0 To 5
            LowVoltageBus(intI).BusName = BusL.data(intI).name
            LowVoltageBus(intI).BusVoltage = BusL.data(intI).voltage / 1000
            LowVoltageBus(intI).BusCurrent = BusL.data(intI).current / 1000

            Result = BusInitialize(LowVoltageBus(intI))
        Next intI

        ' Sensor values and units are stored as the service sends them, with no division.
        ' SensorInitialize then places each one by its name.
        uri = "/1/sensor"
        Dim SensorsL As edu.bellanex.calveto.pmacs.sensorListType
        SensorsL = ServiceL.getSensors(uri)

        Sensortsecs = SensorsL.tsecs
        Sensortusecs = SensorsL.tusecs
        SensorUTCTime = ConvertTime(SensorsL.tsecs, SensorsL.tusecs)
        PMACSengsensor.DefInstance.DateTime.Text = SensorUTCTime

        ' Twenty-three sensors are read, so a shorter list throws here and the converter and shore
        ' requests are skipped for this pass.
        For intI = 0 To 22
            Sensors(intI).SensorName = SensorsL.data(intI).name
            Sensors(intI).SensorValue = SensorsL.data(intI).value
            Sensors(intI).SensorUnit = SensorsL.data(intI).units

            Result = SensorInitialize(Sensors(intI))
        Next intI

        uri = "/1/mv"

        Dim MVConverterL As edu.bellanex.calveto.pmacs.mvType

        MVConverterL = ServiceL.getMV(uri)

        MVConvertertsecs = MVConverterL.tsecs
        MVConvertertusecs = MVConverterL.tusecs
        ' The single reported voltage, current and current difference go into both converter
        ' records, divided by 1000. Only the stage arrays differ between the two: astages for A
        ' and bstages for B.
        MVConverters(0).ConverterName = "A"
        MVConverters(0).ConverterCurrent = MVConverterL.current / 1000
        MVConverters(0).ConverterVoltage = MVConverterL.voltage / 1000
        MVConverters(0).ConverterCurrent_diff = MVConverterL.current_diff / 1000
        MVConverters(0).ConverterStages = MVConverterL.astages
        MVConverters(1).ConverterName = "B"
        MVConverters(1).ConverterCurrent = MVConverterL.current / 1000
        MVConverters(1).ConverterVoltage = MVConverterL.voltage / 1000
        MVConverters(1).ConverterCurrent_diff = MVConverterL.current_diff / 1000
        MVConverters(1).ConverterStages = MVConverterL.bstages

        ' Science also gets the converter voltage and current, while its ground-fault setpoints
        ' stay as they were.
        Science.SciVoltage = MVConverterL.voltage / 1000
        Science.SciCurrent = MVConverterL.current / 1000

        ' The active field chooses the status pair. "A" gives 1 and 0, and "B" gives 0 and 1. Any
        ' other string leaves the statuses from the previous pass in place.
        If MVConverterL.active = "A" Then
            MVConverters(0).ConverterStatus = 1
            MVConverters(1).ConverterStatus = 0
        ElseIf MVConverterL.active = "B" Then
            MVConverters(0).ConverterStatus = 0
            MVConverters(1).ConverterStatus = 1
        End If

        ' The converter is drawn on every pass regardless of activeFlag, right after the buses it
        ' depends on.
        Result = MVConverterInitialize(MVConverters)

        'Grounding station
        If activeFlag = False Then
            ' The ground-fault displays are refreshed only while activeFlag is False, like the
            ' load controls.
            GFInitialize(Science)
        End If

        uri = "/psc"

        Dim SPSL As edu.bellanex.calveto.pmacs.spsType
        SPSL = ServiceL.getSPS(uri)

        ' Shore current is divided by 1000, but the voltage is stored as received. The tc value is
        ' kept in Shore but is not drawn by ShoreInitialize.
        Shore.ShoreCurrent = SPSL.current / 1000
        Shore.ShoreVoltage = SPSL.voltage
        Shore.ShoreState = SPSL.state
        Shore.ShoreTc = SPSL.tc

        Result = ShoreInitialize(Shore)

    End Function
    ''' <summary>
    ''' Sends one update to the external-load path that sets state 0 and a current limit of 1000,
    ''' then refreshes the eight slots from the list the service returns. Under SendIntLoad's
    ''' thousandths scaling, 1000 corresponds to 1 A. No change tracking, alarm lines or LoadState
    ''' values are produced here, and LoadInitialize runs regardless of activeFlag.
    ''' </summary>
    Public Function DefaultData(ByRef Y As Integer)

        Dim ServiceL As New edu.bellanex.calveto.pmacs.load_service()
        Dim LoadL As edu.bellanex.calveto.pmacs.loadListType
        Dim intI As Integer
        Dim Result As Integer
        Dim tsecs As Integer
        Dim usecs As Integer

        Dim uri As String
        Dim LoadLC As New edu.bellanex.calveto.pmacs.loadUpdateType

        uri = "/1/external"

        LoadLC.state = 0
        LoadLC.current_limit = 1000

        ' The returned list has the same 16-entry layout as in LoadData: 48 V in entries 0 to 7
        ' and 400 V in entries 8 to 15.
        LoadL = ServiceL.setLoad(uri, LoadLC)
        tsecs = LoadL.tsecs
        usecs = LoadL.tusecs

        ' The old state and old limit fields are not touched here, so the next LoadData pass still
        ' compares against whatever it stored before this call.
        For intI = 0 To 7

            Loads(intI).Loadindex = CShort(intI + 1)
            Loads(intI).LoadPrior = 1
            Loads(intI).Load48Name = LoadL.data(intI).name
            Loads(intI).load48Error = LoadL.data(intI).error
            Loads(intI).Load48Current = LoadL.data(intI).current / 1000
            Loads(intI).Load48CurrentLimit = LoadL.data(intI).current_limit / 1000
            Loads(intI).Load48DInt = LoadL.data(intI).deadface
            Loads(intI).Load48SInt = LoadL.data(intI).switch
            Loads(intI).Load48BInt = LoadL.data(intI).breaker

            Loads(intI).Load400Name = LoadL.data(intI + 8).name
            Loads(intI).Load400Error = LoadL.data(intI + 8).error
            Loads(intI).Load400Current = LoadL.data(intI + 8).current / 1000
            Loads(intI).Load400CurrentLimit = LoadL.data(intI + 8).current_limit / 1000
            Loads(intI).Load400DInt = LoadL.data(intI + 8).deadface
            Loads(intI).Load400SInt = LoadL.data(intI + 8).switch
            Loads(intI).Load400BInt = LoadL.data(intI + 8).breaker


            If Loads(intI).Load400SInt = 1 Then
                Loads(intI).Load400S = True
            ElseIf Loads(intI).Load400SInt = 0 Then
                Loads(intI).Load400S = False
            End If

            If Loads(intI).Load400DInt = 1 Then
                Loads(intI).Load400D = True
            ElseIf Loads(intI).Load400DInt = 0 Then
                Loads(intI).Load400D = False
            End If

            If Loads(intI).Load48SInt = 1 Then
                Loads(intI).Load48S = True
            ElseIf Loads(intI).Load48SInt = 0 Then
                Loads(intI).Load48S = False
            End If

            If Loads(intI).Load48DInt = 1 Then
                Loads(intI).Load48D = True
            ElseIf Loads(intI).Load48DInt = 0 Then
                Loads(intI).Load48D = False
            End If

            Result = LoadInitialize(Loads(intI))
        Next intI

    End Function

    ''' <summary>
    ''' Sends a single update with state 0 to the external-load path. The update object carries only
    ''' the state, and the returned list is not used to redraw anything.
    ''' </summary>
    Public Function DisconnectExtLoad(ByRef Y As Integer)

        Dim ServiceL As New edu.bellanex.calveto.pmacs.load_service()
        Dim LoadL As edu.bellanex.calveto.pmacs.loadListType

        Dim uri As String
        Dim LoadLC As New edu.bellanex.calveto.pmacs.loadUpdateType

        uri = "/1/external"

        LoadLC.state = 0
        LoadL = ServiceL.setLoad(uri, LoadLC)


    End Function
    ''' <summary>
    ''' Sends the same state-0 update, this time to the internal-load path, and also ignores the
    ''' returned list.
    ''' </summary>
    Public Function DisconnectIntLoad(ByRef Y As Integer)

        Dim ServiceL As New edu.bellanex.calveto.pmacs.load_service()
        Dim LoadL As edu.bellanex.calveto.pmacs.loadListType

        Dim uri As String
        Dim LoadLC As New edu.bellanex.calveto.pmacs.loadUpdateType

        uri = "/1/internal"

        LoadLC.state = 0
        LoadL = ServiceL.setLoad(uri, LoadLC)


    End Function

    ''' <summary>
    ''' Sends one internal load's panel to the service: state 1 with its switch closed, else 0, and
    ''' its current limit in amps, which the service counts in thousandths. A limit that is not a
    ''' number is refused with a message, nothing is sent and False comes back.
    ''' </summary>
    Public Function SendIntLoad(ByVal LoadNum As Integer, ByVal SwitchClosed As Boolean, ByVal LimitText As String) As Boolean

        ' The limit is checked before any service object is made, so a bad entry costs no network
        ' call.
        If Not NumberEntered(LimitText, "Invalid Current Limit") Then
            Return False
        End If

        Dim ServiceL As New edu.bellanex.calveto.pmacs.load_service()
        Dim LoadLC As New edu.bellanex.calveto.pmacs.loadUpdateType

        ' IIf returns an Object, and with Option Strict Off it is converted to the Integer state
        ' without a cast.
        LoadLC.state = IIf(SwitchClosed, 1, 0)
        ' Amps become thousandths. For example, "2.5" becomes 2500. CInt rounds halves to the
        ' nearest even number, so "0.0005" gives 0.5, which becomes 0.
        LoadLC.current_limit = CInt(CDbl(LimitText) * 1000)
        ' The load number is appended to the internal-load path. Loads 10 to 16 use the same
        ' numbering as the 48 V records' Loadindex.
        ServiceL.setLoad("/1/internal/" & CStr(LoadNum), LoadLC)
        Return True

    End Function

    ''' <summary>
    ''' True when an operator's entry is a number; otherwise says so under the given caption.
    ''' </summary>
    Public Function NumberEntered(ByVal Text As String, ByVal Caption As String) As Boolean
        ' An empty string fails IsNumeric, so a blank box gets the message too. The exact forms
        ' accepted, such as the decimal separator, follow the current culture.
        If IsNumeric(Text) Then
            Return True
        End If
        ' The entry is echoed inside quotes, so abc reads "abc" is not a number, under the caption
        ' the caller passed.
        MsgBox("""" & Text & """ is not a number.", MsgBoxStyle.Exclamation, Caption)
        Return False
    End Function

    ''' <summary>
    ''' Runs screen work on the UI thread, the start-up form's, and waits for it. The worker threads
    ''' hand all their control work over this way.
    ''' </summary>
    Public Sub OnUiThread(ByVal work As MethodInvoker)
        ' Thread affinity is checked against the start-up form, so the start-up form has to exist
        ' for the whole time worker threads run.
        If PMACSstartup.DefInstance.InvokeRequired Then
            ' Invoke blocks the worker until the work finishes and passes any exception from it
            ' back to the worker's caller.
            PMACSstartup.DefInstance.Invoke(work)
        Else
            ' When the caller is already on the UI thread, the work runs directly and there is no
            ' deadlock risk from waiting on itself.
            work()
        End If
    End Sub

End Module
