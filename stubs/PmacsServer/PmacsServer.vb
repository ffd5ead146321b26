' Stand-in for the PMACS load service, the SOAP server that commands the science node's power
' hardware and is not rebuilt here. It keeps the node's state in memory (loads, buses, sensors,
' converters, shore supply, ground-fault leakage) and answers the SOAP 1.1 RPC/encoded calls of
' load_service (src/edu/bellanex/calveto/pmacs/Reference.vb) from that state.
'
'   mono PmacsServer.exe [http://127.0.0.1:8080/pmacs] [--fault v48=2500]...
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Public Module PmacsServer

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Rpc As XNamespace = "urn:pmacs-test"
    Private ReadOnly Gate As New Object

    ''' <summary>One switched channel: an external load side or an internal load.</summary>
    Private Class Channel
        Public Port As Integer
        Public Switch As Integer
        Public Deadface As Integer = 1
        Public Breaker As Integer = 1
        Public Bus As String
        Public [Error] As String = ""
        Public Draw As Integer          ' what the load takes while switched on, in mA
        Public Limit As Integer         ' mA
        Public Name As String

        Public ReadOnly Property Current As Integer
            Get
                If Switch = 1 And ShoreOn Then Return Draw
                Return 0
            End Get
        End Property
    End Class

    Private ReadOnly External As New List(Of Channel)
    Private ReadOnly Internal As New List(Of Channel)
    ' Bus name and its voltage in mV; the converters feed "external/v400", which comes second.
    Private ReadOnly Buses As String() = {"external/v48", "external/v400", "internal/v48", "internal/v12", "internal/v5", "internal/v3.3"}
    Private ReadOnly BusMillivolts As Integer() = {48000, 400000, 48000, 12000, 5000, 3300}
    Private ReadOnly Faults As New Dictionary(Of String, Integer)

    Private ShoreOn As Boolean = True
    Private ShoreVolts As Integer = 10000
    Private ShoreLimit As Integer = 10000  ' mA
    Private ShoreTc As Integer = 30
    Private Const CableOhms As Double = 60.0
    Private Const ConverterEfficiency As Double = 0.9

    Public Sub Main(ByVal args As String())
        Dim address As String = "http://127.0.0.1:8080/pmacs"
        Dim i As Integer = 0
        While i < args.Length
            If args(i) = "--fault" AndAlso i + 1 < args.Length Then
                Dim parts As String() = args(i + 1).Split("="c)
                Faults(parts(0)) = Integer.Parse(parts(1))
                i += 1
            Else
                address = args(i)
            End If
            i += 1
        End While
        BuildNode()

        Dim listener As New HttpListener()
        listener.Prefixes.Add(address.TrimEnd("/"c) & "/")
        listener.Start()
        Console.WriteLine("PMACS load service stand-in listening on " & address)
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        End While
    End Sub

    Private Sub BuildNode()
        For n As Integer = 0 To 15
            ' 0-7 are the 48 V sides of loads 1-8, 8-15 their 400 V sides; loads 1-4 start on.
            Dim load As Integer = n Mod 8 + 1
            Dim side As String = If(n < 8, "v48", "v400")
            External.Add(New Channel With {.Port = load, .Switch = If(load <= 4, 1, 0), .Bus = "external/" & side,
                .Draw = If(n < 8, 400 + 50 * load, 150 + 25 * load), .Limit = If(n < 8, 2000, 1000),
                .Name = "Science " & load & " " & If(n < 8, "48V", "400V")})
        Next
        For n As Integer = 0 To 15
            ' 0-1 are the 5 V loads 1-2, 2-8 the 12 V loads 3-9, 9-15 the 48 V loads 10-16.
            Dim bus As String = If(n < 2, "internal/v5", If(n < 9, "internal/v12", "internal/v48"))
            Internal.Add(New Channel With {.Port = n + 1, .Switch = If(n Mod 3 = 2, 0, 1), .Bus = bus,
                .Draw = 100 + 30 * n, .Limit = If(n < 2, 500, 1000), .Name = "Internal " & (n + 1)})
        Next
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim reply As String
        Dim status As Integer = 200
        Try
            Dim request As XDocument
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                request = XDocument.Parse(reader.ReadToEnd())
            End Using
            Dim body As XElement = request.Root.Element(Soap + "Body")
            Dim calls As XElement = body.Elements().First()
            SyncLock Gate
                reply = Envelope("<ns:" & calls.Name.LocalName & "Response xmlns:ns=""urn:pmacs-test"">" & Perform(calls, body) & "</ns:" & calls.Name.LocalName & "Response>")
            End SyncLock
        Catch ex As Exception
            status = 500
            reply = Envelope("<SOAP-ENV:Fault><faultcode>SOAP-ENV:Server</faultcode><faultstring>" & Escape(ex.Message) & "</faultstring></SOAP-ENV:Fault>")
        End Try
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(reply)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Envelope(ByVal content As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<SOAP-ENV:Envelope xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:SOAP-ENC=""http://schemas.xmlsoap.org/soap/encoding/"" " &
            "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:t=""http://pmacs.example/schema"">" &
            "<SOAP-ENV:Body SOAP-ENV:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"">" & content & "</SOAP-ENV:Body></SOAP-ENV:Envelope>"
    End Function

    Private Function Escape(ByVal text As String) As String
        Return System.Security.SecurityElement.Escape(text)
    End Function

    ''' <summary>A parameter of the call; an href points at a multi-ref element elsewhere in the body.</summary>
    Private Function Parameter(ByVal calls As XElement, ByVal body As XElement, ByVal name As String) As XElement
        Dim value As XElement = calls.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
        If value Is Nothing Then Throw New ArgumentException("Missing parameter " & name)
        Dim href As XAttribute = value.Attribute("href")
        If href IsNot Nothing Then
            Dim id As String = href.Value.TrimStart("#"c)
            value = body.Elements().First(Function(e) CStr(e.Attribute("id")) = id)
        End If
        Return value
    End Function

    Private Function Field(ByVal parent As XElement, ByVal name As String) As String
        Dim value As XElement = parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
        Return If(value Is Nothing, Nothing, value.Value)
    End Function

    Private Function Perform(ByVal calls As XElement, ByVal body As XElement) As String
        Select Case calls.Name.LocalName
            Case "getLoads"
                Return LoadList(Group(Parameter(calls, body, "id").Value))
            Case "setLoad"
                Return SetLoad(Parameter(calls, body, "id").Value, Parameter(calls, body, "newstate"))
            Case "getBuses"
                Return BusList()
            Case "getSensors"
                Return SensorList()
            Case "getMV"
                Return MV()
            Case "getSPS"
                Return "<return><current>" & ShoreMilliamps() & "</current><voltage>" & If(ShoreOn, ShoreVolts, 0) & "</voltage><state>" & If(ShoreOn, 1, 0) & "</state><tc>" & ShoreTc & "</tc></return>"
            Case "setSPSState"
                ShoreOn = Integer.Parse(Parameter(calls, body, "value").Value) <> 0
                Return "<return xsi:type=""xsd:string"">shore supply " & If(ShoreOn, "on", "off") & "</return>"
            Case "setSPSVoltage"
                ShoreVolts = Integer.Parse(Parameter(calls, body, "value").Value)
                Return "<return xsi:type=""xsd:string"">shore voltage " & ShoreVolts & " V</return>"
            Case "setSPSCurrent"
                ShoreLimit = Integer.Parse(Parameter(calls, body, "value").Value)
                Return "<return xsi:type=""xsd:string"">shore current limit " & ShoreLimit & " mA</return>"
            Case "checkGF"
                Return "<return xsi:type=""xsd:int"">" & GroundFaultMicroamps(Parameter(calls, body, "id").Value) & "</return>"
        End Select
        Throw New NotSupportedException("No method " & calls.Name.LocalName)
    End Function

    Private Function Group(ByVal id As String) As List(Of Channel)
        If id.StartsWith("/1/external") Then Return External
        If id.StartsWith("/1/internal") Then Return Internal
        Throw New ArgumentException("No load group " & id)
    End Function

    ''' <summary>
    ''' setLoad on one channel ("/1/external/3/v48", "/1/internal/12") or on a whole group. An
    ''' Integer field of 0 and a missing name leave the limit and the name as they are.
    ''' </summary>
    Private Function SetLoad(ByVal id As String, ByVal newstate As XElement) As String
        Dim loads As List(Of Channel) = Group(id)
        Dim parts As String() = id.Trim("/"c).Split("/"c)
        Dim targets As IEnumerable(Of Channel) = loads
        If parts.Length >= 3 Then
            Dim n As Integer = Integer.Parse(parts(2))
            If loads Is External Then
                targets = {External(n - 1 + If(parts.Length > 3 AndAlso parts(3) = "v400", 8, 0))}
            Else
                targets = {Internal(n - 1)}
            End If
        End If
        Dim state As String = Field(newstate, "state")
        Dim limit As String = Field(newstate, "current_limit")
        Dim name As String = Field(newstate, "name")
        For Each load As Channel In targets
            If state IsNot Nothing Then load.Switch = If(Integer.Parse(state) = 1, 1, 0)
            If limit IsNot Nothing AndAlso Integer.Parse(limit) <> 0 Then load.Limit = Integer.Parse(limit)
            If Not String.IsNullOrEmpty(name) Then load.Name = name
        Next
        ' A fault on an external bus goes once every load on that bus is off.
        For Each side As String In {"v400", "v48"}
            If Not External.Any(Function(c) c.Bus = "external/" & side And c.Switch = 1) Then
                Faults.Remove(side)
                Faults.Remove(side & "r")
            End If
        Next
        Return LoadList(loads)
    End Function

    Private Function Stamp() As String
        Dim now As TimeSpan = Date.UtcNow - New Date(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
        Return "<tsecs>" & CLng(Math.Floor(now.TotalSeconds)) & "</tsecs><tusecs>" & (now.Ticks Mod TimeSpan.TicksPerSecond) \ 10 & "</tusecs>"
    End Function

    Private Function LoadList(ByVal loads As List(Of Channel)) As String
        Dim items As New StringBuilder
        For Each c As Channel In loads
            items.Append("<item><port>" & c.Port & "</port><switch>" & c.Switch & "</switch><deadface>" & c.Deadface & "</deadface><breaker>" & c.Breaker &
                "</breaker><bus>" & c.Bus & "</bus><error>" & Escape(c.Error) & "</error><current>" & c.Current & "</current><current_limit>" & c.Limit &
                "</current_limit><name>" & Escape(c.Name) & "</name></item>")
        Next
        Return "<return>" & Stamp() & "<data SOAP-ENC:arrayType=""t:loadType[" & loads.Count & "]"">" & items.ToString() & "</data></return>"
    End Function

    Private Function BusMilliamps(ByVal bus As String) As Integer
        Return External.Concat(Internal).Where(Function(c) c.Bus = bus).Sum(Function(c) c.Current)
    End Function

    Private Function BusList() As String
        Dim items As New StringBuilder
        For b As Integer = 0 To Buses.Length - 1
            items.Append("<item><current>" & BusMilliamps(Buses(b)) & "</current><voltage>" & If(ShoreOn, BusMillivolts(b), 0) & "</voltage><name>" & Buses(b) & "</name></item>")
        Next
        Return "<return>" & Stamp() & "<data SOAP-ENC:arrayType=""t:busType[" & Buses.Length & "]"">" & items.ToString() & "</data></return>"
    End Function

    ''' <summary>The power the loads take, in watts, with the converters' losses.</summary>
    Private Function NodeWatts() As Double
        Dim watts As Double = 0
        For b As Integer = 0 To Buses.Length - 1
            watts += BusMillivolts(b) / 1000.0 * BusMilliamps(Buses(b)) / 1000.0
        Next
        Return watts / ConverterEfficiency
    End Function

    ''' <summary>The current the shore sends down the cable: the node's power at its end of the cable.</summary>
    Private Function ShoreMilliamps() As Integer
        If Not ShoreOn Or ShoreVolts <= 0 Then Return 0
        ' P = (V - I R) I, solved for the smaller I.
        Dim watts As Double = NodeWatts()
        Dim amps As Double = (ShoreVolts - Math.Sqrt(Math.Max(ShoreVolts * ShoreVolts - 4 * CableOhms * watts, 0))) / (2 * CableOhms)
        Return CInt(Math.Min(amps * 1000, ShoreLimit))
    End Function

    Private Function NodeMillivolts() As Integer
        If Not ShoreOn Then Return 0
        Return CInt((ShoreVolts - CableOhms * ShoreMilliamps() / 1000.0) * 1000)
    End Function

    Private Function MV() As String
        Dim volts As Integer = NodeMillivolts()
        Dim amps As Integer = ShoreMilliamps()
        Dim stage As String = "<item>" & volts \ 6 & "</item>"
        Return "<return>" & Stamp() & "<voltage>" & volts & "</voltage><current>" & amps & "</current><current_diff>" & amps \ 100 &
            "</current_diff><active>A</active><astages SOAP-ENC:arrayType=""xsd:int[6]"">" & String.Concat(Enumerable.Repeat(stage, 6)) &
            "</astages><bstages SOAP-ENC:arrayType=""xsd:int[6]"">" & String.Concat(Enumerable.Repeat("<item>0</item>", 6)) & "</bstages></return>"
    End Function

    Private Function SensorList() As String
        ' Temperatures rise with the power the node takes; the rest follow the node's state.
        Dim warm As Double = NodeWatts() / 200.0
        Dim readings As New List(Of Tuple(Of String, Double, String))
        For m As Integer = 1 To 6
            readings.Add(Tuple.Create("temp/mv/" & m, 8.0 + m * 0.5 + warm, "C"))
        Next
        Dim others As String() = {"temp/ilc", "temp/bm", "temp/xlc/a", "temp/edfa/west", "temp/bottom", "temp/edfa/east", "temp/top",
            "temp/laser/east", "temp/xlc/b", "temp/laser/west", "temp/comms/a", "temp/idc", "temp/comms/b"}
        For k As Integer = 0 To others.Length - 1
            readings.Add(Tuple.Create(others(k), 6.0 + k * 0.3 + warm, "C"))
        Next
        readings.Add(Tuple.Create("humidity", 20.0 + warm, "%"))
        readings.Add(Tuple.Create("pressure/fluid", 14.7, "psi"))
        readings.Add(Tuple.Create("pressure/lv", 14.5 + warm / 10, "psi"))
        readings.Add(Tuple.Create("pressure/mv", 14.6 + warm / 10, "psi"))
        Dim items As New StringBuilder
        For Each r In readings
            items.Append("<item><name>" & r.Item1 & "</name><units>" & r.Item3 & "</units><value>" & r.Item2.ToString("0.00", Globalization.CultureInfo.InvariantCulture) & "</value></item>")
        Next
        Return "<return>" & Stamp() & "<data SOAP-ENC:arrayType=""t:sensorType[" & readings.Count & "]"">" & items.ToString() & "</data></return>"
    End Function

    ''' <summary>
    ''' The leakage of a bus in uA grows with its loads that are on; an injected fault adds its
    ''' current, and the test switch always injects one well above the default set points.
    ''' </summary>
    Private Function GroundFaultMicroamps(ByVal bus As String) As Integer
        If bus = "test" Then Return 5000
        Dim side As String = bus.TrimEnd("r"c)
        If side <> "v400" And side <> "v48" Then Throw New ArgumentException("No ground-fault relay for bus " & bus)
        Dim leakage As Integer = 10 + 5 * External.Where(Function(c) c.Bus = "external/" & side And c.Current > 0).Count()
        Dim fault As Integer = 0
        Faults.TryGetValue(bus, fault)
        Return leakage + fault
    End Function

End Module
