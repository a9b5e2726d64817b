' Holds the application's persisted configuration and the types a SOAP web-service client uses. A
' single shared settings object is created once, wrapped for multi-threaded access, and reached
' either through MySettings.Default or through My.Settings. Each setting property reads or writes
' a named entry through the base class indexer. A SOAP header class carries a user name and
' password, plus any extra attributes, with each call. The four event-argument classes carry the
' outcome of asynchronous calls: each keeps the raw result array and checks for a stored error or
' cancellation before returning the typed first element.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace My

    Partial Friend Class MyApplication
    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module; the property hands
    ''' back the one shared instance, so every caller reads and changes the same values.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' HelpKeyword ties this property to the My.Settings help topic in the editor; it has no
        ''' effect at run time.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.BradaTor.com.galravio_mirolix.ar.My.MySettings
            Get
                ' Returns the object built once in the shared field initializer, not a new
                ' settings object per access.
                Return Global.BradaTor.com.galravio_mirolix.ar.My.MySettings.Default
            End Get
        End Property
    End Module
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Synchronized wraps the instance so that reads and writes through the indexer are
        ''' serialized across threads. The shared field initializer runs once, when the class is
        ''' first used.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        ''' <summary>
        ''' Public entry point to the shared instance; My.Settings goes through this same property.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        ''' <summary>
        ''' Application-scoped, so it has no setter and its value comes only from the application's
        ''' configuration file. The DefaultSettingValue applies when that file has no entry.
        ''' SpecialSetting.WebServiceUrl marks the string as a service address for configuration
        ''' tools.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://service.example/mirolix_ar.asmx")>  _
        Public ReadOnly Property BradaTor_q_MIROLIX_AR() As String
            Get
                ' The indexer key must match the property name exactly; if the property is renamed
                ' without changing this string, the lookup throws
                ' SettingsPropertyNotFoundException.
                Return CType(Me("BradaTor_q_MIROLIX_AR"),String)
            End Get
        End Property
        
        ''' <summary>
        ''' User-scoped, so each user keeps their own value. Changes stay in memory until Save is
        ''' called on the settings object. The default is an empty string, not Nothing.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SelectionSQL() As String
            Get
                Return CType(Me("SelectionSQL"),String)
            End Get
            Set
                ' Writing through the indexer raises SettingChanging, which a handler can cancel,
                ' and then PropertyChanged before the value is stored.
                Me("SelectionSQL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MIROLIXUsername() As String
            Get
                Return CType(Me("MIROLIXUsername"),String)
            End Get
            Set
                Me("MIROLIXUsername") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MIROLIXUserPass() As String
            Get
                Return CType(Me("MIROLIXUserPass"),String)
            End Get
            Set
                Me("MIROLIXUserPass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property XMLFilePathDefault() As String
            Get
                Return CType(Me("XMLFilePathDefault"),String)
            End Get
            Set
                Me("XMLFilePathDefault") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Connection() As String
            Get
                Return CType(Me("Connection"),String)
            End Get
            Set
                Me("Connection") = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean default is given as text and is converted to True when no stored user value
        ''' exists.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UseSQLSource() As Boolean
            Get
                ' CType unboxes the stored object; a stored value that is not a Boolean would
                ' raise InvalidCastException here.
                Return CType(Me("UseSQLSource"),Boolean)
            End Get
            Set
                Me("UseSQLSource") = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False until a user value is saved.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveResults() As Boolean
            Get
                Return CType(Me("SaveResults"),Boolean)
            End Get
            Set
                Me("SaveResults") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DSUserName() As String
            Get
                Return CType(Me("DSUserName"),String)
            End Get
            Set
                Me("DSUserName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DSPassword() As String
            Get
                Return CType(Me("DSPassword"),String)
            End Get
            Set
                Me("DSPassword") = value
            End Set
        End Property
        
        ''' <summary>
        ''' The default is held as text and converted to a Date when no stored user value exists;
        ''' each saved value replaces it for that user only.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11/01/2017 14:00:00")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me("StartDate"),Date)
            End Get
            Set
                Me("StartDate") = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and converted in the same way as StartDate; the code here does not check how the
        ''' two dates relate to each other.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12/01/2017 14:00:00")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me("EndDate"),Date)
            End Get
            Set
                Me("EndDate") = value
            End Set
        End Property
    End Class
End Namespace


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2116.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://service.example/"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://service.example/", IsNullable:=false)>  _
Partial Public Class cAuthentication
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Backing field for UserName; when the header is serialized it is written as a child element
    ''' in the service namespace.
    ''' </summary>
    Private userNameField As String
    
    Private passwordField As String
    
    ''' <summary>
    ''' Receives, through the XmlAnyAttribute property below, every attribute on the header element
    ''' that does not map to another member. Keeping them here lets unknown attributes survive a
    ''' read and be written back unchanged.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLastMeterDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the raw result array from the asynchronous call; the exception, cancelled flag and
    ''' caller state go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
    ''' UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before any result is read: a TargetInvocationException wrapping Error if the
            ' call failed, or an InvalidOperationException if it was cancelled. Check Error and
            ' Cancelled first, or catch these exceptions.
            Me.RaiseExceptionIfNecessary
            ' The return value is always the first array element; CType converts Nothing to
            ' Nothing rather than failing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMeterValueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same pattern as the other completion argument classes; only the result type differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' Same guard as the other Result properties: error or cancellation is raised before
            ' the array is touched.
            Me.RaiseExceptionIfNecessary
            ' CType converts the boxed element to Double. A Nothing element becomes 0, so a
            ' missing value cannot be told apart from a real zero here.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class postdataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the result array; the base class keeps the error, cancellation flag and state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises any stored error or cancellation before the result is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as a String; Nothing passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class testpostdataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises any stored error or cancellation before the result is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as a String, in the same way as
            ' postdataCompletedEventArgs.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
Public Delegate Sub GetLastMeterDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastMeterDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
Public Delegate Sub GetMeterValueCompletedEventHandler(ByVal sender As Object, ByVal e As GetMeterValueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
Public Delegate Sub postdataCompletedEventHandler(ByVal sender As Object, ByVal e As postdataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2053.0")>  _
Public Delegate Sub testpostdataCompletedEventHandler(ByVal sender As Object, ByVal e As testpostdataCompletedEventArgs)
