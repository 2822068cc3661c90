Partial Public Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

    '*----------------------------------------------------------------------
    '* Sub Form Load
    '*----------------------------------------------------------------------
    Private Sub FrmMigSummaryData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caption comes from a per-language string array indexed by the configured language,
        ' so Type_Language must be a valid index into STR_SUMMARY_DATA.
        Me.Text = STR_TITLE_PROJECT & " - " & STR_SUMMARY_DATA(MIG_SettingValue.Type_Language)

        ' Start Consumption Calculation
        Consumption_Calculation()
        ' Both calculations run before the check boxes get their values at the end of Load.
        ' Anything read from those boxes at this point still reflects the designer state.
        ConsumptionCalculationTotal()

        ' Start Set Value GUI
        L_Title_SummaryData.Font = FD_Title.Font
        ' The three section titles (summary data, job price, total) use the FD_Title style on
        ' TITLE_BACKCOLOR, so the title bars look alike whatever the form's back colour is. Their
        ' text was set earlier in this method by Consumption_Calculation, and this part changes
        ' only their appearance.
        L_Title_SummaryData.ForeColor = FD_Title.Color
        L_Title_SummaryData.BackColor = TITLE_BACKCOLOR

        ' Styling runs after both calculations, but the form is not shown until Load returns, so
        ' the user never sees the values in their designer style.
        L_StartTime.Font = FD_Name.Font
        L_StartTime.ForeColor = FD_Name.Color
        ' Labels and picture boxes are given the form's back colour explicitly. Once set, they
        ' stop following their parent, so a later change to the form's BackColor will not reach
        ' them.
        L_StartTime.BackColor = Me.BackColor
        ' The same pattern repeats for every row below. Value text boxes use the FD_ConsumerPrice
        ' style on TB_BACKCOLOR, unit and currency labels use FD_MeasureCurrency, and name labels
        ' use FD_Name.
        TB_StartTime.Font = FD_ConsumerPrice.Font
        ' TB_StartTime already holds at most eight characters of column 4 of the first selected
        ' row, cut by Mid in Consumption_Calculation.
        TB_StartTime.ForeColor = FD_ConsumerPrice.Color
        TB_StartTime.BackColor = TB_BACKCOLOR
        L_StartTimeMeasure.Font = FD_MeasureCurrency.Font
        L_StartTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_StartTimeMeasure.BackColor = Me.BackColor
        ' TB_StartDate holds column 3 of the first selected row with "20" in front. When no row is
        ' selected, it is left blank.
        TB_StartDate.Font = FD_ConsumerPrice.Font
        TB_StartDate.ForeColor = FD_ConsumerPrice.Color
        TB_StartDate.BackColor = TB_BACKCOLOR
        ' The date unit label is set from STR_UNIT_YYYYMMDD, which matches the four-digit year
        ' built in Consumption_Calculation.
        L_StartDateMeasure.Font = FD_MeasureCurrency.Font
        L_StartDateMeasure.ForeColor = FD_MeasureCurrency.Color
        L_StartDateMeasure.BackColor = Me.BackColor

        ' The end row mirrors the start row, but its date and time come from the last selected
        ' row, and the end time is read from column 5 rather than column 4.
        L_EndTime.Font = FD_Name.Font
        L_EndTime.ForeColor = FD_Name.Color
        L_EndTime.BackColor = Me.BackColor
        TB_EndTime.Font = FD_ConsumerPrice.Font
        TB_EndTime.ForeColor = FD_ConsumerPrice.Color
        TB_EndTime.BackColor = TB_BACKCOLOR
        L_EndTimeMeasure.Font = FD_MeasureCurrency.Font
        L_EndTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EndTimeMeasure.BackColor = Me.BackColor
        TB_EndDate.Font = FD_ConsumerPrice.Font
        TB_EndDate.ForeColor = FD_ConsumerPrice.Color
        TB_EndDate.BackColor = TB_BACKCOLOR
        L_EndDateMeasure.Font = FD_MeasureCurrency.Font
        L_EndDateMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EndDateMeasure.BackColor = Me.BackColor

        L_Jobs.Font = FD_Name.Font
        L_Jobs.ForeColor = FD_Name.Color
        L_Jobs.BackColor = Me.BackColor
        ' TB_Jobs shows how many rows have column 1 True. The Integer count is converted to text
        ' implicitly when it is assigned.
        TB_Jobs.Font = FD_ConsumerPrice.Font
        TB_Jobs.ForeColor = FD_ConsumerPrice.Color
        TB_Jobs.BackColor = TB_BACKCOLOR
        L_JobsMeasure.Font = FD_MeasureCurrency.Font
        L_JobsMeasure.ForeColor = FD_MeasureCurrency.Color
        L_JobsMeasure.BackColor = Me.BackColor

        L_Process.Font = FD_Name.Font
        L_Process.ForeColor = FD_Name.Color
        L_Process.BackColor = Me.BackColor
        ' Load sets only the back colour of the six picture boxes in each group. It does not touch
        ' their images.
        PB_Process1.BackColor = Me.BackColor
        ' Consumption_Calculation has already placed the images from the six code slots, and slots
        ' left at "0" still get an image call. Giving all six boxes the form's back colour keeps
        ' used and unused slots alike.
        PB_Process2.BackColor = Me.BackColor
        PB_Process3.BackColor = Me.BackColor
        PB_Process4.BackColor = Me.BackColor
        PB_Process5.BackColor = Me.BackColor
        PB_Process6.BackColor = Me.BackColor

        L_Material.Font = FD_Name.Font
        L_Material.ForeColor = FD_Name.Color
        L_Material.BackColor = Me.BackColor
        ' A material code can fill more than one slot, because a new process adds its material
        ' without a match test. Two boxes may therefore show the same material image.
        PB_Material1.BackColor = Me.BackColor
        PB_Material2.BackColor = Me.BackColor
        PB_Material3.BackColor = Me.BackColor
        PB_Material4.BackColor = Me.BackColor
        PB_Material5.BackColor = Me.BackColor
        PB_Material6.BackColor = Me.BackColor

        L_Wire.Font = FD_Name.Font
        L_Wire.ForeColor = FD_Name.Color
        L_Wire.BackColor = Me.BackColor
        PB_Wire1.BackColor = Me.BackColor
        PB_Wire2.BackColor = Me.BackColor
        PB_Wire3.BackColor = Me.BackColor
        PB_Wire4.BackColor = Me.BackColor
        PB_Wire5.BackColor = Me.BackColor
        PB_Wire6.BackColor = Me.BackColor

        L_Gas.Font = FD_Name.Font
        L_Gas.ForeColor = FD_Name.Color
        L_Gas.BackColor = Me.BackColor
        ' Each gas image also depends on the firmware stored with its slot, taken from column 2 of
        ' the row that first filled that slot.
        PB_Gas1.BackColor = Me.BackColor
        PB_Gas2.BackColor = Me.BackColor
        PB_Gas3.BackColor = Me.BackColor
        PB_Gas4.BackColor = Me.BackColor
        PB_Gas5.BackColor = Me.BackColor
        PB_Gas6.BackColor = Me.BackColor

        L_Title_JobPrice.Font = FD_Title.Font
        L_Title_JobPrice.ForeColor = FD_Title.Color
        L_Title_JobPrice.BackColor = TITLE_BACKCOLOR

        L_EnergyName.Font = FD_Name.Font
        L_EnergyName.ForeColor = FD_Name.Color
        L_EnergyName.BackColor = Me.BackColor
        ' Energy consumption and price are the sums of columns 23 and 24 over the selected rows.
        ' Each is shown through FormatNumDecimal with 6 as its second argument.
        TB_EnergyConsumer.Font = FD_ConsumerPrice.Font
        TB_EnergyConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_EnergyConsumer.BackColor = TB_BACKCOLOR
        L_EnergyMeasure.Font = FD_MeasureCurrency.Font
        L_EnergyMeasure.ForeColor = FD_MeasureCurrency.Color
        L_EnergyMeasure.BackColor = Me.BackColor
        TB_EnergyPrice.Font = FD_ConsumerPrice.Font
        TB_EnergyPrice.ForeColor = FD_ConsumerPrice.Color
        TB_EnergyPrice.BackColor = TB_BACKCOLOR
        L_EnergyCurrency.Font = FD_MeasureCurrency.Font
        L_EnergyCurrency.ForeColor = FD_MeasureCurrency.Color
        L_EnergyCurrency.BackColor = Me.BackColor

        L_WireName.Font = FD_Name.Font
        L_WireName.ForeColor = FD_Name.Color
        L_WireName.BackColor = Me.BackColor
        ' Wire consumption is converted to pounds when Type_Weight is TYPE_WEIGHT_LB and is shown
        ' as stored otherwise. L_WireMeasure takes its unit from the same setting, so the value
        ' and its label agree.
        TB_WireConsumer.Font = FD_ConsumerPrice.Font
        TB_WireConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_WireConsumer.BackColor = TB_BACKCOLOR
        L_WireMeasure.Font = FD_MeasureCurrency.Font
        L_WireMeasure.ForeColor = FD_MeasureCurrency.Color
        L_WireMeasure.BackColor = Me.BackColor
        TB_WirePrice.Font = FD_ConsumerPrice.Font
        TB_WirePrice.ForeColor = FD_ConsumerPrice.Color
        TB_WirePrice.BackColor = TB_BACKCOLOR
        L_WireCurrency.Font = FD_MeasureCurrency.Font
        L_WireCurrency.ForeColor = FD_MeasureCurrency.Color
        L_WireCurrency.BackColor = Me.BackColor

        L_GasName.Font = FD_Name.Font
        L_GasName.ForeColor = FD_Name.Color
        L_GasName.BackColor = Me.BackColor
        ' Gas consumption and price sum columns 21 and 22, and the gas measure label always uses
        ' the litre unit.
        TB_GasConsumer.Font = FD_ConsumerPrice.Font
        TB_GasConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_GasConsumer.BackColor = TB_BACKCOLOR
        L_GasMeasure.Font = FD_MeasureCurrency.Font
        L_GasMeasure.ForeColor = FD_MeasureCurrency.Color
        L_GasMeasure.BackColor = Me.BackColor
        TB_GasPrice.Font = FD_ConsumerPrice.Font
        TB_GasPrice.ForeColor = FD_ConsumerPrice.Color
        TB_GasPrice.BackColor = TB_BACKCOLOR
        L_GasCurrency.Font = FD_MeasureCurrency.Font
        L_GasCurrency.ForeColor = FD_MeasureCurrency.Color
        L_GasCurrency.BackColor = Me.BackColor

        L_JobTimeName.Font = FD_Name.Font
        L_JobTimeName.ForeColor = FD_Name.Color
        L_JobTimeName.BackColor = Me.BackColor
        ' Job time appears as a TimeSpan string such as "01:02:05". That is why its measure label
        ' is the hh:mm:ss unit rather than seconds.
        TB_JobTimeConsumer.Font = FD_ConsumerPrice.Font
        TB_JobTimeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_JobTimeConsumer.BackColor = TB_BACKCOLOR
        L_JobTimeMeasure.Font = FD_MeasureCurrency.Font
        L_JobTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_JobTimeMeasure.BackColor = Me.BackColor
        TB_JobTimePrice.Font = FD_ConsumerPrice.Font
        TB_JobTimePrice.ForeColor = FD_ConsumerPrice.Color
        TB_JobTimePrice.BackColor = TB_BACKCOLOR
        L_JobTimeCurrency.Font = FD_MeasureCurrency.Font
        L_JobTimeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_JobTimeCurrency.BackColor = Me.BackColor

        L_BreakTimeName.Font = FD_Name.Font
        L_BreakTimeName.ForeColor = FD_Name.Color
        L_BreakTimeName.BackColor = Me.BackColor
        ' Break time adds column 7 of each selected row after the first. It also adds columns 6
        ' and 7 of every unselected row that lies between two selected rows.
        TB_BreakTimeConsumer.Font = FD_ConsumerPrice.Font
        TB_BreakTimeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_BreakTimeConsumer.BackColor = TB_BACKCOLOR
        L_BreakTimeMeasure.Font = FD_MeasureCurrency.Font
        L_BreakTimeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_BreakTimeMeasure.BackColor = Me.BackColor
        TB_BreakTimePrice.Font = FD_ConsumerPrice.Font
        TB_BreakTimePrice.ForeColor = FD_ConsumerPrice.Color
        TB_BreakTimePrice.BackColor = TB_BACKCOLOR
        L_BreakTimeCurrency.Font = FD_MeasureCurrency.Font
        L_BreakTimeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_BreakTimeCurrency.BackColor = Me.BackColor

        L_MachineSetupName.Font = FD_Name.Font
        L_MachineSetupName.ForeColor = FD_Name.Color
        L_MachineSetupName.BackColor = Me.BackColor
        ' The setup row shows Change_Time_Setup minutes as a TimeSpan and a single setup charge,
        ' whatever the job count is.
        TB_MachineSetupConsumer.Font = FD_ConsumerPrice.Font
        TB_MachineSetupConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_MachineSetupConsumer.BackColor = TB_BACKCOLOR
        L_MachineSetupMeasure.Font = FD_MeasureCurrency.Font
        L_MachineSetupMeasure.ForeColor = FD_MeasureCurrency.Color
        L_MachineSetupMeasure.BackColor = Me.BackColor
        TB_MachineSetupPrice.Font = FD_ConsumerPrice.Font
        TB_MachineSetupPrice.ForeColor = FD_ConsumerPrice.Color
        TB_MachineSetupPrice.BackColor = TB_BACKCOLOR
        L_MachineSetupCurrency.Font = FD_MeasureCurrency.Font
        L_MachineSetupCurrency.ForeColor = FD_MeasureCurrency.Color
        L_MachineSetupCurrency.BackColor = Me.BackColor

        L_WireCoilChangeName.Font = FD_Name.Font
        L_WireCoilChangeName.ForeColor = FD_Name.Color
        L_WireCoilChangeName.BackColor = Me.BackColor
        ' Like every row in the price section, the wire coil change row has five controls: name,
        ' consumer value, measure, price and currency.
        TB_WireCoilChangeConsumer.Font = FD_ConsumerPrice.Font
        TB_WireCoilChangeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_WireCoilChangeConsumer.BackColor = TB_BACKCOLOR
        L_WireCoilChangeMeasure.Font = FD_MeasureCurrency.Font
        L_WireCoilChangeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_WireCoilChangeMeasure.BackColor = Me.BackColor
        TB_WireCoilChangePrice.Font = FD_ConsumerPrice.Font
        TB_WireCoilChangePrice.ForeColor = FD_ConsumerPrice.Color
        TB_WireCoilChangePrice.BackColor = TB_BACKCOLOR
        L_WireCoilChangeCurrency.Font = FD_MeasureCurrency.Font
        L_WireCoilChangeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_WireCoilChangeCurrency.BackColor = Me.BackColor

        L_GasChangeName.Font = FD_Name.Font
        L_GasChangeName.ForeColor = FD_Name.Color
        L_GasChangeName.BackColor = Me.BackColor
        ' The gas change count compares only column 11 with the previous selected row, so a change
        ' of material or wire alone adds nothing here.
        TB_GasChangeConsumer.Font = FD_ConsumerPrice.Font
        TB_GasChangeConsumer.ForeColor = FD_ConsumerPrice.Color
        TB_GasChangeConsumer.BackColor = TB_BACKCOLOR
        L_GasChangeMeasure.Font = FD_MeasureCurrency.Font
        L_GasChangeMeasure.ForeColor = FD_MeasureCurrency.Color
        L_GasChangeMeasure.BackColor = Me.BackColor
        TB_GasChangePrice.Font = FD_ConsumerPrice.Font
        TB_GasChangePrice.ForeColor = FD_ConsumerPrice.Color
        TB_GasChangePrice.BackColor = TB_BACKCOLOR
        L_GasChangeCurrency.Font = FD_MeasureCurrency.Font
        L_GasChangeCurrency.ForeColor = FD_MeasureCurrency.Color
        L_GasChangeCurrency.BackColor = Me.BackColor

        L_Title_Total.Font = FD_Title.Font
        L_Title_Total.ForeColor = FD_Title.Color
        L_Title_Total.BackColor = TITLE_BACKCOLOR
        ' The total row has its own two styles, so its value and currency can look different from
        ' the item rows.
        TB_TotalPrice.Font = FD_Total.Font
        TB_TotalPrice.ForeColor = FD_Total.Color
        TB_TotalPrice.BackColor = TB_BACKCOLOR
        L_TotalCurrency.Font = FD_TotalCurrency.Font
        L_TotalCurrency.ForeColor = FD_TotalCurrency.Color
        L_TotalCurrency.BackColor = Me.BackColor

        ' Assigning Checked raises CheckedChanged only when the value actually changes. Whether
        ' these boxes' handlers run during Load therefore depends on the designer defaults. Every
        ' cost line starts included except break time.
        CB_Energy.Checked = True
        ' Each assignment here that flips a box raises its CheckedChanged handler, which calls
        ' ConsumptionCalculationTotal. Load can therefore recompute the total up to eight more
        ' times after the explicit call above.
        CB_Wire.Checked = True
        CB_Gas.Checked = True
        CB_JobTime.Checked = True
        ' Break time is the only cost line that starts excluded.
        CB_BreakTime.Checked = False
        CB_MachineSetup.Checked = True
        CB_WireCoilChange.Checked = True
        ' Load never sets CB_Total, so its tick can disagree with the item boxes. Its own handler
        ' is the only shown code that forces all eight boxes to match it.
        CB_GasChange.Checked = True

    End Sub

End Class
