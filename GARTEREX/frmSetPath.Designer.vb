<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSetPath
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
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents Path As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSetPath))
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.Path = New System.Windows.Forms.TextBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle1.Location = New System.Drawing.Point(10, 17)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(110, 21)
        Me.lblTitle1.TabIndex = 28
        Me.lblTitle1.Text = "Localización"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Path
        '
        Me.Path.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Path.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Path.Location = New System.Drawing.Point(125, 17)
        Me.Path.MaxLength = 35
        Me.Path.Name = "Path"
        Me.Path.Size = New System.Drawing.Size(295, 21)
        Me.Path.TabIndex = 29
        Me.Path.Tag = ""
        Me.Path.Text = ""
        '
        'cmdSearch
        '
        Me.cmdSearch.BackColor = System.Drawing.Color.Gold
        Me.cmdSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSearch.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.Location = New System.Drawing.Point(425, 17)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(75, 21)
        Me.cmdSearch.TabIndex = 30
        Me.cmdSearch.Text = "Buscar"
        '
        'frmSetPath
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(564, 60)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.Path)
        Me.Controls.Add(Me.lblTitle1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetPath"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOCALIZACIÓN DEL ARCHIVO"
        Me.ResumeLayout(False)

    End Sub
End Class
