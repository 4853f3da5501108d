Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnergitaxaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffektAvgiftSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EffektAvgiftSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffektAvgiftSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EffektAvgiftSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffektKostSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EffektKostSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffektKostSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EffektKostSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FastAvgiftSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FastAvgiftSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastAvgiftSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FastAvgiftSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FastAvgiftGasSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FastAvgiftGasSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastAvgiftGasSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FastAvgiftGasSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FastAvgiftElSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FastAvgiftElSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastAvgiftElSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FastAvgiftElSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EavgiftEgetSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EavgiftEgetSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EavgiftEgetSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EavgiftEgetSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OljekostSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.OljekostSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OljekostSDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.OljekostSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM2SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM3SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM4SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM5SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM6SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM7SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM8SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM9SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM10SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM11SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergiavgiftM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.EnergiavgiftM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiavgiftM12SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.EnergiavgiftM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM2SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM3SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM4SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM5SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM6SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM7SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM8SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM9SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM10SDB' in table 'Energitaxa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM11SDB' in table 'Energitaxa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlodesavgiftM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.FlodesavgiftM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlodesavgiftM12SDB' in table 'Energitaxa' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.FlodesavgiftM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM1SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM2SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElLogTidM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnergitaxa.ElLogTidM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElLogTidM3SDB' in table 'Energitaxa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnergitaxa.ElLogTidM3SDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
