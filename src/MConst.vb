''' <summary>
''' Holds the program-wide constants: unit conversion factors, code ranges for the language,
''' currency, measure and weight settings, and RESTART_ values for wire, gas, energy and work. Each
''' setting group has numbered codes, inclusive MIN and MAX bounds, and a RESTART_ value equal to
''' one of its codes. Four currency blocks use the same 23 names and differ only in the currency
''' tag. As a result, the currency tag and the material or gas suffix together name exactly one
''' price.
''' </summary>
Module MConst

    ''' <summary>
    ''' A Single keeps about seven significant digits, so 3.1415927F is as close to pi as this type
    ''' can hold.
    ''' </summary>
    Public Const Pi As Single = 3.1415927F
    ''' <summary>
    ''' There are 39.37 inches in one metre, so multiplying metres by this factor gives inches; for
    ''' example, 0.5 m times 39.37 is 19.685 in.
    ''' </summary>
    Public Const K_INCH As Single = 39.37F
    ''' <summary>
    ''' There are 2.20462 pounds in one kilogram; for example, 3 kg times 2.20462 gives 6.61386 lb.
    ''' </summary>
    Public Const K_LIBBRA As Single = 2.20462F
    ''' <summary>
    ''' The bar and psi constants describe the same pressure: 200 bar times about 14.5038 psi per
    ''' bar is about 2900.8, stored here as the whole number 2900.
    ''' </summary>
    Public Const GAS_PRESSURE_BAR As Integer = 200
    Public Const GAS_PRESSURE_PSI As Integer = 2900
    Public Const TIME_SPLASH_SCEEN As Integer = 6
    Public Const MAX_JOBS_GRAPHIC As Integer = 20
    Public Const TIME_STEP_WELDING As Double = 0.5
    Public Const STEP_ASSEX As Integer = 5
    Public Const STEP_ASSEY As Integer = 5

    ''' <summary>
    ''' The language codes form the inclusive range 0 to 1, from TYPE_LANGUAGE_MIN to
    ''' TYPE_LANGUAGE_MAX. RESTART_TYPE_LANGUAGE has the same value as TYPE_LANGUAGE_EN. If a code
    ''' is added, MAX must be raised with it, or the range no longer covers every code.
    ''' </summary>
    Public Const TYPE_LANGUAGE_EN As Integer = 0
    Public Const TYPE_LANGUAGE_IT As Integer = 1
    Public Const TYPE_LANGUAGE_MIN As Integer = 0
    Public Const TYPE_LANGUAGE_MAX As Integer = 1
    Public Const RESTART_TYPE_LANGUAGE As Integer = 0

    ''' <summary>
    ''' The currency codes run from 0 to 3 with no gaps, in the same EUR, GBP, USD, BRL order as the
    ''' price blocks below. RESTART_TYPE_CURRENCY equals TYPE_CURRENCY_EUR.
    ''' </summary>
    Public Const TYPE_CURRENCY_EUR As Integer = 0
    Public Const TYPE_CURRENCY_GBP As Integer = 1
    Public Const TYPE_CURRENCY_USD As Integer = 2
    Public Const TYPE_CURRENCY_BRL As Integer = 3
    Public Const TYPE_CURRENCY_MIN As Integer = 0
    Public Const TYPE_CURRENCY_MAX As Integer = 3
    Public Const RESTART_TYPE_CURRENCY As Integer = 0

    ''' <summary>
    ''' This group follows the language pattern: codes 0 and 1, MIN and MAX spanning both, and a
    ''' RESTART value of 0 matching TYPE_MEASURE_MM. The weight group below repeats the pattern,
    ''' with 0 as TYPE_WEIGHT_KG.
    ''' </summary>
    Public Const TYPE_MEASURE_MM As Integer = 0
    Public Const TYPE_MEASURE_INCH As Integer = 1
    Public Const TYPE_MEASURE_MIN As Integer = 0
    Public Const TYPE_MEASURE_MAX As Integer = 1
    Public Const RESTART_TYPE_MEASURE As Integer = 0

    Public Const TYPE_WEIGHT_KG As Integer = 0
    Public Const TYPE_WEIGHT_LB As Integer = 1
    Public Const TYPE_WEIGHT_MIN As Integer = 0
    Public Const TYPE_WEIGHT_MAX As Integer = 1
    Public Const RESTART_TYPE_WEIGHT As Integer = 0

    Public Const RESTART_TIME_SETUP As Integer = 6
    Public Const RESTART_TIME_WIRE As Integer = 2
    Public Const RESTART_TIME_GAS As Integer = 2
    Public Const RESTART_JOBTIME_FILTER As Integer = 0

    ''' <summary>
    ''' The seven wire suffixes (FE, SS, ALMG5, ALSI5, CUAL8, CUSI3, ALMGMN) appear in the same
    ''' order as MIG_MATERIAL_CODE values 1 to 7. The same suffixes recur in every wire price group
    ''' below.
    ''' </summary>
    Public Const RESTART_PS_KG_WIRE_FE As Double = 7.96
    Public Const RESTART_PS_KG_WIRE_SS As Double = 8.0
    Public Const RESTART_PS_KG_WIRE_ALMG5 As Double = 2.7
    Public Const RESTART_PS_KG_WIRE_ALSI5 As Double = 2.68
    Public Const RESTART_PS_KG_WIRE_CUAL8 As Double = 8.42
    Public Const RESTART_PS_KG_WIRE_CUSI3 As Double = 8.72
    Public Const RESTART_PS_KG_WIRE_ALMGMN As Double = 2.65

    Public Const RESTART_PS_LB_WIRE_FE As Double = 3.54
    Public Const RESTART_PS_LB_WIRE_SS As Double = 8.0
    Public Const RESTART_PS_LB_WIRE_ALMG5 As Double = 2.7
    Public Const RESTART_PS_LB_WIRE_ALSI5 As Double = 2.68
    Public Const RESTART_PS_LB_WIRE_CUAL8 As Double = 8.42
    Public Const RESTART_PS_LB_WIRE_CUSI3 As Double = 8.72
    Public Const RESTART_PS_LB_WIRE_ALMGMN As Double = 2.65

    ''' <summary>
    ''' All seven gas flow values are 6.0. The 9208 and 7525 mixtures have separate constants here,
    ''' but MIG_GAS_CODE has the single member ARCO2_9208_7525 for both.
    ''' </summary>
    Public Const RESTART_FLOW_LT_GAS_ARCO2 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_ARCO2_9208 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_ARCO2_7525 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_CO2_100 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_ARO2_9802 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_ARCO2_9802 As Double = 6.0
    Public Const RESTART_FLOW_LT_GAS_AR_100 As Double = 6.0

    'EUR
    Public Const RESTART_PRICE_EUR_ENERGY As Double = 0.23
    ''' <summary>
    ''' Each currency block defines 23 prices: energy, work, seven KG wire, seven LB wire and seven
    ''' LT gas. RESTART_PRICE_EUR_WORK is declared Integer, unlike the Double WORK prices of the
    ''' other three currencies, so it can only hold a whole amount.
    ''' </summary>
    Public Const RESTART_PRICE_EUR_WORK As Integer = 40
    Public Const RESTART_PRICE_EUR_KG_WIRE_FE As Double = 1.55
    Public Const RESTART_PRICE_EUR_KG_WIRE_SS As Double = 6.7
    Public Const RESTART_PRICE_EUR_KG_WIRE_ALMG5 As Double = 8.65
    Public Const RESTART_PRICE_EUR_KG_WIRE_ALSI5 As Double = 12.5
    Public Const RESTART_PRICE_EUR_KG_WIRE_CUAL8 As Double = 15.6
    Public Const RESTART_PRICE_EUR_KG_WIRE_CUSI3 As Double = 15.6
    Public Const RESTART_PRICE_EUR_KG_WIRE_ALMGMN As Double = 11.2
    ''' <summary>
    ''' The KG and LB wire prices for a material are independent constants with no formula linking
    ''' them, so changing one leaves the other as it is.
    ''' </summary>
    Public Const RESTART_PRICE_EUR_LB_WIRE_FE As Double = 0.7
    Public Const RESTART_PRICE_EUR_LB_WIRE_SS As Double = 2.98
    Public Const RESTART_PRICE_EUR_LB_WIRE_ALMG5 As Double = 3.58
    Public Const RESTART_PRICE_EUR_LB_WIRE_ALSI5 As Double = 5.56
    Public Const RESTART_PRICE_EUR_LB_WIRE_CUAL8 As Double = 6.94
    Public Const RESTART_PRICE_EUR_LB_WIRE_CUSI3 As Double = 6.94
    Public Const RESTART_PRICE_EUR_LB_WIRE_ALMGMN As Double = 4.98
    ''' <summary>
    ''' Every currency block gives ARCO2_9208 and ARCO2_7525 different prices (in EUR, 1.92 against
    ''' 1.53), even though both mixtures share one MIG gas code.
    ''' </summary>
    Public Const RESTART_PRICE_EUR_LT_GAS_ARCO2 As Double = 1.53
    Public Const RESTART_PRICE_EUR_LT_GAS_ARCO2_9208 As Double = 1.92
    Public Const RESTART_PRICE_EUR_LT_GAS_ARCO2_7525 As Double = 1.53
    Public Const RESTART_PRICE_EUR_LT_GAS_CO2_100 As Double = 2.65
    Public Const RESTART_PRICE_EUR_LT_GAS_ARO2_9802 As Double = 1.9
    Public Const RESTART_PRICE_EUR_LT_GAS_ARCO2_9802 As Double = 1.92
    Public Const RESTART_PRICE_EUR_LT_GAS_AR_100 As Double = 1.12

    'GBP
    Public Const RESTART_PRICE_GBP_ENERGY As Double = 0.2
    ''' <summary>
    ''' The GBP, USD and BRL blocks repeat the EUR names with only the currency tag changed. Adding
    ''' a material or gas therefore means adding one constant to each of the four blocks.
    ''' </summary>
    Public Const RESTART_PRICE_GBP_WORK As Double = 34.7
    Public Const RESTART_PRICE_GBP_KG_WIRE_FE As Double = 1.34
    Public Const RESTART_PRICE_GBP_KG_WIRE_SS As Double = 5.81
    Public Const RESTART_PRICE_GBP_KG_WIRE_ALMG5 As Double = 7.5
    Public Const RESTART_PRICE_GBP_KG_WIRE_ALSI5 As Double = 10.84
    Public Const RESTART_PRICE_GBP_KG_WIRE_CUAL8 As Double = 13.53
    Public Const RESTART_PRICE_GBP_KG_WIRE_CUSI3 As Double = 13.53
    Public Const RESTART_PRICE_GBP_KG_WIRE_ALMGMN As Double = 9.71
    Public Const RESTART_PRICE_GBP_LB_WIRE_FE As Double = 0.6
    Public Const RESTART_PRICE_GBP_LB_WIRE_SS As Double = 2.63
    Public Const RESTART_PRICE_GBP_LB_WIRE_ALMG5 As Double = 3.4
    Public Const RESTART_PRICE_GBP_LB_WIRE_ALSI5 As Double = 4.91
    Public Const RESTART_PRICE_GBP_LB_WIRE_CUAL8 As Double = 6.13
    Public Const RESTART_PRICE_GBP_LB_WIRE_CUSI3 As Double = 6.13
    Public Const RESTART_PRICE_GBP_LB_WIRE_ALMGMN As Double = 4.4
    Public Const RESTART_PRICE_GBP_LT_GAS_ARCO2 As Double = 0.87
    Public Const RESTART_PRICE_GBP_LT_GAS_ARCO2_9208 As Double = 1.67
    Public Const RESTART_PRICE_GBP_LT_GAS_ARCO2_7525 As Double = 1.33
    Public Const RESTART_PRICE_GBP_LT_GAS_CO2_100 As Double = 2.3
    Public Const RESTART_PRICE_GBP_LT_GAS_ARO2_9802 As Double = 1.65
    Public Const RESTART_PRICE_GBP_LT_GAS_ARCO2_9802 As Double = 1.66
    Public Const RESTART_PRICE_GBP_LT_GAS_AR_100 As Double = 0.97

    'USD
    Public Const RESTART_PRICE_USD_ENERGY As Double = 0.27
    Public Const RESTART_PRICE_USD_WORK As Double = 47.27
    Public Const RESTART_PRICE_USD_KG_WIRE_FE As Double = 1.83
    Public Const RESTART_PRICE_USD_KG_WIRE_SS As Double = 7.9
    Public Const RESTART_PRICE_USD_KG_WIRE_ALMG5 As Double = 10.22
    Public Const RESTART_PRICE_USD_KG_WIRE_ALSI5 As Double = 14.77
    Public Const RESTART_PRICE_USD_KG_WIRE_CUAL8 As Double = 18.43
    Public Const RESTART_PRICE_USD_KG_WIRE_CUSI3 As Double = 18.43
    Public Const RESTART_PRICE_USD_KG_WIRE_ALMGMN As Double = 13.7
    Public Const RESTART_PRICE_USD_LB_WIRE_FE As Double = 0.83
    Public Const RESTART_PRICE_USD_LB_WIRE_SS As Double = 3.58
    Public Const RESTART_PRICE_USD_LB_WIRE_ALMG5 As Double = 4.63
    Public Const RESTART_PRICE_USD_LB_WIRE_ALSI5 As Double = 6.69
    Public Const RESTART_PRICE_USD_LB_WIRE_CUAL8 As Double = 8.35
    Public Const RESTART_PRICE_USD_LB_WIRE_CUSI3 As Double = 8.35
    Public Const RESTART_PRICE_USD_LB_WIRE_ALMGMN As Double = 6.21
    Public Const RESTART_PRICE_USD_LT_GAS_ARCO2 As Double = 1.81
    Public Const RESTART_PRICE_USD_LT_GAS_ARCO2_9208 As Double = 2.27
    Public Const RESTART_PRICE_USD_LT_GAS_ARCO2_7525 As Double = 1.81
    Public Const RESTART_PRICE_USD_LT_GAS_CO2_100 As Double = 3.65
    Public Const RESTART_PRICE_USD_LT_GAS_ARO2_9802 As Double = 2.24
    Public Const RESTART_PRICE_USD_LT_GAS_ARCO2_9802 As Double = 2.27
    Public Const RESTART_PRICE_USD_LT_GAS_AR_100 As Double = 1.32

    'BRL
    Public Const RESTART_PRICE_BRL_ENERGY As Double = 1.23
    ''' <summary>
    ''' BRL amounts are on a much larger numeric scale; for example, FE per KG is 24.3 here against
    ''' 1.55 in EUR. No exchange rate is defined in this module, so amounts from different blocks
    ''' cannot be compared directly.
    ''' </summary>
    Public Const RESTART_PRICE_BRL_WORK As Double = 31.82
    Public Const RESTART_PRICE_BRL_KG_WIRE_FE As Double = 24.3
    Public Const RESTART_PRICE_BRL_KG_WIRE_SS As Double = 72.3
    Public Const RESTART_PRICE_BRL_KG_WIRE_ALMG5 As Double = 102.1
    Public Const RESTART_PRICE_BRL_KG_WIRE_ALSI5 As Double = 78.5
    Public Const RESTART_PRICE_BRL_KG_WIRE_CUAL8 As Double = 383.3
    Public Const RESTART_PRICE_BRL_KG_WIRE_CUSI3 As Double = 383.3
    Public Const RESTART_PRICE_BRL_KG_WIRE_ALMGMN As Double = 86.0
    Public Const RESTART_PRICE_BRL_LB_WIRE_FE As Double = 11.0
    Public Const RESTART_PRICE_BRL_LB_WIRE_SS As Double = 32.8
    Public Const RESTART_PRICE_BRL_LB_WIRE_ALMG5 As Double = 46.3
    Public Const RESTART_PRICE_BRL_LB_WIRE_ALSI5 As Double = 35.6
    Public Const RESTART_PRICE_BRL_LB_WIRE_CUAL8 As Double = 173.8
    Public Const RESTART_PRICE_BRL_LB_WIRE_CUSI3 As Double = 173.8
    Public Const RESTART_PRICE_BRL_LB_WIRE_ALMGMN As Double = 39.0
    Public Const RESTART_PRICE_BRL_LT_GAS_ARCO2 As Double = 50.0
    Public Const RESTART_PRICE_BRL_LT_GAS_ARCO2_9208 As Double = 82.5
    Public Const RESTART_PRICE_BRL_LT_GAS_ARCO2_7525 As Double = 45.0
    Public Const RESTART_PRICE_BRL_LT_GAS_CO2_100 As Double = 50.0
    Public Const RESTART_PRICE_BRL_LT_GAS_ARO2_9802 As Double = 77.5
    Public Const RESTART_PRICE_BRL_LT_GAS_ARCO2_9802 As Double = 88.5
    Public Const RESTART_PRICE_BRL_LT_GAS_AR_100 As Double = 47.5

End Module
