Namespace EnDSTableAdapters
    
    Partial Public Class ProjdataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal FlaggaAvanceratBooleanDB As Boolean,  _
                    ByVal EgnavardenFlaggaBooleanDB As Boolean,  _
                    ByVal EgnavardenFlaggaTaxorBooleanDB As Boolean,  _
                    ByVal Dat1DateDB As Global.System.Nullable(Of Date),  _
                    ByVal Dat2DateDB As Global.System.Nullable(Of Date),  _
                    ByVal EnergitypDB As Global.System.Nullable(Of Integer),  _
                    ByVal OrtDB As Global.System.Nullable(Of Integer),  _
                    ByVal UtedimSDB As Global.System.Nullable(Of Integer),  _
                    ByVal ByggnadArValjSDB As Global.System.Nullable(Of Integer),  _
                    ByVal EnergivSDB As Global.System.Nullable(Of Double),  _
                    ByVal UtemedelSDB As Global.System.Nullable(Of Double),  _
                    ByVal InnetemperaturSDB As Global.System.Nullable(Of Double),  _
                    ByVal VVAndelSDB As Global.System.Nullable(Of Double),  _
                    ByVal DTVVSDB As Global.System.Nullable(Of Double),  _
                    ByVal VVOptDB As Boolean,  _
                    ByVal KVOptDB As Boolean,  _
                    ByVal VPCOPSDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVSDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal Flode2NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Flode1NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Energi2NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Energi1NSDB As Global.System.Nullable(Of Double),  _
                    ByVal BorrlangdTot As Global.System.Nullable(Of Double),  _
                    ByVal BorrhalAntal As Global.System.Nullable(Of Double),  _
                    ByVal Varmeledn As Global.System.Nullable(Of Double),  _
                    ByVal BorrhAvst As Global.System.Nullable(Of Double),  _
                    ByVal BhBergartValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhVarmeledSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhMarkTempSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhKBFlodeSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhLangdSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhLangdEjAktSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhKollektorValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhKBValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhKBMangdSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhBorrhalValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhKBAvstRorSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhVarmeledVattenSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhTidValjSDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhBorrhalAntalSDB As Global.System.Nullable(Of Short),  _
                    ByVal BhKBPumpVerknSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhKBPumpEffektSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhKBTryckfallOvrigtSDB As Global.System.Nullable(Of Double),  _
                    ByVal BhRorGemDNValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal BhRorLangdGemSDB As Global.System.Nullable(Of Double),  _
                    ByVal BOASDB As Global.System.Nullable(Of Double),  _
                    ByVal projSDB As String,  _
                    ByVal objektSDB As String,  _
                    ByVal PannaVerknM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal PannaVerknM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal VV1 As Global.System.Nullable(Of Double),  _
                    ByVal VV2 As Global.System.Nullable(Of Double),  _
                    ByVal VV3 As Global.System.Nullable(Of Double),  _
                    ByVal VV4 As Global.System.Nullable(Of Double),  _
                    ByVal VV5 As Global.System.Nullable(Of Double),  _
                    ByVal VV6 As Global.System.Nullable(Of Double),  _
                    ByVal VV7 As Global.System.Nullable(Of Double),  _
                    ByVal VV8 As Global.System.Nullable(Of Double),  _
                    ByVal VV9 As Global.System.Nullable(Of Double),  _
                    ByVal VV10 As Global.System.Nullable(Of Double),  _
                    ByVal VV11 As Global.System.Nullable(Of Double),  _
                    ByVal VV12 As Global.System.Nullable(Of Double),  _
                    ByVal VPQ1PerDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Postindex As Integer,  _
                    ByVal Original_FlaggaAvanceratBooleanDB As Boolean,  _
                    ByVal Original_EgnavardenFlaggaBooleanDB As Boolean,  _
                    ByVal Original_EgnavardenFlaggaTaxorBooleanDB As Boolean,  _
                    ByVal Original_Dat1DateDB As Global.System.Nullable(Of Date),  _
                    ByVal Original_Dat2DateDB As Global.System.Nullable(Of Date),  _
                    ByVal Original_EnergitypDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_OrtDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_UtedimSDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ByggnadArValjSDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_EnergivSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_UtemedelSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_InnetemperaturSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VVAndelSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_DTVVSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VVOptDB As Boolean,  _
                    ByVal Original_KVOptDB As Boolean,  _
                    ByVal Original_VPCOPSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Flode2NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Flode1NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Energi2NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Energi1NSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BorrlangdTot As Global.System.Nullable(Of Double),  _
                    ByVal Original_BorrhalAntal As Global.System.Nullable(Of Double),  _
                    ByVal Original_Varmeledn As Global.System.Nullable(Of Double),  _
                    ByVal Original_BorrhAvst As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhBergartValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhVarmeledSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhMarkTempSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhKBFlodeSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhLangdSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhLangdEjAktSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhKollektorValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhKBValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhKBMangdSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhBorrhalValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhKBAvstRorSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhVarmeledVattenSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhTidValjSDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhBorrhalAntalSDB As Global.System.Nullable(Of Short),  _
                    ByVal Original_BhKBPumpVerknSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhKBPumpEffektSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhKBTryckfallOvrigtSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BhRorGemDNValjDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BhRorLangdGemSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_BOASDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_projSDB As String,  _
                    ByVal Original_objektSDB As String,  _
                    ByVal Original_PannaVerknM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_PannaVerknM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV3 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV4 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV5 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV6 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV7 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV8 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV9 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV10 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV11 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VV12 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPQ1PerDB As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FlaggaAvanceratBooleanDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EgnavardenFlaggaBooleanDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EgnavardenFlaggaTaxorBooleanDB,Boolean)
            If (Dat1DateDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Dat1DateDB.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Dat2DateDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Dat2DateDB.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EnergitypDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EnergitypDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OrtDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(OrtDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (UtedimSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(UtedimSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ByggnadArValjSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ByggnadArValjSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EnergivSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EnergivSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (UtemedelSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UtemedelSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (InnetemperaturSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InnetemperaturSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (VVAndelSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(VVAndelSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DTVVSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DTVVSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(VVOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(KVOptDB,Boolean)
            If (VPCOPSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(VPCOPSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PannaVSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PannaVSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EffektAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(EffektAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Flode2NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Flode2NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Flode1NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Flode1NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Energi2NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Energi2NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Energi1NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Energi1NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (BorrlangdTot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BorrlangdTot.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BorrhalAntal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(BorrhalAntal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Varmeledn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Varmeledn.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BorrhAvst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(BorrhAvst.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BhBergartValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(BhBergartValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BhVarmeledSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BhVarmeledSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BhMarkTempSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(BhMarkTempSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BhKBFlodeSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BhKBFlodeSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BhLangdSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BhLangdSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BhLangdEjAktSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BhLangdEjAktSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BhKollektorValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(BhKollektorValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BhKBValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BhKBValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BhKBMangdSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BhKBMangdSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BhBorrhalValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(BhBorrhalValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BhKBAvstRorSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BhKBAvstRorSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BhVarmeledVattenSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(BhVarmeledVattenSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BhTidValjSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(BhTidValjSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BhBorrhalAntalSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(BhBorrhalAntalSDB.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (BhKBPumpVerknSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(BhKBPumpVerknSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BhKBPumpEffektSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(BhKBPumpEffektSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BhKBTryckfallOvrigtSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(BhKBTryckfallOvrigtSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BhRorGemDNValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(BhRorGemDNValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BhRorLangdGemSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(BhRorLangdGemSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (BOASDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(BOASDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (projSDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(projSDB,String)
            End If
            If (objektSDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(objektSDB,String)
            End If
            If (PannaVerknM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PannaVerknM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PannaVerknM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PannaVerknM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PannaVerknM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PannaVerknM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PannaVerknM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PannaVerknM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PannaVerknM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(PannaVerknM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PannaVerknM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(PannaVerknM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(PannaVerknM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (VV1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(VV1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (VV2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(VV2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (VV3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(VV3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (VV4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(VV4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (VV5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(VV5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (VV6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(VV6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (VV7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(VV7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (VV8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(VV8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (VV9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(VV9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (VV10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(VV10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VV11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(VV11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (VV12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(VV12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (VPQ1PerDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(VPQ1PerDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Postindex,Integer)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_FlaggaAvanceratBooleanDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_EgnavardenFlaggaBooleanDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_EgnavardenFlaggaTaxorBooleanDB,Boolean)
            If (Original_Dat1DateDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Dat1DateDB.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Dat2DateDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Dat2DateDB.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergitypDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_EnergitypDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_OrtDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_OrtDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_UtedimSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_UtedimSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_ByggnadArValjSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_ByggnadArValjSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergivSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_EnergivSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_UtemedelSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_UtemedelSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_InnetemperaturSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_InnetemperaturSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_VVAndelSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_VVAndelSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_DTVVSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DTVVSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_VVOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_KVOptDB,Boolean)
            If (Original_VPCOPSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_VPCOPSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_PannaVSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_EffektAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_Flode2NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Flode2NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Flode1NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Flode1NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Energi2NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Energi2NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_Energi1NSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Energi1NSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_BorrlangdTot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BorrlangdTot.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_BorrhalAntal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_BorrhalAntal.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Varmeledn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Varmeledn.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_BorrhAvst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_BorrhAvst.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_BhBergartValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_BhBergartValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_BhVarmeledSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_BhVarmeledSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_BhMarkTempSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_BhMarkTempSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBFlodeSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_BhKBFlodeSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_BhLangdSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_BhLangdSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_BhLangdEjAktSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_BhLangdEjAktSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKollektorValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_BhKollektorValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_BhKBValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBMangdSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_BhKBMangdSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_BhBorrhalValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_BhBorrhalValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBAvstRorSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_BhKBAvstRorSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_BhVarmeledVattenSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_BhVarmeledVattenSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_BhTidValjSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_BhTidValjSDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_BhBorrhalAntalSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_BhBorrhalAntalSDB.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBPumpVerknSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_BhKBPumpVerknSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBPumpEffektSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_BhKBPumpEffektSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_BhKBTryckfallOvrigtSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_BhKBTryckfallOvrigtSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_BhRorGemDNValjDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_BhRorGemDNValjDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_BhRorLangdGemSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_BhRorLangdGemSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_BOASDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_BOASDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_projSDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_projSDB,String)
            End If
            If (Original_objektSDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_objektSDB,String)
            End If
            If (Original_PannaVerknM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_PannaVerknM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_PannaVerknM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_PannaVerknM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_PannaVerknM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_PannaVerknM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_PannaVerknM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_PannaVerknM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_PannaVerknM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_PannaVerknM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_PannaVerknM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_PannaVerknM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_PannaVerknM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_PannaVerknM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_VV1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_VV1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_VV2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_VV2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_VV3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_VV3.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_VV4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_VV4.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_VV5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_VV5.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_VV6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_VV6.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_VV7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_VV7.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_VV8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_VV8.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_VV9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_VV9.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_VV10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_VV10.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_VV11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_VV11.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_VV12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_VV12.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_VPQ1PerDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_VPQ1PerDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
