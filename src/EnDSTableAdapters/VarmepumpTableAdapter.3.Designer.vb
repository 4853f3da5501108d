Option Strict Off
Option Explicit On

Namespace EnDSTableAdapters
    
    Partial Public Class VarmepumpTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal KBXDB As Global.System.Nullable(Of Integer),  _
                    ByVal Q2VVTxtDB As String,  _
                    ByVal Q1VVTxtDB As String,  _
                    ByVal EVVTxtDB As String,  _
                    ByVal COPVVTxtDB As String,  _
                    ByVal VPRTypDB As Global.System.Nullable(Of Integer),  _
                    ByVal VPCOPSDB1 As Global.System.Nullable(Of Double),  _
                    ByVal VPESDB As Global.System.Nullable(Of Double),  _
                    ByVal VPQ2SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPQ1SDB As Global.System.Nullable(Of Double),  _
                    ByVal KondenseringSDB As Global.System.Nullable(Of Double),  _
                    ByVal ForangningSDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr1SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr2SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr3SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr4SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr5SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr6SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr7SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr8SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr9SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr10SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr11SDB As Global.System.Nullable(Of Double),  _
                    ByVal VPtimKorr12SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal COPM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q1M12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Q2M12SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal EM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Postindex As Integer,  _
                    ByVal Original_FlaggaAvanceratBooleanDB1 As Boolean,  _
                    ByVal Original_EgnavardenFlaggaBooleanDB1 As Boolean,  _
                    ByVal Original_KomptypScOptDB As Boolean,  _
                    ByVal Original_KomptypSeOptDB As Boolean,  _
                    ByVal Original_KomptypHeOptDB As Boolean,  _
                    ByVal Original_Q1CkbDB As Boolean,  _
                    ByVal Original_Q2CkbDB As Boolean,  _
                    ByVal Original_ElCkbDB As Boolean,  _
                    ByVal Original_COPCkbDB As Boolean,  _
                    ByVal Original_VPForeOptDB As Boolean,  _
                    ByVal Original_VPEfterOptDB As Boolean,  _
                    ByVal Original_VPParallellOptDB As Boolean,  _
                    ByVal Original_R5545OptDB As Boolean,  _
                    ByVal Original_R6040OptDB As Boolean,  _
                    ByVal Original_R7045OptDB As Boolean,  _
                    ByVal Original_R8060OptDB As Boolean,  _
                    ByVal Original_KBXDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Q2VVTxtDB As String,  _
                    ByVal Original_Q1VVTxtDB As String,  _
                    ByVal Original_EVVTxtDB As String,  _
                    ByVal Original_COPVVTxtDB As String,  _
                    ByVal Original_VPRTypDB As Global.System.Nullable(Of Integer),  _
                    ByVal Original_VPCOPSDB1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPESDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPQ2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPQ1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_KondenseringSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_ForangningSDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_VPtimKorr12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_COPM12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q1M12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_Q2M12SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM1SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM2SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM3SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM4SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM5SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM6SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM7SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM8SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM9SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM10SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM11SDB As Global.System.Nullable(Of Double),  _
                    ByVal Original_EM12SDB As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FlaggaAvanceratBooleanDB1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EgnavardenFlaggaBooleanDB1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(KomptypScOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(KomptypSeOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(KomptypHeOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Q1CkbDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Q2CkbDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ElCkbDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(COPCkbDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(VPForeOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(VPEfterOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(VPParallellOptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(R5545OptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(R6040OptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(R7045OptDB, Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(R8060OptDB, Boolean)
            If (KBXDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(KBXDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Q2VVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Q2VVTxtDB,String)
            End If
            If (Q1VVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Q1VVTxtDB,String)
            End If
            If (EVVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(EVVTxtDB,String)
            End If
            If (COPVVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(COPVVTxtDB,String)
            End If
            If (VPRTypDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(VPRTypDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (VPCOPSDB1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(VPCOPSDB1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VPESDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(VPESDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VPQ2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(VPQ2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VPQ1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(VPQ1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (KondenseringSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(KondenseringSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ForangningSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ForangningSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(VPtimKorr1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(VPtimKorr2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(VPtimKorr3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(VPtimKorr4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(VPtimKorr5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(VPtimKorr6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(VPtimKorr7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(VPtimKorr8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(VPtimKorr9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(VPtimKorr10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(VPtimKorr11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(VPtimKorr12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (COPM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(COPM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (COPM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(COPM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (COPM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(COPM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (COPM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(COPM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (COPM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(COPM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (COPM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(COPM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (COPM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(COPM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (COPM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(COPM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (COPM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(COPM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (COPM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(COPM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (COPM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(COPM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (COPM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(COPM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Q1M1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Q1M1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Q1M2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Q1M2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Q1M3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Q1M3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Q1M4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Q1M4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Q1M5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Q1M5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Q1M6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Q1M6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Q1M7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Q1M7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Q1M8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Q1M8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Q1M9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Q1M9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Q1M10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Q1M10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Q1M11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Q1M11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Q1M12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Q1M12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Q2M1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Q2M1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Q2M2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Q2M2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Q2M3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Q2M3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Q2M4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Q2M4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Q2M5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Q2M5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Q2M6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Q2M6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Q2M7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Q2M7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Q2M8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Q2M8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Q2M9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Q2M9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Q2M10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Q2M10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Q2M11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Q2M11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Q2M12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Q2M12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (EM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(EM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (EM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(EM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (EM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(EM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (EM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(EM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (EM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(EM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (EM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(EM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (EM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(EM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (EM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(EM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (EM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(EM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (EM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(EM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (EM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(EM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (EM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(EM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Postindex,Integer)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_FlaggaAvanceratBooleanDB1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_EgnavardenFlaggaBooleanDB1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_KomptypScOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_KomptypSeOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_KomptypHeOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Q1CkbDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Q2CkbDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_ElCkbDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_COPCkbDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_VPForeOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_VPEfterOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_VPParallellOptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_R5545OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_R6040OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_R7045OptDB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_R8060OptDB,Boolean)
            If (Original_KBXDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_KBXDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2VVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Q2VVTxtDB,String)
            End If
            If (Original_Q1VVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Q1VVTxtDB,String)
            End If
            If (Original_EVVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_EVVTxtDB,String)
            End If
            If (Original_COPVVTxtDB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_COPVVTxtDB,String)
            End If
            If (Original_VPRTypDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_VPRTypDB.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_VPCOPSDB1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_VPCOPSDB1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_VPESDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_VPESDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_VPQ2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_VPQ2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_VPQ1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_VPQ1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_KondenseringSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_KondenseringSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_ForangningSDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_ForangningSDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_VPtimKorr1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_VPtimKorr2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_VPtimKorr3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_VPtimKorr4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_VPtimKorr5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_VPtimKorr6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_VPtimKorr7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_VPtimKorr8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_VPtimKorr9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_VPtimKorr10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_VPtimKorr11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_VPtimKorr12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_VPtimKorr12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_COPM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_COPM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_COPM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_COPM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_COPM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_COPM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_COPM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_COPM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_COPM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_COPM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_COPM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_COPM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_COPM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Q1M1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Q1M2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Q1M3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Q1M4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Q1M5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Q1M6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_Q1M7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_Q1M8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Q1M9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_Q1M10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Q1M11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_Q1M12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Q1M12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Q2M1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Q2M2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Q2M3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Q2M4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Q2M5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_Q2M6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_Q2M7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Q2M8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_Q2M9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Q2M10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_Q2M11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_Q2M12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Q2M12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_EM1SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_EM1SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_EM2SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_EM2SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_EM3SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_EM3SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_EM4SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_EM4SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_EM5SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_EM5SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_EM6SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_EM6SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_EM7SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_EM7SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_EM8SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_EM8SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_EM9SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_EM9SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_EM10SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_EM10SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_EM11SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_EM11SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_EM12SDB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_EM12SDB.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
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
