''' <summary>
''' Describes TIG data using the same scheme as the MIG module: column indexes for the data table,
''' its filter copy, the two grid views and the recorded file. It also defines the codes stored in
''' those columns for process, welding type, waveform, polarity, modality, gas, torch, remote and
''' alarms. Each column enum counts from 0, with Max equal to the column count. Unlike the MIG
''' grids, the TIG grids have no Current or Voltage column.
''' </summary>
Module TigConst

    Public Const TIG_MAX_ROWS As Integer = 10000
    Public Const TIG_MAX_ROWS_FILE As Integer = 10000
    Public Const TIG_IMG_MAX_SUMMARYDATA As Integer = 6

    ''' <summary>
    ''' Item to Vac (0 to 15) match TIG_COL_DATA_FILE index for index, and TIG_COL_DATA_FILTER
    ''' repeats every member in this order, so all three enums agree on those indexes. Max is 29.
    ''' </summary>
    Public Enum TIG_COL_DATA
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        WeldingType
        WaveformPolarity
        Modality
        Current
        Voltage
        Pwm
        Pt
        TorchCode
        RemoteCode
        Alarm
        Vac
        StartTimeWelding
        EndTimeWelding
        StepTimeWelding
        JobTimeWelding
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
    ''' The grid starts with JobNumber and JobSelection, so its indexes differ from TIG_COL_DATA;
    ''' for example, JobNumber is 0 here but 26 there.
    ''' </summary>
    Public Enum TIG_COL_DGV
        JobNumber = 0
        JobSelection
        Firmware
        DateWelding
        StartTimeWelding
        EndTimeWelding
        JobTimeWelding
        BreakTime
        Process
        WeldingType
        WaveformPolarity
        Modality
        TorchCode
        RemoteCode
        Alarm
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        BreakTimePrice
        Max
    End Enum

    ''' <summary>
    ''' This follows TIG_COL_DGV up to Alarm (14), then inserts Vac at 15. As a result, GasFlow is
    ''' 15 there but 16 here, and every later column shifts by one.
    ''' </summary>
    Public Enum TIG_COL_DATA_DGV
        JobNumber = 0
        JobSelection
        Firmware
        DateWelding
        StartTimeWelding
        EndTimeWelding
        JobTimeWelding
        BreakTime
        Process
        WeldingType
        WaveformPolarity
        Modality
        TorchCode
        RemoteCode
        Alarm
        Vac
        GasFlow
        GasPrice
        EnergyConsumer
        EnergyPrice
        JobPrice
        BreakTimePrice
        Max
    End Enum

    Public Enum TIG_COL_DATA_FILTER
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        WeldingType
        WaveformPolarity
        Modality
        Current
        Voltage
        Pwm
        Pt
        TorchCode
        RemoteCode
        Alarm
        Vac
        StartTimeWelding
        EndTimeWelding
        StepTimeWelding
        JobTimeWelding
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

    Public Enum TIG_COL_DATA_FILE
        Item = 0
        Firmware
        DateWelding
        TimeWelding
        Process
        WeldingType
        WaveformPolarity
        Modality
        Current
        Voltage
        Pwm
        Pt
        TorchCode
        RemoteCode
        Alarm
        Vac
        Max
    End Enum

    ''' <summary>
    ''' The codes are contiguous: TIG_MIN to TIG_MAX covers 1 to 4, and MMA_MIN to MMA_MAX covers 5
    ''' to 6. MMA is 5 here but 30 in MIG_PROCESS_CODE.
    ''' </summary>
    Public Enum TIG_PROCESS_CODE
        NULL = 0
        TIG_HF
        TIG_LIFT
        TIG_HF_PULSE
        TIG_LIFT_PULSE
        MMA
        MMA_PULSE
        TIG_MIN = TIG_HF
        TIG_MAX = TIG_LIFT_PULSE
        MMA_MIN = MMA
        MMA_MAX = MMA_PULSE
    End Enum

    Public Enum TIG_WELDING_TYPE_CODE
        AC = 0
        DC
    End Enum

    Public Enum TIG_WAVEFORM_CODE
        AC_SQUARE = 0
        AC_OPTIMIZED
        AC_SINUS
        MAX
    End Enum

    Public Enum TIG_POLARITY_CODE
        NEG = 0
        POS
        MAX
    End Enum

    ''' <summary>
    ''' There is no NULL member, so 0 means MOD_2T; in MIG_MODALITY_CODE, 0 is NULL and MOD_2T is 1.
    ''' </summary>
    Public Enum TIG_MODALITY_CODE
        MOD_2T = 0
        MOD_4T
        MOD_4T_BIL
        MOD_2T_SPOT
        MOD_4T_SPOT
        MAX
    End Enum

    ''' <summary>
    ''' AR_100 is 1 here, while MIG_GAS_CODE.AR_100 is 6.
    ''' </summary>
    Public Enum GAS_CODE
        NULL = 0
        AR_100
        MAX
    End Enum

    ''' <summary>
    ''' Each _AQUA member equals its base member plus 5; for example, TORCH_POT is 2 and
    ''' TORCH_POT_AQUA is 7. The highest code is 10.
    ''' </summary>
    Public Enum TIG_TORCH_CODE
        NULL = 0
        TORCH
        TORCH_POT
        TORCH_UPDW
        TORCH_FREE1
        TORCH_FREE2
        TORCH_AQUA
        TORCH_POT_AQUA
        TORCH_UPDW_AQUA
        TORCH_FREE1_AQUA
        TORCH_FREE2_AQUA
    End Enum

    Public Enum TIG_REMOTE_CODE
        NULL = 0
        POT1
        POT2
        PEDAL
        MAX
    End Enum

    Public Enum TIG_PWM_CODE
        INACTIVE = 0
        ACTIVE
        MAX
    End Enum

    Public Enum TIG_PT_CODE
        INACTIVE = 0
        ACTIVE
        MAX
    End Enum

    ''' <summary>
    ''' Codes 0 to 4 are consecutive, then jump to 8 to 10, 13 to 14, 18, 20, 22 to 27 and 100. MAX
    ''' is 101, one above BOARD_NO_OK, so it is greater than every code.
    ''' </summary>
    Public Enum TIG_ALARMS_CODE
        NO = 0              'NO ALARM
        THERMAL             'ALARM_THERMAL
        THERMAL_I2T         'I2t power board
        OVERVOLTAGE
        UNDERVOLTAGE        'ALARM_UV
        VCHECK_TFT = 8      'HP: Negozia codici errore con hardware                            
        AQUA                'ALARM_PRESSWATER: NO ALLARM FOR TIG
        OVERCURRENT         'ALARM_OVERCURRENT
        SERIALOFF_CTL = 13  'ALARM_SERIALEOFF : HP: Negozia codici errore con hardware    
        SERIALERROR_CTL     'ALARM_SERIALEERROR : HP: Negozia codici errore con hardware  
        OFFSET_IOUT = 18
        NTC_GENERATOR = 20  'ALARM_NTC_ALL         
        'SURPLUS
        SPIOFF_SUR = 22
        ''' <summary>
        ''' The SUR group (22 to 24) and the FPT group (25 to 27) list the same three alarms in the
        ''' same order, so each FPT code is its SUR counterpart plus 3; for example, SPIERROR_SUR 23
        ''' corresponds to SPIERROR_FPT 26.
        ''' </summary>
        SPIERROR_SUR
        VCHECK_SUR
        'FPT
        SPIOFF_FPT
        SPIERROR_FPT
        VCHECK_FPT
        BOARD_NO_OK = 100
        MAX
    End Enum

End Module
