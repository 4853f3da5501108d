Option Explicit On
Option Strict On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnergitaxaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EnergitaxaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEavgiftBerOptDB = New Global.System.Data.DataColumn("EavgiftBerOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEavgiftBerOptDB)
            Me.columnEavgiftEgetOptDB = New Global.System.Data.DataColumn("EavgiftEgetOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEavgiftEgetOptDB)
            Me.columnEavgiftEne21OptDB = New Global.System.Data.DataColumn("EavgiftEne21OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEavgiftEne21OptDB)
            Me.columnEavgiftEne22OptDB = New Global.System.Data.DataColumn("EavgiftEne22OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEavgiftEne22OptDB)
            Me.columnPostindex = New Global.System.Data.DataColumn("Postindex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostindex)
            Me.columnEffektAvgiftSDB = New Global.System.Data.DataColumn("EffektAvgiftSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektAvgiftSDB)
            Me.columnEffektKostSDB = New Global.System.Data.DataColumn("EffektKostSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektKostSDB)
            Me.columnFastAvgiftSDB = New Global.System.Data.DataColumn("FastAvgiftSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastAvgiftSDB)
            Me.columnFastAvgiftGasSDB = New Global.System.Data.DataColumn("FastAvgiftGasSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastAvgiftGasSDB)
            Me.columnFastAvgiftElSDB = New Global.System.Data.DataColumn("FastAvgiftElSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastAvgiftElSDB)
            Me.columnEavgiftEgetSDB = New Global.System.Data.DataColumn("EavgiftEgetSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEavgiftEgetSDB)
            Me.columnOljekostSDB = New Global.System.Data.DataColumn("OljekostSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOljekostSDB)
            Me.columnEnergiavgiftM1SDB = New Global.System.Data.DataColumn("EnergiavgiftM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM1SDB)
            Me.columnEnergiavgiftM2SDB = New Global.System.Data.DataColumn("EnergiavgiftM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM2SDB)
            Me.columnEnergiavgiftM3SDB = New Global.System.Data.DataColumn("EnergiavgiftM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM3SDB)
            Me.columnEnergiavgiftM4SDB = New Global.System.Data.DataColumn("EnergiavgiftM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM4SDB)
            Me.columnEnergiavgiftM5SDB = New Global.System.Data.DataColumn("EnergiavgiftM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM5SDB)
            Me.columnEnergiavgiftM6SDB = New Global.System.Data.DataColumn("EnergiavgiftM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM6SDB)
            Me.columnEnergiavgiftM7SDB = New Global.System.Data.DataColumn("EnergiavgiftM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM7SDB)
            Me.columnEnergiavgiftM8SDB = New Global.System.Data.DataColumn("EnergiavgiftM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM8SDB)
            Me.columnEnergiavgiftM9SDB = New Global.System.Data.DataColumn("EnergiavgiftM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM9SDB)
            Me.columnEnergiavgiftM10SDB = New Global.System.Data.DataColumn("EnergiavgiftM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM10SDB)
            Me.columnEnergiavgiftM11SDB = New Global.System.Data.DataColumn("EnergiavgiftM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM11SDB)
            Me.columnEnergiavgiftM12SDB = New Global.System.Data.DataColumn("EnergiavgiftM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiavgiftM12SDB)
            Me.columnFlodesavgiftM1SDB = New Global.System.Data.DataColumn("FlodesavgiftM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM1SDB)
            Me.columnFlodesavgiftM2SDB = New Global.System.Data.DataColumn("FlodesavgiftM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM2SDB)
            Me.columnFlodesavgiftM3SDB = New Global.System.Data.DataColumn("FlodesavgiftM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM3SDB)
            Me.columnFlodesavgiftM4SDB = New Global.System.Data.DataColumn("FlodesavgiftM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM4SDB)
            Me.columnFlodesavgiftM5SDB = New Global.System.Data.DataColumn("FlodesavgiftM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM5SDB)
            Me.columnFlodesavgiftM6SDB = New Global.System.Data.DataColumn("FlodesavgiftM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM6SDB)
            Me.columnFlodesavgiftM7SDB = New Global.System.Data.DataColumn("FlodesavgiftM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM7SDB)
            Me.columnFlodesavgiftM8SDB = New Global.System.Data.DataColumn("FlodesavgiftM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM8SDB)
            Me.columnFlodesavgiftM9SDB = New Global.System.Data.DataColumn("FlodesavgiftM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM9SDB)
            Me.columnFlodesavgiftM10SDB = New Global.System.Data.DataColumn("FlodesavgiftM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM10SDB)
            Me.columnFlodesavgiftM11SDB = New Global.System.Data.DataColumn("FlodesavgiftM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM11SDB)
            Me.columnFlodesavgiftM12SDB = New Global.System.Data.DataColumn("FlodesavgiftM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlodesavgiftM12SDB)
            Me.columnElLogTidM1SDB = New Global.System.Data.DataColumn("ElLogTidM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM1SDB)
            Me.columnElLogTidM2SDB = New Global.System.Data.DataColumn("ElLogTidM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM2SDB)
            Me.columnElLogTidM3SDB = New Global.System.Data.DataColumn("ElLogTidM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM3SDB)
            Me.columnElLogTidM4SDB = New Global.System.Data.DataColumn("ElLogTidM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM4SDB)
            Me.columnElLogTidM5SDB = New Global.System.Data.DataColumn("ElLogTidM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM5SDB)
            Me.columnElLogTidM6SDB = New Global.System.Data.DataColumn("ElLogTidM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM6SDB)
            Me.columnElLogTidM7SDB = New Global.System.Data.DataColumn("ElLogTidM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM7SDB)
            Me.columnElLogTidM8SDB = New Global.System.Data.DataColumn("ElLogTidM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM8SDB)
            Me.columnElLogTidM9SDB = New Global.System.Data.DataColumn("ElLogTidM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM9SDB)
            Me.columnElLogTidM10SDB = New Global.System.Data.DataColumn("ElLogTidM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM10SDB)
            Me.columnElLogTidM11SDB = New Global.System.Data.DataColumn("ElLogTidM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM11SDB)
            Me.columnElLogTidM12SDB = New Global.System.Data.DataColumn("ElLogTidM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogTidM12SDB)
            Me.columnElLogAvgiftM1SDB = New Global.System.Data.DataColumn("ElLogAvgiftM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM1SDB)
            Me.columnElLogAvgiftM2SDB = New Global.System.Data.DataColumn("ElLogAvgiftM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM2SDB)
            Me.columnElLogAvgiftM3SDB = New Global.System.Data.DataColumn("ElLogAvgiftM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM3SDB)
            Me.columnElLogAvgiftM4SDB = New Global.System.Data.DataColumn("ElLogAvgiftM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM4SDB)
            Me.columnElLogAvgiftM5SDB = New Global.System.Data.DataColumn("ElLogAvgiftM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM5SDB)
            Me.columnElLogAvgiftM6SDB = New Global.System.Data.DataColumn("ElLogAvgiftM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM6SDB)
            Me.columnElLogAvgiftM7SDB = New Global.System.Data.DataColumn("ElLogAvgiftM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM7SDB)
            Me.columnElLogAvgiftM8SDB = New Global.System.Data.DataColumn("ElLogAvgiftM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM8SDB)
            Me.columnElLogAvgiftM9SDB = New Global.System.Data.DataColumn("ElLogAvgiftM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM9SDB)
            Me.columnElLogAvgiftM10SDB = New Global.System.Data.DataColumn("ElLogAvgiftM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM10SDB)
            Me.columnElLogAvgiftM11SDB = New Global.System.Data.DataColumn("ElLogAvgiftM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM11SDB)
            Me.columnElLogAvgiftM12SDB = New Global.System.Data.DataColumn("ElLogAvgiftM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElLogAvgiftM12SDB)
            Me.columnElHogAvgiftM1SDB = New Global.System.Data.DataColumn("ElHogAvgiftM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM1SDB)
            Me.columnElHogAvgiftM2SDB = New Global.System.Data.DataColumn("ElHogAvgiftM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM2SDB)
            Me.columnElHogAvgiftM3SDB = New Global.System.Data.DataColumn("ElHogAvgiftM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM3SDB)
            Me.columnElHogAvgiftM4SDB = New Global.System.Data.DataColumn("ElHogAvgiftM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM4SDB)
            Me.columnElHogAvgiftM5SDB = New Global.System.Data.DataColumn("ElHogAvgiftM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM5SDB)
            Me.columnElHogAvgiftM6SDB = New Global.System.Data.DataColumn("ElHogAvgiftM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM6SDB)
            Me.columnElHogAvgiftM7SDB = New Global.System.Data.DataColumn("ElHogAvgiftM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM7SDB)
            Me.columnElHogAvgiftM8SDB = New Global.System.Data.DataColumn("ElHogAvgiftM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM8SDB)
            Me.columnElHogAvgiftM9SDB = New Global.System.Data.DataColumn("ElHogAvgiftM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM9SDB)
            Me.columnElHogAvgiftM10SDB = New Global.System.Data.DataColumn("ElHogAvgiftM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM10SDB)
            Me.columnElHogAvgiftM11SDB = New Global.System.Data.DataColumn("ElHogAvgiftM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM11SDB)
            Me.columnElHogAvgiftM12SDB = New Global.System.Data.DataColumn("ElHogAvgiftM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElHogAvgiftM12SDB)
            Me.columnEffektavgiftFJVM1SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM1SDB)
            Me.columnEffektavgiftFJVM2SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM2SDB)
            Me.columnEffektavgiftFJVM3SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM3SDB)
            Me.columnEffektavgiftFJVM4SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM4SDB)
            Me.columnEffektavgiftFJVM5SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM5SDB)
            Me.columnEffektavgiftFJVM6SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM6SDB)
            Me.columnEffektavgiftFJVM7SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM7SDB)
            Me.columnEffektavgiftFJVM8SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM8SDB)
            Me.columnEffektavgiftFJVM9SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM9SDB)
            Me.columnEffektavgiftFJVM10SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM10SDB)
            Me.columnEffektavgiftFJVM11SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM11SDB)
            Me.columnEffektavgiftFJVM12SDB = New Global.System.Data.DataColumn("EffektavgiftFJVM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektavgiftFJVM12SDB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostindex}, true))
            Me.columnPostindex.AutoIncrement = true
            Me.columnPostindex.AutoIncrementSeed = -1
            Me.columnPostindex.AutoIncrementStep = -1
            Me.columnPostindex.AllowDBNull = false
            Me.columnPostindex.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEnergitaxaRow() As EnergitaxaRow
            Dim rowEnergitaxaRow As EnergitaxaRow = CType(Me.NewRow,EnergitaxaRow)
            Return rowEnergitaxaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EnergitaxaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EnergitaxaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EnergitaxaRowChangedEvent) Is Nothing) Then
                RaiseEvent EnergitaxaRowChanged(Me, New EnergitaxaRowChangeEvent(CType(e.Row,EnergitaxaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EnergitaxaRowChangingEvent) Is Nothing) Then
                RaiseEvent EnergitaxaRowChanging(Me, New EnergitaxaRowChangeEvent(CType(e.Row,EnergitaxaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EnergitaxaRowDeletedEvent) Is Nothing) Then
                RaiseEvent EnergitaxaRowDeleted(Me, New EnergitaxaRowChangeEvent(CType(e.Row,EnergitaxaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EnergitaxaRowDeletingEvent) Is Nothing) Then
                RaiseEvent EnergitaxaRowDeleting(Me, New EnergitaxaRowChangeEvent(CType(e.Row,EnergitaxaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEnergitaxaRow(ByVal row As EnergitaxaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As EnDS = New EnDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EnergitaxaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
