Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_CUSI3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_CUSI3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_CUSI3' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_CUSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_ALMGMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_ALMGMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_ALMGMN' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_ALMGMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_ARCO2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_ARCO2' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_ARCO2_9208() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9208Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_ARCO2_9208' nella tabella 'MainMig' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9208Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_ARCO2_7525() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_7525Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_ARCO2_7525' nella tabella 'MainMig' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_7525Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_CO2_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_CO2_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_CO2_100' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_CO2_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_ARO2_9802() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_ARO2_9802Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_ARO2_9802' nella tabella 'MainMig' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_ARO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_ARCO2_9802() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9802Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_ARCO2_9802' nella tabella 'MainMig' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_ARCO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLOW_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.FLOW_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FLOW_LT_GAS_AR_100' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.FLOW_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_ENERGY() As Double
            Get
                Return CType(Me(Me.tableMainMig.PRICE_EUR_ENERGYColumn),Double)
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_ENERGYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_WORK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_WORKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_WORK' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_FE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_FEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_FE' nella tabella 'MainMig' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_FEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_SS' nella tabella 'MainMig' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_ALMG5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMG5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_ALMG5' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_ALSI5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALSI5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_ALSI5' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALSI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_CUAL8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUAL8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_CUAL8' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUAL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_CUSI3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUSI3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_CUSI3' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_CUSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_KG_WIRE_ALMGMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMGMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_KG_WIRE_ALMGMN' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_KG_WIRE_ALMGMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_FE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_FEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_FE' nella tabella 'MainMig' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_FEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_SS' nella tabella 'MainMig' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_ALMG5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMG5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_ALMG5' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_ALSI5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALSI5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_ALSI5' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALSI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_CUAL8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUAL8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_CUAL8' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUAL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_CUSI3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUSI3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_CUSI3' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_CUSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LB_WIRE_ALMGMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMGMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LB_WIRE_ALMGMN' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LB_WIRE_ALMGMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_ARCO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_ARCO2' nella tabella 'MainMig' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_ARCO2_9208() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9208Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_ARCO2_9208' nella tabella 'MainMig' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9208Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_ARCO2_7525() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_7525Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_ARCO2_7525' nella tabella 'MainMig' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_7525Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_CO2_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_CO2_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_CO2_100' nella tabella 'MainMig' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_CO2_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_ARO2_9802() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARO2_9802Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_ARO2_9802' nella tabella 'MainMig' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_ARCO2_9802() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9802Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_ARCO2_9802' nella tabella 'MainMig' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_ARCO2_9802Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_EUR_LT_GAS_AR_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_EUR_LT_GAS_AR_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_EUR_LT_GAS_AR_100' nella tabella 'MainMig' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_EUR_LT_GAS_AR_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_GBP_ENERGY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PRICE_GBP_ENERGYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PRICE_GBP_ENERGY' nella tabella 'MainMig' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PRICE_GBP_ENERGYColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
