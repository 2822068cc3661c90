''' <summary>
''' Translates the numeric codes stored in a welding program row into icons, display text and
''' costing figures, and turns alarm codes into messages in the selected language. Every code
''' arrives as a String and is converted with CInt before matching, so a blank or non-numeric value
''' throws instead of reaching the fallback branch. Several answers depend on the firmware
''' identifier of a row, read from column 1 of MIG_StrRowDataFilter and cut or padded to six
''' characters with LSet. They also read shared settings in MIG_SettingValue: unit, language,
''' prices, specific weights and gas flows. Some functions take the row from their Row argument and
''' others from MIG_ValueDataDGV.nRow, so that index must already point at the current row. Each Img
''' function has a Str twin with the same code table, and the two must be changed together to keep
''' icon and label matched.
''' </summary>
Module MModuleMig

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE PROCEDIMENTO
    ''' </summary>
    ''' <param name="Value">Codice procedimento</param>
    Public Function ImgCodeProcess(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        ' CInt turns the String code into an integer: "12" becomes 12, a decimal string is rounded
        ' (a tie goes to the even number), and an empty or non-numeric string raises an exception
        ' here rather than falling to Case Else.
        Select Case CInt(Value)
            ' Codes 10 and 20 share the manual icon, and 11 and 21 share the synergic one; only
            ' StrCodeProcess tells them apart, by adding SPOOLGUN to the text of 20 and 21.
            Case 10
                Return My.Resources.ICON_MIG_MANUAL_S
            Case 20
                Return My.Resources.ICON_MIG_MANUAL_S
            Case 11
                Return My.Resources.ICON_MIG_SYNERGIC_S
            Case 21
                Return My.Resources.ICON_MIG_SYNERGIC_S
            ' The firmware is read from column 1 of the row at MIG_ValueDataDGV.nRow, not from an
            ' argument, and LSet cuts or pads it to six characters. A match with
            ' FW_INVERPULSE_6030, FW_INVERPULSE_6040 or FW_INVERPULSE_4040 gives the plain pulse
            ' icon; any other firmware gives the AB variant.
            Case 12
                '================================================
                ' 27.07.2022 - Intervento
                ' Nel caso di Inverpulse e Inverpulse Evo
                ' l'icona della modalita PULSE viene
                ' mostrata vuota
                '================================================
                If LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6040 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_4040 Then
                    Return My.Resources.ICON_MIG_PULSE_S
                Else
                    Return My.Resources.ICON_MIG_AB_PULSE_S
                End If
            ' Code 13 uses the same three-firmware test as code 12 to choose between the POP and
            ' AB POP icons. The constants must stay identical to those in StrCodeProcess so that
            ' icon and label agree.
            Case 13
                '================================================
                ' 27.07.2022 - Intervento
                ' Nel caso di Inverpulse e Inverpulse Evo
                ' l'icona della modalita POP viene
                ' mostrata vuota
                '================================================
                If LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6040 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_4040 Then
                    Return My.Resources.ICON_MIG_POP_S
                Else
                    Return My.Resources.ICON_MIG_AB_POP_S
                End If
            Case 14
                Return My.Resources.ICON_MIG_ROOT_S
            Case 15
                Return My.Resources.ICON_MIG_DEEP_S
            ' Codes 30 and 31 are the non-MIG processes, listed here so that MMA and TIG DC lift
            ' rows still get an icon.
            Case 30
                Return My.Resources.ICON_MMA_S
            Case 31
                Return My.Resources.ICON_TIG_DC_LIFT_S
            ' For an unknown numeric code, EmptyIcon True returns Nothing so the cell stays blank,
            ' and False returns the missing-icon placeholder.
            Case Else
                If EmptyIcon Then
                    Return Nothing
                Else
                    Return My.Resources.ICON_MISSING_S
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DEL PROCEDIMENTO
    ''' </summary>
    ''' <param name="Value">Codice procedimento</param>
    Public Function StrCodeProcess(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        ' Same code table and same firmware checks as ImgCodeProcess, so the text returned for a
        ' code must describe the icon chosen there.
        Select Case CInt(Value)
            Case 10
                Return "MIG MANUAL"
            Case 20
                Return "MIG MANUAL SPOOLGUN"
            Case 11
                Return "MIG SYNERGIC"
            Case 21
                Return "MIG SYNERGIC SPOOLGUN"
            ' For example, a row whose firmware field, cut to six characters, equals
            ' FW_INVERPULSE_4040 gives "MIG PULSE"; any other firmware on code 12 gives "MIG AB
            ' PULSE".
            Case 12
                '================================================
                ' 27.07.2022 - Intervento
                ' Nel caso di Inverpulse e Inverpulse Evo
                ' la modalita PULSE e' modificata in "MIG PULSE"
                '================================================
                If LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6040 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_4040 Then
                    Return "MIG PULSE"
                Else
                    Return "MIG AB PULSE"
                End If
            ' Code 13 repeats the code 12 test and gives "MIG POP" for the three listed firmware
            ' constants and "MIG AB POP" for every other firmware.
            Case 13
                '================================================
                ' 27.07.2022 - Intervento
                ' Nel caso di Inverpulse e Inverpulse Evo
                ' la modalita 'POP' e' modificata in "MIG POP"
                '================================================
                If LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_6040 Or LSet(MIG_StrRowDataFilter(MIG_ValueDataDGV.nRow, 1), 6) = FW_INVERPULSE_4040 Then
                    Return "MIG POP"
                Else
                    Return "MIG AB POP"
                End If
            Case 14
                Return "MIG ROOT"
            Case 15
                Return "MIG DEEP"
            Case 30
                Return "MMA"
            Case 31
                Return "TIG DC LIFT"
            ' With EmptyIcon True an unknown code yields an empty string, otherwise "MISSING",
            ' mirroring the Nothing/placeholder choice of ImgCodeProcess.
            Case Else
                If EmptyIcon Then
                    Return ""
                Else
                    Return "MISSING"
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE DEL MATERIALE DI APPORTO
    ''' </summary>
    ''' <param name="Value">Codice materiale</param>
    Public Function ImgCodeMaterial(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        ' Material codes run from 1 to 7. CodeWirePrice and CodeWireSpecificWeight use the same
        ' codes to pick their settings, so adding a material needs an entry in all four functions.
        Select Case CInt(Value)
            Case 1
                Return My.Resources.ICON_FE_S
            Case 2
                Return My.Resources.ICON_SS_S
            Case 3
                Return My.Resources.ICON_ALMG5_S
            Case 4
                Return My.Resources.ICON_ALSI5_S
            Case 5
                Return My.Resources.ICON_CUAL8_S
            Case 6
                Return My.Resources.ICON_CUSI3_S
            Case 7
                Return My.Resources.ICON_ALMGMN_S
            Case Else
                ' Unknown material codes follow the same rule as the other icon functions: Nothing
                ' when EmptyIcon is True, the missing placeholder otherwise.
                If EmptyIcon Then
                    Return Nothing
                Else
                    Return My.Resources.ICON_MISSING_S
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DEL MATERIALE DI APPORTO
    ''' </summary>
    ''' <param name="Value">Codice materiale</param>
    Public Function StrCodeMaterial(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        ' Text labels for the same seven material codes, in the same order as ImgCodeMaterial; for
        ' example, "3" gives "AL/MG5".
        Select Case CInt(Value)
            Case 1
                Return "FE"
            Case 2
                Return "SS"
            Case 3
                Return "AL/MG5"
            Case 4
                Return "AL/SI5"
            Case 5
                Return "CU/AL8"
            Case 6
                Return "CU/SI3"
            Case 7
                Return "AL/MG-MN"
            Case Else
                If EmptyIcon Then
                    Return ""
                Else
                    Return "MISSING"
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE DEL DIAMETRO FILO
    ''' </summary>
    ''' <param name="Value">Codice diametro filo</param>
    Public Function ImgCodeWire(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        ' The unit setting is read on every call, so changing MIG_SettingValue.Type_Measure
        ' changes the icons shown from then on. Both branches use codes 1 to 6 for the same wire
        ' sizes; only the picture differs.
        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
            Select Case CInt(Value)
                Case 1
                    Return My.Resources.ICON_D06_INCH_S
                Case 2
                    Return My.Resources.ICON_D08_INCH_S
                Case 3
                    Return My.Resources.ICON_D09_INCH_S
                Case 4
                    Return My.Resources.ICON_D10_INCH_S
                Case 5
                    Return My.Resources.ICON_D12_INCH_S
                Case 6
                    Return My.Resources.ICON_D16_INCH_S
                Case Else
                    If EmptyIcon Then
                        Return Nothing
                    Else
                        Return My.Resources.ICON_MISSING_S
                    End If
            End Select
        Else
            ' Metric branch, taken for any Type_Measure value other than TYPE_MEASURE_INCH.
            Select Case CInt(Value)
                Case 1
                    Return My.Resources.ICON_D06_MM_S
                Case 2
                    Return My.Resources.ICON_D08_MM_S
                Case 3
                    Return My.Resources.ICON_D09_MM_S
                Case 4
                    Return My.Resources.ICON_D10_MM_S
                Case 5
                    Return My.Resources.ICON_D12_MM_S
                Case 6
                    Return My.Resources.ICON_D16_MM_S
                Case Else
                    If EmptyIcon Then
                        Return Nothing
                    Else
                        Return My.Resources.ICON_MISSING_S
                    End If
            End Select
        End If
    End Function

    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DEL DIAMETRO FILO
    ''' </summary>
    ''' <param name="Value">Codice diametro filo</param>
    Public Function StrCodeWire(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        ' Labels follow Type_Measure: code 3 reads "0.035 inch" in inch mode and "0.9 mm"
        ' otherwise, while CodeWireDiameter returns 0.9 for the same code whatever the unit.
        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
            Select Case CInt(Value)
                Case 1
                    Return "0.025 inch"
                Case 2
                    Return "0.030 inch"
                Case 3
                    Return "0.035 inch"
                Case 4
                    Return "0.040 inch"
                Case 5
                    Return "0.045 inch"
                Case 6
                    Return "0.065 inch"
                Case Else
                    ' In inch mode an unknown code with EmptyIcon True returns Nothing, while the
                    ' metric branch returns an empty string, so callers of this function can
                    ' receive either.
                    If EmptyIcon Then
                        Return Nothing
                    Else
                        Return "MISSING"
                    End If
            End Select
        Else
            Select Case CInt(Value)
                Case 1
                    Return "0.6 mm"
                Case 2
                    Return "0.8 mm"
                Case 3
                    Return "0.9 mm"
                Case 4
                    Return "1.0 mm"
                Case 5
                    Return "1.2 mm"
                Case 6
                    Return "1.6 mm"
                Case Else
                    If EmptyIcon Then
                        Return ""
                    Else
                        Return "MISSING"
                    End If
            End Select
        End If
    End Function

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE DEL TIPO DI GAS
    ''' </summary>
    ''' <param name="Value">Codice gas</param>
    Public Function ImgCodeGas(ByVal Value As String, ByVal Fw As String, ByVal EmptyIcon As Boolean) As Bitmap
        ' Gas codes run from 1 to 6. Unlike the process functions, the firmware comes in through
        ' Fw instead of being read from the grid, so the caller decides which row it belongs to.
        Select Case CInt(Value)
            Case 1
                Return My.Resources.ICON_ARCO2_S
            ' Code 2 is the only firmware-dependent mix. LSet(Fw, 6) matching any of the three
            ' FW_ELECTROMIG or three FW_INVERPULSE constants selects the 92/08 icon, and any other
            ' firmware selects 75/25. The list must match StrCodeGas, CodeGasPrice and
            ' CodeGasFlow.
            Case 2
                '================================================
                ' 10.01.2018
                ' Tolta condizione su codice 531
                ' perche' non utilizzata
                '================================================
                If LSet(Fw, 6) = FW_ELECTROMIG_230 Or LSet(Fw, 6) = FW_ELECTROMIG_330 Or LSet(Fw, 6) = FW_ELECTROMIG_430 Or LSet(Fw, 6) = FW_INVERPULSE_4040 Or LSet(Fw, 6) = FW_INVERPULSE_6030 Or LSet(Fw, 6) = FW_INVERPULSE_6040 Then
                    Return My.Resources.ICON_ARCO2_9208_S
                Else
                    Return My.Resources.ICON_ARCO2_7525_S
                End If
            Case 3
                Return My.Resources.ICON_CO2_100_S
            Case 4
                Return My.Resources.ICON_ARO2_9802_S
            Case 5
                Return My.Resources.ICON_ARCO2_9802_S
            Case 6
                Return My.Resources.ICON_AR_100_S
            ' Unknown gas codes return Nothing or the missing placeholder according to EmptyIcon.
            Case Else
                If EmptyIcon Then
                    Return Nothing
                Else
                    Return My.Resources.ICON_MISSING_S
                End If
        End Select
    End Function


    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DEL TIPO DI GAS
    ''' </summary>
    ''' <param name="Value">Codice gas</param>
    Public Function StrCodeGas(ByVal Value As String, ByVal Fw As String, ByVal EmptyIcon As Boolean) As String
        ' Text counterpart of ImgCodeGas, applying the same Fw test to code 2 so the label names
        ' the same mix as the icon.
        Select Case CInt(Value)
            Case 1
                Return "Ar/Co2"
            Case 2
                '================================================
                ' 10.01.2018
                ' Tolta condizione su codice 531
                ' perche' non utilizzata
                '================================================
                If LSet(Fw, 6) = FW_ELECTROMIG_230 Or LSet(Fw, 6) = FW_ELECTROMIG_330 Or LSet(Fw, 6) = FW_ELECTROMIG_430 Or LSet(Fw, 6) = FW_INVERPULSE_4040 Or LSet(Fw, 6) = FW_INVERPULSE_6030 Or LSet(Fw, 6) = FW_INVERPULSE_6040 Then
                    Return "Ar/Co2 92/08"
                Else
                    Return "Ar/Co2 75/25"
                End If
            Case 3
                Return "Co2"
            Case 4
                Return "Ar/O2 98/02"
            Case 5
                Return "Ar/Co2 9802"
            Case 6
                Return "Ar"
            Case Else
                ' An unknown code with EmptyIcon True returns Nothing here, not an empty string.
                If EmptyIcon Then
                    Return Nothing
                Else
                    Return "MISSING"
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE DELLA MODALITA DI SALDATURA
    ''' </summary>
    ''' <param name="Value">Codice modalita</param>
    Public Function ImgCodeModality(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        ' Trigger modes 1 to 4; code 3 is the bi-level form of 4T, as the label in StrCodeModality
        ' shows.
        Select Case CInt(Value)
            Case 1
                Return My.Resources.ICON_2T_S
            Case 2
                Return My.Resources.ICON_4T_S
            Case 3
                Return My.Resources.ICON_4TB_S
            Case 4
                Return My.Resources.ICON_SPOT_S
            Case Else
                If EmptyIcon Then
                    Return Nothing
                Else
                    Return My.Resources.ICON_MISSING_S
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DELLA MODALITA DI SALDATURA
    ''' </summary>
    ''' <param name="Value">Codice modalita</param>
    Public Function StrCodeModality(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        Select Case CInt(Value)
            Case 1
                Return "2T"
            Case 2
                Return "4T"
            Case 3
                Return "4T Bi-Level"
            Case 4
                Return "SPOT"
            ' Unknown modality codes give an empty string when EmptyIcon is True, and "MISSING"
            ' otherwise.
            Case Else
                If EmptyIcon Then
                    Return ""
                Else
                    Return "MISSING"
                End If
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL BITMAP DELLE ICONA DI CODICE DEL TIPO DI TORCIA
    ''' </summary>
    ''' <param name="ValueTorch">Codice torcia</param>
    ''' <param name="nValueTorch">Codice arco torcia T1,T2,T3</param>
    ''' <param name="Row">Riga datagridview corrente</param>
    Public Function ImgCodeTorch(ByVal ValueTorch As String, ByVal nValueTorch As String, ByVal Row As Integer, ByVal EmptyIcon As Boolean) As Bitmap
        '=====================================
        ' MMA/TIG
        '=====================================
        If MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8) = MIG_PROCESS_CODE.MMA Or MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8) = MIG_PROCESS_CODE.TIG_DCLIFT Then
            ' MMA and TIG DC lift rows have no torch, so the missing icon is returned whatever
            ' ValueTorch holds. This process test reads column 8 of MIG_StrRowDataDGV at
            ' MIG_ValueDataDGV.nRow, while the firmware tests below use the Row argument.
            Return My.Resources.ICON_MISSING_S
        Else
            ' Only firmware equal to FW_INVERPULSE_6030 or FW_INVERPULSE_6040 uses this torch
            ' table, with codes 0 to 7; FW_INVERPULSE_4040 is not in this test and takes the
            ' second table.
            If LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6040 Then
                ' In this table codes 0 and 1 share the up/down icon, 5 and 6 share the remote
                ' control icon, and 2 shows the missing icon.
                Select Case CInt(ValueTorch)
                    Case 0
                        Return My.Resources.ICON_UP_DOWN_S
                    Case 1
                        Return My.Resources.ICON_UP_DOWN_S
                    Case 2
                        Return My.Resources.ICON_MISSING_S
                    Case 3
                        Return My.Resources.ICON_PUSHPULL_S
                    Case 4
                        Return My.Resources.ICON_SPOOLGUN_S
                    Case 5
                        Return My.Resources.ICON_REMOTE_CONTROL_S
                    Case 6
                        Return My.Resources.ICON_REMOTE_CONTROL_S
                    Case 7
                        Return My.Resources.ICON_TORCH_S
                    Case Else
                        Return My.Resources.ICON_MISSING_S
                End Select
            Else
                ' General table with codes 1 to 5; only code 1 looks at the extra nValueTorch
                ' sub-code.
                Select Case CInt(ValueTorch)
                    ' With FW_TECHNOMIG_243 firmware, code 1 is split by nValueTorch into the T1,
                    ' T2 or T3 icon, and a sub-code outside 1 to 3 shows the missing icon. On any
                    ' other firmware code 1 shows the plain torch, and nValueTorch is never
                    ' converted there, so it may hold any text.
                    Case 1
                        '================================================
                        ' 19.12.2017
                        ' Impostate a standard tutte le torce
                        ' Per Technomig 5.35
                        '================================================
                        If LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_TECHNOMIG_243 Then
                            Select Case CInt(nValueTorch)
                                Case 1
                                    Return My.Resources.ICON_TORCH_T1_S
                                Case 2
                                    Return My.Resources.ICON_TORCH_T2_S
                                Case 3
                                    Return My.Resources.ICON_TORCH_T3_S
                                Case Else
                                    Return My.Resources.ICON_MISSING_S
                            End Select
                        Else
                            Return My.Resources.ICON_TORCH_S
                        End If
                    Case 2
                        Return My.Resources.ICON_SPOOLGUN_S
                    Case 3
                        Return My.Resources.ICON_PUSHPULL_S
                    Case 4
                        Return My.Resources.ICON_PUSHPULL_POT_S
                    Case 5
                        Return My.Resources.ICON_UP_DOWN_S
                    Case Else
                        Return My.Resources.ICON_MISSING_S
                End Select
            End If
        End If
    End Function

    ''' <summary>
    ''' RESTITUISCE LA DESCRIZIONE TESTUALE DEL CODICE DEL TIPO DI TORCIA
    ''' </summary>
    ''' <param name="ValueTorch">Codice torcia</param>
    ''' <param name="nValueTorch">Codice arco torcia T1,T2,T3</param>
    ''' <param name="Row">Riga datagridview corrente</param>
    Public Function StrCodeTorch(ByVal ValueTorch As String, ByVal nValueTorch As String, ByVal Row As Integer, ByVal EmptyIcon As Boolean) As String
        '=====================================
        ' MMA/TIG
        '=====================================
        If MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8) = MIG_PROCESS_CODE.MMA Or MIG_StrRowDataDGV(MIG_ValueDataDGV.nRow, 8) = MIG_PROCESS_CODE.TIG_DCLIFT Then
            ' Empty text for MMA and TIG DC lift rows, chosen by the same column 8 test as
            ' ImgCodeTorch.
            Return ""
        Else
            If LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6040 Then
                ' Labels for the 6030/6040 table: codes 0 and 1 get different labels, UP/DOWN and
                ' POT, while 5 and 6 both read REMOTE CONTROL and code 2 reads MISSING.
                Select Case CInt(ValueTorch)
                    Case 0
                        Return "UP/DOWN"
                    Case 1
                        Return "POT"
                    Case 2
                        Return "MISSING"
                    Case 3
                        Return "PUSHPULL"
                    Case 4
                        Return "SPOOLGUN"
                    Case 5
                        Return "REMOTE CONTROL"
                    Case 6
                        Return "REMOTE CONTROL"
                    Case 7
                        Return "TORCH"
                    Case Else
                        Return "MISSING"
                End Select
            Else
                Select Case CInt(ValueTorch)
                    ' For example, FW_TECHNOMIG_243 firmware with ValueTorch "1" and nValueTorch
                    ' "2" yields "T2", while the same codes on any other firmware yield "TORCH".
                    Case 1
                        '================================================
                        ' 19.12.2017
                        ' Impostate a standard tutte le torce
                        ' Per Technomig 5.35
                        '================================================
                        If LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_TECHNOMIG_243 Then
                            Select Case CInt(nValueTorch)
                                Case 1
                                    Return "T1"
                                Case 2
                                    Return "T2"
                                Case 3
                                    Return "T3"
                                Case Else
                                    Return "MISSING"
                            End Select
                        Else
                            Return "TORCH"
                        End If
                    Case 2
                        Return "SPOOLGUN"
                    Case 3
                        Return "PUSHPULL"
                    Case 4
                        Return "PUSHPULL POT"
                    Case 5
                        Return "UP/DOWN"
                    Case Else
                        Return "MISSING"
                End Select
            End If
        End If
    End Function

    ''' <summary>
    ''' RESTITUISCE IL VALORE IN MM DEL DIAMETRO FILO
    ''' </summary>
    ''' <param name="nWire">Codice diametro filo</param>
    Public Function CodeWireDiameter(ByRef nWire As String) As Double
        ' Always in millimetres, whatever Type_Measure says. The ByRef argument is only read. An
        ' unknown code returns 0 rather than raising an error, so any product built on this value
        ' also becomes 0.
        Select Case CInt(nWire)
            Case 1
                Return 0.6
            Case 2
                Return 0.8
            Case 3
                Return 0.9
            Case 4
                Return 1.0
            Case 5
                Return 1.2
            Case 6
                Return 1.6
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL PREZZO DEL FILO PER KG
    ''' </summary>
    ''' <param name="nMaterial">Codice materiale del filo di apporto</param>
    Public Function CodeWirePrice(ByRef nMaterial As String) As Double
        ' The price is read from MIG_SettingValue at call time, so edited settings apply to the
        ' next calculation. The codes are the material codes of ImgCodeMaterial, and an unknown
        ' code gives 0.
        Select Case CInt(nMaterial)
            Case 1
                Return MIG_SettingValue.Price_Wire_FE
            Case 2
                Return MIG_SettingValue.Price_Wire_SS
            Case 3
                Return MIG_SettingValue.Price_Wire_ALMG5
            Case 4
                Return MIG_SettingValue.Price_Wire_ALSI5
            Case 5
                Return MIG_SettingValue.Price_Wire_CUAL8
            Case 6
                Return MIG_SettingValue.Price_Wire_CUSI3
            Case 7
                Return MIG_SettingValue.Price_Wire_ALMGMN
            Case Else
                Return 0

        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL PESO SPECIFICO DEL FILO
    ''' </summary>
    ''' <param name="nMaterial">Codice materiale del filo di apporto</param>
    Public Function CodeWireSpecificWeight(ByRef nMaterial As String) As Double
        ' Same material index as CodeWirePrice: each code returns its Ps_Wire_ setting, and
        ' unknown codes give 0.
        Select Case CInt(nMaterial)
            Case 1
                Return MIG_SettingValue.Ps_Wire_FE
            Case 2
                Return MIG_SettingValue.Ps_Wire_SS
            Case 3
                Return MIG_SettingValue.Ps_Wire_ALMG5
            Case 4
                Return MIG_SettingValue.Ps_Wire_ALSI5
            Case 5
                Return MIG_SettingValue.Ps_Wire_CUAL8
            Case 6
                Return MIG_SettingValue.Ps_Wire_CUSI3
            Case 7
                Return MIG_SettingValue.Ps_Wire_ALMGMN
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL PREZZO DEL MIX GAS PER ORA IN FUNZIONE DEL CODICE SELEZIONATO E DEL TIPO DI GENERATORE, INERTER/ELECTROMIG
    '''  In caso di FW >=1.7.1, nel caso in cui la selzione sia ARCO2 75/25 si dovra'
    '''  moltiplicare il valore di FlowGas*2.6667,  il prezzo rimarra' uguale
    ''' </summary>
    ''' <param name="nGas">Codice mix di gas</param>
    ''' <param name="Row">Riga datagridview per valutare il tipo di generatore</param>
    Public Function CodeGasPrice(ByRef nGas As String, ByRef Row As Integer) As Double
        ' Every configured gas price is divided by 200 before it is returned, so a setting of 40
        ' yields 0.2; an unknown code gives 0.
        Select Case CInt(nGas)
            Case 1
                Return MIG_SettingValue.Price_Gas_ARCO2 / 200
            Case 2
                ' Code 2 chooses between the 92/08 and 75/25 prices using the same six firmware
                ' constants as ImgCodeGas. Here the firmware comes from column 1 of
                ' MIG_StrRowDataFilter at Row, not from an Fw argument.
                If LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrRowDataFilter(Row, 1), 6) = FW_INVERPULSE_6040 Then
                    Return MIG_SettingValue.Price_Gas_ARCO2_9208 / 200
                Else
                    Return MIG_SettingValue.Price_Gas_ARCO2_7525 / 200
                End If
            Case 3
                Return MIG_SettingValue.Price_Gas_CO2_100 / 200
            Case 4
                Return MIG_SettingValue.Price_Gas_ARO2_9802 / 200
            Case 5
                Return MIG_SettingValue.Price_Gas_ARCO2_9802 / 200
            Case 6
                Return MIG_SettingValue.Price_Gas_AR_100 / 200
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' RESTITUISCE IL FLOW DEL GAS IN FUNZIONE DEL CODICE SELEZIONATO E DEL TIPO DI GENERATORE, INERTER/ELECTROMIG
    ''' In caso di FW >=1.7.1, nel caso in cui la selzione sia ARCO2 75/25 si dovra'
    ''' moltiplicare il valore di FlowGas*2.6667,  il prezzo rimarra' uguale
    ''' </summary>
    ''' <param name="nGas">Codice mix di gas</param>
    ''' <param name="Row">Riga datagridview per valutare il tipo di generatore</param>
    Public Function CodeGasFlow(ByRef nGas As String, ByRef Row As Integer) As Double
        ' Flows are returned exactly as configured, with no division, unlike the prices in
        ' CodeGasPrice.
        Select Case CInt(nGas)
            Case 1
                Return MIG_SettingValue.Flow_Gas_ARCO2
            Case 2
                ' Select Case on the six-character firmware prefix. The list on the next line
                ' holds the same constants as the Or chain in CodeGasPrice, so for the same Row
                ' the 92/08 flow and the 92/08 price are picked together.
                Select Case LSet(MIG_StrRowDataFilter(Row, 1), 6)
                    Case FW_ELECTROMIG_230, FW_ELECTROMIG_330, FW_ELECTROMIG_430, FW_INVERPULSE_4040, FW_INVERPULSE_6030, FW_INVERPULSE_6040
                        Return MIG_SettingValue.Flow_Gas_ARCO2_9208
                    Case Else
                        Return MIG_SettingValue.Flow_Gas_ARCO2_7525
                End Select
            Case 3
                Return MIG_SettingValue.Flow_Gas_CO2_100
            Case 4
                Return MIG_SettingValue.Flow_Gas_ARO2_9802
            Case 5
                Return MIG_SettingValue.Flow_Gas_ARCO2_9802
            Case 6
                Return MIG_SettingValue.Flow_Gas_AR_100
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Maps an alarm code to a message in the language set by MIG_SettingValue.Type_Language. The
    ''' firmware listed below gets one table and all other firmware a shorter one.
    ''' </summary>
    Public Function DecodeAlarm(ByVal CodeAlarm As Integer, ByVal StrFW As String) As String
        ' StrFW is compared whole, without LSet, so it must equal a constant's text exactly;
        ' FW_ELECTROMIG_230 is not in this list and falls into the shorter table.
        If StrFW = FW_ELECTROMIG_330 Or StrFW = FW_ELECTROMIG_430 Or StrFW = FW_INVERPULSE_4040 Or StrFW = FW_INVERPULSE_6030 Or StrFW = FW_INVERPULSE_6040 Then
            Select Case CodeAlarm
                Case 0
                    '=====================================
                    ' NO... 
                    '=====================================
                    Return STR_NO(MIG_SettingValue.Type_Language)
                Case 1
                    '=====================================
                    ' THERMAL PROTECTION  (ENABLE DEFAULT)
                    '=====================================
                    Return STR_PRIMARY_THERMAL_PROTECTION(MIG_SettingValue.Type_Language)
                Case 2
                    '=====================================
                    ' SECONDARY THERMAL PROTECTION
                    '=====================================
                    Return STR_SECONDARY_THERMAL_PROTECTION(MIG_SettingValue.Type_Language)
                ' In this table over- and undervoltage have separate codes 3 and 4, while the
                ' shorter table reports code 3 as one combined message and has no code 4.
                Case 3
                    '=====================================
                    ' OVERVOLTAGE (ENABLE DEFAULT)
                    '=====================================
                    Return STR_OVERVOLTAGE(MIG_SettingValue.Type_Language)
                Case 4
                    '=====================================
                    ' UNDERVOLTAGE (ENABLE DEFAULT)
                    '=====================================
                    Return STR_UNDERVOLTAGE(MIG_SettingValue.Type_Language)
                ' Code 8 uses the _TFT form of the auxiliary voltage message and code 18 the plain
                ' form; the second table does the same.
                Case 8
                    '=====================================
                    ' AUXILIARY VOLTAGE
                    '=====================================
                    Return STR_AUXILIARY_VOLTAGE_TFT(MIG_SettingValue.Type_Language)
                Case 9
                    '=====================================
                    ' NO WATER (DISABLE DEFAULT)
                    '=====================================
                    Return STR_NO_WATER(MIG_SettingValue.Type_Language)
                Case 10
                    '=====================================
                    ' WELDING OVERCURRENT
                    '=====================================
                    Return STR_WELDING_OVERCURRENT(MIG_SettingValue.Type_Language)
                Case 11
                    '=====================================
                    ' OUTPUT SHORT CIRCUIT
                    '=====================================
                    Return STR_OUTPUT_SHORT_CIRCUIT(MIG_SettingValue.Type_Language)
                Case 13
                    '=====================================
                    ' OFFLINE
                    '=====================================
                    Return STR_OFFLINE(MIG_SettingValue.Type_Language)
                Case 14
                    '=====================================
                    ' LINE ERROR (ENABLE DEFAULT) 
                    '=====================================
                    Return STR_LINE_ERROR(MIG_SettingValue.Type_Language)
                Case 18
                    '=====================================
                    ' AUXILIARY VOLTAGE
                    '=====================================
                    Return STR_AUXILIARY_VOLTAGE(MIG_SettingValue.Type_Language)
                Case 19
                    '=====================================
                    ' FAILURE OF WIREFEEDER
                    '=====================================
                    Return STR_FAILURE_OF_WIREFEEDER(MIG_SettingValue.Type_Language)
                Case 20
                    '=====================================
                    ' NTC GENERATOR
                    '=====================================
                    Return STR_NTC_GENERATOR(MIG_SettingValue.Type_Language)
                ' Codes with no entry here, such as 5 to 7, 12 or 15 to 17, get the generic alarm
                ' text.
                Case Else
                    '=====================================
                    ' KO ** UNKNOW CODE ** 
                    '=====================================
                    Return STR_ALARM(MIG_SettingValue.Type_Language)
            End Select
        Else
            ' Shorter table for all other firmware: codes 2, 4, 9 and 20 are not listed, so they
            ' produce the generic alarm text.
            Select Case CodeAlarm
                Case 0
                    '=====================================
                    ' NO...
                    '=====================================
                    Return STR_NO(MIG_SettingValue.Type_Language)
                ' Code 1 here is a single thermal protection message, in place of the primary and
                ' secondary pair of the first table.
                Case 1
                    '=====================================
                    ' THERMAL PROTECTION 
                    '=====================================
                    Return STR_THERMAL_PROTECTION(MIG_SettingValue.Type_Language)
                Case 3
                    '=====================================
                    ' OVER/UNDERVOLTAGE
                    '=====================================
                    Return STR_OVER_UNDER_VOLTAGE(MIG_SettingValue.Type_Language)
                Case 8
                    '=====================================
                    ' AUXILIARY VOLTAGE
                    '=====================================
                    Return STR_AUXILIARY_VOLTAGE_TFT(MIG_SettingValue.Type_Language)
                Case 10
                    '=====================================
                    ' WELDING OVERCURRENT
                    '=====================================
                    Return STR_WELDING_OVERCURRENT(MIG_SettingValue.Type_Language)
                Case 11
                    '=====================================
                    ' OUTPUT SHORT CIRCUIT
                    '=====================================
                    Return STR_OUTPUT_SHORT_CIRCUIT(MIG_SettingValue.Type_Language)
                Case 13
                    '=====================================
                    ' OFFLINE
                    '=====================================
                    Return STR_OFFLINE(MIG_SettingValue.Type_Language)
                Case 14
                    '=====================================
                    ' LINE ERROR 
                    '=====================================
                    Return STR_LINE_ERROR(MIG_SettingValue.Type_Language)
                Case 18
                    '=====================================
                    ' AUXILIARY VOLTAGE
                    '=====================================
                    Return STR_AUXILIARY_VOLTAGE(MIG_SettingValue.Type_Language)
                Case 19
                    '=====================================
                    ' FAILURE OF WIREFEEDER
                    '=====================================
                    Return STR_FAILURE_OF_WIREFEEDER(MIG_SettingValue.Type_Language)
                ' Any code not listed above, including those only the first table knows, gets the
                ' generic alarm text.
                Case Else
                    '=====================================
                    ' KO ** UNKNOW CODE ** 
                    '=====================================
                    Return STR_ALARM(MIG_SettingValue.Type_Language)
            End Select
        End If
    End Function

End Module
