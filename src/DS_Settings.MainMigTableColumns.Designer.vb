Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainMigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_ARCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_ARCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_ARCO2_9208Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_ARCO2_9208
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_ARCO2_7525Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_ARCO2_7525
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_CO2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_CO2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_ARO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_ARO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_ARCO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_ARCO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLOW_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_KG_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_KG_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LB_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LB_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_ARCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_ARCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_ARCO2_9208Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_ARCO2_9208
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_ARCO2_7525Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_ARCO2_7525
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_CO2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_CO2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_ARO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_ARO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_ARCO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_ARCO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_KG_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_KG_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LB_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LB_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_ARCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_ARCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_ARCO2_9208Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_ARCO2_9208
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_ARCO2_7525Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_ARCO2_7525
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_CO2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_CO2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_ARO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_ARO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_ARCO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_ARCO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_KG_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_KG_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LB_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LB_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_ARCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_ARCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_ARCO2_9208Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_ARCO2_9208
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_ARCO2_7525Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_ARCO2_7525
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_CO2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_CO2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_ARO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_ARO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_ARCO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_ARCO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_ALMG5
            End Get
        End Property
        
    End Class
    
End Class
