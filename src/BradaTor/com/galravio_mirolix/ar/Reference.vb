' Wraps a remote SOAP service behind one client class whose endpoint URL comes from application
' settings. The service has four operations: a last meter date lookup, a daily meter value lookup
' and two XML posting calls. Each operation has a blocking form, which calls Invoke and casts the
' first element of the returned array, and Async forms, which call InvokeAsync with a callback
' created on first use. That callback wraps the outcome in an operation-specific event args class
' and raises a matching event. Every operation sends the cAuthentication header held in
' cAuthenticationValue, so that property should be set before any call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.galravio_mirolix.ar

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MIROLIX_ARSoap", [Namespace]:="https://ar.galravio-mirolix.com/")>  _
    Public Class MIROLIX_AR
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Header instance named by the SoapHeader attribute on each operation, so reassigning it
        ''' takes effect on the next request and every call from this client carries the same
        ''' credentials.
        ''' </summary>
        Private cAuthenticationValueField As cAuthentication

        ''' <summary>
        ''' Callback delegates created on the first async use of each operation and reused
        ''' afterwards; Nothing means that operation has not yet been started asynchronously.
        ''' </summary>
        Private GetLastMeterDateOperationCompleted As System.Threading.SendOrPostCallback

        Private GetMeterValueOperationCompleted As System.Threading.SendOrPostCallback

        Private postdataOperationCompleted As System.Threading.SendOrPostCallback

        Private testpostdataOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint, which lets the Url setter undo them; any explicit assignment or a non-local
        ''' endpoint at construction makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            ' Assigns through the shadowing Url setter, so the credential bookkeeping below
            ' applies to the configured endpoint.
            Me.Url = My.MySettings.Default.BradaTor_q_MIROLIX_AR
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Property cAuthenticationValue() As cAuthentication
            Get
                Return Me.cAuthenticationValueField
            End Get
            Set
                Me.cAuthenticationValueField = value
            End Set
        End Property

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Drops default credentials only when they were switched on automatically (current
                ' URL local and flag still false) and the new URL is not local. MyBase is written
                ' directly so the flag stays false, and an explicit caller choice is never
                ' overridden.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any write, even one repeating the current value, pins the choice so later Url
                ' changes leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        Public Event GetLastMeterDateCompleted As GetLastMeterDateCompletedEventHandler

        Public Event GetMeterValueCompleted As GetMeterValueCompletedEventHandler

        Public Event postdataCompleted As postdataCompletedEventHandler

        Public Event testpostdataCompleted As testpostdataCompletedEventHandler

        <System.Web.Services.Protocols.SoapHeaderAttribute("cAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ar.galravio-mirolix.com/GetLastMeterDate", RequestNamespace:="https://ar.galravio-mirolix.com/", ResponseNamespace:="https://ar.galravio-mirolix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastMeterDate(ByVal SystemID As String) As String
            ' Invoke serializes SystemID as the wrapped request element together with the
            ' authentication header, and element 0 of the returned array is the operation's return
            ' value. SOAP faults and transport errors surface as exceptions thrown from Invoke.
            Dim results() As Object = Me.Invoke("GetLastMeterDate", New Object() {SystemID})
            Return CType(results(0),String)
        End Function

        Public Overloads Sub GetLastMeterDateAsync(ByVal SystemID As String)
            Me.GetLastMeterDateAsync(SystemID, Nothing)
        End Sub

        Public Overloads Sub GetLastMeterDateAsync(ByVal SystemID As String, ByVal userState As Object)
            ' Binding the delegate once means concurrent async calls share one callback and are
            ' told apart only by the userState they were started with.
            If (Me.GetLastMeterDateOperationCompleted Is Nothing) Then
                Me.GetLastMeterDateOperationCompleted = AddressOf Me.OnGetLastMeterDateOperationCompleted
            End If
            Me.InvokeAsync("GetLastMeterDate", New Object() {SystemID}, Me.GetLastMeterDateOperationCompleted, userState)
        End Sub

        Private Sub OnGetLastMeterDateOperationCompleted(ByVal arg As Object)
            ' With no handlers attached, the completion is dropped along with any error. Otherwise
            ' arg is the InvokeCompletedEventArgs that InvokeAsync hands to the callback.
            If (Not (Me.GetLastMeterDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastMeterDateCompleted(Me, New GetLastMeterDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapHeaderAttribute("cAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ar.galravio-mirolix.com/GetMeterValue", RequestNamespace:="https://ar.galravio-mirolix.com/", ResponseNamespace:="https://ar.galravio-mirolix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMeterValue(ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer) As Double
            ' Year, month and day travel as three separate integers and are not validated on this
            ' side, so what an out-of-range date means is up to the service.
            Dim results() As Object = Me.Invoke("GetMeterValue", New Object() {SystemID, MeterYear, MeterMonth, MeterDay})
            Return CType(results(0),Double)
        End Function

        Public Overloads Sub GetMeterValueAsync(ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer)
            Me.GetMeterValueAsync(SystemID, MeterYear, MeterMonth, MeterDay, Nothing)
        End Sub

        Public Overloads Sub GetMeterValueAsync(ByVal SystemID As String, ByVal MeterYear As Integer, ByVal MeterMonth As Integer, ByVal MeterDay As Integer, ByVal userState As Object)
            ' Same lazy binding as the other async operations; the four integer arguments are
            ' boxed into the argument array in service order.
            If (Me.GetMeterValueOperationCompleted Is Nothing) Then
                Me.GetMeterValueOperationCompleted = AddressOf Me.OnGetMeterValueOperationCompleted
            End If
            Me.InvokeAsync("GetMeterValue", New Object() {SystemID, MeterYear, MeterMonth, MeterDay}, Me.GetMeterValueOperationCompleted, userState)
        End Sub

        Private Sub OnGetMeterValueOperationCompleted(ByVal arg As Object)
            ' Results, error, cancellation and userState are copied as they are, so reading the
            ' value and checking for errors both happen in the event args.
            If (Not (Me.GetMeterValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMeterValueCompleted(Me, New GetMeterValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapHeaderAttribute("cAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ar.galravio-mirolix.com/postdata", RequestNamespace:="https://ar.galravio-mirolix.com/", ResponseNamespace:="https://ar.galravio-mirolix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function postdata(ByVal xmldata As String) As String
            ' xmldata is sent as one string element, so any XML inside it is escaped as text
            ' rather than embedded as markup.
            Dim results() As Object = Me.Invoke("postdata", New Object() {xmldata})
            Return CType(results(0),String)
        End Function

        Public Overloads Sub postdataAsync(ByVal xmldata As String)
            Me.postdataAsync(xmldata, Nothing)
        End Sub

        Public Overloads Sub postdataAsync(ByVal xmldata As String, ByVal userState As Object)
            If (Me.postdataOperationCompleted Is Nothing) Then
                Me.postdataOperationCompleted = AddressOf Me.OnpostdataOperationCompleted
            End If
            ' The shared callback field is passed even for overlapping calls; only userState
            ' separates their completions.
            Me.InvokeAsync("postdata", New Object() {xmldata}, Me.postdataOperationCompleted, userState)
        End Sub

        Private Sub OnpostdataOperationCompleted(ByVal arg As Object)
            If (Not (Me.postdataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent postdataCompleted(Me, New postdataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapHeaderAttribute("cAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ar.galravio-mirolix.com/testpostdata", RequestNamespace:="https://ar.galravio-mirolix.com/", ResponseNamespace:="https://ar.galravio-mirolix.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function testpostdata(ByVal xmldata As String) As String
            ' Same request shape as postdata, sent under the separate testpostdata SOAP action.
            Dim results() As Object = Me.Invoke("testpostdata", New Object() {xmldata})
            Return CType(results(0),String)
        End Function

        Public Overloads Sub testpostdataAsync(ByVal xmldata As String)
            Me.testpostdataAsync(xmldata, Nothing)
        End Sub

        Public Overloads Sub testpostdataAsync(ByVal xmldata As String, ByVal userState As Object)
            If (Me.testpostdataOperationCompleted Is Nothing) Then
                Me.testpostdataOperationCompleted = AddressOf Me.OntestpostdataOperationCompleted
            End If
            Me.InvokeAsync("testpostdata", New Object() {xmldata}, Me.testpostdataOperationCompleted, userState)
        End Sub

        Private Sub OntestpostdataOperationCompleted(ByVal arg As Object)
            If (Not (Me.testpostdataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent testpostdataCompleted(Me, New testpostdataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the base cancellation, which matches a pending call by the userState given
        ''' to its Async overload.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Header carried in the SOAP envelope of every operation. XmlRoot places it in the service
    ''' namespace, and the two string properties become child elements that are left out when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2116.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ar.galravio-mirolix.com/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://ar.galravio-mirolix.com/", IsNullable:=false)>  _
    Public Class cAuthentication
        Inherits System.Web.Services.Protocols.SoapHeader

        Private userNameField As String

        Private passwordField As String

        ''' <summary>
        ''' Backing store for attributes on the header element that match no declared member.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute

        Public Sub New()
            MyBase.New
        End Sub

        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAnyAttribute collects unmatched attributes when the header is read and writes them
        ''' back out when it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the outcome of an asynchronous GetLastMeterDate call. The base class keeps the error,
    ''' the cancellation flag and userState, while results keeps the raw response array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastMeterDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws when the call failed or was cancelled, so check
                ' Error and Cancelled first or read Result inside a Try.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMeterValueCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing value converts from Nothing to 0 rather than throwing, so a zero
                ' reading and an absent one look the same here.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class postdataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class testpostdataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for the matching completion event; sender is the client that started the
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
    Public Delegate Sub GetLastMeterDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastMeterDateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
    Public Delegate Sub GetMeterValueCompletedEventHandler(ByVal sender As Object, ByVal e As GetMeterValueCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
    Public Delegate Sub postdataCompletedEventHandler(ByVal sender As Object, ByVal e As postdataCompletedEventArgs)

    ''' <summary>
    ''' Handler for testpostdataCompleted, which is raised from the shared callback only when at
    ''' least one handler is attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
    Public Delegate Sub testpostdataCompletedEventHandler(ByVal sender As Object, ByVal e As testpostdataCompletedEventArgs)

End Namespace
