Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ARData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ARData
    Inherits Global.System.Data.DataSet
    
    Private tableptsSystem As mirolixSystemDataTable
    
    Private tableMonthlyData As MonthlyDataDataTable
    
    Private tablePVmonthlyData As PVmonthlyDataDataTable
    
    Private tableFCmonthlyData As FCmonthlyDataDataTable
    
    Private tableSTmonthlyData As STmonthlyDataDataTable
    
    Private tableBMmonthlyData As BMmonthlyDataDataTable
    
    Private tableHEmonthlyData As HEmonthlyDataDataTable
    
    Private tableLFmonthlyData As LFmonthlyDataDataTable
    
    Private tableWEmonthlyData As WEmonthlyDataDataTable
    
    Private tableOEmonthlyData As OEmonthlyDataDataTable
    
    Private tableintervalData As intervalDataDataTable
    
    Private tablePVdata As PVdataDataTable
    
    Private tableFCdata As FCdataDataTable
    
    Private tableSTdata As STdataDataTable
    
    Private tableBMdata As BMdataDataTable
    
    Private tableHEdata As HEdataDataTable
    
    Private tableLFdata As LFdataDataTable
    
    Private tableWEdata As WEdataDataTable
    
    Private tableOEdata As OEdataDataTable
    
    Private relationptsSystem_MonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_PVmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_FCmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_STmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_BMmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_HEmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_LFmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_WEmonthlyData As Global.System.Data.DataRelation
    
    Private relationMonthlyData_OEmonthlyData As Global.System.Data.DataRelation
    
    Private relationptsSystem_intervalData As Global.System.Data.DataRelation
    
    Private relationintervalData_PVdata As Global.System.Data.DataRelation
    
    Private relationintervalData_FCdata As Global.System.Data.DataRelation
    
    Private relationintervalData_STdata As Global.System.Data.DataRelation
    
    Private relationintervalData_BMdata As Global.System.Data.DataRelation
    
    Private relationintervalData_HEdata As Global.System.Data.DataRelation
    
    Private relationintervalData_LFdata As Global.System.Data.DataRelation
    
    Private relationintervalData_WEdata As Global.System.Data.DataRelation
    
    Private relationintervalData_OEdata As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("mirolixSystem")) Is Nothing) Then
                MyBase.Tables.Add(New mirolixSystemDataTable(ds.Tables("mirolixSystem")))
            End If
            If (Not (ds.Tables("MonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyDataDataTable(ds.Tables("MonthlyData")))
            End If
            If (Not (ds.Tables("PVmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New PVmonthlyDataDataTable(ds.Tables("PVmonthlyData")))
            End If
            If (Not (ds.Tables("FCmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New FCmonthlyDataDataTable(ds.Tables("FCmonthlyData")))
            End If
            If (Not (ds.Tables("STmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New STmonthlyDataDataTable(ds.Tables("STmonthlyData")))
            End If
            If (Not (ds.Tables("BMmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New BMmonthlyDataDataTable(ds.Tables("BMmonthlyData")))
            End If
            If (Not (ds.Tables("HEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New HEmonthlyDataDataTable(ds.Tables("HEmonthlyData")))
            End If
            If (Not (ds.Tables("LFmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New LFmonthlyDataDataTable(ds.Tables("LFmonthlyData")))
            End If
            If (Not (ds.Tables("WEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New WEmonthlyDataDataTable(ds.Tables("WEmonthlyData")))
            End If
            If (Not (ds.Tables("OEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New OEmonthlyDataDataTable(ds.Tables("OEmonthlyData")))
            End If
            If (Not (ds.Tables("intervalData")) Is Nothing) Then
                MyBase.Tables.Add(New intervalDataDataTable(ds.Tables("intervalData")))
            End If
            If (Not (ds.Tables("PVdata")) Is Nothing) Then
                MyBase.Tables.Add(New PVdataDataTable(ds.Tables("PVdata")))
            End If
            If (Not (ds.Tables("FCdata")) Is Nothing) Then
                MyBase.Tables.Add(New FCdataDataTable(ds.Tables("FCdata")))
            End If
            If (Not (ds.Tables("STdata")) Is Nothing) Then
                MyBase.Tables.Add(New STdataDataTable(ds.Tables("STdata")))
            End If
            If (Not (ds.Tables("BMdata")) Is Nothing) Then
                MyBase.Tables.Add(New BMdataDataTable(ds.Tables("BMdata")))
            End If
            If (Not (ds.Tables("HEdata")) Is Nothing) Then
                MyBase.Tables.Add(New HEdataDataTable(ds.Tables("HEdata")))
            End If
            If (Not (ds.Tables("LFdata")) Is Nothing) Then
                MyBase.Tables.Add(New LFdataDataTable(ds.Tables("LFdata")))
            End If
            If (Not (ds.Tables("WEdata")) Is Nothing) Then
                MyBase.Tables.Add(New WEdataDataTable(ds.Tables("WEdata")))
            End If
            If (Not (ds.Tables("OEdata")) Is Nothing) Then
                MyBase.Tables.Add(New OEdataDataTable(ds.Tables("OEdata")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mirolixSystem() As mirolixSystemDataTable
        Get
            Return Me.tableptsSystem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonthlyData() As MonthlyDataDataTable
        Get
            Return Me.tableMonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PVmonthlyData() As PVmonthlyDataDataTable
        Get
            Return Me.tablePVmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FCmonthlyData() As FCmonthlyDataDataTable
        Get
            Return Me.tableFCmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property STmonthlyData() As STmonthlyDataDataTable
        Get
            Return Me.tableSTmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BMmonthlyData() As BMmonthlyDataDataTable
        Get
            Return Me.tableBMmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEmonthlyData() As HEmonthlyDataDataTable
        Get
            Return Me.tableHEmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LFmonthlyData() As LFmonthlyDataDataTable
        Get
            Return Me.tableLFmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WEmonthlyData() As WEmonthlyDataDataTable
        Get
            Return Me.tableWEmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OEmonthlyData() As OEmonthlyDataDataTable
        Get
            Return Me.tableOEmonthlyData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property intervalData() As intervalDataDataTable
        Get
            Return Me.tableintervalData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PVdata() As PVdataDataTable
        Get
            Return Me.tablePVdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FCdata() As FCdataDataTable
        Get
            Return Me.tableFCdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property STdata() As STdataDataTable
        Get
            Return Me.tableSTdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BMdata() As BMdataDataTable
        Get
            Return Me.tableBMdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEdata() As HEdataDataTable
        Get
            Return Me.tableHEdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LFdata() As LFdataDataTable
        Get
            Return Me.tableLFdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WEdata() As WEdataDataTable
        Get
            Return Me.tableWEdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OEdata() As OEdataDataTable
        Get
            Return Me.tableOEdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ARData = CType(MyBase.Clone,ARData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("mirolixSystem")) Is Nothing) Then
                MyBase.Tables.Add(New mirolixSystemDataTable(ds.Tables("mirolixSystem")))
            End If
            If (Not (ds.Tables("MonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyDataDataTable(ds.Tables("MonthlyData")))
            End If
            If (Not (ds.Tables("PVmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New PVmonthlyDataDataTable(ds.Tables("PVmonthlyData")))
            End If
            If (Not (ds.Tables("FCmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New FCmonthlyDataDataTable(ds.Tables("FCmonthlyData")))
            End If
            If (Not (ds.Tables("STmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New STmonthlyDataDataTable(ds.Tables("STmonthlyData")))
            End If
            If (Not (ds.Tables("BMmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New BMmonthlyDataDataTable(ds.Tables("BMmonthlyData")))
            End If
            If (Not (ds.Tables("HEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New HEmonthlyDataDataTable(ds.Tables("HEmonthlyData")))
            End If
            If (Not (ds.Tables("LFmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New LFmonthlyDataDataTable(ds.Tables("LFmonthlyData")))
            End If
            If (Not (ds.Tables("WEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New WEmonthlyDataDataTable(ds.Tables("WEmonthlyData")))
            End If
            If (Not (ds.Tables("OEmonthlyData")) Is Nothing) Then
                MyBase.Tables.Add(New OEmonthlyDataDataTable(ds.Tables("OEmonthlyData")))
            End If
            If (Not (ds.Tables("intervalData")) Is Nothing) Then
                MyBase.Tables.Add(New intervalDataDataTable(ds.Tables("intervalData")))
            End If
            If (Not (ds.Tables("PVdata")) Is Nothing) Then
                MyBase.Tables.Add(New PVdataDataTable(ds.Tables("PVdata")))
            End If
            If (Not (ds.Tables("FCdata")) Is Nothing) Then
                MyBase.Tables.Add(New FCdataDataTable(ds.Tables("FCdata")))
            End If
            If (Not (ds.Tables("STdata")) Is Nothing) Then
                MyBase.Tables.Add(New STdataDataTable(ds.Tables("STdata")))
            End If
            If (Not (ds.Tables("BMdata")) Is Nothing) Then
                MyBase.Tables.Add(New BMdataDataTable(ds.Tables("BMdata")))
            End If
            If (Not (ds.Tables("HEdata")) Is Nothing) Then
                MyBase.Tables.Add(New HEdataDataTable(ds.Tables("HEdata")))
            End If
            If (Not (ds.Tables("LFdata")) Is Nothing) Then
                MyBase.Tables.Add(New LFdataDataTable(ds.Tables("LFdata")))
            End If
            If (Not (ds.Tables("WEdata")) Is Nothing) Then
                MyBase.Tables.Add(New WEdataDataTable(ds.Tables("WEdata")))
            End If
            If (Not (ds.Tables("OEdata")) Is Nothing) Then
                MyBase.Tables.Add(New OEdataDataTable(ds.Tables("OEdata")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableptsSystem = CType(MyBase.Tables("mirolixSystem"),mirolixSystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableptsSystem) Is Nothing) Then
                Me.tableptsSystem.InitVars
            End If
        End If
        Me.tableMonthlyData = CType(MyBase.Tables("MonthlyData"),MonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthlyData) Is Nothing) Then
                Me.tableMonthlyData.InitVars
            End If
        End If
        Me.tablePVmonthlyData = CType(MyBase.Tables("PVmonthlyData"),PVmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePVmonthlyData) Is Nothing) Then
                Me.tablePVmonthlyData.InitVars
            End If
        End If
        Me.tableFCmonthlyData = CType(MyBase.Tables("FCmonthlyData"),FCmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFCmonthlyData) Is Nothing) Then
                Me.tableFCmonthlyData.InitVars
            End If
        End If
        Me.tableSTmonthlyData = CType(MyBase.Tables("STmonthlyData"),STmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTmonthlyData) Is Nothing) Then
                Me.tableSTmonthlyData.InitVars
            End If
        End If
        Me.tableBMmonthlyData = CType(MyBase.Tables("BMmonthlyData"),BMmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBMmonthlyData) Is Nothing) Then
                Me.tableBMmonthlyData.InitVars
            End If
        End If
        Me.tableHEmonthlyData = CType(MyBase.Tables("HEmonthlyData"),HEmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEmonthlyData) Is Nothing) Then
                Me.tableHEmonthlyData.InitVars
            End If
        End If
        Me.tableLFmonthlyData = CType(MyBase.Tables("LFmonthlyData"),LFmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLFmonthlyData) Is Nothing) Then
                Me.tableLFmonthlyData.InitVars
            End If
        End If
        Me.tableWEmonthlyData = CType(MyBase.Tables("WEmonthlyData"),WEmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWEmonthlyData) Is Nothing) Then
                Me.tableWEmonthlyData.InitVars
            End If
        End If
        Me.tableOEmonthlyData = CType(MyBase.Tables("OEmonthlyData"),OEmonthlyDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOEmonthlyData) Is Nothing) Then
                Me.tableOEmonthlyData.InitVars
            End If
        End If
        Me.tableintervalData = CType(MyBase.Tables("intervalData"),intervalDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableintervalData) Is Nothing) Then
                Me.tableintervalData.InitVars
            End If
        End If
        Me.tablePVdata = CType(MyBase.Tables("PVdata"),PVdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePVdata) Is Nothing) Then
                Me.tablePVdata.InitVars
            End If
        End If
        Me.tableFCdata = CType(MyBase.Tables("FCdata"),FCdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFCdata) Is Nothing) Then
                Me.tableFCdata.InitVars
            End If
        End If
        Me.tableSTdata = CType(MyBase.Tables("STdata"),STdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTdata) Is Nothing) Then
                Me.tableSTdata.InitVars
            End If
        End If
        Me.tableBMdata = CType(MyBase.Tables("BMdata"),BMdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBMdata) Is Nothing) Then
                Me.tableBMdata.InitVars
            End If
        End If
        Me.tableHEdata = CType(MyBase.Tables("HEdata"),HEdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEdata) Is Nothing) Then
                Me.tableHEdata.InitVars
            End If
        End If
        Me.tableLFdata = CType(MyBase.Tables("LFdata"),LFdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLFdata) Is Nothing) Then
                Me.tableLFdata.InitVars
            End If
        End If
        Me.tableWEdata = CType(MyBase.Tables("WEdata"),WEdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWEdata) Is Nothing) Then
                Me.tableWEdata.InitVars
            End If
        End If
        Me.tableOEdata = CType(MyBase.Tables("OEdata"),OEdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOEdata) Is Nothing) Then
                Me.tableOEdata.InitVars
            End If
        End If
        Me.relationptsSystem_MonthlyData = Me.Relations("mirolixSystem_MonthlyData")
        Me.relationMonthlyData_PVmonthlyData = Me.Relations("MonthlyData_PVmonthlyData")
        Me.relationMonthlyData_FCmonthlyData = Me.Relations("MonthlyData_FCmonthlyData")
        Me.relationMonthlyData_STmonthlyData = Me.Relations("MonthlyData_STmonthlyData")
        Me.relationMonthlyData_BMmonthlyData = Me.Relations("MonthlyData_BMmonthlyData")
        Me.relationMonthlyData_HEmonthlyData = Me.Relations("MonthlyData_HEmonthlyData")
        Me.relationMonthlyData_LFmonthlyData = Me.Relations("MonthlyData_LFmonthlyData")
        Me.relationMonthlyData_WEmonthlyData = Me.Relations("MonthlyData_WEmonthlyData")
        Me.relationMonthlyData_OEmonthlyData = Me.Relations("MonthlyData_OEmonthlyData")
        Me.relationptsSystem_intervalData = Me.Relations("mirolixSystem_intervalData")
        Me.relationintervalData_PVdata = Me.Relations("intervalData_PVdata")
        Me.relationintervalData_FCdata = Me.Relations("intervalData_FCdata")
        Me.relationintervalData_STdata = Me.Relations("intervalData_STdata")
        Me.relationintervalData_BMdata = Me.Relations("intervalData_BMdata")
        Me.relationintervalData_HEdata = Me.Relations("intervalData_HEdata")
        Me.relationintervalData_LFdata = Me.Relations("intervalData_LFdata")
        Me.relationintervalData_WEdata = Me.Relations("intervalData_WEdata")
        Me.relationintervalData_OEdata = Me.Relations("intervalData_OEdata")
    End Sub
    
End Class
