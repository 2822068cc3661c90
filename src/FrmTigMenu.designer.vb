<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTigMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTigMenu))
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
        Me.MSB_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Setting = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Graphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_SummaryData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Close = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataDGV = New System.Windows.Forms.ToolStripMenuItem()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog = New System.Windows.Forms.PageSetupDialog()
        Me.FD_DGVHeader = New System.Windows.Forms.FontDialog()
        Me.FD_DGVCell = New System.Windows.Forms.FontDialog()
        Me.TSM_TigOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigGraphic = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigSummaryData = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigStrRowData = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigStrRowDataFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM_TigStrRowDataDGV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SS = New System.Windows.Forms.StatusStrip()
        Me.TSSL_FileName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSL_SN = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSL_Name = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MS = New System.Windows.Forms.MenuStrip()
        Me.MSB_OpenTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_SettingTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_GraphicTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_SummaryDataTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_CloseTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_ExportFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_InfoTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataFilterTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_StrRowDataDGVTig = New System.Windows.Forms.ToolStripMenuItem()
        Me.DGV_Tig = New System.Windows.Forms.DataGridView()
        Me.DGV_JOB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_JobSelection = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DGV_Firmware = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_StratTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_JobTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_BreakTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Process = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_WeldingType = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_WaveformPolarity = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Modality = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_TorchCode = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_RemoteCode = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Alarm = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DGV_GasLiter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_GasPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EnergyConsumer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_EnergyPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Tig_JobPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_Tig_BreakTimePrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MS.SuspendLayout()
        CType(Me.DGV_Tig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MSB_Open
        '
        Me.MSB_Open.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Open.Image = CType(resources.GetObject("MSB_Open.Image"), System.Drawing.Image)
        Me.MSB_Open.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Open.Name = "MSB_Open"
        Me.MSB_Open.Size = New System.Drawing.Size(47, 50)
        Me.MSB_Open.Text = "Open"
        Me.MSB_Open.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Setting
        '
        Me.MSB_Setting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Setting.Image = CType(resources.GetObject("MSB_Setting.Image"), System.Drawing.Image)
        Me.MSB_Setting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Setting.Name = "MSB_Setting"
        Me.MSB_Setting.Size = New System.Drawing.Size(55, 50)
        Me.MSB_Setting.Text = "Setting"
        Me.MSB_Setting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Graphic
        '
        Me.MSB_Graphic.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Graphic.Image = CType(resources.GetObject("MSB_Graphic.Image"), System.Drawing.Image)
        Me.MSB_Graphic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Graphic.Name = "MSB_Graphic"
        Me.MSB_Graphic.Size = New System.Drawing.Size(58, 50)
        Me.MSB_Graphic.Text = "Graphic"
        Me.MSB_Graphic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_SummaryData
        '
        Me.MSB_SummaryData.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_SummaryData.Image = CType(resources.GetObject("MSB_SummaryData.Image"), System.Drawing.Image)
        Me.MSB_SummaryData.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_SummaryData.Name = "MSB_SummaryData"
        Me.MSB_SummaryData.Size = New System.Drawing.Size(94, 50)
        Me.MSB_SummaryData.Text = "Summary Data"
        Me.MSB_SummaryData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Close
        '
        Me.MSB_Close.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_Close.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Close.Image = CType(resources.GetObject("MSB_Close.Image"), System.Drawing.Image)
        Me.MSB_Close.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Close.Name = "MSB_Close"
        Me.MSB_Close.Size = New System.Drawing.Size(47, 50)
        Me.MSB_Close.Text = "Close"
        Me.MSB_Close.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_StrRowData
        '
        Me.MSB_StrRowData.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowData.Name = "MSB_StrRowData"
        Me.MSB_StrRowData.Size = New System.Drawing.Size(71, 50)
        Me.MSB_StrRowData.Text = "ValueData"
        '
        'MSB_Info
        '
        Me.MSB_Info.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Info.Image = CType(resources.GetObject("MSB_Info.Image"), System.Drawing.Image)
        Me.MSB_Info.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Info.Name = "MSB_Info"
        Me.MSB_Info.Size = New System.Drawing.Size(44, 50)
        Me.MSB_Info.Text = "Info"
        Me.MSB_Info.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_StrRowDataFilter
        '
        Me.MSB_StrRowDataFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataFilter.Name = "MSB_StrRowDataFilter"
        Me.MSB_StrRowDataFilter.Size = New System.Drawing.Size(97, 50)
        Me.MSB_StrRowDataFilter.Text = "ValueDataFilter"
        '
        'MSB_StrRowDataDGV
        '
        Me.MSB_StrRowDataDGV.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataDGV.Name = "MSB_StrRowDataDGV"
        Me.MSB_StrRowDataDGV.Size = New System.Drawing.Size(94, 50)
        Me.MSB_StrRowDataDGV.Text = "ValueDataDGV"
        '
        'OFD
        '
        Me.OFD.FileName = "OFD"
        '
        'SFD
        '
        Me.SFD.FileName = "WeldingDataTig"
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument
        Me.PrintDialog.UseEXDialog = True
        '
        'PrintDocument
        '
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
        'PageSetupDialog
        '
        Me.PageSetupDialog.Document = Me.PrintDocument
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
        'TSM_TigOpen
        '
        Me.TSM_TigOpen.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigOpen.Image = CType(resources.GetObject("TSM_TigOpen.Image"), System.Drawing.Image)
        Me.TSM_TigOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigOpen.Name = "TSM_TigOpen"
        Me.TSM_TigOpen.Size = New System.Drawing.Size(47, 50)
        Me.TSM_TigOpen.Text = "Open"
        Me.TSM_TigOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigSetting
        '
        Me.TSM_TigSetting.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigSetting.Image = CType(resources.GetObject("TSM_TigSetting.Image"), System.Drawing.Image)
        Me.TSM_TigSetting.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigSetting.Name = "TSM_TigSetting"
        Me.TSM_TigSetting.Size = New System.Drawing.Size(55, 50)
        Me.TSM_TigSetting.Text = "Setting"
        Me.TSM_TigSetting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigGraphic
        '
        Me.TSM_TigGraphic.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigGraphic.Image = CType(resources.GetObject("TSM_TigGraphic.Image"), System.Drawing.Image)
        Me.TSM_TigGraphic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigGraphic.Name = "TSM_TigGraphic"
        Me.TSM_TigGraphic.Size = New System.Drawing.Size(58, 50)
        Me.TSM_TigGraphic.Text = "Graphic"
        Me.TSM_TigGraphic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigSummaryData
        '
        Me.TSM_TigSummaryData.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigSummaryData.Image = CType(resources.GetObject("TSM_TigSummaryData.Image"), System.Drawing.Image)
        Me.TSM_TigSummaryData.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigSummaryData.Name = "TSM_TigSummaryData"
        Me.TSM_TigSummaryData.Size = New System.Drawing.Size(94, 50)
        Me.TSM_TigSummaryData.Text = "Summary Data"
        Me.TSM_TigSummaryData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigClose
        '
        Me.TSM_TigClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_TigClose.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigClose.Image = CType(resources.GetObject("TSM_TigClose.Image"), System.Drawing.Image)
        Me.TSM_TigClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigClose.Name = "TSM_TigClose"
        Me.TSM_TigClose.Size = New System.Drawing.Size(47, 50)
        Me.TSM_TigClose.Text = "Close"
        Me.TSM_TigClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigStrRowData
        '
        Me.TSM_TigStrRowData.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_TigStrRowData.Name = "TSM_TigStrRowData"
        Me.TSM_TigStrRowData.Size = New System.Drawing.Size(71, 50)
        Me.TSM_TigStrRowData.Text = "ValueData"
        '
        'TSM_TigInfo
        '
        Me.TSM_TigInfo.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSM_TigInfo.Image = CType(resources.GetObject("TSM_TigInfo.Image"), System.Drawing.Image)
        Me.TSM_TigInfo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TSM_TigInfo.Name = "TSM_TigInfo"
        Me.TSM_TigInfo.Size = New System.Drawing.Size(44, 50)
        Me.TSM_TigInfo.Text = "Info"
        Me.TSM_TigInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TSM_TigStrRowDataFilter
        '
        Me.TSM_TigStrRowDataFilter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_TigStrRowDataFilter.Name = "TSM_TigStrRowDataFilter"
        Me.TSM_TigStrRowDataFilter.Size = New System.Drawing.Size(97, 50)
        Me.TSM_TigStrRowDataFilter.Text = "ValueDataFilter"
        '
        'TSM_TigStrRowDataDGV
        '
        Me.TSM_TigStrRowDataDGV.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TSM_TigStrRowDataDGV.Name = "TSM_TigStrRowDataDGV"
        Me.TSM_TigStrRowDataDGV.Size = New System.Drawing.Size(94, 50)
        Me.TSM_TigStrRowDataDGV.Text = "ValueDataDGV"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(23, 23)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(23, 23)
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
        'MS
        '
        Me.MS.BackColor = System.Drawing.SystemColors.Control
        Me.MS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSB_OpenTig, Me.MSB_SettingTig, Me.MSB_GraphicTig, Me.MSB_SummaryDataTig, Me.MSB_CloseTig, Me.MSB_StrRowDataTig, Me.MSB_ExportFile, Me.MSB_InfoTig, Me.MSB_StrRowDataFilterTig, Me.MSB_StrRowDataDGVTig})
        Me.MS.Location = New System.Drawing.Point(0, 0)
        Me.MS.Name = "MS"
        Me.MS.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MS.Size = New System.Drawing.Size(1008, 54)
        Me.MS.TabIndex = 36
        Me.MS.Text = "MenuStrip1"
        '
        'MSB_OpenTig
        '
        Me.MSB_OpenTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_OpenTig.Image = My.Resources.Resources.Open
        Me.MSB_OpenTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_OpenTig.Name = "MSB_OpenTig"
        Me.MSB_OpenTig.Size = New System.Drawing.Size(47, 50)
        Me.MSB_OpenTig.Text = "Open"
        Me.MSB_OpenTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_SettingTig
        '
        Me.MSB_SettingTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_SettingTig.Image = My.Resources.Resources.Settings
        Me.MSB_SettingTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_SettingTig.Name = "MSB_SettingTig"
        Me.MSB_SettingTig.Size = New System.Drawing.Size(55, 50)
        Me.MSB_SettingTig.Text = "Setting"
        Me.MSB_SettingTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_GraphicTig
        '
        Me.MSB_GraphicTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_GraphicTig.Image = My.Resources.Resources.Graphic
        Me.MSB_GraphicTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_GraphicTig.Name = "MSB_GraphicTig"
        Me.MSB_GraphicTig.Size = New System.Drawing.Size(58, 50)
        Me.MSB_GraphicTig.Text = "Graphic"
        Me.MSB_GraphicTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_SummaryDataTig
        '
        Me.MSB_SummaryDataTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_SummaryDataTig.Image = My.Resources.Resources.WeldingReport
        Me.MSB_SummaryDataTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_SummaryDataTig.Name = "MSB_SummaryDataTig"
        Me.MSB_SummaryDataTig.Size = New System.Drawing.Size(94, 50)
        Me.MSB_SummaryDataTig.Text = "Summary Data"
        Me.MSB_SummaryDataTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_CloseTig
        '
        Me.MSB_CloseTig.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_CloseTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_CloseTig.Image = My.Resources.Resources.Close
        Me.MSB_CloseTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_CloseTig.Name = "MSB_CloseTig"
        Me.MSB_CloseTig.Size = New System.Drawing.Size(47, 50)
        Me.MSB_CloseTig.Text = "Close"
        Me.MSB_CloseTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_StrRowDataTig
        '
        Me.MSB_StrRowDataTig.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataTig.Name = "MSB_StrRowDataTig"
        Me.MSB_StrRowDataTig.Size = New System.Drawing.Size(71, 50)
        Me.MSB_StrRowDataTig.Text = "ValueData"
        Me.MSB_StrRowDataTig.Visible = False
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
        'MSB_InfoTig
        '
        Me.MSB_InfoTig.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_InfoTig.Image = My.Resources.Resources.Info
        Me.MSB_InfoTig.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_InfoTig.Name = "MSB_InfoTig"
        Me.MSB_InfoTig.Size = New System.Drawing.Size(44, 50)
        Me.MSB_InfoTig.Text = "Info"
        Me.MSB_InfoTig.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_StrRowDataFilterTig
        '
        Me.MSB_StrRowDataFilterTig.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataFilterTig.Name = "MSB_StrRowDataFilterTig"
        Me.MSB_StrRowDataFilterTig.Size = New System.Drawing.Size(97, 50)
        Me.MSB_StrRowDataFilterTig.Text = "ValueDataFilter"
        Me.MSB_StrRowDataFilterTig.Visible = False
        '
        'MSB_StrRowDataDGVTig
        '
        Me.MSB_StrRowDataDGVTig.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MSB_StrRowDataDGVTig.Name = "MSB_StrRowDataDGVTig"
        Me.MSB_StrRowDataDGVTig.Size = New System.Drawing.Size(94, 50)
        Me.MSB_StrRowDataDGVTig.Text = "ValueDataDGV"
        Me.MSB_StrRowDataDGVTig.Visible = False
        '
        'DGV_Tig
        '
        Me.DGV_Tig.AllowUserToAddRows = False
        Me.DGV_Tig.AllowUserToDeleteRows = False
        Me.DGV_Tig.AllowUserToResizeColumns = False
        Me.DGV_Tig.AllowUserToResizeRows = False
        Me.DGV_Tig.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Tig.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Tig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Tig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGV_JOB, Me.DGV_JobSelection, Me.DGV_Firmware, Me.DGV_Date, Me.DGV_StratTime, Me.DGV_EndTime, Me.DGV_JobTime, Me.DGV_BreakTime, Me.DGV_Process, Me.DGV_WeldingType, Me.DGV_WaveformPolarity, Me.DGV_Modality, Me.DGV_TorchCode, Me.DGV_RemoteCode, Me.DGV_Alarm, Me.DGV_GasLiter, Me.DGV_GasPrice, Me.DGV_EnergyConsumer, Me.DGV_EnergyPrice, Me.DGV_Tig_JobPrice, Me.DGV_Tig_BreakTimePrice})
        Me.DGV_Tig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_Tig.Location = New System.Drawing.Point(0, 54)
        Me.DGV_Tig.Name = "DGV_Tig"
        Me.DGV_Tig.Size = New System.Drawing.Size(1008, 621)
        Me.DGV_Tig.TabIndex = 37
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
        'DGV_WeldingType
        '
        Me.DGV_WeldingType.DividerWidth = 1
        Me.DGV_WeldingType.HeaderText = "WELDINGTYPE"
        Me.DGV_WeldingType.Name = "DGV_WeldingType"
        Me.DGV_WeldingType.ReadOnly = True
        Me.DGV_WeldingType.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_WaveformPolarity
        '
        Me.DGV_WaveformPolarity.DividerWidth = 1
        Me.DGV_WaveformPolarity.FillWeight = 120.0!
        Me.DGV_WaveformPolarity.HeaderText = "WAVEFORM_POLARITY"
        Me.DGV_WaveformPolarity.Name = "DGV_WaveformPolarity"
        Me.DGV_WaveformPolarity.ReadOnly = True
        Me.DGV_WaveformPolarity.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_WaveformPolarity.Width = 120
        '
        'DGV_Modality
        '
        Me.DGV_Modality.DividerWidth = 1
        Me.DGV_Modality.HeaderText = "MODALITY"
        Me.DGV_Modality.Name = "DGV_Modality"
        Me.DGV_Modality.ReadOnly = True
        Me.DGV_Modality.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_TorchCode
        '
        Me.DGV_TorchCode.DividerWidth = 1
        Me.DGV_TorchCode.HeaderText = "TORCH CODE"
        Me.DGV_TorchCode.Name = "DGV_TorchCode"
        Me.DGV_TorchCode.ReadOnly = True
        Me.DGV_TorchCode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_TorchCode.Visible = False
        '
        'DGV_RemoteCode
        '
        Me.DGV_RemoteCode.DividerWidth = 1
        Me.DGV_RemoteCode.HeaderText = "REMOTE CODE"
        Me.DGV_RemoteCode.Name = "DGV_RemoteCode"
        Me.DGV_RemoteCode.ReadOnly = True
        Me.DGV_RemoteCode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_RemoteCode.Visible = False
        '
        'DGV_Alarm
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Alarm.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_Alarm.DividerWidth = 1
        Me.DGV_Alarm.HeaderText = "ALARM"
        Me.DGV_Alarm.Name = "DGV_Alarm"
        Me.DGV_Alarm.ReadOnly = True
        Me.DGV_Alarm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_GasLiter
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N6"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DGV_GasLiter.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_GasLiter.DividerWidth = 1
        Me.DGV_GasLiter.HeaderText = "GAS LITER"
        Me.DGV_GasLiter.Name = "DGV_GasLiter"
        Me.DGV_GasLiter.ReadOnly = True
        Me.DGV_GasLiter.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_GasPrice
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N6"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DGV_GasPrice.DefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_GasPrice.DividerWidth = 1
        Me.DGV_GasPrice.HeaderText = "GAS PRICE"
        Me.DGV_GasPrice.Name = "DGV_GasPrice"
        Me.DGV_GasPrice.ReadOnly = True
        Me.DGV_GasPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_EnergyConsumer
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N6"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DGV_EnergyConsumer.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_EnergyConsumer.DividerWidth = 1
        Me.DGV_EnergyConsumer.HeaderText = "ENERGY CONSUMED"
        Me.DGV_EnergyConsumer.Name = "DGV_EnergyConsumer"
        Me.DGV_EnergyConsumer.ReadOnly = True
        Me.DGV_EnergyConsumer.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_EnergyPrice
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N6"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DGV_EnergyPrice.DefaultCellStyle = DataGridViewCellStyle13
        Me.DGV_EnergyPrice.DividerWidth = 1
        Me.DGV_EnergyPrice.HeaderText = "ENERGY PRICE"
        Me.DGV_EnergyPrice.Name = "DGV_EnergyPrice"
        Me.DGV_EnergyPrice.ReadOnly = True
        Me.DGV_EnergyPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_EnergyPrice.Width = 130
        '
        'DGV_Tig_JobPrice
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Tig_JobPrice.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_Tig_JobPrice.DividerWidth = 1
        Me.DGV_Tig_JobPrice.HeaderText = "JOB PRICE"
        Me.DGV_Tig_JobPrice.Name = "DGV_Tig_JobPrice"
        Me.DGV_Tig_JobPrice.ReadOnly = True
        Me.DGV_Tig_JobPrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGV_Tig_BreakTimePrice
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_Tig_BreakTimePrice.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_Tig_BreakTimePrice.DividerWidth = 1
        Me.DGV_Tig_BreakTimePrice.HeaderText = "BREAK TIME PRICE"
        Me.DGV_Tig_BreakTimePrice.Name = "DGV_Tig_BreakTimePrice"
        Me.DGV_Tig_BreakTimePrice.ReadOnly = True
        Me.DGV_Tig_BreakTimePrice.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Tig_BreakTimePrice.Width = 130
        '
        'FrmTigMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1008, 697)
        Me.Controls.Add(Me.DGV_Tig)
        Me.Controls.Add(Me.MS)
        Me.Controls.Add(Me.SS)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FrmTigMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welding Data Management"
        Me.MS.ResumeLayout(False)
        Me.MS.PerformLayout()
        CType(Me.DGV_Tig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MSB_Open As ToolStripMenuItem
    Friend WithEvents MSB_Setting As ToolStripMenuItem
    Friend WithEvents MSB_Graphic As ToolStripMenuItem
    Friend WithEvents MSB_SummaryData As ToolStripMenuItem
    Friend WithEvents MSB_Close As ToolStripMenuItem
    Friend WithEvents MSB_StrRowData As ToolStripMenuItem
    Friend WithEvents MSB_Info As ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataFilter As ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataDGV As ToolStripMenuItem
    Friend WithEvents OFD As OpenFileDialog
    Friend WithEvents SFD As SaveFileDialog
    Friend WithEvents PrintDialog As PrintDialog
    Friend WithEvents PrintDocument As Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog As PrintPreviewDialog
    Friend WithEvents PageSetupDialog As PageSetupDialog
    Friend WithEvents FD_DGVHeader As FontDialog
    Friend WithEvents FD_DGVCell As FontDialog
    Friend WithEvents TSM_TigOpen As ToolStripMenuItem
    Friend WithEvents TSM_TigSetting As ToolStripMenuItem
    Friend WithEvents TSM_TigGraphic As ToolStripMenuItem
    Friend WithEvents TSM_TigSummaryData As ToolStripMenuItem
    Friend WithEvents TSM_TigClose As ToolStripMenuItem
    Friend WithEvents TSM_TigStrRowData As ToolStripMenuItem
    Friend WithEvents TSM_TigInfo As ToolStripMenuItem
    Friend WithEvents TSM_TigStrRowDataFilter As ToolStripMenuItem
    Friend WithEvents TSM_TigStrRowDataDGV As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents SS As StatusStrip
    Friend WithEvents TSSL_SN As ToolStripStatusLabel
    Friend WithEvents TSSL_Name As ToolStripStatusLabel
    Friend WithEvents TSSL_FileName As ToolStripStatusLabel
    Friend WithEvents MS As MenuStrip
    Friend WithEvents MSB_OpenTig As ToolStripMenuItem
    Friend WithEvents MSB_SettingTig As ToolStripMenuItem
    Friend WithEvents MSB_GraphicTig As ToolStripMenuItem
    Friend WithEvents MSB_SummaryDataTig As ToolStripMenuItem
    Friend WithEvents MSB_CloseTig As ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataTig As ToolStripMenuItem
    Friend WithEvents MSB_InfoTig As ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataFilterTig As ToolStripMenuItem
    Friend WithEvents MSB_StrRowDataDGVTig As ToolStripMenuItem
    Friend WithEvents DGV_Tig As DataGridView
    Friend WithEvents MSB_ExportFile As ToolStripMenuItem
    Friend WithEvents DGV_JOB As DataGridViewTextBoxColumn
    Friend WithEvents DGV_JobSelection As DataGridViewCheckBoxColumn
    Friend WithEvents DGV_Firmware As DataGridViewTextBoxColumn
    Friend WithEvents DGV_Date As DataGridViewTextBoxColumn
    Friend WithEvents DGV_StratTime As DataGridViewTextBoxColumn
    Friend WithEvents DGV_EndTime As DataGridViewTextBoxColumn
    Friend WithEvents DGV_JobTime As DataGridViewTextBoxColumn
    Friend WithEvents DGV_BreakTime As DataGridViewTextBoxColumn
    Friend WithEvents DGV_Process As DataGridViewImageColumn
    Friend WithEvents DGV_WeldingType As DataGridViewImageColumn
    Friend WithEvents DGV_WaveformPolarity As DataGridViewImageColumn
    Friend WithEvents DGV_Modality As DataGridViewImageColumn
    Friend WithEvents DGV_TorchCode As DataGridViewImageColumn
    Friend WithEvents DGV_RemoteCode As DataGridViewImageColumn
    Friend WithEvents DGV_Alarm As DataGridViewLinkColumn
    Friend WithEvents DGV_GasLiter As DataGridViewTextBoxColumn
    Friend WithEvents DGV_GasPrice As DataGridViewTextBoxColumn
    Friend WithEvents DGV_EnergyConsumer As DataGridViewTextBoxColumn
    Friend WithEvents DGV_EnergyPrice As DataGridViewTextBoxColumn
    Friend WithEvents DGV_Tig_JobPrice As DataGridViewTextBoxColumn
    Friend WithEvents DGV_Tig_BreakTimePrice As DataGridViewTextBoxColumn
End Class
