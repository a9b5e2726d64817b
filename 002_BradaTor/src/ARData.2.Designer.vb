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
    
End Class
