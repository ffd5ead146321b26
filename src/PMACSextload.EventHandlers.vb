' Runs the screen for eight external loads and their converters. Clicking a load, its label or one
' of its switch or deadface indicators opens that load's settings panel, and Send pushes the
' panel's values to the load service. activeFlag is set whenever a panel opens and cleared when it
' is sent or closed. The ground-fault setpoint panels follow the same open, send and close
' pattern. The alarm menu places the alarm forms according to how many monitors are attached.
Option Strict Off
Option Explicit On
Partial Friend Class PMACSextload
	Inherits System.Windows.Forms.Form
	
	Public Shared Property DefInstance() As PMACSextload
		Get
			' A disposed form cannot be shown again, so a fresh instance replaces it. The
			' initializing flag is raised only while the constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSextload()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSextload)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub ConverterSwitch_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConverterSwitch.DoubleClick, Shape1.DoubleClick
		
		' The flag is set here but not cleared, and clicking the form body also leaves it as it
		' is.
		activeFlag = True
		Dim I As Integer
		
		' Loads are indexed 0 to 7. The per-load switch and deadface boxes have no elements on
		' this screen, so only the load panels are hidden.
		For I = 0 To 7
			LoadConfig(I).Visible = False
		Next I

		
	End Sub
	
	Private Sub PMACSextload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
		
		Dim J As Short
		
		For J = 0 To 7
			LoadConfig(J).Visible = False
		Next J
		
	End Sub
	
	Private Sub PMACSextload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim I As Short
        ' Each of the eight load records is reset before first display; the return values are not
        ' checked.
        For I = 0 To 7
            Dim rc As Double
            rc = LoadInitialize(Loads(I))
        Next I
		
		Dim rc2 As Double
		rc2 = MVConverterInitialize(MVConverters)
		
		ConC.ForeColor = System.Drawing.Color.Red
	End Sub
	
	Private Sub GFSet400_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet400.Click
		
		activeFlag = True
		GFSetpoint400.Visible = True
		
	End Sub
	
	Private Sub GFSet48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet48.Click
		
		activeFlag = True
		GFSetpoint48.Visible = True
		
	End Sub
	
	Private Sub Load_Renamed_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_Renamed.Click, Load_Renamed.DoubleClick
		' The control arrays resolve the sender to its position, so index 0 to 7 selects the
		' matching load record and panel.
		Dim index As Short = Load_Renamed.GetIndex(eventSender)
		
		Dim I As Short
		
		activeFlag = True
		
		' All panels are hidden first so that at most one is open; the chosen load's record is
		' reinitialized before its panel is shown.
		For I = 0 To 7
			LoadConfig(I).Visible = False
		Next I
		
        Dim rc As Short
        rc = LoadInitialize(Loads(index))
        LoadConfig(index).Visible = True
	End Sub
	
	Private Sub LabelLoad_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelLoad.Click, LabelLoad.DoubleClick
		Dim index As Short = LabelLoad.GetIndex(eventSender)
		
		Dim I As Short
		
		activeFlag = True
		
		For I = 0 To 7
			LoadConfig(I).Visible = False
		Next I
		
        Dim rc As Short
        rc = LoadInitialize(Loads(index))
        LoadConfig(index).Visible = True
		
	End Sub

	Private Sub LVConverter_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LVConverter.DoubleClick
		
		MsgBox("400-48V Converter is On!")
		
	End Sub
	
	Private Sub MVConverterA_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Shape2.DoubleClick, MVConverterA.DoubleClick
		
		PMACSmvconverterA.DefInstance.Show()
		
	End Sub
	
	Private Sub MVConverterB_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Shape3.DoubleClick, MVConverterB.DoubleClick
		
		PMACSmvconverterB.DefInstance.Show()
		
	End Sub
	
	Private Sub mnuAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlarm.Click
		'get the list of all screens
		Dim s() As System.Windows.Forms.Screen
		s = System.Windows.Forms.Screen.AllScreens
		
		'since arrays are indexed from 0, get the upper bound - this is the number of screens attached to the system (1 system = 1 screen)
		Dim UpperBound As Integer
		' GetUpperBound is the screen count minus one, so a single monitor gives 0 and two
		' monitors give 1.
		UpperBound = s.GetUpperBound(0)
		If UpperBound = 0 Then
			'show as modal form
			frm1.ShowDialog(Me)
		Else
			' Both forms are detached from any MDI parent so they can be positioned freely across
			' monitors.
			PMACSalarm.DefInstance.MdiParent = Nothing
			frm1.MdiParent = Nothing
			
			frm1.Top = 1
			frm1.Width = 1280
			frm1.Height = 1023
			frm1.WindowState = System.Windows.Forms.FormWindowState.Normal
			frm1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
			frm1.Left = 500
			'always show alarm properties modal for now, until all forms use same style and modal documents
			frm1.ShowDialog(Me)
			
			' These lines run only after the modal alarm dialog closes. Left works out to 1281,
			' one pixel past the 1280 width used above.
			PMACSalarm.DefInstance.Top = 1
			PMACSalarm.DefInstance.Width = 1280
			PMACSalarm.DefInstance.Height = 1023
			PMACSalarm.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal
			PMACSalarm.DefInstance.Left = 1024 + 256 + 1
		End If
	End Sub
	

	''' <summary>
	''' Sends both sides of the load's panel to the service, the ids GroundFault.GFIsolation uses,
	''' and closes it. A limit that is not a number keeps the panel open and sends nothing.
	''' </summary>
	Private Sub LoadSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadSend.Click
		Dim index As Short = LoadSend.GetIndex(eventSender)
		Dim ServiceL As New Project1.edu.bellanex.calveto.pmacs.load_service()
		Dim LoadLC As Project1.edu.bellanex.calveto.pmacs.loadUpdateType

		' Both limits are checked before anything is sent, so a bad 48V value also blocks the 400V
		' update.
		If Not NumberEntered(LoadILimit400(index).Text, "Invalid Current Limit") OrElse Not NumberEntered(LoadILimit48(index).Text, "Invalid Current Limit") Then
			Exit Sub
		End If

		' A new object is built for each request so that no field from the 400V update carries
		' into the 48V one.
		LoadLC = New Project1.edu.bellanex.calveto.pmacs.loadUpdateType
		LoadLC.state = IIf(LoadSwitchClose_400(index).Checked, 1, 0)
		' The limit is scaled by 1000 and rounded to an integer, so "2.5" is sent as 2500.
		LoadLC.current_limit = CInt(CDbl(LoadILimit400(index).Text) * 1000)
		' The path is one-based: panel index 0 goes to "/1/external/1/v400". If setLoad throws,
		' the 48V update, the priority and the close are all skipped.
		ServiceL.setLoad("/1/external/" & CStr(index + 1) & "/v400", LoadLC)

		LoadLC = New Project1.edu.bellanex.calveto.pmacs.loadUpdateType
		LoadLC.state = IIf(LoadSwitchClose_48(index).Checked, 1, 0)
		LoadLC.current_limit = CInt(CDbl(LoadILimit48(index).Text) * 1000)
		ServiceL.setLoad("/1/external/" & CStr(index + 1) & "/v48", LoadLC)

		' The priority is only stored in the local record, not sent. High maps to 1, Medium to 2
		' and Low to 3; with none checked, the old value is kept.
		If LoadHigh(index).Checked Then
			Loads(index).LoadPrior = 1
		ElseIf LoadMedium(index).Checked Then
			Loads(index).LoadPrior = 2
		ElseIf LoadLow(index).Checked Then
			Loads(index).LoadPrior = 3
		End If

		LoadConfig(index).Visible = False
		activeFlag = False
	End Sub

	''' <summary>
	''' Clearing activeFlag lets LoadData redraw the screen again.
	''' </summary>
	Private Sub LoadClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LoadClose.Click
		Dim index As Short = LoadClose.GetIndex(eventSender)

		LoadConfig(index).Visible = False
		activeFlag = False
	End Sub

	' A load's switch and deadface indicators open its panel as clicking the load does.
	Private Sub Load_400Switch_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_400Switch.Click, Load_400Switch.DoubleClick
		' Passing the load control at the same index as the sender makes the load handler resolve
		' the same index. For example, 48V switch 3 opens panel 3.
		Load_Renamed_DoubleClick(Load_Renamed(Load_400Switch.GetIndex(eventSender)), eventArgs)
	End Sub

	Private Sub Load_48Switch_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_48Switch.Click, Load_48Switch.DoubleClick
		Load_Renamed_DoubleClick(Load_Renamed(Load_48Switch.GetIndex(eventSender)), eventArgs)
	End Sub

	Private Sub Load_400Deadface_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_400Deadface.Click, Load_400Deadface.DoubleClick
		Load_Renamed_DoubleClick(Load_Renamed(Load_400Deadface.GetIndex(eventSender)), eventArgs)
	End Sub

	Private Sub Load_48Deadface_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_48Deadface.Click, Load_48Deadface.DoubleClick
		Load_Renamed_DoubleClick(Load_Renamed(Load_48Deadface.GetIndex(eventSender)), eventArgs)
	End Sub

	Private Sub mnuReload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuReload.Click
		Dim Y As Integer
		' Y is never assigned, so LoadData receives 0.
		LoadData(Y)
	End Sub

	''' <summary>
	''' "Disconnect all loads": every external load off, with a limit of 1 A.
	''' </summary>
	Private Sub mnuDefault_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDefault.Click
		Dim Y As Integer
		' As with Reload, DefaultData receives an unassigned Y of 0.
		DefaultData(Y)
	End Sub

	Private Sub GFSet400Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet400Send.Click
		' The panel closes through the Close handler, so it is hidden and the flag cleared, only
		' when the setpoints are accepted. Otherwise it stays open with activeFlag still set.
		If SetGFSetpoints("400V", GF400HighSetpoint.Text, GF400LowSetPoint.Text) Then
			GFSet400Close_Click(eventSender, eventArgs)
		End If
	End Sub

	Private Sub GFSet400Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet400Close.Click
		GFSetpoint400.Visible = False
		activeFlag = False
	End Sub

	Private Sub GFSet48Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet48Send.Click
		' Follows the same pattern as the 400V panel, using the 48V setpoint fields.
		If SetGFSetpoints("48V", GF48HighSetpoint.Text, GF48LowSetPoint.Text) Then
			GFSet48Close_Click(eventSender, eventArgs)
		End If
	End Sub

	Private Sub GFSet48Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GFSet48Close.Click
		GFSetpoint48.Visible = False
		activeFlag = False
	End Sub

End Class
