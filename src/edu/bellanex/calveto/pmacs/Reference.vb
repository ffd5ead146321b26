' A SOAP client for a remote service that reads and changes loads, buses, sensors and a supply,
' together with the data classes its calls send and receive. Each remote operation is exposed
' three ways: a blocking method that passes the operation name and an argument array to Invoke,
' and a Begin/End pair that start the same call with BeginInvoke and collect it with EndInvoke.
' Every method then casts the first element of the returned object array to its declared result
' type. The data classes hold only public fields, which XmlSerializer maps to SOAP-encoded types
' in the schema namespace. The list types pair the integers tsecs and tusecs with an array of
' items.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace edu.bellanex.calveto.pmacs
    
    ''' <summary>
    ''' The binding name and namespace must match the binding in the service's WSDL. SoapInclude
    ''' registers busType and sensorType with the serializer so that the elements of the data arrays
    ''' in busListType and sensorListType can be read from encoded responses. DebuggerStepThrough
    ''' makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="load_binding", [Namespace]:="http://pmacs.example/wsdl/pmacs.wsdl"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(busType)),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(sensorType))>  _
    Public Class load_service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The endpoint is settled here before any call is made, and callers can still change it
        ''' afterwards through the public Url property.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Every new instance starts at this endpoint unless the application's configuration
            ' names another in its appSettings entry LoadServiceUrl.
            Me.Url = "http://pmacs.example:8080/pmacs"
            ' AppSettings returns Nothing when the key is absent. IsNullOrEmpty treats a missing
            ' key and an empty value the same way, so either one keeps the default endpoint.
            Dim configuredUrl As String = System.Configuration.ConfigurationManager.AppSettings("LoadServiceUrl")
            If Not String.IsNullOrEmpty(configuredUrl) Then Me.Url = configuredUrl
        End Sub
        
        ''' <summary>
        ''' RPC style with SOAP encoding: the SOAP action and both message namespaces are
        ''' "urn:pmacs-test", and the result element is named "return". If any of these differs from
        ''' what the server expects, the server rejects the request or the reply cannot be read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getLoad(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> loadType
            ' Invoke serializes the array elements as the operation's parameters in array order
            ' and blocks until the reply arrives. A SOAP fault is raised as a SoapException.
            ' Element 0 of the results holds the "return" value, and CType throws
            ' InvalidCastException if the value has another type.
            Dim results() As Object = Me.Invoke("getLoad", New Object() {id})
            Return CType(results(0),loadType)
        End Function
        
        ''' <summary>
        ''' Nothing is sent back here; the callback runs when the reply arrives, and asyncState
        ''' comes back as the AsyncState of the returned IAsyncResult. Pass that same IAsyncResult
        ''' to EndgetLoad to obtain the result.
        ''' </summary>
        Public Function BegingetLoad(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLoad", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetLoad(ByVal asyncResult As System.IAsyncResult) As loadType
            ' EndInvoke blocks if the call has not finished yet. Any fault or transport error from
            ' the call is raised here rather than in the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),loadType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getLoads(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> loadListType
            ' This uses the same single-string request as getLoad, but the reply is a list wrapper
            ' whose data array holds loadType items.
            Dim results() As Object = Me.Invoke("getLoads", New Object() {id})
            Return CType(results(0),loadListType)
        End Function
        
        Public Function BegingetLoads(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getLoads", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetLoads(ByVal asyncResult As System.IAsyncResult) As loadListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),loadListType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setLoad(ByVal id As String, ByVal newstate As loadUpdateType) As <System.Xml.Serialization.SoapElementAttribute("return")> loadListType
            ' The order of the array elements, id first and then newstate, sets the parameter
            ' order on the wire and must match the remote operation. The server's reply is a
            ' loadListType, not the single updated load.
            Dim results() As Object = Me.Invoke("setLoad", New Object() {id, newstate})
            Return CType(results(0),loadListType)
        End Function
        
        Public Function BeginsetLoad(ByVal id As String, ByVal newstate As loadUpdateType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the one in setLoad so that both paths send identical
            ' requests.
            Return Me.BeginInvoke("setLoad", New Object() {id, newstate}, callback, asyncState)
        End Function
        
        Public Function EndsetLoad(ByVal asyncResult As System.IAsyncResult) As loadListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),loadListType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getBuses(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> busListType
            ' The reply's data array holds busType items, which the serializer can read because of
            ' the SoapInclude on the class.
            Dim results() As Object = Me.Invoke("getBuses", New Object() {id})
            Return CType(results(0),busListType)
        End Function
        
        Public Function BegingetBuses(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBuses", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetBuses(ByVal asyncResult As System.IAsyncResult) As busListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),busListType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getSensors(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> sensorListType
            ' The reply's data array holds sensorType items, which are also registered through
            ' SoapInclude.
            Dim results() As Object = Me.Invoke("getSensors", New Object() {id})
            Return CType(results(0),sensorListType)
        End Function
        
        Public Function BegingetSensors(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSensors", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetSensors(ByVal asyncResult As System.IAsyncResult) As sensorListType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),sensorListType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setValidator(ByVal url As String, ByVal ns As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Both strings are sent as-is in the order url, ns. The server's reply comes back as a
            ' plain string.
            Dim results() As Object = Me.Invoke("setValidator", New Object() {url, ns})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetValidator(ByVal url As String, ByVal ns As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setValidator", New Object() {url, ns}, callback, asyncState)
        End Function
        
        Public Function EndsetValidator(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getMV(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> mvType
            ' The reply is a single mvType, and its astages and bstages arrays arrive with it.
            Dim results() As Object = Me.Invoke("getMV", New Object() {id})
            Return CType(results(0),mvType)
        End Function
        
        Public Function BegingetMV(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getMV", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetMV(ByVal asyncResult As System.IAsyncResult) As mvType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),mvType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function checkGF(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Integer
            Dim results() As Object = Me.Invoke("checkGF", New Object() {id})
            ' The result is an Integer value type, so if the reply carries no value, CType of
            ' Nothing gives 0. That cannot be told apart from a real zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Function BegincheckGF(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("checkGF", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndcheckGF(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function getSPS(ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("return")> spsType
            ' Returns the whole supply record in one call, whereas each of the four setters below
            ' changes one value.
            Dim results() As Object = Me.Invoke("getSPS", New Object() {id})
            Return CType(results(0),spsType)
        End Function
        
        Public Function BegingetSPS(ByVal id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSPS", New Object() {id}, callback, asyncState)
        End Function
        
        Public Function EndgetSPS(ByVal asyncResult As System.IAsyncResult) As spsType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),spsType)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSVoltage(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The Integer is boxed into the argument array and serialized as an encoded int. The
            ' returned string is the server's reply text, and no check of it is made here.
            Dim results() As Object = Me.Invoke("setSPSVoltage", New Object() {value})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetSPSVoltage(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSVoltage", New Object() {value}, callback, asyncState)
        End Function
        
        Public Function EndsetSPSVoltage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSCurrent(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same shape as setSPSVoltage: one boxed Integer is sent and the string result is
            ' returned unchecked.
            Dim results() As Object = Me.Invoke("setSPSCurrent", New Object() {value})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetSPSCurrent(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSCurrent", New Object() {value}, callback, asyncState)
        End Function
        
        Public Function EndsetSPSCurrent(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSState(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same shape as setSPSVoltage, sending one Integer under the operation name
            ' setSPSState.
            Dim results() As Object = Me.Invoke("setSPSState", New Object() {value})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetSPSState(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSState", New Object() {value}, callback, asyncState)
        End Function
        
        Public Function EndsetSPSState(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:pmacs-test", RequestNamespace:="urn:pmacs-test", ResponseNamespace:="urn:pmacs-test")>  _
        Public Function setSPSTc(ByVal value As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Same shape as setSPSVoltage, sending one Integer under the operation name setSPSTc.
            Dim results() As Object = Me.Invoke("setSPSTc", New Object() {value})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginsetSPSTc(ByVal value As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("setSPSTc", New Object() {value}, callback, asyncState)
        End Function
        
        Public Function EndsetSPSTc(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
    End Class
    
    ''' <summary>
    ''' SoapType maps this class to the encoded type loadType in the schema namespace. Renaming the
    ''' class is safe, but renaming a field changes the element name the serializer expects.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("loadType", "http://pmacs.example/schema")>  _
    Public Class loadType
        
        Public port As Integer
        
        ''' <summary>
        ''' The brackets only escape the VB keyword, so the serialized element name stays "switch";
        ''' the same holds for [error] below.
        ''' </summary>
        Public [switch] As Integer
        
        Public deadface As Integer
        
        Public breaker As Integer
        
        Public bus As String
        
        Public [error] As String
        
        Public current As Integer
        
        Public current_limit As Integer
        
        Public name As String
    End Class
    
    ''' <summary>
    ''' Returned by getSPS. Its four integers correspond by name to the values taken by
    ''' setSPSCurrent, setSPSVoltage, setSPSState and setSPSTc.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("spsType", "http://pmacs.example/schema")>  _
    Public Class spsType
        
        Public current As Integer
        
        Public voltage As Integer
        
        Public state As Integer
        
        Public tc As Integer
    End Class
    
    ''' <summary>
    ''' Returned by getMV. It is the only type here that carries tsecs and tusecs directly instead
    ''' of through a list wrapper.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("mvType", "http://pmacs.example/schema")>  _
    Public Class mvType
        
        Public tsecs As Integer
        
        Public tusecs As Integer
        
        Public voltage As Integer
        
        Public current As Integer
        
        Public current_diff As Integer
        
        Public active As String
        
        ''' <summary>
        ''' This array field stays Nothing unless the reply fills it, so check it before reading its
        ''' Length; the same applies to bstages.
        ''' </summary>
        Public astages() As Integer
        
        Public bstages() As Integer
    End Class
    
    <System.Xml.Serialization.SoapTypeAttribute("sensorType", "http://pmacs.example/schema")>  _
    Public Class sensorType
        
        Public name As String
        
        Public units As String
        
        ''' <summary>
        ''' The only floating-point value among these types; every other numeric field is an
        ''' Integer.
        ''' </summary>
        Public value As Double
    End Class
    
    ''' <summary>
    ''' Returned by getSensors. Its items are sensorType objects, and the SoapInclude on the client
    ''' class is what lets the encoded array be read.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("sensorListType", "http://pmacs.example/schema")>  _
    Public Class sensorListType
        
        Public tsecs As Integer
        
        Public tusecs As Integer
        
        ''' <summary>
        ''' The array may be Nothing or empty depending on the reply, so guard it before looping.
        ''' </summary>
        Public data() As sensorType
    End Class
    
    <System.Xml.Serialization.SoapTypeAttribute("busType", "http://pmacs.example/schema")>  _
    Public Class busType
        
        Public current As Integer
        
        Public voltage As Integer
        
        Public name As String
    End Class
    
    ''' <summary>
    ''' Returned by getBuses; it has the same wrapper shape as sensorListType and loadListType.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("busListType", "http://pmacs.example/schema")>  _
    Public Class busListType
        
        Public tsecs As Integer
        
        Public tusecs As Integer
        
        Public data() As busType
    End Class
    
    ''' <summary>
    ''' Sent as the newstate argument of setLoad; it is the only data class here that the client
    ''' sends instead of receiving.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("loadUpdateType", "http://pmacs.example/schema")>  _
    Public Class loadUpdateType
        
        Public state As Integer
        
        Public current_limit As Integer
        
        Public name As String
    End Class
    
    ''' <summary>
    ''' Returned both by getLoads and by setLoad, so a caller of setLoad reads the server's reply
    ''' through this same wrapper.
    ''' </summary>
    <System.Xml.Serialization.SoapTypeAttribute("loadListType", "http://pmacs.example/schema")>  _
    Public Class loadListType
        
        Public tsecs As Integer
        
        Public tusecs As Integer
        
        ''' <summary>
        ''' Each item is a full loadType; the array may be Nothing if the reply has no items.
        ''' </summary>
        Public data() As loadType
    End Class
    
End Namespace
