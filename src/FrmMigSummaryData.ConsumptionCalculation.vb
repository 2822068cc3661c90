' Builds the summary and job-price page of the form from the rows of the shared table
' MIG_StrRowDataDGV whose selection flag is set. Consumption_Calculation first resets the form's
' price fields and writes localized texts into every label. It then makes one pass over the
' selected rows, gathering up to MIG_IMG_MAX_SUMMARYDATA distinct process, material, wire and gas
' codes into shared slot arrays. In the same pass it adds up consumption, prices, job time and
' break time, and counts wire and gas changes. Finally it writes the results to the picture boxes
' and text boxes and derives the setup and change costs from MIG_SettingValue.
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports Microsoft.Reporting.WinForms

Partial Public Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

#Region "PRIVATE METHODES"

    ''' <summary>
    ''' Reads columns 1 to 26 of MIG_StrRowDataDGV for each row below MIG_ValueDataDGV.MaxRows. The
    ''' price fields and MIG_ slot arrays it sets stay filled after it returns. They are zeroed or
    ''' cleared at the start of every call, so repeated calls never accumulate.
    ''' </summary>
    Private Sub Consumption_Calculation()

        ' The start values come only from the first selected row, and the end values from the last
        ' one.
        Dim Temp_StartTime As String = ""
        Dim Temp_StartDate As String = ""
        Dim Temp_EndTime As String = ""
        Dim Temp_EndDate As String = ""
        Dim Temp_FirstRow As Boolean = True

        Dim Counter As Integer
        Dim Counter2 As Integer
        Dim Temp_SelectedJobCount As Integer = 0
        ' Index of the most recently selected row, used to find the unselected rows between two
        ' selected jobs.
        Dim Temp_PrevSelectedRow As Integer = 0
        Dim Temp_JobBreakTime As Double = 0

        Dim Temp_CheckLenghtArc As String = 0
        Dim Temp_CheckMaterial As String = 0
        Dim Temp_EnergyConsumer As Double = 0
        Dim Temp_WireConsumer As Double = 0
        Dim Temp_GasConsumer As Double = 0
        Dim Temp_JobTimeConsumer As Double = 0
        Dim Temp_BreakTimeConsumer As Double = 0

        ' Key of the previous selected row, built as material code followed by wire code. Because
        ' it starts as "0", the first selected row always counts once.
        Dim Temp_WireCoilChange As String = "0"
        Dim Temp_WireCoilChangeCount As Integer = 0

        Dim Temp_PrevGasCode As String = "0"
        Dim Temp_GasChangeCount As Integer = 0
        ' Set to 1 when the current row opened a new process slot. The material, wire and gas
        ' loops read it to force a new entry.
        Dim CheckProcess As Integer = 0

        ' These form-level totals are added to inside the row loop, so they must start from zero.
        EnergyPrice = 0
        WirePrice = 0
        GasPrice = 0
        JobTimePrice = 0
        BreakTimePrice = 0
        MachineSetupPrice = 0
        WireChangePrice = 0
        GasChangePrice = 0
        TotalPrice = 0

        ' Text arrays are indexed by the language setting, while the unit arrays use a fixed index
        ' of 1 or the currency and weight settings.
        L_Title_SummaryData.Text = UCase(STR_SUMMARY_DATA(MIG_SettingValue.Type_Language))

        L_StartTime.Text = STR_START_TIME(MIG_SettingValue.Type_Language)
        L_StartTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_StartDateMeasure.Text = STR_UNIT_YYYYMMDD(1)
        L_EndTime.Text = STR_END_TIME(MIG_SettingValue.Type_Language)
        L_EndTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_EndDateMeasure.Text = STR_UNIT_YYYYMMDD(1)
        L_Jobs.Text = STR_JOB(MIG_SettingValue.Type_Language)
        L_JobsMeasure.Text = STR_UNIT_N(1)
        L_Process.Text = STR_PROCESS(MIG_SettingValue.Type_Language)
        L_Material.Text = STR_MATERIAL(MIG_SettingValue.Type_Language)
        L_Wire.Text = STR_WIRE(MIG_SettingValue.Type_Language)
        L_Gas.Text = STR_GAS(MIG_SettingValue.Type_Language)
        ' The wire speed label shows in/min or m/min depending on the measure setting; the values
        ' themselves are not converted.
        If MIG_SettingValue.Type_Measure = TYPE_MEASURE_INCH Then
            L_AvgWireSpeed.Text = STR_AVG & STR_WIRE_SPEED(MIG_SettingValue.Type_Language) & " " & STR_UNIT_INMIN(1)
        Else
            L_AvgWireSpeed.Text = STR_AVG & STR_WIRE_SPEED(MIG_SettingValue.Type_Language) & " " & STR_UNIT_MMIN(1)
        End If
        L_AvgCurrent.Text = STR_AVG & STR_CURRENT(MIG_SettingValue.Type_Language) & " " & STR_UNIT_A(1)
        L_AvgVoltage.Text = STR_AVG & STR_VOLTAGE(MIG_SettingValue.Type_Language) & " " & STR_UNIT_V(1)

        L_Title_JobPrice.Text = UCase(STR_JOB_PRICE(MIG_SettingValue.Type_Language))

        L_EnergyName.Text = STR_ENERGY(MIG_SettingValue.Type_Language)
        L_EnergyMeasure.Text = STR_UNIT_KWH(1)
        L_EnergyCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_WireName.Text = STR_WIRE(MIG_SettingValue.Type_Language)
        L_WireMeasure.Text = STR_UNIT_WEIGHT(MIG_SettingValue.Type_Weight, 1)
        L_WireCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_GasName.Text = STR_GAS(MIG_SettingValue.Type_Language)
        L_GasMeasure.Text = STR_UNIT_L(1)
        L_GasCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_JobTimeName.Text = STR_JOB_TIME(MIG_SettingValue.Type_Language)
        L_JobTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_JobTimeCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_BreakTimeName.Text = STR_BREAK_TIME(MIG_SettingValue.Type_Language)
        L_BreakTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_BreakTimeCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_MachineSetupName.Text = STR_MACHINE_SETUP(MIG_SettingValue.Type_Language)
        L_MachineSetupMeasure.Text = STR_UNIT_HHMMSS(1)
        L_MachineSetupCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_WireCoilChangeName.Text = STR_WIRE_COIL_CHANGE(MIG_SettingValue.Type_Language)
        L_WireCoilChangeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_WireCoilChangeCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)
        L_GasChangeName.Text = STR_GAS_CHANGE(MIG_SettingValue.Type_Language)
        L_GasChangeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_GasChangeCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)

        L_Title_Total.Text = UCase(STR_TOTAL(MIG_SettingValue.Type_Language))
        L_TotalCurrency.Text = STR_UNIT_CURRENCY(MIG_SettingValue.Type_Currency, 0)

        BT_Back.Text = UCase(STR_BACK(MIG_SettingValue.Type_Language))
        BT_Print.Text = UCase(STR_PRINT(MIG_SettingValue.Type_Language))

        ' "0" marks an empty slot. The search loops below fill the first slot still holding "0".
        For Counter = 0 To MIG_IMG_MAX_SUMMARYDATA - 1
            MIG_StrProcessCode(Counter) = "0"
            MIG_StrMaterialCode(Counter) = "0"
            MIG_StrWireCode(Counter) = "0"
            MIG_StrGasCode(Counter) = "0"
            MIG_StrFirmware(Counter) = "0"
            MIG_NumAvgWireSpeed(Counter) = 0
            MIG_NumAvgCurrent(Counter) = 0
            MIG_NumAvgVoltage(Counter) = 0
            MIG_NumProcess(Counter) = 0
        Next

        'Ciclo su tutte le colonne del datagrid se flag seleziono e override OK = 1
        For Counter = 0 To MIG_ValueDataDGV.MaxRows - 1

            ' Column 1 is the selection flag; unselected rows add nothing except through the
            ' break-time gap handling below.
            If MIG_StrRowDataDGV(Counter, 1) = True Then
                If Temp_FirstRow = True Then
                    ' Column 3 has a two-digit year, so "20" is prefixed. The start time is taken
                    ' from column 4.
                    Temp_StartDate = "20" & MIG_StrRowDataDGV(Counter, 3)
                    Temp_StartTime = MIG_StrRowDataDGV(Counter, 4)
                    Temp_FirstRow = False
                End If
                ' Overwritten on every selected row, so it ends with the date of the last selected
                ' row and its end time from column 5.
                Temp_EndDate = "20" & MIG_StrRowDataDGV(Counter, 3)
                Temp_EndTime = MIG_StrRowDataDGV(Counter, 5)

                CheckProcess = 0
                ' Finds the slot for this row's process code (column 8). A matching slot adds
                ' columns 13 to 15 to its sums; otherwise the first empty slot is claimed. For
                ' example, with codes P, Q, P the slots become P with two rows and Q with one.
                ' When every slot already holds another code, the row adds to no process slot.
                For Counter2 = 0 To MIG_IMG_MAX_SUMMARYDATA - 1
                    If MIG_StrRowDataDGV(Counter, 8) <> MIG_StrProcessCode(Counter2) Then
                        If MIG_StrProcessCode(Counter2) = "0" Then
                            MIG_StrProcessCode(Counter2) = MIG_StrRowDataDGV(Counter, 8)
                            CheckProcess = 1
                            MIG_NumAvgWireSpeed(Counter2) += MIG_StrRowDataDGV(Counter, 13)
                            MIG_NumAvgCurrent(Counter2) += MIG_StrRowDataDGV(Counter, 14)
                            MIG_NumAvgVoltage(Counter2) += MIG_StrRowDataDGV(Counter, 15)
                            MIG_NumProcess(Counter2) += 1
                            ' Exit For stops the search at the first empty slot, so codes fill the
                            ' slots in the order they first appear.
                            Exit For
                        End If
                    Else
                        ' The count in MIG_NumProcess is the divisor used later to turn these sums
                        ' into averages.
                        MIG_NumAvgWireSpeed(Counter2) += MIG_StrRowDataDGV(Counter, 13)
                        MIG_NumAvgCurrent(Counter2) += MIG_StrRowDataDGV(Counter, 14)
                        MIG_NumAvgVoltage(Counter2) += MIG_StrRowDataDGV(Counter, 15)
                        MIG_NumProcess(Counter2) += 1
                        Exit For
                    End If
                Next

                ' A material code (column 9) not yet listed goes into the first empty slot. When
                ' this row opened a new process slot, the code is added again even if already
                ' listed, so each new process brings its own material entry. A listed code with no
                ' new process stops the search.
                For Counter2 = 0 To MIG_IMG_MAX_SUMMARYDATA - 1
                    If MIG_StrRowDataDGV(Counter, 9) <> MIG_StrMaterialCode(Counter2) Or CheckProcess = 1 Then
                        If MIG_StrMaterialCode(Counter2) = "0" Then
                            MIG_StrMaterialCode(Counter2) = MIG_StrRowDataDGV(Counter, 9)
                            Exit For
                        End If
                    Else
                        Exit For
                    End If
                Next
                ' Same rule as for material, applied to the wire code in column 10.
                For Counter2 = 0 To MIG_IMG_MAX_SUMMARYDATA - 1
                    If MIG_StrRowDataDGV(Counter, 10) <> MIG_StrWireCode(Counter2) Or CheckProcess = 1 Then
                        If MIG_StrWireCode(Counter2) = "0" Then
                            MIG_StrWireCode(Counter2) = MIG_StrRowDataDGV(Counter, 10)
                            Exit For
                        End If
                    Else
                        Exit For
                    End If
                Next
                ' Same rule for the gas code in column 11. The firmware string from column 2 is
                ' kept alongside and passed to ImgCodeGas later.
                For Counter2 = 0 To MIG_IMG_MAX_SUMMARYDATA - 1
                    If MIG_StrRowDataDGV(Counter, 11) <> MIG_StrGasCode(Counter2) Or CheckProcess = 1 Then
                        If MIG_StrGasCode(Counter2) = "0" Then
                            MIG_StrGasCode(Counter2) = MIG_StrRowDataDGV(Counter, 11)
                            'Salvo solo il firmware della prima bombola di gas
                            MIG_StrFirmware(Counter2) = MIG_StrRowDataDGV(Counter, 2)
                            Exit For
                        End If
                    Else
                        Exit For
                    End If
                Next

                ' Counts how many times the material-plus-wire combination changes between
                ' consecutive selected rows. Sequence A1, A1, B1 gives a count of 2, which becomes
                ' 1 change after the later subtraction.
                If (MIG_StrRowDataDGV(Counter, 9) & MIG_StrRowDataDGV(Counter, 10)) <> Temp_WireCoilChange Then
                    Temp_WireCoilChange = (MIG_StrRowDataDGV(Counter, 9) & MIG_StrRowDataDGV(Counter, 10))
                    Temp_WireCoilChangeCount += 1
                End If

                ' Counts gas code changes the same way, starting from "0".
                If MIG_StrRowDataDGV(Counter, 11) <> Temp_PrevGasCode Then
                    Temp_PrevGasCode = MIG_StrRowDataDGV(Counter, 11)
                    Temp_GasChangeCount += 1
                End If

                ' Energy comes from column 23 and its price from column 24; both are summed as
                ' stored.
                Temp_EnergyConsumer += MIG_StrRowDataDGV(Counter, 23)
                EnergyPrice += MIG_StrRowDataDGV(Counter, 24)

                ' In pound mode only the wire quantity (column 19) is scaled by K_LIBBRA. The wire
                ' price in column 20 is summed unchanged.
                If MIG_SettingValue.Type_Weight = TYPE_WEIGHT_LB Then
                    Temp_WireConsumer += K_LIBBRA * Convert.ToDouble(MIG_StrRowDataDGV(Counter, 19))
                Else
                    Temp_WireConsumer += MIG_StrRowDataDGV(Counter, 19)
                End If
                WirePrice += MIG_StrRowDataDGV(Counter, 20)

                Temp_GasConsumer += MIG_StrRowDataDGV(Counter, 21)
                GasPrice += MIG_StrRowDataDGV(Counter, 22)

                ' Job time in column 6 is a number of seconds, later turned into a TimeSpan;
                ' column 25 is its price.
                Temp_JobTimeConsumer += MIG_StrRowDataDGV(Counter, 6)
                JobTimePrice += MIG_StrRowDataDGV(Counter, 25)

                ' Temp_SelectedJobCount holds how many rows were selected before this one. For the
                ' first selected row the break total stays at zero, so any pause before the first
                ' job is never counted.
                If Temp_SelectedJobCount = 0 Then
                    Temp_JobBreakTime = 0
                    BreakTimePrice = 0
                    Temp_PrevSelectedRow = Counter
                Else
                    ' Temp_PrevSelectedRow holds the index of the previous selected row. This holds
                    ' when this row directly follows it; otherwise the rows in between are counted
                    ' as break time in the branch below.
                    If Temp_PrevSelectedRow + 1 = Counter Then
                        Temp_JobBreakTime += MIG_StrRowDataDGV(Counter, 7)
                        BreakTimePrice += MIG_StrRowDataDGV(Counter, 26)
                        Temp_PrevSelectedRow = Counter
                    Else
                        ' Steps past the previous selected row. Each unselected row in the gap
                        ' adds both its break time and its job time (columns 7 and 6) and both
                        ' prices (26 and 25), since all of it counts as pause between selected
                        ' jobs.
                        Temp_PrevSelectedRow += 1
                        'Inserito il ciclo while per calcolare il break time tra due jobs.
                        While Temp_PrevSelectedRow < Counter
                            Temp_JobBreakTime += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 7)
                            Temp_JobBreakTime += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 6)
                            BreakTimePrice += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 26)
                            BreakTimePrice += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 25)
                            Temp_PrevSelectedRow += 1
                        End While
                        ' The while loop leaves Temp_PrevSelectedRow equal to Counter, so this
                        ' adds the current row's own break. With rows 2 and 5 selected, rows 3 and
                        ' 4 add columns 6 and 7 and row 5 adds column 7.
                        Temp_JobBreakTime += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 7)
                        BreakTimePrice += MIG_StrRowDataDGV(Temp_PrevSelectedRow, 26)
                    End If
                End If
                ' Counted after the break handling, so the zero test above sees only earlier
                ' selected rows.
                Temp_SelectedJobCount += 1
                'Temp_SelectedJobCount ritorna il numero di job selezionati.
            End If
        Next

        TB_StartDate.Text = Temp_StartDate
        ' Only the first eight characters of the time string are shown.
        TB_StartTime.Text = Mid(Temp_StartTime, 1, 8)
        TB_EndDate.Text = Temp_EndDate
        TB_EndTime.Text = Mid(Temp_EndTime, 1, 8)
        TB_Jobs.Text = Temp_SelectedJobCount

        ' Only slots 0 to 5 are shown, so the slot arrays must have at least six entries. Empty
        ' slots pass "0" to the image functions.
        PB_Process1.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(0), True)
        PB_Process2.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(1), True)
        PB_Process3.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(2), True)
        PB_Process4.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(3), True)
        PB_Process5.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(4), True)
        PB_Process6.Image = MModuleMig.ImgCodeProcess(MIG_StrProcessCode(5), True)

        PB_Material1.Image = ImgCodeMaterial(MIG_StrMaterialCode(0), True)
        PB_Material2.Image = ImgCodeMaterial(MIG_StrMaterialCode(1), True)
        PB_Material3.Image = ImgCodeMaterial(MIG_StrMaterialCode(2), True)
        PB_Material4.Image = ImgCodeMaterial(MIG_StrMaterialCode(3), True)
        PB_Material5.Image = ImgCodeMaterial(MIG_StrMaterialCode(4), True)
        PB_Material6.Image = ImgCodeMaterial(MIG_StrMaterialCode(5), True)

        PB_Wire1.Image = ImgCodeWire(MIG_StrWireCode(0), True)
        PB_Wire2.Image = ImgCodeWire(MIG_StrWireCode(1), True)
        PB_Wire3.Image = ImgCodeWire(MIG_StrWireCode(2), True)
        PB_Wire4.Image = ImgCodeWire(MIG_StrWireCode(3), True)
        PB_Wire5.Image = ImgCodeWire(MIG_StrWireCode(4), True)
        PB_Wire6.Image = ImgCodeWire(MIG_StrWireCode(5), True)

        PB_Gas1.Image = ImgCodeGas(MIG_StrGasCode(0), MIG_StrFirmware(0), True)
        PB_Gas2.Image = ImgCodeGas(MIG_StrGasCode(1), MIG_StrFirmware(1), True)
        PB_Gas3.Image = ImgCodeGas(MIG_StrGasCode(2), MIG_StrFirmware(2), True)
        PB_Gas4.Image = ImgCodeGas(MIG_StrGasCode(3), MIG_StrFirmware(3), True)
        PB_Gas5.Image = ImgCodeGas(MIG_StrGasCode(4), MIG_StrFirmware(4), True)
        PB_Gas6.Image = ImgCodeGas(MIG_StrGasCode(5), MIG_StrFirmware(5), True)

        ' Slot 0 is filled or matched by the first selected row, so its count is at least one
        ' whenever any row is selected. Slots 1 to 5 are checked before dividing.
        TB_AvgWireSpeed1.Text = (MIG_NumAvgWireSpeed(0) / MIG_NumProcess(0)).ToString
        TB_AvgCurrent1.Text = (MIG_NumAvgCurrent(0) / MIG_NumProcess(0)).ToString
        TB_AvgVoltage1.Text = (MIG_NumAvgVoltage(0) / MIG_NumProcess(0)).ToString
        ' A slot with no rows shows a single space instead of dividing by zero.
        If MIG_NumProcess(1) = 0 Then
            TB_AvgWireSpeed2.Text = " "
            TB_AvgCurrent2.Text = " "
            TB_AvgVoltage2.Text = " "
        Else
            TB_AvgWireSpeed2.Text = (MIG_NumAvgWireSpeed(1) / MIG_NumProcess(1)).ToString
            TB_AvgCurrent2.Text = (MIG_NumAvgCurrent(1) / MIG_NumProcess(1)).ToString
            TB_AvgVoltage2.Text = (MIG_NumAvgVoltage(1) / MIG_NumProcess(1)).ToString
        End If
        If MIG_NumProcess(2) = 0 Then
            TB_AvgWireSpeed3.Text = " "
            TB_AvgCurrent3.Text = " "
            TB_AvgVoltage3.Text = " "
        Else
            TB_AvgWireSpeed3.Text = (MIG_NumAvgWireSpeed(2) / MIG_NumProcess(2)).ToString
            TB_AvgCurrent3.Text = (MIG_NumAvgCurrent(2) / MIG_NumProcess(2)).ToString
            TB_AvgVoltage3.Text = (MIG_NumAvgVoltage(2) / MIG_NumProcess(2)).ToString
        End If
        If MIG_NumProcess(3) = 0 Then
            TB_AvgWireSpeed4.Text = " "
            TB_AvgCurrent4.Text = " "
            TB_AvgVoltage4.Text = " "
        Else
            TB_AvgWireSpeed4.Text = (MIG_NumAvgWireSpeed(3) / MIG_NumProcess(3)).ToString
            TB_AvgCurrent4.Text = (MIG_NumAvgCurrent(3) / MIG_NumProcess(3)).ToString
            TB_AvgVoltage4.Text = (MIG_NumAvgVoltage(3) / MIG_NumProcess(3)).ToString
        End If
        If MIG_NumProcess(4) = 0 Then
            TB_AvgWireSpeed5.Text = " "
            TB_AvgCurrent5.Text = " "
            TB_AvgVoltage5.Text = " "
        Else
            TB_AvgWireSpeed5.Text = (MIG_NumAvgWireSpeed(4) / MIG_NumProcess(4)).ToString
            TB_AvgCurrent5.Text = (MIG_NumAvgCurrent(4) / MIG_NumProcess(4)).ToString
            TB_AvgVoltage5.Text = (MIG_NumAvgVoltage(4) / MIG_NumProcess(4)).ToString
        End If
        If MIG_NumProcess(5) = 0 Then
            TB_AvgWireSpeed6.Text = " "
            TB_AvgCurrent6.Text = " "
            TB_AvgVoltage6.Text = " "
        Else
            TB_AvgWireSpeed6.Text = (MIG_NumAvgWireSpeed(5) / MIG_NumProcess(5)).ToString
            TB_AvgCurrent6.Text = (MIG_NumAvgCurrent(5) / MIG_NumProcess(5)).ToString
            TB_AvgVoltage6.Text = (MIG_NumAvgVoltage(5) / MIG_NumProcess(5)).ToString
        End If

        ' The consumption and price totals are passed to FormatNumDecimal with the argument 6.
        TB_EnergyConsumer.Text = FormatNumDecimal(Temp_EnergyConsumer, 6)
        TB_EnergyPrice.Text = FormatNumDecimal(EnergyPrice, 6)
        TB_WireConsumer.Text = FormatNumDecimal(Temp_WireConsumer, 6)
        TB_WirePrice.Text = FormatNumDecimal(WirePrice, 6)
        TB_GasConsumer.Text = FormatNumDecimal(Temp_GasConsumer, 6)
        TB_GasPrice.Text = FormatNumDecimal(GasPrice, 6)

        ' CInt rounds the summed seconds to a whole number. For example, 3725 seconds shows as
        ' 01:02:05, and spans of a day or more gain a day prefix.
        Dim Temp_TimeSpanCalcValueSeconds = New TimeSpan(0, 0, CInt(Temp_JobTimeConsumer))
        TB_JobTimeConsumer.Text = Temp_TimeSpanCalcValueSeconds.ToString
        TB_JobTimePrice.Text = FormatNumDecimal(JobTimePrice, 6)
        Temp_TimeSpanCalcValueSeconds = New TimeSpan(0, 0, CInt(Temp_JobBreakTime))
        TB_BreakTimeConsumer.Text = Temp_TimeSpanCalcValueSeconds.ToString
        TB_BreakTimePrice.Text = FormatNumDecimal(BreakTimePrice, 6)

        ' Change_Time_Setup is in minutes and is charged once, whatever the number of selected
        ' jobs.
        Dim Temp_TimeSpanCalcValueMinute = New TimeSpan(0, CInt(MIG_SettingValue.Change_Time_Setup), 0)
        TB_MachineSetupConsumer.Text = Temp_TimeSpanCalcValueMinute.ToString
        ' Price_Work is applied per hour, so 30 setup minutes at a Price_Work of 20 give 10.
        MachineSetupPrice = (MIG_SettingValue.Price_Work * (MIG_SettingValue.Change_Time_Setup / 60))
        TB_MachineSetupPrice.Text = FormatNumDecimal(MachineSetupPrice, 6)

        ' The first selected row counted once without being a real change, so one is taken off.
        ' Three combinations seen in a row give 2 changes.
        Temp_WireCoilChangeCount = Temp_WireCoilChangeCount - 1
        Temp_TimeSpanCalcValueMinute = New TimeSpan(0, CInt(Temp_WireCoilChangeCount * MIG_SettingValue.Change_Time_Wire), 0)
        TB_WireCoilChangeConsumer.Text = Temp_TimeSpanCalcValueMinute.ToString
        ' Changes times minutes per change, converted to hours and charged at Price_Work. Two
        ' changes of 5 minutes at 12 per hour give 10 minutes and a price of 2.
        WireChangePrice = (Temp_WireCoilChangeCount * MIG_SettingValue.Change_Time_Wire)
        WireChangePrice = MIG_SettingValue.Price_Work * (WireChangePrice / 60)
        TB_WireCoilChangePrice.Text = FormatNumDecimal(WireChangePrice, 6)

        ' Same correction as for wire: the first gas code seen is not a change.
        Temp_GasChangeCount = Temp_GasChangeCount - 1
        Temp_TimeSpanCalcValueMinute = New TimeSpan(0, CInt(Temp_GasChangeCount * MIG_SettingValue.Change_Time_Gas), 0)
        TB_GasChangeConsumer.Text = Temp_TimeSpanCalcValueMinute.ToString
        ' Gas change cost uses Change_Time_Gas minutes per change and the same hourly Price_Work.
        GasChangePrice = (Temp_GasChangeCount * MIG_SettingValue.Change_Time_Gas)
        GasChangePrice = MIG_SettingValue.Price_Work * (GasChangePrice / 60)
        TB_GasChangePrice.Text = FormatNumDecimal(GasChangePrice, 6)

    End Sub

#End Region

End Class
