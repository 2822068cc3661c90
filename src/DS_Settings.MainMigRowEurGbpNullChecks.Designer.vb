Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_KG_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_KG_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUSI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LB_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LB_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_ARCO2Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_ARCO2Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_ARCO2_9208Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9208Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_ARCO2_9208Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9208Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_ARCO2_7525Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_7525Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_ARCO2_7525Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_7525Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_CO2_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_CO2_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_CO2_100Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_CO2_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_ARO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_ARO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_ARO2_9802Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_ARCO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_ARCO2_9802Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_EUR_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_EUR_LT_GAS_AR_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_EUR_LT_GAS_AR_100Null()
            Me(Me.tableMainMig.PRICE_EUR_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_ENERGYNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_ENERGYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_ENERGYNull()
            Me(Me.tableMainMig.PRICE_GBP_ENERGYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_WORKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_WORKNull()
            Me(Me.tableMainMig.PRICE_GBP_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_CUSI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_KG_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_KG_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_GBP_KG_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_FEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALMG5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALSI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_CUAL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_CUSI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LB_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALMGMNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LB_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_GBP_LB_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_ARCO2Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_ARCO2Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_ARCO2_9208Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_9208Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_ARCO2_9208Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_9208Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_ARCO2_7525Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_7525Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_ARCO2_7525Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_7525Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_CO2_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_CO2_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_CO2_100Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_CO2_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_ARO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_ARO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_ARO2_9802Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_ARO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_ARCO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_9802Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_ARCO2_9802Null()
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_ARCO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
