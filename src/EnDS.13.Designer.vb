Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VarmepumpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr3SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr4SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr5SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr6SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr7SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr8SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr9SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr10SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr11SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPtimKorr12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPtimKorr12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPtimKorr12SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPtimKorr12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM3SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM4SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM5SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM6SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM7SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM8SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM9SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM10SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM11SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPM12SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M3SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M4SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M5SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M6SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M7SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M8SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M9SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M10SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M11SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1M12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1M12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1M12SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1M12SDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
