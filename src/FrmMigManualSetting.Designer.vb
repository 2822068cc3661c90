<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMigManualSetting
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMigManualSetting))
        Me.DGV_Wire = New System.Windows.Forms.DataGridView()
        Me.DGVWire_Type = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PB_Gas = New System.Windows.Forms.PictureBox()
        Me.PB_Wire = New System.Windows.Forms.PictureBox()
        Me.PB_Material = New System.Windows.Forms.PictureBox()
        Me.DGV_Gas = New System.Windows.Forms.DataGridView()
        Me.DGVGas_Type = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DGV_Material = New System.Windows.Forms.DataGridView()
        Me.DGVMaterial_Manual = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lblSelection = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnConfirmation = New System.Windows.Forms.Button()
        Me.lblSelectionPreview = New System.Windows.Forms.Label()
        Me.FD_Title = New System.Windows.Forms.FontDialog()
        Me.lblResultMaterial = New System.Windows.Forms.Label()
        Me.lblResultWire = New System.Windows.Forms.Label()
        Me.lblResultGas = New System.Windows.Forms.Label()
        CType(Me.DGV_Wire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Wire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_Wire
        '
        Me.DGV_Wire.AllowUserToAddRows = False
        Me.DGV_Wire.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Wire.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Wire.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVWire_Type})
        Me.DGV_Wire.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_Wire.Location = New System.Drawing.Point(160, 50)
        Me.DGV_Wire.Name = "DGV_Wire"
        Me.DGV_Wire.ReadOnly = True
        Me.DGV_Wire.RowHeadersVisible = False
        Me.DGV_Wire.Size = New System.Drawing.Size(100, 320)
        Me.DGV_Wire.TabIndex = 2
        '
        'DGVWire_Type
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Transparent
        Me.DGVWire_Type.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGVWire_Type.DividerWidth = 1
        Me.DGVWire_Type.FillWeight = 81.0!
        Me.DGVWire_Type.HeaderText = "WIRE"
        Me.DGVWire_Type.Name = "DGVWire_Type"
        Me.DGVWire_Type.ReadOnly = True
        Me.DGVWire_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVWire_Type.Width = 81
        '
        'PB_Gas
        '
        Me.PB_Gas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Gas.Image = My.Resources.Resources.ICON_MISSING_S
        Me.PB_Gas.Location = New System.Drawing.Point(290, 465)
        Me.PB_Gas.Name = "PB_Gas"
        Me.PB_Gas.Size = New System.Drawing.Size(100, 40)
        Me.PB_Gas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PB_Gas.TabIndex = 58
        Me.PB_Gas.TabStop = False
        '
        'PB_Wire
        '
        Me.PB_Wire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Wire.Image = My.Resources.Resources.ICON_MISSING_S
        Me.PB_Wire.Location = New System.Drawing.Point(160, 465)
        Me.PB_Wire.Name = "PB_Wire"
        Me.PB_Wire.Size = New System.Drawing.Size(100, 40)
        Me.PB_Wire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PB_Wire.TabIndex = 57
        Me.PB_Wire.TabStop = False
        '
        'PB_Material
        '
        Me.PB_Material.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Material.Image = My.Resources.Resources.ICON_MISSING_S
        Me.PB_Material.Location = New System.Drawing.Point(30, 465)
        Me.PB_Material.Name = "PB_Material"
        Me.PB_Material.Size = New System.Drawing.Size(100, 40)
        Me.PB_Material.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PB_Material.TabIndex = 56
        Me.PB_Material.TabStop = False
        '
        'DGV_Gas
        '
        Me.DGV_Gas.AllowUserToAddRows = False
        Me.DGV_Gas.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Gas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Gas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVGas_Type})
        Me.DGV_Gas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_Gas.Location = New System.Drawing.Point(290, 50)
        Me.DGV_Gas.Name = "DGV_Gas"
        Me.DGV_Gas.ReadOnly = True
        Me.DGV_Gas.RowHeadersVisible = False
        Me.DGV_Gas.Size = New System.Drawing.Size(100, 320)
        Me.DGV_Gas.TabIndex = 3
        '
        'DGVGas_Type
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Transparent
        Me.DGVGas_Type.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGVGas_Type.DividerWidth = 1
        Me.DGVGas_Type.FillWeight = 81.0!
        Me.DGVGas_Type.HeaderText = "GAS"
        Me.DGVGas_Type.Name = "DGVGas_Type"
        Me.DGVGas_Type.ReadOnly = True
        Me.DGVGas_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVGas_Type.Width = 81
        '
        'DGV_Material
        '
        Me.DGV_Material.AllowUserToAddRows = False
        Me.DGV_Material.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Material.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Material.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGVMaterial_Manual})
        Me.DGV_Material.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DGV_Material.Location = New System.Drawing.Point(30, 50)
        Me.DGV_Material.Name = "DGV_Material"
        Me.DGV_Material.ReadOnly = True
        Me.DGV_Material.RowHeadersVisible = False
        Me.DGV_Material.Size = New System.Drawing.Size(100, 320)
        Me.DGV_Material.TabIndex = 1
        '
        'DGVMaterial_Manual
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Transparent
        Me.DGVMaterial_Manual.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGVMaterial_Manual.DividerWidth = 1
        Me.DGVMaterial_Manual.FillWeight = 81.0!
        Me.DGVMaterial_Manual.HeaderText = "MATERIAL"
        Me.DGVMaterial_Manual.Name = "DGVMaterial_Manual"
        Me.DGVMaterial_Manual.ReadOnly = True
        Me.DGVMaterial_Manual.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVMaterial_Manual.Width = 81
        '
        'lblSelection
        '
        Me.lblSelection.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelection.Location = New System.Drawing.Point(30, 15)
        Me.lblSelection.Name = "lblSelection"
        Me.lblSelection.Size = New System.Drawing.Size(360, 25)
        Me.lblSelection.TabIndex = 0
        Me.lblSelection.Text = "SELECTION:"
        Me.lblSelection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBack
        '
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Image = My.Resources.Resources.BACK
        Me.btnBack.Location = New System.Drawing.Point(30, 530)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(140, 50)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "Back"
        Me.btnBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnConfirmation
        '
        Me.btnConfirmation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfirmation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmation.Image = My.Resources.Resources.Save
        Me.btnConfirmation.Location = New System.Drawing.Point(250, 530)
        Me.btnConfirmation.Name = "btnConfirmation"
        Me.btnConfirmation.Size = New System.Drawing.Size(140, 50)
        Me.btnConfirmation.TabIndex = 5
        Me.btnConfirmation.Text = "Confirmation"
        Me.btnConfirmation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnConfirmation.UseVisualStyleBackColor = True
        '
        'lblSelectionPreview
        '
        Me.lblSelectionPreview.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectionPreview.Location = New System.Drawing.Point(30, 400)
        Me.lblSelectionPreview.Name = "lblSelectionPreview"
        Me.lblSelectionPreview.Size = New System.Drawing.Size(360, 25)
        Me.lblSelectionPreview.TabIndex = 0
        Me.lblSelectionPreview.Text = "SELECTION PREVIEW"
        Me.lblSelectionPreview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FD_Title
        '
        Me.FD_Title.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'lblResultMaterial
        '
        Me.lblResultMaterial.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblResultMaterial.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultMaterial.ForeColor = System.Drawing.Color.White
        Me.lblResultMaterial.Location = New System.Drawing.Point(30, 430)
        Me.lblResultMaterial.Name = "lblResultMaterial"
        Me.lblResultMaterial.Size = New System.Drawing.Size(100, 34)
        Me.lblResultMaterial.TabIndex = 65
        Me.lblResultMaterial.Text = "MATERIAL"
        Me.lblResultMaterial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultWire
        '
        Me.lblResultWire.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblResultWire.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultWire.ForeColor = System.Drawing.Color.White
        Me.lblResultWire.Location = New System.Drawing.Point(160, 430)
        Me.lblResultWire.Name = "lblResultWire"
        Me.lblResultWire.Size = New System.Drawing.Size(100, 34)
        Me.lblResultWire.TabIndex = 66
        Me.lblResultWire.Text = "WIRE"
        Me.lblResultWire.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultGas
        '
        Me.lblResultGas.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblResultGas.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultGas.ForeColor = System.Drawing.Color.White
        Me.lblResultGas.Location = New System.Drawing.Point(290, 430)
        Me.lblResultGas.Name = "lblResultGas"
        Me.lblResultGas.Size = New System.Drawing.Size(100, 34)
        Me.lblResultGas.TabIndex = 67
        Me.lblResultGas.Text = "GAS"
        Me.lblResultGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmMigManualSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 602)
        Me.Controls.Add(Me.lblResultGas)
        Me.Controls.Add(Me.lblResultWire)
        Me.Controls.Add(Me.lblResultMaterial)
        Me.Controls.Add(Me.lblSelectionPreview)
        Me.Controls.Add(Me.btnConfirmation)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblSelection)
        Me.Controls.Add(Me.DGV_Material)
        Me.Controls.Add(Me.DGV_Gas)
        Me.Controls.Add(Me.PB_Gas)
        Me.Controls.Add(Me.PB_Wire)
        Me.Controls.Add(Me.PB_Material)
        Me.Controls.Add(Me.DGV_Wire)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMigManualSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mig Manual Setting"
        CType(Me.DGV_Wire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Wire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Material, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Gas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGV_Wire As DataGridView
    Friend WithEvents PB_Gas As PictureBox
    Friend WithEvents PB_Wire As PictureBox
    Friend WithEvents PB_Material As PictureBox
    Friend WithEvents DGVWire_Type As DataGridViewImageColumn
    Friend WithEvents DGV_Gas As DataGridView
    Friend WithEvents DGVGas_Type As DataGridViewImageColumn
    Friend WithEvents DGV_Material As DataGridView
    Friend WithEvents lblSelection As Label
    Friend WithEvents btnBack As Button
    Friend WithEvents btnConfirmation As Button
    Friend WithEvents DGVMaterial_Manual As DataGridViewImageColumn
    Friend WithEvents lblSelectionPreview As Label
    Friend WithEvents FD_Title As FontDialog
    Friend WithEvents lblResultMaterial As Label
    Friend WithEvents lblResultWire As Label
    Friend WithEvents lblResultGas As Label
End Class
