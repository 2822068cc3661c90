''' <summary>
''' Maps numeric setting codes, passed as strings, to icons and display labels for the welding
''' process, AC/DC type, waveform or polarity, modality, torch and remote; it also supplies gas
''' price and flow values and localized alarm text. Most Img functions pair with a Str function that
''' switches on the same codes, so one value can show both an icon and a label. Codes are converted
''' with CInt, so an empty or non-numeric string throws. For a code outside a table, EmptyIcon
''' chooses Nothing or an empty string instead of the missing icon or "MISSING".
''' </summary>
Module MModuleTig

#Region "IMAGES_SELECTION"
    ''' <summary>
    ''' Process codes 1 to 4 are the TIG variants and 5 and 6 are MMA; StrCodeProcess uses the same
    ''' numbering.
    ''' </summary>
    Public Function ImgCodeProcess(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        ' CInt accepts numeric strings with leading zeros, so "03" selects case 3.
        Select Case CInt(Value)
            Case 1
                Img = My.Resources.ICON_TIG_HF
            Case 2
                Img = My.Resources.ICON_TIG_LIFT
            Case 3
                Img = My.Resources.ICON_TIG_HF_PULSE
            Case 4
                Img = My.Resources.ICON_TIG_LIFT_PULSE
            Case 5
                Img = My.Resources.ICON_MMA
            Case 6
                Img = My.Resources.ICON_MMA_PULSE
            Case Else
                ' Nothing gives no image at all, while the missing icon visibly marks the unknown
                ' code.
                If EmptyIcon Then
                    Img = Nothing
                Else
                    Img = My.Resources.ICON_MISSING_S
                End If
        End Select

        Return Img
    End Function
    ''' <summary>
    ''' Labels follow ImgCodeProcess code for code; for codes outside 1 to 6, EmptyIcon chooses
    ''' between an empty label and "MISSING".
    ''' </summary>
    Public Function StrCodeProcess(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        Select Case CInt(Value)
            Case 1
                TmpStr = "TIG HF"
            Case 2
                TmpStr = "TIG LIFT"
            Case 3
                TmpStr = "TIG HF PULSE"
            Case 4
                TmpStr = "TIG LIFT PULSE"
            Case 5
                TmpStr = "MMA"
            Case 6
                TmpStr = "MMA PULSE"
            Case Else
                If EmptyIcon Then
                    TmpStr = ""
                Else
                    TmpStr = "MISSING"
                End If
        End Select

        Return TmpStr
    End Function
    ''' <summary>
    ''' Code 0 is AC and 1 is DC. The waveform functions receive this setting as their AcDc
    ''' argument, but there it is compared as text.
    ''' </summary>
    Public Function ImgCodeWeldingType(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        Select Case CInt(Value)
            Case 0
                Img = My.Resources.ICON_AC
            Case 1
                Img = My.Resources.ICON_DC
            Case Else
                If EmptyIcon Then
                    Img = Nothing
                Else
                    Img = My.Resources.ICON_MISSING_S
                End If
        End Select

        Return Img
    End Function
    ''' <summary>
    ''' Text counterpart of ImgCodeWeldingType, using the same two codes.
    ''' </summary>
    Public Function StrCodeWeldingType(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        Select Case CInt(Value)
            Case 0
                TmpStr = "AC"
            Case 1
                TmpStr = "DC"
            Case Else
                If EmptyIcon Then
                    TmpStr = ""
                Else
                    TmpStr = "MISSING"
                End If
        End Select

        Return TmpStr
    End Function
    ''' <summary>
    ''' Value is read as an AC wave shape (0 square, 1 optimal, 2 sine) or as a DC polarity (0
    ''' negative, 1 positive), depending on AcDc. Code 2 in the DC branch takes the unknown path.
    ''' </summary>
    Public Function ImgCodeWaveformPolarity(ByVal Value As String, ByVal AcDc As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        ' AcDc is compared as a string, so only exactly "00" takes the AC branch; "0" and "01"
        ' both fall to the DC polarity table.
        If AcDc = "00" Then
            Select Case CInt(Value)
                Case 0
                    Img = My.Resources.ICON_AC_SQUARE
                Case 1
                    Img = My.Resources.ICON_AC_OPTIMAL
                Case 2
                    Img = My.Resources.ICON_AC_SINUS
                Case Else
                    If EmptyIcon Then
                        Img = Nothing
                    Else
                        Img = My.Resources.ICON_MISSING_S
                    End If
            End Select
        Else
            Select Case CInt(Value)
                Case 0
                    Img = My.Resources.ICON_DC_NEG
                Case 1
                    Img = My.Resources.ICON_DC_POS
                Case Else
                    If EmptyIcon Then
                        Img = Nothing
                    Else
                        Img = My.Resources.ICON_MISSING_S
                    End If
            End Select
        End If

        Return Img
    End Function

    ''' <summary>
    ''' Branches on AcDc the same way as ImgCodeWaveformPolarity, so the icon and label agree for
    ''' any pair of arguments.
    ''' </summary>
    Public Function StrCodeWaveformPolarity(ByVal Value As String, ByVal AcDc As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        If AcDc = "00" Then
            Select Case CInt(Value)
                Case 0
                    TmpStr = "AC SQUARE"
                Case 1
                    TmpStr = "AC OPTIMIZED"
                Case 2
                    TmpStr = "AC SINUSOIDAL"
                Case Else
                    If EmptyIcon Then
                        TmpStr = ""
                    Else
                        TmpStr = "MISSING"
                    End If
            End Select
        Else
            Select Case CInt(Value)
                Case 0
                    TmpStr = "WAVEFORM NEG"
                Case 1
                    TmpStr = "WAVEFORM POS"
                Case Else
                    If EmptyIcon Then
                        TmpStr = ""
                    Else
                        TmpStr = "MISSING"
                    End If
            End Select
        End If

        Return TmpStr
    End Function
    ''' <summary>
    ''' For processes 5 and 6, the MMA codes of ImgCodeProcess, the missing icon is returned
    ''' whatever Value and EmptyIcon hold; StrCodeModality returns an empty label there instead.
    ''' </summary>
    Public Function ImgCodeModality(ByVal Value As String, ByVal Process As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        ' Process is a String compared with numbers, so it is converted to a number: "5" and "05"
        ' both match, and a non-numeric string throws.
        If Process = 5 Or Process = 6 Then
            Img = My.Resources.ICON_MISSING_S
        Else
            Select Case CInt(Value)
                Case 0
                    Img = My.Resources.ICON_2T
                Case 1
                    Img = My.Resources.ICON_4T
                Case 2
                    Img = My.Resources.ICON_4TBL
                Case 3
                    Img = My.Resources.ICON_2T_SPOT
                Case 4
                    Img = My.Resources.ICON_4T_SPOT
                Case Else
                    If EmptyIcon Then
                        Img = Nothing
                    Else
                        Img = My.Resources.ICON_MISSING_S
                    End If
            End Select
        End If

        Return Img
    End Function
    ''' <summary>
    ''' Codes 0 to 4 give the 2T, 4T, bilevel, 2T spot and 4T spot labels that match the icons of
    ''' ImgCodeModality.
    ''' </summary>
    Public Function StrCodeModality(ByVal Value As String, ByVal Process As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        ' Processes 5 and 6 yield an empty label even when EmptyIcon is False.
        If Process = 5 Or Process = 6 Then
            TmpStr = ""
        Else
            Select Case CInt(Value)
                Case 0
                    TmpStr = "2T"
                Case 1
                    TmpStr = "4T"
                Case 2
                    TmpStr = "4t BiLevel"
                Case 3
                    TmpStr = "2T SPOT"
                Case 4
                    TmpStr = "4T SPOT"
                Case Else
                    If EmptyIcon Then
                        TmpStr = ""
                    Else
                        TmpStr = "MISSING"
                    End If
            End Select
        End If

        Return TmpStr
    End Function
    ''' <summary>
    ''' Codes 1 and 2 share one icon, and 6 and 7 each have their own. Codes 3 and 8 return the
    ''' missing icon even with EmptyIcon set, while codes 4, 5 and above 8 take the Case Else path.
    ''' </summary>
    Public Function ImgCodeTorch(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        Select Case CInt(Value)
            Case 1
                Img = My.Resources.ICON_UP_DOWN_S
            Case 2
                Img = My.Resources.ICON_UP_DOWN_S
            Case 3
                Img = My.Resources.ICON_MISSING_S
            Case 6
                Img = My.Resources.ICON_PUSHPULL_S
            Case 7
                Img = My.Resources.ICON_SPOOLGUN_S
            Case 8
                Img = My.Resources.ICON_MISSING_S
            Case Else
                If EmptyIcon Then
                    Img = Nothing
                Else
                    Img = My.Resources.ICON_MISSING_S
                End If
        End Select

        Return Img
    End Function
    ''' <summary>
    ''' Labels cover codes 1, 2, 3, 6, 7 and 8; codes 4 and 5 are unknown here, as they are in
    ''' ImgCodeTorch.
    ''' </summary>
    Public Function StrCodeTorch(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        Select Case CInt(Value)
            Case 1
                TmpStr = "TORCH"
            Case 2
                TmpStr = "TORCH POT"
            Case 3
                TmpStr = "TORCH Up/DW"
            Case 6
                TmpStr = "TORCH AQUA"
            Case 7
                TmpStr = "TORCH POT AQUA"
            Case 8
                TmpStr = "TORCH Up/Dw AQUA"
            Case Else
                If EmptyIcon Then
                    TmpStr = ""
                Else
                    TmpStr = "MISSING"
                End If
        End Select

        Return TmpStr
    End Function
    ''' <summary>
    ''' Codes 1 and 2 share the up/down icon, and code 3 returns the missing icon regardless of
    ''' EmptyIcon.
    ''' </summary>
    Public Function ImgCodeRemote(ByVal Value As String, ByVal EmptyIcon As Boolean) As Bitmap
        Dim Img As Bitmap

        Select Case CInt(Value)
            Case 1
                Img = My.Resources.ICON_UP_DOWN_S
            Case 2
                Img = My.Resources.ICON_UP_DOWN_S
            Case 3
                Img = My.Resources.ICON_MISSING_S
            Case Else
                If EmptyIcon Then
                    Img = Nothing
                Else
                    Img = My.Resources.ICON_MISSING_S
                End If
        End Select

        Return Img
    End Function
    ''' <summary>
    ''' Text for the same remote codes 1 to 3 that ImgCodeRemote handles.
    ''' </summary>
    Public Function StrCodeRemote(ByVal Value As String, ByVal EmptyIcon As Boolean) As String
        Dim TmpStr As String

        Select Case CInt(Value)


            Case 1
                TmpStr = "CAD1"
            Case 2
                TmpStr = "CAD2"
            Case 3
                TmpStr = "PEDAL"
            Case Else
                If EmptyIcon Then
                    TmpStr = ""
                Else
                    TmpStr = "MISSING"
                End If
        End Select

        Return TmpStr
    End Function

#End Region

#Region "STRINGS_SELECTION"
    ''' <summary>
    ''' Divides the stored gas price by 200, so a stored 10 gives 0.05.
    ''' </summary>
    Public Function CodeGasPrice() As Double
        Return TIG_SettingValue.Price_Gas_AR_100 / 200
    End Function
    ''' <summary>
    ''' Returns the stored gas flow unchanged.
    ''' </summary>
    Public Function CodeGasFlow() As Double
        Return TIG_SettingValue.Flow_Gas_AR_100
    End Function
    ''' <summary>
    ''' Each message is looked up with TIG_SettingValue.Type_Language, so the current language
    ''' setting picks the text. Codes 1 and 2 share the primary thermal protection message.
    ''' </summary>
    Public Function DecodeAlarm(ByVal CodeAlarm As Integer, ByVal StrFW As String) As String
        Dim TmpStr As String

        Select Case CodeAlarm
            Case 0
                TmpStr = STR_NO(TIG_SettingValue.Type_Language)
            Case 1
                TmpStr = STR_PRIMARY_THERMAL_PROTECTION(TIG_SettingValue.Type_Language)
            Case 2
                TmpStr = STR_PRIMARY_THERMAL_PROTECTION(TIG_SettingValue.Type_Language)
            Case 3
                TmpStr = STR_OVERVOLTAGE(TIG_SettingValue.Type_Language)
            Case 4
                TmpStr = STR_UNDERVOLTAGE(TIG_SettingValue.Type_Language)
            Case 8
                TmpStr = STR_AUXILIARY_VOLTAGE_TFT(TIG_SettingValue.Type_Language)
            Case 9
                TmpStr = STR_NO_WATER(TIG_SettingValue.Type_Language)
            Case 10
                TmpStr = STR_WELDING_OVERCURRENT(TIG_SettingValue.Type_Language)
            Case 13
                TmpStr = STR_OFFLINE(TIG_SettingValue.Type_Language)
            Case 14
                TmpStr = STR_LINE_ERROR(TIG_SettingValue.Type_Language)
            Case 20
                TmpStr = STR_NTC_THERMAL_PROTECTION(TIG_SettingValue.Type_Language)
            Case 22
                TmpStr = STR_OFFLINE_SUR(TIG_SettingValue.Type_Language)
            Case 23
                TmpStr = STR_LINE_ERROR_SUR(TIG_SettingValue.Type_Language)
            Case 24
                TmpStr = STR_AUXILIARY_VOLTAGE_SUR(TIG_SettingValue.Type_Language)
            Case 25
                TmpStr = STR_OFFLINE_FPT(TIG_SettingValue.Type_Language)
            Case 26
                TmpStr = STR_LINE_ERROR_FPT(TIG_SettingValue.Type_Language)
            Case 27
                TmpStr = STR_AUXILIARY_VOLTAGE_FPT(TIG_SettingValue.Type_Language)
            ' These listed codes, and any code not named in this Select, get the generic alarm
            ' text.
            Case 5, 6, 7, 11, 12, 15, 16, 17, 18, 19, 21
                TmpStr = STR_ALARM(TIG_SettingValue.Type_Language)
            ' Code 100 matches an empty case, so TmpStr is never assigned and the function returns
            ' Nothing.
            Case 100
            Case Else
                TmpStr = STR_ALARM(TIG_SettingValue.Type_Language)
        End Select

        Return TmpStr
    End Function
#End Region

End Module
