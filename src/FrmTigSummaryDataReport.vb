' Builds a print-layout TIG summary report from text already shown on the FrmTigSummaryData form
' and from code arrays in MVariablesTig. The load handler first calls the create routine, then
' sets the viewer's display and zoom and refreshes it. The create routine copies control text into
' three tables of a new DS_SummaryData and binds them as DataSet1 to DataSet3 to an embedded RDLC.
' It then passes titles, totals and code lists as report parameters. It reads the other form's
' controls directly, so that form's controls must already hold the values to print.
Imports Microsoft.Reporting.WinForms

Partial Public Class FrmTigSummaryDataReport
    ''' <summary>
    ''' Order matters here: the report definition, data sources and parameters must all be set by
    ''' FrmSummaryDataReport_Create before the first RefreshReport renders anything.
    ''' </summary>
    Private Sub FrmSummaryDataReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FrmSummaryDataReport_Create()
        Me.ReportViewer1.RefreshReport()
        ' Print layout shows page boundaries as they will print. ZoomMode is set to Percent before
        ' ZoomPercent because the 75 percent value is only used in Percent mode.
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = ZoomMode.Percent
        Me.ReportViewer1.ZoomPercent = 75
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Every value is copied as a string from a control's Text property, so nothing is parsed or
    ''' validated here. The report receives exactly what the user sees on FrmTigSummaryData.
    ''' </summary>
    Private Sub FrmSummaryDataReport_Create()
        ' A fresh dataset is created on each call, so loading the form again does not carry rows
        ' over from an earlier run.
        Dim DS_SummaryData1 As New DS_SummaryData

        'Phan tham so dau vao report : Parameters
        '*******************************************************************
        Dim MyReportParameters As New ReportParameterCollection

        '******TABLE 1 ***********
        MyReportParameters.Add(New ReportParameter("RP_SummmaryData", FrmTigSummaryData.L_Title_SummaryData.Text)) 'Tittle
        ' Parameters are only collected here and are sent in a single SetParameters call at the
        ' end, after the report definition has been chosen. Each name must match a parameter
        ' declared in the RDLC.
        MyReportParameters.Add(New ReportParameter("RP_JobPrice", FrmTigSummaryData.L_Title_JobPrice.Text))       'Tittle 
        MyReportParameters.Add(New ReportParameter("RP_Total", FrmTigSummaryData.L_Title_Total.Text))             'Tittle 
        MyReportParameters.Add(New ReportParameter("RP_TotalPrice", FrmTigSummaryData.TB_TotalPrice.Text))        ' DataColumn 2,2 field GIA TIEN
        MyReportParameters.Add(New ReportParameter("RP_TotalCurrency", FrmTigSummaryData.L_TotalCurrency.Text))

        '******TABLE 2 ***********
        Dim drow As DS_SummaryData.DataTable1Row
        ' Start Time 
        drow = DS_SummaryData1.DataTable1.NewDataTable1Row()
        ' DataTable1 always gets exactly three rows in a fixed order: start, end, then jobs. Each
        ' row pairs a label with its value and unit text.
        drow.DC_Name = FrmTigSummaryData.L_StartTime.Text
        drow.DC_Time = FrmTigSummaryData.TB_StartTime.Text
        drow.DC_TimeMeasure = FrmTigSummaryData.L_StartTimeMeasure.Text
        drow.DC_Date = FrmTigSummaryData.TB_StartDate.Text
        drow.DC_DateMeasure = FrmTigSummaryData.L_StartDateMeasure.Text
        DS_SummaryData1.DataTable1.Rows.Add(drow)

        'End TIme 
        drow = DS_SummaryData1.DataTable1.NewDataTable1Row()
        drow.DC_Name = FrmTigSummaryData.L_EndTime.Text
        drow.DC_Time = FrmTigSummaryData.TB_EndTime.Text
        drow.DC_TimeMeasure = FrmTigSummaryData.L_EndTimeMeasure.Text
        drow.DC_Date = FrmTigSummaryData.TB_EndDate.Text
        drow.DC_DateMeasure = FrmTigSummaryData.L_EndDateMeasure.Text
        DS_SummaryData1.DataTable1.Rows.Add(drow)

        'Jobs
        drow = DS_SummaryData1.DataTable1.NewDataTable1Row()
        ' The jobs row has a count but no date, so DC_Date and DC_DateMeasure are left unassigned
        ' on this row.
        drow.DC_Name = FrmTigSummaryData.L_Jobs.Text
        drow.DC_Time = FrmTigSummaryData.TB_Jobs.Text
        drow.DC_TimeMeasure = FrmTigSummaryData.L_JobsMeasure.Text
        DS_SummaryData1.DataTable1.Rows.Add(drow)

        ' Add table 1 to report
        Dim DataTable1_Data As New ReportDataSource
        ' The data source name must equal the dataset name used inside the RDLC. Tables(0) relies
        ' on DataTable1 being the first table in DS_SummaryData.
        DataTable1_Data.Name = "DataSet1"
        DataTable1_Data.Value = DS_SummaryData1.Tables(0)
        '**************************************************************

        '******TABLE 2 ***********
        Dim drow2 As DS_SummaryData.DataTable2Row

        'Add row Process 
        drow2 = DS_SummaryData1.DataTable2.NewDataTable2Row()
        drow2.DC_Name = FrmTigSummaryData.L_Process.Text
        ' All three rows of DataTable2 carry the same fixed "1", "2" and "3" values. Only the
        ' label in DC_Name differs between them.
        drow2.DataColumn1 = "1"
        drow2.DataColumn2 = "2"
        drow2.DataColumn3 = "3"
        DS_SummaryData1.DataTable2.Rows.Add(drow2)

        'Add row WeldingType
        drow2 = DS_SummaryData1.DataTable2.NewDataTable2Row()
        drow2.DC_Name = FrmTigSummaryData.L_WeldingType.Text
        drow2.DataColumn1 = "1"
        drow2.DataColumn2 = "2"
        drow2.DataColumn3 = "3"
        DS_SummaryData1.DataTable2.Rows.Add(drow2)

        'Add row Waveform polarity
        '================================================================
        drow2 = DS_SummaryData1.DataTable2.NewDataTable2Row()
        drow2.DC_Name = FrmTigSummaryData.L_WaveformPolarity.Text
        drow2.DataColumn1 = "1"
        drow2.DataColumn2 = "2"
        drow2.DataColumn3 = "3"
        DS_SummaryData1.DataTable2.Rows.Add(drow2)
        '==================================================================

        'Add table 2 to report
        Dim DataTable2_Data As New ReportDataSource
        DataTable2_Data.Name = "DataSet2"
        DataTable2_Data.Value = DS_SummaryData1.Tables(1)


        '****************************************************************

        'TABLE 3 *********************************************************
        Dim drow3 As DS_SummaryData.DataTable3Row

        ' Table 3 rows are added only for checked boxes, so it can hold zero to five rows. The
        ' order is always energy, gas, job time, break time, machine setup. For example, if only
        ' Gas and BreakTime are checked, the table holds two rows: gas first, then break time.
        If FrmTigSummaryData.CB_Energy.Checked = True Then
            drow3 = DS_SummaryData1.DataTable3.NewDataTable3Row()
            drow3.DC_Name = FrmTigSummaryData.L_EnergyName.Text
            drow3.DC_Consumer = FrmTigSummaryData.TB_EnergyConsumer.Text
            drow3.DC_Measure = FrmTigSummaryData.L_EnergyMeasure.Text
            drow3.DC_Price = FrmTigSummaryData.TB_EnergyPrice.Text
            drow3.DC_Currency = FrmTigSummaryData.L_EnergyCurrency.Text
            DS_SummaryData1.DataTable3.Rows.Add(drow3)
        End If

        If FrmTigSummaryData.CB_Gas.Checked = True Then
            drow3 = DS_SummaryData1.DataTable3.NewDataTable3Row()
            drow3.DC_Name = FrmTigSummaryData.L_GasName.Text
            drow3.DC_Consumer = FrmTigSummaryData.TB_GasConsumer.Text
            drow3.DC_Measure = FrmTigSummaryData.L_GasMeasure.Text
            drow3.DC_Price = FrmTigSummaryData.TB_GasPrice.Text
            drow3.DC_Currency = FrmTigSummaryData.L_GasCurrency.Text
            DS_SummaryData1.DataTable3.Rows.Add(drow3)
        End If

        If FrmTigSummaryData.CB_JobTime.Checked = True Then
            drow3 = DS_SummaryData1.DataTable3.NewDataTable3Row()
            drow3.DC_Name = FrmTigSummaryData.L_JobTimeName.Text
            drow3.DC_Consumer = FrmTigSummaryData.TB_JobTimeConsumer.Text
            drow3.DC_Measure = FrmTigSummaryData.L_JobTimeMeasure.Text
            drow3.DC_Price = FrmTigSummaryData.TB_JobTimePrice.Text
            drow3.DC_Currency = FrmTigSummaryData.L_JobTimeCurrency.Text
            DS_SummaryData1.DataTable3.Rows.Add(drow3)
        End If

        If FrmTigSummaryData.CB_BreakTime.Checked = True Then
            drow3 = DS_SummaryData1.DataTable3.NewDataTable3Row()
            drow3.DC_Name = FrmTigSummaryData.L_BreakTimeName.Text
            drow3.DC_Consumer = FrmTigSummaryData.TB_BreakTimeConsumer.Text
            drow3.DC_Measure = FrmTigSummaryData.L_BreakTimeMeasure.Text
            drow3.DC_Price = FrmTigSummaryData.TB_BreakTimePrice.Text
            drow3.DC_Currency = FrmTigSummaryData.L_BreakTimeCurrency.Text
            DS_SummaryData1.DataTable3.Rows.Add(drow3)
        End If

        If FrmTigSummaryData.CB_MachineSetup.Checked = True Then
            drow3 = DS_SummaryData1.DataTable3.NewDataTable3Row()
            drow3.DC_Name = FrmTigSummaryData.L_MachineSetupName.Text
            drow3.DC_Consumer = FrmTigSummaryData.TB_MachineSetupConsumer.Text
            drow3.DC_Measure = FrmTigSummaryData.L_MachineSetupMeasure.Text
            drow3.DC_Price = FrmTigSummaryData.TB_MachineSetupPrice.Text
            drow3.DC_Currency = FrmTigSummaryData.L_MachineSetupCurrency.Text
            DS_SummaryData1.DataTable3.Rows.Add(drow3)
        End If

        'Add table 3 to report
        Dim DataTable3_Data As New ReportDataSource
        DataTable3_Data.Name = "DataSet3"
        ' Tables(2) relies on DataTable3 being the third table in the dataset, in the same way
        ' Tables(0) and Tables(1) are used above.
        DataTable3_Data.Value = DS_SummaryData1.Tables(2)
        '''''''''''''''''''''''''''''''

        Me.ReportViewer1.LocalReport.DataSources.Clear()

        ' Data sources are cleared before this report's three sources are added, so no source from
        ' an earlier definition stays bound. The resource name is the namespace-qualified name of
        ' the embedded RDLC.
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WeldingDataManagement.RepSummaryDataTig.rdlc"
        Me.ReportViewer1.LocalReport.DataSources.Add(DataTable1_Data)
        Me.ReportViewer1.LocalReport.DataSources.Add(DataTable2_Data)
        Me.ReportViewer1.LocalReport.DataSources.Add(DataTable3_Data)

        '******TABLE 2 ***********
        'Process
        MyReportParameters.Add(New ReportParameter("RP_Process", FrmTigSummaryData.L_Process.Text))
        ' Indexes 0 through 5 are read from each code array, so TIG_StrProcessCode and the two
        ' arrays below must each hold at least six entries. A shorter array raises an index
        ' exception.
        MyReportParameters.Add(New ReportParameter("RP_Process1", MVariablesTig.TIG_StrProcessCode(0)))
        MyReportParameters.Add(New ReportParameter("RP_Process2", MVariablesTig.TIG_StrProcessCode(1)))
        MyReportParameters.Add(New ReportParameter("RP_Process3", MVariablesTig.TIG_StrProcessCode(2)))
        MyReportParameters.Add(New ReportParameter("RP_Process4", MVariablesTig.TIG_StrProcessCode(3)))
        MyReportParameters.Add(New ReportParameter("RP_Process5", MVariablesTig.TIG_StrProcessCode(4)))
        MyReportParameters.Add(New ReportParameter("RP_Process6", MVariablesTig.TIG_StrProcessCode(5)))

        'WeldingType
        MyReportParameters.Add(New ReportParameter("RP_WeldingType", FrmTigSummaryData.L_WeldingType.Text))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType1", MVariablesTig.TIG_StrWeldingTypeCode(0)))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType2", MVariablesTig.TIG_StrWeldingTypeCode(1)))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType3", MVariablesTig.TIG_StrWeldingTypeCode(2)))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType4", MVariablesTig.TIG_StrWeldingTypeCode(3)))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType5", MVariablesTig.TIG_StrWeldingTypeCode(4)))
        MyReportParameters.Add(New ReportParameter("RP_WeldingType6", MVariablesTig.TIG_StrWeldingTypeCode(5)))

        'Waveform polarity
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity", FrmTigSummaryData.L_WaveformPolarity.Text))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity1", MVariablesTig.TIG_StrWaveformPolarityCode(0)))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity2", MVariablesTig.TIG_StrWaveformPolarityCode(1)))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity3", MVariablesTig.TIG_StrWaveformPolarityCode(2)))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity4", MVariablesTig.TIG_StrWaveformPolarityCode(3)))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity5", MVariablesTig.TIG_StrWaveformPolarityCode(4)))
        MyReportParameters.Add(New ReportParameter("RP_WaveformPolarity6", MVariablesTig.TIG_StrWaveformPolarityCode(5)))
        ' ReportParameter takes string values, so the measure setting is converted to a string.
        ' The report then reads it back as text.
        MyReportParameters.Add(New ReportParameter("RP_TYPE_MEASURE", Convert.ToString(MVariablesTig.TIG_SettingValue.Type_Measure)))
        ' This parameter is always the constant "1", whatever the measure setting above is.
        MyReportParameters.Add(New ReportParameter("RP_TYPE_MEASURE_LB", Convert.ToString(1)))
        ' Parameters are checked against the report definition set above, so a name missing from
        ' the RDLC makes this call fail. It must run after ReportEmbeddedResource is assigned.
        Me.ReportViewer1.LocalReport.SetParameters(MyReportParameters)

    End Sub
End Class
