<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm4805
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4805))
        Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblDocNum = New System.Windows.Forms.Label
        Me.lblAmountWithheld = New System.Windows.Forms.Label
        Me.lblAmountTotalPaid = New System.Windows.Forms.Label
        Me.txtNumberDocuments = New System.Windows.Forms.TextBox
        Me.txtAmountWithheld = New System.Windows.Forms.TextBox
        Me.txtAmountPaid = New System.Windows.Forms.TextBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.FType = New MellaLix.CustomGRBOX
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.FType.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuF480A_SPA
        '
        Me.MenuF480A_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuUtilities})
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
        'MenuUtilities
        '
        Me.MenuUtilities.Index = 1
        Me.MenuUtilities.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCalc})
        Me.MenuUtilities.Text = "Utilidades"
        '
        'MenuCalc
        '
        Me.MenuCalc.Index = 0
        Me.MenuCalc.Text = "Calculadora"
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Gold
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(5, 10)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(390, 23)
        Me.lblTitle2.TabIndex = 8
        Me.lblTitle2.Text = "INFORMACIÓN   DEL   FORMULARIO 480.5"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDocNum
        '
        Me.lblDocNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDocNum.Location = New System.Drawing.Point(40, 115)
        Me.lblDocNum.Name = "lblDocNum"
        Me.lblDocNum.Size = New System.Drawing.Size(150, 17)
        Me.lblDocNum.TabIndex = 9
        Me.lblDocNum.Text = "Número de Documentos"
        Me.lblDocNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAmountWithheld
        '
        Me.lblAmountWithheld.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAmountWithheld.Location = New System.Drawing.Point(40, 150)
        Me.lblAmountWithheld.Name = "lblAmountWithheld"
        Me.lblAmountWithheld.Size = New System.Drawing.Size(145, 17)
        Me.lblAmountWithheld.TabIndex = 10
        Me.lblAmountWithheld.Text = "Cantidad Retenida"
        Me.lblAmountWithheld.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAmountTotalPaid
        '
        Me.lblAmountTotalPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAmountTotalPaid.Location = New System.Drawing.Point(40, 190)
        Me.lblAmountTotalPaid.Name = "lblAmountTotalPaid"
        Me.lblAmountTotalPaid.Size = New System.Drawing.Size(152, 17)
        Me.lblAmountTotalPaid.TabIndex = 0
        Me.lblAmountTotalPaid.Text = "Cantidad Total Pagada"
        Me.lblAmountTotalPaid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNumberDocuments
        '
        Me.txtNumberDocuments.BackColor = System.Drawing.SystemColors.Control
        Me.txtNumberDocuments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumberDocuments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumberDocuments.Location = New System.Drawing.Point(215, 115)
        Me.txtNumberDocuments.MaxLength = 16
        Me.txtNumberDocuments.Name = "txtNumberDocuments"
        Me.txtNumberDocuments.ReadOnly = True
        Me.txtNumberDocuments.Size = New System.Drawing.Size(144, 21)
        Me.txtNumberDocuments.TabIndex = 1
        Me.txtNumberDocuments.Tag = "480Data"
        Me.txtNumberDocuments.Text = ""
        Me.txtNumberDocuments.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAmountWithheld
        '
        Me.txtAmountWithheld.BackColor = System.Drawing.SystemColors.Control
        Me.txtAmountWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountWithheld.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountWithheld.Location = New System.Drawing.Point(215, 150)
        Me.txtAmountWithheld.MaxLength = 16
        Me.txtAmountWithheld.Name = "txtAmountWithheld"
        Me.txtAmountWithheld.ReadOnly = True
        Me.txtAmountWithheld.Size = New System.Drawing.Size(144, 21)
        Me.txtAmountWithheld.TabIndex = 2
        Me.txtAmountWithheld.Tag = "480Data"
        Me.txtAmountWithheld.Text = ""
        Me.txtAmountWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.BackColor = System.Drawing.SystemColors.Control
        Me.txtAmountPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.Location = New System.Drawing.Point(215, 185)
        Me.txtAmountPaid.MaxLength = 16
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.ReadOnly = True
        Me.txtAmountPaid.Size = New System.Drawing.Size(144, 21)
        Me.txtAmountPaid.TabIndex = 3
        Me.txtAmountPaid.Tag = "480Data"
        Me.txtAmountPaid.Text = ""
        Me.txtAmountPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.Gold
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Location = New System.Drawing.Point(45, 230)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(110, 35)
        Me.cmdPrint.TabIndex = 6
        Me.cmdPrint.Text = "Imprimir"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Gold
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(255, 230)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(110, 35)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "Cerrar"
        '
        'FType
        '
        Me.FType.Controls.Add(Me.RadioButton3)
        Me.FType.Controls.Add(Me.RadioButton2)
        Me.FType.Controls.Add(Me.RadioButton1)
        Me.FType.Location = New System.Drawing.Point(55, 40)
        Me.FType.Name = "FType"
        Me.FType.RBLValue = Nothing
        Me.FType.Size = New System.Drawing.Size(270, 55)
        Me.FType.TabIndex = 5
        Me.FType.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(190, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(67, 24)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Tag = "3"
        Me.RadioButton3.Text = "480.6C"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(110, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(67, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Tag = "2"
        Me.RadioButton2.Text = "480.6B"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Tag = "1"
        Me.RadioButton1.Text = "480.6A"
        '
        'frm4805
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(404, 295)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.FType)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.txtAmountPaid)
        Me.Controls.Add(Me.txtAmountWithheld)
        Me.Controls.Add(Me.txtNumberDocuments)
        Me.Controls.Add(Me.lblAmountTotalPaid)
        Me.Controls.Add(Me.lblAmountWithheld)
        Me.Controls.Add(Me.lblDocNum)
        Me.Controls.Add(Me.lblTitle2)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF480A_SPA
        Me.MinimizeBox = False
        Me.Name = "frm4805"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "480.5 RESUMEN DE LAS DECLARACIONES INFORMATIVAS"
        Me.FType.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuUtilities As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCalc As System.Windows.Forms.MenuItem
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblDocNum As System.Windows.Forms.Label
    Friend WithEvents lblAmountWithheld As System.Windows.Forms.Label
    Friend WithEvents lblAmountTotalPaid As System.Windows.Forms.Label
    Friend WithEvents txtNumberDocuments As System.Windows.Forms.TextBox
    Friend WithEvents txtAmountWithheld As System.Windows.Forms.TextBox
    Friend WithEvents txtAmountPaid As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents FType As MellaLix.CustomGRBOX
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class
