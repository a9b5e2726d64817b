Partial Public Class ARData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ARData"
        Me.Prefix = ""
        Me.Namespace = "https://ar.reporting-service.example/MIROLIX-AR"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableptsSystem = New mirolixSystemDataTable()
        MyBase.Tables.Add(Me.tableptsSystem)
        Me.tableMonthlyData = New MonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableMonthlyData)
        Me.tablePVmonthlyData = New PVmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tablePVmonthlyData)
        Me.tableFCmonthlyData = New FCmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableFCmonthlyData)
        Me.tableSTmonthlyData = New STmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableSTmonthlyData)
        Me.tableBMmonthlyData = New BMmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableBMmonthlyData)
        Me.tableHEmonthlyData = New HEmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableHEmonthlyData)
        Me.tableLFmonthlyData = New LFmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableLFmonthlyData)
        Me.tableWEmonthlyData = New WEmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableWEmonthlyData)
        Me.tableOEmonthlyData = New OEmonthlyDataDataTable()
        MyBase.Tables.Add(Me.tableOEmonthlyData)
        Me.tableintervalData = New intervalDataDataTable()
        MyBase.Tables.Add(Me.tableintervalData)
        Me.tablePVdata = New PVdataDataTable()
        MyBase.Tables.Add(Me.tablePVdata)
        Me.tableFCdata = New FCdataDataTable()
        MyBase.Tables.Add(Me.tableFCdata)
        Me.tableSTdata = New STdataDataTable()
        MyBase.Tables.Add(Me.tableSTdata)
        Me.tableBMdata = New BMdataDataTable()
        MyBase.Tables.Add(Me.tableBMdata)
        Me.tableHEdata = New HEdataDataTable()
        MyBase.Tables.Add(Me.tableHEdata)
        Me.tableLFdata = New LFdataDataTable()
        MyBase.Tables.Add(Me.tableLFdata)
        Me.tableWEdata = New WEdataDataTable()
        MyBase.Tables.Add(Me.tableWEdata)
        Me.tableOEdata = New OEdataDataTable()
        MyBase.Tables.Add(Me.tableOEdata)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("mirolixSystem_MonthlyData", New Global.System.Data.DataColumn() {Me.tableptsSystem.mirolixSystem_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMonthlyData.mirolixSystem_IdColumn})
        Me.tableMonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_PVmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePVmonthlyData.MonthlyData_IdColumn})
        Me.tablePVmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_FCmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFCmonthlyData.MonthlyData_IdColumn})
        Me.tableFCmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_STmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableSTmonthlyData.MonthlyData_IdColumn})
        Me.tableSTmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_BMmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBMmonthlyData.MonthlyData_IdColumn})
        Me.tableBMmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_HEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEmonthlyData.MonthlyData_IdColumn})
        Me.tableHEmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_LFmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLFmonthlyData.MonthlyData_IdColumn})
        Me.tableLFmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_WEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableWEmonthlyData.MonthlyData_IdColumn})
        Me.tableWEmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MonthlyData_OEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOEmonthlyData.MonthlyData_IdColumn})
        Me.tableOEmonthlyData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("mirolixSystem_intervalData", New Global.System.Data.DataColumn() {Me.tableptsSystem.mirolixSystem_IdColumn}, New Global.System.Data.DataColumn() {Me.tableintervalData.mirolixSystem_IdColumn})
        Me.tableintervalData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_PVdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePVdata.intervalData_IdColumn})
        Me.tablePVdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_FCdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFCdata.intervalData_IdColumn})
        Me.tableFCdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_STdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableSTdata.intervalData_IdColumn})
        Me.tableSTdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_BMdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBMdata.intervalData_IdColumn})
        Me.tableBMdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_HEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEdata.intervalData_IdColumn})
        Me.tableHEdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_LFdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLFdata.intervalData_IdColumn})
        Me.tableLFdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_WEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableWEdata.intervalData_IdColumn})
        Me.tableWEdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("intervalData_OEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOEdata.intervalData_IdColumn})
        Me.tableOEdata.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationptsSystem_MonthlyData = New Global.System.Data.DataRelation("mirolixSystem_MonthlyData", New Global.System.Data.DataColumn() {Me.tableptsSystem.mirolixSystem_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMonthlyData.mirolixSystem_IdColumn}, false)
        Me.relationptsSystem_MonthlyData.Nested = true
        Me.Relations.Add(Me.relationptsSystem_MonthlyData)
        Me.relationMonthlyData_PVmonthlyData = New Global.System.Data.DataRelation("MonthlyData_PVmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePVmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_PVmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_PVmonthlyData)
        Me.relationMonthlyData_FCmonthlyData = New Global.System.Data.DataRelation("MonthlyData_FCmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFCmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_FCmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_FCmonthlyData)
        Me.relationMonthlyData_STmonthlyData = New Global.System.Data.DataRelation("MonthlyData_STmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableSTmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_STmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_STmonthlyData)
        Me.relationMonthlyData_BMmonthlyData = New Global.System.Data.DataRelation("MonthlyData_BMmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBMmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_BMmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_BMmonthlyData)
        Me.relationMonthlyData_HEmonthlyData = New Global.System.Data.DataRelation("MonthlyData_HEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_HEmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_HEmonthlyData)
        Me.relationMonthlyData_LFmonthlyData = New Global.System.Data.DataRelation("MonthlyData_LFmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLFmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_LFmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_LFmonthlyData)
        Me.relationMonthlyData_WEmonthlyData = New Global.System.Data.DataRelation("MonthlyData_WEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableWEmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_WEmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_WEmonthlyData)
        Me.relationMonthlyData_OEmonthlyData = New Global.System.Data.DataRelation("MonthlyData_OEmonthlyData", New Global.System.Data.DataColumn() {Me.tableMonthlyData.MonthlyData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOEmonthlyData.MonthlyData_IdColumn}, false)
        Me.relationMonthlyData_OEmonthlyData.Nested = true
        Me.Relations.Add(Me.relationMonthlyData_OEmonthlyData)
        Me.relationptsSystem_intervalData = New Global.System.Data.DataRelation("mirolixSystem_intervalData", New Global.System.Data.DataColumn() {Me.tableptsSystem.mirolixSystem_IdColumn}, New Global.System.Data.DataColumn() {Me.tableintervalData.mirolixSystem_IdColumn}, false)
        Me.relationptsSystem_intervalData.Nested = true
        Me.Relations.Add(Me.relationptsSystem_intervalData)
        Me.relationintervalData_PVdata = New Global.System.Data.DataRelation("intervalData_PVdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePVdata.intervalData_IdColumn}, false)
        Me.relationintervalData_PVdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_PVdata)
        Me.relationintervalData_FCdata = New Global.System.Data.DataRelation("intervalData_FCdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableFCdata.intervalData_IdColumn}, false)
        Me.relationintervalData_FCdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_FCdata)
        Me.relationintervalData_STdata = New Global.System.Data.DataRelation("intervalData_STdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableSTdata.intervalData_IdColumn}, false)
        Me.relationintervalData_STdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_STdata)
        Me.relationintervalData_BMdata = New Global.System.Data.DataRelation("intervalData_BMdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableBMdata.intervalData_IdColumn}, false)
        Me.relationintervalData_BMdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_BMdata)
        Me.relationintervalData_HEdata = New Global.System.Data.DataRelation("intervalData_HEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEdata.intervalData_IdColumn}, false)
        Me.relationintervalData_HEdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_HEdata)
        Me.relationintervalData_LFdata = New Global.System.Data.DataRelation("intervalData_LFdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableLFdata.intervalData_IdColumn}, false)
        Me.relationintervalData_LFdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_LFdata)
        Me.relationintervalData_WEdata = New Global.System.Data.DataRelation("intervalData_WEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableWEdata.intervalData_IdColumn}, false)
        Me.relationintervalData_WEdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_WEdata)
        Me.relationintervalData_OEdata = New Global.System.Data.DataRelation("intervalData_OEdata", New Global.System.Data.DataColumn() {Me.tableintervalData.intervalData_IdColumn}, New Global.System.Data.DataColumn() {Me.tableOEdata.intervalData_IdColumn}, false)
        Me.relationintervalData_OEdata.Nested = true
        Me.Relations.Add(Me.relationintervalData_OEdata)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeptsSystem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePVmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFCmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSTmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBMmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLFmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWEmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOEmonthlyData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeintervalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePVdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFCdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSTdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBMdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLFdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWEdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOEdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FCmonthlyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As FCmonthlyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub STmonthlyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As STmonthlyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BMmonthlyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As BMmonthlyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HEmonthlyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As HEmonthlyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LFmonthlyDataRowChangeEventHandler(ByVal sender As Object, ByVal e As LFmonthlyDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PVdataRowChangeEventHandler(ByVal sender As Object, ByVal e As PVdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FCdataRowChangeEventHandler(ByVal sender As Object, ByVal e As FCdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BMdataRowChangeEventHandler(ByVal sender As Object, ByVal e As BMdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HEdataRowChangeEventHandler(ByVal sender As Object, ByVal e As HEdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub WEdataRowChangeEventHandler(ByVal sender As Object, ByVal e As WEdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub OEdataRowChangeEventHandler(ByVal sender As Object, ByVal e As OEdataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class mirolixSystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of mirolixSystemRow)
        
        Private columnsysType As Global.System.Data.DataColumn
        
        Private columnsysID As Global.System.Data.DataColumn
        
        Private columnmirolixSystem_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "mirolixSystem"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sysTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsysType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sysIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsysID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mirolixSystem_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmirolixSystem_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsysType = MyBase.Columns("sysType")
            Me.columnsysID = MyBase.Columns("sysID")
            Me.columnmirolixSystem_Id = MyBase.Columns("mirolixSystem_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsysType = New Global.System.Data.DataColumn("sysType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysType)
            Me.columnsysID = New Global.System.Data.DataColumn("sysID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsysID)
            Me.columnmirolixSystem_Id = New Global.System.Data.DataColumn("mirolixSystem_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnmirolixSystem_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmirolixSystem_Id}, true))
            Me.columnsysType.AllowDBNull = false
            Me.columnsysID.AllowDBNull = false
            Me.columnmirolixSystem_Id.AutoIncrement = true
            Me.columnmirolixSystem_Id.AllowDBNull = false
            Me.columnmirolixSystem_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewptsSystemRow() As mirolixSystemRow
            Return CType(Me.NewRow,mirolixSystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New mirolixSystemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(mirolixSystemRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class MonthlyDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of MonthlyDataRow)
        
        Private columnMonthlyData_Id As Global.System.Data.DataColumn
        
        Private columnmirolixSystem_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MonthlyData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthlyData_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthlyData_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mirolixSystem_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmirolixSystem_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMonthlyData_Id = MyBase.Columns("MonthlyData_Id")
            Me.columnmirolixSystem_Id = MyBase.Columns("mirolixSystem_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMonthlyData_Id = New Global.System.Data.DataColumn("MonthlyData_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMonthlyData_Id)
            Me.columnmirolixSystem_Id = New Global.System.Data.DataColumn("mirolixSystem_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnmirolixSystem_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMonthlyData_Id}, true))
            Me.columnMonthlyData_Id.AutoIncrement = true
            Me.columnMonthlyData_Id.AllowDBNull = false
            Me.columnMonthlyData_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMonthlyDataRow() As MonthlyDataRow
            Return CType(Me.NewRow,MonthlyDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonthlyDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonthlyDataRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PVmonthlyDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of PVmonthlyDataRow)
        
        Private columnkwhRegistry As Global.System.Data.DataColumn
        
        Private columnregDateTime As Global.System.Data.DataColumn
        
        Private columnserviceCostsInDollars As Global.System.Data.DataColumn
        
        Private columnemptyElement As Global.System.Data.DataColumn
        
        Private columnMonthlyData_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PVmonthlyData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kwhRegistryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkwhRegistry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property regDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serviceCostsInDollarsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserviceCostsInDollars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emptyElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemptyElement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthlyData_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthlyData_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnkwhRegistry = MyBase.Columns("kwhRegistry")
            Me.columnregDateTime = MyBase.Columns("regDateTime")
            Me.columnserviceCostsInDollars = MyBase.Columns("serviceCostsInDollars")
            Me.columnemptyElement = MyBase.Columns("emptyElement")
            Me.columnMonthlyData_Id = MyBase.Columns("MonthlyData_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnkwhRegistry = New Global.System.Data.DataColumn("kwhRegistry", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkwhRegistry)
            Me.columnregDateTime = New Global.System.Data.DataColumn("regDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregDateTime)
            Me.columnserviceCostsInDollars = New Global.System.Data.DataColumn("serviceCostsInDollars", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserviceCostsInDollars)
            Me.columnemptyElement = New Global.System.Data.DataColumn("emptyElement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemptyElement)
            Me.columnMonthlyData_Id = New Global.System.Data.DataColumn("MonthlyData_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMonthlyData_Id)
            Me.columnkwhRegistry.AllowDBNull = false
            Me.columnregDateTime.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPVmonthlyDataRow() As PVmonthlyDataRow
            Return CType(Me.NewRow,PVmonthlyDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PVmonthlyDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PVmonthlyDataRow)
        End Function
        
    End Class
    
End Class
