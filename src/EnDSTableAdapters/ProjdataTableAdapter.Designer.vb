Imports Mono.Data.Sqlite

Namespace EnDSTableAdapters
    
    Partial Public Class ProjdataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal VPQ1PerDB As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FlaggaAvanceratBooleanDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(EgnavardenFlaggaBooleanDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(EgnavardenFlaggaTaxorBooleanDB,Boolean)
            If (Dat1DateDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Dat1DateDB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Dat2DateDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Dat2DateDB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EnergitypDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(EnergitypDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OrtDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OrtDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (UtedimSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(UtedimSDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ByggnadArValjSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ByggnadArValjSDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EnergivSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EnergivSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (UtemedelSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UtemedelSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (InnetemperaturSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(InnetemperaturSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (VVAndelSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(VVAndelSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (DTVVSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DTVVSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(VVOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(KVOptDB,Boolean)
            If (VPCOPSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VPCOPSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (PannaVSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PannaVSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EffektAvgiftSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(EffektAvgiftSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Flode2NSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Flode2NSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Flode1NSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Flode1NSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Energi2NSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Energi2NSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Energi1NSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Energi1NSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (BorrlangdTot.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(BorrlangdTot.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (BorrhalAntal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(BorrhalAntal.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Varmeledn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Varmeledn.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BorrhAvst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(BorrhAvst.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (BhBergartValjDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(BhBergartValjDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (BhVarmeledSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BhVarmeledSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (BhMarkTempSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BhMarkTempSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BhKBFlodeSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BhKBFlodeSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BhLangdSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BhLangdSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (BhLangdEjAktSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BhLangdEjAktSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (BhKollektorValjDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(BhKollektorValjDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BhKBValjDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BhKBValjDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BhKBMangdSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BhKBMangdSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (BhBorrhalValjDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(BhBorrhalValjDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BhKBAvstRorSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BhKBAvstRorSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BhVarmeledVattenSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BhVarmeledVattenSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (BhTidValjSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(BhTidValjSDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BhBorrhalAntalSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(BhBorrhalAntalSDB.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (BhKBPumpVerknSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(BhKBPumpVerknSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (BhKBPumpEffektSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(BhKBPumpEffektSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (BhKBTryckfallOvrigtSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(BhKBTryckfallOvrigtSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (BhRorGemDNValjDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(BhRorGemDNValjDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (BhRorLangdGemSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(BhRorLangdGemSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (BOASDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(BOASDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (projSDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(projSDB,String)
            End If
            If (objektSDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(objektSDB,String)
            End If
            If (PannaVerknM1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PannaVerknM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PannaVerknM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PannaVerknM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PannaVerknM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PannaVerknM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PannaVerknM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PannaVerknM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PannaVerknM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PannaVerknM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PannaVerknM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PannaVerknM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PannaVerknM12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PannaVerknM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (VV1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(VV1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (VV2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(VV2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (VV3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(VV3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (VV4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(VV4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (VV5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(VV5.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (VV6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(VV6.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (VV7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(VV7.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (VV8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(VV8.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (VV9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(VV9.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (VV10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(VV10.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VV11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(VV11.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (VV12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(VV12.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (VPQ1PerDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(VPQ1PerDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
