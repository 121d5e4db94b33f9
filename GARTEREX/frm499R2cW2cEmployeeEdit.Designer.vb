<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm499R2cW2cEmployeeEdit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSocSec As System.Windows.Forms.Label
    Friend WithEvents cbxProviderNameSearchCorr As System.Windows.Forms.ComboBox
    Friend WithEvents cbxProviderSSCorr As System.Windows.Forms.ComboBox
    Friend WithEvents rblTypeOfWith As System.Windows.Forms.GroupBox
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuW2_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents rbl499W2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbl499W2Corr As System.Windows.Forms.RadioButton
    Friend WithEvents cbxF499R2W2ID As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm499R2cW2cEmployeeEdit))
		Me.lblSocSec = New System.Windows.Forms.Label
		Me.cbxProviderNameSearchCorr = New System.Windows.Forms.ComboBox
		Me.cbxProviderSSCorr = New System.Windows.Forms.ComboBox
		Me.rblTypeOfWith = New System.Windows.Forms.GroupBox
		Me.rbl499W2Corr = New System.Windows.Forms.RadioButton
		Me.rbl499W2 = New System.Windows.Forms.RadioButton
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.lblname = New System.Windows.Forms.Label
		Me.lblTitle1 = New System.Windows.Forms.Label
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.MenuW2_SPA = New System.Windows.Forms.MainMenu
		Me.MenuFile = New System.Windows.Forms.MenuItem
		Me.MenuClose = New System.Windows.Forms.MenuItem
		Me.cbxF499R2W2ID = New System.Windows.Forms.ComboBox
		Me.rblTypeOfWith.SuspendLayout()
		Me.SuspendLayout()
		'
		'lblSocSec
		'
		Me.lblSocSec.BackColor = System.Drawing.Color.Gold
		Me.lblSocSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSocSec.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblSocSec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblSocSec.Location = New System.Drawing.Point(15, 102)
		Me.lblSocSec.Name = "lblSocSec"
		Me.lblSocSec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSocSec.Size = New System.Drawing.Size(107, 23)
		Me.lblSocSec.TabIndex = 154
		Me.lblSocSec.Text = "Núm. Seg. Soc."
		Me.lblSocSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cbxProviderNameSearchCorr
		'
		Me.cbxProviderNameSearchCorr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbxProviderNameSearchCorr.Location = New System.Drawing.Point(136, 128)
		Me.cbxProviderNameSearchCorr.Name = "cbxProviderNameSearchCorr"
		Me.cbxProviderNameSearchCorr.Size = New System.Drawing.Size(224, 23)
		Me.cbxProviderNameSearchCorr.TabIndex = 153
		'
		'cbxProviderSSCorr
		'
		Me.cbxProviderSSCorr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbxProviderSSCorr.Location = New System.Drawing.Point(16, 128)
		Me.cbxProviderSSCorr.Name = "cbxProviderSSCorr"
		Me.cbxProviderSSCorr.Size = New System.Drawing.Size(107, 23)
		Me.cbxProviderSSCorr.TabIndex = 152
		'
		'rblTypeOfWith
		'
		Me.rblTypeOfWith.Controls.Add(Me.rbl499W2Corr)
		Me.rblTypeOfWith.Controls.Add(Me.rbl499W2)
		Me.rblTypeOfWith.Location = New System.Drawing.Point(17, 46)
		Me.rblTypeOfWith.Name = "rblTypeOfWith"
		Me.rblTypeOfWith.Size = New System.Drawing.Size(350, 40)
		Me.rblTypeOfWith.TabIndex = 151
		Me.rblTypeOfWith.TabStop = False
		'
		'rbl499W2Corr
		'
		Me.rbl499W2Corr.Location = New System.Drawing.Point(197, 13)
		Me.rbl499W2Corr.Name = "rbl499W2Corr"
		Me.rbl499W2Corr.Size = New System.Drawing.Size(144, 24)
		Me.rbl499W2Corr.TabIndex = 1
		Me.rbl499W2Corr.Text = "499R-2c/W-2cPR"
		'
		'rbl499W2
		'
		Me.rbl499W2.Location = New System.Drawing.Point(28, 13)
		Me.rbl499W2.Name = "rbl499W2"
		Me.rbl499W2.Size = New System.Drawing.Size(148, 24)
		Me.rbl499W2.TabIndex = 0
		Me.rbl499W2.Text = "499R-2/W-2PR"
		'
		'cmdContinue
		'
		Me.cmdContinue.BackColor = System.Drawing.Color.Gold
		Me.cmdContinue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.Location = New System.Drawing.Point(64, 168)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.Size = New System.Drawing.Size(80, 26)
		Me.cmdContinue.TabIndex = 157
		Me.cmdContinue.Text = "&Continuar >>"
		'
		'lblname
		'
		Me.lblname.BackColor = System.Drawing.Color.Gold
		Me.lblname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblname.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblname.Location = New System.Drawing.Point(135, 102)
		Me.lblname.Name = "lblname"
		Me.lblname.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblname.Size = New System.Drawing.Size(224, 23)
		Me.lblname.TabIndex = 155
		Me.lblname.Text = "Nombre"
		Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblTitle1
		'
		Me.lblTitle1.BackColor = System.Drawing.Color.Gold
		Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitle1.Location = New System.Drawing.Point(15, 22)
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle1.Size = New System.Drawing.Size(350, 23)
		Me.lblTitle1.TabIndex = 150
		Me.lblTitle1.Text = "Seleccione Empleado para Ver Corrección"
		Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.Color.Gold
		Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.Location = New System.Drawing.Point(208, 168)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.Size = New System.Drawing.Size(80, 26)
		Me.cmdCancel.TabIndex = 156
		Me.cmdCancel.Text = "Cancelar"
		'
		'MenuW2_SPA
		'
		Me.MenuW2_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile})
		'
		'MenuFile
		'
		Me.MenuFile.Index = 0
		Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuClose})
		Me.MenuFile.Text = "Archivo"
		'
		'MenuClose
		'
		Me.MenuClose.Index = 0
		Me.MenuClose.Text = "Cerrar"
		'
		'cbxF499R2W2ID
		'
		Me.cbxF499R2W2ID.Location = New System.Drawing.Point(16, 152)
		Me.cbxF499R2W2ID.Name = "cbxF499R2W2ID"
		Me.cbxF499R2W2ID.Size = New System.Drawing.Size(107, 23)
		Me.cbxF499R2W2ID.TabIndex = 158
		'
		'frm499R2cW2cEmployeeEdit
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(382, 215)
		Me.ControlBox = False
		Me.Controls.Add(Me.cbxF499R2W2ID)
		Me.Controls.Add(Me.cbxProviderNameSearchCorr)
		Me.Controls.Add(Me.cbxProviderSSCorr)
		Me.Controls.Add(Me.rblTypeOfWith)
		Me.Controls.Add(Me.cmdContinue)
		Me.Controls.Add(Me.lblname)
		Me.Controls.Add(Me.lblTitle1)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.lblSocSec)
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Menu = Me.MenuW2_SPA
		Me.MinimizeBox = False
		Me.Name = "frm499R2cW2cEmployeeEdit"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Seleccione Empleado para Ver Corrección"
		Me.rblTypeOfWith.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
