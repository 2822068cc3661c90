<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTigGraphic
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice. 


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTigGraphic))
        Me.SS = New System.Windows.Forms.StatusStrip()
        Me.SSL = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SSL_FileName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PNL = New System.Windows.Forms.Panel()
        Me.GB_Measure = New System.Windows.Forms.GroupBox()
        Me.L_MaxCurrent = New System.Windows.Forms.Label()
        Me.L_MinCurrent = New System.Windows.Forms.Label()
        Me.L_AvgCurrent = New System.Windows.Forms.Label()
        Me.L_Min = New System.Windows.Forms.Label()
        Me.L_MaxVoltage = New System.Windows.Forms.Label()
        Me.L_MinVoltage = New System.Windows.Forms.Label()
        Me.L_AvgVoltage = New System.Windows.Forms.Label()
        Me.L_Max = New System.Windows.Forms.Label()
        Me.L_Avg = New System.Windows.Forms.Label()
        Me.L_V = New System.Windows.Forms.Label()
        Me.L_A = New System.Windows.Forms.Label()
        Me.CB_Measure = New System.Windows.Forms.CheckBox()
        Me.GB_Data = New System.Windows.Forms.GroupBox()
        Me.CB_TimeBreak = New System.Windows.Forms.CheckBox()
        Me.L_StrEndTime = New System.Windows.Forms.Label()
        Me.L_StrStartTime = New System.Windows.Forms.Label()
        Me.CB_EndTime = New System.Windows.Forms.ComboBox()
        Me.TB_WeldingDate = New System.Windows.Forms.TextBox()
        Me.TB_WeldingJobs = New System.Windows.Forms.TextBox()
        Me.CB_StartTime = New System.Windows.Forms.ComboBox()
        Me.L_Date = New System.Windows.Forms.Label()
        Me.L_nJob = New System.Windows.Forms.Label()
        Me.GB_Zoom = New System.Windows.Forms.GroupBox()
        Me.CB_Zoom = New System.Windows.Forms.CheckBox()
        Me.HSB_Zoom = New System.Windows.Forms.HScrollBar()
        Me.BT_ZoomRestart = New System.Windows.Forms.Button()
        Me.GB_Setting = New System.Windows.Forms.GroupBox()
        Me.L_StrStepAsseY2 = New System.Windows.Forms.Label()
        Me.TB_StepAsseY2 = New System.Windows.Forms.TextBox()
        Me.L_StrStepAsseX = New System.Windows.Forms.Label()
        Me.L_StrStepAsseY = New System.Windows.Forms.Label()
        Me.TB_StepAsseY = New System.Windows.Forms.TextBox()
        Me.TB_StepAsseX = New System.Windows.Forms.TextBox()
        Me.GB_Item = New System.Windows.Forms.GroupBox()
        Me.CB_Voltage = New System.Windows.Forms.CheckBox()
        Me.CB_Current = New System.Windows.Forms.CheckBox()
        Me.MS = New System.Windows.Forms.MenuStrip()
        Me.MSB_Back = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSB_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.CHT_Tig = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.FD_CurrentY = New System.Windows.Forms.FontDialog()
        Me.FD_VoltageY = New System.Windows.Forms.FontDialog()
        Me.FD_SpeedY = New System.Windows.Forms.FontDialog()
        Me.FD_VoltageSpeedY = New System.Windows.Forms.FontDialog()
        Me.FD_TimeX = New System.Windows.Forms.FontDialog()
        Me.FD_VoltageRif = New System.Windows.Forms.FontDialog()
        Me.FD_CurrentRif = New System.Windows.Forms.FontDialog()
        Me.FD_SpeedRif = New System.Windows.Forms.FontDialog()
        Me.CD_Chart = New System.Windows.Forms.ColorDialog()
        Me.FD_GB = New System.Windows.Forms.FontDialog()
        Me.FD_Label = New System.Windows.Forms.FontDialog()
        Me.SS.SuspendLayout()
        Me.PNL.SuspendLayout()
        Me.GB_Measure.SuspendLayout()
        Me.GB_Data.SuspendLayout()
        Me.GB_Zoom.SuspendLayout()
        Me.GB_Setting.SuspendLayout()
        Me.GB_Item.SuspendLayout()
        Me.MS.SuspendLayout()
        CType(Me.CHT_Tig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SS
        '
        Me.SS.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SSL, Me.SSL_FileName})
        Me.SS.Location = New System.Drawing.Point(0, 675)
        Me.SS.Name = "SS"
        Me.SS.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.SS.Size = New System.Drawing.Size(1044, 22)
        Me.SS.TabIndex = 27
        '
        'SSL
        '
        Me.SSL.AccessibleRole = System.Windows.Forms.AccessibleRole.OutlineButton
        Me.SSL.Name = "SSL"
        Me.SSL.Size = New System.Drawing.Size(0, 17)
        '
        'SSL_FileName
        '
        Me.SSL_FileName.Name = "SSL_FileName"
        Me.SSL_FileName.Size = New System.Drawing.Size(0, 17)
        '
        'PNL
        '
        Me.PNL.AutoScroll = True
        Me.PNL.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.PNL.Controls.Add(Me.GB_Measure)
        Me.PNL.Controls.Add(Me.GB_Data)
        Me.PNL.Controls.Add(Me.GB_Zoom)
        Me.PNL.Controls.Add(Me.GB_Setting)
        Me.PNL.Controls.Add(Me.GB_Item)
        Me.PNL.Dock = System.Windows.Forms.DockStyle.Top
        Me.PNL.Location = New System.Drawing.Point(0, 54)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(1044, 109)
        Me.PNL.TabIndex = 5
        '
        'GB_Measure
        '
        Me.GB_Measure.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GB_Measure.Controls.Add(Me.L_MaxCurrent)
        Me.GB_Measure.Controls.Add(Me.L_MinCurrent)
        Me.GB_Measure.Controls.Add(Me.L_AvgCurrent)
        Me.GB_Measure.Controls.Add(Me.L_Min)
        Me.GB_Measure.Controls.Add(Me.L_MaxVoltage)
        Me.GB_Measure.Controls.Add(Me.L_MinVoltage)
        Me.GB_Measure.Controls.Add(Me.L_AvgVoltage)
        Me.GB_Measure.Controls.Add(Me.L_Max)
        Me.GB_Measure.Controls.Add(Me.L_Avg)
        Me.GB_Measure.Controls.Add(Me.L_V)
        Me.GB_Measure.Controls.Add(Me.L_A)
        Me.GB_Measure.Controls.Add(Me.CB_Measure)
        Me.GB_Measure.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GB_Measure.Location = New System.Drawing.Point(800, 3)
        Me.GB_Measure.Name = "GB_Measure"
        Me.GB_Measure.Size = New System.Drawing.Size(241, 100)
        Me.GB_Measure.TabIndex = 35
        Me.GB_Measure.TabStop = False
        Me.GB_Measure.Text = "Measure"
        '
        'L_MaxCurrent
        '
        Me.L_MaxCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.L_MaxCurrent.Enabled = False
        Me.L_MaxCurrent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MaxCurrent.Location = New System.Drawing.Point(60, 60)
        Me.L_MaxCurrent.Name = "L_MaxCurrent"
        Me.L_MaxCurrent.Size = New System.Drawing.Size(50, 15)
        Me.L_MaxCurrent.TabIndex = 102
        Me.L_MaxCurrent.Text = "0"
        Me.L_MaxCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_MinCurrent
        '
        Me.L_MinCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.L_MinCurrent.Enabled = False
        Me.L_MinCurrent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MinCurrent.Location = New System.Drawing.Point(60, 80)
        Me.L_MinCurrent.Name = "L_MinCurrent"
        Me.L_MinCurrent.Size = New System.Drawing.Size(50, 15)
        Me.L_MinCurrent.TabIndex = 101
        Me.L_MinCurrent.Text = "0"
        Me.L_MinCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_AvgCurrent
        '
        Me.L_AvgCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.L_AvgCurrent.Enabled = False
        Me.L_AvgCurrent.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_AvgCurrent.Location = New System.Drawing.Point(60, 40)
        Me.L_AvgCurrent.Name = "L_AvgCurrent"
        Me.L_AvgCurrent.Size = New System.Drawing.Size(50, 15)
        Me.L_AvgCurrent.TabIndex = 100
        Me.L_AvgCurrent.Text = "0"
        Me.L_AvgCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Min
        '
        Me.L_Min.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.L_Min.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Min.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Min.Location = New System.Drawing.Point(9, 80)
        Me.L_Min.Name = "L_Min"
        Me.L_Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Min.Size = New System.Drawing.Size(47, 15)
        Me.L_Min.TabIndex = 89
        Me.L_Min.Text = "MIN"
        Me.L_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MaxVoltage
        '
        Me.L_MaxVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.L_MaxVoltage.Enabled = False
        Me.L_MaxVoltage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MaxVoltage.Location = New System.Drawing.Point(120, 60)
        Me.L_MaxVoltage.Name = "L_MaxVoltage"
        Me.L_MaxVoltage.Size = New System.Drawing.Size(50, 15)
        Me.L_MaxVoltage.TabIndex = 90
        Me.L_MaxVoltage.Text = "0"
        Me.L_MaxVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_MinVoltage
        '
        Me.L_MinVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.L_MinVoltage.Enabled = False
        Me.L_MinVoltage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MinVoltage.Location = New System.Drawing.Point(120, 80)
        Me.L_MinVoltage.Name = "L_MinVoltage"
        Me.L_MinVoltage.Size = New System.Drawing.Size(50, 15)
        Me.L_MinVoltage.TabIndex = 87
        Me.L_MinVoltage.Text = "0"
        Me.L_MinVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_AvgVoltage
        '
        Me.L_AvgVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.L_AvgVoltage.Enabled = False
        Me.L_AvgVoltage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_AvgVoltage.Location = New System.Drawing.Point(120, 40)
        Me.L_AvgVoltage.Name = "L_AvgVoltage"
        Me.L_AvgVoltage.Size = New System.Drawing.Size(50, 15)
        Me.L_AvgVoltage.TabIndex = 86
        Me.L_AvgVoltage.Text = "0"
        Me.L_AvgVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Max
        '
        Me.L_Max.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.L_Max.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Max.Location = New System.Drawing.Point(9, 60)
        Me.L_Max.Name = "L_Max"
        Me.L_Max.Size = New System.Drawing.Size(47, 15)
        Me.L_Max.TabIndex = 96
        Me.L_Max.Text = "MAX"
        Me.L_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Avg
        '
        Me.L_Avg.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.L_Avg.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Avg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.L_Avg.Location = New System.Drawing.Point(9, 40)
        Me.L_Avg.Name = "L_Avg"
        Me.L_Avg.Size = New System.Drawing.Size(47, 15)
        Me.L_Avg.TabIndex = 92
        Me.L_Avg.Text = "AVG"
        Me.L_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_V
        '
        Me.L_V.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.L_V.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_V.Location = New System.Drawing.Point(118, 20)
        Me.L_V.Name = "L_V"
        Me.L_V.Size = New System.Drawing.Size(50, 15)
        Me.L_V.TabIndex = 76
        Me.L_V.Text = "[V]"
        Me.L_V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_A
        '
        Me.L_A.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A.Location = New System.Drawing.Point(59, 20)
        Me.L_A.Name = "L_A"
        Me.L_A.Size = New System.Drawing.Size(50, 15)
        Me.L_A.TabIndex = 59
        Me.L_A.Text = "[A]"
        Me.L_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Measure
        '
        Me.CB_Measure.AutoSize = True
        Me.CB_Measure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Measure.Location = New System.Drawing.Point(12, 25)
        Me.CB_Measure.Name = "CB_Measure"
        Me.CB_Measure.Size = New System.Drawing.Size(15, 14)
        Me.CB_Measure.TabIndex = 28
        Me.CB_Measure.UseVisualStyleBackColor = True
        '
        'GB_Data
        '
        Me.GB_Data.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GB_Data.Controls.Add(Me.CB_TimeBreak)
        Me.GB_Data.Controls.Add(Me.L_StrEndTime)
        Me.GB_Data.Controls.Add(Me.L_StrStartTime)
        Me.GB_Data.Controls.Add(Me.CB_EndTime)
        Me.GB_Data.Controls.Add(Me.TB_WeldingDate)
        Me.GB_Data.Controls.Add(Me.TB_WeldingJobs)
        Me.GB_Data.Controls.Add(Me.CB_StartTime)
        Me.GB_Data.Controls.Add(Me.L_Date)
        Me.GB_Data.Controls.Add(Me.L_nJob)
        Me.GB_Data.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Data.Location = New System.Drawing.Point(6, 3)
        Me.GB_Data.Name = "GB_Data"
        Me.GB_Data.Size = New System.Drawing.Size(340, 100)
        Me.GB_Data.TabIndex = 34
        Me.GB_Data.TabStop = False
        Me.GB_Data.Text = "Data"
        '
        'CB_TimeBreak
        '
        Me.CB_TimeBreak.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_TimeBreak.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_TimeBreak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_TimeBreak.Location = New System.Drawing.Point(215, 77)
        Me.CB_TimeBreak.Name = "CB_TimeBreak"
        Me.CB_TimeBreak.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CB_TimeBreak.Size = New System.Drawing.Size(117, 17)
        Me.CB_TimeBreak.TabIndex = 22
        Me.CB_TimeBreak.Text = "Time Break"
        Me.CB_TimeBreak.UseVisualStyleBackColor = True
        '
        'L_StrEndTime
        '
        Me.L_StrEndTime.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StrEndTime.Location = New System.Drawing.Point(145, 50)
        Me.L_StrEndTime.Name = "L_StrEndTime"
        Me.L_StrEndTime.Size = New System.Drawing.Size(95, 20)
        Me.L_StrEndTime.TabIndex = 43
        Me.L_StrEndTime.Text = "End Time:"
        Me.L_StrEndTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_StrStartTime
        '
        Me.L_StrStartTime.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StrStartTime.Location = New System.Drawing.Point(145, 25)
        Me.L_StrStartTime.Name = "L_StrStartTime"
        Me.L_StrStartTime.Size = New System.Drawing.Size(95, 20)
        Me.L_StrStartTime.TabIndex = 42
        Me.L_StrStartTime.Text = "Start Time:"
        Me.L_StrStartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB_EndTime
        '
        Me.CB_EndTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_EndTime.FormattingEnabled = True
        Me.CB_EndTime.Location = New System.Drawing.Point(240, 50)
        Me.CB_EndTime.Name = "CB_EndTime"
        Me.CB_EndTime.Size = New System.Drawing.Size(92, 21)
        Me.CB_EndTime.TabIndex = 13
        '
        'TB_WeldingDate
        '
        Me.TB_WeldingDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_WeldingDate.Location = New System.Drawing.Point(65, 50)
        Me.TB_WeldingDate.Name = "TB_WeldingDate"
        Me.TB_WeldingDate.ReadOnly = True
        Me.TB_WeldingDate.Size = New System.Drawing.Size(80, 21)
        Me.TB_WeldingDate.TabIndex = 41
        Me.TB_WeldingDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_WeldingJobs
        '
        Me.TB_WeldingJobs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_WeldingJobs.Location = New System.Drawing.Point(65, 25)
        Me.TB_WeldingJobs.Name = "TB_WeldingJobs"
        Me.TB_WeldingJobs.ReadOnly = True
        Me.TB_WeldingJobs.Size = New System.Drawing.Size(80, 21)
        Me.TB_WeldingJobs.TabIndex = 40
        Me.TB_WeldingJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_StartTime
        '
        Me.CB_StartTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_StartTime.FormattingEnabled = True
        Me.CB_StartTime.Location = New System.Drawing.Point(240, 25)
        Me.CB_StartTime.Name = "CB_StartTime"
        Me.CB_StartTime.Size = New System.Drawing.Size(92, 21)
        Me.CB_StartTime.TabIndex = 12
        '
        'L_Date
        '
        Me.L_Date.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Date.Location = New System.Drawing.Point(6, 50)
        Me.L_Date.Name = "L_Date"
        Me.L_Date.Size = New System.Drawing.Size(58, 20)
        Me.L_Date.TabIndex = 38
        Me.L_Date.Text = "Date:"
        Me.L_Date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_nJob
        '
        Me.L_nJob.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_nJob.Location = New System.Drawing.Point(6, 25)
        Me.L_nJob.Name = "L_nJob"
        Me.L_nJob.Size = New System.Drawing.Size(58, 20)
        Me.L_nJob.TabIndex = 36
        Me.L_nJob.Text = "n° JOB:"
        Me.L_nJob.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GB_Zoom
        '
        Me.GB_Zoom.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GB_Zoom.Controls.Add(Me.CB_Zoom)
        Me.GB_Zoom.Controls.Add(Me.HSB_Zoom)
        Me.GB_Zoom.Controls.Add(Me.BT_ZoomRestart)
        Me.GB_Zoom.Location = New System.Drawing.Point(680, 3)
        Me.GB_Zoom.Name = "GB_Zoom"
        Me.GB_Zoom.Size = New System.Drawing.Size(115, 100)
        Me.GB_Zoom.TabIndex = 33
        Me.GB_Zoom.TabStop = False
        Me.GB_Zoom.Text = "Zoom"
        '
        'CB_Zoom
        '
        Me.CB_Zoom.AutoSize = True
        Me.CB_Zoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Zoom.Enabled = False
        Me.CB_Zoom.Location = New System.Drawing.Point(12, 24)
        Me.CB_Zoom.Name = "CB_Zoom"
        Me.CB_Zoom.Size = New System.Drawing.Size(15, 14)
        Me.CB_Zoom.TabIndex = 27
        Me.CB_Zoom.UseVisualStyleBackColor = True
        '
        'HSB_Zoom
        '
        Me.HSB_Zoom.Enabled = False
        Me.HSB_Zoom.Location = New System.Drawing.Point(41, 24)
        Me.HSB_Zoom.Name = "HSB_Zoom"
        Me.HSB_Zoom.Size = New System.Drawing.Size(55, 15)
        Me.HSB_Zoom.TabIndex = 29
        Me.HSB_Zoom.Visible = False
        '
        'BT_ZoomRestart
        '
        Me.BT_ZoomRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_ZoomRestart.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_ZoomRestart.Image = My.Resources.Resources.Reset
        Me.BT_ZoomRestart.Location = New System.Drawing.Point(10, 57)
        Me.BT_ZoomRestart.Name = "BT_ZoomRestart"
        Me.BT_ZoomRestart.Size = New System.Drawing.Size(97, 35)
        Me.BT_ZoomRestart.TabIndex = 30
        Me.BT_ZoomRestart.Text = "Restart"
        Me.BT_ZoomRestart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_ZoomRestart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BT_ZoomRestart.UseVisualStyleBackColor = True
        '
        'GB_Setting
        '
        Me.GB_Setting.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GB_Setting.Controls.Add(Me.L_StrStepAsseY2)
        Me.GB_Setting.Controls.Add(Me.TB_StepAsseY2)
        Me.GB_Setting.Controls.Add(Me.L_StrStepAsseX)
        Me.GB_Setting.Controls.Add(Me.L_StrStepAsseY)
        Me.GB_Setting.Controls.Add(Me.TB_StepAsseY)
        Me.GB_Setting.Controls.Add(Me.TB_StepAsseX)
        Me.GB_Setting.Location = New System.Drawing.Point(350, 3)
        Me.GB_Setting.Name = "GB_Setting"
        Me.GB_Setting.Size = New System.Drawing.Size(130, 100)
        Me.GB_Setting.TabIndex = 32
        Me.GB_Setting.TabStop = False
        Me.GB_Setting.Text = "Setting"
        '
        'L_StrStepAsseY2
        '
        Me.L_StrStepAsseY2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StrStepAsseY2.Location = New System.Drawing.Point(6, 71)
        Me.L_StrStepAsseY2.Name = "L_StrStepAsseY2"
        Me.L_StrStepAsseY2.Size = New System.Drawing.Size(85, 20)
        Me.L_StrStepAsseY2.TabIndex = 23
        Me.L_StrStepAsseY2.Text = "Y2Axis Step:"
        Me.L_StrStepAsseY2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_StepAsseY2
        '
        Me.TB_StepAsseY2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_StepAsseY2.Location = New System.Drawing.Point(95, 71)
        Me.TB_StepAsseY2.Name = "TB_StepAsseY2"
        Me.TB_StepAsseY2.Size = New System.Drawing.Size(27, 21)
        Me.TB_StepAsseY2.TabIndex = 22
        '
        'L_StrStepAsseX
        '
        Me.L_StrStepAsseX.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StrStepAsseX.Location = New System.Drawing.Point(6, 25)
        Me.L_StrStepAsseX.Name = "L_StrStepAsseX"
        Me.L_StrStepAsseX.Size = New System.Drawing.Size(85, 20)
        Me.L_StrStepAsseX.TabIndex = 21
        Me.L_StrStepAsseX.Text = "XAxis Step:"
        Me.L_StrStepAsseX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_StrStepAsseY
        '
        Me.L_StrStepAsseY.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_StrStepAsseY.Location = New System.Drawing.Point(6, 48)
        Me.L_StrStepAsseY.Name = "L_StrStepAsseY"
        Me.L_StrStepAsseY.Size = New System.Drawing.Size(85, 20)
        Me.L_StrStepAsseY.TabIndex = 20
        Me.L_StrStepAsseY.Text = "YAxis Step:"
        Me.L_StrStepAsseY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_StepAsseY
        '
        Me.TB_StepAsseY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_StepAsseY.Location = New System.Drawing.Point(95, 48)
        Me.TB_StepAsseY.Name = "TB_StepAsseY"
        Me.TB_StepAsseY.Size = New System.Drawing.Size(27, 21)
        Me.TB_StepAsseY.TabIndex = 14
        '
        'TB_StepAsseX
        '
        Me.TB_StepAsseX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_StepAsseX.Location = New System.Drawing.Point(95, 25)
        Me.TB_StepAsseX.Name = "TB_StepAsseX"
        Me.TB_StepAsseX.Size = New System.Drawing.Size(27, 21)
        Me.TB_StepAsseX.TabIndex = 15
        '
        'GB_Item
        '
        Me.GB_Item.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GB_Item.Controls.Add(Me.CB_Voltage)
        Me.GB_Item.Controls.Add(Me.CB_Current)
        Me.GB_Item.Location = New System.Drawing.Point(485, 3)
        Me.GB_Item.Name = "GB_Item"
        Me.GB_Item.Size = New System.Drawing.Size(190, 100)
        Me.GB_Item.TabIndex = 31
        Me.GB_Item.TabStop = False
        Me.GB_Item.Text = "Item"
        '
        'CB_Voltage
        '
        Me.CB_Voltage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Voltage.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Voltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Voltage.Location = New System.Drawing.Point(12, 50)
        Me.CB_Voltage.Name = "CB_Voltage"
        Me.CB_Voltage.Size = New System.Drawing.Size(175, 17)
        Me.CB_Voltage.TabIndex = 11
        Me.CB_Voltage.Text = "WELDING VOLTAGE"
        Me.CB_Voltage.UseVisualStyleBackColor = True
        '
        'CB_Current
        '
        Me.CB_Current.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Current.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Current.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Current.Location = New System.Drawing.Point(12, 25)
        Me.CB_Current.Name = "CB_Current"
        Me.CB_Current.Size = New System.Drawing.Size(175, 17)
        Me.CB_Current.TabIndex = 10
        Me.CB_Current.Text = "WELDING CURRENT"
        Me.CB_Current.UseVisualStyleBackColor = True
        '
        'MS
        '
        Me.MS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MS.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSB_Back, Me.MSB_Print})
        Me.MS.Location = New System.Drawing.Point(0, 0)
        Me.MS.Name = "MS"
        Me.MS.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MS.Size = New System.Drawing.Size(1044, 54)
        Me.MS.TabIndex = 29
        Me.MS.Text = "MenuStrip1"
        '
        'MSB_Back
        '
        Me.MSB_Back.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Back.Image = My.Resources.Resources.BACK
        Me.MSB_Back.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Back.Name = "MSB_Back"
        Me.MSB_Back.Size = New System.Drawing.Size(48, 50)
        Me.MSB_Back.Text = "Back"
        Me.MSB_Back.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MSB_Print
        '
        Me.MSB_Print.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSB_Print.Image = My.Resources.Resources.Print
        Me.MSB_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MSB_Print.Name = "MSB_Print"
        Me.MSB_Print.Size = New System.Drawing.Size(48, 50)
        Me.MSB_Print.Text = "Print"
        Me.MSB_Print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MSB_Print.Visible = False
        '
        'CHT_Tig
        '
        Me.CHT_Tig.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CHT_Tig.BackSecondaryColor = System.Drawing.SystemColors.ControlLight
        Me.CHT_Tig.BorderlineColor = System.Drawing.Color.Gray
        Me.CHT_Tig.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.BorderColor = System.Drawing.Color.Gray
        ChartArea1.Name = "ChartArea1"
        Me.CHT_Tig.ChartAreas.Add(ChartArea1)
        Me.CHT_Tig.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend1.TitleFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHT_Tig.Legends.Add(Legend1)
        Me.CHT_Tig.Location = New System.Drawing.Point(0, 163)
        Me.CHT_Tig.Name = "CHT_Tig"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.LabelForeColor = System.Drawing.Color.Gray
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series2.LabelForeColor = System.Drawing.Color.Gray
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series3.LabelForeColor = System.Drawing.Color.Gray
        Series3.Legend = "Legend1"
        Series3.Name = "Series3"
        Me.CHT_Tig.Series.Add(Series1)
        Me.CHT_Tig.Series.Add(Series2)
        Me.CHT_Tig.Series.Add(Series3)
        Me.CHT_Tig.Size = New System.Drawing.Size(1044, 512)
        Me.CHT_Tig.TabIndex = 31
        Me.CHT_Tig.TabStop = False
        '
        'FD_CurrentY
        '
        Me.FD_CurrentY.Color = System.Drawing.Color.Blue
        Me.FD_CurrentY.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_VoltageY
        '
        Me.FD_VoltageY.Color = System.Drawing.Color.Green
        Me.FD_VoltageY.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_SpeedY
        '
        Me.FD_SpeedY.Color = System.Drawing.Color.Red
        Me.FD_SpeedY.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_VoltageSpeedY
        '
        Me.FD_VoltageSpeedY.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_TimeX
        '
        Me.FD_TimeX.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_VoltageRif
        '
        Me.FD_VoltageRif.Color = System.Drawing.Color.White
        Me.FD_VoltageRif.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_CurrentRif
        '
        Me.FD_CurrentRif.Color = System.Drawing.Color.White
        Me.FD_CurrentRif.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_SpeedRif
        '
        Me.FD_SpeedRif.Color = System.Drawing.Color.White
        Me.FD_SpeedRif.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'CD_Chart
        '
        Me.CD_Chart.Color = System.Drawing.Color.White
        '
        'FD_GB
        '
        Me.FD_GB.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_Label
        '
        Me.FD_Label.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FrmTigGraphic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(1044, 697)
        Me.Controls.Add(Me.CHT_Tig)
        Me.Controls.Add(Me.SS)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.MS)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MS
        Me.Name = "FrmTigGraphic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Graphic"
        Me.SS.ResumeLayout(False)
        Me.SS.PerformLayout()
        Me.PNL.ResumeLayout(False)
        Me.GB_Measure.ResumeLayout(False)
        Me.GB_Measure.PerformLayout()
        Me.GB_Data.ResumeLayout(False)
        Me.GB_Data.PerformLayout()
        Me.GB_Zoom.ResumeLayout(False)
        Me.GB_Zoom.PerformLayout()
        Me.GB_Setting.ResumeLayout(False)
        Me.GB_Setting.PerformLayout()
        Me.GB_Item.ResumeLayout(False)
        Me.MS.ResumeLayout(False)
        Me.MS.PerformLayout()
        CType(Me.CHT_Tig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SS As StatusStrip
    Friend WithEvents SSL As ToolStripStatusLabel
    Friend WithEvents PNL As Panel
    Friend WithEvents BT_ZoomRestart As Button
    Friend WithEvents CB_Measure As CheckBox
    Friend WithEvents CB_Zoom As CheckBox
    Friend WithEvents TB_StepAsseX As TextBox
    Friend WithEvents TB_StepAsseY As TextBox
    Friend WithEvents CB_EndTime As ComboBox
    Friend WithEvents CB_StartTime As ComboBox
    Friend WithEvents CB_Voltage As CheckBox
    Friend WithEvents CB_Current As CheckBox
    Friend WithEvents GB_Measure As GroupBox
    Friend WithEvents GB_Data As GroupBox
    Friend WithEvents GB_Zoom As GroupBox
    Friend WithEvents GB_Setting As GroupBox
    Friend WithEvents GB_Item As GroupBox
    Friend WithEvents L_StrStepAsseX As Label
    Friend WithEvents L_StrStepAsseY As Label
    Friend WithEvents L_Date As Label
    Friend WithEvents L_nJob As Label
    Friend WithEvents L_A As Label
    Friend WithEvents TB_WeldingDate As TextBox
    Friend WithEvents TB_WeldingJobs As TextBox
    Friend WithEvents MS As MenuStrip
    Friend WithEvents MSB_Back As ToolStripMenuItem
    Friend WithEvents MSB_Print As ToolStripMenuItem
    Friend WithEvents L_V As Label
    Friend WithEvents L_StrEndTime As Label
    Friend WithEvents L_StrStartTime As Label
    Friend WithEvents CHT_Tig As DataVisualization.Charting.Chart
    Friend WithEvents L_Min As Label
    Friend WithEvents L_MaxVoltage As Label
    Friend WithEvents L_MinVoltage As Label
    Friend WithEvents L_AvgVoltage As Label
    Friend WithEvents L_Max As Label
    Friend WithEvents L_Avg As Label
    Friend WithEvents L_MaxCurrent As Label
    Friend WithEvents L_MinCurrent As Label
    Friend WithEvents L_AvgCurrent As Label
    Friend WithEvents HSB_Zoom As HScrollBar
    Friend WithEvents CB_TimeBreak As CheckBox
    Friend WithEvents FD_CurrentY As FontDialog
    Friend WithEvents FD_VoltageY As FontDialog
    Friend WithEvents FD_SpeedY As FontDialog
    Friend WithEvents FD_VoltageSpeedY As FontDialog
    Friend WithEvents FD_TimeX As FontDialog
    Friend WithEvents FD_VoltageRif As FontDialog
    Friend WithEvents FD_CurrentRif As FontDialog
    Friend WithEvents FD_SpeedRif As FontDialog
    Friend WithEvents CD_Chart As ColorDialog
    Friend WithEvents FD_GB As FontDialog
    Friend WithEvents FD_Label As FontDialog
    Friend WithEvents SSL_FileName As ToolStripStatusLabel
    Friend WithEvents L_StrStepAsseY2 As Label
    Friend WithEvents TB_StepAsseY2 As TextBox
End Class
