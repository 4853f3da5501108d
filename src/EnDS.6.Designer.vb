Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VarmepumpDataTable
        Inherits Global.System.Data.TypedTableBase(Of VarmepumpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPostindex = New Global.System.Data.DataColumn("Postindex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPostindex)
            Me.columnFlaggaAvanceratBooleanDB1 = New Global.System.Data.DataColumn("FlaggaAvanceratBooleanDB1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFlaggaAvanceratBooleanDB1)
            Me.columnEgnavardenFlaggaBooleanDB1 = New Global.System.Data.DataColumn("EgnavardenFlaggaBooleanDB1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEgnavardenFlaggaBooleanDB1)
            Me.columnKomptypScOptDB = New Global.System.Data.DataColumn("KomptypScOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKomptypScOptDB)
            Me.columnKomptypSeOptDB = New Global.System.Data.DataColumn("KomptypSeOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKomptypSeOptDB)
            Me.columnKomptypHeOptDB = New Global.System.Data.DataColumn("KomptypHeOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKomptypHeOptDB)
            Me.columnQ1CkbDB = New Global.System.Data.DataColumn("Q1CkbDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1CkbDB)
            Me.columnQ2CkbDB = New Global.System.Data.DataColumn("Q2CkbDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2CkbDB)
            Me.columnElCkbDB = New Global.System.Data.DataColumn("ElCkbDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnElCkbDB)
            Me.columnCOPCkbDB = New Global.System.Data.DataColumn("COPCkbDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPCkbDB)
            Me.columnVPForeOptDB = New Global.System.Data.DataColumn("VPForeOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPForeOptDB)
            Me.columnVPEfterOptDB = New Global.System.Data.DataColumn("VPEfterOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPEfterOptDB)
            Me.columnVPParallellOptDB = New Global.System.Data.DataColumn("VPParallellOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPParallellOptDB)
            Me.columnR5545OptDB = New Global.System.Data.DataColumn("R5545OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnR5545OptDB)
            Me.columnR6040OptDB = New Global.System.Data.DataColumn("R6040OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnR6040OptDB)
            Me.columnR7045OptDB = New Global.System.Data.DataColumn("R7045OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnR7045OptDB)
            Me.columnR8060OptDB = New Global.System.Data.DataColumn("R8060OptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnR8060OptDB)
            Me.columnKBXDB = New Global.System.Data.DataColumn("KBXDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKBXDB)
            Me.columnQ2VVTxtDB = New Global.System.Data.DataColumn("Q2VVTxtDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2VVTxtDB)
            Me.columnQ1VVTxtDB = New Global.System.Data.DataColumn("Q1VVTxtDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1VVTxtDB)
            Me.columnEVVTxtDB = New Global.System.Data.DataColumn("EVVTxtDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEVVTxtDB)
            Me.columnCOPVVTxtDB = New Global.System.Data.DataColumn("COPVVTxtDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPVVTxtDB)
            Me.columnVPRTypDB = New Global.System.Data.DataColumn("VPRTypDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPRTypDB)
            Me.columnVPCOPSDB1 = New Global.System.Data.DataColumn("VPCOPSDB1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPCOPSDB1)
            Me.columnVPESDB = New Global.System.Data.DataColumn("VPESDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPESDB)
            Me.columnVPQ2SDB = New Global.System.Data.DataColumn("VPQ2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPQ2SDB)
            Me.columnVPQ1SDB = New Global.System.Data.DataColumn("VPQ1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPQ1SDB)
            Me.columnKondenseringSDB = New Global.System.Data.DataColumn("KondenseringSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKondenseringSDB)
            Me.columnForangningSDB = New Global.System.Data.DataColumn("ForangningSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnForangningSDB)
            Me.columnVPtimKorr1SDB = New Global.System.Data.DataColumn("VPtimKorr1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr1SDB)
            Me.columnVPtimKorr2SDB = New Global.System.Data.DataColumn("VPtimKorr2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr2SDB)
            Me.columnVPtimKorr3SDB = New Global.System.Data.DataColumn("VPtimKorr3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr3SDB)
            Me.columnVPtimKorr4SDB = New Global.System.Data.DataColumn("VPtimKorr4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr4SDB)
            Me.columnVPtimKorr5SDB = New Global.System.Data.DataColumn("VPtimKorr5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr5SDB)
            Me.columnVPtimKorr6SDB = New Global.System.Data.DataColumn("VPtimKorr6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr6SDB)
            Me.columnVPtimKorr7SDB = New Global.System.Data.DataColumn("VPtimKorr7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr7SDB)
            Me.columnVPtimKorr8SDB = New Global.System.Data.DataColumn("VPtimKorr8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr8SDB)
            Me.columnVPtimKorr9SDB = New Global.System.Data.DataColumn("VPtimKorr9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr9SDB)
            Me.columnVPtimKorr10SDB = New Global.System.Data.DataColumn("VPtimKorr10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr10SDB)
            Me.columnVPtimKorr11SDB = New Global.System.Data.DataColumn("VPtimKorr11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr11SDB)
            Me.columnVPtimKorr12SDB = New Global.System.Data.DataColumn("VPtimKorr12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVPtimKorr12SDB)
            Me.columnCOPM1SDB = New Global.System.Data.DataColumn("COPM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM1SDB)
            Me.columnCOPM2SDB = New Global.System.Data.DataColumn("COPM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM2SDB)
            Me.columnCOPM3SDB = New Global.System.Data.DataColumn("COPM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM3SDB)
            Me.columnCOPM4SDB = New Global.System.Data.DataColumn("COPM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM4SDB)
            Me.columnCOPM5SDB = New Global.System.Data.DataColumn("COPM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM5SDB)
            Me.columnCOPM6SDB = New Global.System.Data.DataColumn("COPM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM6SDB)
            Me.columnCOPM7SDB = New Global.System.Data.DataColumn("COPM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM7SDB)
            Me.columnCOPM8SDB = New Global.System.Data.DataColumn("COPM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM8SDB)
            Me.columnCOPM9SDB = New Global.System.Data.DataColumn("COPM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM9SDB)
            Me.columnCOPM10SDB = New Global.System.Data.DataColumn("COPM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM10SDB)
            Me.columnCOPM11SDB = New Global.System.Data.DataColumn("COPM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM11SDB)
            Me.columnCOPM12SDB = New Global.System.Data.DataColumn("COPM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOPM12SDB)
            Me.columnQ1M1SDB = New Global.System.Data.DataColumn("Q1M1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M1SDB)
            Me.columnQ1M2SDB = New Global.System.Data.DataColumn("Q1M2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M2SDB)
            Me.columnQ1M3SDB = New Global.System.Data.DataColumn("Q1M3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M3SDB)
            Me.columnQ1M4SDB = New Global.System.Data.DataColumn("Q1M4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M4SDB)
            Me.columnQ1M5SDB = New Global.System.Data.DataColumn("Q1M5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M5SDB)
            Me.columnQ1M6SDB = New Global.System.Data.DataColumn("Q1M6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M6SDB)
            Me.columnQ1M7SDB = New Global.System.Data.DataColumn("Q1M7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M7SDB)
            Me.columnQ1M8SDB = New Global.System.Data.DataColumn("Q1M8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M8SDB)
            Me.columnQ1M9SDB = New Global.System.Data.DataColumn("Q1M9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M9SDB)
            Me.columnQ1M10SDB = New Global.System.Data.DataColumn("Q1M10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M10SDB)
            Me.columnQ1M11SDB = New Global.System.Data.DataColumn("Q1M11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M11SDB)
            Me.columnQ1M12SDB = New Global.System.Data.DataColumn("Q1M12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ1M12SDB)
            Me.columnQ2M1SDB = New Global.System.Data.DataColumn("Q2M1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M1SDB)
            Me.columnQ2M2SDB = New Global.System.Data.DataColumn("Q2M2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M2SDB)
            Me.columnQ2M3SDB = New Global.System.Data.DataColumn("Q2M3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M3SDB)
            Me.columnQ2M4SDB = New Global.System.Data.DataColumn("Q2M4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M4SDB)
            Me.columnQ2M5SDB = New Global.System.Data.DataColumn("Q2M5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M5SDB)
            Me.columnQ2M6SDB = New Global.System.Data.DataColumn("Q2M6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M6SDB)
            Me.columnQ2M7SDB = New Global.System.Data.DataColumn("Q2M7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M7SDB)
            Me.columnQ2M8SDB = New Global.System.Data.DataColumn("Q2M8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M8SDB)
            Me.columnQ2M9SDB = New Global.System.Data.DataColumn("Q2M9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M9SDB)
            Me.columnQ2M10SDB = New Global.System.Data.DataColumn("Q2M10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M10SDB)
            Me.columnQ2M11SDB = New Global.System.Data.DataColumn("Q2M11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M11SDB)
            Me.columnQ2M12SDB = New Global.System.Data.DataColumn("Q2M12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQ2M12SDB)
            Me.columnEM1SDB = New Global.System.Data.DataColumn("EM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM1SDB)
            Me.columnEM2SDB = New Global.System.Data.DataColumn("EM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM2SDB)
            Me.columnEM3SDB = New Global.System.Data.DataColumn("EM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM3SDB)
            Me.columnEM4SDB = New Global.System.Data.DataColumn("EM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM4SDB)
            Me.columnEM5SDB = New Global.System.Data.DataColumn("EM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM5SDB)
            Me.columnEM6SDB = New Global.System.Data.DataColumn("EM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM6SDB)
            Me.columnEM7SDB = New Global.System.Data.DataColumn("EM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM7SDB)
            Me.columnEM8SDB = New Global.System.Data.DataColumn("EM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM8SDB)
            Me.columnEM9SDB = New Global.System.Data.DataColumn("EM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM9SDB)
            Me.columnEM10SDB = New Global.System.Data.DataColumn("EM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM10SDB)
            Me.columnEM11SDB = New Global.System.Data.DataColumn("EM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM11SDB)
            Me.columnEM12SDB = New Global.System.Data.DataColumn("EM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnEM12SDB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostindex}, true))
            Me.columnPostindex.AutoIncrement = true
            Me.columnPostindex.AutoIncrementSeed = -1
            Me.columnPostindex.AutoIncrementStep = -1
            Me.columnPostindex.AllowDBNull = false
            Me.columnPostindex.Unique = true
            Me.columnQ2VVTxtDB.MaxLength = 255
            Me.columnQ1VVTxtDB.MaxLength = 255
            Me.columnEVVTxtDB.MaxLength = 255
            Me.columnCOPVVTxtDB.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVarmepumpRow() As VarmepumpRow
            Dim rowVarmepumpRow As VarmepumpRow = CType(Me.NewRow,VarmepumpRow)
            Return rowVarmepumpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VarmepumpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VarmepumpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VarmepumpRowChangedEvent) Is Nothing) Then
                RaiseEvent VarmepumpRowChanged(Me, New VarmepumpRowChangeEvent(CType(e.Row,VarmepumpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VarmepumpRowChangingEvent) Is Nothing) Then
                RaiseEvent VarmepumpRowChanging(Me, New VarmepumpRowChangeEvent(CType(e.Row,VarmepumpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VarmepumpRowDeletedEvent) Is Nothing) Then
                RaiseEvent VarmepumpRowDeleted(Me, New VarmepumpRowChangeEvent(CType(e.Row,VarmepumpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VarmepumpRowDeletingEvent) Is Nothing) Then
                RaiseEvent VarmepumpRowDeleting(Me, New VarmepumpRowChangeEvent(CType(e.Row,VarmepumpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVarmepumpRow(ByVal row As VarmepumpRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnDS = New EnDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VarmepumpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EnergitaxaRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnergitaxa As EnergitaxaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnergitaxa = CType(Me.Table,EnergitaxaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EavgiftBerOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EavgiftBerOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EavgiftBerOptDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EavgiftBerOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EavgiftEgetOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EavgiftEgetOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EavgiftEgetOptDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EavgiftEgetOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EavgiftEne21OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EavgiftEne21OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EavgiftEne21OptDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EavgiftEne21OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EavgiftEne22OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EavgiftEne22OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EavgiftEne22OptDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EavgiftEne22OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Postindex() As Integer
            Get
                Return CType(Me(Me.tableEnergitaxa.PostindexColumn),Integer)
            End Get
            Set
                Me(Me.tableEnergitaxa.PostindexColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
