<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTigSummaryData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTigSummaryData))
        Me.TB_EnergyConsumer = New System.Windows.Forms.TextBox()
        Me.TB_GasConsumer = New System.Windows.Forms.TextBox()
        Me.TB_JobTimeConsumer = New System.Windows.Forms.TextBox()
        Me.L_EnergyMeasure = New System.Windows.Forms.Label()
        Me.L_GasMeasure = New System.Windows.Forms.Label()
        Me.L_JobTimeMeasure = New System.Windows.Forms.Label()
        Me.L_Title_SummaryData = New System.Windows.Forms.Label()
        Me.L_EnergyName = New System.Windows.Forms.Label()
        Me.L_GasName = New System.Windows.Forms.Label()
        Me.L_JobTimeName = New System.Windows.Forms.Label()
        Me.BT_Back = New System.Windows.Forms.Button()
        Me.L_JobTimeCurrency = New System.Windows.Forms.Label()
        Me.L_GasCurrency = New System.Windows.Forms.Label()
        Me.L_EnergyCurrency = New System.Windows.Forms.Label()
        Me.TB_JobTimePrice = New System.Windows.Forms.TextBox()
        Me.TB_GasPrice = New System.Windows.Forms.TextBox()
        Me.TB_EnergyPrice = New System.Windows.Forms.TextBox()
        Me.L_MachineSetupCurrency = New System.Windows.Forms.Label()
        Me.TB_MachineSetupPrice = New System.Windows.Forms.TextBox()
        Me.L_MachineSetupName = New System.Windows.Forms.Label()
        Me.L_MachineSetupMeasure = New System.Windows.Forms.Label()
        Me.TB_MachineSetupConsumer = New System.Windows.Forms.TextBox()
        Me.L_Title_JobPrice = New System.Windows.Forms.Label()
        Me.L_StartTime = New System.Windows.Forms.Label()
        Me.L_Jobs = New System.Windows.Forms.Label()
        Me.L_EndTime = New System.Windows.Forms.Label()
        Me.L_Process = New System.Windows.Forms.Label()
        Me.L_WeldingType = New System.Windows.Forms.Label()
        Me.L_WaveformPolarity = New System.Windows.Forms.Label()
        Me.TB_Jobs = New System.Windows.Forms.TextBox()
        Me.L_StartDateMeasure = New System.Windows.Forms.Label()
        Me.L_JobsMeasure = New System.Windows.Forms.Label()
        Me.L_EndDateMeasure = New System.Windows.Forms.Label()
        Me.PB_Process1 = New System.Windows.Forms.PictureBox()
        Me.PB_Process2 = New System.Windows.Forms.PictureBox()
        Me.PB_Process3 = New System.Windows.Forms.PictureBox()
        Me.PB_Process4 = New System.Windows.Forms.PictureBox()
        Me.PB_Process5 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType5 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType4 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType3 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType2 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType1 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity5 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity4 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity3 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity2 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity1 = New System.Windows.Forms.PictureBox()
        Me.PB_Process6 = New System.Windows.Forms.PictureBox()
        Me.PB_WeldingType6 = New System.Windows.Forms.PictureBox()
        Me.PB_WaveformPolarity6 = New System.Windows.Forms.PictureBox()
        Me.TB_StartTime = New System.Windows.Forms.TextBox()
        Me.L_StartTimeMeasure = New System.Windows.Forms.Label()
        Me.L_EndTimeMeasure = New System.Windows.Forms.Label()
        Me.TB_EndTime = New System.Windows.Forms.TextBox()
        Me.CB_Energy = New System.Windows.Forms.CheckBox()
        Me.CB_Gas = New System.Windows.Forms.CheckBox()
        Me.CB_JobTime = New System.Windows.Forms.CheckBox()
        Me.CB_MachineSetup = New System.Windows.Forms.CheckBox()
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
        Me.TB_TotalPrice = New System.Windows.Forms.TextBox()
        Me.L_Title_Total = New System.Windows.Forms.Label()
        Me.L_TotalCurrency = New System.Windows.Forms.Label()
        Me.CB_Total = New System.Windows.Forms.CheckBox()
        CType(Me.PB_Process1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Process6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WeldingType6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_WaveformPolarity6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB_EnergyConsumer
        '
        Me.TB_EnergyConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EnergyConsumer.Location = New System.Drawing.Point(257, 345)
        Me.TB_EnergyConsumer.Name = "TB_EnergyConsumer"
        Me.TB_EnergyConsumer.ReadOnly = True
        Me.TB_EnergyConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_EnergyConsumer.TabIndex = 8
        Me.TB_EnergyConsumer.Text = "0"
        Me.TB_EnergyConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_GasConsumer
        '
        Me.TB_GasConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasConsumer.Location = New System.Drawing.Point(257, 375)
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
        Me.TB_JobTimeConsumer.Location = New System.Drawing.Point(257, 405)
        Me.TB_JobTimeConsumer.Name = "TB_JobTimeConsumer"
        Me.TB_JobTimeConsumer.ReadOnly = True
        Me.TB_JobTimeConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_JobTimeConsumer.TabIndex = 14
        Me.TB_JobTimeConsumer.Text = "0"
        Me.TB_JobTimeConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_EnergyMeasure
        '
        Me.L_EnergyMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EnergyMeasure.Location = New System.Drawing.Point(362, 345)
        Me.L_EnergyMeasure.Name = "L_EnergyMeasure"
        Me.L_EnergyMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_EnergyMeasure.TabIndex = 0
        Me.L_EnergyMeasure.Text = "[kWh]"
        Me.L_EnergyMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_GasMeasure
        '
        Me.L_GasMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasMeasure.Location = New System.Drawing.Point(362, 375)
        Me.L_GasMeasure.Name = "L_GasMeasure"
        Me.L_GasMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_GasMeasure.TabIndex = 0
        Me.L_GasMeasure.Text = "[l]"
        Me.L_GasMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_JobTimeMeasure
        '
        Me.L_JobTimeMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobTimeMeasure.Location = New System.Drawing.Point(362, 405)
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
        Me.L_EnergyName.Location = New System.Drawing.Point(47, 345)
        Me.L_EnergyName.Name = "L_EnergyName"
        Me.L_EnergyName.Size = New System.Drawing.Size(210, 27)
        Me.L_EnergyName.TabIndex = 0
        Me.L_EnergyName.Text = "Energy"
        Me.L_EnergyName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_GasName
        '
        Me.L_GasName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasName.Location = New System.Drawing.Point(47, 375)
        Me.L_GasName.Name = "L_GasName"
        Me.L_GasName.Size = New System.Drawing.Size(210, 27)
        Me.L_GasName.TabIndex = 0
        Me.L_GasName.Text = "Gas"
        Me.L_GasName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_JobTimeName
        '
        Me.L_JobTimeName.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_JobTimeName.Location = New System.Drawing.Point(47, 405)
        Me.L_JobTimeName.Name = "L_JobTimeName"
        Me.L_JobTimeName.Size = New System.Drawing.Size(210, 27)
        Me.L_JobTimeName.TabIndex = 0
        Me.L_JobTimeName.Text = "Job Time"
        Me.L_JobTimeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_Back
        '
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Image = CType(resources.GetObject("BT_Back.Image"), System.Drawing.Image)
        Me.BT_Back.Location = New System.Drawing.Point(151, 580)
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
        Me.L_JobTimeCurrency.Location = New System.Drawing.Point(621, 405)
        Me.L_JobTimeCurrency.Name = "L_JobTimeCurrency"
        Me.L_JobTimeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_JobTimeCurrency.TabIndex = 0
        Me.L_JobTimeCurrency.Text = "€"
        Me.L_JobTimeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_GasCurrency
        '
        Me.L_GasCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasCurrency.Location = New System.Drawing.Point(621, 375)
        Me.L_GasCurrency.Name = "L_GasCurrency"
        Me.L_GasCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_GasCurrency.TabIndex = 0
        Me.L_GasCurrency.Text = "€"
        Me.L_GasCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_EnergyCurrency
        '
        Me.L_EnergyCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EnergyCurrency.Location = New System.Drawing.Point(621, 345)
        Me.L_EnergyCurrency.Name = "L_EnergyCurrency"
        Me.L_EnergyCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_EnergyCurrency.TabIndex = 0
        Me.L_EnergyCurrency.Text = "€"
        Me.L_EnergyCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_JobTimePrice
        '
        Me.TB_JobTimePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_JobTimePrice.Location = New System.Drawing.Point(507, 405)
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
        Me.TB_GasPrice.Location = New System.Drawing.Point(507, 375)
        Me.TB_GasPrice.Name = "TB_GasPrice"
        Me.TB_GasPrice.ReadOnly = True
        Me.TB_GasPrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_GasPrice.TabIndex = 13
        Me.TB_GasPrice.Text = "0"
        Me.TB_GasPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_EnergyPrice
        '
        Me.TB_EnergyPrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EnergyPrice.Location = New System.Drawing.Point(507, 345)
        Me.TB_EnergyPrice.Name = "TB_EnergyPrice"
        Me.TB_EnergyPrice.ReadOnly = True
        Me.TB_EnergyPrice.Size = New System.Drawing.Size(104, 27)
        Me.TB_EnergyPrice.TabIndex = 9
        Me.TB_EnergyPrice.Text = "0"
        Me.TB_EnergyPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_MachineSetupCurrency
        '
        Me.L_MachineSetupCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetupCurrency.Location = New System.Drawing.Point(621, 465)
        Me.L_MachineSetupCurrency.Name = "L_MachineSetupCurrency"
        Me.L_MachineSetupCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_MachineSetupCurrency.TabIndex = 11
        Me.L_MachineSetupCurrency.Text = "€"
        Me.L_MachineSetupCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_MachineSetupPrice
        '
        Me.TB_MachineSetupPrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetupPrice.Location = New System.Drawing.Point(507, 465)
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
        Me.L_MachineSetupName.Location = New System.Drawing.Point(47, 465)
        Me.L_MachineSetupName.Name = "L_MachineSetupName"
        Me.L_MachineSetupName.Size = New System.Drawing.Size(210, 27)
        Me.L_MachineSetupName.TabIndex = 12
        Me.L_MachineSetupName.Text = "Machine Setup"
        Me.L_MachineSetupName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MachineSetupMeasure
        '
        Me.L_MachineSetupMeasure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetupMeasure.Location = New System.Drawing.Point(362, 465)
        Me.L_MachineSetupMeasure.Name = "L_MachineSetupMeasure"
        Me.L_MachineSetupMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_MachineSetupMeasure.TabIndex = 13
        Me.L_MachineSetupMeasure.Text = "[hh:mm:ss]"
        Me.L_MachineSetupMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_MachineSetupConsumer
        '
        Me.TB_MachineSetupConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetupConsumer.Location = New System.Drawing.Point(257, 465)
        Me.TB_MachineSetupConsumer.Name = "TB_MachineSetupConsumer"
        Me.TB_MachineSetupConsumer.ReadOnly = True
        Me.TB_MachineSetupConsumer.Size = New System.Drawing.Size(104, 27)
        Me.TB_MachineSetupConsumer.TabIndex = 18
        Me.TB_MachineSetupConsumer.Text = "0"
        Me.TB_MachineSetupConsumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_Title_JobPrice
        '
        Me.L_Title_JobPrice.BackColor = System.Drawing.Color.Gray
        Me.L_Title_JobPrice.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Title_JobPrice.ForeColor = System.Drawing.Color.White
        Me.L_Title_JobPrice.Location = New System.Drawing.Point(47, 295)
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
        'L_WeldingType
        '
        Me.L_WeldingType.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WeldingType.Location = New System.Drawing.Point(47, 185)
        Me.L_WeldingType.Name = "L_WeldingType"
        Me.L_WeldingType.Size = New System.Drawing.Size(210, 30)
        Me.L_WeldingType.TabIndex = 0
        Me.L_WeldingType.Text = "Welding Type"
        Me.L_WeldingType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_WaveformPolarity
        '
        Me.L_WaveformPolarity.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_WaveformPolarity.Location = New System.Drawing.Point(47, 225)
        Me.L_WaveformPolarity.Name = "L_WaveformPolarity"
        Me.L_WaveformPolarity.Size = New System.Drawing.Size(210, 30)
        Me.L_WaveformPolarity.TabIndex = 0
        Me.L_WaveformPolarity.Text = "Waveform/Polarity"
        Me.L_WaveformPolarity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.PB_Process1.Location = New System.Drawing.Point(257, 150)
        Me.PB_Process1.Name = "PB_Process1"
        Me.PB_Process1.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process1.TabIndex = 40
        Me.PB_Process1.TabStop = False
        '
        'PB_Process2
        '
        Me.PB_Process2.Location = New System.Drawing.Point(329, 150)
        Me.PB_Process2.Name = "PB_Process2"
        Me.PB_Process2.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process2.TabIndex = 41
        Me.PB_Process2.TabStop = False
        '
        'PB_Process3
        '
        Me.PB_Process3.Location = New System.Drawing.Point(401, 150)
        Me.PB_Process3.Name = "PB_Process3"
        Me.PB_Process3.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process3.TabIndex = 42
        Me.PB_Process3.TabStop = False
        '
        'PB_Process4
        '
        Me.PB_Process4.Location = New System.Drawing.Point(474, 150)
        Me.PB_Process4.Name = "PB_Process4"
        Me.PB_Process4.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process4.TabIndex = 43
        Me.PB_Process4.TabStop = False
        '
        'PB_Process5
        '
        Me.PB_Process5.Location = New System.Drawing.Point(546, 150)
        Me.PB_Process5.Name = "PB_Process5"
        Me.PB_Process5.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process5.TabIndex = 44
        Me.PB_Process5.TabStop = False
        '
        'PB_WeldingType5
        '
        Me.PB_WeldingType5.Location = New System.Drawing.Point(546, 185)
        Me.PB_WeldingType5.Name = "PB_WeldingType5"
        Me.PB_WeldingType5.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType5.TabIndex = 49
        Me.PB_WeldingType5.TabStop = False
        '
        'PB_WeldingType4
        '
        Me.PB_WeldingType4.Location = New System.Drawing.Point(474, 185)
        Me.PB_WeldingType4.Name = "PB_WeldingType4"
        Me.PB_WeldingType4.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType4.TabIndex = 48
        Me.PB_WeldingType4.TabStop = False
        '
        'PB_WeldingType3
        '
        Me.PB_WeldingType3.Location = New System.Drawing.Point(401, 185)
        Me.PB_WeldingType3.Name = "PB_WeldingType3"
        Me.PB_WeldingType3.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType3.TabIndex = 47
        Me.PB_WeldingType3.TabStop = False
        '
        'PB_WeldingType2
        '
        Me.PB_WeldingType2.Location = New System.Drawing.Point(329, 185)
        Me.PB_WeldingType2.Name = "PB_WeldingType2"
        Me.PB_WeldingType2.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType2.TabIndex = 46
        Me.PB_WeldingType2.TabStop = False
        '
        'PB_WeldingType1
        '
        Me.PB_WeldingType1.Location = New System.Drawing.Point(257, 185)
        Me.PB_WeldingType1.Name = "PB_WeldingType1"
        Me.PB_WeldingType1.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType1.TabIndex = 45
        Me.PB_WeldingType1.TabStop = False
        '
        'PB_WaveformPolarity5
        '
        Me.PB_WaveformPolarity5.Location = New System.Drawing.Point(546, 225)
        Me.PB_WaveformPolarity5.Name = "PB_WaveformPolarity5"
        Me.PB_WaveformPolarity5.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity5.TabIndex = 59
        Me.PB_WaveformPolarity5.TabStop = False
        '
        'PB_WaveformPolarity4
        '
        Me.PB_WaveformPolarity4.Location = New System.Drawing.Point(474, 225)
        Me.PB_WaveformPolarity4.Name = "PB_WaveformPolarity4"
        Me.PB_WaveformPolarity4.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity4.TabIndex = 58
        Me.PB_WaveformPolarity4.TabStop = False
        '
        'PB_WaveformPolarity3
        '
        Me.PB_WaveformPolarity3.Location = New System.Drawing.Point(401, 225)
        Me.PB_WaveformPolarity3.Name = "PB_WaveformPolarity3"
        Me.PB_WaveformPolarity3.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity3.TabIndex = 57
        Me.PB_WaveformPolarity3.TabStop = False
        '
        'PB_WaveformPolarity2
        '
        Me.PB_WaveformPolarity2.Location = New System.Drawing.Point(329, 225)
        Me.PB_WaveformPolarity2.Name = "PB_WaveformPolarity2"
        Me.PB_WaveformPolarity2.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity2.TabIndex = 56
        Me.PB_WaveformPolarity2.TabStop = False
        '
        'PB_WaveformPolarity1
        '
        Me.PB_WaveformPolarity1.Location = New System.Drawing.Point(257, 225)
        Me.PB_WaveformPolarity1.Name = "PB_WaveformPolarity1"
        Me.PB_WaveformPolarity1.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity1.TabIndex = 55
        Me.PB_WaveformPolarity1.TabStop = False
        '
        'PB_Process6
        '
        Me.PB_Process6.Location = New System.Drawing.Point(618, 150)
        Me.PB_Process6.Name = "PB_Process6"
        Me.PB_Process6.Size = New System.Drawing.Size(64, 30)
        Me.PB_Process6.TabIndex = 60
        Me.PB_Process6.TabStop = False
        '
        'PB_WeldingType6
        '
        Me.PB_WeldingType6.Location = New System.Drawing.Point(618, 185)
        Me.PB_WeldingType6.Name = "PB_WeldingType6"
        Me.PB_WeldingType6.Size = New System.Drawing.Size(64, 30)
        Me.PB_WeldingType6.TabIndex = 61
        Me.PB_WeldingType6.TabStop = False
        '
        'PB_WaveformPolarity6
        '
        Me.PB_WaveformPolarity6.Location = New System.Drawing.Point(618, 225)
        Me.PB_WaveformPolarity6.Name = "PB_WaveformPolarity6"
        Me.PB_WaveformPolarity6.Size = New System.Drawing.Size(64, 30)
        Me.PB_WaveformPolarity6.TabIndex = 63
        Me.PB_WaveformPolarity6.TabStop = False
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
        Me.CB_Energy.Location = New System.Drawing.Point(659, 345)
        Me.CB_Energy.Name = "CB_Energy"
        Me.CB_Energy.Size = New System.Drawing.Size(15, 27)
        Me.CB_Energy.TabIndex = 25
        Me.CB_Energy.UseVisualStyleBackColor = True
        '
        'CB_Gas
        '
        Me.CB_Gas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Gas.Location = New System.Drawing.Point(659, 375)
        Me.CB_Gas.Name = "CB_Gas"
        Me.CB_Gas.Size = New System.Drawing.Size(15, 27)
        Me.CB_Gas.TabIndex = 27
        Me.CB_Gas.UseVisualStyleBackColor = True
        '
        'CB_JobTime
        '
        Me.CB_JobTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_JobTime.Location = New System.Drawing.Point(659, 405)
        Me.CB_JobTime.Name = "CB_JobTime"
        Me.CB_JobTime.Size = New System.Drawing.Size(15, 27)
        Me.CB_JobTime.TabIndex = 28
        Me.CB_JobTime.UseVisualStyleBackColor = True
        '
        'CB_MachineSetup
        '
        Me.CB_MachineSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_MachineSetup.Location = New System.Drawing.Point(659, 465)
        Me.CB_MachineSetup.Name = "CB_MachineSetup"
        Me.CB_MachineSetup.Size = New System.Drawing.Size(15, 27)
        Me.CB_MachineSetup.TabIndex = 30
        Me.CB_MachineSetup.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Print.Image = CType(resources.GetObject("BT_Print.Image"), System.Drawing.Image)
        Me.BT_Print.Location = New System.Drawing.Point(426, 580)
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
        Me.L_BreakTimeMeasure.Location = New System.Drawing.Point(362, 435)
        Me.L_BreakTimeMeasure.Name = "L_BreakTimeMeasure"
        Me.L_BreakTimeMeasure.Size = New System.Drawing.Size(117, 27)
        Me.L_BreakTimeMeasure.TabIndex = 78
        Me.L_BreakTimeMeasure.Text = "[hh:mm:ss]"
        Me.L_BreakTimeMeasure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_BreakTimeConsumer
        '
        Me.TB_BreakTimeConsumer.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_BreakTimeConsumer.Location = New System.Drawing.Point(257, 435)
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
        Me.L_BreakTimeName.Location = New System.Drawing.Point(47, 435)
        Me.L_BreakTimeName.Name = "L_BreakTimeName"
        Me.L_BreakTimeName.Size = New System.Drawing.Size(210, 27)
        Me.L_BreakTimeName.TabIndex = 79
        Me.L_BreakTimeName.Text = "Break Time"
        Me.L_BreakTimeName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB_BreakTime
        '
        Me.CB_BreakTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_BreakTime.Location = New System.Drawing.Point(659, 435)
        Me.CB_BreakTime.Name = "CB_BreakTime"
        Me.CB_BreakTime.Size = New System.Drawing.Size(15, 27)
        Me.CB_BreakTime.TabIndex = 29
        Me.CB_BreakTime.UseVisualStyleBackColor = True
        '
        'L_BreakTimeCurrency
        '
        Me.L_BreakTimeCurrency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_BreakTimeCurrency.Location = New System.Drawing.Point(621, 435)
        Me.L_BreakTimeCurrency.Name = "L_BreakTimeCurrency"
        Me.L_BreakTimeCurrency.Size = New System.Drawing.Size(23, 27)
        Me.L_BreakTimeCurrency.TabIndex = 80
        Me.L_BreakTimeCurrency.Text = "€"
        Me.L_BreakTimeCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_BreakTimePrice
        '
        Me.TB_BreakTimePrice.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_BreakTimePrice.Location = New System.Drawing.Point(507, 435)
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
        'TB_TotalPrice
        '
        Me.TB_TotalPrice.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_TotalPrice.Location = New System.Drawing.Point(383, 496)
        Me.TB_TotalPrice.Name = "TB_TotalPrice"
        Me.TB_TotalPrice.ReadOnly = True
        Me.TB_TotalPrice.Size = New System.Drawing.Size(230, 37)
        Me.TB_TotalPrice.TabIndex = 24
        Me.TB_TotalPrice.Text = "0"
        Me.TB_TotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_Title_Total
        '
        Me.L_Title_Total.BackColor = System.Drawing.Color.Gray
        Me.L_Title_Total.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Title_Total.ForeColor = System.Drawing.Color.White
        Me.L_Title_Total.Location = New System.Drawing.Point(47, 496)
        Me.L_Title_Total.Name = "L_Title_Total"
        Me.L_Title_Total.Size = New System.Drawing.Size(315, 37)
        Me.L_Title_Total.TabIndex = 0
        Me.L_Title_Total.Text = "Total:"
        Me.L_Title_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TotalCurrency
        '
        Me.L_TotalCurrency.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TotalCurrency.Location = New System.Drawing.Point(616, 496)
        Me.L_TotalCurrency.Name = "L_TotalCurrency"
        Me.L_TotalCurrency.Size = New System.Drawing.Size(29, 37)
        Me.L_TotalCurrency.TabIndex = 0
        Me.L_TotalCurrency.Text = "€"
        Me.L_TotalCurrency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Total
        '
        Me.CB_Total.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Total.Location = New System.Drawing.Point(659, 496)
        Me.CB_Total.Name = "CB_Total"
        Me.CB_Total.Size = New System.Drawing.Size(15, 37)
        Me.CB_Total.TabIndex = 33
        Me.CB_Total.UseVisualStyleBackColor = True
        '
        'FrmTigSummaryData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(744, 697)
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
        Me.Controls.Add(Me.CB_MachineSetup)
        Me.Controls.Add(Me.CB_JobTime)
        Me.Controls.Add(Me.CB_Gas)
        Me.Controls.Add(Me.CB_Energy)
        Me.Controls.Add(Me.L_EndTimeMeasure)
        Me.Controls.Add(Me.TB_EndTime)
        Me.Controls.Add(Me.L_StartTimeMeasure)
        Me.Controls.Add(Me.TB_StartTime)
        Me.Controls.Add(Me.PB_WaveformPolarity6)
        Me.Controls.Add(Me.PB_WeldingType6)
        Me.Controls.Add(Me.PB_Process6)
        Me.Controls.Add(Me.PB_WaveformPolarity5)
        Me.Controls.Add(Me.PB_WaveformPolarity4)
        Me.Controls.Add(Me.PB_WaveformPolarity3)
        Me.Controls.Add(Me.PB_WaveformPolarity2)
        Me.Controls.Add(Me.PB_WaveformPolarity1)
        Me.Controls.Add(Me.PB_WeldingType5)
        Me.Controls.Add(Me.PB_WeldingType4)
        Me.Controls.Add(Me.PB_WeldingType3)
        Me.Controls.Add(Me.PB_WeldingType2)
        Me.Controls.Add(Me.PB_WeldingType1)
        Me.Controls.Add(Me.PB_Process5)
        Me.Controls.Add(Me.PB_Process4)
        Me.Controls.Add(Me.PB_Process3)
        Me.Controls.Add(Me.PB_Process2)
        Me.Controls.Add(Me.PB_Process1)
        Me.Controls.Add(Me.L_EndDateMeasure)
        Me.Controls.Add(Me.L_JobsMeasure)
        Me.Controls.Add(Me.L_StartDateMeasure)
        Me.Controls.Add(Me.TB_Jobs)
        Me.Controls.Add(Me.L_WaveformPolarity)
        Me.Controls.Add(Me.L_WeldingType)
        Me.Controls.Add(Me.L_Process)
        Me.Controls.Add(Me.L_EndTime)
        Me.Controls.Add(Me.L_Jobs)
        Me.Controls.Add(Me.L_StartTime)
        Me.Controls.Add(Me.L_Title_JobPrice)
        Me.Controls.Add(Me.L_MachineSetupCurrency)
        Me.Controls.Add(Me.TB_MachineSetupPrice)
        Me.Controls.Add(Me.L_MachineSetupName)
        Me.Controls.Add(Me.L_MachineSetupMeasure)
        Me.Controls.Add(Me.TB_MachineSetupConsumer)
        Me.Controls.Add(Me.L_TotalCurrency)
        Me.Controls.Add(Me.L_JobTimeCurrency)
        Me.Controls.Add(Me.L_GasCurrency)
        Me.Controls.Add(Me.L_EnergyCurrency)
        Me.Controls.Add(Me.TB_JobTimePrice)
        Me.Controls.Add(Me.TB_GasPrice)
        Me.Controls.Add(Me.TB_EnergyPrice)
        Me.Controls.Add(Me.BT_Back)
        Me.Controls.Add(Me.L_Title_Total)
        Me.Controls.Add(Me.L_JobTimeName)
        Me.Controls.Add(Me.L_GasName)
        Me.Controls.Add(Me.L_EnergyName)
        Me.Controls.Add(Me.L_Title_SummaryData)
        Me.Controls.Add(Me.L_JobTimeMeasure)
        Me.Controls.Add(Me.L_GasMeasure)
        Me.Controls.Add(Me.L_EnergyMeasure)
        Me.Controls.Add(Me.TB_TotalPrice)
        Me.Controls.Add(Me.TB_JobTimeConsumer)
        Me.Controls.Add(Me.TB_GasConsumer)
        Me.Controls.Add(Me.TB_EnergyConsumer)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmTigSummaryData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Summary Data"
        CType(Me.PB_Process1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Process6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WeldingType6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_WaveformPolarity6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_EnergyConsumer As System.Windows.Forms.TextBox
    Friend WithEvents TB_GasConsumer As System.Windows.Forms.TextBox
    Friend WithEvents TB_JobTimeConsumer As System.Windows.Forms.TextBox
    Friend WithEvents L_EnergyMeasure As System.Windows.Forms.Label
    Friend WithEvents L_GasMeasure As System.Windows.Forms.Label
    Friend WithEvents L_JobTimeMeasure As System.Windows.Forms.Label
    Friend WithEvents L_Title_SummaryData As System.Windows.Forms.Label
    Friend WithEvents L_EnergyName As System.Windows.Forms.Label
    Friend WithEvents L_GasName As System.Windows.Forms.Label
    Friend WithEvents L_JobTimeName As System.Windows.Forms.Label
    Friend WithEvents BT_Back As System.Windows.Forms.Button
    Friend WithEvents L_JobTimeCurrency As System.Windows.Forms.Label
    Friend WithEvents L_GasCurrency As System.Windows.Forms.Label
    Friend WithEvents L_EnergyCurrency As System.Windows.Forms.Label
    Friend WithEvents TB_JobTimePrice As System.Windows.Forms.TextBox
    Friend WithEvents TB_GasPrice As System.Windows.Forms.TextBox
    Friend WithEvents TB_EnergyPrice As System.Windows.Forms.TextBox
    Friend WithEvents L_MachineSetupCurrency As System.Windows.Forms.Label
    Friend WithEvents TB_MachineSetupPrice As System.Windows.Forms.TextBox
    Friend WithEvents L_MachineSetupName As System.Windows.Forms.Label
    Friend WithEvents L_MachineSetupMeasure As System.Windows.Forms.Label
    Friend WithEvents TB_MachineSetupConsumer As System.Windows.Forms.TextBox
    Friend WithEvents L_Title_JobPrice As System.Windows.Forms.Label
    Friend WithEvents L_StartTime As System.Windows.Forms.Label
    Friend WithEvents L_Jobs As System.Windows.Forms.Label
    Friend WithEvents L_EndTime As System.Windows.Forms.Label
    Friend WithEvents L_Process As System.Windows.Forms.Label
    Friend WithEvents L_WeldingType As System.Windows.Forms.Label
    Friend WithEvents L_WaveformPolarity As System.Windows.Forms.Label
    Friend WithEvents TB_Jobs As System.Windows.Forms.TextBox
    Friend WithEvents L_StartDateMeasure As System.Windows.Forms.Label
    Friend WithEvents L_JobsMeasure As System.Windows.Forms.Label
    Friend WithEvents L_EndDateMeasure As System.Windows.Forms.Label
    Friend WithEvents PB_Process1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Process2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Process3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Process4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Process5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Process6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WeldingType6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_WaveformPolarity6 As System.Windows.Forms.PictureBox
    Friend WithEvents TB_StartTime As System.Windows.Forms.TextBox
    Friend WithEvents L_StartTimeMeasure As System.Windows.Forms.Label
    Friend WithEvents L_EndTimeMeasure As System.Windows.Forms.Label
    Friend WithEvents TB_EndTime As System.Windows.Forms.TextBox
    Friend WithEvents CB_Energy As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Gas As System.Windows.Forms.CheckBox
    Friend WithEvents CB_JobTime As System.Windows.Forms.CheckBox
    Friend WithEvents CB_MachineSetup As System.Windows.Forms.CheckBox
    Friend WithEvents BT_Print As System.Windows.Forms.Button
    Friend WithEvents L_BreakTimeMeasure As System.Windows.Forms.Label
    Friend WithEvents TB_BreakTimeConsumer As System.Windows.Forms.TextBox
    Friend WithEvents L_BreakTimeName As System.Windows.Forms.Label
    Friend WithEvents CB_BreakTime As System.Windows.Forms.CheckBox
    Friend WithEvents L_BreakTimeCurrency As System.Windows.Forms.Label
    Friend WithEvents TB_BreakTimePrice As System.Windows.Forms.TextBox
    Friend WithEvents FD_Title As System.Windows.Forms.FontDialog
    Friend WithEvents FD_Name As System.Windows.Forms.FontDialog
    Friend WithEvents FD_MeasureCurrency As System.Windows.Forms.FontDialog
    Friend WithEvents FD_ConsumerPrice As System.Windows.Forms.FontDialog
    Friend WithEvents FD_Total As System.Windows.Forms.FontDialog
    Friend WithEvents FD_TotalCurrency As System.Windows.Forms.FontDialog
    Friend WithEvents TB_StartDate As System.Windows.Forms.TextBox
    Friend WithEvents TB_EndDate As System.Windows.Forms.TextBox
    Friend WithEvents TB_TotalPrice As System.Windows.Forms.TextBox
    Friend WithEvents L_Title_Total As System.Windows.Forms.Label
    Friend WithEvents L_TotalCurrency As System.Windows.Forms.Label
    Friend WithEvents CB_Total As System.Windows.Forms.CheckBox
End Class
