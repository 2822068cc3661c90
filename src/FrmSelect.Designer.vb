<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSelect
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSelect))
        Me.MSB_Mig = New System.Windows.Forms.Button()
        Me.MSB_Tig = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MSB_Mig
        '
        Me.MSB_Mig.AutoSize = True
        Me.MSB_Mig.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MSB_Mig.Image = My.Resources.Resources.Init_MIG
        Me.MSB_Mig.Location = New System.Drawing.Point(10, 10)
        Me.MSB_Mig.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MSB_Mig.Name = "MSB_Mig"
        Me.MSB_Mig.Size = New System.Drawing.Size(430, 190)
        Me.MSB_Mig.TabIndex = 0
        Me.MSB_Mig.TabStop = False
        Me.MSB_Mig.UseVisualStyleBackColor = False
        '
        'MSB_Tig
        '
        Me.MSB_Tig.AutoSize = True
        Me.MSB_Tig.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MSB_Tig.Image = My.Resources.Resources.Init_TIG
        Me.MSB_Tig.Location = New System.Drawing.Point(10, 210)
        Me.MSB_Tig.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MSB_Tig.Name = "MSB_Tig"
        Me.MSB_Tig.Size = New System.Drawing.Size(430, 190)
        Me.MSB_Tig.TabIndex = 1
        Me.MSB_Tig.TabStop = False
        Me.MSB_Tig.UseVisualStyleBackColor = False
        '
        'FrmSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 411)
        Me.Controls.Add(Me.MSB_Tig)
        Me.Controls.Add(Me.MSB_Mig)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welding Data Management"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MSB_Mig As System.Windows.Forms.Button
    Friend WithEvents MSB_Tig As System.Windows.Forms.Button
End Class
