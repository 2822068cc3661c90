''' <summary>
''' Describes MIG data as enums: column indexes for the data table, its filter copy, the two grid
''' views and the recorded file, plus the codes stored in those columns. The stored codes cover
''' process, material, wire, gas, modality, alarms and torch type. Each column enum counts from 0
''' and ends in Max, which equals the number of columns before it. Several code enums reuse a name
''' with a different number for each machine family, so a stored number only has meaning together
''' with the family that wrote it.
''' </summary>
Module MConstMig

    Public Const MIG_MAX_ROWS As Integer = 10000
    Public Const MIG_MAX_ROWS_FILE As Integer = 10000
    Public Const MIG_IMG_MAX_SUMMARYDATA As Integer = 6

    ''' <summary>
    ''' Item through Alarm (0 to 15) have the same indexes as in MIG_COL_DATA_FILE, where WireSpeed
    ''' and Torch are named Speed and Torch_T1. Columns from VacE330_InputTorchT243 (16) onward have
    ''' no counterpart in the file enum, and Max is 33.
    ''' </summary>
    Public Enum MIG_COL_DATA
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        Material
        Wire
        Gas
        Modality
        WireSpeed
        Current
        Voltage
        Pwm
        Pt
        Torch
        Alarm
        VacE330_InputTorchT243
        StartTimeWelding
        EndTimeWelding
        StepTimeWelding
        JobTimeWelding
        WireMeter
        WireWeight
        WirePrice
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        JobSelection
        JobNumber
        BreakTime
        BreakTimePrice
        Max
    End Enum

    ''' <summary>
    ''' The grid order differs from MIG_COL_DATA; for example, Firmware is 2 here but 1 there.
    ''' Values moved between the table and the grid must therefore be matched by name, not by index.
    ''' </summary>
    Public Enum MIG_COL_DGV
        JobNumber = 0
        JobSelection
        Firmware
        DateWelding
        StartTimeWelding
        EndTimeWelding
        JobTimeWelding
        BreakTime
        Process
        Material
        Wire
        Gas
        Modality
        WireSpeed
        Current
        Voltage
        Torch
        Alarm
        WireWeight
        WirePrice
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        BreakTimePrice
        Max
    End Enum

    ''' <summary>
    ''' This matches MIG_COL_DGV up to Alarm (17), then inserts VacE330_InputTorchT243 at 18. As a
    ''' result, WireWeight is 18 in MIG_COL_DGV but 19 here, every later column shifts by one, and
    ''' Max is 27 instead of 26.
    ''' </summary>
    Public Enum MIG_COL_DATA_DGV
        JobNumber = 0
        JobSelection
        Firmware
        DateWelding
        StartTimeWelding
        EndTimeWelding
        JobTimeWelding
        BreakTime
        Process
        Material
        Wire
        Gas
        Modality
        AvgWireSpeed
        AvgCurrent
        AvgVoltage
        Torch
        Alarm
        VacE330_InputTorchT243
        WireWeight
        WirePrice
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        BreakTimePrice
        Max
    End Enum

    ''' <summary>
    ''' This has the same members in the same order as MIG_COL_DATA, so each name has the same index
    ''' in both (JobNumber is 30 in each). A column added to one enum must be added at the same
    ''' position in the other to keep this true.
    ''' </summary>
    Public Enum MIG_COL_DATA_FILTER
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        Material
        Wire
        Gas
        Modality
        WireSpeed
        Current
        Voltage
        Pwm
        Pt
        Torch
        Alarm
        VacE330_InputTorchT243
        StartTimeWelding
        EndTimeWelding
        StepTimeWelding
        JobTimeWelding
        WireMeter
        WireWeight
        WirePrice
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        JobSelection
        JobNumber
        BreakTime
        BreakTimePrice
        Max
    End Enum


    'Generic data
    Public Enum MIG_COL_DATA_FILE
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        Material
        Wire
        Gas
        Modality
        Speed
        Current
        Voltage
        Pwm
        Pt
        Torch_T1
        Alarm
        Max
    End Enum

    'Only torch 1 managment
    Public Enum MIG_COL_DATA_FILE_OLD
        VacE330_InputTorchT243 = 0
        Max
    End Enum

    'E230
    'E330
    'E430
    'I4040

    'T240
    'T243
    'I6030
    'I6040
    Public Enum MIG_COL_DATA_FILE_E230
        ''' <summary>
        ''' CadM is at index 4 in every device layout. Only MIG_COL_DATA_FILE_I6030_I6040 adds CadA
        ''' at 5, so its Max is 6 while the others have 5.
        ''' </summary>
        Free1 = 0
        Free2
        Free3
        Free4
        CadM
        Max
    End Enum
    Public Enum MIG_COL_DATA_FILE_E330
        Vac = 0
        Free2
        Free3
        Free4
        CadM
        Max
    End Enum
    Public Enum MIG_COL_DATA_FILE_T240
        Free1 = 0
        Free2
        Free3
        Free4
        CadM
        Max
    End Enum
    Public Enum MIG_COL_DATA_FILE_T243
        Free1 = 0
        ''' <summary>
        ''' In the T243 layout, indexes 1 to 3 hold Torch_T2, Torch_T3 and TorchInput; the other
        ''' layouts have free or Vac columns at those positions.
        ''' </summary>
        Torch_T2
        Torch_T3
        TorchInput
        CadM
        Max
    End Enum
    Public Enum MIG_COL_DATA_FILE_I6030_I6040
        Vac = 0
        Free2
        Free3
        Free4
        CadM
        CadA
        Max
    End Enum
    Public Enum MIG_COL_DATA_FILE_E430_I4040
        Vac = 0
        Free2
        Free3
        Free4
        CadM
        Max
    End Enum


    ''' <summary>
    ''' Members without a value continue from the previous member, so MIG_SYN to MIG_DEEP are 11 to
    ''' 15, MIG_SYN_SPOOLGUN is 21 and TIG_DCLIFT is 31. The range MIG_MIN to MIG_MAX spans 10 to
    ''' 21, which includes the unnamed values 16 to 19.
    ''' </summary>
    Public Enum MIG_PROCESS_CODE
        NULL = 0
        MIG_MANUAL = 10
        MIG_SYN
        MIG_PULSE
        MIG_POP
        MIG_ROOT
        MIG_DEEP
        MIG_MANUAL_SPOOLGUN = 20
        MIG_SYN_SPOOLGUN

        'add mma e tig
        MMA = 30
        TIG_DCLIFT

        MIG_MIN = MIG_MANUAL
        MIG_MAX = MIG_SYN_SPOOLGUN
        MMA_TIG_MIN = MMA
        MMA_TIG_MAX = TIG_DCLIFT
    End Enum

    Public Enum MIG_MATERIAL_CODE
        NULL = 0
        FE
        SS
        ALMG5
        ALSI5
        CUAL8
        CUSI3
        ALMGMN
        MAX
    End Enum

    Public Enum MIG_WIRE_CODE
        NULL = 0
        W_06
        W_08
        W_09
        W_10
        W_12
        W_16
        MAX
    End Enum

    ''' <summary>
    ''' ARCO2_9208_7525 (2) is one code for two mixtures that MConst lists separately. AR_100 is 6
    ''' here but 1 in GAS_CODE.
    ''' </summary>
    Public Enum MIG_GAS_CODE
        NULL = 0
        ARCO2
        ARCO2_9208_7525
        CO2_100
        ARO2_9802
        ARCO2_9802
        AR_100
        MAX
    End Enum

    ''' <summary>
    ''' NULL takes 0, so MOD_2T is 1 here, whereas TIG_MODALITY_CODE gives MOD_2T the value 0.
    ''' </summary>
    Public Enum MIG_MODALITY_CODE
        NULL = 0
        MOD_2T
        MOD_4T
        MOD_4T_BIL
        MOD_SPOT
        MAX
    End Enum

    Public Enum MIG_PWM_CODE
        INACTIVE = 0
        ACTIVE
        MAX
    End Enum

    Public Enum MIG_PT_CODE
        INACTIVE = 0
        ACTIVE
        MAX
    End Enum

    ''' <summary>
    ''' The versions start at 1, so 0, the default value of an Integer, is not a named version.
    ''' </summary>
    Public Enum MIG_VER_FILE_REC
        VER1 = 1
        VER2
        VER3
        VER4
    End Enum

    ''' <summary>
    ''' The structure has no fields and only groups the two alarm enums. In each enum, MAX equals
    ''' the number of named codes (10 and 14), while the codes themselves reach 19 and 20. Codes 8,
    ''' 10, 11, 13, 14, 18 and 19 have the same names in both families.
    ''' </summary>
    Public Structure MIG_ALARMS_CODE
        Public Enum E230_T242_T230
            NULL = 0
            THERMAL
            OV_UV = 3
            VCHECK_MASTER = 8
            OVERCURRENT = 10
            SHORTTORCH
            SERIALEOFF = 13
            SERIALEERROR
            VCHECK_SLAVE = 18
            ANOMALY_WIREFEED
            MAX = 10
        End Enum
        Public Enum E330_E430_I4040_I6030_I6040
            NULL = 0
            THERMAL_PRIMARY
            THERMAL_SECONDARY
            OV
            UV
            VCHECK_MASTER = 8
            AQUA
            OVERCURRENT
            SHORTTORCH
            SERIALEOFF = 13
            SERIALEERROR
            VCHECK_SLAVE = 18
            ANOMALY_WIREFEED
            ALL_NTC_GENERATOR
            MAX = 14
        End Enum
    End Structure

    ''' <summary>
    ''' The values start at 1, so MAX is 4, one past INPUT_TORCH_3.
    ''' </summary>
    Public Enum MIG_VAC_E330_INPUT_TORCH_T243_CODE
        INPUT_TORCH_1 = 1
        INPUT_TORCH_2
        INPUT_TORCH_3
        MAX
    End Enum

    'CAD Code setting in graphs header And file data(csv) 
    Public Structure MIG_CAD_CODE
        'E230/E330/T243/T240/E430/I4040
        Public Enum E230_E330_T243_T240_E430_I4040
            ''' <summary>
            ''' TORCH_NULL is 65535, far outside the run 1 to 5, so a comparison against MAX (6)
            ''' does not cover it.
            ''' </summary>
            TORCH_NULL = 65535
            TORCH_DEFAULT = 1
            SPOOLGUN
            PUSHPULL
            PUSHPULL_POT
            TORCH_UPDOWN
            MAX
        End Enum

        'I6030/I6040
        Public Enum I6030_I6040
            ''' <summary>
            ''' In this family the same names have other numbers; for example, TORCH_DEFAULT is 7
            ''' here but 1 above, and SPOOLGUN is 4 against 2. A CAD value can therefore only be
            ''' read with the enum of the family that produced it.
            ''' </summary>
            TORCH_NULL = 65535
            TORCH_UPDOWN = 0
            TORCH_UPDOWN_POT
            CAD_FREE
            PUSHPULL
            SPOOLGUN
            CAD_1POT
            CAD_2POT
            TORCH_DEFAULT
            MAX
        End Enum
    End Structure

End Module
