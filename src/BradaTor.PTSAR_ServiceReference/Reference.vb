' A WCF client proxy for a SOAP service with four operations, GetLastMeterDate, GetMeterValue,
' postdata and testpostdata, each offered in a blocking form and a Task-based form. Every request
' message contract carries a cAuthentication object as a SOAP header beside its body members, and
' every response contract wraps a single result member. MIROLIX_ARSoapClient holds the channel
' through ClientBase. Its convenience overloads build a request object and call the matching
' interface method on the client itself, and that method forwards to MyBase.Channel. The
' interface's Action strings and ConfigurationName tie the calls to the service's SOAP actions and
' to the endpoint entry in configuration.
Option Strict On
Option Explicit On



' Mono's WCF writes a MessageHeader with the DataContract serializer and ignores XmlSerializerFormat
' there. The DataContract and DataMember attributes make cAuthentication go out as UserName and
' Password elements instead of its private fields userNameField and passwordField.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2116.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://meterupload.example/")>  _
<System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://meterupload.example/")>  _
Public Class cAuthentication
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for UserName. The setter stores whatever it is given, Nothing included, with
    ''' no trimming or checks.
    ''' </summary>
    Private userNameField As String
    
    ''' <summary>
    ''' Backing field for Password. It is held and written as plain element text, so any protection
    ''' on the wire comes from the binding and not from this class.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' Holds attributes on the header element that match no declared member, filled by
    ''' XmlSerializer through AnyAttr. It has no DataMember, so the DataContract path leaves it out.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    ''' <summary>
    ''' Order 0 here and Order 1 on Password make UserName the first child element, whichever
    ''' serializer writes the header. Changing either number changes the element order the service
    ''' receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            ' The setter stores first and raises the event second, so a PropertyChanged handler
            ' that reads UserName sees the new value. The event fires on every set, even when the
            ' value is unchanged.
            Me.userNameField = value
            Me.RaisePropertyChanged("UserName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
            Me.RaisePropertyChanged("Password")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyAttribute makes XmlSerializer keep unknown attributes here instead of dropping them.
    ''' An empty or Nothing array adds no attributes on output.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
            Me.RaisePropertyChanged("AnyAttr")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised from each property setter. Deserializing assigns through those same setters, so
    ''' reading a header also raises it once per member assigned.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so the setters work on an object
        ' nobody listens to.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request contract for GetLastMeterDate. IsWrapped puts the body members inside a GetLastMeterDate
''' element in the service namespace, while the cAuthentication field travels separately as a SOAP
''' header named after the field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastMeterDate", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class GetLastMeterDateRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="https://meterupload.example/")>  _
    Public cAuthentication As cAuthentication
    
    ''' <summary>
    ''' Order 0 makes SystemID the first and only child of the wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public SystemID As String
    
    ''' <summary>
    ''' Used by the client's convenience overloads, which create an empty request and then assign
    ''' each field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both arguments as given. Neither is checked, so a Nothing header or SystemID reaches
    ''' serialization unchanged.
    ''' </summary>
    Public Sub New(ByVal cAuthentication As cAuthentication, ByVal SystemID As String)
        MyBase.New
        Me.cAuthentication = cAuthentication
        Me.SystemID = SystemID
    End Sub
End Class

''' <summary>
''' Response contract. The reply body is read from a GetLastMeterDateResponse wrapper, and its one
''' member arrives as a String, so any date parsing is left to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLastMeterDateResponse", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class GetLastMeterDateResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public GetLastMeterDateResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetLastMeterDateResult As String)
        MyBase.New
        Me.GetLastMeterDateResult = GetLastMeterDateResult
    End Sub
End Class

''' <summary>
''' Request contract for GetMeterValue, with the same authentication header as the other requests
''' and four body members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetMeterValue", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class GetMeterValueRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="https://meterupload.example/")>  _
    Public cAuthentication As cAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public SystemID As String
    
    ''' <summary>
    ''' Year, month and day go out as three separate integer elements in Order 1 to 3, after
    ''' SystemID. No range check happens on this side, so a month of 13 or a day of 0 is sent as is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=1)>  _
    Public MeterYear As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=2)>  _
    Public MeterMonth As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=3)>  _
    Public MeterDay As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cAuthentication As cAuthentication, ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer)
        MyBase.New
        Me.cAuthentication = cAuthentication
        Me.SystemID = SystemID
        Me.MeterYear = MeterYear
        Me.MeterMonth = MeterMonth
        Me.MeterDay = MeterDay
    End Sub
