Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_ARCO2Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_ARCO2Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_ARCO2_9208Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9208Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_ARCO2_9208Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9208Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_ARCO2_7525Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_7525Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_ARCO2_7525Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_7525Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_CO2_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_CO2_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_CO2_100Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_CO2_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_ARO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_ARO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_ARO2_9802Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_ARCO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_ARCO2_9802Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LT_GAS_AR_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LT_GAS_AR_100Null()
            Me(Me.tableMainMig.PRICE_BRL_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MainTigRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainTig As MainTigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainTig = CType(Me.Table,MainTigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_LANGUAGE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.TYPE_LANGUAGEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_LANGUAGE' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.TYPE_LANGUAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.TYPE_CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_CURRENCY' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.TYPE_CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIME_SETUP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.TIME_SETUPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_SETUP' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.TIME_SETUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIME_GAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.TIME_GASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GAS' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.TIME_GASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JOBTIME_FILTER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.JOBTIME_FILTERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'JOBTIME_FILTER' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.JOBTIME_FILTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.FLOW_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_AR_100' nella tabella 'MainTig' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.FLOW_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_ENERGY() As Double
            Get
                Return CType(Me(Me.tableMainTig.PRICE_EUR_ENERGYColumn),Double)
            End Get
            Set
                Me(Me.tableMainTig.PRICE_EUR_ENERGYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_EUR_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_WORK' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_EUR_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_EUR_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_AR_100' nella tabella 'MainTig' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_EUR_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_GBP_ENERGY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_GBP_ENERGYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_GBP_ENERGY' nella tabella 'MainTig' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_GBP_ENERGYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_GBP_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_GBP_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_GBP_WORK' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_GBP_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_GBP_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_GBP_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_GBP_LT_GAS_AR_100' nella tabella 'MainTig' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_GBP_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_USD_ENERGY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_USD_ENERGYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_USD_ENERGY' nella tabella 'MainTig' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_USD_ENERGYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_USD_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_USD_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_USD_WORK' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_USD_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_USD_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_USD_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_USD_LT_GAS_AR_100' nella tabella 'MainTig' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_USD_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_ENERGY() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_BRL_ENERGYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_ENERGY' nella tabella 'MainTig' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_BRL_ENERGYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_WORK() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_BRL_WORKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_WORK' nella tabella 'MainTig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_BRL_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_LT_GAS_AR_100() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTig.PRICE_BRL_LT_GAS_AR_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_LT_GAS_AR_100' nella tabella 'MainTig' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTig.PRICE_BRL_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_LANGUAGENull() As Boolean
            Return Me.IsNull(Me.tableMainTig.TYPE_LANGUAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_LANGUAGENull()
            Me(Me.tableMainTig.TYPE_LANGUAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_CURRENCYNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.TYPE_CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_CURRENCYNull()
            Me(Me.tableMainTig.TYPE_CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIME_SETUPNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.TIME_SETUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIME_SETUPNull()
            Me(Me.tableMainTig.TIME_SETUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIME_GASNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.TIME_GASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIME_GASNull()
            Me(Me.tableMainTig.TIME_GASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJOBTIME_FILTERNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.JOBTIME_FILTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJOBTIME_FILTERNull()
            Me(Me.tableMainTig.JOBTIME_FILTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainTig.FLOW_LT_GAS_AR_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_AR_100Null()
            Me(Me.tableMainTig.FLOW_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.PRICE_EUR_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_WORKNull()
            Me(Me.tableMainTig.PRICE_EUR_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainTig.PRICE_EUR_LT_GAS_AR_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_AR_100Null()
            Me(Me.tableMainTig.PRICE_EUR_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_ENERGYNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.PRICE_GBP_ENERGYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_ENERGYNull()
            Me(Me.tableMainTig.PRICE_GBP_ENERGYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMainTig.PRICE_GBP_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_WORKNull()
            Me(Me.tableMainTig.PRICE_GBP_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainTig.PRICE_GBP_LT_GAS_AR_100Column)
        End Function
        
    End Class
    
End Class
