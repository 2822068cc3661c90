''' <summary>
''' Summarizes the rows marked as selected in the shared row table TIG_StrRowDataDGV and totals
''' their costs. On Load, Consumption_Calculation runs first: it sums energy, gas, job-time and
''' break-time consumption and price into the price fields, and collects up to
''' TIG_IMG_MAX_SUMMARYDATA distinct process, welding-type and waveform-polarity code triples into
''' the shared TIG_Str*Code arrays. It then fills the text and picture boxes.
''' ConsumptionCalculationTotal reads those price fields and adds the ones whose checkboxes are
''' ticked into TB_TotalPrice, so it must run after them. Every checkbox handler calls it again,
''' which keeps the total in step with the ticks.
''' </summary>
Public Class FrmTigSummaryData
    ''' <summary>
    ''' Back color of the three title labels (summary, job price, total) set in Load.
    ''' </summary>
    Public TITLE_BACKCOLOR As Color = Color.Gray
    ''' <summary>
    ''' Set from the form's BackColor when the instance is built, before Load runs, and used as the
    ''' back color of every value text box.
    ''' </summary>
    Public TB_BACKCOLOR As Color = Me.BackColor

    Private Sub BT_Back_Click(sender As Object, e As EventArgs) Handles BT_Back.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the report is closed, so the wait cursor stays on this form for that
    ''' whole time and is reset only afterwards.
    ''' </summary>
    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        Me.Cursor = Cursors.WaitCursor
        FrmTigSummaryDataReport.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    'Charge Calculation Value

    Private EnergyPrice As Double
    ''' <summary>
    ''' For energy, gas, job time, break time and machine setup, ConsumptionCalculationTotal sets
    ''' the _tmp field to the base price when the matching box is ticked and to 0 when it is not;
    ''' the base fields are filled by Consumption_Calculation.
    ''' </summary>
    Private EnergyPrice_Tmp As Double
    Private WirePrice As Double
    Private WirePrice_tmp As Double
    Private GasPrice As Double
    Private GasPrice_tmp As Double
    Private JobTimePrice As Double
    Private JobTimePrice_tmp As Double
    Private BreakTimePrice As Double
    Private BreakTimePrice_tmp As Double
    Private MachineSetupPrice As Double
    Private MachineSetupPrice_tmp As Double
    Private WireChangePrice As Double
    Private WireChangePrice_tmp As Double
    Private GasChangePrice As Double
    Private GasChangePrice_tmp As Double
    ''' <summary>
    ''' Sum of all _tmp fields; it is recomputed on every checkbox change.
    ''' </summary>
    Private TotalPrice As Double

    ''' <summary>
    ''' Ticking or clearing the total box forces all five cost boxes to the same state. Each box
    ''' whose state really changes fires its own handler and recalculates, and the call at the end
    ''' recalculates once more in case none of them changed.
    ''' </summary>
    Private Sub CB_Total_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Total.CheckedChanged

        If (CB_Total.Checked = True) Then

            CB_Energy.Checked = True
            CB_Gas.Checked = True
            CB_JobTime.Checked = True
            CB_BreakTime.Checked = True
            CB_MachineSetup.Checked = True
        Else

            CB_Energy.Checked = False
            CB_Gas.Checked = False
            CB_JobTime.Checked = False
            CB_BreakTime.Checked = False
            CB_MachineSetup.Checked = False
        End If

        ConsumptionCalculationTotal()

    End Sub

    Private Sub CB_Energy_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Energy.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_Wire_CheckedChanged(sender As Object, e As EventArgs)
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_Gas_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Gas.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_JobTime_CheckedChanged(sender As Object, e As EventArgs) Handles CB_JobTime.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_BreakTime_CheckedChanged(sender As Object, e As EventArgs) Handles CB_BreakTime.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_MachineSetup_CheckedChanged(sender As Object, e As EventArgs) Handles CB_MachineSetup.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_WireChange_CheckedChanged(sender As Object, e As EventArgs)
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_GasChange_CheckedChanged(sender As Object, e As EventArgs)
        ConsumptionCalculationTotal()
    End Sub

    ''' <summary>
    ''' Load order matters: Consumption_Calculation fills the price fields and label texts, and only
    ''' then can ConsumptionCalculationTotal add them up. The check states set at the end fire the
    ''' handlers of any box whose state changes.
    ''' </summary>
    Private Sub FrmTigSummaryData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The caption joins the project title with the summary text for the language index in
        ' TIG_SettingValue.Type_Language.
        Me.Text = STR_TITLE_PROJECT & " - " & STR_SUMMARY_DATA(TIG_SettingValue.Type_Language)

        Consumption_Calculation()

        ConsumptionCalculationTotal()

        ' Styling follows one pattern: name labels use FD_Name, value text boxes use
        ' FD_ConsumerPrice on TB_BACKCOLOR, unit and currency labels use FD_MeasureCurrency, and
        ' titles use FD_Title on TITLE_BACKCOLOR.
        L_Title_SummaryData.Font = FD_Title.Font
        L_Title_SummaryData.ForeColor = FD_Title.Color
        L_Title_SummaryData.BackColor = TITLE_BACKCOLOR

        L_StartTime.Font = FD_Name.Font
        L_StartTime.ForeColor = FD_Name.Color
        L_StartTime.BackColor = BackColor
        TB_StartTime.Font = FD_ConsumerPrice.Font
        TB_StartTime.ForeColor = FD_ConsumerPrice.Color
        TB_StartTime.BackColor = TB_BACKCOLOR
        L_StartTimeMeasure.Font = FD_MeasureCurrency.Font
        L_StartTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_StartTimeMeasure.BackColor = BackColor
        TB_StartDate.Font = FD_ConsumerPrice.Font
        TB_StartDate.ForeColor = FD_ConsumerPrice.Color
        TB_StartDate.BackColor = TB_BACKCOLOR
        L_StartDateMeasure.Font = FD_MeasureCurrency.Font
        L_StartDateMeasure.ForeColor = FD_MeasureCurrency.Color
        L_StartDateMeasure.BackColor = BackColor

        L_EndTime.Font = FD_Name.Font
        L_EndTime.ForeColor = FD_Name.Color
        L_EndTime.BackColor = BackColor
        TB_EndTime.Font = FD_ConsumerPrice.Font
        TB_EndTime.ForeColor = FD_ConsumerPrice.Color
        TB_EndTime.BackColor = TB_BACKCOLOR
        L_EndTimeMeasure.Font = FD_MeasureCurrency.Font
        L_EndTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EndTimeMeasure.BackColor = BackColor
        TB_EndDate.Font = FD_ConsumerPrice.Font
        TB_EndDate.ForeColor = FD_ConsumerPrice.Color
        TB_EndDate.BackColor = TB_BACKCOLOR
        L_EndDateMeasure.Font = FD_MeasureCurrency.Font
        L_EndDateMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EndDateMeasure.BackColor = BackColor

        L_Jobs.Font = FD_Name.Font
        L_Jobs.ForeColor = FD_Name.Color
        L_Jobs.BackColor = BackColor
        TB_Jobs.Font = FD_ConsumerPrice.Font
        TB_Jobs.ForeColor = FD_ConsumerPrice.Color
        TB_Jobs.BackColor = TB_BACKCOLOR
        L_JobsMeasure.Font = FD_MeasureCurrency.Font
        L_JobsMeasure.ForeColor = FD_MeasureCurrency.Color
        L_JobsMeasure.BackColor = BackColor

        L_Process.Font = FD_Name.Font
        L_Process.ForeColor = FD_Name.Color
        L_Process.BackColor = BackColor
        PB_Process1.BackColor = BackColor
        PB_Process2.BackColor = BackColor
        PB_Process3.BackColor = BackColor
        PB_Process4.BackColor = BackColor
        PB_Process5.BackColor = BackColor
        PB_Process6.BackColor = BackColor

        L_WeldingType.Font = FD_Name.Font
        L_WeldingType.ForeColor = FD_Name.Color
        L_WeldingType.BackColor = BackColor
        PB_WeldingType1.BackColor = BackColor
        PB_WeldingType2.BackColor = BackColor
        PB_WeldingType3.BackColor = BackColor
        PB_WeldingType4.BackColor = BackColor
        PB_WeldingType5.BackColor = BackColor
        PB_WeldingType6.BackColor = BackColor

        L_WaveformPolarity.Font = FD_Name.Font
        L_WaveformPolarity.ForeColor = FD_Name.Color
        L_WaveformPolarity.BackColor = BackColor
        PB_WaveformPolarity1.BackColor = BackColor
        PB_WaveformPolarity2.BackColor = BackColor
        PB_WaveformPolarity3.BackColor = BackColor
        PB_WaveformPolarity4.BackColor = BackColor
        PB_WaveformPolarity5.BackColor = BackColor
        PB_WaveformPolarity6.BackColor = BackColor

        L_Title_JobPrice.Font = FD_Title.Font
        L_Title_JobPrice.ForeColor = FD_Title.Color
        L_Title_JobPrice.BackColor = TITLE_BACKCOLOR

        L_EnergyName.Font = FD_Name.Font
        L_EnergyName.ForeColor = FD_Name.Color
        L_EnergyName.BackColor = BackColor
        TB_EnergyConsumer.Font = FD_ConsumerPrice.Font
        TB_EnergyConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_EnergyConsumer.BackColor = TB_BACKCOLOR
        L_EnergyMeasure.Font = FD_MeasureCurrency.Font
        L_EnergyMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EnergyMeasure.BackColor = BackColor
        TB_EnergyPrice.Font = FD_ConsumerPrice.Font
        TB_EnergyPrice.ForeColor = FD_ConsumerPrice.Color
        TB_EnergyPrice.BackColor = TB_BACKCOLOR
        L_EnergyCurrency.Font = FD_MeasureCurrency.Font
        L_EnergyCurrency.ForeColor = FD_MeasureCurrency.Color
        L_EnergyCurrency.BackColor = BackColor

        L_GasName.Font = FD_Name.Font
        L_GasName.ForeColor = FD_Name.Color
        L_GasName.BackColor = BackColor
        TB_GasConsumer.Font = FD_ConsumerPrice.Font
        TB_GasConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_GasConsumer.BackColor = TB_BACKCOLOR
        L_GasMeasure.Font = FD_MeasureCurrency.Font
        L_GasMeasure.ForeColor = FD_MeasureCurrency.Color
        L_GasMeasure.BackColor = BackColor
        TB_GasPrice.Font = FD_ConsumerPrice.Font
        TB_GasPrice.ForeColor = FD_ConsumerPrice.Color
        TB_GasPrice.BackColor = TB_BACKCOLOR
        L_GasCurrency.Font = FD_MeasureCurrency.Font
        L_GasCurrency.ForeColor = FD_MeasureCurrency.Color
        L_GasCurrency.BackColor = BackColor

        L_JobTimeName.Font = FD_Name.Font
        L_JobTimeName.ForeColor = FD_Name.Color
        L_JobTimeName.BackColor = BackColor
        TB_JobTimeConsumer.Font = FD_ConsumerPrice.Font
        TB_JobTimeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_JobTimeConsumer.BackColor = TB_BACKCOLOR
        L_JobTimeMeasure.Font = FD_MeasureCurrency.Font
        L_JobTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_JobTimeMeasure.BackColor = BackColor
        TB_JobTimePrice.Font = FD_ConsumerPrice.Font
        TB_JobTimePrice.ForeColor = FD_ConsumerPrice.Color
        TB_JobTimePrice.BackColor = TB_BACKCOLOR
        L_JobTimeCurrency.Font = FD_MeasureCurrency.Font
        L_JobTimeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_JobTimeCurrency.BackColor = BackColor

        L_BreakTimeName.Font = FD_Name.Font
        L_BreakTimeName.ForeColor = FD_Name.Color
        L_BreakTimeName.BackColor = BackColor
        TB_BreakTimeConsumer.Font = FD_ConsumerPrice.Font
        TB_BreakTimeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_BreakTimeConsumer.BackColor = TB_BACKCOLOR
        L_BreakTimeMeasure.Font = FD_MeasureCurrency.Font
        L_BreakTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_BreakTimeMeasure.BackColor = BackColor
        TB_BreakTimePrice.Font = FD_ConsumerPrice.Font
        TB_BreakTimePrice.ForeColor = FD_ConsumerPrice.Color
        TB_BreakTimePrice.BackColor = TB_BACKCOLOR
        L_BreakTimeCurrency.Font = FD_MeasureCurrency.Font
        L_BreakTimeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_BreakTimeCurrency.BackColor = BackColor

        L_MachineSetupName.Font = FD_Name.Font
        L_MachineSetupName.ForeColor = FD_Name.Color
        L_MachineSetupName.BackColor = BackColor
        TB_MachineSetupConsumer.Font = FD_ConsumerPrice.Font
        TB_MachineSetupConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_MachineSetupConsumer.BackColor = TB_BACKCOLOR
        L_MachineSetupMeasure.Font = FD_MeasureCurrency.Font
        L_MachineSetupMeasure.ForeColor = FD_MeasureCurrency.Color
        L_MachineSetupMeasure.BackColor = BackColor
        TB_MachineSetupPrice.Font = FD_ConsumerPrice.Font
        TB_MachineSetupPrice.ForeColor = FD_ConsumerPrice.Color
        TB_MachineSetupPrice.BackColor = TB_BACKCOLOR
        L_MachineSetupCurrency.Font = FD_MeasureCurrency.Font
        L_MachineSetupCurrency.ForeColor = FD_MeasureCurrency.Color
        L_MachineSetupCurrency.BackColor = BackColor

        L_Title_Total.Font = FD_Title.Font
        L_Title_Total.ForeColor = FD_Title.Color
        L_Title_Total.BackColor = TITLE_BACKCOLOR

        TB_TotalPrice.Font = FD_Total.Font
        TB_TotalPrice.ForeColor = FD_Total.Color
        TB_TotalPrice.BackColor = TB_BACKCOLOR
        L_TotalCurrency.Font = FD_TotalCurrency.Font
        L_TotalCurrency.ForeColor = FD_TotalCurrency.Color
        L_TotalCurrency.BackColor = BackColor

        ' Default selection: every cost is included in the total except break time. CB_Total is
        ' left as it is, so these lines do not pass through its handler.
        CB_Energy.Checked = True
        CB_Gas.Checked = True
        CB_JobTime.Checked = True
        CB_BreakTime.Checked = False
        CB_MachineSetup.Checked = True

    End Sub


    ''' <summary>
    ''' Scans the row table once. It fills the label texts, the start and end stamps, the job count,
    ''' the distinct code triples and the consumption and price sums, then writes them to the
    ''' controls. Only the price fields survive the call, for use by ConsumptionCalculationTotal.
    ''' </summary>
    Private Sub Consumption_Calculation()

        Dim EndTime As String = ""
        Dim StartTime As String = ""
        Dim EndDate As String = ""
        Dim StartDate As String = ""

        Dim r1, hh As Integer
        Dim SelectedJobCount As Integer = 0
        Dim PrevSelectedRow As Integer = 0

        Dim FirstRow As Boolean = True

        'Weld Parameters 
        Dim EnergyConsumer As Double = 0.0
        Dim GasConsumer As Double = 0.0
        Dim JobTimeConsumer As Double = 0.0
        Dim BreakTimeConsumer As Double = 0.0
        Dim JobTime_Time As System.TimeSpan



        ' Clearing the price fields makes a second Load start from zero instead of adding to the
        ' sums of an earlier showing of the form.
        EnergyPrice = 0.0
        WirePrice = 0.0
        GasPrice = 0.0
        JobTimePrice = 0.0
        BreakTimePrice = 0.0
        MachineSetupPrice = 0.0
        WireChangePrice = 0.0
        GasChangePrice = 0.0
        TotalPrice = 0.0

        'Weld Title
        L_Title_SummaryData.Text = UCase(STR_SUMMARY_DATA(TIG_SettingValue.Type_Language))
        L_StartTime.Text = STR_START_TIME(TIG_SettingValue.Type_Language)
        ' Unit labels always use index 1 whatever the language, while currency labels are chosen
        ' by Type_Currency with a second index of 0.
        L_StartTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_StartDateMeasure.Text = STR_UNIT_YYYYMMDD(1)
        L_EndTime.Text = STR_END_TIME(TIG_SettingValue.Type_Language)
        L_EndTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_EndDateMeasure.Text = STR_UNIT_YYYYMMDD(1)

        L_Jobs.Text = STR_JOB(TIG_SettingValue.Type_Language)
        L_JobsMeasure.Text = STR_UNIT_N(1)
        L_Process.Text = STR_PROCESS(TIG_SettingValue.Type_Language)
        L_WeldingType.Text = STR_WELDING_TYPE(TIG_SettingValue.Type_Language)
        L_WaveformPolarity.Text = STR_WAVEFORM_POLARITY(TIG_SettingValue.Type_Language)


        L_Title_JobPrice.Text = UCase(STR_JOB_PRICE(TIG_SettingValue.Type_Language))
        L_EnergyName.Text = STR_ENERGY(TIG_SettingValue.Type_Language)
        L_EnergyMeasure.Text = STR_UNIT_KWH(1)
        L_EnergyCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        L_GasName.Text = STR_GAS(TIG_SettingValue.Type_Language)
        L_GasMeasure.Text = STR_UNIT_L(1)
        L_GasCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        L_JobTimeName.Text = STR_JOB_TIME(TIG_SettingValue.Type_Language)
        L_JobTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_JobTimeCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        L_BreakTimeName.Text = STR_BREAK_TIME(TIG_SettingValue.Type_Language)
        L_BreakTimeMeasure.Text = STR_UNIT_HHMMSS(1)
        L_BreakTimeCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        L_MachineSetupName.Text = STR_MACHINE_SETUP(TIG_SettingValue.Type_Language)
        L_MachineSetupMeasure.Text = STR_UNIT_HHMMSS(1)
        L_MachineSetupCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        L_Title_Total.Text = UCase(STR_TOTAL(TIG_SettingValue.Type_Language))
        L_TotalCurrency.Text = STR_UNIT_CURRENCY(TIG_SettingValue.Type_Currency, 0)

        BT_Back.Text = UCase(STR_BACK(TIG_SettingValue.Type_Language))
        BT_Print.Text = UCase(STR_PRINT(TIG_SettingValue.Type_Language))

        ' Puts placeholder codes in every slot of the shared code arrays. Slots that no distinct
        ' triple fills below keep these codes when they are passed to the image lookups.
        For r1 = 0 To TIG_IMG_MAX_SUMMARYDATA - 1
            TIG_StrProcessCode(r1) = "0"
            TIG_StrWeldingTypeCode(r1) = "99"
            TIG_StrWaveformPolarityCode(r1) = "99"
            TIG_StrGasCode(r1) = "0"
        Next

        Dim Write_ProcessRowCount As Integer = 0
        Dim MatchCount As Integer = 0

        ' Column 1 marks a row as included, and rows whose column 1 is not True are skipped. If no
        ' row qualifies, the dates and times stay empty and all sums stay 0.
        For r1 = 0 To TIG_ValueDataDGV.MaxRows - 1

            If (TIG_StrRowDataDGV(r1, 1)) = True Then

                If (FirstRow = True) Then

                    ' Start date and time come from the first included row only. Column 3 is
                    ' prefixed with "20", and the time is read from column 4.
                    StartDate = "20" & TIG_StrRowDataDGV(r1, 3)
                    StartTime = TIG_StrRowDataDGV(r1, 4)
                    FirstRow = False
                End If

                ' Overwritten by every included row, so the last one wins. For example, with rows
                ' 2, 5 and 9 included, the end stamp comes from row 9's column 3 and column 5.
                EndDate = "20" & TIG_StrRowDataDGV(r1, 3)
                EndTime = TIG_StrRowDataDGV(r1, 5)

                ' The candidate triple is written into the next free slot and compared with every
                ' earlier slot. If all three codes match any earlier slot, that slot goes back to
                ' its placeholders and the count does not advance. Example: rows with triples A,
                ' A, B give slot 0 = A and slot 1 = B. Once the arrays are full, later rows still
                ' count toward the sums but add no triples.
                If Write_ProcessRowCount < TIG_IMG_MAX_SUMMARYDATA Then

                    TIG_StrProcessCode(Write_ProcessRowCount) = TIG_StrRowDataDGV(r1, 8)
                    TIG_StrWeldingTypeCode(Write_ProcessRowCount) = TIG_StrRowDataDGV(r1, 9)
                    TIG_StrWaveformPolarityCode(Write_ProcessRowCount) = TIG_StrRowDataDGV(r1, 10)


                    If Write_ProcessRowCount >= 1 Then
                        MatchCount = 0

                        For hh = 0 To Write_ProcessRowCount - 1

                            MatchCount = 0

                            If TIG_StrProcessCode(hh) = TIG_StrProcessCode(Write_ProcessRowCount) Then
                                MatchCount += 1
                            End If

                            If TIG_StrWeldingTypeCode(hh) = TIG_StrWeldingTypeCode(Write_ProcessRowCount) Then
                                MatchCount += 1
                            End If

                            If TIG_StrWaveformPolarityCode(hh) = TIG_StrWaveformPolarityCode(Write_ProcessRowCount) Then
                                MatchCount += 1
                            End If


                            ' Exit For leaves MatchCount at 3, which stops the count from
                            ' advancing below. If no earlier slot matches, MatchCount keeps the
                            ' last comparison's value, which is below 3.
                            If MatchCount = 3 Then
                                TIG_StrProcessCode(Write_ProcessRowCount) = "0"
                                TIG_StrWeldingTypeCode(Write_ProcessRowCount) = "99"
                                TIG_StrWaveformPolarityCode(Write_ProcessRowCount) = "99"

                                Exit For
                            End If

                        Next
                    End If
                    If MatchCount <> 3 Then
                        Write_ProcessRowCount += 1
                    End If

                End If

                ' The cell values are added to Double sums, so each cell in columns 18 and 19 must
                ' convert to a number.
                EnergyConsumer += TIG_StrRowDataDGV(r1, 18)
                EnergyPrice += TIG_StrRowDataDGV(r1, 19)

                ' Process code 5 adds nothing to the gas sums. What earlier rows added is kept.
                If (TIG_StrRowDataDGV(r1, 8) <> TIG_PROCESS_CODE.MMA) Then
                    GasConsumer += TIG_StrRowDataDGV(r1, 16)
                    GasPrice += TIG_StrRowDataDGV(r1, 17)
                End If

                ' Column 6 holds seconds: the sum is later turned into a TimeSpan made of seconds
                ' only. Column 20 is the matching job-time price.
                JobTimeConsumer += TIG_StrRowDataDGV(r1, 6)

                JobTimePrice += TIG_StrRowDataDGV(r1, 20)

                ' SelectedJobCount counts the rows taken so far. The first counted row adds no break
                ' time and restarts both break sums.
                If SelectedJobCount = 0 Then

                    BreakTimeConsumer = 0.0
                    BreakTimePrice = 0.0
                    PrevSelectedRow = r1

                ElseIf PrevSelectedRow + 1 = r1 Then

                    ' Reached when no row was skipped since the last counted one, so only this
                    ' row's break columns 7 and 21 are added.
                    BreakTimeConsumer += TIG_StrRowDataDGV(r1, 7)
                    BreakTimePrice += TIG_StrRowDataDGV(r1, 21)
                    PrevSelectedRow = r1

                Else

                    ' Some row since the last counted one was skipped. Rows after the last counted
                    ' row up to r1 - 1 add both job and break time, then this row adds its break
                    ' time. Example: rows 0 and 3 counted, 1 and 2 not. At r1 = 3 the last counted
                    ' row is 0, so rows 1 and 2 add columns 6+7 and 20+21, and row 3 adds 7 and 21.
                    PrevSelectedRow = PrevSelectedRow + 1

                    ' The job time (column 6) of each skipped row is added to break time here, not
                    ' to JobTimeConsumer, so a gap between included rows is costed as break.
                    Do While PrevSelectedRow < r1

                        BreakTimeConsumer += TIG_StrRowDataDGV(PrevSelectedRow, 7)

                        BreakTimeConsumer += TIG_StrRowDataDGV(PrevSelectedRow, 6)

                        BreakTimePrice += TIG_StrRowDataDGV(PrevSelectedRow, 21)

                        BreakTimePrice += TIG_StrRowDataDGV(PrevSelectedRow, 20)
                        PrevSelectedRow += 1
                    Loop
                    ' After the loop PrevSelectedRow equals r1, so these two lines add the current row.
                    BreakTimeConsumer += TIG_StrRowDataDGV(PrevSelectedRow, 7)
                    BreakTimePrice += TIG_StrRowDataDGV(PrevSelectedRow, 21)

                End If

                ' Counted after the break logic, so the SelectedJobCount = 0 branch above runs
                ' only for the first included row.
                SelectedJobCount += 1

            End If

        Next

        TB_StartDate.Text = StartDate
        ' Mid keeps at most the first 8 characters of each time string, and an empty string stays
        ' empty.
        TB_StartTime.Text = Mid(StartTime, 1, 8)
        TB_EndDate.Text = EndDate
        TB_EndTime.Text = Mid(EndTime, 1, 8)
        ' The Integer count is converted implicitly to text for the box.
        TB_Jobs.Text = SelectedJobCount

        ' The six picture boxes show slots 0 to 5 of the code arrays, and slots without a distinct
        ' triple show the image for the placeholder code.
        PB_Process1.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(0), True)
        PB_Process2.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(1), True)
        PB_Process3.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(2), True)
        PB_Process4.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(3), True)
        PB_Process5.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(4), True)
        PB_Process6.Image = MModuleTig.ImgCodeProcess(TIG_StrProcessCode(5), True)

        PB_WeldingType1.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(0), True)
        PB_WeldingType2.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(1), True)
        PB_WeldingType3.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(2), True)
        PB_WeldingType4.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(3), True)
        PB_WeldingType5.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(4), True)
        PB_WeldingType6.Image = ImgCodeWeldingType(TIG_StrWeldingTypeCode(5), True)

        ' The waveform image lookup takes the slot's welding-type code as well as its waveform
        ' code, so both arrays must stay aligned by slot.
        PB_WaveformPolarity1.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(0), TIG_StrWeldingTypeCode(0), True)
        PB_WaveformPolarity2.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(1), TIG_StrWeldingTypeCode(1), True)
        PB_WaveformPolarity3.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(2), TIG_StrWeldingTypeCode(2), True)
        PB_WaveformPolarity4.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(3), TIG_StrWeldingTypeCode(3), True)
        PB_WaveformPolarity5.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(4), TIG_StrWeldingTypeCode(4), True)
        PB_WaveformPolarity6.Image = ImgCodeWaveformPolarity(TIG_StrWaveformPolarityCode(5), TIG_StrWeldingTypeCode(5), True)

        ' Every consumption and price value goes through FormatNumDecimal with the same second
        ' argument, 6.
        TB_EnergyConsumer.Text = FormatNumDecimal(EnergyConsumer, 6)
        TB_EnergyPrice.Text = FormatNumDecimal(EnergyPrice, 6)

        TB_GasConsumer.Text = FormatNumDecimal(GasConsumer, 6)
        TB_GasPrice.Text = FormatNumDecimal(GasPrice, 6)

        ' The seconds are converted to Integer and used as the seconds part of the TimeSpan.
        ' Example: 3725 seconds shows as 01:02:05. A sum of a day or more shows a day prefix, such
        ' as 1.01:02:05.
        JobTime_Time = New TimeSpan(0, 0, CType(JobTimeConsumer, Integer))
        TB_JobTimeConsumer.Text = JobTime_Time.ToString
        TB_JobTimePrice.Text = FormatNumDecimal(JobTimePrice, 6)

        JobTime_Time = New TimeSpan(0, 0, CType(BreakTimeConsumer, Integer))
        TB_BreakTimeConsumer.Text = JobTime_Time.ToString
        TB_BreakTimePrice.Text = FormatNumDecimal(BreakTimePrice, 6)

        ' Setup time comes from the settings, not from the rows, and is used as minutes. The price
        ' is the hourly Price_Work times minutes / 60. Example: 30 minutes at a Price_Work of 20
        ' gives 20 * 0.5 = 10. It is charged even when no row is included.
        JobTime_Time = New TimeSpan(0, CType(TIG_SettingValue.Change_Time_Setup, Integer), 0)
        TB_MachineSetupConsumer.Text = JobTime_Time.ToString
        MachineSetupPrice = TIG_SettingValue.Price_Work * (TIG_SettingValue.Change_Time_Setup / 60)
        TB_MachineSetupPrice.Text = FormatNumDecimal(MachineSetupPrice, 6)

    End Sub
    ''' <summary>
    ''' Builds the total from the price fields and the current check states only, so it does no row
    ''' work and can run on every checkbox change. Example: energy 1.5, gas 2, job time 3, break 0.5
    ''' with its box cleared, and setup 10 give 1.5 + 2 + 3 + 0 + 10 = 16.5.
    ''' </summary>
    Private Sub ConsumptionCalculationTotal()


        If CB_Energy.Checked = True Then
            EnergyPrice_Tmp = EnergyPrice
        Else
            EnergyPrice_Tmp = 0.0
        End If

        If CB_Gas.Checked = True Then
            GasPrice_tmp = GasPrice
        Else
            GasPrice_tmp = 0.0
        End If

        If CB_JobTime.Checked = True Then
            JobTimePrice_tmp = JobTimePrice
        Else
            JobTimePrice_tmp = 0.0
        End If

        If CB_BreakTime.Checked = True Then
            BreakTimePrice_tmp = BreakTimePrice
        Else
            BreakTimePrice_tmp = 0.0
        End If

        If CB_MachineSetup.Checked = True Then
            MachineSetupPrice_tmp = MachineSetupPrice
        Else
            MachineSetupPrice_tmp = 0.0
        End If

        ' Unticked categories contribute their 0.0 _tmp value, so clearing every box yields a
        ' total of 0.
        TotalPrice = EnergyPrice_Tmp + WirePrice_tmp + GasPrice_tmp + JobTimePrice_tmp + BreakTimePrice_tmp + MachineSetupPrice_tmp + WireChangePrice_tmp + GasChangePrice_tmp

        TB_TotalPrice.Text = FormatNumDecimal(TotalPrice, 6)

    End Sub
End Class
