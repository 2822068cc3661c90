Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainMigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTYPE_LANGUAGE = New Global.System.Data.DataColumn("TYPE_LANGUAGE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_LANGUAGE)
            Me.columnTYPE_CURRENCY = New Global.System.Data.DataColumn("TYPE_CURRENCY", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_CURRENCY)
            Me.columnTYPE_MEASURE = New Global.System.Data.DataColumn("TYPE_MEASURE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_MEASURE)
            Me.columnTYPE_WEIGHT = New Global.System.Data.DataColumn("TYPE_WEIGHT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_WEIGHT)
            Me.columnTIME_SETUP = New Global.System.Data.DataColumn("TIME_SETUP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_SETUP)
            Me.columnTIME_WIRE = New Global.System.Data.DataColumn("TIME_WIRE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_WIRE)
            Me.columnTIME_GAS = New Global.System.Data.DataColumn("TIME_GAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GAS)
            Me.columnJOBTIME_FILTER = New Global.System.Data.DataColumn("JOBTIME_FILTER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOBTIME_FILTER)
            Me.columnPS_KG_WIRE_FE = New Global.System.Data.DataColumn("PS_KG_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_FE)
            Me.columnPS_KG_WIRE_SS = New Global.System.Data.DataColumn("PS_KG_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_SS)
            Me.columnPS_KG_WIRE_ALMG5 = New Global.System.Data.DataColumn("PS_KG_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_ALMG5)
            Me.columnPS_KG_WIRE_ALSI5 = New Global.System.Data.DataColumn("PS_KG_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_ALSI5)
            Me.columnPS_KG_WIRE_CUAL8 = New Global.System.Data.DataColumn("PS_KG_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_CUAL8)
            Me.columnPS_KG_WIRE_CUSI3 = New Global.System.Data.DataColumn("PS_KG_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_CUSI3)
            Me.columnPS_KG_WIRE_ALMGMN = New Global.System.Data.DataColumn("PS_KG_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_KG_WIRE_ALMGMN)
            Me.columnPS_LB_WIRE_FE = New Global.System.Data.DataColumn("PS_LB_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_FE)
            Me.columnPS_LB_WIRE_SS = New Global.System.Data.DataColumn("PS_LB_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_SS)
            Me.columnPS_LB_WIRE_ALMG5 = New Global.System.Data.DataColumn("PS_LB_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_ALMG5)
            Me.columnPS_LB_WIRE_ALSI5 = New Global.System.Data.DataColumn("PS_LB_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_ALSI5)
            Me.columnPS_LB_WIRE_CUAL8 = New Global.System.Data.DataColumn("PS_LB_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_CUAL8)
            Me.columnPS_LB_WIRE_CUSI3 = New Global.System.Data.DataColumn("PS_LB_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_CUSI3)
            Me.columnPS_LB_WIRE_ALMGMN = New Global.System.Data.DataColumn("PS_LB_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPS_LB_WIRE_ALMGMN)
            Me.columnFLOW_LT_GAS_ARCO2 = New Global.System.Data.DataColumn("FLOW_LT_GAS_ARCO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_ARCO2)
            Me.columnFLOW_LT_GAS_ARCO2_9208 = New Global.System.Data.DataColumn("FLOW_LT_GAS_ARCO2_9208", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_ARCO2_9208)
            Me.columnFLOW_LT_GAS_ARCO2_7525 = New Global.System.Data.DataColumn("FLOW_LT_GAS_ARCO2_7525", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_ARCO2_7525)
            Me.columnFLOW_LT_GAS_CO2_100 = New Global.System.Data.DataColumn("FLOW_LT_GAS_CO2_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_CO2_100)
            Me.columnFLOW_LT_GAS_ARO2_9802 = New Global.System.Data.DataColumn("FLOW_LT_GAS_ARO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_ARO2_9802)
            Me.columnFLOW_LT_GAS_ARCO2_9802 = New Global.System.Data.DataColumn("FLOW_LT_GAS_ARCO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_ARCO2_9802)
            Me.columnFLOW_LT_GAS_AR_100 = New Global.System.Data.DataColumn("FLOW_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_AR_100)
            Me.columnPRICE_EUR_ENERGY = New Global.System.Data.DataColumn("PRICE_EUR_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_ENERGY)
            Me.columnPRICE_EUR_WORK = New Global.System.Data.DataColumn("PRICE_EUR_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_WORK)
            Me.columnPRICE_EUR_KG_WIRE_FE = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_FE)
            Me.columnPRICE_EUR_KG_WIRE_SS = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_SS)
            Me.columnPRICE_EUR_KG_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_ALMG5)
            Me.columnPRICE_EUR_KG_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_ALSI5)
            Me.columnPRICE_EUR_KG_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_CUAL8)
            Me.columnPRICE_EUR_KG_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_CUSI3)
            Me.columnPRICE_EUR_KG_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_EUR_KG_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_KG_WIRE_ALMGMN)
            Me.columnPRICE_EUR_LB_WIRE_FE = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_FE)
            Me.columnPRICE_EUR_LB_WIRE_SS = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_SS)
            Me.columnPRICE_EUR_LB_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_ALMG5)
            Me.columnPRICE_EUR_LB_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_ALSI5)
            Me.columnPRICE_EUR_LB_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_CUAL8)
            Me.columnPRICE_EUR_LB_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_CUSI3)
            Me.columnPRICE_EUR_LB_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_EUR_LB_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LB_WIRE_ALMGMN)
            Me.columnPRICE_EUR_LT_GAS_ARCO2 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_ARCO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_ARCO2)
            Me.columnPRICE_EUR_LT_GAS_ARCO2_9208 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_ARCO2_9208", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_ARCO2_9208)
            Me.columnPRICE_EUR_LT_GAS_ARCO2_7525 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_ARCO2_7525", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_ARCO2_7525)
            Me.columnPRICE_EUR_LT_GAS_CO2_100 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_CO2_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_CO2_100)
            Me.columnPRICE_EUR_LT_GAS_ARO2_9802 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_ARO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_ARO2_9802)
            Me.columnPRICE_EUR_LT_GAS_ARCO2_9802 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_ARCO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_ARCO2_9802)
            Me.columnPRICE_EUR_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_AR_100)
            Me.columnPRICE_GBP_ENERGY = New Global.System.Data.DataColumn("PRICE_GBP_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_ENERGY)
            Me.columnPRICE_GBP_WORK = New Global.System.Data.DataColumn("PRICE_GBP_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_WORK)
            Me.columnPRICE_GBP_KG_WIRE_FE = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_FE)
            Me.columnPRICE_GBP_KG_WIRE_SS = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_SS)
            Me.columnPRICE_GBP_KG_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_ALMG5)
            Me.columnPRICE_GBP_KG_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_ALSI5)
            Me.columnPRICE_GBP_KG_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_CUAL8)
            Me.columnPRICE_GBP_KG_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_CUSI3)
            Me.columnPRICE_GBP_KG_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_GBP_KG_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_KG_WIRE_ALMGMN)
            Me.columnPRICE_GBP_LB_WIRE_FE = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_FE)
            Me.columnPRICE_GBP_LB_WIRE_SS = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_SS)
            Me.columnPRICE_GBP_LB_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_ALMG5)
            Me.columnPRICE_GBP_LB_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_ALSI5)
            Me.columnPRICE_GBP_LB_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_CUAL8)
            Me.columnPRICE_GBP_LB_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_CUSI3)
            Me.columnPRICE_GBP_LB_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_GBP_LB_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LB_WIRE_ALMGMN)
            Me.columnPRICE_GBP_LT_GAS_ARCO2 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_ARCO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_ARCO2)
            Me.columnPRICE_GBP_LT_GAS_ARCO2_9208 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_ARCO2_9208", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_ARCO2_9208)
            Me.columnPRICE_GBP_LT_GAS_ARCO2_7525 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_ARCO2_7525", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_ARCO2_7525)
            Me.columnPRICE_GBP_LT_GAS_CO2_100 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_CO2_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_CO2_100)
            Me.columnPRICE_GBP_LT_GAS_ARO2_9802 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_ARO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_ARO2_9802)
            Me.columnPRICE_GBP_LT_GAS_ARCO2_9802 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_ARCO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_ARCO2_9802)
            Me.columnPRICE_GBP_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_AR_100)
            Me.columnPRICE_USD_ENERGY = New Global.System.Data.DataColumn("PRICE_USD_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_ENERGY)
            Me.columnPRICE_USD_WORK = New Global.System.Data.DataColumn("PRICE_USD_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_WORK)
            Me.columnPRICE_USD_KG_WIRE_FE = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_FE)
            Me.columnPRICE_USD_KG_WIRE_SS = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_SS)
            Me.columnPRICE_USD_KG_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_ALMG5)
            Me.columnPRICE_USD_KG_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_ALSI5)
            Me.columnPRICE_USD_KG_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_CUAL8)
            Me.columnPRICE_USD_KG_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_CUSI3)
            Me.columnPRICE_USD_KG_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_USD_KG_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_KG_WIRE_ALMGMN)
            Me.columnPRICE_USD_LB_WIRE_FE = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_FE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_FE)
            Me.columnPRICE_USD_LB_WIRE_SS = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_SS)
            Me.columnPRICE_USD_LB_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_ALMG5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_ALMG5)
            Me.columnPRICE_USD_LB_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_ALSI5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_ALSI5)
            Me.columnPRICE_USD_LB_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_CUAL8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_CUAL8)
            Me.columnPRICE_USD_LB_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_CUSI3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_CUSI3)
            Me.columnPRICE_USD_LB_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_USD_LB_WIRE_ALMGMN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LB_WIRE_ALMGMN)
            Me.columnPRICE_USD_LT_GAS_ARCO2 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_ARCO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_ARCO2)
            Me.columnPRICE_USD_LT_GAS_ARCO2_9208 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_ARCO2_9208", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_ARCO2_9208)
            Me.columnPRICE_USD_LT_GAS_ARCO2_7525 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_ARCO2_7525", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_ARCO2_7525)
            Me.columnPRICE_USD_LT_GAS_CO2_100 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_CO2_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_CO2_100)
            Me.columnPRICE_USD_LT_GAS_ARO2_9802 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_ARO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_ARO2_9802)
            Me.columnPRICE_USD_LT_GAS_ARCO2_9802 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_ARCO2_9802", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_ARCO2_9802)
            Me.columnPRICE_USD_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_AR_100)
            Me.columnPRICE_BRL_ENERGY = New Global.System.Data.DataColumn("PRICE_BRL_ENERGY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_ENERGY)
            Me.columnPRICE_BRL_WORK = New Global.System.Data.DataColumn("PRICE_BRL_WORK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_WORK)
            Me.columnPRICE_BRL_KG_WIRE_FE = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_FE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_FE)
            Me.columnPRICE_BRL_KG_WIRE_SS = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_SS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_SS)
            Me.columnPRICE_BRL_KG_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_ALMG5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_ALMG5)
            Me.columnPRICE_BRL_KG_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_ALSI5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_ALSI5)
            Me.columnPRICE_BRL_KG_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_CUAL8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_CUAL8)
            Me.columnPRICE_BRL_KG_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_CUSI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_CUSI3)
            Me.columnPRICE_BRL_KG_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_BRL_KG_WIRE_ALMGMN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_KG_WIRE_ALMGMN)
            Me.columnPRICE_BRL_LB_WIRE_FE = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_FE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_FE)
            Me.columnPRICE_BRL_LB_WIRE_SS = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_SS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_SS)
            Me.columnPRICE_BRL_LB_WIRE_ALMG5 = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_ALMG5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_ALMG5)
            Me.columnPRICE_BRL_LB_WIRE_ALSI5 = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_ALSI5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_ALSI5)
            Me.columnPRICE_BRL_LB_WIRE_CUAL8 = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_CUAL8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_CUAL8)
            Me.columnPRICE_BRL_LB_WIRE_CUSI3 = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_CUSI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_CUSI3)
            Me.columnPRICE_BRL_LB_WIRE_ALMGMN = New Global.System.Data.DataColumn("PRICE_BRL_LB_WIRE_ALMGMN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LB_WIRE_ALMGMN)
            Me.columnPRICE_BRL_LT_GAS_ARCO2 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_ARCO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_ARCO2)
            Me.columnPRICE_BRL_LT_GAS_ARCO2_9208 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_ARCO2_9208", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_ARCO2_9208)
            Me.columnPRICE_BRL_LT_GAS_ARCO2_7525 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_ARCO2_7525", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_ARCO2_7525)
            Me.columnPRICE_BRL_LT_GAS_CO2_100 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_CO2_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_CO2_100)
            Me.columnPRICE_BRL_LT_GAS_ARO2_9802 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_ARO2_9802", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_ARO2_9802)
            Me.columnPRICE_BRL_LT_GAS_ARCO2_9802 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_ARCO2_9802", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_ARCO2_9802)
            Me.columnPRICE_BRL_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_AR_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_AR_100)
            Me.columnTYPE_MEASURE.Caption = "TYPE_CURRENCY"
            Me.columnTIME_SETUP.Caption = "CHANGE_TIME_SETUP"
            Me.columnTIME_WIRE.Caption = "CHANGE_TIME_WIRE"
            Me.columnTIME_GAS.Caption = "CHANGE_TIME_GAS"
            Me.columnPS_KG_WIRE_FE.Caption = "PS_WIRE_FE"
            Me.columnPS_KG_WIRE_SS.Caption = "PS_WIRE_SS"
            Me.columnPS_KG_WIRE_ALMG5.Caption = "PS_WIRE_ALMG5"
            Me.columnPS_KG_WIRE_ALSI5.Caption = "PS_WIRE_ALSI5"
            Me.columnPS_KG_WIRE_CUAL8.Caption = "PS_WIRE_CUAL8"
            Me.columnPS_KG_WIRE_CUSI3.Caption = "PS_WIRE_CUSI3"
            Me.columnPS_KG_WIRE_ALMGMN.Caption = "PS_WIRE_ALMGMN"
            Me.columnPS_LB_WIRE_FE.Caption = "PS_WIRE_FE"
            Me.columnPS_LB_WIRE_SS.Caption = "PS_WIRE_SS"
            Me.columnPS_LB_WIRE_ALMG5.Caption = "PS_WIRE_ALMG5"
            Me.columnPS_LB_WIRE_ALSI5.Caption = "PS_WIRE_ALSI5"
            Me.columnPS_LB_WIRE_CUAL8.Caption = "PS_WIRE_CUAL8"
            Me.columnPS_LB_WIRE_CUSI3.Caption = "PS_WIRE_CUSI3"
            Me.columnPS_LB_WIRE_ALMGMN.Caption = "PS_WIRE_ALMGMN"
            Me.columnFLOW_LT_GAS_ARCO2.Caption = "WIRE_FE_"
            Me.columnFLOW_LT_GAS_ARCO2_9208.Caption = "FLOW_GAS_ARCO2_9208"
            Me.columnFLOW_LT_GAS_ARCO2_7525.Caption = "FLOW_GAS_ARCO2_7525"
            Me.columnFLOW_LT_GAS_CO2_100.Caption = "FLOW_GAS_CO2_100"
            Me.columnFLOW_LT_GAS_ARO2_9802.Caption = "FLOW_GAS_ARO2_9802"
            Me.columnFLOW_LT_GAS_ARCO2_9802.Caption = "FLOW_GAS_ARCO2_9802"
            Me.columnFLOW_LT_GAS_AR_100.Caption = "FLOW_GAS_AR_100"
            Me.columnPRICE_EUR_ENERGY.AllowDBNull = false
            Me.columnPRICE_EUR_LB_WIRE_FE.Caption = "PRICE_EUR_KG_WIRE_FE"
            Me.columnPRICE_EUR_LB_WIRE_SS.Caption = "PRICE_EUR_KG_WIRE_SS"
            Me.columnPRICE_EUR_LB_WIRE_ALMG5.Caption = "PRICE_EUR_KG_WIRE_ALMG5"
            Me.columnPRICE_EUR_LB_WIRE_ALSI5.Caption = "PRICE_EUR_KG_WIRE_ALSI5"
            Me.columnPRICE_EUR_LB_WIRE_CUAL8.Caption = "PRICE_EUR_KG_WIRE_CUAL8"
            Me.columnPRICE_EUR_LB_WIRE_CUSI3.Caption = "PRICE_EUR_KG_WIRE_CUSI3"
            Me.columnPRICE_EUR_LB_WIRE_ALMGMN.Caption = "PRICE_EUR_KG_WIRE_ALMGMN"
            Me.columnPRICE_GBP_ENERGY.Caption = "CHANGE_TIME_GAS"
            Me.columnPRICE_GBP_KG_WIRE_FE.Caption = "PRICE_EUR_WIRE_FE"
            Me.columnPRICE_GBP_KG_WIRE_SS.Caption = "PRICE_EUR_WIRE_SS"
            Me.columnPRICE_GBP_KG_WIRE_ALMG5.Caption = "PRICE_EUR_WIRE_ALMG5"
            Me.columnPRICE_GBP_KG_WIRE_ALSI5.Caption = "PRICE_EUR_WIRE_ALSI5"
            Me.columnPRICE_GBP_KG_WIRE_CUAL8.Caption = "PRICE_EUR_WIRE_CUAL8"
            Me.columnPRICE_GBP_KG_WIRE_CUSI3.Caption = "PRICE_EUR_WIRE_CUSI3"
            Me.columnPRICE_GBP_KG_WIRE_ALMGMN.Caption = "PRICE_EUR_WIRE_ALMGMN"
            Me.columnPRICE_GBP_LB_WIRE_FE.Caption = "PRICE_EUR_WIRE_FE"
            Me.columnPRICE_GBP_LB_WIRE_SS.Caption = "PRICE_EUR_WIRE_SS"
            Me.columnPRICE_GBP_LB_WIRE_ALMG5.Caption = "PRICE_EUR_WIRE_ALMG5"
            Me.columnPRICE_GBP_LB_WIRE_ALSI5.Caption = "PRICE_EUR_WIRE_ALSI5"
            Me.columnPRICE_GBP_LB_WIRE_CUAL8.Caption = "PRICE_EUR_WIRE_CUAL8"
            Me.columnPRICE_GBP_LB_WIRE_CUSI3.Caption = "PRICE_EUR_WIRE_CUSI3"
            Me.columnPRICE_GBP_LB_WIRE_ALMGMN.Caption = "PRICE_EUR_WIRE_ALMGMN"
            Me.columnPRICE_GBP_LT_GAS_ARCO2.Caption = "PRICE_EUR_GAS_ARCO2"
            Me.columnPRICE_GBP_LT_GAS_ARCO2_9208.Caption = "PRICE_EUR_GAS_ARCO2_9208"
            Me.columnPRICE_GBP_LT_GAS_ARCO2_7525.Caption = "PRICE_EUR_GAS_ARCO2_7525"
            Me.columnPRICE_GBP_LT_GAS_CO2_100.Caption = "PRICE_EUR_GAS_CO2_100"
            Me.columnPRICE_GBP_LT_GAS_ARO2_9802.Caption = "PRICE_EUR_GAS_ARO2_9802"
            Me.columnPRICE_GBP_LT_GAS_ARCO2_9802.Caption = "PRICE_EUR_GAS_ARCO2_9802"
            Me.columnPRICE_GBP_LT_GAS_AR_100.Caption = "PRICE_EUR_GAS_AR_100"
            Me.columnPRICE_USD_ENERGY.Caption = "CHANGE_TIME_GAS"
            Me.columnPRICE_USD_WORK.Caption = "PRICE_GBP_WORK"
            Me.columnPRICE_USD_KG_WIRE_FE.Caption = "PRICE_EUR_WIRE_FE"
            Me.columnPRICE_USD_KG_WIRE_SS.Caption = "PRICE_EUR_WIRE_SS"
            Me.columnPRICE_USD_KG_WIRE_ALMG5.Caption = "PRICE_EUR_WIRE_ALMG5"
            Me.columnPRICE_USD_KG_WIRE_ALSI5.Caption = "PRICE_EUR_WIRE_ALSI5"
            Me.columnPRICE_USD_KG_WIRE_CUAL8.Caption = "PRICE_EUR_WIRE_CUAL8"
            Me.columnPRICE_USD_KG_WIRE_CUSI3.Caption = "PRICE_EUR_WIRE_CUSI3"
            Me.columnPRICE_USD_KG_WIRE_ALMGMN.Caption = "PRICE_EUR_WIRE_ALMGMN"
            Me.columnPRICE_USD_LB_WIRE_FE.Caption = "PRICE_EUR_WIRE_FE"
            Me.columnPRICE_USD_LB_WIRE_SS.Caption = "PRICE_EUR_WIRE_SS"
            Me.columnPRICE_USD_LB_WIRE_ALMG5.Caption = "PRICE_EUR_WIRE_ALMG5"
            Me.columnPRICE_USD_LB_WIRE_ALSI5.Caption = "PRICE_EUR_WIRE_ALSI5"
            Me.columnPRICE_USD_LB_WIRE_CUAL8.Caption = "PRICE_EUR_WIRE_CUAL8"
            Me.columnPRICE_USD_LB_WIRE_CUSI3.Caption = "PRICE_EUR_WIRE_CUSI3"
            Me.columnPRICE_USD_LB_WIRE_ALMGMN.Caption = "PRICE_EUR_WIRE_ALMGMN"
            Me.columnPRICE_USD_LT_GAS_ARCO2.Caption = "PRICE_EUR_GAS_ARCO2"
            Me.columnPRICE_USD_LT_GAS_ARCO2_9208.Caption = "PRICE_EUR_GAS_ARCO2_9208"
            Me.columnPRICE_USD_LT_GAS_ARCO2_7525.Caption = "PRICE_EUR_GAS_ARCO2_7525"
            Me.columnPRICE_USD_LT_GAS_CO2_100.Caption = "PRICE_EUR_GAS_CO2_100"
            Me.columnPRICE_USD_LT_GAS_ARO2_9802.Caption = "PRICE_EUR_GAS_ARO2_9802"
            Me.columnPRICE_USD_LT_GAS_ARCO2_9802.Caption = "PRICE_EUR_GAS_ARCO2_9802"
            Me.columnPRICE_USD_LT_GAS_AR_100.Caption = "PRICE_EUR_GAS_AR_100"
            Me.Locale = New Global.System.Globalization.CultureInfo("it-IT")
        End Sub
        
    End Class
    
End Class
