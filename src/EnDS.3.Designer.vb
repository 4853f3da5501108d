Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjdataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjdataRow)
        
        Private columnPostindex As Global.System.Data.DataColumn
        
        Private columnFlaggaAvanceratBooleanDB As Global.System.Data.DataColumn
        
        Private columnEgnavardenFlaggaBooleanDB As Global.System.Data.DataColumn
        
        Private columnEgnavardenFlaggaTaxorBooleanDB As Global.System.Data.DataColumn
        
        Private columnDat1DateDB As Global.System.Data.DataColumn
        
        Private columnDat2DateDB As Global.System.Data.DataColumn
        
        Private columnEnergitypDB As Global.System.Data.DataColumn
        
        Private columnOrtDB As Global.System.Data.DataColumn
        
        Private columnUtedimSDB As Global.System.Data.DataColumn
        
        Private columnByggnadArValjSDB As Global.System.Data.DataColumn
        
        Private columnEnergivSDB As Global.System.Data.DataColumn
        
        Private columnUtemedelSDB As Global.System.Data.DataColumn
        
        Private columnInnetemperaturSDB As Global.System.Data.DataColumn
        
        Private columnVVAndelSDB As Global.System.Data.DataColumn
        
        Private columnDTVVSDB As Global.System.Data.DataColumn
        
        Private columnVVOptDB As Global.System.Data.DataColumn
        
        Private columnKVOptDB As Global.System.Data.DataColumn
        
        Private columnVPCOPSDB As Global.System.Data.DataColumn
        
        Private columnPannaVSDB As Global.System.Data.DataColumn
        
        Private columnEffektAvgiftSDB As Global.System.Data.DataColumn
        
        Private columnFlode2NSDB As Global.System.Data.DataColumn
        
        Private columnFlode1NSDB As Global.System.Data.DataColumn
        
        Private columnEnergi2NSDB As Global.System.Data.DataColumn
        
        Private columnEnergi1NSDB As Global.System.Data.DataColumn
        
        Private columnBorrlangdTot As Global.System.Data.DataColumn
        
        Private columnBorrhalAntal As Global.System.Data.DataColumn
        
        Private columnVarmeledn As Global.System.Data.DataColumn
        
        Private columnBorrhAvst As Global.System.Data.DataColumn
        
        Private columnBhBergartValjDB As Global.System.Data.DataColumn
        
        Private columnBhVarmeledSDB As Global.System.Data.DataColumn
        
        Private columnBhMarkTempSDB As Global.System.Data.DataColumn
        
        Private columnBhKBFlodeSDB As Global.System.Data.DataColumn
        
        Private columnBhLangdSDB As Global.System.Data.DataColumn
        
        Private columnBhLangdEjAktSDB As Global.System.Data.DataColumn
        
        Private columnBhKollektorValjDB As Global.System.Data.DataColumn
        
        Private columnBhKBValjDB As Global.System.Data.DataColumn
        
        Private columnBhKBMangdSDB As Global.System.Data.DataColumn
        
        Private columnBhBorrhalValjDB As Global.System.Data.DataColumn
        
        Private columnBhKBAvstRorSDB As Global.System.Data.DataColumn
        
        Private columnBhVarmeledVattenSDB As Global.System.Data.DataColumn
        
        Private columnBhTidValjSDB As Global.System.Data.DataColumn
        
        Private columnBhBorrhalAntalSDB As Global.System.Data.DataColumn
        
        Private columnBhKBPumpVerknSDB As Global.System.Data.DataColumn
        
        Private columnBhKBPumpEffektSDB As Global.System.Data.DataColumn
        
        Private columnBhKBTryckfallOvrigtSDB As Global.System.Data.DataColumn
        
        Private columnBhRorGemDNValjDB As Global.System.Data.DataColumn
        
        Private columnBhRorLangdGemSDB As Global.System.Data.DataColumn
        
        Private columnBOASDB As Global.System.Data.DataColumn
        
        Private columnprojSDB As Global.System.Data.DataColumn
        
        Private columnobjektSDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM1SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM2SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM3SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM4SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM5SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM6SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM7SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM8SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM9SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM10SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM11SDB As Global.System.Data.DataColumn
        
        Private columnPannaVerknM12SDB As Global.System.Data.DataColumn
        
        Private columnVV1 As Global.System.Data.DataColumn
        
        Private columnVV2 As Global.System.Data.DataColumn
        
        Private columnVV3 As Global.System.Data.DataColumn
        
        Private columnVV4 As Global.System.Data.DataColumn
        
        Private columnVV5 As Global.System.Data.DataColumn
        
        Private columnVV6 As Global.System.Data.DataColumn
        
        Private columnVV7 As Global.System.Data.DataColumn
        
        Private columnVV8 As Global.System.Data.DataColumn
        
        Private columnVV9 As Global.System.Data.DataColumn
        
        Private columnVV10 As Global.System.Data.DataColumn
        
        Private columnVV11 As Global.System.Data.DataColumn
        
        Private columnVV12 As Global.System.Data.DataColumn
        
        Private columnVPQ1PerDB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VV9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVV9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VV10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVV10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VV11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVV11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VV12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVV12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VPQ1PerDBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVPQ1PerDB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjdataRow
            Get
                Return CType(Me.Rows(index),ProjdataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjdataRowChanging As ProjdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjdataRowChanged As ProjdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjdataRowDeleting As ProjdataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjdataRowDeleted As ProjdataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjdataRow(ByVal row As ProjdataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjdataRow( _
                    ByVal FlaggaAvanceratBooleanDB As Boolean,  _
                    ByVal EgnavardenFlaggaBooleanDB As Boolean,  _
                    ByVal EgnavardenFlaggaTaxorBooleanDB As Boolean,  _
                    ByVal Dat1DateDB As Date,  _
                    ByVal Dat2DateDB As Date,  _
                    ByVal EnergitypDB As Integer,  _
                    ByVal OrtDB As Integer,  _
                    ByVal UtedimSDB As Integer,  _
                    ByVal ByggnadArValjSDB As Integer,  _
                    ByVal EnergivSDB As Double,  _
                    ByVal UtemedelSDB As Double,  _
                    ByVal InnetemperaturSDB As Double,  _
                    ByVal VVAndelSDB As Double,  _
                    ByVal DTVVSDB As Double,  _
                    ByVal VVOptDB As Boolean,  _
                    ByVal KVOptDB As Boolean,  _
                    ByVal VPCOPSDB As Double,  _
                    ByVal PannaVSDB As Double,  _
                    ByVal EffektAvgiftSDB As Double,  _
                    ByVal Flode2NSDB As Double,  _
                    ByVal Flode1NSDB As Double,  _
                    ByVal Energi2NSDB As Double,  _
                    ByVal Energi1NSDB As Double,  _
                    ByVal BorrlangdTot As Double,  _
                    ByVal BorrhalAntal As Double,  _
                    ByVal Varmeledn As Double,  _
                    ByVal BorrhAvst As Double,  _
                    ByVal BhBergartValjDB As Integer,  _
                    ByVal BhVarmeledSDB As Double,  _
                    ByVal BhMarkTempSDB As Double,  _
                    ByVal BhKBFlodeSDB As Double,  _
                    ByVal BhLangdSDB As Double,  _
                    ByVal BhLangdEjAktSDB As Double,  _
                    ByVal BhKollektorValjDB As Integer,  _
                    ByVal BhKBValjDB As Integer,  _
                    ByVal BhKBMangdSDB As Double,  _
                    ByVal BhBorrhalValjDB As Integer,  _
                    ByVal BhKBAvstRorSDB As Double,  _
                    ByVal BhVarmeledVattenSDB As Double,  _
                    ByVal BhTidValjSDB As Integer,  _
                    ByVal BhBorrhalAntalSDB As Short,  _
                    ByVal BhKBPumpVerknSDB As Double,  _
                    ByVal BhKBPumpEffektSDB As Double,  _
                    ByVal BhKBTryckfallOvrigtSDB As Double,  _
                    ByVal BhRorGemDNValjDB As Integer,  _
                    ByVal BhRorLangdGemSDB As Double,  _
                    ByVal BOASDB As Double,  _
                    ByVal projSDB As String,  _
                    ByVal objektSDB As String,  _
                    ByVal PannaVerknM1SDB As Double,  _
                    ByVal PannaVerknM2SDB As Double,  _
                    ByVal PannaVerknM3SDB As Double,  _
                    ByVal PannaVerknM4SDB As Double,  _
                    ByVal PannaVerknM5SDB As Double,  _
                    ByVal PannaVerknM6SDB As Double,  _
                    ByVal PannaVerknM7SDB As Double,  _
                    ByVal PannaVerknM8SDB As Double,  _
                    ByVal PannaVerknM9SDB As Double,  _
                    ByVal PannaVerknM10SDB As Double,  _
                    ByVal PannaVerknM11SDB As Double,  _
                    ByVal PannaVerknM12SDB As Double,  _
                    ByVal VV1 As Double,  _
                    ByVal VV2 As Double,  _
                    ByVal VV3 As Double,  _
                    ByVal VV4 As Double,  _
                    ByVal VV5 As Double,  _
                    ByVal VV6 As Double,  _
                    ByVal VV7 As Double,  _
                    ByVal VV8 As Double,  _
                    ByVal VV9 As Double,  _
                    ByVal VV10 As Double,  _
                    ByVal VV11 As Double,  _
                    ByVal VV12 As Double,  _
                    ByVal VPQ1PerDB As Double) As ProjdataRow
            Dim rowProjdataRow As ProjdataRow = CType(Me.NewRow,ProjdataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FlaggaAvanceratBooleanDB, EgnavardenFlaggaBooleanDB, EgnavardenFlaggaTaxorBooleanDB, Dat1DateDB, Dat2DateDB, EnergitypDB, OrtDB, UtedimSDB, ByggnadArValjSDB, EnergivSDB, UtemedelSDB, InnetemperaturSDB, VVAndelSDB, DTVVSDB, VVOptDB, KVOptDB, VPCOPSDB, PannaVSDB, EffektAvgiftSDB, Flode2NSDB, Flode1NSDB, Energi2NSDB, Energi1NSDB, BorrlangdTot, BorrhalAntal, Varmeledn, BorrhAvst, BhBergartValjDB, BhVarmeledSDB, BhMarkTempSDB, BhKBFlodeSDB, BhLangdSDB, BhLangdEjAktSDB, BhKollektorValjDB, BhKBValjDB, BhKBMangdSDB, BhBorrhalValjDB, BhKBAvstRorSDB, BhVarmeledVattenSDB, BhTidValjSDB, BhBorrhalAntalSDB, BhKBPumpVerknSDB, BhKBPumpEffektSDB, BhKBTryckfallOvrigtSDB, BhRorGemDNValjDB, BhRorLangdGemSDB, BOASDB, projSDB, objektSDB, PannaVerknM1SDB, PannaVerknM2SDB, PannaVerknM3SDB, PannaVerknM4SDB, PannaVerknM5SDB, PannaVerknM6SDB, PannaVerknM7SDB, PannaVerknM8SDB, PannaVerknM9SDB, PannaVerknM10SDB, PannaVerknM11SDB, PannaVerknM12SDB, VV1, VV2, VV3, VV4, VV5, VV6, VV7, VV8, VV9, VV10, VV11, VV12, VPQ1PerDB}
            rowProjdataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjdataRow)
            Return rowProjdataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPostindex(ByVal Postindex As Integer) As ProjdataRow
            Return CType(Me.Rows.Find(New Object() {Postindex}),ProjdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjdataDataTable = CType(MyBase.Clone,ProjdataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjdataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPostindex = MyBase.Columns("Postindex")
            Me.columnFlaggaAvanceratBooleanDB = MyBase.Columns("FlaggaAvanceratBooleanDB")
            Me.columnEgnavardenFlaggaBooleanDB = MyBase.Columns("EgnavardenFlaggaBooleanDB")
            Me.columnEgnavardenFlaggaTaxorBooleanDB = MyBase.Columns("EgnavardenFlaggaTaxorBooleanDB")
            Me.columnDat1DateDB = MyBase.Columns("Dat1DateDB")
            Me.columnDat2DateDB = MyBase.Columns("Dat2DateDB")
            Me.columnEnergitypDB = MyBase.Columns("EnergitypDB")
            Me.columnOrtDB = MyBase.Columns("OrtDB")
            Me.columnUtedimSDB = MyBase.Columns("UtedimSDB")
            Me.columnByggnadArValjSDB = MyBase.Columns("ByggnadArValjSDB")
            Me.columnEnergivSDB = MyBase.Columns("EnergivSDB")
            Me.columnUtemedelSDB = MyBase.Columns("UtemedelSDB")
            Me.columnInnetemperaturSDB = MyBase.Columns("InnetemperaturSDB")
            Me.columnVVAndelSDB = MyBase.Columns("VVAndelSDB")
            Me.columnDTVVSDB = MyBase.Columns("DTVVSDB")
            Me.columnVVOptDB = MyBase.Columns("VVOptDB")
            Me.columnKVOptDB = MyBase.Columns("KVOptDB")
            Me.columnVPCOPSDB = MyBase.Columns("VPCOPSDB")
            Me.columnPannaVSDB = MyBase.Columns("PannaVSDB")
            Me.columnEffektAvgiftSDB = MyBase.Columns("EffektAvgiftSDB")
            Me.columnFlode2NSDB = MyBase.Columns("Flode2NSDB")
            Me.columnFlode1NSDB = MyBase.Columns("Flode1NSDB")
            Me.columnEnergi2NSDB = MyBase.Columns("Energi2NSDB")
            Me.columnEnergi1NSDB = MyBase.Columns("Energi1NSDB")
            Me.columnBorrlangdTot = MyBase.Columns("BorrlangdTot")
            Me.columnBorrhalAntal = MyBase.Columns("BorrhalAntal")
            Me.columnVarmeledn = MyBase.Columns("Varmeledn")
            Me.columnBorrhAvst = MyBase.Columns("BorrhAvst")
            Me.columnBhBergartValjDB = MyBase.Columns("BhBergartValjDB")
            Me.columnBhVarmeledSDB = MyBase.Columns("BhVarmeledSDB")
            Me.columnBhMarkTempSDB = MyBase.Columns("BhMarkTempSDB")
            Me.columnBhKBFlodeSDB = MyBase.Columns("BhKBFlodeSDB")
            Me.columnBhLangdSDB = MyBase.Columns("BhLangdSDB")
            Me.columnBhLangdEjAktSDB = MyBase.Columns("BhLangdEjAktSDB")
            Me.columnBhKollektorValjDB = MyBase.Columns("BhKollektorValjDB")
            Me.columnBhKBValjDB = MyBase.Columns("BhKBValjDB")
            Me.columnBhKBMangdSDB = MyBase.Columns("BhKBMangdSDB")
            Me.columnBhBorrhalValjDB = MyBase.Columns("BhBorrhalValjDB")
            Me.columnBhKBAvstRorSDB = MyBase.Columns("BhKBAvstRorSDB")
            Me.columnBhVarmeledVattenSDB = MyBase.Columns("BhVarmeledVattenSDB")
            Me.columnBhTidValjSDB = MyBase.Columns("BhTidValjSDB")
            Me.columnBhBorrhalAntalSDB = MyBase.Columns("BhBorrhalAntalSDB")
            Me.columnBhKBPumpVerknSDB = MyBase.Columns("BhKBPumpVerknSDB")
            Me.columnBhKBPumpEffektSDB = MyBase.Columns("BhKBPumpEffektSDB")
            Me.columnBhKBTryckfallOvrigtSDB = MyBase.Columns("BhKBTryckfallOvrigtSDB")
            Me.columnBhRorGemDNValjDB = MyBase.Columns("BhRorGemDNValjDB")
            Me.columnBhRorLangdGemSDB = MyBase.Columns("BhRorLangdGemSDB")
            Me.columnBOASDB = MyBase.Columns("BOASDB")
            Me.columnprojSDB = MyBase.Columns("projSDB")
            Me.columnobjektSDB = MyBase.Columns("objektSDB")
            Me.columnPannaVerknM1SDB = MyBase.Columns("PannaVerknM1SDB")
            Me.columnPannaVerknM2SDB = MyBase.Columns("PannaVerknM2SDB")
            Me.columnPannaVerknM3SDB = MyBase.Columns("PannaVerknM3SDB")
            Me.columnPannaVerknM4SDB = MyBase.Columns("PannaVerknM4SDB")
            Me.columnPannaVerknM5SDB = MyBase.Columns("PannaVerknM5SDB")
            Me.columnPannaVerknM6SDB = MyBase.Columns("PannaVerknM6SDB")
            Me.columnPannaVerknM7SDB = MyBase.Columns("PannaVerknM7SDB")
            Me.columnPannaVerknM8SDB = MyBase.Columns("PannaVerknM8SDB")
            Me.columnPannaVerknM9SDB = MyBase.Columns("PannaVerknM9SDB")
            Me.columnPannaVerknM10SDB = MyBase.Columns("PannaVerknM10SDB")
            Me.columnPannaVerknM11SDB = MyBase.Columns("PannaVerknM11SDB")
            Me.columnPannaVerknM12SDB = MyBase.Columns("PannaVerknM12SDB")
            Me.columnVV1 = MyBase.Columns("VV1")
            Me.columnVV2 = MyBase.Columns("VV2")
            Me.columnVV3 = MyBase.Columns("VV3")
            Me.columnVV4 = MyBase.Columns("VV4")
            Me.columnVV5 = MyBase.Columns("VV5")
            Me.columnVV6 = MyBase.Columns("VV6")
            Me.columnVV7 = MyBase.Columns("VV7")
            Me.columnVV8 = MyBase.Columns("VV8")
            Me.columnVV9 = MyBase.Columns("VV9")
            Me.columnVV10 = MyBase.Columns("VV10")
            Me.columnVV11 = MyBase.Columns("VV11")
            Me.columnVV12 = MyBase.Columns("VV12")
            Me.columnVPQ1PerDB = MyBase.Columns("VPQ1PerDB")
        End Sub
        
    End Class
    
End Class
