<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInfo
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInfo))
        Me.GB_Application = New System.Windows.Forms.GroupBox()
        Me.L_ApplicationVersion = New System.Windows.Forms.Label()
        Me.L_ApplicationTitle = New System.Windows.Forms.Label()
        Me.L_Copyright = New System.Windows.Forms.Label()
        Me.BT_Back = New System.Windows.Forms.Button()
        Me.GB_Application.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Application
        '
        Me.GB_Application.Controls.Add(Me.L_ApplicationVersion)
        Me.GB_Application.Controls.Add(Me.L_ApplicationTitle)
        Me.GB_Application.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GB_Application.Location = New System.Drawing.Point(14, 14)
        Me.GB_Application.Name = "GB_Application"
        Me.GB_Application.Size = New System.Drawing.Size(320, 90)
        Me.GB_Application.TabIndex = 1
        Me.GB_Application.TabStop = False
        '
        'L_ApplicationVersion
        '
        Me.L_ApplicationVersion.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ApplicationVersion.Location = New System.Drawing.Point(7, 49)
        Me.L_ApplicationVersion.Name = "L_ApplicationVersion"
        Me.L_ApplicationVersion.Size = New System.Drawing.Size(296, 33)
        Me.L_ApplicationVersion.TabIndex = 2
        Me.L_ApplicationVersion.Text = "Versione"
        Me.L_ApplicationVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_ApplicationTitle
        '
        Me.L_ApplicationTitle.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_ApplicationTitle.Location = New System.Drawing.Point(7, 16)
        Me.L_ApplicationTitle.Name = "L_ApplicationTitle"
        Me.L_ApplicationTitle.Size = New System.Drawing.Size(296, 33)
        Me.L_ApplicationTitle.TabIndex = 1
        Me.L_ApplicationTitle.Text = "Titolo Applicazione"
        Me.L_ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Copyright
        '
        Me.L_Copyright.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Copyright.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_Copyright.Location = New System.Drawing.Point(23, 114)
        Me.L_Copyright.Name = "L_Copyright"
        Me.L_Copyright.Size = New System.Drawing.Size(309, 24)
        Me.L_Copyright.TabIndex = 2
        Me.L_Copyright.Text = "Copyright"
        Me.L_Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT_Back
        '
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Image = My.Resources.Resources.BACK
        Me.BT_Back.Location = New System.Drawing.Point(100, 153)
        Me.BT_Back.Name = "BT_Back"
        Me.BT_Back.Size = New System.Drawing.Size(157, 40)
        Me.BT_Back.TabIndex = 20
        Me.BT_Back.TabStop = False
        Me.BT_Back.Text = "BACK"
        Me.BT_Back.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Back.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BT_Back.UseVisualStyleBackColor = True
        '
        'FrmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(346, 206)
        Me.Controls.Add(Me.BT_Back)
        Me.Controls.Add(Me.L_Copyright)
        Me.Controls.Add(Me.GB_Application)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.GB_Application.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GB_Application As GroupBox
    Friend WithEvents L_ApplicationTitle As Label
    Friend WithEvents L_Copyright As Label
    Friend WithEvents L_ApplicationVersion As Label
    Friend WithEvents BT_Back As Button
End Class
