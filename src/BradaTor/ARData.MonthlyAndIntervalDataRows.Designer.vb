Option Strict Off
Option Explicit On

Partial Public Class ARData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mirolixSystemRow() As mirolixSystemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("mirolixSystem_MonthlyData")),mirolixSystemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("mirolixSystem_MonthlyData"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsptsSystem_IdNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyData.mirolixSystem_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetptsSystem_IdNull()
            Me(Me.tableMonthlyData.mirolixSystem_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPVmonthlyDataRows() As PVmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_PVmonthlyData") Is Nothing) Then
                Return New PVmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_PVmonthlyData")),PVmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetFCmonthlyDataRows() As FCmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_FCmonthlyData") Is Nothing) Then
                Return New FCmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_FCmonthlyData")),FCmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSTmonthlyDataRows() As STmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_STmonthlyData") Is Nothing) Then
                Return New STmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_STmonthlyData")),STmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetBMmonthlyDataRows() As BMmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_BMmonthlyData") Is Nothing) Then
                Return New BMmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_BMmonthlyData")),BMmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetHEmonthlyDataRows() As HEmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_HEmonthlyData") Is Nothing) Then
                Return New HEmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_HEmonthlyData")),HEmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetLFmonthlyDataRows() As LFmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_LFmonthlyData") Is Nothing) Then
                Return New LFmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_LFmonthlyData")),LFmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetWEmonthlyDataRows() As WEmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_WEmonthlyData") Is Nothing) Then
                Return New WEmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_WEmonthlyData")),WEmonthlyDataRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOEmonthlyDataRows() As OEmonthlyDataRow()
            If (Me.Table.ChildRelations("MonthlyData_OEmonthlyData") Is Nothing) Then
                Return New OEmonthlyDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MonthlyData_OEmonthlyData")),OEmonthlyDataRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PVmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePVmonthlyData As PVmonthlyDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePVmonthlyData = CType(Me.Table,PVmonthlyDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kwhRegistry() As Decimal
            Get
                Return CType(Me(Me.tablePVmonthlyData.kwhRegistryColumn),Decimal)
            End Get
            Set
                Me(Me.tablePVmonthlyData.kwhRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regDateTime() As Date
            Get
                Return CType(Me(Me.tablePVmonthlyData.regDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tablePVmonthlyData.regDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serviceCostsInDollars() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePVmonthlyData.serviceCostsInDollarsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serviceCostsInDollars' in table 'PVmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePVmonthlyData.serviceCostsInDollarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emptyElement() As String
            Get
                Try 
                    Return CType(Me(Me.tablePVmonthlyData.emptyElementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emptyElement' in table 'PVmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePVmonthlyData.emptyElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyData_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePVmonthlyData.MonthlyData_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthlyData_Id' in table 'PVmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePVmonthlyData.MonthlyData_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyDataRow() As MonthlyDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MonthlyData_PVmonthlyData")),MonthlyDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MonthlyData_PVmonthlyData"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserviceCostsInDollarsNull() As Boolean
            Return Me.IsNull(Me.tablePVmonthlyData.serviceCostsInDollarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserviceCostsInDollarsNull()
            Me(Me.tablePVmonthlyData.serviceCostsInDollarsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsemptyElementNull() As Boolean
            Return Me.IsNull(Me.tablePVmonthlyData.emptyElementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetemptyElementNull()
            Me(Me.tablePVmonthlyData.emptyElementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMonthlyData_IdNull() As Boolean
            Return Me.IsNull(Me.tablePVmonthlyData.MonthlyData_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMonthlyData_IdNull()
            Me(Me.tablePVmonthlyData.MonthlyData_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FCmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableFCmonthlyData As FCmonthlyDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFCmonthlyData = CType(Me.Table,FCmonthlyDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kwhRegistry() As Decimal
            Get
                Return CType(Me(Me.tableFCmonthlyData.kwhRegistryColumn),Decimal)
            End Get
            Set
                Me(Me.tableFCmonthlyData.kwhRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regDateTime() As Date
            Get
                Return CType(Me(Me.tableFCmonthlyData.regDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableFCmonthlyData.regDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serviceCostsInDollars() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFCmonthlyData.serviceCostsInDollarsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serviceCostsInDollars' in table 'FCmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFCmonthlyData.serviceCostsInDollarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property operatingHours() As Decimal
            Get
                Return CType(Me(Me.tableFCmonthlyData.operatingHoursColumn),Decimal)
            End Get
            Set
                Me(Me.tableFCmonthlyData.operatingHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuelConsumption() As Decimal
            Get
                Return CType(Me(Me.tableFCmonthlyData.fuelConsumptionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFCmonthlyData.fuelConsumptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuelCostPerTherm() As Decimal
            Get
                Return CType(Me(Me.tableFCmonthlyData.fuelCostPerThermColumn),Decimal)
            End Get
            Set
                Me(Me.tableFCmonthlyData.fuelCostPerThermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyData_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFCmonthlyData.MonthlyData_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthlyData_Id' in table 'FCmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFCmonthlyData.MonthlyData_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyDataRow() As MonthlyDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MonthlyData_FCmonthlyData")),MonthlyDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MonthlyData_FCmonthlyData"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserviceCostsInDollarsNull() As Boolean
            Return Me.IsNull(Me.tableFCmonthlyData.serviceCostsInDollarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserviceCostsInDollarsNull()
            Me(Me.tableFCmonthlyData.serviceCostsInDollarsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMonthlyData_IdNull() As Boolean
            Return Me.IsNull(Me.tableFCmonthlyData.MonthlyData_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMonthlyData_IdNull()
            Me(Me.tableFCmonthlyData.MonthlyData_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class STmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSTmonthlyData As STmonthlyDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSTmonthlyData = CType(Me.Table,STmonthlyDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kwhRegistry() As Decimal
            Get
                Return CType(Me(Me.tableSTmonthlyData.kwhRegistryColumn),Decimal)
            End Get
            Set
                Me(Me.tableSTmonthlyData.kwhRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regDateTime() As Date
            Get
                Return CType(Me(Me.tableSTmonthlyData.regDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableSTmonthlyData.regDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serviceCostsInDollars() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSTmonthlyData.serviceCostsInDollarsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serviceCostsInDollars' in table 'STmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTmonthlyData.serviceCostsInDollarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emptyElement() As String
            Get
                Try 
                    Return CType(Me(Me.tableSTmonthlyData.emptyElementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emptyElement' in table 'STmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTmonthlyData.emptyElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyData_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSTmonthlyData.MonthlyData_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthlyData_Id' in table 'STmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTmonthlyData.MonthlyData_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyDataRow() As MonthlyDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MonthlyData_STmonthlyData")),MonthlyDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MonthlyData_STmonthlyData"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserviceCostsInDollarsNull() As Boolean
            Return Me.IsNull(Me.tableSTmonthlyData.serviceCostsInDollarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserviceCostsInDollarsNull()
            Me(Me.tableSTmonthlyData.serviceCostsInDollarsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsemptyElementNull() As Boolean
            Return Me.IsNull(Me.tableSTmonthlyData.emptyElementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetemptyElementNull()
            Me(Me.tableSTmonthlyData.emptyElementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMonthlyData_IdNull() As Boolean
            Return Me.IsNull(Me.tableSTmonthlyData.MonthlyData_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMonthlyData_IdNull()
            Me(Me.tableSTmonthlyData.MonthlyData_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BMmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableBMmonthlyData As BMmonthlyDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBMmonthlyData = CType(Me.Table,BMmonthlyDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kwhRegistry() As Decimal
            Get
                Return CType(Me(Me.tableBMmonthlyData.kwhRegistryColumn),Decimal)
            End Get
            Set
                Me(Me.tableBMmonthlyData.kwhRegistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property regDateTime() As Date
            Get
                Return CType(Me(Me.tableBMmonthlyData.regDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableBMmonthlyData.regDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serviceCostsInDollars() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBMmonthlyData.serviceCostsInDollarsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serviceCostsInDollars' in table 'BMmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMmonthlyData.serviceCostsInDollarsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emptyElement() As String
            Get
                Try 
                    Return CType(Me(Me.tableBMmonthlyData.emptyElementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emptyElement' in table 'BMmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMmonthlyData.emptyElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyData_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBMmonthlyData.MonthlyData_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthlyData_Id' in table 'BMmonthlyData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBMmonthlyData.MonthlyData_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonthlyDataRow() As MonthlyDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MonthlyData_BMmonthlyData")),MonthlyDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MonthlyData_BMmonthlyData"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserviceCostsInDollarsNull() As Boolean
            Return Me.IsNull(Me.tableBMmonthlyData.serviceCostsInDollarsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserviceCostsInDollarsNull()
            Me(Me.tableBMmonthlyData.serviceCostsInDollarsColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class HEmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LFmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WEmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OEmonthlyDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class intervalDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PVdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FCdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
End Class
