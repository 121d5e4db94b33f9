Partial Class frm4806cEmployeeEdit
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806cEmployeeEdit))
		Me.cmdCancel = New System.Windows.Forms.Button
		Me.MenuClose = New System.Windows.Forms.MenuItem
		Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
		Me.MenuFile = New System.Windows.Forms.MenuItem
		Me.cmdContinue = New System.Windows.Forms.Button
		Me.lblSocSec = New System.Windows.Forms.Label
		Me.cbxProviderNameSearchCorr = New System.Windows.Forms.ComboBox
		Me.cbxProviderSSCorr = New System.Windows.Forms.ComboBox
		Me.rblTypeOfWith = New System.Windows.Forms.GroupBox
		Me.rblF480C = New System.Windows.Forms.RadioButton
		Me.rblF480B = New System.Windows.Forms.RadioButton
		Me.rblF480A = New System.Windows.Forms.RadioButton
		Me.lblTitle1 = New System.Windows.Forms.Label
		Me.lblname = New System.Windows.Forms.Label
		Me.CEGError = New System.Windows.Forms.ErrorProvider
		Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.cbxF4806ID = New System.Windows.Forms.ComboBox
		Me.rblTypeOfWith.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdCancel.BackColor = System.Drawing.Color.Gold
		Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.Location = New System.Drawing.Point(216, 168)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.Size = New System.Drawing.Size(80, 26)
		Me.cmdCancel.TabIndex = 148
		Me.cmdCancel.Text = "&Cancelar"
		Me.MenuClose.Index = 0
        Me.MenuClose.Text = "Cerrar"
		Me.MenuF480A_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile})
		Me.MenuFile.Index = 0
		Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuClose})
        Me.MenuFile.Text = "Archivo"
		Me.cmdContinue.BackColor = System.Drawing.Color.Gold
		Me.cmdContinue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdContinue.Location = New System.Drawing.Point(72, 168)
		Me.cmdContinue.Name = "cmdContinue"
		Me.cmdContinue.Size = New System.Drawing.Size(80, 26)
		Me.cmdContinue.TabIndex = 149
		Me.cmdContinue.Text = "&Continuar"
		Me.lblSocSec.BackColor = System.Drawing.Color.Gold
		Me.lblSocSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSocSec.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblSocSec.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
		Me.lblSocSec.Location = New System.Drawing.Point(9, 104)
		Me.lblSocSec.Name = "lblSocSec"
		Me.lblSocSec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSocSec.Size = New System.Drawing.Size(107, 23)
		Me.lblSocSec.TabIndex = 146
        Me.lblSocSec.Text = "Núm. Seg. Soc."
		Me.lblSocSec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cbxProviderNameSearchCorr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbxProviderNameSearchCorr.Location = New System.Drawing.Point(136, 134)
		Me.cbxProviderNameSearchCorr.Name = "cbxProviderNameSearchCorr"
		Me.cbxProviderNameSearchCorr.Size = New System.Drawing.Size(224, 23)
		Me.cbxProviderNameSearchCorr.TabIndex = 145
		Me.cbxProviderSSCorr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbxProviderSSCorr.Location = New System.Drawing.Point(8, 134)
		Me.cbxProviderSSCorr.Name = "cbxProviderSSCorr"
		Me.cbxProviderSSCorr.Size = New System.Drawing.Size(107, 23)
		Me.cbxProviderSSCorr.TabIndex = 144
		Me.rblTypeOfWith.Controls.Add(Me.rblF480C)
		Me.rblTypeOfWith.Controls.Add(Me.rblF480B)
		Me.rblTypeOfWith.Controls.Add(Me.rblF480A)
		Me.rblTypeOfWith.Location = New System.Drawing.Point(11, 48)
		Me.rblTypeOfWith.Name = "rblTypeOfWith"
		Me.rblTypeOfWith.Size = New System.Drawing.Size(350, 40)
		Me.rblTypeOfWith.TabIndex = 143
		Me.rblTypeOfWith.TabStop = False
		Me.rblF480C.Location = New System.Drawing.Point(266, 13)
		Me.rblF480C.Name = "rblF480C"
		Me.rblF480C.Size = New System.Drawing.Size(69, 24)
		Me.rblF480C.TabIndex = 2
		Me.rblF480C.Text = "480.6C"
		Me.rblF480B.Location = New System.Drawing.Point(156, 13)
		Me.rblF480B.Name = "rblF480B"
		Me.rblF480B.Size = New System.Drawing.Size(76, 24)
		Me.rblF480B.TabIndex = 1
		Me.rblF480B.Text = "480.6B"
		Me.rblF480A.Location = New System.Drawing.Point(28, 13)
		Me.rblF480A.Name = "rblF480A"
		Me.rblF480A.TabIndex = 0
		Me.rblF480A.Text = "480.6A"
		Me.lblTitle1.BackColor = System.Drawing.Color.Gold
		Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
		Me.lblTitle1.Location = New System.Drawing.Point(11, 16)
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle1.Size = New System.Drawing.Size(350, 23)
		Me.lblTitle1.TabIndex = 142
        Me.lblTitle1.Text = "Seleccione Individuo o Entidad para Ver Enmendada"
		Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblname.BackColor = System.Drawing.Color.Gold
		Me.lblname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblname.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblname.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
		Me.lblname.Location = New System.Drawing.Point(137, 104)
		Me.lblname.Name = "lblname"
		Me.lblname.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblname.Size = New System.Drawing.Size(224, 23)
		Me.lblname.TabIndex = 147
		Me.lblname.Text = "Nombre"
		Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CEGError.ContainerControl = Me
		Me.cbxF4806ID.Location = New System.Drawing.Point(8, 160)
		Me.cbxF4806ID.Name = "cbxF4806ID"
		Me.cbxF4806ID.Size = New System.Drawing.Size(107, 23)
		Me.cbxF4806ID.TabIndex = 151
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(370, 203)
		Me.ControlBox = False
		Me.Controls.Add(Me.cbxF4806ID)
		Me.Controls.Add(Me.cmdContinue)
		Me.Controls.Add(Me.lblSocSec)
		Me.Controls.Add(Me.cbxProviderNameSearchCorr)
		Me.Controls.Add(Me.cbxProviderSSCorr)
		Me.Controls.Add(Me.rblTypeOfWith)
		Me.Controls.Add(Me.lblTitle1)
		Me.Controls.Add(Me.lblname)
		Me.Controls.Add(Me.cmdCancel)
		Me.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Menu = Me.MenuF480A_SPA
		Me.MinimizeBox = False
		Me.Name = "frm4806cEmployeeEdit"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione Empleado para Ver Enmendada"
		Me.rblTypeOfWith.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
	Friend WithEvents cmdContinue As System.Windows.Forms.Button
	Friend WithEvents lblSocSec As System.Windows.Forms.Label
	Friend WithEvents cbxProviderNameSearchCorr As System.Windows.Forms.ComboBox
	Friend WithEvents cbxProviderSSCorr As System.Windows.Forms.ComboBox
    Friend WithEvents rblTypeOfWith As System.Windows.Forms.GroupBox
    Friend WithEvents rblF480C As System.Windows.Forms.RadioButton
    Friend WithEvents rblF480B As System.Windows.Forms.RadioButton
    Friend WithEvents rblF480A As System.Windows.Forms.RadioButton
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents cbxF4806ID As System.Windows.Forms.ComboBox
#End Region
End Class
