<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEntityInfoConfirm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents optW2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt480 As System.Windows.Forms.RadioButton
    Friend WithEvents optBoth As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdCreate As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.optW2 = New System.Windows.Forms.RadioButton
        Me.opt480 = New System.Windows.Forms.RadioButton
        Me.optBoth = New System.Windows.Forms.RadioButton
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdCreate = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Gold
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(344, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Seleccione los formularios que va a preparar:"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optW2
        '
        Me.optW2.Location = New System.Drawing.Point(24, 40)
        Me.optW2.Name = "optW2"
        Me.optW2.Size = New System.Drawing.Size(320, 24)
        Me.optW2.TabIndex = 1
        Me.optW2.Text = "Comprobantes de Retención (499R-2/W-2PR)"
        '
        'opt480
        '
        Me.opt480.Location = New System.Drawing.Point(24, 68)
        Me.opt480.Name = "opt480"
        Me.opt480.Size = New System.Drawing.Size(320, 24)
        Me.opt480.TabIndex = 2
        Me.opt480.Text = "Declaraciones Informativas (480.6A, 480.6B, 480.6C)"
        '
        'optBoth
        '
        Me.optBoth.Location = New System.Drawing.Point(24, 96)
        Me.optBoth.Name = "optBoth"
        Me.optBoth.Size = New System.Drawing.Size(320, 24)
        Me.optBoth.TabIndex = 3
        Me.optBoth.Text = "Ambos"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(136, 132)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 32)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "<< Regresar"
        '
        'cmdCreate
        '
        Me.cmdCreate.BackColor = System.Drawing.Color.Gold
        Me.cmdCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCreate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCreate.Location = New System.Drawing.Point(248, 132)
        Me.cmdCreate.Name = "cmdCreate"
        Me.cmdCreate.Size = New System.Drawing.Size(104, 32)
        Me.cmdCreate.TabIndex = 5
        Me.cmdCreate.Text = "Crear Archivo"
        '
        'frmEntityInfoConfirm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(362, 176)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.optW2)
        Me.Controls.Add(Me.opt480)
        Me.Controls.Add(Me.optBoth)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdCreate)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEntityInfoConfirm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMULARIOS A CREAR"
        Me.ResumeLayout(False)

    End Sub

End Class
