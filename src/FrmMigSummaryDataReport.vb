' Builds a print-layout MIG summary report by reading text from the controls of the
' FrmMigSummaryData default instance and from module-level code arrays, so that form must already
' hold the values to be printed. On load, the builder fills three tables of a typed dataset. It
' binds them by name to an RDLC report embedded in the assembly, then gathers every report
' parameter into one collection and sends them in a single call. After the builder runs, the load
' handler sets the viewer's display mode and zoom. The three tables have different shapes: a fixed
' timing block, a fixed job-price block with constant cells, and an optional cost block whose rows
' depend on check boxes.
Imports Microsoft.Office.Interop
Imports Microsoft.Reporting.WinForms

Public Class FrmMigSummaryDataReport
    ''' <summary>
    ''' The builder has to run before the first refresh, because it supplies the report definition,
    ''' the data sources and the parameters that the refresh renders.
    ''' </summary>
    Private Sub FrmSummaryDataReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call FrmSummaryDataReport_Create()
        Me.ReportViewer1.RefreshReport()
        ' ZoomPercent is only honoured when ZoomMode is Percent, so the mode is set first; with 75
        ' the page layout renders at three quarters of its size.
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        Me.ReportViewer1.ZoomPercent = 75
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Data flows in one direction, from the summary form into a new DS_SummaryData and then into
    ''' the viewer's LocalReport; nothing is written back. Nothing is parsed or checked on the way,
    ''' so each text is copied exactly as it appears on the form. Each call builds a fresh dataset,
    ''' so calling it again replaces the report's data instead of adding to it.
    ''' </summary>
    Private Sub FrmSummaryDataReport_Create()
        Dim SummaryData As New DS_SummaryData
        Dim summaryDataRow As DS_SummaryData.DataTable1Row
        Dim jobPriceRow As DS_SummaryData.DataTable2Row
        ' Parameters added to this collection only take effect at the final SetParameters call.
        ' Each name has to match a parameter declared in the embedded report definition.
        Dim parameter As New ReportParameterCollection

        ' Section titles and the grand total reach the report as single-value parameters, not as
        ' table rows.
        parameter.Add(New ReportParameter("RP_SummmaryData", FrmMigSummaryData.L_Title_SummaryData.Text))
        parameter.Add(New ReportParameter("RP_JobPrice", FrmMigSummaryData.L_Title_JobPrice.Text))
        parameter.Add(New ReportParameter("RP_Total", FrmMigSummaryData.L_Title_Total.Text))
        parameter.Add(New ReportParameter("RP_TotalPrice", FrmMigSummaryData.TB_TotalPrice.Text))
        parameter.Add(New ReportParameter("RP_TotalCurrency", FrmMigSummaryData.L_TotalCurrency.Text))

        ' NewDataTable1Row returns a row with the table's schema that stays detached until
        ' Rows.Add; the table gets exactly three rows, in this order: start, end, job count.
        summaryDataRow = SummaryData.DataTable1.NewDataTable1Row
        summaryDataRow.DC_Name = FrmMigSummaryData.L_StartTime.Text
        summaryDataRow.DC_Time = FrmMigSummaryData.TB_StartTime.Text
        summaryDataRow.DC_TimeMeasure = FrmMigSummaryData.L_StartTimeMeasure.Text
        summaryDataRow.DC_Date = FrmMigSummaryData.TB_StartDate.Text
        summaryDataRow.DC_DateMeasure = FrmMigSummaryData.L_StartDateMeasure.Text
        SummaryData.DataTable1.Rows.Add(summaryDataRow)

        summaryDataRow = SummaryData.DataTable1.NewDataTable1Row
        summaryDataRow.DC_Name = FrmMigSummaryData.L_EndTime.Text
        summaryDataRow.DC_Time = FrmMigSummaryData.TB_EndTime.Text
        summaryDataRow.DC_TimeMeasure = FrmMigSummaryData.L_EndTimeMeasure.Text
        summaryDataRow.DC_Date = FrmMigSummaryData.TB_EndDate.Text
        summaryDataRow.DC_DateMeasure = FrmMigSummaryData.L_EndDateMeasure.Text
        SummaryData.DataTable1.Rows.Add(summaryDataRow)

        ' The job-count row sets only name, value and unit; DC_Date and DC_DateMeasure stay at
        ' their column default, DBNull unless the dataset schema defines one.
        summaryDataRow = SummaryData.DataTable1.NewDataTable1Row
        summaryDataRow.DC_Name = FrmMigSummaryData.L_Jobs.Text
        summaryDataRow.DC_Time = FrmMigSummaryData.TB_Jobs.Text
        summaryDataRow.DC_TimeMeasure = FrmMigSummaryData.L_JobsMeasure.Text
        SummaryData.DataTable1.Rows.Add(summaryDataRow)

        ' Tables(0) is chosen by position, so this binding relies on DataTable1 being the first
        ' table in DS_SummaryData. The name "DataSet1" is what the report uses to find this table.
        Dim rptSummaryData As New ReportDataSource()
        rptSummaryData.Name = "DataSet1"
        rptSummaryData.Value = SummaryData.Tables(0)

        ' DataTable2 always gets four rows, named by the process, material, wire and gas labels.
        ' Each row's three data columns get the literal strings "1", "2" and "3", so these cells
        ' never change with the job data.
        jobPriceRow = SummaryData.DataTable2.NewDataTable2Row
        jobPriceRow.DC_Name = FrmMigSummaryData.L_Process.Text
        jobPriceRow.DataColumn1 = "1"
        jobPriceRow.DataColumn2 = "2"
        jobPriceRow.DataColumn3 = "3"
        SummaryData.DataTable2.Rows.Add(jobPriceRow)

        jobPriceRow = SummaryData.DataTable2.NewDataTable2Row
        jobPriceRow.DC_Name = FrmMigSummaryData.L_Material.Text
        jobPriceRow.DataColumn1 = "1"
        jobPriceRow.DataColumn2 = "2"
        jobPriceRow.DataColumn3 = "3"
        SummaryData.DataTable2.Rows.Add(jobPriceRow)

        jobPriceRow = SummaryData.DataTable2.NewDataTable2Row
        jobPriceRow.DC_Name = FrmMigSummaryData.L_Wire.Text
        jobPriceRow.DataColumn1 = "1"
        jobPriceRow.DataColumn2 = "2"
        jobPriceRow.DataColumn3 = "3"
        SummaryData.DataTable2.Rows.Add(jobPriceRow)

        jobPriceRow = SummaryData.DataTable2.NewDataTable2Row
        jobPriceRow.DC_Name = FrmMigSummaryData.L_Gas.Text
        jobPriceRow.DataColumn1 = "1"
        jobPriceRow.DataColumn2 = "2"
        jobPriceRow.DataColumn3 = "3"
        SummaryData.DataTable2.Rows.Add(jobPriceRow)

        ' Tables(1) is taken by position as DataTable2, and the report looks it up by the name
        ' "DataSet2".
        Dim rptJobPrice1 As New ReportDataSource()
        rptJobPrice1.Name = "DataSet2"
        rptJobPrice1.Value = SummaryData.Tables(1)

        ' DataTable3 gets one row per ticked check box, up to eight, in the order of the If
        ' blocks: energy, wire, gas, job time, break time, machine setup, wire coil change, gas
        ' change. If no box is ticked the table stays empty and the report receives a source with
        ' no rows. The same row variable is reused for every block, which works because each block
        ' starts with a new row before filling it.
        Dim rptJobPrice2Row As DS_SummaryData.DataTable3Row

        If FrmMigSummaryData.CB_Energy.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_EnergyName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_EnergyConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_EnergyMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_EnergyPrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_EnergyCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_Wire.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_WireName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_WireConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_WireMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_WirePrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_WireCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_Gas.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_GasName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_GasConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_GasMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_GasPrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_GasCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_JobTime.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_JobTimeName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_JobTimeConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_JobTimeMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_JobTimePrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_JobTimeCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_BreakTime.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_BreakTimeName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_BreakTimeConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_BreakTimeMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_BreakTimePrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_BreakTimeCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_MachineSetup.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_MachineSetupName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_MachineSetupConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_MachineSetupMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_MachineSetupPrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_MachineSetupCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_WireCoilChange.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_WireCoilChangeName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_WireCoilChangeConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_WireCoilChangeMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_WireCoilChangePrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_WireCoilChangeCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        If FrmMigSummaryData.CB_GasChange.Checked Then
            rptJobPrice2Row = SummaryData.DataTable3.NewDataTable3Row
            rptJobPrice2Row.DC_Name = FrmMigSummaryData.L_GasChangeName.Text
            rptJobPrice2Row.DC_Consumer = FrmMigSummaryData.TB_GasChangeConsumer.Text
            rptJobPrice2Row.DC_Measure = FrmMigSummaryData.L_GasChangeMeasure.Text
            rptJobPrice2Row.DC_Price = FrmMigSummaryData.TB_GasChangePrice.Text
            rptJobPrice2Row.DC_Currency = FrmMigSummaryData.L_GasChangeCurrency.Text
            SummaryData.DataTable3.Rows.Add(rptJobPrice2Row)
        End If

        ' Tables(2) is taken by position as DataTable3, and the report looks it up by the name
        ' "DataSet3".
        Dim rptJobPrice2 As New ReportDataSource()
        rptJobPrice2.Name = "DataSet3"
        rptJobPrice2.Value = SummaryData.Tables(2)

        ' Clearing first means a second call cannot leave earlier sources bound next to the new
        ' ones. The resource name is the namespace-qualified name of the RDLC compiled into the
        ' assembly.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.ReportEmbeddedResource = "WeldingDataManagement.RepSummaryDataMig.rdlc"

        ' Sources are matched to the report's datasets by their Name, so the order in which they
        ' are added does not affect binding.
        Me.ReportViewer1.LocalReport.DataSources.Add(rptSummaryData)
        Me.ReportViewer1.LocalReport.DataSources.Add(rptJobPrice1)
        Me.ReportViewer1.LocalReport.DataSources.Add(rptJobPrice2)


        ' Process, material and wire each get a caption parameter and six numbered slots filled
        ' from indexes 0 to 5 of the matching module array. Each array must therefore have at
        ' least six elements, or indexing throws before any parameter reaches the report.
        parameter.Add(New ReportParameter("RP_Process", FrmMigSummaryData.L_Process.Text))
        parameter.Add(New ReportParameter("RP_Process1", MIG_StrProcessCode(0)))
        parameter.Add(New ReportParameter("RP_Process2", MIG_StrProcessCode(1)))
        parameter.Add(New ReportParameter("RP_Process3", MIG_StrProcessCode(2)))
        parameter.Add(New ReportParameter("RP_Process4", MIG_StrProcessCode(3)))
        parameter.Add(New ReportParameter("RP_Process5", MIG_StrProcessCode(4)))
        parameter.Add(New ReportParameter("RP_Process6", MIG_StrProcessCode(5)))


        parameter.Add(New ReportParameter("RP_Material", FrmMigSummaryData.L_Material.Text))
        parameter.Add(New ReportParameter("RP_Material1", MIG_StrMaterialCode(0)))
        parameter.Add(New ReportParameter("RP_Material2", MIG_StrMaterialCode(1)))
        parameter.Add(New ReportParameter("RP_Material3", MIG_StrMaterialCode(2)))
        parameter.Add(New ReportParameter("RP_Material4", MIG_StrMaterialCode(3)))
        parameter.Add(New ReportParameter("RP_Material5", MIG_StrMaterialCode(4)))
        parameter.Add(New ReportParameter("RP_Material6", MIG_StrMaterialCode(5)))


        parameter.Add(New ReportParameter("RP_Wire", FrmMigSummaryData.L_Wire.Text))
        parameter.Add(New ReportParameter("RP_Wire1", MIG_StrWireCode(0)))
        parameter.Add(New ReportParameter("RP_Wire2", MIG_StrWireCode(1)))
        parameter.Add(New ReportParameter("RP_Wire3", MIG_StrWireCode(2)))
        parameter.Add(New ReportParameter("RP_Wire4", MIG_StrWireCode(3)))
        parameter.Add(New ReportParameter("RP_Wire5", MIG_StrWireCode(4)))
        parameter.Add(New ReportParameter("RP_Wire6", MIG_StrWireCode(5)))


        parameter.Add(New ReportParameter("RP_Gas", FrmMigSummaryData.L_Gas.Text))
        ' LSet pads or cuts the first firmware string to exactly six characters before it is
        ' compared with the six firmware constants. Or does not short-circuit, so all six
        ' comparisons always run. When the firmware matches one of them, the gas code is passed
        ' through unchanged. Otherwise a code of "2" is rewritten as "20" and any other code is
        ' passed through. Example: firmware outside the list with MIG_StrGasCode(0) = "2" gives
        ' RP_Gas1 = "20"; with "5" it gives "5" in either case.
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(0) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas1", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas1", MIG_StrGasCode(0)))
            End If
        Else
            If MIG_StrGasCode(0) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas1", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas1", MIG_StrGasCode(0)))
            End If
        End If

        ' Slot 2 applies the same firmware test and rewrite to MIG_StrGasCode(1). The firmware is
        ' always read from index 0, so every slot is judged by that single value.
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(1) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas2", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas2", MIG_StrGasCode(1)))
            End If
        Else
            If MIG_StrGasCode(1) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas2", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas2", MIG_StrGasCode(1)))
            End If
        End If

        ' Slot 3 repeats the rule for MIG_StrGasCode(2): "2" becomes "20" only when the firmware
        ' is outside the six listed constants.
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(2) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas3", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas3", MIG_StrGasCode(2)))
            End If
        Else
            If MIG_StrGasCode(2) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas3", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas3", MIG_StrGasCode(2)))
            End If
        End If

        ' Slot 4 repeats the rule for MIG_StrGasCode(3).
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(3) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas4", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas4", MIG_StrGasCode(3)))
            End If
        Else
            If MIG_StrGasCode(3) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas4", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas4", MIG_StrGasCode(3)))
            End If
        End If

        ' Slot 5 repeats the rule for MIG_StrGasCode(4).
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(4) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas5", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas5", MIG_StrGasCode(4)))
            End If
        Else
            If MIG_StrGasCode(4) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas5", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas5", MIG_StrGasCode(4)))
            End If
        End If

        ' Slot 6 repeats the rule for MIG_StrGasCode(5); like the other code arrays,
        ' MIG_StrGasCode needs six elements.
        If LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_230 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_330 Or LSet(MIG_StrFirmware(0), 6) = FW_ELECTROMIG_430 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_4040 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6030 Or LSet(MIG_StrFirmware(0), 6) = FW_INVERPULSE_6040 Then
            If MIG_StrGasCode(5) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas6", CStr(2)))
            Else
                parameter.Add(New ReportParameter("RP_Gas6", MIG_StrGasCode(5)))
            End If
        Else
            If MIG_StrGasCode(5) = CStr(2) Then
                parameter.Add(New ReportParameter("RP_Gas6", CStr(20)))
            Else
                parameter.Add(New ReportParameter("RP_Gas6", MIG_StrGasCode(5)))
            End If
        End If


        ' Average wire speed, current and voltage each get a caption and six numbered values,
        ' copied as text straight from the summary form's text boxes. An empty box yields an
        ' empty-string parameter, not a missing one.
        parameter.Add(New ReportParameter("RP_AvgWireSpeed", FrmMigSummaryData.L_AvgWireSpeed.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed1", FrmMigSummaryData.TB_AvgWireSpeed1.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed2", FrmMigSummaryData.TB_AvgWireSpeed2.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed3", FrmMigSummaryData.TB_AvgWireSpeed3.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed4", FrmMigSummaryData.TB_AvgWireSpeed4.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed5", FrmMigSummaryData.TB_AvgWireSpeed5.Text))
        parameter.Add(New ReportParameter("RP_AvgWireSpeed6", FrmMigSummaryData.TB_AvgWireSpeed6.Text))

        parameter.Add(New ReportParameter("RP_AvgCurrent", FrmMigSummaryData.L_AvgCurrent.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent1", FrmMigSummaryData.TB_AvgCurrent1.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent2", FrmMigSummaryData.TB_AvgCurrent2.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent3", FrmMigSummaryData.TB_AvgCurrent3.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent4", FrmMigSummaryData.TB_AvgCurrent4.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent5", FrmMigSummaryData.TB_AvgCurrent5.Text))
        parameter.Add(New ReportParameter("RP_AvgCurrent6", FrmMigSummaryData.TB_AvgCurrent6.Text))

        parameter.Add(New ReportParameter("RP_AvgVoltage", FrmMigSummaryData.L_AvgVoltage.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage1", FrmMigSummaryData.TB_AvgVoltage1.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage2", FrmMigSummaryData.TB_AvgVoltage2.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage3", FrmMigSummaryData.TB_AvgVoltage3.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage4", FrmMigSummaryData.TB_AvgVoltage4.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage5", FrmMigSummaryData.TB_AvgVoltage5.Text))
        parameter.Add(New ReportParameter("RP_AvgVoltage6", FrmMigSummaryData.TB_AvgVoltage6.Text))

        ' The measure type from MIG_SettingValue is converted to a string because report parameter
        ' values are passed as text here. RP_TYPE_MEASURE_LB is always the constant "1".
        parameter.Add(New ReportParameter("RP_TYPE_MEASURE", Convert.ToString(MIG_SettingValue.Type_Measure)))
        parameter.Add(New ReportParameter("RP_TYPE_MEASURE_LB", Convert.ToString(1)))

        ' This single call sends every collected parameter to the report. It comes after
        ' ReportEmbeddedResource is set so that the report definition holding these parameter
        ' declarations is already chosen.
        Me.ReportViewer1.LocalReport.SetParameters(parameter)
    End Sub

End Class
