Option Strict Off
Option Explicit On

Partial Public Class EnDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EnergitaxaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElHogAvgiftM9SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.ElHogAvgiftM9SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElHogAvgiftM9SDBNull()
            Me(Me.tableEnergitaxa.ElHogAvgiftM9SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElHogAvgiftM10SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.ElHogAvgiftM10SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElHogAvgiftM10SDBNull()
            Me(Me.tableEnergitaxa.ElHogAvgiftM10SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElHogAvgiftM11SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.ElHogAvgiftM11SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElHogAvgiftM11SDBNull()
            Me(Me.tableEnergitaxa.ElHogAvgiftM11SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElHogAvgiftM12SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.ElHogAvgiftM12SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElHogAvgiftM12SDBNull()
            Me(Me.tableEnergitaxa.ElHogAvgiftM12SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM1SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM1SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM1SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM1SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM2SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM2SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM2SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM2SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM3SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM3SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM3SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM3SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM4SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM4SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM4SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM4SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM5SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM5SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM5SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM5SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM6SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM6SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM6SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM6SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM7SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM7SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM7SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM7SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM8SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM8SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM8SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM8SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM9SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM9SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM9SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM9SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM10SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM10SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM10SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM10SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM11SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM11SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM11SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM11SDBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEffektavgiftFJVM12SDBNull() As Boolean
            Return Me.IsNull(Me.tableEnergitaxa.EffektavgiftFJVM12SDBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEffektavgiftFJVM12SDBNull()
            Me(Me.tableEnergitaxa.EffektavgiftFJVM12SDBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjdataRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjdata As ProjdataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjdata = CType(Me.Table,ProjdataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Postindex() As Integer
            Get
                Return CType(Me(Me.tableProjdata.PostindexColumn),Integer)
            End Get
            Set
                Me(Me.tableProjdata.PostindexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FlaggaAvanceratBooleanDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.FlaggaAvanceratBooleanDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlaggaAvanceratBooleanDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.FlaggaAvanceratBooleanDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EgnavardenFlaggaBooleanDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.EgnavardenFlaggaBooleanDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EgnavardenFlaggaBooleanDB' in table 'Projdata' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.EgnavardenFlaggaBooleanDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EgnavardenFlaggaTaxorBooleanDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.EgnavardenFlaggaTaxorBooleanDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EgnavardenFlaggaTaxorBooleanDB' in table 'Projdata' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.EgnavardenFlaggaTaxorBooleanDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dat1DateDB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Dat1DateDBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dat1DateDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Dat1DateDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dat2DateDB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Dat2DateDBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dat2DateDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Dat2DateDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergitypDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.EnergitypDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergitypDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.EnergitypDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrtDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.OrtDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrtDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.OrtDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UtedimSDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.UtedimSDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UtedimSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.UtedimSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ByggnadArValjSDB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.ByggnadArValjSDBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ByggnadArValjSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.ByggnadArValjSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnergivSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.EnergivSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergivSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.EnergivSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UtemedelSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.UtemedelSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UtemedelSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.UtemedelSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InnetemperaturSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.InnetemperaturSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InnetemperaturSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.InnetemperaturSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VVAndelSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.VVAndelSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVAndelSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.VVAndelSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTVVSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.DTVVSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTVVSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.DTVVSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VVOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.VVOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VVOptDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.VVOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVOptDB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.KVOptDBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KVOptDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.KVOptDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VPCOPSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.VPCOPSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPCOPSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.VPCOPSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PannaVSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.PannaVSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PannaVSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.PannaVSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EffektAvgiftSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.EffektAvgiftSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffektAvgiftSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.EffektAvgiftSDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flode2NSDB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProjdata.Flode2NSDBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flode2NSDB' in table 'Projdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjdata.Flode2NSDBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
