' Declares the shared MIG state as Public module fields. It holds structures for one record read
' from a datalog file, for the current filter selection, for values shown in a grid, for user cost
' and consumption settings, for manual material, wire and gas choices, and for two update flags.
' It also holds string matrices sized for file rows, filtered rows and grid rows, plus small
' seven-slot lookup arrays. Nothing here runs code and no field has an initializer, so each starts
' at its type's default (0, False or Nothing) until other code assigns it.
Imports System.IO
Imports System.IO.Ports

Module MVariablesMig


#Region "STRUTTURE"

    ' STRUTTURA LETTURA FILE  VariableData
    Structure S_MIG_ValueData
        ''' <summary>
        ''' MAX_COLS_FILE is a separate field from MaxCols at the end of the structure, so setting
        ''' one does not change the other.
        ''' </summary>
        Dim MAX_COLS_FILE As Integer
        Dim VersionRecFile As Integer
        ''' <summary>
        ''' String fields start as Nothing, not as text, so reading one before it is filled gives
        ''' Nothing.
        ''' </summary>
        Dim SerialNumber As String
        Dim MachineName As String
        Dim nJob As Integer
        Dim StrFirmware As String
        Dim WorkPrice As Double
        ''' <summary>
        ''' Start and end times are kept as text, so any arithmetic on them needs parsing first; the
        ''' duration is held separately as the Double TimeJobSec.
        ''' </summary>
        Dim TimeStart As String
        Dim TimeEnd As String
        Dim TimeJobSec As Double
        Dim WireMeter As Double
        Dim WireWeight As Double
        Dim WireDiameter As Double
        Dim WirePs As Double
        Dim WirePrice As Double
        Dim GasLiter As Double
        Dim GasPrice As Double
        Dim Speed As Double
        Dim Vout As Double
        Dim Iout As Double
        Dim EnergyWattSec As Double
        Dim EnergyPriceWatt As Double
        Dim nCol As Integer
        Dim nRow As Integer
        Dim MaxRows As Integer
        Dim MaxCols As Integer
    End Structure
    ''' <summary>
    ''' The structure is a value type, so copying MIG_ValueData into a local gives an independent
    ''' copy. Changes meant to be shared must be written through the module field itself.
    ''' </summary>
    Public MIG_ValueData As S_MIG_ValueData

    ' STRUTTURA per FILTER IN ELABORAZIONE
    Structure S_MIG_ValueDataFilter
        ' FILTRO DATI RICERCA
        Dim nJob As Integer
        ''' <summary>
        ''' nJob and nJobSelected are two distinct Integer fields, both starting at 0.
        ''' </summary>
        Dim nJobSelected As Integer
        Dim WireMeter As Double
        Dim WireWeight As Double
        Dim WireDiameter As Double
        Dim WirePs As Double
        Dim WirePrice As Double
        Dim GasLiter As Double
        Dim GasPrice As Double
        Dim Speed As Double
        Dim Vout As Double
        Dim Iout As Double
        Dim nCol As Integer
        Dim nRow As Integer
        Dim MaxRows As Integer
        Dim MaxCols As Integer

    End Structure
    ''' <summary>
    ''' Single shared filter instance; as with MIG_ValueData, edits to a local copy do not reach it.
    ''' </summary>
    Public MIG_ValueDataFilter As S_MIG_ValueDataFilter


    ' STRUTTURA per DataGridView value
    Structure S_MIG_ValueDataDGV
        ''' <summary>
        ''' Speed, Iout and Vout are each paired with an Integer ...RowNoZero field, so the three
        ''' pairs should be updated together.
        ''' </summary>
        Dim nJob As Integer
        Dim StrValue As String
        Dim JobTime As Double
        Dim BreakTime As Double
        Dim WireWeight As Double
        Dim WirePrice As Double
        Dim GasFlow As Double
        Dim GasPrice As Double
        Dim EnergyConsumer As Double
        Dim EnergyPrice As Double
        Dim WorkPrice As Double
        Dim BreakTimePrice As Double
        Dim JobsNumberSelected As Integer
        Dim DataWeldingTmp As String
        Dim ProcessTmp As String
        Dim ProcessTmp2 As String
        Dim Speed As Double
        Dim SpeedRowNoZero As Integer
        Dim Iout As Double
        Dim IoutRowNoZero As Integer
        Dim Vout As Double
        Dim VoutRowNoZero As Integer
        Dim nCol As Integer
        Dim nRow As Integer
        Dim MaxRows As Integer
        Dim MaxCols As Integer

    End Structure
    ''' <summary>
    ''' Shared grid-value instance; being a structure, it is copied on assignment.
    ''' </summary>
    Public MIG_ValueDataDGV As S_MIG_ValueDataDGV


    ' STRUTTURA SETTING VALUE
    Structure S_MIG_SettingValue

        ''' <summary>
        ''' Byte fields, so values run from 0 to 255. StrModule's STR_TYPE_LANGUAGE,
        ''' STR_TYPE_CURRENCY, STR_TYPE_MEASURE and STR_TYPE_WEIGHT lists have six, four, two and
        ''' two entries.
        ''' </summary>
        Dim Type_Language As Byte
        Dim Type_Currency As Byte
        Dim Type_Measure As Byte
        Dim Type_Weight As Byte

        Dim Price_Energy As Double
        Dim Price_Work As Double

        Dim Change_Time_Setup As Double
        Dim Change_Time_Wire As Double
        Dim Change_Time_Gas As Double

        ''' <summary>
        ''' Each gas mixture has its own price field, and the Flow_Gas_ block below repeats the same
        ''' mixtures in the same order, so adding a gas means adding both a price and a flow.
        ''' </summary>
        Dim Price_Gas_ARCO2 As Double
        Dim Price_Gas_ARCO2_9208 As Double
        Dim Price_Gas_ARCO2_7525 As Double
        Dim Price_Gas_CO2_100 As Double
        Dim Price_Gas_ARO2_9802 As Double
        Dim Price_Gas_ARCO2_9802 As Double

        ' ARGON 100%
        Dim Price_Gas_AR_100 As Double

        ''' <summary>
        ''' Flows mirror the price fields one for one, including the argon entry.
        ''' </summary>
        Dim Flow_Gas_ARCO2 As Double
        Dim Flow_Gas_ARCO2_9208 As Double
        Dim Flow_Gas_ARCO2_7525 As Double
        Dim Flow_Gas_CO2_100 As Double
        Dim Flow_Gas_ARO2_9802 As Double
        Dim Flow_Gas_ARCO2_9802 As Double
        ' ARGON 100%
        Dim Flow_Gas_AR_100 As Double

        ''' <summary>
        ''' Wire prices and the Ps_Wire_ fields below cover the same seven materials in the same
        ''' order.
        ''' </summary>
        Dim Price_Wire_FE As Double
        Dim Price_Wire_SS As Double
        Dim Price_Wire_ALMG5 As Double
        Dim Price_Wire_ALSI5 As Double
        Dim Price_Wire_CUAL8 As Double
        Dim Price_Wire_CUSI3 As Double
        Dim Price_Wire_ALMGMN As Double

        Dim Ps_Wire_FE As Double
        Dim Ps_Wire_SS As Double
        Dim Ps_Wire_ALMG5 As Double
        Dim Ps_Wire_ALSI5 As Double
        Dim Ps_Wire_CUAL8 As Double
        Dim Ps_Wire_CUSI3 As Double
        Dim Ps_Wire_ALMGMN As Double
        ''' <summary>
        ''' JobTimeFilter is a Double stored with the settings rather than in the filter structure.
        ''' </summary>
        Dim JobTimeFilter As Double

    End Structure
    ''' <summary>
    ''' One shared settings instance, copied on assignment like the other structures here.
    ''' </summary>
    Public MIG_SettingValue As S_MIG_SettingValue

    ' STRUTTURA MIG MANUAL 
    Structure S_MIG_ManualSetting
        ''' <summary>
        ''' Integer selections start at 0 before any choice is made.
        ''' </summary>
        Dim SelectMaterial As Integer
        Dim SelectWire As Integer
        Dim SelectGas As Integer
        Dim nSelectProcessManual As Integer
        Dim nSelectProcessNoManual As Integer
    End Structure
    Public MIG_ManualSetting As S_MIG_ManualSetting


    ' STRUTTURA UPDATE STRROWDATA
    Structure S_MIG_UpdateStrRowData
        ''' <summary>
        ''' Both flags start False.
        ''' </summary>
        Dim ResetJobSelection As Boolean
        Dim UpdateProcessJob As Boolean
    End Structure
    Public MIG_UpdateStrRowData As S_MIG_UpdateStrRowData

#End Region

#Region "VARIABILI"

    ' Matrice STRING per carocamento dati File  e Filterr data
    Public MIG_StrRowData(MIG_MAX_ROWS_FILE, MIG_COL_DATA.Max) As String
    ''' <summary>
    ''' In VB the bounds in an array declaration are inclusive upper indices, so each dimension has
    ''' one more slot than its bound. The file matrix above uses MIG_MAX_ROWS_FILE for rows while
    ''' this one and the grid matrix use MIG_MAX_ROWS. Copying rows between them must therefore
    ''' respect the smaller bound.
    ''' </summary>
    Public MIG_StrRowDataFilter(MIG_MAX_ROWS, MIG_COL_DATA_FILTER.Max) As String

    ''' <summary>
    ''' Grid text matrix, with columns bounded by MIG_COL_DATA_DGV.Max.
    ''' </summary>
    Public MIG_StrRowDataDGV(MIG_MAX_ROWS, MIG_COL_DATA_DGV.Max) As String

    ''' <summary>
    ''' Declared with upper bound 6, so each array holds seven elements, indices 0 to 6.
    ''' </summary>
    Public MIG_StrProcessCode(6) As String
    Public MIG_StrMaterialCode(6) As String
    Public MIG_StrWireCode(6) As String
    Public MIG_StrGasCode(6) As String
    Public MIG_StrFirmware(6) As String


    ''' <summary>
    ''' Average arrays also have seven Double slots each, and MIG_NumProcess has seven Integer
    ''' slots.
    ''' </summary>
    Public MIG_NumAvgWireSpeed(6) As Double
    Public MIG_NumAvgCurrent(6) As Double
    Public MIG_NumAvgVoltage(6) As Double
    Public MIG_NumProcess(6) As Integer


#End Region


End Module
