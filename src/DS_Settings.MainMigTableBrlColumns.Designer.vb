Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainMigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_KG_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_KG_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LB_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LB_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_ARCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_ARCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_ARCO2_9208Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_ARCO2_9208
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_ARCO2_7525Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_ARCO2_7525
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_CO2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_CO2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_ARO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_ARO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_ARCO2_9802Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_ARCO2_9802
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MainMigRow
            Get
                Return CType(Me.Rows(index),MainMigRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMainMigRow(ByVal row As MainMigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMainMigRow( _
                    ByVal TYPE_LANGUAGE As Byte,  _
                    ByVal TYPE_CURRENCY As Byte,  _
                    ByVal TYPE_MEASURE As Byte,  _
                    ByVal TYPE_WEIGHT As Byte,  _
                    ByVal TIME_SETUP As Double,  _
                    ByVal TIME_WIRE As Double,  _
                    ByVal TIME_GAS As Double,  _
                    ByVal JOBTIME_FILTER As Double,  _
                    ByVal PS_KG_WIRE_FE As Double,  _
                    ByVal PS_KG_WIRE_SS As Double,  _
                    ByVal PS_KG_WIRE_ALMG5 As Double,  _
                    ByVal PS_KG_WIRE_ALSI5 As Double,  _
                    ByVal PS_KG_WIRE_CUAL8 As Double,  _
                    ByVal PS_KG_WIRE_CUSI3 As Double,  _
                    ByVal PS_KG_WIRE_ALMGMN As Double,  _
                    ByVal PS_LB_WIRE_FE As Double,  _
                    ByVal PS_LB_WIRE_SS As Double,  _
                    ByVal PS_LB_WIRE_ALMG5 As Double,  _
                    ByVal PS_LB_WIRE_ALSI5 As Double,  _
                    ByVal PS_LB_WIRE_CUAL8 As Double,  _
                    ByVal PS_LB_WIRE_CUSI3 As Double,  _
                    ByVal PS_LB_WIRE_ALMGMN As Double,  _
                    ByVal FLOW_LT_GAS_ARCO2 As Double,  _
                    ByVal FLOW_LT_GAS_ARCO2_9208 As Double,  _
                    ByVal FLOW_LT_GAS_ARCO2_7525 As Double,  _
                    ByVal FLOW_LT_GAS_CO2_100 As Double,  _
                    ByVal FLOW_LT_GAS_ARO2_9802 As Double,  _
                    ByVal FLOW_LT_GAS_ARCO2_9802 As Double,  _
                    ByVal FLOW_LT_GAS_AR_100 As Double,  _
                    ByVal PRICE_EUR_ENERGY As Double,  _
                    ByVal PRICE_EUR_WORK As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_FE As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_SS As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_EUR_KG_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_FE As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_SS As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_EUR_LB_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_EUR_LT_GAS_ARCO2 As String,  _
                    ByVal PRICE_EUR_LT_GAS_ARCO2_9208 As Double,  _
                    ByVal PRICE_EUR_LT_GAS_ARCO2_7525 As Double,  _
                    ByVal PRICE_EUR_LT_GAS_CO2_100 As Double,  _
                    ByVal PRICE_EUR_LT_GAS_ARO2_9802 As Double,  _
                    ByVal PRICE_EUR_LT_GAS_ARCO2_9802 As Double,  _
                    ByVal PRICE_EUR_LT_GAS_AR_100 As Double,  _
                    ByVal PRICE_GBP_ENERGY As Double,  _
                    ByVal PRICE_GBP_WORK As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_FE As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_SS As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_GBP_KG_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_FE As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_SS As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_GBP_LB_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_GBP_LT_GAS_ARCO2 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_ARCO2_9208 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_ARCO2_7525 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_CO2_100 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_ARO2_9802 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_ARCO2_9802 As Double,  _
                    ByVal PRICE_GBP_LT_GAS_AR_100 As Double,  _
                    ByVal PRICE_USD_ENERGY As Double,  _
                    ByVal PRICE_USD_WORK As Double,  _
                    ByVal PRICE_USD_KG_WIRE_FE As Double,  _
                    ByVal PRICE_USD_KG_WIRE_SS As Double,  _
                    ByVal PRICE_USD_KG_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_USD_KG_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_USD_KG_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_USD_KG_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_USD_KG_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_USD_LB_WIRE_FE As Double,  _
                    ByVal PRICE_USD_LB_WIRE_SS As Double,  _
                    ByVal PRICE_USD_LB_WIRE_ALMG5 As Double,  _
                    ByVal PRICE_USD_LB_WIRE_ALSI5 As Double,  _
                    ByVal PRICE_USD_LB_WIRE_CUAL8 As Double,  _
                    ByVal PRICE_USD_LB_WIRE_CUSI3 As Double,  _
                    ByVal PRICE_USD_LB_WIRE_ALMGMN As Double,  _
                    ByVal PRICE_USD_LT_GAS_ARCO2 As Double,  _
                    ByVal PRICE_USD_LT_GAS_ARCO2_9208 As Double,  _
                    ByVal PRICE_USD_LT_GAS_ARCO2_7525 As Double,  _
                    ByVal PRICE_USD_LT_GAS_CO2_100 As Double,  _
                    ByVal PRICE_USD_LT_GAS_ARO2_9802 As Double,  _
                    ByVal PRICE_USD_LT_GAS_ARCO2_9802 As Double,  _
                    ByVal PRICE_USD_LT_GAS_AR_100 As Double,  _
                    ByVal PRICE_BRL_ENERGY As String,  _
                    ByVal PRICE_BRL_WORK As String,  _
                    ByVal PRICE_BRL_KG_WIRE_FE As String,  _
                    ByVal PRICE_BRL_KG_WIRE_SS As String,  _
                    ByVal PRICE_BRL_KG_WIRE_ALMG5 As String,  _
                    ByVal PRICE_BRL_KG_WIRE_ALSI5 As String,  _
                    ByVal PRICE_BRL_KG_WIRE_CUAL8 As String,  _
                    ByVal PRICE_BRL_KG_WIRE_CUSI3 As String,  _
                    ByVal PRICE_BRL_KG_WIRE_ALMGMN As String,  _
                    ByVal PRICE_BRL_LB_WIRE_FE As String,  _
                    ByVal PRICE_BRL_LB_WIRE_SS As String,  _
                    ByVal PRICE_BRL_LB_WIRE_ALMG5 As String,  _
                    ByVal PRICE_BRL_LB_WIRE_ALSI5 As String,  _
                    ByVal PRICE_BRL_LB_WIRE_CUAL8 As String,  _
                    ByVal PRICE_BRL_LB_WIRE_CUSI3 As String,  _
                    ByVal PRICE_BRL_LB_WIRE_ALMGMN As String,  _
                    ByVal PRICE_BRL_LT_GAS_ARCO2 As String,  _
                    ByVal PRICE_BRL_LT_GAS_ARCO2_9208 As String,  _
                    ByVal PRICE_BRL_LT_GAS_ARCO2_7525 As String,  _
                    ByVal PRICE_BRL_LT_GAS_CO2_100 As String,  _
                    ByVal PRICE_BRL_LT_GAS_ARO2_9802 As String,  _
                    ByVal PRICE_BRL_LT_GAS_ARCO2_9802 As String,  _
                    ByVal PRICE_BRL_LT_GAS_AR_100 As String) As MainMigRow
            Dim rowMainMigRow As MainMigRow = CType(Me.NewRow,MainMigRow)
            Dim columnValuesArray()  As Object = New Object() {TYPE_LANGUAGE, TYPE_CURRENCY, TYPE_MEASURE, TYPE_WEIGHT, TIME_SETUP, TIME_WIRE, TIME_GAS, JOBTIME_FILTER, PS_KG_WIRE_FE, PS_KG_WIRE_SS, PS_KG_WIRE_ALMG5, PS_KG_WIRE_ALSI5, PS_KG_WIRE_CUAL8, PS_KG_WIRE_CUSI3, PS_KG_WIRE_ALMGMN, PS_LB_WIRE_FE, PS_LB_WIRE_SS, PS_LB_WIRE_ALMG5, PS_LB_WIRE_ALSI5, PS_LB_WIRE_CUAL8, PS_LB_WIRE_CUSI3, PS_LB_WIRE_ALMGMN, FLOW_LT_GAS_ARCO2, FLOW_LT_GAS_ARCO2_9208, FLOW_LT_GAS_ARCO2_7525, FLOW_LT_GAS_CO2_100, FLOW_LT_GAS_ARO2_9802, FLOW_LT_GAS_ARCO2_9802, FLOW_LT_GAS_AR_100, PRICE_EUR_ENERGY, PRICE_EUR_WORK, PRICE_EUR_KG_WIRE_FE, PRICE_EUR_KG_WIRE_SS, PRICE_EUR_KG_WIRE_ALMG5, PRICE_EUR_KG_WIRE_ALSI5, PRICE_EUR_KG_WIRE_CUAL8, PRICE_EUR_KG_WIRE_CUSI3, PRICE_EUR_KG_WIRE_ALMGMN, PRICE_EUR_LB_WIRE_FE, PRICE_EUR_LB_WIRE_SS, PRICE_EUR_LB_WIRE_ALMG5, PRICE_EUR_LB_WIRE_ALSI5, PRICE_EUR_LB_WIRE_CUAL8, PRICE_EUR_LB_WIRE_CUSI3, PRICE_EUR_LB_WIRE_ALMGMN, PRICE_EUR_LT_GAS_ARCO2, PRICE_EUR_LT_GAS_ARCO2_9208, PRICE_EUR_LT_GAS_ARCO2_7525, PRICE_EUR_LT_GAS_CO2_100, PRICE_EUR_LT_GAS_ARO2_9802, PRICE_EUR_LT_GAS_ARCO2_9802, PRICE_EUR_LT_GAS_AR_100, PRICE_GBP_ENERGY, PRICE_GBP_WORK, PRICE_GBP_KG_WIRE_FE, PRICE_GBP_KG_WIRE_SS, PRICE_GBP_KG_WIRE_ALMG5, PRICE_GBP_KG_WIRE_ALSI5, PRICE_GBP_KG_WIRE_CUAL8, PRICE_GBP_KG_WIRE_CUSI3, PRICE_GBP_KG_WIRE_ALMGMN, PRICE_GBP_LB_WIRE_FE, PRICE_GBP_LB_WIRE_SS, PRICE_GBP_LB_WIRE_ALMG5, PRICE_GBP_LB_WIRE_ALSI5, PRICE_GBP_LB_WIRE_CUAL8, PRICE_GBP_LB_WIRE_CUSI3, PRICE_GBP_LB_WIRE_ALMGMN, PRICE_GBP_LT_GAS_ARCO2, PRICE_GBP_LT_GAS_ARCO2_9208, PRICE_GBP_LT_GAS_ARCO2_7525, PRICE_GBP_LT_GAS_CO2_100, PRICE_GBP_LT_GAS_ARO2_9802, PRICE_GBP_LT_GAS_ARCO2_9802, PRICE_GBP_LT_GAS_AR_100, PRICE_USD_ENERGY, PRICE_USD_WORK, PRICE_USD_KG_WIRE_FE, PRICE_USD_KG_WIRE_SS, PRICE_USD_KG_WIRE_ALMG5, PRICE_USD_KG_WIRE_ALSI5, PRICE_USD_KG_WIRE_CUAL8, PRICE_USD_KG_WIRE_CUSI3, PRICE_USD_KG_WIRE_ALMGMN, PRICE_USD_LB_WIRE_FE, PRICE_USD_LB_WIRE_SS, PRICE_USD_LB_WIRE_ALMG5, PRICE_USD_LB_WIRE_ALSI5, PRICE_USD_LB_WIRE_CUAL8, PRICE_USD_LB_WIRE_CUSI3, PRICE_USD_LB_WIRE_ALMGMN, PRICE_USD_LT_GAS_ARCO2, PRICE_USD_LT_GAS_ARCO2_9208, PRICE_USD_LT_GAS_ARCO2_7525, PRICE_USD_LT_GAS_CO2_100, PRICE_USD_LT_GAS_ARO2_9802, PRICE_USD_LT_GAS_ARCO2_9802, PRICE_USD_LT_GAS_AR_100, PRICE_BRL_ENERGY, PRICE_BRL_WORK, PRICE_BRL_KG_WIRE_FE, PRICE_BRL_KG_WIRE_SS, PRICE_BRL_KG_WIRE_ALMG5, PRICE_BRL_KG_WIRE_ALSI5, PRICE_BRL_KG_WIRE_CUAL8, PRICE_BRL_KG_WIRE_CUSI3, PRICE_BRL_KG_WIRE_ALMGMN, PRICE_BRL_LB_WIRE_FE, PRICE_BRL_LB_WIRE_SS, PRICE_BRL_LB_WIRE_ALMG5, PRICE_BRL_LB_WIRE_ALSI5, PRICE_BRL_LB_WIRE_CUAL8, PRICE_BRL_LB_WIRE_CUSI3, PRICE_BRL_LB_WIRE_ALMGMN, PRICE_BRL_LT_GAS_ARCO2, PRICE_BRL_LT_GAS_ARCO2_9208, PRICE_BRL_LT_GAS_ARCO2_7525, PRICE_BRL_LT_GAS_CO2_100, PRICE_BRL_LT_GAS_ARO2_9802, PRICE_BRL_LT_GAS_ARCO2_9802, PRICE_BRL_LT_GAS_AR_100}
            rowMainMigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMainMigRow)
            Return rowMainMigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MainMigDataTable = CType(MyBase.Clone,MainMigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MainMigDataTable()
        End Function
        
    End Class
    
End Class
