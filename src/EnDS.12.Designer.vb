Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV5Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV5Null()
            Me(Me.tableProjdata.VV5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV6Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV6Null()
            Me(Me.tableProjdata.VV6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV7Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV7Null()
            Me(Me.tableProjdata.VV7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV8Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV8Null()
            Me(Me.tableProjdata.VV8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV9Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV9Null()
            Me(Me.tableProjdata.VV9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV10Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV10Null()
            Me(Me.tableProjdata.VV10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV11Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV11Null()
            Me(Me.tableProjdata.VV11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVV12Null() As Boolean
            Return Me.IsNull(Me.tableProjdata.VV12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVV12Null()
            Me(Me.tableProjdata.VV12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVPQ1PerDBNull() As Boolean
            Return Me.IsNull(Me.tableProjdata.VPQ1PerDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVPQ1PerDBNull()
            Me(Me.tableProjdata.VPQ1PerDBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VarmepumpRow
        Inherits Global.System.Data.DataRow
        
        Private tableVarmepump As VarmepumpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVarmepump = CType(Me.Table,VarmepumpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Postindex() As Integer
            Get
                Return CType(Me(Me.tableVarmepump.PostindexColumn),Integer)
            End Get
            Set
                Me(Me.tableVarmepump.PostindexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlaggaAvanceratBooleanDB1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.FlaggaAvanceratBooleanDB1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlaggaAvanceratBooleanDB1' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.FlaggaAvanceratBooleanDB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EgnavardenFlaggaBooleanDB1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EgnavardenFlaggaBooleanDB1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EgnavardenFlaggaBooleanDB1' in table 'Varmepump' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EgnavardenFlaggaBooleanDB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomptypScOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.KomptypScOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KomptypScOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.KomptypScOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomptypSeOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.KomptypSeOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KomptypSeOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.KomptypSeOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KomptypHeOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.KomptypHeOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KomptypHeOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.KomptypHeOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1CkbDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1CkbDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1CkbDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1CkbDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2CkbDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2CkbDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2CkbDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2CkbDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElCkbDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.ElCkbDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElCkbDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.ElCkbDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPCkbDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPCkbDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPCkbDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPCkbDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPForeOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPForeOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPForeOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPForeOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPEfterOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPEfterOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPEfterOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPEfterOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPParallellOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPParallellOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPParallellOptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPParallellOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R5545OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.R5545OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R5545OptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.R5545OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R6040OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.R6040OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R6040OptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.R6040OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R7045OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.R7045OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R7045OptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.R7045OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property R8060OptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.R8060OptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R8060OptDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.R8060OptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KBXDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.KBXDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KBXDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.KBXDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q2VVTxtDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q2VVTxtDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2VVTxtDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q2VVTxtDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q1VVTxtDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.Q1VVTxtDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q1VVTxtDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.Q1VVTxtDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EVVTxtDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.EVVTxtDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EVVTxtDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.EVVTxtDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COPVVTxtDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.COPVVTxtDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COPVVTxtDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.COPVVTxtDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPRTypDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPRTypDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPRTypDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPRTypDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPCOPSDB1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPCOPSDB1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPCOPSDB1' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPCOPSDB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPESDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPESDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPESDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPESDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPQ2SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPQ2SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPQ2SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPQ2SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPQ1SDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.VPQ1SDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPQ1SDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.VPQ1SDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KondenseringSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.KondenseringSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KondenseringSDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.KondenseringSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ForangningSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVarmepump.ForangningSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForangningSDB' in table 'Varmepump' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVarmepump.ForangningSDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
