Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flode1NSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Flode1NSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flode1NSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Flode1NSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Energi2NSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Energi2NSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energi2NSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Energi2NSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Energi1NSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Energi1NSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Energi1NSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Energi1NSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorrlangdTot() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BorrlangdTotColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorrlangdTot' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BorrlangdTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorrhalAntal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BorrhalAntalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorrhalAntal' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BorrhalAntalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Varmeledn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.VarmelednColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varmeledn' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.VarmelednColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BorrhAvst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BorrhAvstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorrhAvst' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BorrhAvstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhBergartValjDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhBergartValjDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhBergartValjDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhBergartValjDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhVarmeledSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhVarmeledSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhVarmeledSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhVarmeledSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhMarkTempSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhMarkTempSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhMarkTempSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhMarkTempSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBFlodeSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBFlodeSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBFlodeSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBFlodeSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhLangdSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhLangdSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhLangdSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhLangdSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhLangdEjAktSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhLangdEjAktSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhLangdEjAktSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhLangdEjAktSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKollektorValjDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKollektorValjDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKollektorValjDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKollektorValjDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBValjDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBValjDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBValjDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBValjDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBMangdSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBMangdSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBMangdSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBMangdSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhBorrhalValjDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhBorrhalValjDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhBorrhalValjDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhBorrhalValjDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBAvstRorSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBAvstRorSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBAvstRorSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBAvstRorSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhVarmeledVattenSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhVarmeledVattenSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhVarmeledVattenSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhVarmeledVattenSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhTidValjSDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhTidValjSDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhTidValjSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhTidValjSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhBorrhalAntalSDB() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhBorrhalAntalSDBColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhBorrhalAntalSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhBorrhalAntalSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBPumpVerknSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBPumpVerknSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBPumpVerknSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBPumpVerknSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBPumpEffektSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBPumpEffektSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBPumpEffektSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBPumpEffektSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhKBTryckfallOvrigtSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhKBTryckfallOvrigtSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhKBTryckfallOvrigtSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhKBTryckfallOvrigtSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhRorGemDNValjDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhRorGemDNValjDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhRorGemDNValjDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhRorGemDNValjDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BhRorLangdGemSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BhRorLangdGemSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BhRorLangdGemSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BhRorLangdGemSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOASDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.BOASDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOASDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.BOASDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property projSDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.projSDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'projSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.projSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property objektSDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.objektSDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'objektSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.objektSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM1SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM2SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM3SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM4SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM5SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM6SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVerknM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVerknM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVerknM7SDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVerknM7SDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
