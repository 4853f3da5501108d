Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VarmepumpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M3SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M4SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M5SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M6SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M7SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M8SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M9SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M10SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M11SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2M12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2M12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2M12SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2M12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM3SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM3SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM3SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM3SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM4SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM4SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM4SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM4SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM5SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM5SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM5SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM5SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM6SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM6SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM6SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM6SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM7SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM7SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM7SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM7SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM8SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM8SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM8SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM8SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM9SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM9SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM9SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM9SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM10SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM10SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM10SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM10SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM11SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM11SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM11SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM11SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EM12SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EM12SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM12SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EM12SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFlaggaAvanceratBooleanDB1Null() As Boolean
            Return Me.IsNull(Me.tableVarmepump.FlaggaAvanceratBooleanDB1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFlaggaAvanceratBooleanDB1Null()
            Me(Me.tableVarmepump.FlaggaAvanceratBooleanDB1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEgnavardenFlaggaBooleanDB1Null() As Boolean
            Return Me.IsNull(Me.tableVarmepump.EgnavardenFlaggaBooleanDB1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEgnavardenFlaggaBooleanDB1Null()
            Me(Me.tableVarmepump.EgnavardenFlaggaBooleanDB1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomptypScOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.KomptypScOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomptypScOptDBNull()
            Me(Me.tableVarmepump.KomptypScOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomptypSeOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.KomptypSeOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomptypSeOptDBNull()
            Me(Me.tableVarmepump.KomptypSeOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomptypHeOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.KomptypHeOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomptypHeOptDBNull()
            Me(Me.tableVarmepump.KomptypHeOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQ1CkbDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.Q1CkbDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQ1CkbDBNull()
            Me(Me.tableVarmepump.Q1CkbDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQ2CkbDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.Q2CkbDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQ2CkbDBNull()
            Me(Me.tableVarmepump.Q2CkbDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElCkbDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.ElCkbDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElCkbDBNull()
            Me(Me.tableVarmepump.ElCkbDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOPCkbDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.COPCkbDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOPCkbDBNull()
            Me(Me.tableVarmepump.COPCkbDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPForeOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.VPForeOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPForeOptDBNull()
            Me(Me.tableVarmepump.VPForeOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPEfterOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.VPEfterOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPEfterOptDBNull()
            Me(Me.tableVarmepump.VPEfterOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPParallellOptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.VPParallellOptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPParallellOptDBNull()
            Me(Me.tableVarmepump.VPParallellOptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR5545OptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.R5545OptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR5545OptDBNull()
            Me(Me.tableVarmepump.R5545OptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR6040OptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.R6040OptDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetR6040OptDBNull()
            Me(Me.tableVarmepump.R6040OptDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsR7045OptDBNull() As Boolean
            Return Me.IsNull(Me.tableVarmepump.R7045OptDBColumn)
        End Function
        
    End Class
    
End Class
