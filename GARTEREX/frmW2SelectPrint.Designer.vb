Partial Public Class frmW2SelectPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents rblCopy As System.Windows.Forms.GroupBox
    Friend WithEvents rbCopyEmpl As System.Windows.Forms.RadioButton
    Friend WithEvents rbCopySocSec As System.Windows.Forms.RadioButton
    Friend WithEvents lblSocSec As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents cbxEmployeeSS As System.Windows.Forms.ComboBox
    Friend WithEvents cbxEmployeeName As System.Windows.Forms.ComboBox
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents MenuW2_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.rblCopy = New System.Windows.Forms.GroupBox()
        Me.rbCopyEmpl = New System.Windows.Forms.RadioButton()
        Me.rbCopySocSec = New System.Windows.Forms.RadioButton()
        Me.lblSocSec = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.cbxEmployeeSS = New System.Windows.Forms.ComboBox()
        Me.cbxEmployeeName = New System.Windows.Forms.ComboBox()
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.MenuW2_SPA = New System.Windows.Forms.MainMenu()
        Me.MenuFile = New System.Windows.Forms.MenuItem()
        Me.MenuClose = New System.Windows.Forms.MenuItem()
        Me.rblCopy.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle1.Location = New System.Drawing.Point(21, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(350, 23)
        Me.lblTitle1.Text = "Seleccione el Empleado y la Copia para Imprimir"
        '
        'rblCopy
        '
        Me.rblCopy.Controls.Add(Me.rbCopyEmpl)
        Me.rblCopy.Controls.Add(Me.rbCopySocSec)
        Me.rblCopy.Location = New System.Drawing.Point(21, 40)
        Me.rblCopy.Name = "rblCopy"
        Me.rblCopy.Size = New System.Drawing.Size(350, 40)
        '
        'rbCopyEmpl
        '
        Me.rbCopyEmpl.Location = New System.Drawing.Point(16, 13)
        Me.rbCopyEmpl.Name = "rbCopyEmpl"
        Me.rbCopyEmpl.Size = New System.Drawing.Size(130, 24)
        Me.rbCopyEmpl.Text = "Copia del Patrono"
        '
        'rbCopySocSec
        '
        Me.rbCopySocSec.Location = New System.Drawing.Point(156, 13)
        Me.rbCopySocSec.Name = "rbCopySocSec"
        Me.rbCopySocSec.Size = New System.Drawing.Size(180, 24)
        Me.rbCopySocSec.Text = "Copia del Seguro Social"
        '
        'lblSocSec
        '
        Me.lblSocSec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSocSec.Location = New System.Drawing.Point(24, 96)
        Me.lblSocSec.Name = "lblSocSec"
        Me.lblSocSec.Size = New System.Drawing.Size(107, 23)
        Me.lblSocSec.Text = "Núm. Seg. Soc."
        '
        'lblname
        '
        Me.lblname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblname.Location = New System.Drawing.Point(144, 96)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(224, 23)
        Me.lblname.Text = "Nombre"
        '
        'cbxEmployeeSS
        '
        Me.cbxEmployeeSS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEmployeeSS.Location = New System.Drawing.Point(24, 128)
        Me.cbxEmployeeSS.Name = "cbxEmployeeSS"
        Me.cbxEmployeeSS.Size = New System.Drawing.Size(107, 21)
        '
        'cbxEmployeeName
        '
        Me.cbxEmployeeName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxEmployeeName.Location = New System.Drawing.Point(144, 128)
        Me.cbxEmployeeName.Name = "cbxEmployeeName"
        Me.cbxEmployeeName.Size = New System.Drawing.Size(224, 21)
        '
        'cmdContinue
        '
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdContinue.Location = New System.Drawing.Point(84, 168)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(100, 26)
        Me.cmdContinue.Text = "&Continuar >>"
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(228, 168)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 26)
        Me.cmdCancel.Text = "Cancelar"
        '
        'MenuW2_SPA
        '
        Me.MenuW2_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile})
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuClose})
        Me.MenuFile.Text = "Archivo"
        Me.MenuClose.Index = 0
        Me.MenuClose.Text = "Cerrar"
        '
        'frmW2SelectPrint
        '
        Me.ClientSize = New System.Drawing.Size(392, 203)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.cbxEmployeeName)
        Me.Controls.Add(Me.cbxEmployeeSS)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.lblSocSec)
        Me.Controls.Add(Me.rblCopy)
        Me.Controls.Add(Me.lblTitle1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MenuW2_SPA
        Me.MinimizeBox = False
        Me.Name = "frmW2SelectPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imprimir Formulario 499R-2/W-2PR"
        Me.rblCopy.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
