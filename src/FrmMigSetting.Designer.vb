<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMigSetting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMigSetting))
        Me.BT_Save = New System.Windows.Forms.Button()
        Me.DGV_Gas = New System.Windows.Forms.DataGridView()
        Me.DGVGas_Type = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGVGas_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVGas_Flow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BT_Back = New System.Windows.Forms.Button()
        Me.BT_Restores = New System.Windows.Forms.Button()
        Me.L_Currency = New System.Windows.Forms.Label()
        Me.L_Language = New System.Windows.Forms.Label()
        Me.L_Energy = New System.Windows.Forms.Label()
        Me.L_Work = New System.Windows.Forms.Label()
        Me.L_FilterBy = New System.Windows.Forms.Label()
        Me.TB_Work = New System.Windows.Forms.TextBox()
        Me.TB_FilterJob = New System.Windows.Forms.TextBox()
        Me.FD_ComboBox = New System.Windows.Forms.FontDialog()
        Me.FD_TextEdit = New System.Windows.Forms.FontDialog()
        Me.L_MachineSetup = New System.Windows.Forms.Label()
        Me.L_MaterialWireChange = New System.Windows.Forms.Label()
        Me.L_GasChange = New System.Windows.Forms.Label()
        Me.TB_GasChange = New System.Windows.Forms.TextBox()
        Me.TB_MaterialWireChange = New System.Windows.Forms.TextBox()
        Me.TB_MachineSetup = New System.Windows.Forms.TextBox()
        Me.TB_Energy = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB_Language = New System.Windows.Forms.ComboBox()
        Me.L_FilterByMeasure = New System.Windows.Forms.Label()
        Me.L_WorkMeasure = New System.Windows.Forms.Label()
        Me.L_EnergyMeasure = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BT_CurrencyInsert = New System.Windows.Forms.Button()
        Me.L_Measure = New System.Windows.Forms.Label()
        Me.CB_Measure = New System.Windows.Forms.ComboBox()
        Me.CB_Currency = New System.Windows.Forms.ComboBox()
        Me.L_GasChangeMeasure = New System.Windows.Forms.Label()
        Me.L_MaterialWireChangeMeasure = New System.Windows.Forms.Label()
        Me.L_MachineSetupMeasure = New System.Windows.Forms.Label()
        Me.FD_Measure = New System.Windows.Forms.FontDialog()
        Me.FD_Label = New System.Windows.Forms.FontDialog()
        Me.CB_Weight = New System.Windows.Forms.ComboBox()
        Me.L_Weight = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DGVWire_SpecificWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVWire_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVWire_Type = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Wire = New System.Windows.Forms.DataGridView()
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DGV_Wire, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_Save
        '
        Me.BT_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Save.Image = My.Resources.Resources.Save
        Me.BT_Save.Location = New System.Drawing.Point(490, 530)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(160, 40)
        Me.BT_Save.TabIndex = 3
        Me.BT_Save.Text = "SAVE"
        Me.BT_Save.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BT_Save.UseVisualStyleBackColor = True
        '
        'DGV_Gas
        '
        Me.DGV_Gas.AllowUserToAddRows = False
        Me.DGV_Gas.AllowUserToDeleteRows = False
        Me.DGV_Gas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Gas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVGas_Type, Me.DGVGas_Price, Me.DGVGas_Flow})
        Me.DGV_Gas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_Gas.Location = New System.Drawing.Point(394, 200)
        Me.DGV_Gas.Name = "DGV_Gas"
        Me.DGV_Gas.RowHeadersVisible = False
        Me.DGV_Gas.Size = New System.Drawing.Size(197, 314)
        Me.DGV_Gas.TabIndex = 13
        Me.DGV_Gas.TabStop = False
        '
        'DGVGas_Type
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Transparent
        Me.DGVGas_Type.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGVGas_Type.DividerWidth = 1
        Me.DGVGas_Type.HeaderText = "GAS"
        Me.DGVGas_Type.Name = "DGVGas_Type"
        Me.DGVGas_Type.ReadOnly = True
        Me.DGVGas_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DGVGas_Price
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVGas_Price.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVGas_Price.DividerWidth = 1
        Me.DGVGas_Price.FillWeight = 50.0!
        Me.DGVGas_Price.HeaderText = "€/l"
        Me.DGVGas_Price.Name = "DGVGas_Price"
        Me.DGVGas_Price.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVGas_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.DGVGas_Price.Width = 50
        '
        'DGVGas_Flow
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVGas_Flow.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGVGas_Flow.DividerWidth = 1
        Me.DGVGas_Flow.FillWeight = 50.0!
        Me.DGVGas_Flow.HeaderText = "l/min"
        Me.DGVGas_Flow.Name = "DGVGas_Flow"
        Me.DGVGas_Flow.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVGas_Flow.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.DGVGas_Flow.Width = 50
        '
        'BT_Back
        '
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Image = My.Resources.Resources.BACK
        Me.BT_Back.Location = New System.Drawing.Point(30, 530)
        Me.BT_Back.Name = "BT_Back"
        Me.BT_Back.Size = New System.Drawing.Size(160, 40)
        Me.BT_Back.TabIndex = 1
        Me.BT_Back.Text = "BACK"
        Me.BT_Back.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Back.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BT_Back.UseVisualStyleBackColor = True
        '
        'BT_Restores
        '
        Me.BT_Restores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Restores.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Restores.Image = My.Resources.Resources.Reset
        Me.BT_Restores.Location = New System.Drawing.Point(253, 530)
        Me.BT_Restores.Name = "BT_Restores"
        Me.BT_Restores.Size = New System.Drawing.Size(160, 40)
        Me.BT_Restores.TabIndex = 2
        Me.BT_Restores.Text = "RESTORES"
        Me.BT_Restores.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Restores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BT_Restores.UseVisualStyleBackColor = True
        '
        'L_Currency
        '
        Me.L_Currency.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Currency.Location = New System.Drawing.Point(1, 25)
        Me.L_Currency.Name = "L_Currency"
        Me.L_Currency.Size = New System.Drawing.Size(200, 26)
        Me.L_Currency.TabIndex = 0
        Me.L_Currency.Text = "Currency"
        Me.L_Currency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Language
        '
        Me.L_Language.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Language.Location = New System.Drawing.Point(1, 25)
        Me.L_Language.Name = "L_Language"
        Me.L_Language.Size = New System.Drawing.Size(200, 26)
        Me.L_Language.TabIndex = 0
        Me.L_Language.Text = "Language"
        Me.L_Language.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Energy
        '
        Me.L_Energy.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Energy.Location = New System.Drawing.Point(1, 85)
        Me.L_Energy.Name = "L_Energy"
        Me.L_Energy.Size = New System.Drawing.Size(200, 25)
        Me.L_Energy.TabIndex = 0
        Me.L_Energy.Text = "Energy"
        Me.L_Energy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Work
        '
        Me.L_Work.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Work.Location = New System.Drawing.Point(1, 115)
        Me.L_Work.Name = "L_Work"
        Me.L_Work.Size = New System.Drawing.Size(200, 25)
        Me.L_Work.TabIndex = 0
        Me.L_Work.Text = "Work"
        Me.L_Work.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_FilterBy
        '
        Me.L_FilterBy.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_FilterBy.Location = New System.Drawing.Point(1, 145)
        Me.L_FilterBy.Name = "L_FilterBy"
        Me.L_FilterBy.Size = New System.Drawing.Size(200, 25)
        Me.L_FilterBy.TabIndex = 0
        Me.L_FilterBy.Text = "Filter By"
        Me.L_FilterBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_Work
        '
        Me.TB_Work.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_Work.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Work.Location = New System.Drawing.Point(201, 115)
        Me.TB_Work.Name = "TB_Work"
        Me.TB_Work.Size = New System.Drawing.Size(50, 23)
        Me.TB_Work.TabIndex = 6
        Me.TB_Work.TabStop = False
        Me.TB_Work.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_FilterJob
        '
        Me.TB_FilterJob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_FilterJob.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FilterJob.Location = New System.Drawing.Point(201, 145)
        Me.TB_FilterJob.Name = "TB_FilterJob"
        Me.TB_FilterJob.Size = New System.Drawing.Size(50, 23)
        Me.TB_FilterJob.TabIndex = 7
        Me.TB_FilterJob.TabStop = False
        Me.TB_FilterJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FD_ComboBox
        '
        Me.FD_ComboBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_TextEdit
        '
        Me.FD_TextEdit.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'L_MachineSetup
        '
        Me.L_MachineSetup.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MachineSetup.Location = New System.Drawing.Point(1, 85)
        Me.L_MachineSetup.Name = "L_MachineSetup"
        Me.L_MachineSetup.Size = New System.Drawing.Size(200, 25)
        Me.L_MachineSetup.TabIndex = 0
        Me.L_MachineSetup.Text = "Machine Setup"
        Me.L_MachineSetup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MaterialWireChange
        '
        Me.L_MaterialWireChange.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_MaterialWireChange.Location = New System.Drawing.Point(1, 115)
        Me.L_MaterialWireChange.Name = "L_MaterialWireChange"
        Me.L_MaterialWireChange.Size = New System.Drawing.Size(200, 25)
        Me.L_MaterialWireChange.TabIndex = 0
        Me.L_MaterialWireChange.Text = "Wire Coil Change"
        Me.L_MaterialWireChange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_GasChange
        '
        Me.L_GasChange.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasChange.Location = New System.Drawing.Point(1, 145)
        Me.L_GasChange.Name = "L_GasChange"
        Me.L_GasChange.Size = New System.Drawing.Size(200, 25)
        Me.L_GasChange.TabIndex = 0
        Me.L_GasChange.Text = "Gas Change"
        Me.L_GasChange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_GasChange
        '
        Me.TB_GasChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_GasChange.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_GasChange.Location = New System.Drawing.Point(201, 145)
        Me.TB_GasChange.Name = "TB_GasChange"
        Me.TB_GasChange.Size = New System.Drawing.Size(50, 23)
        Me.TB_GasChange.TabIndex = 11
        Me.TB_GasChange.TabStop = False
        Me.TB_GasChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_MaterialWireChange
        '
        Me.TB_MaterialWireChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_MaterialWireChange.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MaterialWireChange.Location = New System.Drawing.Point(201, 115)
        Me.TB_MaterialWireChange.Name = "TB_MaterialWireChange"
        Me.TB_MaterialWireChange.Size = New System.Drawing.Size(50, 23)
        Me.TB_MaterialWireChange.TabIndex = 10
        Me.TB_MaterialWireChange.TabStop = False
        Me.TB_MaterialWireChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_MachineSetup
        '
        Me.TB_MachineSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_MachineSetup.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetup.Location = New System.Drawing.Point(201, 85)
        Me.TB_MachineSetup.Name = "TB_MachineSetup"
        Me.TB_MachineSetup.Size = New System.Drawing.Size(50, 23)
        Me.TB_MachineSetup.TabIndex = 9
        Me.TB_MachineSetup.TabStop = False
        Me.TB_MachineSetup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Energy
        '
        Me.TB_Energy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_Energy.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Energy.Location = New System.Drawing.Point(201, 85)
        Me.TB_Energy.Name = "TB_Energy"
        Me.TB_Energy.Size = New System.Drawing.Size(50, 23)
        Me.TB_Energy.TabIndex = 5
        Me.TB_Energy.TabStop = False
        Me.TB_Energy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_Weight)
        Me.GroupBox1.Controls.Add(Me.L_Weight)
        Me.GroupBox1.Controls.Add(Me.CB_Language)
        Me.GroupBox1.Controls.Add(Me.L_FilterByMeasure)
        Me.GroupBox1.Controls.Add(Me.L_WorkMeasure)
        Me.GroupBox1.Controls.Add(Me.L_EnergyMeasure)
        Me.GroupBox1.Controls.Add(Me.TB_FilterJob)
        Me.GroupBox1.Controls.Add(Me.TB_Energy)
        Me.GroupBox1.Controls.Add(Me.L_Language)
        Me.GroupBox1.Controls.Add(Me.L_Energy)
        Me.GroupBox1.Controls.Add(Me.L_Work)
        Me.GroupBox1.Controls.Add(Me.L_FilterBy)
        Me.GroupBox1.Controls.Add(Me.TB_Work)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 180)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CB_Language
        '
        Me.CB_Language.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Language.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Language.FormattingEnabled = True
        Me.CB_Language.Items.AddRange(New Object() {"IT", "EN", "DU", "ES"})
        Me.CB_Language.Location = New System.Drawing.Point(200, 25)
        Me.CB_Language.Name = "CB_Language"
        Me.CB_Language.Size = New System.Drawing.Size(65, 24)
        Me.CB_Language.TabIndex = 4
        Me.CB_Language.TabStop = False
        '
        'L_FilterByMeasure
        '
        Me.L_FilterByMeasure.AutoSize = True
        Me.L_FilterByMeasure.Location = New System.Drawing.Point(255, 150)
        Me.L_FilterByMeasure.Name = "L_FilterByMeasure"
        Me.L_FilterByMeasure.Size = New System.Drawing.Size(26, 13)
        Me.L_FilterByMeasure.TabIndex = 0
        Me.L_FilterByMeasure.Text = "sec"
        '
        'L_WorkMeasure
        '
        Me.L_WorkMeasure.AutoSize = True
        Me.L_WorkMeasure.Location = New System.Drawing.Point(255, 120)
        Me.L_WorkMeasure.Name = "L_WorkMeasure"
        Me.L_WorkMeasure.Size = New System.Drawing.Size(26, 13)
        Me.L_WorkMeasure.TabIndex = 0
        Me.L_WorkMeasure.Text = "€/h"
        '
        'L_EnergyMeasure
        '
        Me.L_EnergyMeasure.AutoSize = True
        Me.L_EnergyMeasure.Location = New System.Drawing.Point(255, 90)
        Me.L_EnergyMeasure.Name = "L_EnergyMeasure"
        Me.L_EnergyMeasure.Size = New System.Drawing.Size(44, 13)
        Me.L_EnergyMeasure.TabIndex = 0
        Me.L_EnergyMeasure.Text = "€/kWh"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BT_CurrencyInsert)
        Me.GroupBox2.Controls.Add(Me.L_Measure)
        Me.GroupBox2.Controls.Add(Me.CB_Measure)
        Me.GroupBox2.Controls.Add(Me.CB_Currency)
        Me.GroupBox2.Controls.Add(Me.L_GasChangeMeasure)
        Me.GroupBox2.Controls.Add(Me.L_MaterialWireChangeMeasure)
        Me.GroupBox2.Controls.Add(Me.L_MachineSetupMeasure)
        Me.GroupBox2.Controls.Add(Me.L_GasChange)
        Me.GroupBox2.Controls.Add(Me.TB_GasChange)
        Me.GroupBox2.Controls.Add(Me.L_Currency)
        Me.GroupBox2.Controls.Add(Me.TB_MaterialWireChange)
        Me.GroupBox2.Controls.Add(Me.L_MachineSetup)
        Me.GroupBox2.Controls.Add(Me.TB_MachineSetup)
        Me.GroupBox2.Controls.Add(Me.L_MaterialWireChange)
        Me.GroupBox2.Location = New System.Drawing.Point(340, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 180)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'BT_CurrencyInsert
        '
        Me.BT_CurrencyInsert.Location = New System.Drawing.Point(274, 28)
        Me.BT_CurrencyInsert.Name = "BT_CurrencyInsert"
        Me.BT_CurrencyInsert.Size = New System.Drawing.Size(30, 22)
        Me.BT_CurrencyInsert.TabIndex = 18
        Me.BT_CurrencyInsert.Text = "Button1"
        Me.BT_CurrencyInsert.UseVisualStyleBackColor = True
        Me.BT_CurrencyInsert.Visible = False
        '
        'L_Measure
        '
        Me.L_Measure.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Measure.Location = New System.Drawing.Point(1, 55)
        Me.L_Measure.Name = "L_Measure"
        Me.L_Measure.Size = New System.Drawing.Size(200, 26)
        Me.L_Measure.TabIndex = 17
        Me.L_Measure.Text = "Measure"
        Me.L_Measure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB_Measure
        '
        Me.CB_Measure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Measure.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Measure.FormattingEnabled = True
        Me.CB_Measure.Items.AddRange(New Object() {"MM", "INCH"})
        Me.CB_Measure.Location = New System.Drawing.Point(200, 55)
        Me.CB_Measure.Name = "CB_Measure"
        Me.CB_Measure.Size = New System.Drawing.Size(65, 24)
        Me.CB_Measure.TabIndex = 16
        Me.CB_Measure.TabStop = False
        '
        'CB_Currency
        '
        Me.CB_Currency.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Currency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Currency.FormattingEnabled = True
        Me.CB_Currency.Items.AddRange(New Object() {"IT", "EN", "DU", "ES"})
        Me.CB_Currency.Location = New System.Drawing.Point(200, 25)
        Me.CB_Currency.Name = "CB_Currency"
        Me.CB_Currency.Size = New System.Drawing.Size(65, 24)
        Me.CB_Currency.TabIndex = 8
        Me.CB_Currency.TabStop = False
        '
        'L_GasChangeMeasure
        '
        Me.L_GasChangeMeasure.AutoSize = True
        Me.L_GasChangeMeasure.Location = New System.Drawing.Point(255, 150)
        Me.L_GasChangeMeasure.Name = "L_GasChangeMeasure"
        Me.L_GasChangeMeasure.Size = New System.Drawing.Size(28, 13)
        Me.L_GasChangeMeasure.TabIndex = 0
        Me.L_GasChangeMeasure.Text = "min"
        '
        'L_MaterialWireChangeMeasure
        '
        Me.L_MaterialWireChangeMeasure.AutoSize = True
        Me.L_MaterialWireChangeMeasure.Location = New System.Drawing.Point(255, 120)
        Me.L_MaterialWireChangeMeasure.Name = "L_MaterialWireChangeMeasure"
        Me.L_MaterialWireChangeMeasure.Size = New System.Drawing.Size(28, 13)
        Me.L_MaterialWireChangeMeasure.TabIndex = 0
        Me.L_MaterialWireChangeMeasure.Text = "min"
        '
        'L_MachineSetupMeasure
        '
        Me.L_MachineSetupMeasure.AutoSize = True
        Me.L_MachineSetupMeasure.Location = New System.Drawing.Point(255, 90)
        Me.L_MachineSetupMeasure.Name = "L_MachineSetupMeasure"
        Me.L_MachineSetupMeasure.Size = New System.Drawing.Size(28, 13)
        Me.L_MachineSetupMeasure.TabIndex = 0
        Me.L_MachineSetupMeasure.Text = "min"
        '
        'FD_Measure
        '
        Me.FD_Measure.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'FD_Label
        '
        Me.FD_Label.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'CB_Weight
        '
        Me.CB_Weight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Weight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Weight.FormattingEnabled = True
        Me.CB_Weight.Items.AddRange(New Object() {"kg", "lb"})
        Me.CB_Weight.Location = New System.Drawing.Point(200, 55)
        Me.CB_Weight.Name = "CB_Weight"
        Me.CB_Weight.Size = New System.Drawing.Size(65, 24)
        Me.CB_Weight.TabIndex = 15
        Me.CB_Weight.TabStop = False
        '
        'L_Weight
        '
        Me.L_Weight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Weight.Location = New System.Drawing.Point(1, 55)
        Me.L_Weight.Name = "L_Weight"
        Me.L_Weight.Size = New System.Drawing.Size(200, 26)
        Me.L_Weight.TabIndex = 14
        Me.L_Weight.Text = "Weight"
        Me.L_Weight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(298, 313)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(84, 21)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Visible = False
        '
        'DGVWire_SpecificWeight
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVWire_SpecificWeight.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGVWire_SpecificWeight.DividerWidth = 1
        Me.DGVWire_SpecificWeight.FillWeight = 60.0!
        Me.DGVWire_SpecificWeight.HeaderText = "kg/dm³"
        Me.DGVWire_SpecificWeight.Name = "DGVWire_SpecificWeight"
        Me.DGVWire_SpecificWeight.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVWire_SpecificWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.DGVWire_SpecificWeight.Width = 60
        '
        'DGVWire_Price
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGVWire_Price.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGVWire_Price.DividerWidth = 1
        Me.DGVWire_Price.FillWeight = 60.0!
        Me.DGVWire_Price.HeaderText = "€/kg"
        Me.DGVWire_Price.Name = "DGVWire_Price"
        Me.DGVWire_Price.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGVWire_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.DGVWire_Price.Width = 60
        '
        'DGVWire_Type
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Transparent
        Me.DGVWire_Type.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGVWire_Type.DividerWidth = 1
        Me.DGVWire_Type.FillWeight = 80.0!
        Me.DGVWire_Type.HeaderText = "WIRE"
        Me.DGVWire_Type.Name = "DGVWire_Type"
        Me.DGVWire_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVWire_Type.Width = 80
        '
        'DGV_Wire
        '
        Me.DGV_Wire.AllowUserToAddRows = False
        Me.DGV_Wire.AllowUserToDeleteRows = False
        Me.DGV_Wire.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Wire.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVWire_Type, Me.DGVWire_Price, Me.DGVWire_SpecificWeight})
        Me.DGV_Wire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_Wire.Location = New System.Drawing.Point(70, 200)
        Me.DGV_Wire.Name = "DGV_Wire"
        Me.DGV_Wire.RowHeadersVisible = False
        Me.DGV_Wire.Size = New System.Drawing.Size(201, 314)
        Me.DGV_Wire.TabIndex = 12
        Me.DGV_Wire.TabStop = False
        '
        'FrmMigSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(664, 591)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_Restores)
        Me.Controls.Add(Me.BT_Back)
        Me.Controls.Add(Me.DGV_Wire)
        Me.Controls.Add(Me.DGV_Gas)
        Me.Controls.Add(Me.BT_Save)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 630)
        Me.MinimumSize = New System.Drawing.Size(680, 630)
        Me.Name = "FrmMigSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DGV_Wire, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BT_Save As System.Windows.Forms.Button
    Friend WithEvents DGV_Gas As System.Windows.Forms.DataGridView
    Friend WithEvents BT_Back As System.Windows.Forms.Button
    Friend WithEvents BT_Restores As System.Windows.Forms.Button
    Friend WithEvents L_Currency As System.Windows.Forms.Label
    Friend WithEvents L_Language As System.Windows.Forms.Label
    Friend WithEvents DGVGas_Type As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGVGas_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVGas_Flow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L_Energy As System.Windows.Forms.Label
    Friend WithEvents L_Work As System.Windows.Forms.Label
    Friend WithEvents L_FilterBy As System.Windows.Forms.Label
    Friend WithEvents TB_Work As System.Windows.Forms.TextBox
    Friend WithEvents TB_FilterJob As System.Windows.Forms.TextBox
    Friend WithEvents FD_ComboBox As System.Windows.Forms.FontDialog
    Friend WithEvents FD_TextEdit As System.Windows.Forms.FontDialog
    Friend WithEvents L_MachineSetup As System.Windows.Forms.Label
    Friend WithEvents L_MaterialWireChange As System.Windows.Forms.Label
    Friend WithEvents L_GasChange As System.Windows.Forms.Label
    Friend WithEvents TB_GasChange As System.Windows.Forms.TextBox
    Friend WithEvents TB_MaterialWireChange As System.Windows.Forms.TextBox
    Friend WithEvents TB_MachineSetup As System.Windows.Forms.TextBox
    Friend WithEvents TB_Energy As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents L_EnergyMeasure As System.Windows.Forms.Label
    Friend WithEvents L_FilterByMeasure As System.Windows.Forms.Label
    Friend WithEvents L_WorkMeasure As System.Windows.Forms.Label
    Friend WithEvents L_GasChangeMeasure As System.Windows.Forms.Label
    Friend WithEvents L_MaterialWireChangeMeasure As System.Windows.Forms.Label
    Friend WithEvents L_MachineSetupMeasure As System.Windows.Forms.Label
    Friend WithEvents FD_Measure As System.Windows.Forms.FontDialog
    Friend WithEvents FD_Label As System.Windows.Forms.FontDialog
    Friend WithEvents CB_Language As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Currency As System.Windows.Forms.ComboBox
    Friend WithEvents L_Measure As System.Windows.Forms.Label
    Friend WithEvents CB_Measure As System.Windows.Forms.ComboBox
    Friend WithEvents BT_CurrencyInsert As System.Windows.Forms.Button
    Friend WithEvents CB_Weight As System.Windows.Forms.ComboBox
    Friend WithEvents L_Weight As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DGVWire_SpecificWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVWire_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVWire_Type As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DGV_Wire As System.Windows.Forms.DataGridView
End Class
