<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmTigSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTigSetting))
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
        Me.L_GasChange = New System.Windows.Forms.Label()
        Me.TB_GasChange = New System.Windows.Forms.TextBox()
        Me.TB_MachineSetup = New System.Windows.Forms.TextBox()
        Me.TB_Energy = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB_Language = New System.Windows.Forms.ComboBox()
        Me.L_FilterByMeasure = New System.Windows.Forms.Label()
        Me.L_WorkMeasure = New System.Windows.Forms.Label()
        Me.L_EnergyMeasure = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BT_CurrencyInsert = New System.Windows.Forms.Button()
        Me.CB_Currency = New System.Windows.Forms.ComboBox()
        Me.L_GasChangeMeasure = New System.Windows.Forms.Label()
        Me.L_MachineSetupMeasure = New System.Windows.Forms.Label()
        Me.FD_Measure = New System.Windows.Forms.FontDialog()
        Me.FD_Label = New System.Windows.Forms.FontDialog()
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_Save
        '
        Me.BT_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Save.Image = My.Resources.Save
        Me.BT_Save.Location = New System.Drawing.Point(484, 309)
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
        Me.DGV_Gas.Location = New System.Drawing.Point(20, 200)
        Me.DGV_Gas.Name = "DGV_Gas"
        Me.DGV_Gas.RowHeadersVisible = False
        Me.DGV_Gas.Size = New System.Drawing.Size(310, 80)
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
        Me.DGVGas_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        Me.DGVGas_Flow.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGVGas_Flow.Width = 50
        '
        'BT_Back
        '
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Image = My.Resources.BACK
        Me.BT_Back.Location = New System.Drawing.Point(24, 309)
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
        Me.BT_Restores.Image = My.Resources.Reset
        Me.BT_Restores.Location = New System.Drawing.Point(247, 309)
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
        Me.TB_Work.Location = New System.Drawing.Point(202, 115)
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
        Me.TB_FilterJob.Location = New System.Drawing.Point(202, 145)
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
        'L_GasChange
        '
        Me.L_GasChange.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_GasChange.Location = New System.Drawing.Point(1, 118)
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
        Me.TB_GasChange.Location = New System.Drawing.Point(202, 120)
        Me.TB_GasChange.Name = "TB_GasChange"
        Me.TB_GasChange.Size = New System.Drawing.Size(50, 23)
        Me.TB_GasChange.TabIndex = 11
        Me.TB_GasChange.TabStop = False
        Me.TB_GasChange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_MachineSetup
        '
        Me.TB_MachineSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_MachineSetup.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MachineSetup.Location = New System.Drawing.Point(202, 85)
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
        Me.TB_Energy.Location = New System.Drawing.Point(202, 85)
        Me.TB_Energy.Name = "TB_Energy"
        Me.TB_Energy.Size = New System.Drawing.Size(50, 23)
        Me.TB_Energy.TabIndex = 5
        Me.TB_Energy.TabStop = False
        Me.TB_Energy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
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
        Me.CB_Language.Location = New System.Drawing.Point(201, 25)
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
        Me.GroupBox2.Controls.Add(Me.CB_Currency)
        Me.GroupBox2.Controls.Add(Me.L_GasChangeMeasure)
        Me.GroupBox2.Controls.Add(Me.L_MachineSetupMeasure)
        Me.GroupBox2.Controls.Add(Me.L_GasChange)
        Me.GroupBox2.Controls.Add(Me.TB_GasChange)
        Me.GroupBox2.Controls.Add(Me.L_Currency)
        Me.GroupBox2.Controls.Add(Me.L_MachineSetup)
        Me.GroupBox2.Controls.Add(Me.TB_MachineSetup)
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
        'CB_Currency
        '
        Me.CB_Currency.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB_Currency.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Currency.FormattingEnabled = True
        Me.CB_Currency.Items.AddRange(New Object() {"IT", "EN", "DU", "ES"})
        Me.CB_Currency.Location = New System.Drawing.Point(201, 25)
        Me.CB_Currency.Name = "CB_Currency"
        Me.CB_Currency.Size = New System.Drawing.Size(65, 24)
        Me.CB_Currency.TabIndex = 8
        Me.CB_Currency.TabStop = False
        '
        'L_GasChangeMeasure
        '
        Me.L_GasChangeMeasure.AutoSize = True
        Me.L_GasChangeMeasure.Location = New System.Drawing.Point(255, 125)
        Me.L_GasChangeMeasure.Name = "L_GasChangeMeasure"
        Me.L_GasChangeMeasure.Size = New System.Drawing.Size(28, 13)
        Me.L_GasChangeMeasure.TabIndex = 0
        Me.L_GasChangeMeasure.Text = "min"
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
        'FrmTigSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(664, 391)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_Restores)
        Me.Controls.Add(Me.BT_Back)
        Me.Controls.Add(Me.DGV_Gas)
        Me.Controls.Add(Me.BT_Save)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 430)
        Me.MinimumSize = New System.Drawing.Size(680, 430)
        Me.Name = "FrmTigSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BT_Save As Button
    Friend WithEvents DGV_Gas As DataGridView
    Friend WithEvents BT_Back As Button
    Friend WithEvents BT_Restores As Button
    Friend WithEvents L_Currency As Label
    Friend WithEvents L_Language As Label
    Friend WithEvents DGVGas_Type As DataGridViewImageColumn
    Friend WithEvents DGVGas_Price As DataGridViewTextBoxColumn
    Friend WithEvents DGVGas_Flow As DataGridViewTextBoxColumn
    Friend WithEvents L_Energy As Label
    Friend WithEvents L_Work As Label
    Friend WithEvents L_FilterBy As Label
    Friend WithEvents TB_Work As TextBox
    Friend WithEvents TB_FilterJob As TextBox
    Friend WithEvents FD_ComboBox As FontDialog
    Friend WithEvents FD_TextEdit As FontDialog
    Friend WithEvents L_MachineSetup As Label
    Friend WithEvents L_GasChange As Label
    Friend WithEvents TB_GasChange As TextBox
    Friend WithEvents TB_MachineSetup As TextBox
    Friend WithEvents TB_Energy As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents L_EnergyMeasure As Label
    Friend WithEvents L_FilterByMeasure As Label
    Friend WithEvents L_WorkMeasure As Label
    Friend WithEvents L_GasChangeMeasure As Label
    Friend WithEvents L_MachineSetupMeasure As Label
    Friend WithEvents FD_Measure As FontDialog
    Friend WithEvents FD_Label As FontDialog
    Friend WithEvents CB_Language As ComboBox
    Friend WithEvents CB_Currency As ComboBox
    Friend WithEvents BT_CurrencyInsert As Button
End Class
