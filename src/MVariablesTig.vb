' Holds the TIG counterpart of the MIG shared state. It has the same kinds of record, filter,
' grid, setting and update-flag structures and the same three string matrices. The record and grid
' structures have no wire fields, and the settings carry a single argon gas price and flow. Like
' the MIG module it only declares Public module fields with no initializers, so all start at
' default values until filled.
Imports System.IO
Imports System.IO.Ports

Module MVariablesTig


#Region "STRUTTURE"

    ' STRUTTURA LETTURA FILE  VariableData
    Structure S_TIG_ValueData
        ''' <summary>
        ''' Unlike the MIG record there is no VersionRecFile, wire or Speed field; the remaining
        ''' fields keep the same names and types as the MIG version.
        ''' </summary>
        Dim MAX_COLS_FILE As Integer
        Dim SerialNumber As String
        Dim MachineName As String
        Dim nJob As Integer
        Dim StrFirmware As String
        Dim WorkPrice As Double
        ''' <summary>
        ''' Times are text; the duration is the Double TimeJobSec.
        ''' </summary>
        Dim TimeStart As String
        Dim TimeEnd As String
        Dim TimeJobSec As Double
        Dim GasLiter As Double
        Dim GasPrice As Double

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
    ''' Value-type instance, so copies into locals are independent of this shared field.
    ''' </summary>
    Public TIG_ValueData As S_TIG_ValueData

    ' STRUTTURA per FILTER IN ELABORAZIONE
    Structure S_TIG_ValueDataFilter
        ' FILTRO DATI RICERCA
        Dim nJob As Integer
        ''' <summary>
        ''' The filter still declares Speed, although the TIG record structure above has no Speed
        ''' field.
        ''' </summary>
        Dim nJobSelected As Integer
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
    ''' Shared filter instance; edit it through the module field.
    ''' </summary>
    Public TIG_ValueDataFilter As S_TIG_ValueDataFilter


    ' STRUTTURA per DataGridView value
    Structure S_TIG_ValueDataDGV
        ''' <summary>
        ''' Grid structure without wire or Speed/Iout/Vout fields; the counters come first here, in
        ''' a different order from the MIG version.
        ''' </summary>
        Dim nJob As Integer
        Dim nCol As Integer
        Dim nRow As Integer
        Dim MaxCols As Integer
        Dim MaxRows As Integer
        Dim StrValue As String
        Dim JobTime As Double
        Dim BreakTime As Double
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


    End Structure
    ''' <summary>
    ''' Shared grid-value instance, copied on assignment.
    ''' </summary>
    Public TIG_ValueDataDGV As S_TIG_ValueDataDGV


    ' STRUTTURA SETTING VALUE
    Structure S_TIG_SettingValue

        ''' <summary>
        ''' Byte codes with range 0 to 255, matching the MIG settings layout.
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

        ' ARGON 100%
        Dim Price_Gas_AR_100 As Double
        ''' <summary>
        ''' Only one gas, argon, has a price and a flow here, unlike the seven gas pairs in the MIG
        ''' settings.
        ''' </summary>
        Dim Flow_Gas_AR_100 As Double

        ''' <summary>
        ''' JobTimeFilter lives in the settings, as in the MIG module.
        ''' </summary>
        Dim JobTimeFilter As Double

    End Structure
    ''' <summary>
    ''' One shared TIG settings instance, separate from MIG_SettingValue.
    ''' </summary>
    Public TIG_SettingValue As S_TIG_SettingValue

    ' STRUTTURA UPDATE STRROWDATA
    Structure S_TIG_UpdateStrRowData
        ''' <summary>
        ''' Both flags start False.
        ''' </summary>
        Dim ResetJobSelection As Boolean
        Dim UpdateProcessJob As Boolean
    End Structure
    Public TIG_UpdateStrRowData As S_TIG_UpdateStrRowData

#End Region

#Region "VARIABILI"

    ' Matrice STRING per carocamento dati File  e Filterr data
    Public TIG_StrRowData(TIG_MAX_ROWS_FILE, TIG_COL_DATA.Max) As String
    ''' <summary>
    ''' Array bounds are inclusive upper indices. Rows come from TIG_MAX_ROWS here but from
    ''' TIG_MAX_ROWS_FILE for the file matrix above.
    ''' </summary>
    Public TIG_StrRowDataFilter(TIG_MAX_ROWS, TIG_COL_DATA_FILTER.Max) As String

    ''' <summary>
    ''' Grid text matrix, with columns bounded by TIG_COL_DATA_DGV.Max.
    ''' </summary>
    Public TIG_StrRowDataDGV(TIG_MAX_ROWS, TIG_COL_DATA_DGV.Max) As String

    ''' <summary>
    ''' Each code array has seven elements, indices 0 to 6.
    ''' </summary>
    Public TIG_StrProcessCode(6) As String
    Public TIG_StrWeldingTypeCode(6) As String
    Public TIG_StrWaveformPolarityCode(6) As String
    Public TIG_StrGasCode(6) As String

#End Region


End Module
