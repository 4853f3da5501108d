Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjdataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjdataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPostindex = New Global.System.Data.DataColumn("Postindex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostindex)
            Me.columnFlaggaAvanceratBooleanDB = New Global.System.Data.DataColumn("FlaggaAvanceratBooleanDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlaggaAvanceratBooleanDB)
            Me.columnEgnavardenFlaggaBooleanDB = New Global.System.Data.DataColumn("EgnavardenFlaggaBooleanDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgnavardenFlaggaBooleanDB)
            Me.columnEgnavardenFlaggaTaxorBooleanDB = New Global.System.Data.DataColumn("EgnavardenFlaggaTaxorBooleanDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgnavardenFlaggaTaxorBooleanDB)
            Me.columnDat1DateDB = New Global.System.Data.DataColumn("Dat1DateDB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat1DateDB)
            Me.columnDat2DateDB = New Global.System.Data.DataColumn("Dat2DateDB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat2DateDB)
            Me.columnEnergitypDB = New Global.System.Data.DataColumn("EnergitypDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergitypDB)
            Me.columnOrtDB = New Global.System.Data.DataColumn("OrtDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrtDB)
            Me.columnUtedimSDB = New Global.System.Data.DataColumn("UtedimSDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtedimSDB)
            Me.columnByggnadArValjSDB = New Global.System.Data.DataColumn("ByggnadArValjSDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByggnadArValjSDB)
            Me.columnEnergivSDB = New Global.System.Data.DataColumn("EnergivSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergivSDB)
            Me.columnUtemedelSDB = New Global.System.Data.DataColumn("UtemedelSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtemedelSDB)
            Me.columnInnetemperaturSDB = New Global.System.Data.DataColumn("InnetemperaturSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInnetemperaturSDB)
            Me.columnVVAndelSDB = New Global.System.Data.DataColumn("VVAndelSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVVAndelSDB)
            Me.columnDTVVSDB = New Global.System.Data.DataColumn("DTVVSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTVVSDB)
            Me.columnVVOptDB = New Global.System.Data.DataColumn("VVOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVVOptDB)
            Me.columnKVOptDB = New Global.System.Data.DataColumn("KVOptDB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVOptDB)
            Me.columnVPCOPSDB = New Global.System.Data.DataColumn("VPCOPSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPCOPSDB)
            Me.columnPannaVSDB = New Global.System.Data.DataColumn("PannaVSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVSDB)
            Me.columnEffektAvgiftSDB = New Global.System.Data.DataColumn("EffektAvgiftSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffektAvgiftSDB)
            Me.columnFlode2NSDB = New Global.System.Data.DataColumn("Flode2NSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlode2NSDB)
            Me.columnFlode1NSDB = New Global.System.Data.DataColumn("Flode1NSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlode1NSDB)
            Me.columnEnergi2NSDB = New Global.System.Data.DataColumn("Energi2NSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergi2NSDB)
            Me.columnEnergi1NSDB = New Global.System.Data.DataColumn("Energi1NSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergi1NSDB)
            Me.columnBorrlangdTot = New Global.System.Data.DataColumn("BorrlangdTot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrlangdTot)
            Me.columnBorrhalAntal = New Global.System.Data.DataColumn("BorrhalAntal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrhalAntal)
            Me.columnVarmeledn = New Global.System.Data.DataColumn("Varmeledn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarmeledn)
            Me.columnBorrhAvst = New Global.System.Data.DataColumn("BorrhAvst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrhAvst)
            Me.columnBhBergartValjDB = New Global.System.Data.DataColumn("BhBergartValjDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhBergartValjDB)
            Me.columnBhVarmeledSDB = New Global.System.Data.DataColumn("BhVarmeledSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhVarmeledSDB)
            Me.columnBhMarkTempSDB = New Global.System.Data.DataColumn("BhMarkTempSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhMarkTempSDB)
            Me.columnBhKBFlodeSDB = New Global.System.Data.DataColumn("BhKBFlodeSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBFlodeSDB)
            Me.columnBhLangdSDB = New Global.System.Data.DataColumn("BhLangdSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhLangdSDB)
            Me.columnBhLangdEjAktSDB = New Global.System.Data.DataColumn("BhLangdEjAktSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhLangdEjAktSDB)
            Me.columnBhKollektorValjDB = New Global.System.Data.DataColumn("BhKollektorValjDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKollektorValjDB)
            Me.columnBhKBValjDB = New Global.System.Data.DataColumn("BhKBValjDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBValjDB)
            Me.columnBhKBMangdSDB = New Global.System.Data.DataColumn("BhKBMangdSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBMangdSDB)
            Me.columnBhBorrhalValjDB = New Global.System.Data.DataColumn("BhBorrhalValjDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhBorrhalValjDB)
            Me.columnBhKBAvstRorSDB = New Global.System.Data.DataColumn("BhKBAvstRorSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBAvstRorSDB)
            Me.columnBhVarmeledVattenSDB = New Global.System.Data.DataColumn("BhVarmeledVattenSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhVarmeledVattenSDB)
            Me.columnBhTidValjSDB = New Global.System.Data.DataColumn("BhTidValjSDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhTidValjSDB)
            Me.columnBhBorrhalAntalSDB = New Global.System.Data.DataColumn("BhBorrhalAntalSDB", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhBorrhalAntalSDB)
            Me.columnBhKBPumpVerknSDB = New Global.System.Data.DataColumn("BhKBPumpVerknSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBPumpVerknSDB)
            Me.columnBhKBPumpEffektSDB = New Global.System.Data.DataColumn("BhKBPumpEffektSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBPumpEffektSDB)
            Me.columnBhKBTryckfallOvrigtSDB = New Global.System.Data.DataColumn("BhKBTryckfallOvrigtSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhKBTryckfallOvrigtSDB)
            Me.columnBhRorGemDNValjDB = New Global.System.Data.DataColumn("BhRorGemDNValjDB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhRorGemDNValjDB)
            Me.columnBhRorLangdGemSDB = New Global.System.Data.DataColumn("BhRorLangdGemSDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBhRorLangdGemSDB)
            Me.columnBOASDB = New Global.System.Data.DataColumn("BOASDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOASDB)
            Me.columnprojSDB = New Global.System.Data.DataColumn("projSDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojSDB)
            Me.columnobjektSDB = New Global.System.Data.DataColumn("objektSDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobjektSDB)
            Me.columnPannaVerknM1SDB = New Global.System.Data.DataColumn("PannaVerknM1SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM1SDB)
            Me.columnPannaVerknM2SDB = New Global.System.Data.DataColumn("PannaVerknM2SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM2SDB)
            Me.columnPannaVerknM3SDB = New Global.System.Data.DataColumn("PannaVerknM3SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM3SDB)
            Me.columnPannaVerknM4SDB = New Global.System.Data.DataColumn("PannaVerknM4SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM4SDB)
            Me.columnPannaVerknM5SDB = New Global.System.Data.DataColumn("PannaVerknM5SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM5SDB)
            Me.columnPannaVerknM6SDB = New Global.System.Data.DataColumn("PannaVerknM6SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM6SDB)
            Me.columnPannaVerknM7SDB = New Global.System.Data.DataColumn("PannaVerknM7SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM7SDB)
            Me.columnPannaVerknM8SDB = New Global.System.Data.DataColumn("PannaVerknM8SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM8SDB)
            Me.columnPannaVerknM9SDB = New Global.System.Data.DataColumn("PannaVerknM9SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM9SDB)
            Me.columnPannaVerknM10SDB = New Global.System.Data.DataColumn("PannaVerknM10SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM10SDB)
            Me.columnPannaVerknM11SDB = New Global.System.Data.DataColumn("PannaVerknM11SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM11SDB)
            Me.columnPannaVerknM12SDB = New Global.System.Data.DataColumn("PannaVerknM12SDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPannaVerknM12SDB)
            Me.columnVV1 = New Global.System.Data.DataColumn("VV1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV1)
            Me.columnVV2 = New Global.System.Data.DataColumn("VV2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV2)
            Me.columnVV3 = New Global.System.Data.DataColumn("VV3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV3)
            Me.columnVV4 = New Global.System.Data.DataColumn("VV4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV4)
            Me.columnVV5 = New Global.System.Data.DataColumn("VV5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV5)
            Me.columnVV6 = New Global.System.Data.DataColumn("VV6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV6)
            Me.columnVV7 = New Global.System.Data.DataColumn("VV7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV7)
            Me.columnVV8 = New Global.System.Data.DataColumn("VV8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV8)
            Me.columnVV9 = New Global.System.Data.DataColumn("VV9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV9)
            Me.columnVV10 = New Global.System.Data.DataColumn("VV10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV10)
            Me.columnVV11 = New Global.System.Data.DataColumn("VV11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV11)
            Me.columnVV12 = New Global.System.Data.DataColumn("VV12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVV12)
            Me.columnVPQ1PerDB = New Global.System.Data.DataColumn("VPQ1PerDB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPQ1PerDB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPostindex}, true))
            Me.columnPostindex.AutoIncrement = true
            Me.columnPostindex.AutoIncrementSeed = -1
            Me.columnPostindex.AutoIncrementStep = -1
            Me.columnPostindex.AllowDBNull = false
            Me.columnPostindex.Unique = true
            Me.columnprojSDB.MaxLength = 255
            Me.columnobjektSDB.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjdataRow() As ProjdataRow
            Dim rowProjdataRow As ProjdataRow = CType(Me.NewRow,ProjdataRow)
            Return rowProjdataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjdataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjdataRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjdataRowChanged(Me, New ProjdataRowChangeEvent(CType(e.Row,ProjdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjdataRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjdataRowChanging(Me, New ProjdataRowChangeEvent(CType(e.Row,ProjdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjdataRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjdataRowDeleted(Me, New ProjdataRowChangeEvent(CType(e.Row,ProjdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjdataRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjdataRowDeleting(Me, New ProjdataRowChangeEvent(CType(e.Row,ProjdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjdataRow(ByVal row As ProjdataRow)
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
            attribute2.FixedValue = "ProjdataDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VarmepumpDataTable
        Inherits Global.System.Data.TypedTableBase(Of VarmepumpRow)
        
        Private columnPostindex As Global.System.Data.DataColumn
        
        Private columnFlaggaAvanceratBooleanDB1 As Global.System.Data.DataColumn
        
        Private columnEgnavardenFlaggaBooleanDB1 As Global.System.Data.DataColumn
        
        Private columnKomptypScOptDB As Global.System.Data.DataColumn
        
        Private columnKomptypSeOptDB As Global.System.Data.DataColumn
        
        Private columnKomptypHeOptDB As Global.System.Data.DataColumn
        
        Private columnQ1CkbDB As Global.System.Data.DataColumn
        
        Private columnQ2CkbDB As Global.System.Data.DataColumn
        
        Private columnElCkbDB As Global.System.Data.DataColumn
        
        Private columnCOPCkbDB As Global.System.Data.DataColumn
        
        Private columnVPForeOptDB As Global.System.Data.DataColumn
        
        Private columnVPEfterOptDB As Global.System.Data.DataColumn
        
        Private columnVPParallellOptDB As Global.System.Data.DataColumn
        
        Private columnR5545OptDB As Global.System.Data.DataColumn
        
        Private columnR6040OptDB As Global.System.Data.DataColumn
        
        Private columnR7045OptDB As Global.System.Data.DataColumn
        
        Private columnR8060OptDB As Global.System.Data.DataColumn
        
        Private columnKBXDB As Global.System.Data.DataColumn
        
        Private columnQ2VVTxtDB As Global.System.Data.DataColumn
        
        Private columnQ1VVTxtDB As Global.System.Data.DataColumn
        
        Private columnEVVTxtDB As Global.System.Data.DataColumn
        
        Private columnCOPVVTxtDB As Global.System.Data.DataColumn
        
        Private columnVPRTypDB As Global.System.Data.DataColumn
        
        Private columnVPCOPSDB1 As Global.System.Data.DataColumn
        
        Private columnVPESDB As Global.System.Data.DataColumn
        
        Private columnVPQ2SDB As Global.System.Data.DataColumn
        
        Private columnVPQ1SDB As Global.System.Data.DataColumn
        
        Private columnKondenseringSDB As Global.System.Data.DataColumn
        
        Private columnForangningSDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr1SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr2SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr3SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr4SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr5SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr6SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr7SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr8SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr9SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr10SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr11SDB As Global.System.Data.DataColumn
        
        Private columnVPtimKorr12SDB As Global.System.Data.DataColumn
        
        Private columnCOPM1SDB As Global.System.Data.DataColumn
        
        Private columnCOPM2SDB As Global.System.Data.DataColumn
        
        Private columnCOPM3SDB As Global.System.Data.DataColumn
        
        Private columnCOPM4SDB As Global.System.Data.DataColumn
        
        Private columnCOPM5SDB As Global.System.Data.DataColumn
        
        Private columnCOPM6SDB As Global.System.Data.DataColumn
        
        Private columnCOPM7SDB As Global.System.Data.DataColumn
        
        Private columnCOPM8SDB As Global.System.Data.DataColumn
        
        Private columnCOPM9SDB As Global.System.Data.DataColumn
        
        Private columnCOPM10SDB As Global.System.Data.DataColumn
        
        Private columnCOPM11SDB As Global.System.Data.DataColumn
        
        Private columnCOPM12SDB As Global.System.Data.DataColumn
        
        Private columnQ1M1SDB As Global.System.Data.DataColumn
        
        Private columnQ1M2SDB As Global.System.Data.DataColumn
        
        Private columnQ1M3SDB As Global.System.Data.DataColumn
        
        Private columnQ1M4SDB As Global.System.Data.DataColumn
        
        Private columnQ1M5SDB As Global.System.Data.DataColumn
        
        Private columnQ1M6SDB As Global.System.Data.DataColumn
        
        Private columnQ1M7SDB As Global.System.Data.DataColumn
        
        Private columnQ1M8SDB As Global.System.Data.DataColumn
        
        Private columnQ1M9SDB As Global.System.Data.DataColumn
        
        Private columnQ1M10SDB As Global.System.Data.DataColumn
        
        Private columnQ1M11SDB As Global.System.Data.DataColumn
        
        Private columnQ1M12SDB As Global.System.Data.DataColumn
        
        Private columnQ2M1SDB As Global.System.Data.DataColumn
        
        Private columnQ2M2SDB As Global.System.Data.DataColumn
        
        Private columnQ2M3SDB As Global.System.Data.DataColumn
        
        Private columnQ2M4SDB As Global.System.Data.DataColumn
        
        Private columnQ2M5SDB As Global.System.Data.DataColumn
        
        Private columnQ2M6SDB As Global.System.Data.DataColumn
        
        Private columnQ2M7SDB As Global.System.Data.DataColumn
        
        Private columnQ2M8SDB As Global.System.Data.DataColumn
        
        Private columnQ2M9SDB As Global.System.Data.DataColumn
        
        Private columnQ2M10SDB As Global.System.Data.DataColumn
        
        Private columnQ2M11SDB As Global.System.Data.DataColumn
        
        Private columnQ2M12SDB As Global.System.Data.DataColumn
        
        Private columnEM1SDB As Global.System.Data.DataColumn
        
        Private columnEM2SDB As Global.System.Data.DataColumn
        
        Private columnEM3SDB As Global.System.Data.DataColumn
        
        Private columnEM4SDB As Global.System.Data.DataColumn
        
        Private columnEM5SDB As Global.System.Data.DataColumn
        
        Private columnEM6SDB As Global.System.Data.DataColumn
        
        Private columnEM7SDB As Global.System.Data.DataColumn
        
        Private columnEM8SDB As Global.System.Data.DataColumn
        
        Private columnEM9SDB As Global.System.Data.DataColumn
        
        Private columnEM10SDB As Global.System.Data.DataColumn
        
        Private columnEM11SDB As Global.System.Data.DataColumn
        
        Private columnEM12SDB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Varmepump"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PostindexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlaggaAvanceratBooleanDB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlaggaAvanceratBooleanDB1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VarmepumpRowChanging As VarmepumpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VarmepumpRowChanged As VarmepumpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VarmepumpRowDeleting As VarmepumpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VarmepumpRowDeleted As VarmepumpRowChangeEventHandler
        
    End Class
    
End Class
