Namespace EnDSTableAdapters
    
    Partial Public Class VarmepumpTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _commandCollection() As Global.Mono.Data.Sqlite.SqliteCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = EnDSDatabas.Anslutningstext(My.MySettings.Default.EnergiDB2003ConnectionString)
            EnDSDatabas.SkapaTabeller(Me._connection)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Global.Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Postindex, FlaggaAvanceratBooleanDB1, EgnavardenFlaggaBooleanDB1, Komptyp" & _
                "ScOptDB, KomptypSeOptDB, KomptypHeOptDB, Q1CkbDB, Q2CkbDB, ElCkbDB, COPCkbDB, VP" & _
                "ForeOptDB, VPEfterOptDB, VPParallellOptDB, R5545OptDB, R6040OptDB, R7045OptDB, R" & _
                "8060OptDB, KBXDB, Q2VVTxtDB, Q1VVTxtDB, EVVTxtDB, COPVVTxtDB, VPRTypDB, VPCOPSDB" & _
                "1, VPESDB, VPQ2SDB, VPQ1SDB, KondenseringSDB, ForangningSDB, VPtimKorr1SDB, VPtim" & _
                "Korr2SDB, VPtimKorr3SDB, VPtimKorr4SDB, VPtimKorr5SDB, VPtimKorr6SDB, VPtimKorr7" & _
                "SDB, VPtimKorr8SDB, VPtimKorr9SDB, VPtimKorr10SDB, VPtimKorr11SDB, VPtimKorr12SD" & _
                "B, COPM1SDB, COPM2SDB, COPM3SDB, COPM4SDB, COPM5SDB, COPM6SDB, COPM7SDB, COPM8SD" & _
                "B, COPM9SDB, COPM10SDB, COPM11SDB, COPM12SDB, Q1M1SDB, Q1M2SDB, Q1M3SDB, Q1M4SDB," & _
                " Q1M5SDB, Q1M6SDB, Q1M7SDB, Q1M8SDB, Q1M9SDB, Q1M10SDB, Q1M11SDB, Q1M12SDB, Q2M1S" & _
                "DB, Q2M2SDB, Q2M3SDB, Q2M4SDB, Q2M5SDB, Q2M6SDB, Q2M7SDB, Q2M8SDB, Q2M9SDB, Q2M10" & _
                "SDB, Q2M11SDB, Q2M12SDB, EM1SDB, EM2SDB, EM3SDB, EM4SDB, EM5SDB, EM6SDB, EM7SDB," & _
                " EM8SDB, EM9SDB, EM10SDB, EM11SDB, EM12SDB FROM Varmepump"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As EnDS.VarmepumpDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As EnDS.VarmepumpDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As EnDS.VarmepumpDataTable = New EnDS.VarmepumpDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As EnDS.VarmepumpDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As EnDS) As Integer
            Return Me.Adapter.Update(dataSet, "Varmepump")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
