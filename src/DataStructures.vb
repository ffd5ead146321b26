' Declares the value-type records and the one enumeration that the program keeps in its shared
' arrays in Variables. Those arrays hold buses, loads, internal loads at three voltages,
' converters, sensors, one science node and one shore station. Every record is a Structure, so
' each array element stores its own fields. Code such as Variables.Loads(n).Change400 = False
' changes the element in place. Copying an element into a local variable gives an independent
' copy. The startup form fills the Default and Old fields of these records before anything reads
' them.
Option Strict Off
Option Explicit On
Module DataStructures

    Public Structure Bus
        Dim BusVoltage As Double
        Dim BusCurrent As Double
        Dim BusName As String
        Dim BusFault As Boolean 'If it's faulted bus the true, else false
    End Structure

    ''' <summary>
    ''' The three IntLoad structures have the same fields and differ only in the names of their
    ''' SInt/S pair. At startup, LoadOldCurrentLimit is copied from DefaultCurrentLimit, so the
    ''' default must be set first, and LoadOldState, Change and ChangeType start at 0, False and 0.
    ''' </summary>
    Public Structure IntLoad12
        Dim Loadindex As Short
        Dim Load12SInt As Integer
        Dim Load12S As Boolean
        Dim LoadVoltage As Double
        Dim LoadCurrentLimit As Double
        Dim DefaultCurrentLimit As Double
        Dim LoadCurrent As Double
        Dim LoadError As String
        Dim LoadName As String
        Dim LoadPort As Integer
        Dim LoadState As Integer
        Dim Change As Boolean
        Dim ChangeType As Integer
        Dim LoadOldState As Integer
        Dim LoadOldCurrentLimit As Double
    End Structure

    Public Structure IntLoad48
        Dim Loadindex As Short
        Dim Load48SInt As Integer
        Dim Load48S As Boolean
        Dim LoadVoltage As Double
        Dim LoadCurrentLimit As Double
        Dim DefaultCurrentLimit As Double
        Dim LoadCurrent As Double
        Dim LoadError As String
        Dim LoadName As String
        Dim LoadPort As Integer
        Dim LoadState As Integer
        Dim Change As Boolean
        Dim ChangeType As Integer
        Dim LoadOldState As Integer
        Dim LoadOldCurrentLimit As Double
    End Structure

    Public Structure IntLoad5
        Dim Loadindex As Short
        Dim Load5SInt As Integer
        Dim Load5S As Boolean
        Dim LoadVoltage As Double
        Dim LoadCurrentLimit As Double
        Dim DefaultCurrentLimit As Double
        Dim LoadCurrent As Double
        Dim LoadError As String
        Dim LoadName As String
        Dim LoadPort As Integer
        Dim LoadState As Integer
        Dim Change As Boolean
        Dim ChangeType As Integer
        Dim LoadOldState As Integer
        Dim LoadOldCurrentLimit As Double
    End Structure

    ''' <summary>
    ''' Each port carries two parallel sets of fields, one suffixed 400 and one suffixed 48. Code
    ''' that changes one channel must use the matching set. At startup all eight Loads get an old
    ''' current limit of 1.0 and an old state of -1 on both channels.
    ''' </summary>
    Public Structure Load
        Dim Loadindex As Short
        Dim Load400Error As String
        Dim load48Error As String
        Dim Load400Name As String
        Dim Load48Name As String
        Dim LoadPort As Integer
        Dim LoadState400 As Integer
        Dim LoadState48 As Integer
        Dim Load400SInt As Integer
        Dim Load400DInt As Integer
        Dim Load400BInt As Integer
        Dim Load48SInt As Integer
        Dim Load48DInt As Integer
        Dim Load48BInt As Integer
        Dim Load400S As Boolean
        Dim Load48S As Boolean
        Dim Load400D As Boolean
        Dim Load48D As Boolean
        Dim LoadPrior As Short
        Dim Load48CurrentLimit As Double
        Dim Load400CurrentLimit As Double
        Dim Load48Current As Double
        Dim Load400Current As Double
        Dim Load400OldState As Integer
        Dim Load400OldCurrentLimit As Double
        Dim Load48OldState As Integer
        Dim Load48OldCurrentLimit As Double
        Dim Change400 As Boolean
        Dim Change48 As Boolean
        Dim ChangeType400 As Integer
        Dim ChangeType48 As Integer

    End Structure

    Public Structure MVConverter
        Dim ConverterName As String
        Dim ConverterStatus As Short
        Dim ConverterVoltage As Double
        Dim ConverterCurrent As Double
        Dim ConverterCurrent_diff As Double
        ''' <summary>
        ''' This field is a dynamic array, so it is Nothing in every new MVConverter until some code
        ''' sizes it with ReDim or assigns an array. Indexing it before that throws.
        ''' </summary>
        Dim ConverterStages() As Integer
    End Structure

    Public Structure ScienceNode
        Dim Scidate As String
        Dim SciTime As String
        Dim SciVoltage As Double    ' SciVoltage is used to save treatment result
        Dim SciCurrent As Double
        Dim SciVoltage400Bus As Double
        Dim SciVoltage48Bus As Double
        Dim SciCurrent400Bus As Double
        Dim SciCurrent48Bus As Double
        Dim FaultedBus As String
        ''' <summary>
        ''' The startup form sets all five ground-fault setpoints to 1000.0 before it passes the
        ''' Science record to Initialization.GFInitialize.
        ''' </summary>
        Dim GFTestSetpoint As Double
        Dim GF400HighSetpoint As Double
        Dim GF400LowSetpoint As Double
        Dim GF48HighSetpoint As Double
        Dim GF48LowSetpoint As Double
    End Structure

    ''' <summary>
    ''' The state of a load's channel as LoadData works it out: ON with the switch closed, OFF with
    ''' it open, ISOLATED when the deadface is open whatever the switch says.
    ''' </summary>
    Public Enum LoadState
        ''' <summary>
        ''' -1 is also the value the startup form writes into Load400OldState and Load48OldState, so
        ''' a fresh Load compares equal to ISOLATED until a real previous state is stored.
        ''' </summary>
        ISOLATED = -1
        OFF = 0
        [ON] = 1
    End Enum

    Public Structure Sensor
        Dim SensorName As String
        Dim SensorValue As Double
        Dim SensorUnit As String
    End Structure

    Public Structure ShoreStation
        ''' <summary>
        ''' The startup form sets this to 1 just before it saves and shows the shore data.
        ''' </summary>
        Dim ShoreState As Integer
        Dim ShoreDate As String
        Dim ShoreTime As String
        Dim ShoreVoltage As Double
        Dim ShoreCurrent As Double
        '30ms the voltage that use to evaluate treatment result,for example 60 means 60 volt
        Dim ShoreVoltageLimit As Double
        Dim ShoreCurrentLimit As Double
        Dim ShoreTc As Double
    End Structure


End Module
