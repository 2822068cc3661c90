<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMigMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMigMenu))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.SS = New System.Windows.Forms.StatusStrip()
        Me.TSSL_FileName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSL_SN = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSL_Name = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PageSetupDialog = New System.Windows.Forms.PageSetupDialog()
        Me.TSM_MigOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigSummaryData = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigManualSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigStrRowData = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigStrRowDataFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_MigStrRowDataDGV = New System.Windows.Forms.ToolStripMenuItem()
        Me.FD_DGVHeader = New System.Windows.Forms.FontDialog()
        Me.FD_DGVCell = New System.Windows.Forms.FontDialog()
        Me.MS = New System.Windows.Forms.MenuStrip()
        Me.MSB_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Setting = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Graphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_SummaryData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_MigManualSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_ExportFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Close = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataDGV = New System.Windows.Forms.ToolStripMenuItem()
        Me.DGV_Mig = New System.Windows.Forms.DataGridView()
        Me.DGV_JOB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_JobSelection = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DGV_Firmware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_StratTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_JobTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_BreakTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Process = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_WireMaterial = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_WireDiameter = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Gas = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Modality = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Speed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DVG_Current = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Voltage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Torch = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Alarm = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DGV_WireWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_WirePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_GasLiter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_GasPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EnergyConsumer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EnergyPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_JobPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_BreakTimePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MS.SuspendLayout()
        CType(Me.DGV_Mig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OFD
        '
        Me.OFD.FileName = "OFD"
        '
        'SFD
        '
        Me.SFD.FileName = "WeldingDataMig"
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument
        Me.PrintDialog.UseEXDialog = True
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog.Visible = False
        '
        'SS
        '
        Me.SS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSL_FileName, Me.TSSL_SN, Me.TSSL_Name})
        Me.SS.Location = New System.Drawing.Point(0, 675)
        Me.SS.Name = "SS"
        Me.SS.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.SS.Size = New System.Drawing.Size(1008, 22)
        Me.SS.TabIndex = 26
        Me.SS.TabStop = True
        Me.SS.Text = "StatusStrip1"
        '
        'TSSL_FileName
        '
        Me.TSSL_FileName.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.TSSL_FileName.BackColor = System.Drawing.SystemColors.Control
        Me.TSSL_FileName.Name = "TSSL_FileName"
        Me.TSSL_FileName.Size = New System.Drawing.Size(0, 17)
        Me.TSSL_FileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TSSL_SN
        '
        Me.TSSL_SN.BackColor = System.Drawing.SystemColors.Control
        Me.TSSL_SN.Name = "TSSL_SN"
        Me.TSSL_SN.Size = New System.Drawing.Size(991, 17)
        Me.TSSL_SN.Spring = True
        Me.TSSL_SN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TSSL_Name
        '
        Me.TSSL_Name.BackColor = System.Drawing.SystemColors.Control
        Me.TSSL_Name.Name = "TSSL_Name"
        Me.TSSL_Name.Size = New System.Drawing.Size(0, 17)
        Me.TSSL_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PageSetupDialog
        '
        Me.PageSetupDialog.Document = Me.PrintDocument
        '
        'TSM_MigOpen
        '
        Me.TSM_MigOpen.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigOpen.Image = CType(resources.GetObject("TSM_MigOpen.Image"), System.Drawing.Image)
        Me.TSM_MigOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigOpen.Name = "TSM_MigOpen"
        Me.TSM_MigOpen.Size = New System.Drawing.Size(47, 50)
        Me.TSM_MigOpen.Text = "Open"
        Me.TSM_MigOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigSetting
        '
        Me.TSM_MigSetting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigSetting.Image = CType(resources.GetObject("TSM_MigSetting.Image"), System.Drawing.Image)
        Me.TSM_MigSetting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigSetting.Name = "TSM_MigSetting"
        Me.TSM_MigSetting.Size = New System.Drawing.Size(55, 50)
        Me.TSM_MigSetting.Text = "Setting"
        Me.TSM_MigSetting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigGraphic
        '
        Me.TSM_MigGraphic.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigGraphic.Image = CType(resources.GetObject("TSM_MigGraphic.Image"), System.Drawing.Image)
        Me.TSM_MigGraphic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigGraphic.Name = "TSM_MigGraphic"
        Me.TSM_MigGraphic.Size = New System.Drawing.Size(58, 50)
        Me.TSM_MigGraphic.Text = "Graphic"
        Me.TSM_MigGraphic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigSummaryData
        '
        Me.TSM_MigSummaryData.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigSummaryData.Image = CType(resources.GetObject("TSM_MigSummaryData.Image"), System.Drawing.Image)
        Me.TSM_MigSummaryData.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigSummaryData.Name = "TSM_MigSummaryData"
        Me.TSM_MigSummaryData.Size = New System.Drawing.Size(94, 50)
        Me.TSM_MigSummaryData.Text = "Summary Data"
        Me.TSM_MigSummaryData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigManualSetting
        '
        Me.TSM_MigManualSetting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigManualSetting.Image = CType(resources.GetObject("TSM_MigManualSetting.Image"), System.Drawing.Image)
        Me.TSM_MigManualSetting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigManualSetting.Name = "TSM_MigManualSetting"
        Me.TSM_MigManualSetting.Size = New System.Drawing.Size(118, 50)
        Me.TSM_MigManualSetting.Text = "Mig Manual Setting"
        Me.TSM_MigManualSetting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigClose
        '
        Me.TSM_MigClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_MigClose.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigClose.Image = CType(resources.GetObject("TSM_MigClose.Image"), System.Drawing.Image)
        Me.TSM_MigClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigClose.Name = "TSM_MigClose"
        Me.TSM_MigClose.Size = New System.Drawing.Size(47, 50)
        Me.TSM_MigClose.Text = "Close"
        Me.TSM_MigClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigStrRowData
        '
        Me.TSM_MigStrRowData.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_MigStrRowData.Name = "TSM_MigStrRowData"
        Me.TSM_MigStrRowData.Size = New System.Drawing.Size(71, 50)
        Me.TSM_MigStrRowData.Text = "ValueData"
        Me.TSM_MigStrRowData.Visible = False
        '
        'TSM_MigInfo
        '
        Me.TSM_MigInfo.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_MigInfo.Image = CType(resources.GetObject("TSM_MigInfo.Image"), System.Drawing.Image)
        Me.TSM_MigInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_MigInfo.Name = "TSM_MigInfo"
        Me.TSM_MigInfo.Size = New System.Drawing.Size(44, 50)
        Me.TSM_MigInfo.Text = "Info"
        Me.TSM_MigInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_MigStrRowDataFilter
        '
        Me.TSM_MigStrRowDataFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_MigStrRowDataFilter.Name = "TSM_MigStrRowDataFilter"
        Me.TSM_MigStrRowDataFilter.Size = New System.Drawing.Size(97, 50)
        Me.TSM_MigStrRowDataFilter.Text = "ValueDataFilter"
        Me.TSM_MigStrRowDataFilter.Visible = False
        '
        'TSM_MigStrRowDataDGV
        '
        Me.TSM_MigStrRowDataDGV.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_MigStrRowDataDGV.Name = "TSM_MigStrRowDataDGV"
        Me.TSM_MigStrRowDataDGV.Size = New System.Drawing.Size(94, 50)
        Me.TSM_MigStrRowDataDGV.Text = "ValueDataDGV"
        Me.TSM_MigStrRowDataDGV.Visible = False
        '
        'FD_DGVHeader
        '
        Me.FD_DGVHeader.Color = System.Drawing.Color.White
        Me.FD_DGVHeader.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_DGVCell
        '
        Me.FD_DGVCell.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'MS
        '
        Me.MS.BackColor = System.Drawing.SystemColors.Control
        Me.MS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSB_Open, Me.MSB_Setting, Me.MSB_Graphic, Me.MSB_SummaryData, Me.MSB_MigManualSetting, Me.MSB_ExportFile, Me.MSB_Info, Me.MSB_Close, Me.MSB_StrRowData, Me.MSB_StrRowDataFilter, Me.MSB_StrRowDataDGV})
        Me.MS.Location = New System.Drawing.Point(0, 0)
        Me.MS.Name = "MS"
        Me.MS.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MS.Size = New System.Drawing.Size(1008, 54)
        Me.MS.TabIndex = 29
        Me.MS.Text = "MenuStrip1"
        '
        'MSB_Open
        '
        Me.MSB_Open.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Open.Image = My.Resources.Resources.Open
        Me.MSB_Open.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Open.Name = "MSB_Open"
        Me.MSB_Open.Size = New System.Drawing.Size(47, 50)
        Me.MSB_Open.Text = "Open"
        Me.MSB_Open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Setting
        '
        Me.MSB_Setting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Setting.Image = My.Resources.Resources.Settings
        Me.MSB_Setting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Setting.Name = "MSB_Setting"
        Me.MSB_Setting.Size = New System.Drawing.Size(55, 50)
        Me.MSB_Setting.Text = "Setting"
        Me.MSB_Setting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Graphic
        '
        Me.MSB_Graphic.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Graphic.Image = My.Resources.Resources.Graphic
        Me.MSB_Graphic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Graphic.Name = "MSB_Graphic"
        Me.MSB_Graphic.Size = New System.Drawing.Size(58, 50)
        Me.MSB_Graphic.Text = "Graphic"
        Me.MSB_Graphic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_SummaryData
        '
        Me.MSB_SummaryData.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_SummaryData.Image = My.Resources.Resources.WeldingReport
        Me.MSB_SummaryData.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_SummaryData.Name = "MSB_SummaryData"
        Me.MSB_SummaryData.Size = New System.Drawing.Size(94, 50)
        Me.MSB_SummaryData.Text = "Summary Data"
        Me.MSB_SummaryData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_MigManualSetting
        '
        Me.MSB_MigManualSetting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_MigManualSetting.Image = My.Resources.Resources.SettingManual
        Me.MSB_MigManualSetting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_MigManualSetting.Name = "MSB_MigManualSetting"
        Me.MSB_MigManualSetting.Size = New System.Drawing.Size(118, 50)
        Me.MSB_MigManualSetting.Text = "Mig Manual Setting"
        Me.MSB_MigManualSetting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_ExportFile
        '
        Me.MSB_ExportFile.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_ExportFile.Image = My.Resources.Resources.ExportFile
        Me.MSB_ExportFile.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_ExportFile.Name = "MSB_ExportFile"
        Me.MSB_ExportFile.Size = New System.Drawing.Size(74, 50)
        Me.MSB_ExportFile.Text = "Export File"
        Me.MSB_ExportFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Info
        '
        Me.MSB_Info.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Info.Image = My.Resources.Resources.Info
        Me.MSB_Info.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Info.Name = "MSB_Info"
        Me.MSB_Info.Size = New System.Drawing.Size(44, 50)
        Me.MSB_Info.Text = "Info"
        Me.MSB_Info.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Close
        '
        Me.MSB_Close.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_Close.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Close.Image = My.Resources.Resources.Close
        Me.MSB_Close.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Close.Name = "MSB_Close"
        Me.MSB_Close.Size = New System.Drawing.Size(47, 50)
        Me.MSB_Close.Text = "Close"
        Me.MSB_Close.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_StrRowData
        '
        Me.MSB_StrRowData.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowData.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_StrRowData.Name = "MSB_StrRowData"
        Me.MSB_StrRowData.Size = New System.Drawing.Size(71, 50)
        Me.MSB_StrRowData.Text = "ValueData"
        Me.MSB_StrRowData.Visible = False
        '
        'MSB_StrRowDataFilter
        '
        Me.MSB_StrRowDataFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataFilter.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_StrRowDataFilter.Name = "MSB_StrRowDataFilter"
        Me.MSB_StrRowDataFilter.Size = New System.Drawing.Size(97, 50)
        Me.MSB_StrRowDataFilter.Text = "ValueDataFilter"
        Me.MSB_StrRowDataFilter.Visible = False
        '
        'MSB_StrRowDataDGV
        '
        Me.MSB_StrRowDataDGV.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataDGV.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_StrRowDataDGV.Name = "MSB_StrRowDataDGV"
        Me.MSB_StrRowDataDGV.Size = New System.Drawing.Size(93, 50)
        Me.MSB_StrRowDataDGV.Text = "ValueDataDGV"
        Me.MSB_StrRowDataDGV.Visible = False
        '
        'DGV_Mig
        '
        Me.DGV_Mig.AllowUserToAddRows = False
        Me.DGV_Mig.AllowUserToDeleteRows = False
        Me.DGV_Mig.AllowUserToResizeColumns = False
        Me.DGV_Mig.AllowUserToResizeRows = False
        Me.DGV_Mig.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Mig.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Mig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Mig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGV_JOB, Me.DGV_JobSelection, Me.DGV_Firmware, Me.DGV_Date, Me.DGV_StratTime, Me.DGV_EndTime, Me.DGV_JobTime, Me.DGV_BreakTime, Me.DGV_Process, Me.DGV_WireMaterial, Me.DGV_WireDiameter, Me.DGV_Gas, Me.DGV_Modality, Me.DGV_Speed, Me.DVG_Current, Me.DGV_Voltage, Me.DGV_Torch, Me.DGV_Alarm, Me.DGV_WireWeight, Me.DGV_WirePrice, Me.DGV_GasLiter, Me.DGV_GasPrice, Me.DGV_EnergyConsumer, Me.DGV_EnergyPrice, Me.DGV_JobPrice, Me.DGV_BreakTimePrice})
        Me.DGV_Mig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_Mig.Location = New System.Drawing.Point(0, 54)
        Me.DGV_Mig.Name = "DGV_Mig"
        Me.DGV_Mig.Size = New System.Drawing.Size(1008, 621)
        Me.DGV_Mig.TabIndex = 30
        '
        'DGV_JOB
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_JOB.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_JOB.DividerWidth = 1
        Me.DGV_JOB.FillWeight = 70.0!
        Me.DGV_JOB.HeaderText = "JOB"
        Me.DGV_JOB.Name = "DGV_JOB"
        Me.DGV_JOB.ReadOnly = True
        Me.DGV_JOB.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_JOB.Width = 70
        '
        'DGV_JobSelection
        '
        Me.DGV_JobSelection.DividerWidth = 1
        Me.DGV_JobSelection.FillWeight = 35.0!
        Me.DGV_JobSelection.HeaderText = ""
        Me.DGV_JobSelection.Name = "DGV_JobSelection"
        Me.DGV_JobSelection.Width = 35
        '
        'DGV_Firmware
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Firmware.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Firmware.DividerWidth = 1
        Me.DGV_Firmware.HeaderText = "FIRMWARE"
        Me.DGV_Firmware.Name = "DGV_Firmware"
        Me.DGV_Firmware.ReadOnly = True
        Me.DGV_Firmware.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Firmware.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGV_Date
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Date.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Date.DividerWidth = 1
        Me.DGV_Date.FillWeight = 130.0!
        Me.DGV_Date.HeaderText = "DATE"
        Me.DGV_Date.Name = "DGV_Date"
        Me.DGV_Date.ReadOnly = True
        Me.DGV_Date.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Date.Width = 130
        '
        'DGV_StratTime
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_StratTime.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_StratTime.DividerWidth = 1
        Me.DGV_StratTime.FillWeight = 130.0!
        Me.DGV_StratTime.HeaderText = "START TIME"
        Me.DGV_StratTime.Name = "DGV_StratTime"
        Me.DGV_StratTime.ReadOnly = True
        Me.DGV_StratTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_StratTime.Width = 130
        '
        'DGV_EndTime
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_EndTime.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_EndTime.DividerWidth = 1
        Me.DGV_EndTime.FillWeight = 130.0!
        Me.DGV_EndTime.HeaderText = "END TIME"
        Me.DGV_EndTime.Name = "DGV_EndTime"
        Me.DGV_EndTime.ReadOnly = True
        Me.DGV_EndTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_EndTime.Width = 130
        '
        'DGV_JobTime
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_JobTime.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_JobTime.DividerWidth = 1
        Me.DGV_JobTime.FillWeight = 130.0!
        Me.DGV_JobTime.HeaderText = "JOB TIME"
        Me.DGV_JobTime.Name = "DGV_JobTime"
        Me.DGV_JobTime.ReadOnly = True
        Me.DGV_JobTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_JobTime.Width = 130
        '
        'DGV_BreakTime
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_BreakTime.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_BreakTime.DividerWidth = 1
        Me.DGV_BreakTime.FillWeight = 130.0!
        Me.DGV_BreakTime.HeaderText = "BREAK TIME"
        Me.DGV_BreakTime.Name = "DGV_BreakTime"
        Me.DGV_BreakTime.ReadOnly = True
        Me.DGV_BreakTime.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BreakTime.Width = 130
        '
        'DGV_Process
        '
        Me.DGV_Process.DividerWidth = 1
        Me.DGV_Process.HeaderText = "PROCESS"
        Me.DGV_Process.Name = "DGV_Process"
        Me.DGV_Process.ReadOnly = True
        Me.DGV_Process.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_WireMaterial
        '
        Me.DGV_WireMaterial.DividerWidth = 1
        Me.DGV_WireMaterial.HeaderText = "WIRE MATERIAL"
        Me.DGV_WireMaterial.Name = "DGV_WireMaterial"
        Me.DGV_WireMaterial.ReadOnly = True
        Me.DGV_WireMaterial.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_WireDiameter
        '
        Me.DGV_WireDiameter.DividerWidth = 1
        Me.DGV_WireDiameter.HeaderText = "WIRE DIAMETER"
        Me.DGV_WireDiameter.Name = "DGV_WireDiameter"
        Me.DGV_WireDiameter.ReadOnly = True
        Me.DGV_WireDiameter.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Gas
        '
        Me.DGV_Gas.DividerWidth = 1
        Me.DGV_Gas.HeaderText = "GAS"
        Me.DGV_Gas.Name = "DGV_Gas"
        Me.DGV_Gas.ReadOnly = True
        Me.DGV_Gas.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Modality
        '
        Me.DGV_Modality.DividerWidth = 1
        Me.DGV_Modality.HeaderText = "MODALITY"
        Me.DGV_Modality.Name = "DGV_Modality"
        Me.DGV_Modality.ReadOnly = True
        Me.DGV_Modality.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Speed
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N6"
        Me.DGV_Speed.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_Speed.DividerWidth = 1
        Me.DGV_Speed.HeaderText = "SPEED"
        Me.DGV_Speed.Name = "DGV_Speed"
        Me.DGV_Speed.ReadOnly = True
        Me.DGV_Speed.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Speed.Width = 130
        '
        'DVG_Current
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N6"
        Me.DVG_Current.DefaultCellStyle = DataGridViewCellStyle10
        Me.DVG_Current.DividerWidth = 1
        Me.DVG_Current.HeaderText = "CURRENT"
        Me.DVG_Current.Name = "DVG_Current"
        Me.DVG_Current.ReadOnly = True
        Me.DVG_Current.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Voltage
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N6"
        Me.DGV_Voltage.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_Voltage.DividerWidth = 1
        Me.DGV_Voltage.HeaderText = "VOLTAGE"
        Me.DGV_Voltage.Name = "DGV_Voltage"
        Me.DGV_Voltage.ReadOnly = True
        Me.DGV_Voltage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Torch
        '
        Me.DGV_Torch.DividerWidth = 1
        Me.DGV_Torch.HeaderText = "TORCH"
        Me.DGV_Torch.Name = "DGV_Torch"
        Me.DGV_Torch.ReadOnly = True
        Me.DGV_Torch.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Alarm
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Alarm.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_Alarm.DividerWidth = 1
        Me.DGV_Alarm.HeaderText = "ALARM"
        Me.DGV_Alarm.Name = "DGV_Alarm"
        Me.DGV_Alarm.ReadOnly = True
        Me.DGV_Alarm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_WireWeight
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N6"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DGV_WireWeight.DefaultCellStyle = DataGridViewCellStyle13
        Me.DGV_WireWeight.DividerWidth = 1
        Me.DGV_WireWeight.HeaderText = "WIRE WEIGHT"
        Me.DGV_WireWeight.Name = "DGV_WireWeight"
        Me.DGV_WireWeight.ReadOnly = True
        Me.DGV_WireWeight.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_WirePrice
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N6"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DGV_WirePrice.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_WirePrice.DividerWidth = 1
        Me.DGV_WirePrice.HeaderText = "WIRE PRICE"
        Me.DGV_WirePrice.Name = "DGV_WirePrice"
        Me.DGV_WirePrice.ReadOnly = True
        Me.DGV_WirePrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_GasLiter
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N6"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DGV_GasLiter.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_GasLiter.DividerWidth = 1
        Me.DGV_GasLiter.HeaderText = "GAS LITER"
        Me.DGV_GasLiter.Name = "DGV_GasLiter"
        Me.DGV_GasLiter.ReadOnly = True
        Me.DGV_GasLiter.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_GasPrice
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N6"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DGV_GasPrice.DefaultCellStyle = DataGridViewCellStyle16
        Me.DGV_GasPrice.DividerWidth = 1
        Me.DGV_GasPrice.HeaderText = "GAS PRICE"
        Me.DGV_GasPrice.Name = "DGV_GasPrice"
        Me.DGV_GasPrice.ReadOnly = True
        Me.DGV_GasPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_EnergyConsumer
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N6"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DGV_EnergyConsumer.DefaultCellStyle = DataGridViewCellStyle17
        Me.DGV_EnergyConsumer.DividerWidth = 1
        Me.DGV_EnergyConsumer.HeaderText = "ENERGY CONSUMED"
        Me.DGV_EnergyConsumer.Name = "DGV_EnergyConsumer"
        Me.DGV_EnergyConsumer.ReadOnly = True
        Me.DGV_EnergyConsumer.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_EnergyPrice
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "N6"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DGV_EnergyPrice.DefaultCellStyle = DataGridViewCellStyle18
        Me.DGV_EnergyPrice.DividerWidth = 1
        Me.DGV_EnergyPrice.HeaderText = "ENERGY PRICE"
        Me.DGV_EnergyPrice.Name = "DGV_EnergyPrice"
        Me.DGV_EnergyPrice.ReadOnly = True
        Me.DGV_EnergyPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_EnergyPrice.Width = 130
        '
        'DGV_JobPrice
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_JobPrice.DefaultCellStyle = DataGridViewCellStyle19
        Me.DGV_JobPrice.DividerWidth = 1
        Me.DGV_JobPrice.HeaderText = "JOB PRICE"
        Me.DGV_JobPrice.Name = "DGV_JobPrice"
        Me.DGV_JobPrice.ReadOnly = True
        Me.DGV_JobPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_BreakTimePrice
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_BreakTimePrice.DefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_BreakTimePrice.DividerWidth = 1
        Me.DGV_BreakTimePrice.HeaderText = "BREAK TIME PRICE"
        Me.DGV_BreakTimePrice.Name = "DGV_BreakTimePrice"
        Me.DGV_BreakTimePrice.ReadOnly = True
        Me.DGV_BreakTimePrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BreakTimePrice.Width = 130
        '
        'FrmMigMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1008, 697)
        Me.Controls.Add(Me.DGV_Mig)
        Me.Controls.Add(Me.MS)
        Me.Controls.Add(Me.SS)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMigMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welding Data Management"
        Me.MS.ResumeLayout(False)
        Me.MS.PerformLayout()
        CType(Me.DGV_Mig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TSL_CodeFirmware As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSL_Firmware As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SS As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridViewDisableButtonColumn1 As WeldingDataManagement.DataGridViewDisableButtonColumn
    Friend WithEvents PageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents TSS4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSB_Settings As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSM_MigOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigStrRowData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigSummaryData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FD_DGVHeader As System.Windows.Forms.FontDialog
    Friend WithEvents TSM_MigGraphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigManualSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigStrRowDataFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM_MigStrRowDataDGV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSSL_Name As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSSL_SN As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSSL_FileName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FD_DGVCell As System.Windows.Forms.FontDialog
    Friend WithEvents MS As System.Windows.Forms.MenuStrip
    Friend WithEvents MSB_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_Setting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_Graphic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_SummaryData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_MigManualSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_Close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_StrRowData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataDGV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGV_Mig As System.Windows.Forms.DataGridView
    Friend WithEvents MSB_ExportFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGV_JOB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_JobSelection As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DGV_Firmware As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_StratTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_EndTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_JobTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_BreakTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Process As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_WireMaterial As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_WireDiameter As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_Gas As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_Modality As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_Speed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DVG_Current As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Voltage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Torch As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_Alarm As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DGV_WireWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_WirePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_GasLiter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_GasPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_EnergyConsumer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_EnergyPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_JobPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_BreakTimePrice As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
