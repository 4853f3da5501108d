Namespace EnDSTableAdapters
    
    Partial Public Class EnergitaxaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EavgiftBerOptDB As Boolean,  _
                    ByVal EavgiftEgetOptDB As Boolean,  _
                    ByVal EavgiftEne21OptDB As Boolean,  _
                    ByVal EavgiftEne22OptDB As Boolean,  _
                    ByVal EffektAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektKostSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftGasSDB As Global.System.Nullable(Of Double),  _
                    ByVal FastAvgiftElSDB As Global.System.Nullable(Of Double),  _
                    ByVal EavgiftEgetSDB As Global.System.Nullable(Of Double),  _
                    ByVal OljekostSDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal EnergiavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal FlodesavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogTidM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElLogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal ElHogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal EffektavgiftFJVM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EavgiftBerOptDB As Boolean,  _
                    ByVal Original_EavgiftEgetOptDB As Boolean,  _
                    ByVal Original_EavgiftEne21OptDB As Boolean,  _
                    ByVal Original_EavgiftEne22OptDB As Boolean,  _
                    ByVal Original_Postindex As Integer,  _
                    ByVal Original_EffektAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektKostSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FastAvgiftSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FastAvgiftGasSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FastAvgiftElSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EavgiftEgetSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_OljekostSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EnergiavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_FlodesavgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogTidM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElLogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ElHogAvgiftM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EffektavgiftFJVM12SDB As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EavgiftBerOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EavgiftEgetOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EavgiftEne21OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EavgiftEne22OptDB,Boolean)
            If (EffektAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EffektAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EffektKostSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EffektKostSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (FastAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FastAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FastAvgiftGasSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FastAvgiftGasSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (FastAvgiftElSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FastAvgiftElSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EavgiftEgetSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EavgiftEgetSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (OljekostSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OljekostSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EnergiavgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EnergiavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EnergiavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(EnergiavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EnergiavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(EnergiavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EnergiavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(EnergiavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(EnergiavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EnergiavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EnergiavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (EnergiavgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(EnergiavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(FlodesavgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(FlodesavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(FlodesavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(FlodesavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(FlodesavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(FlodesavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FlodesavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(FlodesavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FlodesavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(FlodesavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(FlodesavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (FlodesavgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(FlodesavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ElLogTidM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(ElLogTidM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(ElLogTidM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ElLogTidM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ElLogTidM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(ElLogTidM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ElLogTidM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(ElLogTidM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ElLogTidM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ElLogTidM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ElLogTidM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ElLogTidM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ElLogTidM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ElLogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ElLogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ElLogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ElLogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ElLogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ElLogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ElLogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ElLogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ElLogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ElLogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ElLogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ElLogAvgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ElLogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ElHogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ElHogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ElHogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ElHogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ElHogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ElHogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ElHogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(ElHogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(ElHogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ElHogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(ElHogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ElHogAvgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ElHogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(EffektavgiftFJVM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(EffektavgiftFJVM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(EffektavgiftFJVM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(EffektavgiftFJVM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(EffektavgiftFJVM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(EffektavgiftFJVM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(EffektavgiftFJVM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(EffektavgiftFJVM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(EffektavgiftFJVM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(EffektavgiftFJVM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(EffektavgiftFJVM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (EffektavgiftFJVM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(EffektavgiftFJVM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_EavgiftBerOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_EavgiftEgetOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_EavgiftEne21OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_EavgiftEne22OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Postindex,Integer)
            If (Original_EffektAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_EffektAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektKostSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_EffektKostSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_FastAvgiftSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_FastAvgiftSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_FastAvgiftGasSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_FastAvgiftGasSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_FastAvgiftElSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_FastAvgiftElSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_EavgiftEgetSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_EavgiftEgetSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_OljekostSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_OljekostSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_EnergiavgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_EnergiavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_EnergiavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_EnergiavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_EnergiavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_EnergiavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_EnergiavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_EnergiavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_EnergiavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_EnergiavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_EnergiavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_EnergiavgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_EnergiavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_FlodesavgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_FlodesavgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_FlodesavgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_FlodesavgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_FlodesavgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_FlodesavgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_FlodesavgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_FlodesavgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_FlodesavgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_FlodesavgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_FlodesavgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_FlodesavgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_FlodesavgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ElLogTidM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_ElLogTidM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ElLogTidM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_ElLogTidM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_ElLogTidM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_ElLogTidM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_ElLogTidM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_ElLogTidM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_ElLogTidM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_ElLogTidM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_ElLogTidM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogTidM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_ElLogTidM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_ElLogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_ElLogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_ElLogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_ElLogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_ElLogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_ElLogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_ElLogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_ElLogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_ElLogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_ElLogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_ElLogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_ElLogAvgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_ElLogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_ElHogAvgiftM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_ElHogAvgiftM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_ElHogAvgiftM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_ElHogAvgiftM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_ElHogAvgiftM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_ElHogAvgiftM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_ElHogAvgiftM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_ElHogAvgiftM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_ElHogAvgiftM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_ElHogAvgiftM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_ElHogAvgiftM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_ElHogAvgiftM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_ElHogAvgiftM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_EffektavgiftFJVM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_EffektavgiftFJVM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_EffektavgiftFJVM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_EffektavgiftFJVM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_EffektavgiftFJVM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_EffektavgiftFJVM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_EffektavgiftFJVM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_EffektavgiftFJVM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_EffektavgiftFJVM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_EffektavgiftFJVM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_EffektavgiftFJVM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_EffektavgiftFJVM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_EffektavgiftFJVM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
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
