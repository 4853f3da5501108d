Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnergitaxaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EnergitaxaRow)
        
        Private columnEavgiftBerOptDB As Global.System.Data.DataColumn
        
        Private columnEavgiftEgetOptDB As Global.System.Data.DataColumn
        
        Private columnEavgiftEne21OptDB As Global.System.Data.DataColumn
        
        Private columnEavgiftEne22OptDB As Global.System.Data.DataColumn
        
        Private columnPostindex As Global.System.Data.DataColumn
        
        Private columnEffektAvgiftSDB As Global.System.Data.DataColumn
        
        Private columnEffektKostSDB As Global.System.Data.DataColumn
        
        Private columnFastAvgiftSDB As Global.System.Data.DataColumn
        
        Private columnFastAvgiftGasSDB As Global.System.Data.DataColumn
        
        Private columnFastAvgiftElSDB As Global.System.Data.DataColumn
        
        Private columnEavgiftEgetSDB As Global.System.Data.DataColumn
        
        Private columnOljekostSDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM1SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM2SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM3SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM4SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM5SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM6SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM7SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM8SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM9SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM10SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM11SDB As Global.System.Data.DataColumn
        
        Private columnEnergiavgiftM12SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM1SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM2SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM3SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM4SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM5SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM6SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM7SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM8SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM9SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM10SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM11SDB As Global.System.Data.DataColumn
        
        Private columnFlodesavgiftM12SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM1SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM2SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM3SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM4SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM5SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM6SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM7SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM8SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM9SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM10SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM11SDB As Global.System.Data.DataColumn
        
        Private columnElLogTidM12SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM1SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM2SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM3SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM4SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM5SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM6SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM7SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM8SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM9SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM10SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM11SDB As Global.System.Data.DataColumn
        
        Private columnElLogAvgiftM12SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM1SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM2SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM3SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM4SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM5SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM6SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM7SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM8SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM9SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM10SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM11SDB As Global.System.Data.DataColumn
        
        Private columnElHogAvgiftM12SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM1SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM2SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM3SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM4SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM5SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM6SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM7SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM8SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM9SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM10SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM11SDB As Global.System.Data.DataColumn
        
        Private columnEffektavgiftFJVM12SDB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEnergitaxaRow( _
                    ByVal EavgiftBerOptDB As Boolean,  _
                    ByVal EavgiftEgetOptDB As Boolean,  _
                    ByVal EavgiftEne21OptDB As Boolean,  _
                    ByVal EavgiftEne22OptDB As Boolean,  _
                    ByVal EffektAvgiftSDB As Double,  _
                    ByVal EffektKostSDB As Double,  _
                    ByVal FastAvgiftSDB As Double,  _
                    ByVal FastAvgiftGasSDB As Double,  _
                    ByVal FastAvgiftElSDB As Double,  _
                    ByVal EavgiftEgetSDB As Double,  _
                    ByVal OljekostSDB As Double,  _
                    ByVal EnergiavgiftM1SDB As Double,  _
                    ByVal EnergiavgiftM2SDB As Double,  _
                    ByVal EnergiavgiftM3SDB As Double,  _
                    ByVal EnergiavgiftM4SDB As Double,  _
                    ByVal EnergiavgiftM5SDB As Double,  _
                    ByVal EnergiavgiftM6SDB As Double,  _
                    ByVal EnergiavgiftM7SDB As Double,  _
                    ByVal EnergiavgiftM8SDB As Double,  _
                    ByVal EnergiavgiftM9SDB As Double,  _
                    ByVal EnergiavgiftM10SDB As Double,  _
                    ByVal EnergiavgiftM11SDB As Double,  _
                    ByVal EnergiavgiftM12SDB As Double,  _
                    ByVal FlodesavgiftM1SDB As Double,  _
                    ByVal FlodesavgiftM2SDB As Double,  _
                    ByVal FlodesavgiftM3SDB As Double,  _
                    ByVal FlodesavgiftM4SDB As Double,  _
                    ByVal FlodesavgiftM5SDB As Double,  _
                    ByVal FlodesavgiftM6SDB As Double,  _
                    ByVal FlodesavgiftM7SDB As Double,  _
                    ByVal FlodesavgiftM8SDB As Double,  _
                    ByVal FlodesavgiftM9SDB As Double,  _
                    ByVal FlodesavgiftM10SDB As Double,  _
                    ByVal FlodesavgiftM11SDB As Double,  _
                    ByVal FlodesavgiftM12SDB As Double,  _
                    ByVal ElLogTidM1SDB As Double,  _
                    ByVal ElLogTidM2SDB As Double,  _
                    ByVal ElLogTidM3SDB As Double,  _
                    ByVal ElLogTidM4SDB As Double,  _
                    ByVal ElLogTidM5SDB As Double,  _
                    ByVal ElLogTidM6SDB As Double,  _
                    ByVal ElLogTidM7SDB As Double,  _
                    ByVal ElLogTidM8SDB As Double,  _
                    ByVal ElLogTidM9SDB As Double,  _
                    ByVal ElLogTidM10SDB As Double,  _
                    ByVal ElLogTidM11SDB As Double,  _
                    ByVal ElLogTidM12SDB As Double,  _
                    ByVal ElLogAvgiftM1SDB As Double,  _
                    ByVal ElLogAvgiftM2SDB As Double,  _
                    ByVal ElLogAvgiftM3SDB As Double,  _
                    ByVal ElLogAvgiftM4SDB As Double,  _
                    ByVal ElLogAvgiftM5SDB As Double,  _
                    ByVal ElLogAvgiftM6SDB As Double,  _
                    ByVal ElLogAvgiftM7SDB As Double,  _
                    ByVal ElLogAvgiftM8SDB As Double,  _
                    ByVal ElLogAvgiftM9SDB As Double,  _
                    ByVal ElLogAvgiftM10SDB As Double,  _
                    ByVal ElLogAvgiftM11SDB As Double,  _
                    ByVal ElLogAvgiftM12SDB As Double,  _
                    ByVal ElHogAvgiftM1SDB As Double,  _
                    ByVal ElHogAvgiftM2SDB As Double,  _
                    ByVal ElHogAvgiftM3SDB As Double,  _
                    ByVal ElHogAvgiftM4SDB As Double,  _
                    ByVal ElHogAvgiftM5SDB As Double,  _
                    ByVal ElHogAvgiftM6SDB As Double,  _
                    ByVal ElHogAvgiftM7SDB As Double,  _
                    ByVal ElHogAvgiftM8SDB As Double,  _
                    ByVal ElHogAvgiftM9SDB As Double,  _
                    ByVal ElHogAvgiftM10SDB As Double,  _
                    ByVal ElHogAvgiftM11SDB As Double,  _
                    ByVal ElHogAvgiftM12SDB As Double,  _
                    ByVal EffektavgiftFJVM1SDB As Double,  _
                    ByVal EffektavgiftFJVM2SDB As Double,  _
                    ByVal EffektavgiftFJVM3SDB As Double,  _
                    ByVal EffektavgiftFJVM4SDB As Double,  _
                    ByVal EffektavgiftFJVM5SDB As Double,  _
                    ByVal EffektavgiftFJVM6SDB As Double,  _
                    ByVal EffektavgiftFJVM7SDB As Double,  _
                    ByVal EffektavgiftFJVM8SDB As Double,  _
                    ByVal EffektavgiftFJVM9SDB As Double,  _
                    ByVal EffektavgiftFJVM10SDB As Double,  _
                    ByVal EffektavgiftFJVM11SDB As Double,  _
                    ByVal EffektavgiftFJVM12SDB As Double) As EnergitaxaRow
            Dim rowEnergitaxaRow As EnergitaxaRow = CType(Me.NewRow,EnergitaxaRow)
            Dim columnValuesArray() As Object = New Object() {EavgiftBerOptDB, EavgiftEgetOptDB, EavgiftEne21OptDB, EavgiftEne22OptDB, Nothing, EffektAvgiftSDB, EffektKostSDB, FastAvgiftSDB, FastAvgiftGasSDB, FastAvgiftElSDB, EavgiftEgetSDB, OljekostSDB, EnergiavgiftM1SDB, EnergiavgiftM2SDB, EnergiavgiftM3SDB, EnergiavgiftM4SDB, EnergiavgiftM5SDB, EnergiavgiftM6SDB, EnergiavgiftM7SDB, EnergiavgiftM8SDB, EnergiavgiftM9SDB, EnergiavgiftM10SDB, EnergiavgiftM11SDB, EnergiavgiftM12SDB, FlodesavgiftM1SDB, FlodesavgiftM2SDB, FlodesavgiftM3SDB, FlodesavgiftM4SDB, FlodesavgiftM5SDB, FlodesavgiftM6SDB, FlodesavgiftM7SDB, FlodesavgiftM8SDB, FlodesavgiftM9SDB, FlodesavgiftM10SDB, FlodesavgiftM11SDB, FlodesavgiftM12SDB, ElLogTidM1SDB, ElLogTidM2SDB, ElLogTidM3SDB, ElLogTidM4SDB, ElLogTidM5SDB, ElLogTidM6SDB, ElLogTidM7SDB, ElLogTidM8SDB, ElLogTidM9SDB, ElLogTidM10SDB, ElLogTidM11SDB, ElLogTidM12SDB, ElLogAvgiftM1SDB, ElLogAvgiftM2SDB, ElLogAvgiftM3SDB, ElLogAvgiftM4SDB, ElLogAvgiftM5SDB, ElLogAvgiftM6SDB, ElLogAvgiftM7SDB, ElLogAvgiftM8SDB, ElLogAvgiftM9SDB, ElLogAvgiftM10SDB, ElLogAvgiftM11SDB, ElLogAvgiftM12SDB, ElHogAvgiftM1SDB, ElHogAvgiftM2SDB, ElHogAvgiftM3SDB, ElHogAvgiftM4SDB, ElHogAvgiftM5SDB, ElHogAvgiftM6SDB, ElHogAvgiftM7SDB, ElHogAvgiftM8SDB, ElHogAvgiftM9SDB, ElHogAvgiftM10SDB, ElHogAvgiftM11SDB, ElHogAvgiftM12SDB, EffektavgiftFJVM1SDB, EffektavgiftFJVM2SDB, EffektavgiftFJVM3SDB, EffektavgiftFJVM4SDB, EffektavgiftFJVM5SDB, EffektavgiftFJVM6SDB, EffektavgiftFJVM7SDB, EffektavgiftFJVM8SDB, EffektavgiftFJVM9SDB, EffektavgiftFJVM10SDB, EffektavgiftFJVM11SDB, EffektavgiftFJVM12SDB}
            rowEnergitaxaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEnergitaxaRow)
            Return rowEnergitaxaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPostindex(ByVal Postindex As Integer) As EnergitaxaRow
            Return CType(Me.Rows.Find(New Object() {Postindex}),EnergitaxaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EnergitaxaDataTable = CType(MyBase.Clone,EnergitaxaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EnergitaxaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEavgiftBerOptDB = MyBase.Columns("EavgiftBerOptDB")
            Me.columnEavgiftEgetOptDB = MyBase.Columns("EavgiftEgetOptDB")
            Me.columnEavgiftEne21OptDB = MyBase.Columns("EavgiftEne21OptDB")
            Me.columnEavgiftEne22OptDB = MyBase.Columns("EavgiftEne22OptDB")
            Me.columnPostindex = MyBase.Columns("Postindex")
            Me.columnEffektAvgiftSDB = MyBase.Columns("EffektAvgiftSDB")
            Me.columnEffektKostSDB = MyBase.Columns("EffektKostSDB")
            Me.columnFastAvgiftSDB = MyBase.Columns("FastAvgiftSDB")
            Me.columnFastAvgiftGasSDB = MyBase.Columns("FastAvgiftGasSDB")
            Me.columnFastAvgiftElSDB = MyBase.Columns("FastAvgiftElSDB")
            Me.columnEavgiftEgetSDB = MyBase.Columns("EavgiftEgetSDB")
            Me.columnOljekostSDB = MyBase.Columns("OljekostSDB")
            Me.columnEnergiavgiftM1SDB = MyBase.Columns("EnergiavgiftM1SDB")
            Me.columnEnergiavgiftM2SDB = MyBase.Columns("EnergiavgiftM2SDB")
            Me.columnEnergiavgiftM3SDB = MyBase.Columns("EnergiavgiftM3SDB")
            Me.columnEnergiavgiftM4SDB = MyBase.Columns("EnergiavgiftM4SDB")
            Me.columnEnergiavgiftM5SDB = MyBase.Columns("EnergiavgiftM5SDB")
            Me.columnEnergiavgiftM6SDB = MyBase.Columns("EnergiavgiftM6SDB")
            Me.columnEnergiavgiftM7SDB = MyBase.Columns("EnergiavgiftM7SDB")
            Me.columnEnergiavgiftM8SDB = MyBase.Columns("EnergiavgiftM8SDB")
            Me.columnEnergiavgiftM9SDB = MyBase.Columns("EnergiavgiftM9SDB")
            Me.columnEnergiavgiftM10SDB = MyBase.Columns("EnergiavgiftM10SDB")
            Me.columnEnergiavgiftM11SDB = MyBase.Columns("EnergiavgiftM11SDB")
            Me.columnEnergiavgiftM12SDB = MyBase.Columns("EnergiavgiftM12SDB")
            Me.columnFlodesavgiftM1SDB = MyBase.Columns("FlodesavgiftM1SDB")
            Me.columnFlodesavgiftM2SDB = MyBase.Columns("FlodesavgiftM2SDB")
            Me.columnFlodesavgiftM3SDB = MyBase.Columns("FlodesavgiftM3SDB")
            Me.columnFlodesavgiftM4SDB = MyBase.Columns("FlodesavgiftM4SDB")
            Me.columnFlodesavgiftM5SDB = MyBase.Columns("FlodesavgiftM5SDB")
            Me.columnFlodesavgiftM6SDB = MyBase.Columns("FlodesavgiftM6SDB")
            Me.columnFlodesavgiftM7SDB = MyBase.Columns("FlodesavgiftM7SDB")
            Me.columnFlodesavgiftM8SDB = MyBase.Columns("FlodesavgiftM8SDB")
            Me.columnFlodesavgiftM9SDB = MyBase.Columns("FlodesavgiftM9SDB")
            Me.columnFlodesavgiftM10SDB = MyBase.Columns("FlodesavgiftM10SDB")
            Me.columnFlodesavgiftM11SDB = MyBase.Columns("FlodesavgiftM11SDB")
            Me.columnFlodesavgiftM12SDB = MyBase.Columns("FlodesavgiftM12SDB")
            Me.columnElLogTidM1SDB = MyBase.Columns("ElLogTidM1SDB")
            Me.columnElLogTidM2SDB = MyBase.Columns("ElLogTidM2SDB")
            Me.columnElLogTidM3SDB = MyBase.Columns("ElLogTidM3SDB")
            Me.columnElLogTidM4SDB = MyBase.Columns("ElLogTidM4SDB")
            Me.columnElLogTidM5SDB = MyBase.Columns("ElLogTidM5SDB")
            Me.columnElLogTidM6SDB = MyBase.Columns("ElLogTidM6SDB")
            Me.columnElLogTidM7SDB = MyBase.Columns("ElLogTidM7SDB")
            Me.columnElLogTidM8SDB = MyBase.Columns("ElLogTidM8SDB")
            Me.columnElLogTidM9SDB = MyBase.Columns("ElLogTidM9SDB")
            Me.columnElLogTidM10SDB = MyBase.Columns("ElLogTidM10SDB")
            Me.columnElLogTidM11SDB = MyBase.Columns("ElLogTidM11SDB")
            Me.columnElLogTidM12SDB = MyBase.Columns("ElLogTidM12SDB")
            Me.columnElLogAvgiftM1SDB = MyBase.Columns("ElLogAvgiftM1SDB")
            Me.columnElLogAvgiftM2SDB = MyBase.Columns("ElLogAvgiftM2SDB")
            Me.columnElLogAvgiftM3SDB = MyBase.Columns("ElLogAvgiftM3SDB")
            Me.columnElLogAvgiftM4SDB = MyBase.Columns("ElLogAvgiftM4SDB")
            Me.columnElLogAvgiftM5SDB = MyBase.Columns("ElLogAvgiftM5SDB")
            Me.columnElLogAvgiftM6SDB = MyBase.Columns("ElLogAvgiftM6SDB")
            Me.columnElLogAvgiftM7SDB = MyBase.Columns("ElLogAvgiftM7SDB")
            Me.columnElLogAvgiftM8SDB = MyBase.Columns("ElLogAvgiftM8SDB")
            Me.columnElLogAvgiftM9SDB = MyBase.Columns("ElLogAvgiftM9SDB")
            Me.columnElLogAvgiftM10SDB = MyBase.Columns("ElLogAvgiftM10SDB")
            Me.columnElLogAvgiftM11SDB = MyBase.Columns("ElLogAvgiftM11SDB")
            Me.columnElLogAvgiftM12SDB = MyBase.Columns("ElLogAvgiftM12SDB")
            Me.columnElHogAvgiftM1SDB = MyBase.Columns("ElHogAvgiftM1SDB")
            Me.columnElHogAvgiftM2SDB = MyBase.Columns("ElHogAvgiftM2SDB")
            Me.columnElHogAvgiftM3SDB = MyBase.Columns("ElHogAvgiftM3SDB")
            Me.columnElHogAvgiftM4SDB = MyBase.Columns("ElHogAvgiftM4SDB")
            Me.columnElHogAvgiftM5SDB = MyBase.Columns("ElHogAvgiftM5SDB")
            Me.columnElHogAvgiftM6SDB = MyBase.Columns("ElHogAvgiftM6SDB")
            Me.columnElHogAvgiftM7SDB = MyBase.Columns("ElHogAvgiftM7SDB")
            Me.columnElHogAvgiftM8SDB = MyBase.Columns("ElHogAvgiftM8SDB")
            Me.columnElHogAvgiftM9SDB = MyBase.Columns("ElHogAvgiftM9SDB")
            Me.columnElHogAvgiftM10SDB = MyBase.Columns("ElHogAvgiftM10SDB")
            Me.columnElHogAvgiftM11SDB = MyBase.Columns("ElHogAvgiftM11SDB")
            Me.columnElHogAvgiftM12SDB = MyBase.Columns("ElHogAvgiftM12SDB")
            Me.columnEffektavgiftFJVM1SDB = MyBase.Columns("EffektavgiftFJVM1SDB")
            Me.columnEffektavgiftFJVM2SDB = MyBase.Columns("EffektavgiftFJVM2SDB")
            Me.columnEffektavgiftFJVM3SDB = MyBase.Columns("EffektavgiftFJVM3SDB")
            Me.columnEffektavgiftFJVM4SDB = MyBase.Columns("EffektavgiftFJVM4SDB")
            Me.columnEffektavgiftFJVM5SDB = MyBase.Columns("EffektavgiftFJVM5SDB")
            Me.columnEffektavgiftFJVM6SDB = MyBase.Columns("EffektavgiftFJVM6SDB")
            Me.columnEffektavgiftFJVM7SDB = MyBase.Columns("EffektavgiftFJVM7SDB")
            Me.columnEffektavgiftFJVM8SDB = MyBase.Columns("EffektavgiftFJVM8SDB")
            Me.columnEffektavgiftFJVM9SDB = MyBase.Columns("EffektavgiftFJVM9SDB")
            Me.columnEffektavgiftFJVM10SDB = MyBase.Columns("EffektavgiftFJVM10SDB")
            Me.columnEffektavgiftFJVM11SDB = MyBase.Columns("EffektavgiftFJVM11SDB")
            Me.columnEffektavgiftFJVM12SDB = MyBase.Columns("EffektavgiftFJVM12SDB")
        End Sub
        
    End Class
    
End Class
