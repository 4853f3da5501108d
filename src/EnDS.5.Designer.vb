Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VarmepumpDataTable
        Inherits Global.System.Data.TypedTableBase(Of VarmepumpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVarmepumpRow(ByVal row As VarmepumpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVarmepumpRow( _
                    ByVal FlaggaAvanceratBooleanDB1 As Boolean,  _
                    ByVal EgnavardenFlaggaBooleanDB1 As Boolean,  _
                    ByVal KomptypScOptDB As Boolean,  _
                    ByVal KomptypSeOptDB As Boolean,  _
                    ByVal KomptypHeOptDB As Boolean,  _
                    ByVal Q1CkbDB As Boolean,  _
                    ByVal Q2CkbDB As Boolean,  _
                    ByVal ElCkbDB As Boolean,  _
                    ByVal COPCkbDB As Boolean,  _
                    ByVal VPForeOptDB As Boolean,  _
                    ByVal VPEfterOptDB As Boolean,  _
                    ByVal VPParallellOptDB As Boolean,  _
                    ByVal R5545OptDB As Boolean,  _
                    ByVal R6040OptDB As Boolean,  _
                    ByVal R7045OptDB As Boolean,  _
                    ByVal R8060OptDB As Boolean,  _
                    ByVal KBXDB As Integer,  _
                    ByVal Q2VVTxtDB As String,  _
                    ByVal Q1VVTxtDB As String,  _
                    ByVal EVVTxtDB As String,  _
                    ByVal COPVVTxtDB As String,  _
                    ByVal VPRTypDB As Integer,  _
                    ByVal VPCOPSDB1 As Double,  _
                    ByVal VPESDB As Double,  _
                    ByVal VPQ2SDB As Double,  _
                    ByVal VPQ1SDB As Double,  _
                    ByVal KondenseringSDB As Double,  _
                    ByVal ForangningSDB As Double,  _
                    ByVal VPtimKorr1SDB As Double,  _
                    ByVal VPtimKorr2SDB As Double,  _
                    ByVal VPtimKorr3SDB As Double,  _
                    ByVal VPtimKorr4SDB As Double,  _
                    ByVal VPtimKorr5SDB As Double,  _
                    ByVal VPtimKorr6SDB As Double,  _
                    ByVal VPtimKorr7SDB As Double,  _
                    ByVal VPtimKorr8SDB As Double,  _
                    ByVal VPtimKorr9SDB As Double,  _
                    ByVal VPtimKorr10SDB As Double,  _
                    ByVal VPtimKorr11SDB As Double,  _
                    ByVal VPtimKorr12SDB As Double,  _
                    ByVal COPM1SDB As Double,  _
                    ByVal COPM2SDB As Double,  _
                    ByVal COPM3SDB As Double,  _
                    ByVal COPM4SDB As Double,  _
                    ByVal COPM5SDB As Double,  _
                    ByVal COPM6SDB As Double,  _
                    ByVal COPM7SDB As Double,  _
                    ByVal COPM8SDB As Double,  _
                    ByVal COPM9SDB As Double,  _
                    ByVal COPM10SDB As Double,  _
                    ByVal COPM11SDB As Double,  _
                    ByVal COPM12SDB As Double,  _
                    ByVal Q1M1SDB As Double,  _
                    ByVal Q1M2SDB As Double,  _
                    ByVal Q1M3SDB As Double,  _
                    ByVal Q1M4SDB As Double,  _
                    ByVal Q1M5SDB As Double,  _
                    ByVal Q1M6SDB As Double,  _
                    ByVal Q1M7SDB As Double,  _
                    ByVal Q1M8SDB As Double,  _
                    ByVal Q1M9SDB As Double,  _
                    ByVal Q1M10SDB As Double,  _
                    ByVal Q1M11SDB As Double,  _
                    ByVal Q1M12SDB As Double,  _
                    ByVal Q2M1SDB As Double,  _
                    ByVal Q2M2SDB As Double,  _
                    ByVal Q2M3SDB As Double,  _
                    ByVal Q2M4SDB As Double,  _
                    ByVal Q2M5SDB As Double,  _
                    ByVal Q2M6SDB As Double,  _
                    ByVal Q2M7SDB As Double,  _
                    ByVal Q2M8SDB As Double,  _
                    ByVal Q2M9SDB As Double,  _
                    ByVal Q2M10SDB As Double,  _
                    ByVal Q2M11SDB As Double,  _
                    ByVal Q2M12SDB As Double,  _
                    ByVal EM1SDB As Double,  _
                    ByVal EM2SDB As Double,  _
                    ByVal EM3SDB As Double,  _
                    ByVal EM4SDB As Double,  _
                    ByVal EM5SDB As Double,  _
                    ByVal EM6SDB As Double,  _
                    ByVal EM7SDB As Double,  _
                    ByVal EM8SDB As Double,  _
                    ByVal EM9SDB As Double,  _
                    ByVal EM10SDB As Double,  _
                    ByVal EM11SDB As Double,  _
                    ByVal EM12SDB As Double) As VarmepumpRow
            Dim rowVarmepumpRow As VarmepumpRow = CType(Me.NewRow,VarmepumpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FlaggaAvanceratBooleanDB1, EgnavardenFlaggaBooleanDB1, KomptypScOptDB, KomptypSeOptDB, KomptypHeOptDB, Q1CkbDB, Q2CkbDB, ElCkbDB, COPCkbDB, VPForeOptDB, VPEfterOptDB, VPParallellOptDB, R5545OptDB, R6040OptDB, R7045OptDB, R8060OptDB, KBXDB, Q2VVTxtDB, Q1VVTxtDB, EVVTxtDB, COPVVTxtDB, VPRTypDB, VPCOPSDB1, VPESDB, VPQ2SDB, VPQ1SDB, KondenseringSDB, ForangningSDB, VPtimKorr1SDB, VPtimKorr2SDB, VPtimKorr3SDB, VPtimKorr4SDB, VPtimKorr5SDB, VPtimKorr6SDB, VPtimKorr7SDB, VPtimKorr8SDB, VPtimKorr9SDB, VPtimKorr10SDB, VPtimKorr11SDB, VPtimKorr12SDB, COPM1SDB, COPM2SDB, COPM3SDB, COPM4SDB, COPM5SDB, COPM6SDB, COPM7SDB, COPM8SDB, COPM9SDB, COPM10SDB, COPM11SDB, COPM12SDB, Q1M1SDB, Q1M2SDB, Q1M3SDB, Q1M4SDB, Q1M5SDB, Q1M6SDB, Q1M7SDB, Q1M8SDB, Q1M9SDB, Q1M10SDB, Q1M11SDB, Q1M12SDB, Q2M1SDB, Q2M2SDB, Q2M3SDB, Q2M4SDB, Q2M5SDB, Q2M6SDB, Q2M7SDB, Q2M8SDB, Q2M9SDB, Q2M10SDB, Q2M11SDB, Q2M12SDB, EM1SDB, EM2SDB, EM3SDB, EM4SDB, EM5SDB, EM6SDB, EM7SDB, EM8SDB, EM9SDB, EM10SDB, EM11SDB, EM12SDB}
            rowVarmepumpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVarmepumpRow)
            Return rowVarmepumpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPostindex(ByVal Postindex As Integer) As VarmepumpRow
            Return CType(Me.Rows.Find(New Object() {Postindex}),VarmepumpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VarmepumpDataTable = CType(MyBase.Clone,VarmepumpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VarmepumpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPostindex = MyBase.Columns("Postindex")
            Me.columnFlaggaAvanceratBooleanDB1 = MyBase.Columns("FlaggaAvanceratBooleanDB1")
            Me.columnEgnavardenFlaggaBooleanDB1 = MyBase.Columns("EgnavardenFlaggaBooleanDB1")
            Me.columnKomptypScOptDB = MyBase.Columns("KomptypScOptDB")
            Me.columnKomptypSeOptDB = MyBase.Columns("KomptypSeOptDB")
            Me.columnKomptypHeOptDB = MyBase.Columns("KomptypHeOptDB")
            Me.columnQ1CkbDB = MyBase.Columns("Q1CkbDB")
            Me.columnQ2CkbDB = MyBase.Columns("Q2CkbDB")
            Me.columnElCkbDB = MyBase.Columns("ElCkbDB")
            Me.columnCOPCkbDB = MyBase.Columns("COPCkbDB")
            Me.columnVPForeOptDB = MyBase.Columns("VPForeOptDB")
            Me.columnVPEfterOptDB = MyBase.Columns("VPEfterOptDB")
            Me.columnVPParallellOptDB = MyBase.Columns("VPParallellOptDB")
            Me.columnR5545OptDB = MyBase.Columns("R5545OptDB")
            Me.columnR6040OptDB = MyBase.Columns("R6040OptDB")
            Me.columnR7045OptDB = MyBase.Columns("R7045OptDB")
            Me.columnR8060OptDB = MyBase.Columns("R8060OptDB")
            Me.columnKBXDB = MyBase.Columns("KBXDB")
            Me.columnQ2VVTxtDB = MyBase.Columns("Q2VVTxtDB")
            Me.columnQ1VVTxtDB = MyBase.Columns("Q1VVTxtDB")
            Me.columnEVVTxtDB = MyBase.Columns("EVVTxtDB")
            Me.columnCOPVVTxtDB = MyBase.Columns("COPVVTxtDB")
            Me.columnVPRTypDB = MyBase.Columns("VPRTypDB")
            Me.columnVPCOPSDB1 = MyBase.Columns("VPCOPSDB1")
            Me.columnVPESDB = MyBase.Columns("VPESDB")
            Me.columnVPQ2SDB = MyBase.Columns("VPQ2SDB")
            Me.columnVPQ1SDB = MyBase.Columns("VPQ1SDB")
            Me.columnKondenseringSDB = MyBase.Columns("KondenseringSDB")
            Me.columnForangningSDB = MyBase.Columns("ForangningSDB")
            Me.columnVPtimKorr1SDB = MyBase.Columns("VPtimKorr1SDB")
            Me.columnVPtimKorr2SDB = MyBase.Columns("VPtimKorr2SDB")
            Me.columnVPtimKorr3SDB = MyBase.Columns("VPtimKorr3SDB")
            Me.columnVPtimKorr4SDB = MyBase.Columns("VPtimKorr4SDB")
            Me.columnVPtimKorr5SDB = MyBase.Columns("VPtimKorr5SDB")
            Me.columnVPtimKorr6SDB = MyBase.Columns("VPtimKorr6SDB")
            Me.columnVPtimKorr7SDB = MyBase.Columns("VPtimKorr7SDB")
            Me.columnVPtimKorr8SDB = MyBase.Columns("VPtimKorr8SDB")
            Me.columnVPtimKorr9SDB = MyBase.Columns("VPtimKorr9SDB")
            Me.columnVPtimKorr10SDB = MyBase.Columns("VPtimKorr10SDB")
            Me.columnVPtimKorr11SDB = MyBase.Columns("VPtimKorr11SDB")
            Me.columnVPtimKorr12SDB = MyBase.Columns("VPtimKorr12SDB")
            Me.columnCOPM1SDB = MyBase.Columns("COPM1SDB")
            Me.columnCOPM2SDB = MyBase.Columns("COPM2SDB")
            Me.columnCOPM3SDB = MyBase.Columns("COPM3SDB")
            Me.columnCOPM4SDB = MyBase.Columns("COPM4SDB")
            Me.columnCOPM5SDB = MyBase.Columns("COPM5SDB")
            Me.columnCOPM6SDB = MyBase.Columns("COPM6SDB")
            Me.columnCOPM7SDB = MyBase.Columns("COPM7SDB")
            Me.columnCOPM8SDB = MyBase.Columns("COPM8SDB")
            Me.columnCOPM9SDB = MyBase.Columns("COPM9SDB")
            Me.columnCOPM10SDB = MyBase.Columns("COPM10SDB")
            Me.columnCOPM11SDB = MyBase.Columns("COPM11SDB")
            Me.columnCOPM12SDB = MyBase.Columns("COPM12SDB")
            Me.columnQ1M1SDB = MyBase.Columns("Q1M1SDB")
            Me.columnQ1M2SDB = MyBase.Columns("Q1M2SDB")
            Me.columnQ1M3SDB = MyBase.Columns("Q1M3SDB")
            Me.columnQ1M4SDB = MyBase.Columns("Q1M4SDB")
            Me.columnQ1M5SDB = MyBase.Columns("Q1M5SDB")
            Me.columnQ1M6SDB = MyBase.Columns("Q1M6SDB")
            Me.columnQ1M7SDB = MyBase.Columns("Q1M7SDB")
            Me.columnQ1M8SDB = MyBase.Columns("Q1M8SDB")
            Me.columnQ1M9SDB = MyBase.Columns("Q1M9SDB")
            Me.columnQ1M10SDB = MyBase.Columns("Q1M10SDB")
            Me.columnQ1M11SDB = MyBase.Columns("Q1M11SDB")
            Me.columnQ1M12SDB = MyBase.Columns("Q1M12SDB")
            Me.columnQ2M1SDB = MyBase.Columns("Q2M1SDB")
            Me.columnQ2M2SDB = MyBase.Columns("Q2M2SDB")
            Me.columnQ2M3SDB = MyBase.Columns("Q2M3SDB")
            Me.columnQ2M4SDB = MyBase.Columns("Q2M4SDB")
            Me.columnQ2M5SDB = MyBase.Columns("Q2M5SDB")
            Me.columnQ2M6SDB = MyBase.Columns("Q2M6SDB")
            Me.columnQ2M7SDB = MyBase.Columns("Q2M7SDB")
            Me.columnQ2M8SDB = MyBase.Columns("Q2M8SDB")
            Me.columnQ2M9SDB = MyBase.Columns("Q2M9SDB")
            Me.columnQ2M10SDB = MyBase.Columns("Q2M10SDB")
            Me.columnQ2M11SDB = MyBase.Columns("Q2M11SDB")
            Me.columnQ2M12SDB = MyBase.Columns("Q2M12SDB")
            Me.columnEM1SDB = MyBase.Columns("EM1SDB")
            Me.columnEM2SDB = MyBase.Columns("EM2SDB")
            Me.columnEM3SDB = MyBase.Columns("EM3SDB")
            Me.columnEM4SDB = MyBase.Columns("EM4SDB")
            Me.columnEM5SDB = MyBase.Columns("EM5SDB")
            Me.columnEM6SDB = MyBase.Columns("EM6SDB")
            Me.columnEM7SDB = MyBase.Columns("EM7SDB")
            Me.columnEM8SDB = MyBase.Columns("EM8SDB")
            Me.columnEM9SDB = MyBase.Columns("EM9SDB")
            Me.columnEM10SDB = MyBase.Columns("EM10SDB")
            Me.columnEM11SDB = MyBase.Columns("EM11SDB")
            Me.columnEM12SDB = MyBase.Columns("EM12SDB")
        End Sub
        
    End Class
    
End Class
