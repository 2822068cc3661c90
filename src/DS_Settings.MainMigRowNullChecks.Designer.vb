Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_LT_GAS_CO2_100() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_BRL_LT_GAS_CO2_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_LT_GAS_CO2_100' nella tabella 'MainMig' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_BRL_LT_GAS_CO2_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_LT_GAS_ARO2_9802() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARO2_9802Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_LT_GAS_ARO2_9802' nella tabella 'MainMig' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_LT_GAS_ARCO2_9802() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9802Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_LT_GAS_ARCO2_9802' nella tabella 'MainMig'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_BRL_LT_GAS_ARCO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_BRL_LT_GAS_AR_100() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_BRL_LT_GAS_AR_100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_BRL_LT_GAS_AR_100' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_BRL_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_LANGUAGENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TYPE_LANGUAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_LANGUAGENull()
            Me(Me.tableMainMig.TYPE_LANGUAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_CURRENCYNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TYPE_CURRENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_CURRENCYNull()
            Me(Me.tableMainMig.TYPE_CURRENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_MEASURENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TYPE_MEASUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_MEASURENull()
            Me(Me.tableMainMig.TYPE_MEASUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTYPE_WEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TYPE_WEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTYPE_WEIGHTNull()
            Me(Me.tableMainMig.TYPE_WEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIME_SETUPNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TIME_SETUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIME_SETUPNull()
            Me(Me.tableMainMig.TIME_SETUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIME_WIRENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TIME_WIREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIME_WIRENull()
            Me(Me.tableMainMig.TIME_WIREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIME_GASNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.TIME_GASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIME_GASNull()
            Me(Me.tableMainMig.TIME_GASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJOBTIME_FILTERNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.JOBTIME_FILTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJOBTIME_FILTERNull()
            Me(Me.tableMainMig.JOBTIME_FILTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_FENull()
            Me(Me.tableMainMig.PS_KG_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_SSNull()
            Me(Me.tableMainMig.PS_KG_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PS_KG_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PS_KG_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PS_KG_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_CUSI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PS_KG_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_KG_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_KG_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_KG_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PS_KG_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_FENull()
            Me(Me.tableMainMig.PS_LB_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_SSNull()
            Me(Me.tableMainMig.PS_LB_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PS_LB_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PS_LB_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PS_LB_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_CUSI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PS_LB_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPS_LB_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PS_LB_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPS_LB_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PS_LB_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_ARCO2Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_ARCO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_ARCO2Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_ARCO2_9208Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9208Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_ARCO2_9208Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9208Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_ARCO2_7525Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_ARCO2_7525Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_ARCO2_7525Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_7525Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_CO2_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_CO2_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_CO2_100Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_CO2_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_ARO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_ARO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_ARO2_9802Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_ARO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_ARCO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_ARCO2_9802Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLOW_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.FLOW_LT_GAS_AR_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLOW_LT_GAS_AR_100Null()
            Me(Me.tableMainMig.FLOW_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_WORKNull()
            Me(Me.tableMainMig.PRICE_EUR_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUSI3Column)
        End Function
        
    End Class
    
End Class
