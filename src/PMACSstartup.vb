' A startup form runs as the application's main window. When it loads, it resets the shared state
' in the Variables module: the data grids, the change-tracking fields of every load, the default
' current limits and the ground-fault setpoints and flags. It then saves and shows the science and
' shore data, runs a state estimation and shows the main form. A 100 ms timer watches a flag that
' a ground-fault measuring thread raises, writes each new reading to the main form's debug text
' box and moves the bus to be measured next through a fixed rotation of four buses. Closing this
' form asks the main form to stop its worker threads, and the message loop started in Main then
' ends.
Option Strict Off
Option Explicit On
Imports System.Threading.Thread
Friend Class PMACSstartup
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As PMACSstartup
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' Application.Run ends its message loop when this form closes, so the startup form, not the
	''' main form it opens, decides how long the program runs.
	''' </summary>
	<System.STAThread()> Public Shared Sub Main()
		' Without the Windows Forms synchronization context, a SOAP call made on the UI thread
		' cannot end up waiting on that same thread.
		WindowsFormsSynchronizationContext.AutoInstall = False
		System.Windows.Forms.Application.Run(New PMACSstartup())
	End Sub

	Public Sub New()
		MyBase.New()
		' The first form built is kept as the default instance, so DefInstance returns the form
		' that Main started instead of building a second one.
		If m_vb6FormDefInstance Is Nothing Then
			m_vb6FormDefInstance = Me
		End If
		InitializeComponent()
		' The Closing handler is attached here with AddHandler, because it has no Handles clause.
		AddHandler MyBase.Closing, AddressOf PMACSstartup_Closing
	End Sub

	Public Shared Property DefInstance() As PMACSstartup
		Get
			' A new form is built when the stored one is missing or disposed, so DefInstance used
			' after this form has closed returns a fresh, unshown form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PMACSstartup()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PMACSstartup)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub PMACSstartup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim n As Integer
        Dim LoadNum As String
        Dim LoadPath As String
        Dim x As Object
        Dim rc As Integer
        Dim result As Integer
        Dim s As String
        Dim es As Exception
        Dim status As Integer
        Variables.RL = 60
        Variables.activeFlag = False
        Dim L_service As Project1.edu.bellanex.calveto.pmacs.load_service = New Project1.edu.bellanex.calveto.pmacs.load_service
        Dim X_Load As Project1.edu.bellanex.calveto.pmacs.loadUpdateType = New Project1.edu.bellanex.calveto.pmacs.loadUpdateType
        Variables.counter = 1
        Me.Text = ""

        'Initializes a blank grid
        InitializeGrid()
        'Initializes a blank SEgrid
        InitializeSEGrid()
        InitializeAlarmGrid()
        ' Covers all eight Loads, index 0 to 7, on both channels; an old state of -1 matches
        ' LoadState.ISOLATED.
        For n = 0 To 7
            Variables.Loads(n).Load48OldCurrentLimit = 1.0#
            Variables.Loads(n).Load400OldCurrentLimit = 1.0#
            Variables.Loads(n).Load400OldState = -1
            Variables.Loads(n).Load48OldState = -1
            Variables.Loads(n).Change400 = False
            Variables.Loads(n).Change48 = False
            Variables.Loads(n).ChangeType400 = 0
            Variables.Loads(n).ChangeType48 = 0
        Next n
        ' These defaults must be set before the loops below, which copy them into
        ' LoadOldCurrentLimit; entry 2 of the 48 set and entry 0 of the 5 set get 0.
        Variables.IntLoads48(0).DefaultCurrentLimit = 1.0#
        Variables.IntLoads48(1).DefaultCurrentLimit = 1.0#
        Variables.IntLoads48(2).DefaultCurrentLimit = 0#
        Variables.IntLoads48(3).DefaultCurrentLimit = 0.5
        Variables.IntLoads48(4).DefaultCurrentLimit = 0.5
        Variables.IntLoads48(5).DefaultCurrentLimit = 0.25
        Variables.IntLoads48(6).DefaultCurrentLimit = 0.25

        Variables.IntLoads12(0).DefaultCurrentLimit = 10.0#
        Variables.IntLoads12(1).DefaultCurrentLimit = 10.0#
        Variables.IntLoads12(2).DefaultCurrentLimit = 1.0#
        Variables.IntLoads12(3).DefaultCurrentLimit = 1.0#
        Variables.IntLoads12(4).DefaultCurrentLimit = 1.0#
        Variables.IntLoads12(5).DefaultCurrentLimit = 1.0#
        Variables.IntLoads12(6).DefaultCurrentLimit = 1.0#

        Variables.IntLoads5(0).DefaultCurrentLimit = 0#
        Variables.IntLoads5(1).DefaultCurrentLimit = 0.2

        ' LoadNum adds 10 to the index, so n = 0 gives "/1/internal/10" and n = 6 gives
        ' "/1/internal/16".
        For n = 0 To 6
            LoadNum = CStr(n + 10)
            LoadPath = "/1/internal/" + LoadNum
            Variables.IntLoads48(n).Change = False
            Variables.IntLoads48(n).ChangeType = 0
            Variables.IntLoads48(n).LoadOldCurrentLimit = Variables.IntLoads48(n).DefaultCurrentLimit
            Variables.IntLoads48(n).LoadOldState = 0
        Next n

        ' Here the offset is 3, so the seven 12 entries give "/1/internal/3" to "/1/internal/9".
        For n = 0 To 6
            LoadNum = CStr(n + 3)
            LoadPath = "/1/internal/" + LoadNum
            Variables.IntLoads12(n).Change = False
            Variables.IntLoads12(n).ChangeType = 0
            Variables.IntLoads12(n).LoadOldCurrentLimit = Variables.IntLoads12(n).DefaultCurrentLimit
            Variables.IntLoads12(n).LoadOldState = 0
        Next n

        ' Here the offset is 1, so the two 5 entries give "/1/internal/1" and "/1/internal/2".
        For n = 0 To 1
            LoadNum = CStr(n + 1)
            LoadPath = "/1/internal/" + LoadNum
            Variables.IntLoads5(n).Change = False
            Variables.IntLoads5(n).ChangeType = 0
            Variables.IntLoads5(n).LoadOldCurrentLimit = Variables.IntLoads5(n).DefaultCurrentLimit
            Variables.IntLoads5(n).LoadOldState = 0
        Next n
        Variables.Science.GFTestSetpoint = 1000.0#
        Variables.Science.GF400HighSetpoint = 1000.0#
        Variables.Science.GF400LowSetpoint = 1000.0#
        Variables.Science.GF48HighSetpoint = 1000.0#
        Variables.Science.GF48LowSetpoint = 1000.0#

        Variables.GFCurrent400V = 100
        Variables.GFCurrent400VR = 100
        Variables.GFCurrent48V = 100
        Variables.GFCurrent48VR = 100
        Variables.GF400V = False
        Variables.GF400VR = False
        Variables.GF48V = False
        Variables.GF48VR = False
        Initialization.GFInitialize(Variables.Science)
        ' Both flags are cleared before the poll timer starts, so its first tick cannot report an
        ' old reading. The bus string starts at "v400", and counter is 1, so the first reading
        ' also chooses "v400" next, which makes that bus measured twice before the rotation moves
        ' on.
        Variables.wantAbortGfCheckThread = False
        Variables.gotNewGfMeasurement = False
        Variables.busStringForGroundFaultMeasure = "v400"

        ' Checks for a new ground-fault reading every 100 ms on the UI thread.
        TimerCheckGfNoWait.Interval = 100
        TimerCheckGfNoWait.Enabled = True

        Variables.Shore.ShoreState = 1
        'save the sciencedata to database
        Dim FunctionReturnValue As Integer
        ' According to the comments around these calls, argument 2 stands for the science data and
        ' 1 for the shore data.
        rc = (EMS.SaveData(2))
        rc = (EMS.ShowData(2, 2))
        'save the shoredata to database
        FunctionReturnValue = EMS.SaveData(1)
        FunctionReturnValue = EMS.ShowData(1, 1)

        'Do State Estimation
        rc = EMS.StateEstimation(Variables.SSV(Variables.SNSize), Variables.SSI(Variables.SNSize), Variables.SNV(Variables.SNSize))


        PMACSmain.DefInstance.Show()
	End Sub


	Public Sub mnuOpen_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Popup
		mnuOpen_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
		CD1.DialogTitle = "Open File"
		CD1.Filter = "Form (*.frm)|*.frm|all (*.*)|*.*"
		CD1.ShowOpen()
	End Sub

    'get Load data from shore station every sec
    '
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rc As Integer
        Dim str As String
        Dim Result As Integer
        Dim msg As String
        Try

            Dim LoadDataTime As Object
            LoadDataTime = Initialization.LoadData(Result)
            Dim Time1 As String
            Dim Time2 As String
            Dim Time3 As String
            Dim Time4 As String
            Dim Time5 As String
            ' DateAdd counts seconds from 1/1/1970, so a value of 86400 gives the date 1/2/1970.
            Time1 = CStr(DateAdd(DateInterval.Second, Variables.Sensortsecs, #1/1/1970#))
            Time2 = CStr(Variables.Sensortusecs)
            Time3 = CStr(DateAdd(DateInterval.Second, CDbl(Variables.MVConvertertsecs), #1/1/1970#))
            Time4 = CStr((Variables.MVConvertertusecs))
        Catch ex As Exception
            ' The message box is modal, so the handler waits until the user presses OK before it
            ' returns.
            Beep()

            msg = "Error in getting Load Data over network." + ControlChars.CrLf + ControlChars.CrLf
            msg = msg + "Possible reasons include the following:" + ControlChars.CrLf
            msg = msg + "1. Server could be offline." + ControlChars.CrLf
            msg = msg + "2. Network cable could be disconnected." + ControlChars.CrLf + ControlChars.CrLf
            msg = msg + "Exact text of exception error information is as follows:" + ControlChars.CrLf
            msg = msg + ex.ToString()

            rc = MsgBox(msg, MsgBoxStyle.OKOnly, "Error Getting Load Data")

        End Try

    End Sub
    ''' <summary>
    ''' Closing the window stops both worker threads, so nothing keeps the process alive after it.
    ''' </summary>
    Private Sub PMACSstartup_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
        PMACSmain.DefInstance.StopWorkerThreads()
    End Sub

    Private Sub TimerCheckGfNoWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCheckGfNoWait.Tick
        Dim msg As String

        ' A measuring thread raises this shared flag, and this tick clears it again after showing
        ' the reading, so each measurement is written out once.
        If Variables.gotNewGfMeasurement Then
            msg = "Ground Fault current =" & Str(Variables.mostRecentGFCurrent) & " uA  at time=" & TimeString
            msg = msg & vbCrLf

            ' The whole text is reassigned with one new line added, so the box grows with every
            ' reading.
            PMACSmain.DefInstance.TextBoxDebugThreads.Text = PMACSmain.DefInstance.TextBoxDebugThreads.Text & msg

            ' Putting the caret at the end and scrolling to it keeps the newest reading in view.
            PMACSmain.DefInstance.TextBoxDebugThreads.SelectionStart = PMACSmain.DefInstance.TextBoxDebugThreads.TextLength
            PMACSmain.DefInstance.TextBoxDebugThreads.ScrollToCaret()
            Variables.gotNewGfMeasurement = False

            Dim busToHandleGroundFaultRequest As String
            ' Traced: counter 1 chooses "v400", 2 chooses "v400r", 3 chooses "v48", and 4 chooses
            ' "v48r" and sets counter back to 1. If counter is outside 1 to 4, the local is never
            ' assigned and Nothing is stored as the bus string.
            If (Variables.counter = 1) Then
                busToHandleGroundFaultRequest = "v400"
                Variables.counter = 2
            ElseIf (Variables.counter = 2) Then
                busToHandleGroundFaultRequest = "v400r"
                Variables.counter = 3
            ElseIf (Variables.counter = 3) Then
                busToHandleGroundFaultRequest = "v48"
                Variables.counter = 4
            ElseIf (Variables.counter = 4) Then
                busToHandleGroundFaultRequest = "v48r"
                Variables.counter = 1
            End If
            ' The chosen bus becomes the one read by the next ground-fault measurement.
            Variables.busStringForGroundFaultMeasure = busToHandleGroundFaultRequest

        End If

    End Sub

End Class
''' <summary>
''' Module-level state shared by the forms, the timers and the measuring threads. A VB array
''' declared as (N) has N + 1 elements, so SSV(300) holds 301 values and Loads(7) holds 8 records.
''' </summary>
Module Variables
    'Record shoredata and the corresponding state estimation
    Public counter As Integer
    Public activeFlag As Boolean
    Public SSSize As Integer
    Public SSV(300) As Double
    Public SSI(300) As Double
    Public SSDate(300) As String
    Public SSTime(300) As String
    'Record sciencedata and the corresponding state estimation
    Public SNSize As Integer
    Public SNV(300) As Double
    Public SNI(300) As Double
    Public SNDate(300) As String
    Public SNTime(300) As String
    'Define structure
    Public Shore As ShoreStation
    ''' <summary>
    ''' Sizes: 23 sensors, 6 buses, 8 loads, 7 internal 48 loads, 7 internal 12 loads, 2 internal 5
    ''' loads and 2 converters.
    ''' </summary>
    Public Sensors(22) As Sensor
    Public LowVoltageBus(5) As Bus
    Public Loads(7) As Load
    Public IntLoads48(6) As IntLoad48
    Public IntLoads12(6) As IntLoad12
    Public IntLoads5(1) As IntLoad5
    Public MVConverters(1) As MVConverter
    Public Science As ScienceNode
    Public Mat As New MatLib
    Public H(2, 2) As Double
    Public R(2, 2) As Double

    ''' <summary>
    ''' The tsecs fields are counts of seconds from 1/1/1970, which Timer1_Tick turns into dates.
    ''' </summary>
    Public Inttsecs As Integer, Inttusecs As Integer, Exttsecs As Integer, Exttusecs As Integer, Bustsecs As Integer, Bustusecs As Integer, Sensortsecs As Integer, Sensortusecs As Integer, MVConvertertsecs As Integer, MVConvertertusecs As Integer
    Public ExtUTCTime As String, IntUTCTime As String, BusUTCTime As String, SensorUTCTime As String, MVConverterUTCTime As String
    ''' <summary>
    ''' The startup form sets all four currents to 100 and all four flags to False.
    ''' </summary>
    Public GFCurrent400V As Integer, GFCurrent400VR As Integer, GFCurrent48V As Integer, GFCurrent48VR As Integer
    Public GF400V As Boolean, GF400VR As Boolean, GF48V As Boolean, GF48VR As Boolean
    Public RL As Double
    Public x_est(,) As Double

    'following two fields needed by thread for ground fault checking
    Public busStringForGroundFaultMeasure As String
    Public gotNewGfMeasurement As Boolean
    Public mostRecentGFCurrent As Integer  'this gets set by the successful completion of a thread
    ''' <summary>
    ''' The startup form sets wantAbortGfCheckThread to False before the ground-fault poll timer
    ''' starts.
    ''' </summary>
    Public wantAbortGfCheckThread As Boolean
    Public wantAbortLoadDataThread As Boolean

    ''' <summary>
    ''' Each DataSet is created along with the module, but the DataTable fields beside them stay
    ''' Nothing until code assigns them.
    ''' </summary>
    Public DatasetForShoreData As New System.Data.DataSet
    Public TableShoreData As DataTable
    Public DatasetForShoreDataDum As New System.Data.DataSet
    Public TableShoreDataDum As DataTable

    Public DatasetForScienceData As New System.Data.DataSet
    Public TableScienceData As DataTable
    Public DatasetForScienceDataDum As New System.Data.DataSet
    Public TableScienceDataDum As DataTable

    Public demoSec As Integer
    Public demoMin As Integer
    Public demoHr As Integer

    Public DatasetForAlarmData As New System.Data.DataSet
    Public TableAlarmData As DataTable
    Public DatasetForAlarmDataDum As New System.Data.DataSet
    Public TableAlarmDataDum As DataTable

    Public DatasetForSEData As New System.Data.DataSet
    Public TableSEData As DataTable
    Public DatasetForSEDataDum As New System.Data.DataSet
    Public TableSEDataDum As DataTable

    ''' <summary>
    ''' Both forms are built when the module is first used, not when they are first shown.
    ''' </summary>
    Public frm As PMACSextload = New PMACSextload

    Public frm1 As PMACSalarm = New PMACSalarm


End Module
