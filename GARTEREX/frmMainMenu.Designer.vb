<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuW2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu480 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuEntityInfo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSetPath As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCloseFile As System.Windows.Forms.MenuItem
    Friend WithEvents Menu499R2W2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu499R2cW2cNew As System.Windows.Forms.MenuItem
    Friend WithEvents Menu499R2cW2cEdit As System.Windows.Forms.MenuItem
    Friend WithEvents Menu499R3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806A As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806C As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806cNew As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806cEdit As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4806B1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu48030 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu4805 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu480EF As System.Windows.Forms.MenuItem
    Friend WithEvents MenuW2EF As System.Windows.Forms.MenuItem
    Friend WithEvents lblTitle As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuW2 = New System.Windows.Forms.MenuItem
        Me.Menu480 = New System.Windows.Forms.MenuItem
        Me.MenuEntityInfo = New System.Windows.Forms.MenuItem
        Me.MenuSetPath = New System.Windows.Forms.MenuItem
        Me.MenuCloseFile = New System.Windows.Forms.MenuItem
        Me.Menu499R2W2 = New System.Windows.Forms.MenuItem
        Me.Menu499R2cW2cNew = New System.Windows.Forms.MenuItem
        Me.Menu499R2cW2cEdit = New System.Windows.Forms.MenuItem
        Me.Menu499R3 = New System.Windows.Forms.MenuItem
        Me.Menu4806A = New System.Windows.Forms.MenuItem
        Me.Menu4806B = New System.Windows.Forms.MenuItem
        Me.Menu4806C = New System.Windows.Forms.MenuItem
        Me.Menu4806cNew = New System.Windows.Forms.MenuItem
        Me.Menu4806cEdit = New System.Windows.Forms.MenuItem
        Me.Menu4806B1 = New System.Windows.Forms.MenuItem
        Me.Menu48030 = New System.Windows.Forms.MenuItem
        Me.Menu4805 = New System.Windows.Forms.MenuItem
        Me.Menu480EF = New System.Windows.Forms.MenuItem
        Me.MenuW2EF = New System.Windows.Forms.MenuItem
        Me.lblTitle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuW2, Me.Menu480})
        '
        'MenuFile
        '
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuEntityInfo, Me.MenuSetPath, Me.MenuCloseFile})
        Me.MenuFile.Text = "Archivo"
        '
        'MenuEntityInfo
        '
        Me.MenuEntityInfo.Index = 0
        Me.MenuEntityInfo.Text = "Editar Información de la Compañía"
        '
        'MenuSetPath
        '
        Me.MenuSetPath.Index = 1
        Me.MenuSetPath.Text = "Localización de los Archivos"
        '
        'MenuCloseFile
        '
        Me.MenuCloseFile.Index = 2
        Me.MenuCloseFile.Text = "Cerrar Archivo"
        '
        'MenuW2
        '
        Me.MenuW2.Index = 1
        Me.MenuW2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu499R2W2, Me.Menu499R2cW2cNew, Me.Menu499R2cW2cEdit, Me.Menu499R3, Me.MenuW2EF})
        Me.MenuW2.Text = "W-2"
        '
        'Menu499R2W2
        '
        Me.Menu499R2W2.Index = 0
        Me.Menu499R2W2.Text = "Formulario 499R-2/W-2PR"
        '
        'Menu499R2cW2cNew
        '
        Me.Menu499R2cW2cNew.Index = 1
        Me.Menu499R2cW2cNew.Text = "Formulario 499R-2c/W-2cPR (Nuevo)"
        '
        'Menu499R2cW2cEdit
        '
        Me.Menu499R2cW2cEdit.Index = 2
        Me.Menu499R2cW2cEdit.Text = "Formulario 499R-2c/W-2cPR (Editar)"
        '
        'Menu499R3
        '
        Me.Menu499R3.Index = 3
        Me.Menu499R3.Text = "Formulario 499R-3"
        '
        'MenuW2EF
        '
        Me.MenuW2EF.Index = 4
        Me.MenuW2EF.Text = "Radicación Electrónica W-2PR"
        '
        'Menu480
        '
        Me.Menu480.Index = 2
        Me.Menu480.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu4806A, Me.Menu4806B, Me.Menu4806C, Me.Menu4806cNew, Me.Menu4806cEdit, Me.Menu4806B1, Me.Menu48030, Me.Menu4805, Me.Menu480EF})
        Me.Menu480.Text = "Informativas"
        '
        'Menu4806A
        '
        Me.Menu4806A.Index = 0
        Me.Menu4806A.Text = "Formulario 480.6A"
        '
        'Menu4806B
        '
        Me.Menu4806B.Index = 1
        Me.Menu4806B.Text = "Formulario 480.6B"
        '
        'Menu4806C
        '
        Me.Menu4806C.Index = 2
        Me.Menu4806C.Text = "Formulario 480.6C"
        '
        'Menu4806cNew
        '
        Me.Menu4806cNew.Index = 3
        Me.Menu4806cNew.Text = "Formularios 480.6 Enmendados (Nuevo)"
        '
        'Menu4806cEdit
        '
        Me.Menu4806cEdit.Index = 4
        Me.Menu4806cEdit.Text = "Formularios 480.6 Enmendados (Editar)"
        '
        'Menu4806B1
        '
        Me.Menu4806B1.Index = 5
        Me.Menu4806B1.Text = "Formulario 480.6B.1"
        '
        'Menu48030
        '
        Me.Menu48030.Index = 6
        Me.Menu48030.Text = "Formulario 480.30"
        '
        'Menu4805
        '
        Me.Menu4805.Index = 7
        Me.Menu4805.Text = "Formulario 480.5"
        '
        'Menu480EF
        '
        Me.Menu480EF.Index = 8
        Me.Menu480EF.Text = "Radicación Electrónica"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Gold
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(344, 40)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Seleccione en el menú el formulario que desea preparar."
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMainMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(360, 56)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MENÚ PRINCIPAL"
        Me.ResumeLayout(False)

    End Sub

End Class
