<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMigViewValueDataDGV
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMigViewValueDataDGV))
        Me.DGV_ViewValueDataDGV = New System.Windows.Forms.DataGridView()
        Me.nRighe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGV_ViewValueDataDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV_ViewValueDataDGV
        '
        Me.DGV_ViewValueDataDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_ViewValueDataDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nRighe, Me.Column1, Me.Column33, Me.Column2, Me.Column3, Me.Column4, Me.Column34, Me.Column35, Me.Column36, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column11, Me.Column12, Me.Column13, Me.Column10, Me.Column16, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column32})
        Me.DGV_ViewValueDataDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV_ViewValueDataDGV.Location = New System.Drawing.Point(0, 0)
        Me.DGV_ViewValueDataDGV.Name = "DGV_ViewValueDataDGV"
        Me.DGV_ViewValueDataDGV.Size = New System.Drawing.Size(1188, 592)
        Me.DGV_ViewValueDataDGV.TabIndex = 0
        '
        'nRighe
        '
        Me.nRighe.HeaderText = "nRighe"
        Me.nRighe.Name = "nRighe"
        '
        'Column1
        '
        Me.Column1.HeaderText = "nJOBS"
        Me.Column1.Name = "Column1"
        '
        'Column33
        '
        Me.Column33.HeaderText = "SELECTION"
        Me.Column33.Name = "Column33"
        '
        'Column2
        '
        Me.Column2.HeaderText = "FIRMWARE"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "DATE"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "START TIME"
        Me.Column4.Name = "Column4"
        '
        'Column34
        '
        Me.Column34.HeaderText = "END TIME"
        Me.Column34.Name = "Column34"
        '
        'Column35
        '
        Me.Column35.HeaderText = "JOB TIME"
        Me.Column35.Name = "Column35"
        '
        'Column36
        '
        Me.Column36.HeaderText = "BREAK TIME"
        Me.Column36.Name = "Column36"
        '
        'Column5
        '
        Me.Column5.HeaderText = "PROCESS"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "MATERIAL"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "WIRE"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "GAS"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "MODE"
        Me.Column9.Name = "Column9"
        '
        'Column11
        '
        DataGridViewCellStyle1.Format = "N6"
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column11.HeaderText = "SPEED"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        DataGridViewCellStyle2.Format = "N6"
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column12.HeaderText = "CURRENT"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        DataGridViewCellStyle3.Format = "N6"
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column13.HeaderText = "VOLTAGE"
        Me.Column13.Name = "Column13"
        '
        'Column10
        '
        Me.Column10.HeaderText = "TORCH"
        Me.Column10.Name = "Column10"
        '
        'Column16
        '
        Me.Column16.HeaderText = "ALARM"
        Me.Column16.Name = "Column16"
        '
        'Column22
        '
        DataGridViewCellStyle4.Format = "N6"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column22.HeaderText = "WIRE WEIGHT"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        DataGridViewCellStyle5.Format = "N6"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column23.HeaderText = "WIRE PRICE"
        Me.Column23.Name = "Column23"
        '
        'Column24
        '
        DataGridViewCellStyle6.Format = "N6"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column24.HeaderText = "GAS LITER"
        Me.Column24.Name = "Column24"
        '
        'Column25
        '
        DataGridViewCellStyle7.Format = "N6"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column25.HeaderText = "GAS PRICE"
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        DataGridViewCellStyle8.Format = "N6"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column26.HeaderText = "ENERGY"
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        DataGridViewCellStyle9.Format = "N6"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column27.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column27.HeaderText = "ENERGY PRICE"
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        DataGridViewCellStyle10.Format = "N6"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column28.HeaderText = "WORK PRICE"
        Me.Column28.Name = "Column28"
        '
        'Column32
        '
        Me.Column32.HeaderText = "BREAK TIME PRICE"
        Me.Column32.Name = "Column32"
        '
        'FrmMigViewValueDataDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 592)
        Me.Controls.Add(Me.DGV_ViewValueDataDGV)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMigViewValueDataDGV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "View ValueDataDGV"
        CType(Me.DGV_ViewValueDataDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGV_ViewValueDataDGV As DataGridView
    Friend WithEvents nRighe As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column33 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column34 As DataGridViewTextBoxColumn
    Friend WithEvents Column35 As DataGridViewTextBoxColumn
    Friend WithEvents Column36 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents Column23 As DataGridViewTextBoxColumn
    Friend WithEvents Column24 As DataGridViewTextBoxColumn
    Friend WithEvents Column25 As DataGridViewTextBoxColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column27 As DataGridViewTextBoxColumn
    Friend WithEvents Column28 As DataGridViewTextBoxColumn
    Friend WithEvents Column32 As DataGridViewTextBoxColumn
End Class
