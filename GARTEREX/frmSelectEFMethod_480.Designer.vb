<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelectEFMethod_480
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents ChkA As System.Windows.Forms.CheckBox
    Friend WithEvents ChkC As System.Windows.Forms.CheckBox
    Friend WithEvents ChkB As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdFloppy As System.Windows.Forms.Button
    Friend WithEvents cmdInternet As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.ChkA = New System.Windows.Forms.CheckBox
        Me.ChkC = New System.Windows.Forms.CheckBox
        Me.ChkB = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdFloppy = New System.Windows.Forms.Button
        Me.cmdInternet = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(6, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(336, 32)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Favor de seleccionar el formulario que desea transferir:"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChkA
        '
        Me.ChkA.BackColor = System.Drawing.SystemColors.Control
        Me.ChkA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkA.Location = New System.Drawing.Point(104, 56)
        Me.ChkA.Name = "ChkA"
        Me.ChkA.Size = New System.Drawing.Size(16, 24)
        Me.ChkA.TabIndex = 1
        '
        'ChkC
        '
        Me.ChkC.BackColor = System.Drawing.SystemColors.Control
        Me.ChkC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkC.Location = New System.Drawing.Point(104, 144)
        Me.ChkC.Name = "ChkC"
        Me.ChkC.Size = New System.Drawing.Size(16, 24)
        Me.ChkC.TabIndex = 2
        '
        'ChkB
        '
        Me.ChkB.BackColor = System.Drawing.SystemColors.Control
        Me.ChkB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkB.Location = New System.Drawing.Point(104, 100)
        Me.ChkB.Name = "ChkB"
        Me.ChkB.Size = New System.Drawing.Size(16, 24)
        Me.ChkB.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gold
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "480.6A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "480.6B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gold
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(128, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "480.6C"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdFloppy
        '
        Me.cmdFloppy.BackColor = System.Drawing.Color.Gold
        Me.cmdFloppy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFloppy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFloppy.Location = New System.Drawing.Point(3, 192)
        Me.cmdFloppy.Name = "cmdFloppy"
        Me.cmdFloppy.Size = New System.Drawing.Size(104, 40)
        Me.cmdFloppy.TabIndex = 7
        Me.cmdFloppy.Text = "Disco"
        '
        'cmdInternet
        '
        Me.cmdInternet.BackColor = System.Drawing.Color.Gold
        Me.cmdInternet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdInternet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInternet.Location = New System.Drawing.Point(117, 192)
        Me.cmdInternet.Name = "cmdInternet"
        Me.cmdInternet.Size = New System.Drawing.Size(104, 40)
        Me.cmdInternet.TabIndex = 8
        Me.cmdInternet.Text = "Internet"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(231, 192)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 40)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancelar"
        '
        'frmSelectEFMethod_480
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(344, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdInternet)
        Me.Controls.Add(Me.cmdFloppy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChkB)
        Me.Controls.Add(Me.ChkC)
        Me.Controls.Add(Me.ChkA)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectEFMethod_480"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "METODO DE RADICACION"
        Me.ResumeLayout(False)

    End Sub

End Class
