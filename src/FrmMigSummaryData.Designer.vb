Partial Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMigSummaryData))
        Me.TB_EnergyConsumer = New System.Windows.Forms.TextBox()
        Me.TB_WireConsumer = New System.Windows.Forms.TextBox()
        Me.TB_GasConsumer = New System.Windows.Forms.TextBox()
        Me.TB_JobTimeConsumer = New System.Windows.Forms.TextBox()
        Me.TB_TotalPrice = New System.Windows.Forms.TextBox()
        Me.L_EnergyMeasure = New System.Windows.Forms.Label()
        Me.L_WireMeasure = New System.Windows.Forms.Label()
        Me.L_GasMeasure = New System.Windows.Forms.Label()
        Me.L_JobTimeMeasure = New System.Windows.Forms.Label()
        Me.L_Title_SummaryData = New System.Windows.Forms.Label()
        Me.L_EnergyName = New System.Windows.Forms.Label()
        Me.L_WireName = New System.Windows.Forms.Label()
        Me.L_GasName = New System.Windows.Forms.Label()
        Me.L_JobTimeName = New System.Windows.Forms.Label()
        Me.L_Title_Total = New System.Windows.Forms.Label()
        Me.BT_Back = New System.Windows.Forms.Button()
        Me.L_JobTimeCurrency = New System.Windows.Forms.Label()
        Me.L_GasCurrency = New System.Windows.Forms.Label()
        Me.L_WireCurrency = New System.Windows.Forms.Label()
        Me.L_EnergyCurrency = New System.Windows.Forms.Label()
        Me.TB_JobTimePrice = New System.Windows.Forms.TextBox()
        Me.TB_GasPrice = New System.Windows.Forms.TextBox()
        Me.TB_WirePrice = New System.Windows.Forms.TextBox()
        Me.TB_EnergyPrice = New System.Windows.Forms.TextBox()
        Me.L_TotalCurrency = New System.Windows.Forms.Label()
        Me.L_MachineSetupCurrency = New System.Windows.Forms.Label()
        Me.TB_MachineSetupPrice = New System.Windows.Forms.TextBox()
        Me.L_MachineSetupName = New System.Windows.Forms.Label()
        Me.L_MachineSetupMeasure = New System.Windows.Forms.Label()
        Me.TB_MachineSetupConsumer = New System.Windows.Forms.TextBox()
        Me.L_WireCoilChangeCurrency = New System.Windows.Forms.Label()
        Me.TB_WireCoilChangePrice = New System.Windows.Forms.TextBox()
        Me.L_WireCoilChangeName = New System.Windows.Forms.Label()
        Me.L_WireCoilChangeMeasure = New System.Windows.Forms.Label()
        Me.TB_WireCoilChangeConsumer = New System.Windows.Forms.TextBox()
        Me.L_GasChangeCurrency = New System.Windows.Forms.Label()
        Me.TB_GasChangePrice = New System.Windows.Forms.TextBox()
        Me.L_GasChangeName = New System.Windows.Forms.Label()
        Me.L_GasChangeMeasure = New System.Windows.Forms.Label()
        Me.TB_GasChangeConsumer = New System.Windows.Forms.TextBox()
        Me.L_Title_JobPrice = New System.Windows.Forms.Label()
        Me.L_StartTime = New System.Windows.Forms.Label()
        Me.L_Jobs = New System.Windows.Forms.Label()
        Me.L_EndTime = New System.Windows.Forms.Label()
        Me.L_Process = New System.Windows.Forms.Label()
        Me.L_Material = New System.Windows.Forms.Label()
        Me.L_Wire = New System.Windows.Forms.Label()
        Me.L_Gas = New System.Windows.Forms.Label()
        Me.TB_Jobs = New System.Windows.Forms.TextBox()
        Me.L_StartDateMeasure = New System.Windows.Forms.Label()
        Me.L_JobsMeasure = New System.Windows.Forms.Label()
        Me.L_EndDateMeasure = New System.Windows.Forms.Label()
        Me.PB_Process1 = New System.Windows.Forms.PictureBox()
        Me.PB_Process2 = New System.Windows.Forms.PictureBox()
        Me.PB_Process3 = New System.Windows.Forms.PictureBox()
        Me.PB_Process4 = New System.Windows.Forms.PictureBox()
        Me.PB_Process5 = New System.Windows.Forms.PictureBox()
        Me.PB_Material5 = New System.Windows.Forms.PictureBox()
        Me.PB_Material4 = New System.Windows.Forms.PictureBox()
        Me.PB_Material3 = New System.Windows.Forms.PictureBox()
        Me.PB_Material2 = New System.Windows.Forms.PictureBox()
        Me.PB_Material1 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire5 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire4 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire3 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire2 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire1 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas5 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas4 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas3 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas2 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas1 = New System.Windows.Forms.PictureBox()
        Me.PB_Process6 = New System.Windows.Forms.PictureBox()
        Me.PB_Material6 = New System.Windows.Forms.PictureBox()
        Me.PB_Wire6 = New System.Windows.Forms.PictureBox()
        Me.PB_Gas6 = New System.Windows.Forms.PictureBox()
        Me.TB_StartTime = New System.Windows.Forms.TextBox()
        Me.L_StartTimeMeasure = New System.Windows.Forms.Label()
        Me.L_EndTimeMeasure = New System.Windows.Forms.Label()
        Me.TB_EndTime = New System.Windows.Forms.TextBox()
        Me.CB_Energy = New System.Windows.Forms.CheckBox()
        Me.CB_Wire = New System.Windows.Forms.CheckBox()
        Me.CB_Gas = New System.Windows.Forms.CheckBox()
        Me.CB_JobTime = New System.Windows.Forms.CheckBox()
        Me.CB_MachineSetup = New System.Windows.Forms.CheckBox()
        Me.CB_WireCoilChange = New System.Windows.Forms.CheckBox()
        Me.CB_GasChange = New System.Windows.Forms.CheckBox()
        Me.CB_Total = New System.Windows.Forms.CheckBox()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.L_BreakTimeMeasure = New System.Windows.Forms.Label()
        Me.TB_BreakTimeConsumer = New System.Windows.Forms.TextBox()
        Me.L_BreakTimeName = New System.Windows.Forms.Label()
        Me.CB_BreakTime = New System.Windows.Forms.CheckBox()
        Me.L_BreakTimeCurrency = New System.Windows.Forms.Label()
        Me.TB_BreakTimePrice = New System.Windows.Forms.TextBox()
        Me.FD_Title = New System.Windows.Forms.FontDialog()
        Me.FD_Name = New System.Windows.Forms.FontDialog()
        Me.FD_MeasureCurrency = New System.Windows.Forms.FontDialog()
        Me.FD_ConsumerPrice = New System.Windows.Forms.FontDialog()
        Me.FD_Total = New System.Windows.Forms.FontDialog()
        Me.FD_TotalCurrency = New System.Windows.Forms.FontDialog()
        Me.TB_StartDate = New System.Windows.Forms.TextBox()
        Me.TB_EndDate = New System.Windows.Forms.TextBox()
        Me.L_AvgCurrent = New System.Windows.Forms.Label()
        Me.L_AvgVoltage = New System.Windows.Forms.Label()
        Me.TB_AvgWireSpeed1 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent1 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage1 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage2 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent2 = New System.Windows.Forms.TextBox()
        Me.TB_AvgWireSpeed2 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage3 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent3 = New System.Windows.Forms.TextBox()
        Me.TB_AvgWireSpeed3 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage4 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent4 = New System.Windows.Forms.TextBox()
        Me.TB_AvgWireSpeed4 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage5 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent5 = New System.Windows.Forms.TextBox()
        Me.TB_AvgWireSpeed5 = New System.Windows.Forms.TextBox()
        Me.TB_AvgVoltage6 = New System.Windows.Forms.TextBox()
        Me.TB_AvgCurrent6 = New System.Windows.Forms.TextBox()
        Me.TB_AvgWireSpeed6 = New System.Windows.Forms.TextBox()
        Me.L_AvgWireSpeed = New System.Windows.Forms.Label()
        CType(Me.PB_Process1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB_EnergyConsumer
        '
        Me.TB_EnergyConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EnergyConsumer.Location = New System.Drawing.Point(257, 448)
        Me.TB_EnergyConsumer.Name = "TB_EnergyConsumer"
        Me.TB_EnergyConsumer.ReadOnly = True
        Me.TB_EnergyConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_EnergyConsumer.TabIndex = 8
        Me.TB_EnergyConsumer.Text = "0"
        Me.TB_EnergyConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_WireConsumer
        '
        Me.TB_WireConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WireConsumer.Location = New System.Drawing.Point(257, 478)
        Me.TB_WireConsumer.Name = "TB_WireConsumer"
        Me.TB_WireConsumer.ReadOnly = True
        Me.TB_WireConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_WireConsumer.TabIndex = 10
        Me.TB_WireConsumer.Text = "0"
        Me.TB_WireConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_GasConsumer
        '
        Me.TB_GasConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasConsumer.Location = New System.Drawing.Point(257, 508)
        Me.TB_GasConsumer.Name = "TB_GasConsumer"
        Me.TB_GasConsumer.ReadOnly = True
        Me.TB_GasConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_GasConsumer.TabIndex = 12
        Me.TB_GasConsumer.Text = "0"
        Me.TB_GasConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_JobTimeConsumer
        '
        Me.TB_JobTimeConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_JobTimeConsumer.Location = New System.Drawing.Point(257, 538)
        Me.TB_JobTimeConsumer.Name = "TB_JobTimeConsumer"
        Me.TB_JobTimeConsumer.ReadOnly = True
        Me.TB_JobTimeConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_JobTimeConsumer.TabIndex = 14
        Me.TB_JobTimeConsumer.Text = "0"
        Me.TB_JobTimeConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_TotalPrice
        '
        Me.TB_TotalPrice.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_TotalPrice.Location = New System.Drawing.Point(383, 693)
        Me.TB_TotalPrice.Name = "TB_TotalPrice"
        Me.TB_TotalPrice.ReadOnly = True
        Me.TB_TotalPrice.Size = New System.Drawing.Size(230, 37)
        Me.TB_TotalPrice.TabIndex = 24
        Me.TB_TotalPrice.Text = "0"
        Me.TB_TotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_EnergyMeasure
        '
        Me.L_EnergyMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EnergyMeasure.Location = New System.Drawing.Point(362, 448)
        Me.L_EnergyMeasure.Name = "L_EnergyMeasure"
        Me.L_EnergyMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_EnergyMeasure.TabIndex = 0
        Me.L_EnergyMeasure.Text = "[kWh]"
        Me.L_EnergyMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_WireMeasure
        '
        Me.L_WireMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireMeasure.Location = New System.Drawing.Point(362, 478)
        Me.L_WireMeasure.Name = "L_WireMeasure"
        Me.L_WireMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_WireMeasure.TabIndex = 0
        Me.L_WireMeasure.Text = "[kg]"
        Me.L_WireMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_GasMeasure
        '
        Me.L_GasMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasMeasure.Location = New System.Drawing.Point(362, 508)
        Me.L_GasMeasure.Name = "L_GasMeasure"
        Me.L_GasMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_GasMeasure.TabIndex = 0
        Me.L_GasMeasure.Text = "[l]"
        Me.L_GasMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_JobTimeMeasure
        '
        Me.L_JobTimeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobTimeMeasure.Location = New System.Drawing.Point(362, 538)
        Me.L_JobTimeMeasure.Name = "L_JobTimeMeasure"
        Me.L_JobTimeMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_JobTimeMeasure.TabIndex = 0
        Me.L_JobTimeMeasure.Text = "[hh:mm:ss]"
        Me.L_JobTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Title_SummaryData
        '
        Me.L_Title_SummaryData.BackColor = System.Drawing.Color.Gray
        Me.L_Title_SummaryData.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Title_SummaryData.ForeColor = System.Drawing.Color.White
        Me.L_Title_SummaryData.Location = New System.Drawing.Point(47, 10)
        Me.L_Title_SummaryData.Name = "L_Title_SummaryData"
        Me.L_Title_SummaryData.Size = New System.Drawing.Size(636, 37)
        Me.L_Title_SummaryData.TabIndex = 0
        Me.L_Title_SummaryData.Text = "Summary Data"
        Me.L_Title_SummaryData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_EnergyName
        '
        Me.L_EnergyName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EnergyName.Location = New System.Drawing.Point(47, 448)
        Me.L_EnergyName.Name = "L_EnergyName"
        Me.L_EnergyName.Size = New System.Drawing.Size(210, 27)
        Me.L_EnergyName.TabIndex = 0
        Me.L_EnergyName.Text = "Energy"
        Me.L_EnergyName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_WireName
        '
        Me.L_WireName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireName.Location = New System.Drawing.Point(47, 478)
        Me.L_WireName.Name = "L_WireName"
        Me.L_WireName.Size = New System.Drawing.Size(210, 27)
        Me.L_WireName.TabIndex = 0
        Me.L_WireName.Text = "Wire"
        Me.L_WireName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_GasName
        '
        Me.L_GasName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasName.Location = New System.Drawing.Point(47, 508)
        Me.L_GasName.Name = "L_GasName"
        Me.L_GasName.Size = New System.Drawing.Size(210, 27)
        Me.L_GasName.TabIndex = 0
        Me.L_GasName.Text = "Gas"
        Me.L_GasName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_JobTimeName
        '
        Me.L_JobTimeName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobTimeName.Location = New System.Drawing.Point(47, 538)
        Me.L_JobTimeName.Name = "L_JobTimeName"
        Me.L_JobTimeName.Size = New System.Drawing.Size(210, 27)
        Me.L_JobTimeName.TabIndex = 0
        Me.L_JobTimeName.Text = "Job Time"
        Me.L_JobTimeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Title_Total
        '
        Me.L_Title_Total.BackColor = System.Drawing.Color.Gray
        Me.L_Title_Total.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Title_Total.ForeColor = System.Drawing.Color.White
        Me.L_Title_Total.Location = New System.Drawing.Point(47, 693)
        Me.L_Title_Total.Name = "L_Title_Total"
        Me.L_Title_Total.Size = New System.Drawing.Size(315, 37)
        Me.L_Title_Total.TabIndex = 0
        Me.L_Title_Total.Text = "Total:"
        Me.L_Title_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_Back
        '
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Image = My.Resources.Resources.BACK
        Me.BT_Back.Location = New System.Drawing.Point(151, 743)
        Me.BT_Back.Name = "BT_Back"
        Me.BT_Back.Size = New System.Drawing.Size(157, 40)
        Me.BT_Back.TabIndex = 1
        Me.BT_Back.Text = "BACK"
        Me.BT_Back.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Back.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BT_Back.UseVisualStyleBackColor = True
        '
        'L_JobTimeCurrency
        '
        Me.L_JobTimeCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobTimeCurrency.Location = New System.Drawing.Point(621, 538)
        Me.L_JobTimeCurrency.Name = "L_JobTimeCurrency"
        Me.L_JobTimeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_JobTimeCurrency.TabIndex = 0
        Me.L_JobTimeCurrency.Text = "€"
        Me.L_JobTimeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_GasCurrency
        '
        Me.L_GasCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasCurrency.Location = New System.Drawing.Point(621, 508)
        Me.L_GasCurrency.Name = "L_GasCurrency"
        Me.L_GasCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_GasCurrency.TabIndex = 0
        Me.L_GasCurrency.Text = "€"
        Me.L_GasCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_WireCurrency
        '
        Me.L_WireCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireCurrency.Location = New System.Drawing.Point(621, 478)
        Me.L_WireCurrency.Name = "L_WireCurrency"
        Me.L_WireCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_WireCurrency.TabIndex = 0
        Me.L_WireCurrency.Text = "€"
        Me.L_WireCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_EnergyCurrency
        '
        Me.L_EnergyCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EnergyCurrency.Location = New System.Drawing.Point(621, 448)
        Me.L_EnergyCurrency.Name = "L_EnergyCurrency"
        Me.L_EnergyCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_EnergyCurrency.TabIndex = 0
        Me.L_EnergyCurrency.Text = "€"
        Me.L_EnergyCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_JobTimePrice
        '
        Me.TB_JobTimePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_JobTimePrice.Location = New System.Drawing.Point(507, 538)
        Me.TB_JobTimePrice.Name = "TB_JobTimePrice"
        Me.TB_JobTimePrice.ReadOnly = True
        Me.TB_JobTimePrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_JobTimePrice.TabIndex = 15
        Me.TB_JobTimePrice.Text = "0"
        Me.TB_JobTimePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_GasPrice
        '
        Me.TB_GasPrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasPrice.Location = New System.Drawing.Point(507, 508)
        Me.TB_GasPrice.Name = "TB_GasPrice"
        Me.TB_GasPrice.ReadOnly = True
        Me.TB_GasPrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_GasPrice.TabIndex = 13
        Me.TB_GasPrice.Text = "0"
        Me.TB_GasPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_WirePrice
        '
        Me.TB_WirePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WirePrice.Location = New System.Drawing.Point(507, 478)
        Me.TB_WirePrice.Name = "TB_WirePrice"
        Me.TB_WirePrice.ReadOnly = True
        Me.TB_WirePrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_WirePrice.TabIndex = 11
        Me.TB_WirePrice.Text = "0"
        Me.TB_WirePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_EnergyPrice
        '
        Me.TB_EnergyPrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EnergyPrice.Location = New System.Drawing.Point(507, 448)
        Me.TB_EnergyPrice.Name = "TB_EnergyPrice"
        Me.TB_EnergyPrice.ReadOnly = True
        Me.TB_EnergyPrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_EnergyPrice.TabIndex = 9
        Me.TB_EnergyPrice.Text = "0"
        Me.TB_EnergyPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_TotalCurrency
        '
        Me.L_TotalCurrency.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TotalCurrency.Location = New System.Drawing.Point(616, 693)
        Me.L_TotalCurrency.Name = "L_TotalCurrency"
        Me.L_TotalCurrency.Size = New System.Drawing.Size(29, 37)
        Me.L_TotalCurrency.TabIndex = 0
        Me.L_TotalCurrency.Text = "€"
        Me.L_TotalCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_MachineSetupCurrency
        '
        Me.L_MachineSetupCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetupCurrency.Location = New System.Drawing.Point(621, 598)
        Me.L_MachineSetupCurrency.Name = "L_MachineSetupCurrency"
        Me.L_MachineSetupCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_MachineSetupCurrency.TabIndex = 11
        Me.L_MachineSetupCurrency.Text = "€"
        Me.L_MachineSetupCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_MachineSetupPrice
        '
        Me.TB_MachineSetupPrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetupPrice.Location = New System.Drawing.Point(507, 598)
        Me.TB_MachineSetupPrice.Name = "TB_MachineSetupPrice"
        Me.TB_MachineSetupPrice.ReadOnly = True
        Me.TB_MachineSetupPrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_MachineSetupPrice.TabIndex = 19
        Me.TB_MachineSetupPrice.Text = "0"
        Me.TB_MachineSetupPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_MachineSetupName
        '
        Me.L_MachineSetupName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetupName.Location = New System.Drawing.Point(47, 598)
        Me.L_MachineSetupName.Name = "L_MachineSetupName"
        Me.L_MachineSetupName.Size = New System.Drawing.Size(210, 27)
        Me.L_MachineSetupName.TabIndex = 12
        Me.L_MachineSetupName.Text = "Machine Setup"
        Me.L_MachineSetupName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MachineSetupMeasure
        '
        Me.L_MachineSetupMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetupMeasure.Location = New System.Drawing.Point(362, 598)
        Me.L_MachineSetupMeasure.Name = "L_MachineSetupMeasure"
        Me.L_MachineSetupMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_MachineSetupMeasure.TabIndex = 13
        Me.L_MachineSetupMeasure.Text = "[hh:mm:ss]"
        Me.L_MachineSetupMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_MachineSetupConsumer
        '
        Me.TB_MachineSetupConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetupConsumer.Location = New System.Drawing.Point(257, 598)
        Me.TB_MachineSetupConsumer.Name = "TB_MachineSetupConsumer"
        Me.TB_MachineSetupConsumer.ReadOnly = True
        Me.TB_MachineSetupConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_MachineSetupConsumer.TabIndex = 18
        Me.TB_MachineSetupConsumer.Text = "0"
        Me.TB_MachineSetupConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_WireCoilChangeCurrency
        '
        Me.L_WireCoilChangeCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireCoilChangeCurrency.Location = New System.Drawing.Point(622, 628)
        Me.L_WireCoilChangeCurrency.Name = "L_WireCoilChangeCurrency"
        Me.L_WireCoilChangeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_WireCoilChangeCurrency.TabIndex = 16
        Me.L_WireCoilChangeCurrency.Text = "€"
        Me.L_WireCoilChangeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_WireCoilChangePrice
        '
        Me.TB_WireCoilChangePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WireCoilChangePrice.Location = New System.Drawing.Point(508, 628)
        Me.TB_WireCoilChangePrice.Name = "TB_WireCoilChangePrice"
        Me.TB_WireCoilChangePrice.ReadOnly = True
        Me.TB_WireCoilChangePrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_WireCoilChangePrice.TabIndex = 21
        Me.TB_WireCoilChangePrice.Text = "0"
        Me.TB_WireCoilChangePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_WireCoilChangeName
        '
        Me.L_WireCoilChangeName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireCoilChangeName.Location = New System.Drawing.Point(47, 628)
        Me.L_WireCoilChangeName.Name = "L_WireCoilChangeName"
        Me.L_WireCoilChangeName.Size = New System.Drawing.Size(210, 27)
        Me.L_WireCoilChangeName.TabIndex = 17
        Me.L_WireCoilChangeName.Text = "Wire Coil Change"
        Me.L_WireCoilChangeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_WireCoilChangeMeasure
        '
        Me.L_WireCoilChangeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WireCoilChangeMeasure.Location = New System.Drawing.Point(363, 628)
        Me.L_WireCoilChangeMeasure.Name = "L_WireCoilChangeMeasure"
        Me.L_WireCoilChangeMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_WireCoilChangeMeasure.TabIndex = 18
        Me.L_WireCoilChangeMeasure.Text = "[hh:mm:ss]"
        Me.L_WireCoilChangeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_WireCoilChangeConsumer
        '
        Me.TB_WireCoilChangeConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_WireCoilChangeConsumer.Location = New System.Drawing.Point(258, 628)
        Me.TB_WireCoilChangeConsumer.Name = "TB_WireCoilChangeConsumer"
        Me.TB_WireCoilChangeConsumer.ReadOnly = True
        Me.TB_WireCoilChangeConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_WireCoilChangeConsumer.TabIndex = 20
        Me.TB_WireCoilChangeConsumer.Text = "0"
        Me.TB_WireCoilChangeConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_GasChangeCurrency
        '
        Me.L_GasChangeCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasChangeCurrency.Location = New System.Drawing.Point(622, 658)
        Me.L_GasChangeCurrency.Name = "L_GasChangeCurrency"
        Me.L_GasChangeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_GasChangeCurrency.TabIndex = 21
        Me.L_GasChangeCurrency.Text = "€"
        Me.L_GasChangeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_GasChangePrice
        '
        Me.TB_GasChangePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasChangePrice.Location = New System.Drawing.Point(508, 658)
        Me.TB_GasChangePrice.Name = "TB_GasChangePrice"
        Me.TB_GasChangePrice.ReadOnly = True
        Me.TB_GasChangePrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_GasChangePrice.TabIndex = 23
        Me.TB_GasChangePrice.Text = "0"
        Me.TB_GasChangePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_GasChangeName
        '
        Me.L_GasChangeName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasChangeName.Location = New System.Drawing.Point(47, 658)
        Me.L_GasChangeName.Name = "L_GasChangeName"
        Me.L_GasChangeName.Size = New System.Drawing.Size(210, 27)
        Me.L_GasChangeName.TabIndex = 22
        Me.L_GasChangeName.Text = "Gas Change"
        Me.L_GasChangeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_GasChangeMeasure
        '
        Me.L_GasChangeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasChangeMeasure.Location = New System.Drawing.Point(363, 658)
        Me.L_GasChangeMeasure.Name = "L_GasChangeMeasure"
        Me.L_GasChangeMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_GasChangeMeasure.TabIndex = 23
        Me.L_GasChangeMeasure.Text = "[hh:mm:ss]"
        Me.L_GasChangeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_GasChangeConsumer
        '
        Me.TB_GasChangeConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasChangeConsumer.Location = New System.Drawing.Point(258, 658)
        Me.TB_GasChangeConsumer.Name = "TB_GasChangeConsumer"
        Me.TB_GasChangeConsumer.ReadOnly = True
        Me.TB_GasChangeConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_GasChangeConsumer.TabIndex = 22
        Me.TB_GasChangeConsumer.Text = "0"
        Me.TB_GasChangeConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_Title_JobPrice
        '
        Me.L_Title_JobPrice.BackColor = System.Drawing.Color.Gray
        Me.L_Title_JobPrice.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Title_JobPrice.ForeColor = System.Drawing.Color.White
        Me.L_Title_JobPrice.Location = New System.Drawing.Point(47, 398)
        Me.L_Title_JobPrice.Name = "L_Title_JobPrice"
        Me.L_Title_JobPrice.Size = New System.Drawing.Size(636, 37)
        Me.L_Title_JobPrice.TabIndex = 0
        Me.L_Title_JobPrice.Text = "Job Price"
        Me.L_Title_JobPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StartTime
        '
        Me.L_StartTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StartTime.Location = New System.Drawing.Point(47, 60)
        Me.L_StartTime.Name = "L_StartTime"
        Me.L_StartTime.Size = New System.Drawing.Size(210, 27)
        Me.L_StartTime.TabIndex = 0
        Me.L_StartTime.Text = "Start Time"
        Me.L_StartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Jobs
        '
        Me.L_Jobs.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Jobs.Location = New System.Drawing.Point(47, 120)
        Me.L_Jobs.Name = "L_Jobs"
        Me.L_Jobs.Size = New System.Drawing.Size(210, 27)
        Me.L_Jobs.TabIndex = 0
        Me.L_Jobs.Text = "Jobs"
        Me.L_Jobs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_EndTime
        '
        Me.L_EndTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EndTime.Location = New System.Drawing.Point(47, 90)
        Me.L_EndTime.Name = "L_EndTime"
        Me.L_EndTime.Size = New System.Drawing.Size(210, 27)
        Me.L_EndTime.TabIndex = 0
        Me.L_EndTime.Text = "End Time"
        Me.L_EndTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Process
        '
        Me.L_Process.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Process.Location = New System.Drawing.Point(47, 150)
        Me.L_Process.Name = "L_Process"
        Me.L_Process.Size = New System.Drawing.Size(210, 30)
        Me.L_Process.TabIndex = 0
        Me.L_Process.Text = "Process"
        Me.L_Process.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Material
        '
        Me.L_Material.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Material.Location = New System.Drawing.Point(47, 185)
        Me.L_Material.Name = "L_Material"
        Me.L_Material.Size = New System.Drawing.Size(210, 30)
        Me.L_Material.TabIndex = 0
        Me.L_Material.Text = "Material"
        Me.L_Material.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Wire
        '
        Me.L_Wire.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Wire.Location = New System.Drawing.Point(47, 220)
        Me.L_Wire.Name = "L_Wire"
        Me.L_Wire.Size = New System.Drawing.Size(210, 30)
        Me.L_Wire.TabIndex = 0
        Me.L_Wire.Text = "Wire"
        Me.L_Wire.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Gas
        '
        Me.L_Gas.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Gas.Location = New System.Drawing.Point(47, 255)
        Me.L_Gas.Name = "L_Gas"
        Me.L_Gas.Size = New System.Drawing.Size(210, 30)
        Me.L_Gas.TabIndex = 0
        Me.L_Gas.Text = "Gas"
        Me.L_Gas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_Jobs
        '
        Me.TB_Jobs.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Jobs.Location = New System.Drawing.Point(257, 120)
        Me.TB_Jobs.Name = "TB_Jobs"
        Me.TB_Jobs.ReadOnly = True
        Me.TB_Jobs.Size = New System.Drawing.Size(93, 27)
        Me.TB_Jobs.TabIndex = 6
        Me.TB_Jobs.Text = "0"
        Me.TB_Jobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_StartDateMeasure
        '
        Me.L_StartDateMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StartDateMeasure.Location = New System.Drawing.Point(566, 60)
        Me.L_StartDateMeasure.Name = "L_StartDateMeasure"
        Me.L_StartDateMeasure.Size = New System.Drawing.Size(122, 27)
        Me.L_StartDateMeasure.TabIndex = 0
        Me.L_StartDateMeasure.Text = "[yyyy-mm-dd]"
        Me.L_StartDateMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_JobsMeasure
        '
        Me.L_JobsMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobsMeasure.Location = New System.Drawing.Point(350, 122)
        Me.L_JobsMeasure.Name = "L_JobsMeasure"
        Me.L_JobsMeasure.Size = New System.Drawing.Size(99, 27)
        Me.L_JobsMeasure.TabIndex = 0
        Me.L_JobsMeasure.Text = "n°"
        Me.L_JobsMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_EndDateMeasure
        '
        Me.L_EndDateMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EndDateMeasure.Location = New System.Drawing.Point(566, 90)
        Me.L_EndDateMeasure.Name = "L_EndDateMeasure"
        Me.L_EndDateMeasure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_EndDateMeasure.Size = New System.Drawing.Size(122, 27)
        Me.L_EndDateMeasure.TabIndex = 0
        Me.L_EndDateMeasure.Text = "[yyyy-mm-dd]"
        Me.L_EndDateMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PB_Process1
        '
        Me.PB_Process1.Location = New System.Drawing.Point(259, 150)
        Me.PB_Process1.Name = "PB_Process1"
        Me.PB_Process1.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process1.TabIndex = 40
        Me.PB_Process1.TabStop = False
        '
        'PB_Process2
        '
        Me.PB_Process2.Location = New System.Drawing.Point(331, 150)
        Me.PB_Process2.Name = "PB_Process2"
        Me.PB_Process2.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process2.TabIndex = 41
        Me.PB_Process2.TabStop = False
        '
        'PB_Process3
        '
        Me.PB_Process3.Location = New System.Drawing.Point(403, 150)
        Me.PB_Process3.Name = "PB_Process3"
        Me.PB_Process3.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process3.TabIndex = 42
        Me.PB_Process3.TabStop = False
        '
        'PB_Process4
        '
        Me.PB_Process4.Location = New System.Drawing.Point(476, 150)
        Me.PB_Process4.Name = "PB_Process4"
        Me.PB_Process4.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process4.TabIndex = 43
        Me.PB_Process4.TabStop = False
        '
        'PB_Process5
        '
        Me.PB_Process5.Location = New System.Drawing.Point(548, 150)
        Me.PB_Process5.Name = "PB_Process5"
        Me.PB_Process5.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process5.TabIndex = 44
        Me.PB_Process5.TabStop = False
        '
        'PB_Material5
        '
        Me.PB_Material5.Location = New System.Drawing.Point(548, 185)
        Me.PB_Material5.Name = "PB_Material5"
        Me.PB_Material5.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material5.TabIndex = 49
        Me.PB_Material5.TabStop = False
        '
        'PB_Material4
        '
        Me.PB_Material4.Location = New System.Drawing.Point(476, 185)
        Me.PB_Material4.Name = "PB_Material4"
        Me.PB_Material4.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material4.TabIndex = 48
        Me.PB_Material4.TabStop = False
        '
        'PB_Material3
        '
        Me.PB_Material3.Location = New System.Drawing.Point(403, 185)
        Me.PB_Material3.Name = "PB_Material3"
        Me.PB_Material3.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material3.TabIndex = 47
        Me.PB_Material3.TabStop = False
        '
        'PB_Material2
        '
        Me.PB_Material2.Location = New System.Drawing.Point(331, 185)
        Me.PB_Material2.Name = "PB_Material2"
        Me.PB_Material2.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material2.TabIndex = 46
        Me.PB_Material2.TabStop = False
        '
        'PB_Material1
        '
        Me.PB_Material1.Location = New System.Drawing.Point(259, 185)
        Me.PB_Material1.Name = "PB_Material1"
        Me.PB_Material1.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material1.TabIndex = 45
        Me.PB_Material1.TabStop = False
        '
        'PB_Wire5
        '
        Me.PB_Wire5.Location = New System.Drawing.Point(548, 220)
        Me.PB_Wire5.Name = "PB_Wire5"
        Me.PB_Wire5.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire5.TabIndex = 54
        Me.PB_Wire5.TabStop = False
        '
        'PB_Wire4
        '
        Me.PB_Wire4.Location = New System.Drawing.Point(476, 220)
        Me.PB_Wire4.Name = "PB_Wire4"
        Me.PB_Wire4.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire4.TabIndex = 53
        Me.PB_Wire4.TabStop = False
        '
        'PB_Wire3
        '
        Me.PB_Wire3.Location = New System.Drawing.Point(403, 220)
        Me.PB_Wire3.Name = "PB_Wire3"
        Me.PB_Wire3.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire3.TabIndex = 52
        Me.PB_Wire3.TabStop = False
        '
        'PB_Wire2
        '
        Me.PB_Wire2.Location = New System.Drawing.Point(331, 220)
        Me.PB_Wire2.Name = "PB_Wire2"
        Me.PB_Wire2.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire2.TabIndex = 51
        Me.PB_Wire2.TabStop = False
        '
        'PB_Wire1
        '
        Me.PB_Wire1.Location = New System.Drawing.Point(259, 220)
        Me.PB_Wire1.Name = "PB_Wire1"
        Me.PB_Wire1.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire1.TabIndex = 50
        Me.PB_Wire1.TabStop = False
        '
        'PB_Gas5
        '
        Me.PB_Gas5.Location = New System.Drawing.Point(548, 255)
        Me.PB_Gas5.Name = "PB_Gas5"
        Me.PB_Gas5.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas5.TabIndex = 59
        Me.PB_Gas5.TabStop = False
        '
        'PB_Gas4
        '
        Me.PB_Gas4.Location = New System.Drawing.Point(476, 255)
        Me.PB_Gas4.Name = "PB_Gas4"
        Me.PB_Gas4.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas4.TabIndex = 58
        Me.PB_Gas4.TabStop = False
        '
        'PB_Gas3
        '
        Me.PB_Gas3.Location = New System.Drawing.Point(403, 255)
        Me.PB_Gas3.Name = "PB_Gas3"
        Me.PB_Gas3.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas3.TabIndex = 57
        Me.PB_Gas3.TabStop = False
        '
        'PB_Gas2
        '
        Me.PB_Gas2.Location = New System.Drawing.Point(331, 255)
        Me.PB_Gas2.Name = "PB_Gas2"
        Me.PB_Gas2.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas2.TabIndex = 56
        Me.PB_Gas2.TabStop = False
        '
        'PB_Gas1
        '
        Me.PB_Gas1.Location = New System.Drawing.Point(259, 255)
        Me.PB_Gas1.Name = "PB_Gas1"
        Me.PB_Gas1.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas1.TabIndex = 55
        Me.PB_Gas1.TabStop = False
        '
        'PB_Process6
        '
        Me.PB_Process6.Location = New System.Drawing.Point(620, 150)
        Me.PB_Process6.Name = "PB_Process6"
        Me.PB_Process6.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process6.TabIndex = 60
        Me.PB_Process6.TabStop = False
        '
        'PB_Material6
        '
        Me.PB_Material6.Location = New System.Drawing.Point(620, 185)
        Me.PB_Material6.Name = "PB_Material6"
        Me.PB_Material6.Size = New System.Drawing.Size(64, 30)
        Me.PB_Material6.TabIndex = 61
        Me.PB_Material6.TabStop = False
        '
        'PB_Wire6
        '
        Me.PB_Wire6.Location = New System.Drawing.Point(620, 221)
        Me.PB_Wire6.Name = "PB_Wire6"
        Me.PB_Wire6.Size = New System.Drawing.Size(64, 30)
        Me.PB_Wire6.TabIndex = 62
        Me.PB_Wire6.TabStop = False
        '
        'PB_Gas6
        '
        Me.PB_Gas6.Location = New System.Drawing.Point(620, 255)
        Me.PB_Gas6.Name = "PB_Gas6"
        Me.PB_Gas6.Size = New System.Drawing.Size(64, 30)
        Me.PB_Gas6.TabIndex = 63
        Me.PB_Gas6.TabStop = False
        '
        'TB_StartTime
        '
        Me.TB_StartTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_StartTime.Location = New System.Drawing.Point(257, 60)
        Me.TB_StartTime.Name = "TB_StartTime"
        Me.TB_StartTime.ReadOnly = True
        Me.TB_StartTime.Size = New System.Drawing.Size(93, 27)
        Me.TB_StartTime.TabIndex = 3
        Me.TB_StartTime.Text = "0"
        Me.TB_StartTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_StartTimeMeasure
        '
        Me.L_StartTimeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StartTimeMeasure.Location = New System.Drawing.Point(350, 60)
        Me.L_StartTimeMeasure.Name = "L_StartTimeMeasure"
        Me.L_StartTimeMeasure.Size = New System.Drawing.Size(99, 27)
        Me.L_StartTimeMeasure.TabIndex = 0
        Me.L_StartTimeMeasure.Text = "[hh:mm:ss]"
        Me.L_StartTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_EndTimeMeasure
        '
        Me.L_EndTimeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EndTimeMeasure.Location = New System.Drawing.Point(350, 90)
        Me.L_EndTimeMeasure.Name = "L_EndTimeMeasure"
        Me.L_EndTimeMeasure.Size = New System.Drawing.Size(99, 27)
        Me.L_EndTimeMeasure.TabIndex = 0
        Me.L_EndTimeMeasure.Text = "[hh:mm:ss]"
        Me.L_EndTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_EndTime
        '
        Me.TB_EndTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EndTime.Location = New System.Drawing.Point(257, 90)
        Me.TB_EndTime.Name = "TB_EndTime"
        Me.TB_EndTime.ReadOnly = True
        Me.TB_EndTime.Size = New System.Drawing.Size(93, 27)
        Me.TB_EndTime.TabIndex = 5
        Me.TB_EndTime.Text = "0"
        Me.TB_EndTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_Energy
        '
        Me.CB_Energy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Energy.Location = New System.Drawing.Point(659, 448)
        Me.CB_Energy.Name = "CB_Energy"
        Me.CB_Energy.Size = New System.Drawing.Size(15, 27)
        Me.CB_Energy.TabIndex = 25
        Me.CB_Energy.UseVisualStyleBackColor = True
        '
        'CB_Wire
        '
        Me.CB_Wire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Wire.Location = New System.Drawing.Point(659, 478)
        Me.CB_Wire.Name = "CB_Wire"
        Me.CB_Wire.Size = New System.Drawing.Size(15, 27)
        Me.CB_Wire.TabIndex = 26
        Me.CB_Wire.UseVisualStyleBackColor = True
        '
        'CB_Gas
        '
        Me.CB_Gas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Gas.Location = New System.Drawing.Point(659, 508)
        Me.CB_Gas.Name = "CB_Gas"
        Me.CB_Gas.Size = New System.Drawing.Size(15, 27)
        Me.CB_Gas.TabIndex = 27
        Me.CB_Gas.UseVisualStyleBackColor = True
        '
        'CB_JobTime
        '
        Me.CB_JobTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_JobTime.Location = New System.Drawing.Point(659, 538)
        Me.CB_JobTime.Name = "CB_JobTime"
        Me.CB_JobTime.Size = New System.Drawing.Size(15, 27)
        Me.CB_JobTime.TabIndex = 28
        Me.CB_JobTime.UseVisualStyleBackColor = True
        '
        'CB_MachineSetup
        '
        Me.CB_MachineSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_MachineSetup.Location = New System.Drawing.Point(659, 598)
        Me.CB_MachineSetup.Name = "CB_MachineSetup"
        Me.CB_MachineSetup.Size = New System.Drawing.Size(15, 27)
        Me.CB_MachineSetup.TabIndex = 30
        Me.CB_MachineSetup.UseVisualStyleBackColor = True
        '
        'CB_WireCoilChange
        '
        Me.CB_WireCoilChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_WireCoilChange.Location = New System.Drawing.Point(659, 628)
        Me.CB_WireCoilChange.Name = "CB_WireCoilChange"
        Me.CB_WireCoilChange.Size = New System.Drawing.Size(15, 27)
        Me.CB_WireCoilChange.TabIndex = 31
        Me.CB_WireCoilChange.UseVisualStyleBackColor = True
        '
        'CB_GasChange
        '
        Me.CB_GasChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_GasChange.Location = New System.Drawing.Point(659, 658)
        Me.CB_GasChange.Name = "CB_GasChange"
        Me.CB_GasChange.Size = New System.Drawing.Size(15, 27)
        Me.CB_GasChange.TabIndex = 32
        Me.CB_GasChange.UseVisualStyleBackColor = True
        '
        'CB_Total
        '
        Me.CB_Total.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Total.Location = New System.Drawing.Point(659, 693)
        Me.CB_Total.Name = "CB_Total"
        Me.CB_Total.Size = New System.Drawing.Size(15, 37)
        Me.CB_Total.TabIndex = 33
        Me.CB_Total.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Print.Image = My.Resources.Resources.Print
        Me.BT_Print.Location = New System.Drawing.Point(426, 743)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(157, 40)
        Me.BT_Print.TabIndex = 2
        Me.BT_Print.Text = "PRINT"
        Me.BT_Print.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Print.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'L_BreakTimeMeasure
        '
        Me.L_BreakTimeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_BreakTimeMeasure.Location = New System.Drawing.Point(362, 568)
        Me.L_BreakTimeMeasure.Name = "L_BreakTimeMeasure"
        Me.L_BreakTimeMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_BreakTimeMeasure.TabIndex = 78
        Me.L_BreakTimeMeasure.Text = "[hh:mm:ss]"
        Me.L_BreakTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_BreakTimeConsumer
        '
        Me.TB_BreakTimeConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_BreakTimeConsumer.Location = New System.Drawing.Point(257, 568)
        Me.TB_BreakTimeConsumer.Name = "TB_BreakTimeConsumer"
        Me.TB_BreakTimeConsumer.ReadOnly = True
        Me.TB_BreakTimeConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_BreakTimeConsumer.TabIndex = 16
        Me.TB_BreakTimeConsumer.Text = "0"
        Me.TB_BreakTimeConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_BreakTimeName
        '
        Me.L_BreakTimeName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_BreakTimeName.Location = New System.Drawing.Point(47, 568)
        Me.L_BreakTimeName.Name = "L_BreakTimeName"
        Me.L_BreakTimeName.Size = New System.Drawing.Size(210, 27)
        Me.L_BreakTimeName.TabIndex = 79
        Me.L_BreakTimeName.Text = "Break Time"
        Me.L_BreakTimeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB_BreakTime
        '
        Me.CB_BreakTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_BreakTime.Location = New System.Drawing.Point(659, 568)
        Me.CB_BreakTime.Name = "CB_BreakTime"
        Me.CB_BreakTime.Size = New System.Drawing.Size(15, 27)
        Me.CB_BreakTime.TabIndex = 29
        Me.CB_BreakTime.UseVisualStyleBackColor = True
        '
        'L_BreakTimeCurrency
        '
        Me.L_BreakTimeCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_BreakTimeCurrency.Location = New System.Drawing.Point(621, 568)
        Me.L_BreakTimeCurrency.Name = "L_BreakTimeCurrency"
        Me.L_BreakTimeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_BreakTimeCurrency.TabIndex = 80
        Me.L_BreakTimeCurrency.Text = "€"
        Me.L_BreakTimeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_BreakTimePrice
        '
        Me.TB_BreakTimePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_BreakTimePrice.Location = New System.Drawing.Point(507, 568)
        Me.TB_BreakTimePrice.Name = "TB_BreakTimePrice"
        Me.TB_BreakTimePrice.ReadOnly = True
        Me.TB_BreakTimePrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_BreakTimePrice.TabIndex = 17
        Me.TB_BreakTimePrice.Text = "0"
        Me.TB_BreakTimePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FD_Title
        '
        Me.FD_Title.Color = System.Drawing.Color.White
        Me.FD_Title.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_Name
        '
        Me.FD_Name.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_MeasureCurrency
        '
        Me.FD_MeasureCurrency.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_ConsumerPrice
        '
        Me.FD_ConsumerPrice.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_Total
        '
        Me.FD_Total.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_TotalCurrency
        '
        Me.FD_TotalCurrency.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'TB_StartDate
        '
        Me.TB_StartDate.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_StartDate.Location = New System.Drawing.Point(449, 60)
        Me.TB_StartDate.Name = "TB_StartDate"
        Me.TB_StartDate.ReadOnly = True
        Me.TB_StartDate.Size = New System.Drawing.Size(116, 27)
        Me.TB_StartDate.TabIndex = 4
        Me.TB_StartDate.Text = "0"
        Me.TB_StartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_EndDate
        '
        Me.TB_EndDate.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EndDate.Location = New System.Drawing.Point(449, 90)
        Me.TB_EndDate.Name = "TB_EndDate"
        Me.TB_EndDate.ReadOnly = True
        Me.TB_EndDate.Size = New System.Drawing.Size(116, 27)
        Me.TB_EndDate.TabIndex = 6
        Me.TB_EndDate.Text = "0"
        Me.TB_EndDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_AvgCurrent
        '
        Me.L_AvgCurrent.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_AvgCurrent.Location = New System.Drawing.Point(47, 325)
        Me.L_AvgCurrent.Name = "L_AvgCurrent"
        Me.L_AvgCurrent.Size = New System.Drawing.Size(210, 30)
        Me.L_AvgCurrent.TabIndex = 82
        Me.L_AvgCurrent.Text = "Avg Current"
        Me.L_AvgCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_AvgVoltage
        '
        Me.L_AvgVoltage.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_AvgVoltage.Location = New System.Drawing.Point(47, 360)
        Me.L_AvgVoltage.Name = "L_AvgVoltage"
        Me.L_AvgVoltage.Size = New System.Drawing.Size(210, 30)
        Me.L_AvgVoltage.TabIndex = 83
        Me.L_AvgVoltage.Text = "Avg Voltage"
        Me.L_AvgVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_AvgWireSpeed1
        '
        Me.TB_AvgWireSpeed1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed1.Location = New System.Drawing.Point(257, 293)
        Me.TB_AvgWireSpeed1.Name = "TB_AvgWireSpeed1"
        Me.TB_AvgWireSpeed1.ReadOnly = True
        Me.TB_AvgWireSpeed1.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed1.TabIndex = 84
        Me.TB_AvgWireSpeed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent1
        '
        Me.TB_AvgCurrent1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent1.Location = New System.Drawing.Point(257, 328)
        Me.TB_AvgCurrent1.Name = "TB_AvgCurrent1"
        Me.TB_AvgCurrent1.ReadOnly = True
        Me.TB_AvgCurrent1.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent1.TabIndex = 85
        Me.TB_AvgCurrent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage1
        '
        Me.TB_AvgVoltage1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage1.Location = New System.Drawing.Point(258, 363)
        Me.TB_AvgVoltage1.Name = "TB_AvgVoltage1"
        Me.TB_AvgVoltage1.ReadOnly = True
        Me.TB_AvgVoltage1.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage1.TabIndex = 86
        Me.TB_AvgVoltage1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage2
        '
        Me.TB_AvgVoltage2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage2.Location = New System.Drawing.Point(329, 363)
        Me.TB_AvgVoltage2.Name = "TB_AvgVoltage2"
        Me.TB_AvgVoltage2.ReadOnly = True
        Me.TB_AvgVoltage2.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage2.TabIndex = 89
        Me.TB_AvgVoltage2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent2
        '
        Me.TB_AvgCurrent2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent2.Location = New System.Drawing.Point(329, 328)
        Me.TB_AvgCurrent2.Name = "TB_AvgCurrent2"
        Me.TB_AvgCurrent2.ReadOnly = True
        Me.TB_AvgCurrent2.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent2.TabIndex = 88
        Me.TB_AvgCurrent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgWireSpeed2
        '
        Me.TB_AvgWireSpeed2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed2.Location = New System.Drawing.Point(329, 293)
        Me.TB_AvgWireSpeed2.Name = "TB_AvgWireSpeed2"
        Me.TB_AvgWireSpeed2.ReadOnly = True
        Me.TB_AvgWireSpeed2.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed2.TabIndex = 87
        Me.TB_AvgWireSpeed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage3
        '
        Me.TB_AvgVoltage3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage3.Location = New System.Drawing.Point(401, 363)
        Me.TB_AvgVoltage3.Name = "TB_AvgVoltage3"
        Me.TB_AvgVoltage3.ReadOnly = True
        Me.TB_AvgVoltage3.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage3.TabIndex = 92
        Me.TB_AvgVoltage3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent3
        '
        Me.TB_AvgCurrent3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent3.Location = New System.Drawing.Point(401, 328)
        Me.TB_AvgCurrent3.Name = "TB_AvgCurrent3"
        Me.TB_AvgCurrent3.ReadOnly = True
        Me.TB_AvgCurrent3.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent3.TabIndex = 91
        Me.TB_AvgCurrent3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgWireSpeed3
        '
        Me.TB_AvgWireSpeed3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed3.Location = New System.Drawing.Point(401, 293)
        Me.TB_AvgWireSpeed3.Name = "TB_AvgWireSpeed3"
        Me.TB_AvgWireSpeed3.ReadOnly = True
        Me.TB_AvgWireSpeed3.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed3.TabIndex = 90
        Me.TB_AvgWireSpeed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage4
        '
        Me.TB_AvgVoltage4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage4.Location = New System.Drawing.Point(474, 363)
        Me.TB_AvgVoltage4.Name = "TB_AvgVoltage4"
        Me.TB_AvgVoltage4.ReadOnly = True
        Me.TB_AvgVoltage4.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage4.TabIndex = 95
        Me.TB_AvgVoltage4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent4
        '
        Me.TB_AvgCurrent4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent4.Location = New System.Drawing.Point(474, 328)
        Me.TB_AvgCurrent4.Name = "TB_AvgCurrent4"
        Me.TB_AvgCurrent4.ReadOnly = True
        Me.TB_AvgCurrent4.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent4.TabIndex = 94
        Me.TB_AvgCurrent4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgWireSpeed4
        '
        Me.TB_AvgWireSpeed4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed4.Location = New System.Drawing.Point(474, 293)
        Me.TB_AvgWireSpeed4.Name = "TB_AvgWireSpeed4"
        Me.TB_AvgWireSpeed4.ReadOnly = True
        Me.TB_AvgWireSpeed4.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed4.TabIndex = 93
        Me.TB_AvgWireSpeed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage5
        '
        Me.TB_AvgVoltage5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage5.Location = New System.Drawing.Point(546, 363)
        Me.TB_AvgVoltage5.Name = "TB_AvgVoltage5"
        Me.TB_AvgVoltage5.ReadOnly = True
        Me.TB_AvgVoltage5.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage5.TabIndex = 98
        Me.TB_AvgVoltage5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent5
        '
        Me.TB_AvgCurrent5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent5.Location = New System.Drawing.Point(546, 328)
        Me.TB_AvgCurrent5.Name = "TB_AvgCurrent5"
        Me.TB_AvgCurrent5.ReadOnly = True
        Me.TB_AvgCurrent5.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent5.TabIndex = 97
        Me.TB_AvgCurrent5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgWireSpeed5
        '
        Me.TB_AvgWireSpeed5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed5.Location = New System.Drawing.Point(546, 293)
        Me.TB_AvgWireSpeed5.Name = "TB_AvgWireSpeed5"
        Me.TB_AvgWireSpeed5.ReadOnly = True
        Me.TB_AvgWireSpeed5.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed5.TabIndex = 96
        Me.TB_AvgWireSpeed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgVoltage6
        '
        Me.TB_AvgVoltage6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgVoltage6.Location = New System.Drawing.Point(618, 363)
        Me.TB_AvgVoltage6.Name = "TB_AvgVoltage6"
        Me.TB_AvgVoltage6.ReadOnly = True
        Me.TB_AvgVoltage6.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgVoltage6.TabIndex = 101
        Me.TB_AvgVoltage6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgCurrent6
        '
        Me.TB_AvgCurrent6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgCurrent6.Location = New System.Drawing.Point(618, 328)
        Me.TB_AvgCurrent6.Name = "TB_AvgCurrent6"
        Me.TB_AvgCurrent6.ReadOnly = True
        Me.TB_AvgCurrent6.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgCurrent6.TabIndex = 100
        Me.TB_AvgCurrent6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_AvgWireSpeed6
        '
        Me.TB_AvgWireSpeed6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AvgWireSpeed6.Location = New System.Drawing.Point(618, 293)
        Me.TB_AvgWireSpeed6.Name = "TB_AvgWireSpeed6"
        Me.TB_AvgWireSpeed6.ReadOnly = True
        Me.TB_AvgWireSpeed6.Size = New System.Drawing.Size(64, 27)
        Me.TB_AvgWireSpeed6.TabIndex = 99
        Me.TB_AvgWireSpeed6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L_AvgWireSpeed
        '
        Me.L_AvgWireSpeed.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_AvgWireSpeed.Location = New System.Drawing.Point(47, 290)
        Me.L_AvgWireSpeed.Name = "L_AvgWireSpeed"
        Me.L_AvgWireSpeed.Size = New System.Drawing.Size(210, 30)
        Me.L_AvgWireSpeed.TabIndex = 102
        Me.L_AvgWireSpeed.Text = "Avg WireSpeed"
        Me.L_AvgWireSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmMigSummaryData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(744, 801)
        Me.Controls.Add(Me.L_AvgWireSpeed)
        Me.Controls.Add(Me.TB_AvgVoltage6)
        Me.Controls.Add(Me.TB_AvgCurrent6)
        Me.Controls.Add(Me.TB_AvgWireSpeed6)
        Me.Controls.Add(Me.TB_AvgVoltage5)
        Me.Controls.Add(Me.TB_AvgCurrent5)
        Me.Controls.Add(Me.TB_AvgWireSpeed5)
        Me.Controls.Add(Me.TB_AvgVoltage4)
        Me.Controls.Add(Me.TB_AvgCurrent4)
        Me.Controls.Add(Me.TB_AvgWireSpeed4)
        Me.Controls.Add(Me.TB_AvgVoltage3)
        Me.Controls.Add(Me.TB_AvgCurrent3)
        Me.Controls.Add(Me.TB_AvgWireSpeed3)
        Me.Controls.Add(Me.TB_AvgVoltage2)
        Me.Controls.Add(Me.TB_AvgCurrent2)
        Me.Controls.Add(Me.TB_AvgWireSpeed2)
        Me.Controls.Add(Me.TB_AvgVoltage1)
        Me.Controls.Add(Me.TB_AvgCurrent1)
        Me.Controls.Add(Me.TB_AvgWireSpeed1)
        Me.Controls.Add(Me.L_AvgVoltage)
        Me.Controls.Add(Me.L_AvgCurrent)
        Me.Controls.Add(Me.TB_EndDate)
        Me.Controls.Add(Me.TB_StartDate)
        Me.Controls.Add(Me.CB_BreakTime)
        Me.Controls.Add(Me.L_BreakTimeCurrency)
        Me.Controls.Add(Me.TB_BreakTimePrice)
        Me.Controls.Add(Me.L_BreakTimeName)
        Me.Controls.Add(Me.L_BreakTimeMeasure)
        Me.Controls.Add(Me.TB_BreakTimeConsumer)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.CB_Total)
        Me.Controls.Add(Me.CB_GasChange)
        Me.Controls.Add(Me.CB_WireCoilChange)
        Me.Controls.Add(Me.CB_MachineSetup)
        Me.Controls.Add(Me.CB_JobTime)
        Me.Controls.Add(Me.CB_Gas)
        Me.Controls.Add(Me.CB_Wire)
        Me.Controls.Add(Me.CB_Energy)
        Me.Controls.Add(Me.L_EndTimeMeasure)
        Me.Controls.Add(Me.TB_EndTime)
        Me.Controls.Add(Me.L_StartTimeMeasure)
        Me.Controls.Add(Me.TB_StartTime)
        Me.Controls.Add(Me.PB_Gas6)
        Me.Controls.Add(Me.PB_Wire6)
        Me.Controls.Add(Me.PB_Material6)
        Me.Controls.Add(Me.PB_Process6)
        Me.Controls.Add(Me.PB_Gas5)
        Me.Controls.Add(Me.PB_Gas4)
        Me.Controls.Add(Me.PB_Gas3)
        Me.Controls.Add(Me.PB_Gas2)
        Me.Controls.Add(Me.PB_Gas1)
        Me.Controls.Add(Me.PB_Wire5)
        Me.Controls.Add(Me.PB_Wire4)
        Me.Controls.Add(Me.PB_Wire3)
        Me.Controls.Add(Me.PB_Wire2)
        Me.Controls.Add(Me.PB_Wire1)
        Me.Controls.Add(Me.PB_Material5)
        Me.Controls.Add(Me.PB_Material4)
        Me.Controls.Add(Me.PB_Material3)
        Me.Controls.Add(Me.PB_Material2)
        Me.Controls.Add(Me.PB_Material1)
        Me.Controls.Add(Me.PB_Process5)
        Me.Controls.Add(Me.PB_Process4)
        Me.Controls.Add(Me.PB_Process3)
        Me.Controls.Add(Me.PB_Process2)
        Me.Controls.Add(Me.PB_Process1)
        Me.Controls.Add(Me.L_EndDateMeasure)
        Me.Controls.Add(Me.L_JobsMeasure)
        Me.Controls.Add(Me.L_StartDateMeasure)
        Me.Controls.Add(Me.TB_Jobs)
        Me.Controls.Add(Me.L_Gas)
        Me.Controls.Add(Me.L_Wire)
        Me.Controls.Add(Me.L_Material)
        Me.Controls.Add(Me.L_Process)
        Me.Controls.Add(Me.L_EndTime)
        Me.Controls.Add(Me.L_Jobs)
        Me.Controls.Add(Me.L_StartTime)
        Me.Controls.Add(Me.L_Title_JobPrice)
        Me.Controls.Add(Me.L_GasChangeCurrency)
        Me.Controls.Add(Me.TB_GasChangePrice)
        Me.Controls.Add(Me.L_GasChangeName)
        Me.Controls.Add(Me.L_GasChangeMeasure)
        Me.Controls.Add(Me.TB_GasChangeConsumer)
        Me.Controls.Add(Me.L_WireCoilChangeCurrency)
        Me.Controls.Add(Me.TB_WireCoilChangePrice)
        Me.Controls.Add(Me.L_WireCoilChangeName)
        Me.Controls.Add(Me.L_WireCoilChangeMeasure)
        Me.Controls.Add(Me.TB_WireCoilChangeConsumer)
        Me.Controls.Add(Me.L_MachineSetupCurrency)
        Me.Controls.Add(Me.TB_MachineSetupPrice)
        Me.Controls.Add(Me.L_MachineSetupName)
        Me.Controls.Add(Me.L_MachineSetupMeasure)
        Me.Controls.Add(Me.TB_MachineSetupConsumer)
        Me.Controls.Add(Me.L_TotalCurrency)
        Me.Controls.Add(Me.L_JobTimeCurrency)
        Me.Controls.Add(Me.L_GasCurrency)
        Me.Controls.Add(Me.L_WireCurrency)
        Me.Controls.Add(Me.L_EnergyCurrency)
        Me.Controls.Add(Me.TB_JobTimePrice)
        Me.Controls.Add(Me.TB_GasPrice)
        Me.Controls.Add(Me.TB_WirePrice)
        Me.Controls.Add(Me.TB_EnergyPrice)
        Me.Controls.Add(Me.BT_Back)
        Me.Controls.Add(Me.L_Title_Total)
        Me.Controls.Add(Me.L_JobTimeName)
        Me.Controls.Add(Me.L_GasName)
        Me.Controls.Add(Me.L_WireName)
        Me.Controls.Add(Me.L_EnergyName)
        Me.Controls.Add(Me.L_Title_SummaryData)
        Me.Controls.Add(Me.L_JobTimeMeasure)
        Me.Controls.Add(Me.L_GasMeasure)
        Me.Controls.Add(Me.L_WireMeasure)
        Me.Controls.Add(Me.L_EnergyMeasure)
        Me.Controls.Add(Me.TB_TotalPrice)
        Me.Controls.Add(Me.TB_JobTimeConsumer)
        Me.Controls.Add(Me.TB_GasConsumer)
        Me.Controls.Add(Me.TB_WireConsumer)
        Me.Controls.Add(Me.TB_EnergyConsumer)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMigSummaryData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Summary Data"
        CType(Me.PB_Process1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
