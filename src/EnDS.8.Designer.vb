Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnergitaxaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM4SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM5SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM6SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM7SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM8SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM9SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM10SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM11SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM12SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM2SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM3SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM4SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM5SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM6SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM7SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM8SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM9SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM10SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM11SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogAvgiftM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogAvgiftM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogAvgiftM12SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogAvgiftM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM2SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM3SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM4SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM5SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM6SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM7SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM8SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM9SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM10SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM11SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElHogAvgiftM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElHogAvgiftM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElHogAvgiftM12SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElHogAvgiftM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffektavgiftFJVM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EffektavgiftFJVM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffektavgiftFJVM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EffektavgiftFJVM1SDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
