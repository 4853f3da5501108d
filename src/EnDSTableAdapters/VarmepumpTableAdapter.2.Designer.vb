Namespace EnDSTableAdapters
    
    Partial Public Class VarmepumpTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal EM12SDB As Global.System.Nullable(Of Double)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FlaggaAvanceratBooleanDB1,Boolean)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(EgnavardenFlaggaBooleanDB1,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(KomptypScOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(KomptypSeOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(KomptypHeOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Q1CkbDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Q2CkbDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ElCkbDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(COPCkbDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(VPForeOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(VPEfterOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(VPParallellOptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(R5545OptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(R6040OptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(R7045OptDB,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(R8060OptDB,Boolean)
            If (KBXDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(KBXDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Q2VVTxtDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Q2VVTxtDB,String)
            End If
            If (Q1VVTxtDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Q1VVTxtDB,String)
            End If
            If (EVVTxtDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EVVTxtDB,String)
            End If
            If (COPVVTxtDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(COPVVTxtDB,String)
            End If
            If (VPRTypDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(VPRTypDB.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (VPCOPSDB1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(VPCOPSDB1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (VPESDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(VPESDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (VPQ2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(VPQ2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (VPQ1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VPQ1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (KondenseringSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(KondenseringSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ForangningSDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ForangningSDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(VPtimKorr1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(VPtimKorr2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(VPtimKorr3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(VPtimKorr4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(VPtimKorr5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(VPtimKorr6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(VPtimKorr7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(VPtimKorr8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(VPtimKorr9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(VPtimKorr10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(VPtimKorr11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (VPtimKorr12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(VPtimKorr12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (COPM1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(COPM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (COPM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(COPM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (COPM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(COPM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (COPM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(COPM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (COPM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(COPM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (COPM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(COPM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (COPM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(COPM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (COPM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(COPM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (COPM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(COPM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (COPM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(COPM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (COPM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(COPM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (COPM12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(COPM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Q1M1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Q1M1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Q1M2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Q1M2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Q1M3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Q1M3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Q1M4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Q1M4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Q1M5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Q1M5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Q1M6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Q1M6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Q1M7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Q1M7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Q1M8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Q1M8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Q1M9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Q1M9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Q1M10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Q1M10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Q1M11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Q1M11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Q1M12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Q1M12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Q2M1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Q2M1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Q2M2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Q2M2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Q2M3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Q2M3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Q2M4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Q2M4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Q2M5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Q2M5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Q2M6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Q2M6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Q2M7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Q2M7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Q2M8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Q2M8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Q2M9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Q2M9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Q2M10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Q2M10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Q2M11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Q2M11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Q2M12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Q2M12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (EM1SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(EM1SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (EM2SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(EM2SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (EM3SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(EM3SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (EM4SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(EM4SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (EM5SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(EM5SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (EM6SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(EM6SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (EM7SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(EM7SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (EM8SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(EM8SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (EM9SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(EM9SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (EM10SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(EM10SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (EM11SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(EM11SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (EM12SDB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(EM12SDB.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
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