End Class

''' <summary>
''' Response contract whose one body member is read as a Double, so the service's reply text must be
''' a valid double for deserialization to succeed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetMeterValueResponse", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class GetMeterValueResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public GetMeterValueResult As Double
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMeterValueResult As Double)
        MyBase.New
        Me.GetMeterValueResult = GetMeterValueResult
    End Sub
End Class

''' <summary>
''' Request contract for postdata. The payload is a String, so any XML it contains is escaped as
''' text inside the xmldata element rather than nested as child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="postdata", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class postdataRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="https://meterupload.example/")>  _
    Public cAuthentication As cAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public xmldata As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cAuthentication As cAuthentication, ByVal xmldata As String)
        MyBase.New
        Me.cAuthentication = cAuthentication
        Me.xmldata = xmldata
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="postdataResponse", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class postdataResponse
    
    ''' <summary>
    ''' The reply's single String member, handed to the caller unparsed.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public postdataResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal postdataResult As String)
        MyBase.New
        Me.postdataResult = postdataResult
    End Sub
End Class

''' <summary>
''' Same fields as postdataRequest. The testpostdata wrapper name is what distinguishes its body
''' from a postdata body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="testpostdata", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class testpostdataRequest
    
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="https://meterupload.example/")>  _
    Public cAuthentication As cAuthentication
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public xmldata As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal cAuthentication As cAuthentication, ByVal xmldata As String)
        MyBase.New
        Me.cAuthentication = cAuthentication
        Me.xmldata = xmldata
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="testpostdataResponse", WrapperNamespace:="https://meterupload.example/", IsWrapped:=true)>  _
Public Class testpostdataResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://meterupload.example/", Order:=0)>  _
    Public testpostdataResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal testpostdataResult As String)
        MyBase.New
        Me.testpostdataResult = testpostdataResult
    End Sub
End Class

''' <summary>
''' ClientBase supplies and owns the channel. Each operation appears in two forms: a request-object
''' method that implements the interface, and a flattened overload that takes the fields directly.
''' After a call faults the channel, ClientBase leaves this client in the Faulted state, and a new
''' instance is needed for further calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class MIROLIX_ARSoapClient
    Inherits System.ServiceModel.ClientBase(Of MIROLIX_ARSoap)
    Implements MIROLIX_ARSoap
    
    ''' <summary>
    ''' This reads the endpoint from configuration under the contract name
    ''' "PTSAR_ServiceReference.MIROLIX_ARSoap". It throws if no endpoint or more than one is
    ''' configured for that contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the endpoint element whose name matches endpointConfigurationName, which settles the
    ''' choice when configuration holds several endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint's binding and behaviors but replaces its address with remoteAddress,
    ''' given here as a URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from the binding and address alone, with no endpoint read from
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLastMeterDate(ByVal request As GetLastMeterDateRequest) As GetLastMeterDateResponse Implements MIROLIX_ARSoap.GetLastMeterDate
        ' Forwards to the channel that ClientBase creates on first use. Because this method
        ' implements the interface, the convenience overloads reach the service through here.
        Return MyBase.Channel.GetLastMeterDate(request)
    End Function
    
    Public Function GetLastMeterDate(ByVal cAuthentication As cAuthentication, ByVal SystemID As String) As String
        Dim inValue As GetLastMeterDateRequest = New GetLastMeterDateRequest()
        inValue.cAuthentication = cAuthentication
        inValue.SystemID = SystemID
        ' The cast dispatches to the interface method, which this class implements above by
        ' forwarding to the channel.
        Dim retVal As GetLastMeterDateResponse = CType(Me,MIROLIX_ARSoap).GetLastMeterDate(inValue)
        ' Unwraps the response and returns only its String result. If the call fails, the
        ' exception from the channel propagates before this line.
        Return retVal.GetLastMeterDateResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLastMeterDateAsync(ByVal request As GetLastMeterDateRequest) As System.Threading.Tasks.Task(Of GetLastMeterDateResponse) Implements MIROLIX_ARSoap.GetLastMeterDateAsync
        Return MyBase.Channel.GetLastMeterDateAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking overload, this returns the Task of the whole response, so callers read
    ''' GetLastMeterDateResult from the awaited value themselves.
    ''' </summary>
    Public Function GetLastMeterDateAsync(ByVal cAuthentication As cAuthentication, ByVal SystemID As String) As System.Threading.Tasks.Task(Of GetLastMeterDateResponse)
        Dim inValue As GetLastMeterDateRequest = New GetLastMeterDateRequest()
        inValue.cAuthentication = cAuthentication
        inValue.SystemID = SystemID
        Return CType(Me,MIROLIX_ARSoap).GetLastMeterDateAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetMeterValue(ByVal request As GetMeterValueRequest) As GetMeterValueResponse Implements MIROLIX_ARSoap.GetMeterValue
        Return MyBase.Channel.GetMeterValue(request)
    End Function
    
    ''' <summary>
    ''' Flattens the five request fields into parameters and returns the bare Double from the
    ''' response.
    ''' </summary>
    Public Function GetMeterValue(ByVal cAuthentication As cAuthentication, ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer) As Double
        Dim inValue As GetMeterValueRequest = New GetMeterValueRequest()
        inValue.cAuthentication = cAuthentication
        inValue.SystemID = SystemID
        inValue.MeterYear = MeterYear
        inValue.MeterMonth = MeterMonth
        inValue.MeterDay = MeterDay
        Dim retVal As GetMeterValueResponse = CType(Me,MIROLIX_ARSoap).GetMeterValue(inValue)
        Return retVal.GetMeterValueResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetMeterValueAsync(ByVal request As GetMeterValueRequest) As System.Threading.Tasks.Task(Of GetMeterValueResponse) Implements MIROLIX_ARSoap.GetMeterValueAsync
        Return MyBase.Channel.GetMeterValueAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same five fields as the blocking overload but hands back the response Task without
    ''' unwrapping it.
    ''' </summary>
    Public Function GetMeterValueAsync(ByVal cAuthentication As cAuthentication, ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer) As System.Threading.Tasks.Task(Of GetMeterValueResponse)
        Dim inValue As GetMeterValueRequest = New GetMeterValueRequest()
        inValue.cAuthentication = cAuthentication
        inValue.SystemID = SystemID
        inValue.MeterYear = MeterYear
        inValue.MeterMonth = MeterMonth
        inValue.MeterDay = MeterDay
        Return CType(Me,MIROLIX_ARSoap).GetMeterValueAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function postdata(ByVal request As postdataRequest) As postdataResponse Implements MIROLIX_ARSoap.postdata
        Return MyBase.Channel.postdata(request)
    End Function
    
    ''' <summary>
    ''' Sends xmldata unchanged in the body and returns the service's String reply. No XML checking
    ''' happens on this side.
    ''' </summary>
    Public Function postdata(ByVal cAuthentication As cAuthentication, ByVal xmldata As String) As String
        Dim inValue As postdataRequest = New postdataRequest()
        inValue.cAuthentication = cAuthentication
        inValue.xmldata = xmldata
        Dim retVal As postdataResponse = CType(Me,MIROLIX_ARSoap).postdata(inValue)
        Return retVal.postdataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function postdataAsync(ByVal request As postdataRequest) As System.Threading.Tasks.Task(Of postdataResponse) Implements MIROLIX_ARSoap.postdataAsync
        Return MyBase.Channel.postdataAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of postdata. The awaited value is the postdataResponse, not its String.
    ''' </summary>
    Public Function postdataAsync(ByVal cAuthentication As cAuthentication, ByVal xmldata As String) As System.Threading.Tasks.Task(Of postdataResponse)
        Dim inValue As postdataRequest = New postdataRequest()
        inValue.cAuthentication = cAuthentication
        inValue.xmldata = xmldata
        Return CType(Me,MIROLIX_ARSoap).postdataAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function testpostdata(ByVal request As testpostdataRequest) As testpostdataResponse Implements MIROLIX_ARSoap.testpostdata
        Return MyBase.Channel.testpostdata(request)
    End Function
    
    ''' <summary>
    ''' Same flow as postdata, but the request goes out under the testpostdata action and wrapper.
    ''' </summary>
    Public Function testpostdata(ByVal cAuthentication As cAuthentication, ByVal xmldata As String) As String
        Dim inValue As testpostdataRequest = New testpostdataRequest()
        inValue.cAuthentication = cAuthentication
        inValue.xmldata = xmldata
        Dim retVal As testpostdataResponse = CType(Me,MIROLIX_ARSoap).testpostdata(inValue)
        Return retVal.testpostdataResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function testpostdataAsync(ByVal request As testpostdataRequest) As System.Threading.Tasks.Task(Of testpostdataResponse) Implements MIROLIX_ARSoap.testpostdataAsync
        Return MyBase.Channel.testpostdataAsync(request)
    End Function
    
    ''' <summary>
    ''' Task form of testpostdata, returning the response object rather than its result.
    ''' </summary>
    Public Function testpostdataAsync(ByVal cAuthentication As cAuthentication, ByVal xmldata As String) As System.Threading.Tasks.Task(Of testpostdataResponse)
        Dim inValue As testpostdataRequest = New testpostdataRequest()
        inValue.cAuthentication = cAuthentication
        inValue.xmldata = xmldata
        Return CType(Me,MIROLIX_ARSoap).testpostdataAsync(inValue)
    End Function
End Class

''' <summary>
''' Namespace sets the XML namespace of the operations. ConfigurationName is the contract name that
''' endpoint entries in configuration must use for this client to find them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="https://meterupload.example/", ConfigurationName:="PTSAR_ServiceReference.MIROLIX_ARSoap")>  _
Public Interface MIROLIX_ARSoap
    
    ''' <summary>
    ''' Action becomes the SOAP action on the request, and ReplyAction "*" accepts a reply with any
    ''' action. XmlSerializerFormat makes XmlSerializer handle the messages, with SupportFaults
    ''' letting it read fault details too.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/GetLastMeterDate", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetLastMeterDate(ByVal request As GetLastMeterDateRequest) As GetLastMeterDateResponse
    
    ''' <summary>
    ''' Shares its Action with GetLastMeterDate, so WCF treats the pair as one operation with a
    ''' blocking and a Task-based form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/GetLastMeterDate", ReplyAction:="*")>  _
    Function GetLastMeterDateAsync(ByVal request As GetLastMeterDateRequest) As System.Threading.Tasks.Task(Of GetLastMeterDateResponse)
    
    ''' <summary>
    ''' Same attribute pattern as GetLastMeterDate, bound to the GetMeterValue action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/GetMeterValue", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetMeterValue(ByVal request As GetMeterValueRequest) As GetMeterValueResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/GetMeterValue", ReplyAction:="*")>  _
    Function GetMeterValueAsync(ByVal request As GetMeterValueRequest) As System.Threading.Tasks.Task(Of GetMeterValueResponse)
    
    ''' <summary>
    ''' The postdata action. The Task form below shares it, as with the other operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/postdata", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function postdata(ByVal request As postdataRequest) As postdataResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/postdata", ReplyAction:="*")>  _
    Function postdataAsync(ByVal request As postdataRequest) As System.Threading.Tasks.Task(Of postdataResponse)
    
    ''' <summary>
    ''' The testpostdata action string is what routes this call apart from postdata, since both send
    ''' the same header and body fields.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/testpostdata", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function testpostdata(ByVal request As testpostdataRequest) As testpostdataResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="https://meterupload.example/testpostdata", ReplyAction:="*")>  _
    Function testpostdataAsync(ByVal request As testpostdataRequest) As System.Threading.Tasks.Task(Of testpostdataResponse)
End Interface
