Partial Class frm4806Bc
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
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

    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblMunicipality As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents F4806Paid01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid05 As System.Windows.Forms.TextBox
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents F4806Paid06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid10 As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblBankAcctNum As System.Windows.Forms.Label
    Friend WithEvents lblSSN1 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents MenuUtilities As System.Windows.Forms.MenuItem
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents MenuCalc As System.Windows.Forms.MenuItem
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents SocCont1 As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lblSSN2 As System.Windows.Forms.Label
    Friend WithEvents F4806ID As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfWithholding As System.Windows.Forms.TextBox
    Friend WithEvents EntityID As System.Windows.Forms.TextBox
    Friend WithEvents SocCont2 As System.Windows.Forms.TextBox
    Friend WithEvents SocCont3 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents MenuUndo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents BankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents PayeeName As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCode As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents PayeeState As System.Windows.Forms.TextBox
    Friend WithEvents PayeeCity As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents PayeeSocialSecurity As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents Print4806A As System.Windows.Forms.MenuItem
    Friend WithEvents Print4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Print4806C As System.Windows.Forms.MenuItem
    Friend WithEvents EFiled As System.Windows.Forms.TextBox
    Friend WithEvents F4806With10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With01 As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumber As System.Windows.Forms.TextBox
    Friend WithEvents PrintAgent As System.Windows.Forms.MenuItem
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents lbl2A As System.Windows.Forms.Label
    Friend WithEvents lbl7A As System.Windows.Forms.Label
    Friend WithEvents DuplicAmend As System.Windows.Forms.TextBox
    Friend WithEvents lbl8A As System.Windows.Forms.Label
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents F4806IDc As System.Windows.Forms.TextBox
    Friend WithEvents lblControl As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806Bc))
        Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.MenuPrint = New System.Windows.Forms.MenuItem
        Me.Print4806A = New System.Windows.Forms.MenuItem
        Me.Print4806B = New System.Windows.Forms.MenuItem
        Me.Print4806C = New System.Windows.Forms.MenuItem
        Me.PrintAgent = New System.Windows.Forms.MenuItem
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuUndo = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblSSN1 = New System.Windows.Forms.Label
        Me.lblSSN2 = New System.Windows.Forms.Label
        Me.PayeeName = New System.Windows.Forms.TextBox
        Me.SocCont3 = New System.Windows.Forms.TextBox
        Me.SocCont2 = New System.Windows.Forms.TextBox
        Me.SocCont1 = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.PayeeAddress2 = New System.Windows.Forms.TextBox
        Me.PayeeAddress1 = New System.Windows.Forms.TextBox
        Me.BankAccountNumber = New System.Windows.Forms.TextBox
        Me.lblBankAcctNum = New System.Windows.Forms.Label
        Me.PayeeZipCode = New System.Windows.Forms.TextBox
        Me.PayeeZipCodeExt = New System.Windows.Forms.TextBox
        Me.PayeeState = New System.Windows.Forms.TextBox
        Me.PayeeCity = New System.Windows.Forms.TextBox
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblMunicipality = New System.Windows.Forms.Label
        Me.ControlNumber = New System.Windows.Forms.TextBox
        Me.lblControl = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.lblTitle4 = New System.Windows.Forms.Label
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.F4806Paid01 = New System.Windows.Forms.TextBox
        Me.F4806With01 = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.F4806Paid02 = New System.Windows.Forms.TextBox
        Me.F4806With02 = New System.Windows.Forms.TextBox
        Me.lbl2A = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.F4806Paid03 = New System.Windows.Forms.TextBox
        Me.F4806With03 = New System.Windows.Forms.TextBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.F4806Paid04 = New System.Windows.Forms.TextBox
        Me.F4806With04 = New System.Windows.Forms.TextBox
        Me.lbl4 = New System.Windows.Forms.Label
        Me.F4806Paid05 = New System.Windows.Forms.TextBox
        Me.F4806With05 = New System.Windows.Forms.TextBox
        Me.lbl5 = New System.Windows.Forms.Label
        Me.F4806Paid06 = New System.Windows.Forms.TextBox
        Me.F4806With06 = New System.Windows.Forms.TextBox
        Me.lbl6 = New System.Windows.Forms.Label
        Me.EntityID = New System.Windows.Forms.TextBox
        Me.PayeeSocialSecurity = New System.Windows.Forms.TextBox
        Me.F4806ID = New System.Windows.Forms.TextBox
        Me.EFiled = New System.Windows.Forms.TextBox
        Me.TypeOfWithholding = New System.Windows.Forms.TextBox
        Me.F4806Paid07 = New System.Windows.Forms.TextBox
        Me.F4806With07 = New System.Windows.Forms.TextBox
        Me.lbl7A = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.F4806Paid08 = New System.Windows.Forms.TextBox
        Me.F4806With08 = New System.Windows.Forms.TextBox
        Me.lbl8A = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.F4806Paid09 = New System.Windows.Forms.TextBox
        Me.F4806With09 = New System.Windows.Forms.TextBox
        Me.lbl9 = New System.Windows.Forms.Label
        Me.F4806Paid10 = New System.Windows.Forms.TextBox
        Me.F4806With10 = New System.Windows.Forms.TextBox
        Me.lbl10 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdImprimir = New System.Windows.Forms.Button
        Me.F4806IDc = New System.Windows.Forms.TextBox
        Me.DuplicAmend = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'MenuF480A_SPA
        '
        Me.MenuF480A_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuPrint, Me.MenuUtilities})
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
        'MenuPrint
        '
        Me.MenuPrint.Index = 1
        Me.MenuPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Print4806A, Me.Print4806B, Me.Print4806C, Me.PrintAgent})
        Me.MenuPrint.Text = "Imprimir"
        '
        'Print4806A
        '
        Me.Print4806A.Index = 0
        Me.Print4806A.Text = "Todo 4806A"
        '
        'Print4806B
        '
        Me.Print4806B.Index = 1
        Me.Print4806B.Text = "Todo 4806B"
        '
        'Print4806C
        '
        Me.Print4806C.Index = 2
        Me.Print4806C.Text = "Todo 4806C"
        '
        'PrintAgent
        '
        Me.PrintAgent.Index = 3
        Me.PrintAgent.Text = "Copia del Pagador"
        '
        'MenuUtilities
        '
        Me.MenuUtilities.Index = 2
        Me.MenuUtilities.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuUndo, Me.MenuCalc})
        Me.MenuUtilities.Text = "Utilidades"
        '
        'MenuUndo
        '
        Me.MenuUndo.Index = 0
        Me.MenuUndo.Text = "Deshacer Cambios"
        '
        'MenuCalc
        '
        Me.MenuCalc.Index = 1
        Me.MenuCalc.Text = "Calculadora"
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle1.Location = New System.Drawing.Point(0, 20)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(595, 24)
        Me.lblTitle1.TabIndex = 0
        Me.lblTitle1.Text = "INFORMACIÓN   DE   QUIEN   RECIBE   EL   PAGO"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(0, 60)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(395, 17)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Nombre y Apellidos o Nombre de Entidad"
        '
        'lblSSN1
        '
        Me.lblSSN1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSN1.Location = New System.Drawing.Point(432, 52)
        Me.lblSSN1.Name = "lblSSN1"
        Me.lblSSN1.Size = New System.Drawing.Size(161, 17)
        Me.lblSSN1.TabIndex = 0
        Me.lblSSN1.Text = "Número de Seguro Social "
        '
        'lblSSN2
        '
        Me.lblSSN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSN2.Location = New System.Drawing.Point(432, 68)
        Me.lblSSN2.Name = "lblSSN2"
        Me.lblSSN2.Size = New System.Drawing.Size(160, 16)
        Me.lblSSN2.TabIndex = 0
        Me.lblSSN2.Text = "o Ident. Patronal"
        '
        'PayeeName
        '
        Me.PayeeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeName.Location = New System.Drawing.Point(0, 84)
        Me.PayeeName.MaxLength = 30
        Me.PayeeName.Name = "PayeeName"
        Me.PayeeName.Size = New System.Drawing.Size(397, 21)
        Me.PayeeName.TabIndex = 1
        Me.PayeeName.Tag = "480Data"
        Me.PayeeName.Text = ""
        '
        'SocCont3
        '
        Me.SocCont3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocCont3.Location = New System.Drawing.Point(520, 84)
        Me.SocCont3.MaxLength = 4
        Me.SocCont3.Name = "SocCont3"
        Me.SocCont3.Size = New System.Drawing.Size(56, 21)
        Me.SocCont3.TabIndex = 10
        Me.SocCont3.Tag = ""
        Me.SocCont3.Text = ""
        Me.SocCont3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCont2
        '
        Me.SocCont2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocCont2.Location = New System.Drawing.Point(480, 84)
        Me.SocCont2.MaxLength = 2
        Me.SocCont2.Name = "SocCont2"
        Me.SocCont2.Size = New System.Drawing.Size(32, 21)
        Me.SocCont2.TabIndex = 9
        Me.SocCont2.Tag = ""
        Me.SocCont2.Text = ""
        Me.SocCont2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCont1
        '
        Me.SocCont1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocCont1.Location = New System.Drawing.Point(432, 84)
        Me.SocCont1.MaxLength = 3
        Me.SocCont1.Name = "SocCont1"
        Me.SocCont1.Size = New System.Drawing.Size(40, 21)
        Me.SocCont1.TabIndex = 8
        Me.SocCont1.Tag = ""
        Me.SocCont1.Text = ""
        Me.SocCont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAddress.Location = New System.Drawing.Point(0, 108)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(296, 16)
        Me.lblAddress.TabIndex = 0
        Me.lblAddress.Text = "Dirección Postal"
        '
        'PayeeAddress2
        '
        Me.PayeeAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeAddress2.Location = New System.Drawing.Point(0, 156)
        Me.PayeeAddress2.MaxLength = 35
        Me.PayeeAddress2.Name = "PayeeAddress2"
        Me.PayeeAddress2.Size = New System.Drawing.Size(398, 21)
        Me.PayeeAddress2.TabIndex = 3
        Me.PayeeAddress2.Tag = "480Data"
        Me.PayeeAddress2.Text = ""
        '
        'PayeeAddress1
        '
        Me.PayeeAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeAddress1.Location = New System.Drawing.Point(0, 132)
        Me.PayeeAddress1.MaxLength = 35
        Me.PayeeAddress1.Name = "PayeeAddress1"
        Me.PayeeAddress1.Size = New System.Drawing.Size(398, 21)
        Me.PayeeAddress1.TabIndex = 2
        Me.PayeeAddress1.Tag = "480Data"
        Me.PayeeAddress1.Text = ""
        '
        'BankAccountNumber
        '
        Me.BankAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccountNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccountNumber.Location = New System.Drawing.Point(432, 132)
        Me.BankAccountNumber.MaxLength = 20
        Me.BankAccountNumber.Name = "BankAccountNumber"
        Me.BankAccountNumber.Size = New System.Drawing.Size(152, 21)
        Me.BankAccountNumber.TabIndex = 11
        Me.BankAccountNumber.Tag = "480Data"
        Me.BankAccountNumber.Text = ""
        '
        'lblBankAcctNum
        '
        Me.lblBankAcctNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBankAcctNum.Location = New System.Drawing.Point(432, 108)
        Me.lblBankAcctNum.Name = "lblBankAcctNum"
        Me.lblBankAcctNum.Size = New System.Drawing.Size(176, 16)
        Me.lblBankAcctNum.TabIndex = 0
        Me.lblBankAcctNum.Text = "Número de Cuenta Bancaria"
        '
        'PayeeZipCode
        '
        Me.PayeeZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeZipCode.Location = New System.Drawing.Point(248, 204)
        Me.PayeeZipCode.MaxLength = 5
        Me.PayeeZipCode.Name = "PayeeZipCode"
        Me.PayeeZipCode.Size = New System.Drawing.Size(85, 21)
        Me.PayeeZipCode.TabIndex = 6
        Me.PayeeZipCode.Tag = "480Data"
        Me.PayeeZipCode.Text = ""
        '
        'PayeeZipCodeExt
        '
        Me.PayeeZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeZipCodeExt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeZipCodeExt.Location = New System.Drawing.Point(336, 204)
        Me.PayeeZipCodeExt.MaxLength = 4
        Me.PayeeZipCodeExt.Name = "PayeeZipCodeExt"
        Me.PayeeZipCodeExt.Size = New System.Drawing.Size(64, 21)
        Me.PayeeZipCodeExt.TabIndex = 7
        Me.PayeeZipCodeExt.Tag = "480Data"
        Me.PayeeZipCodeExt.Text = ""
        '
        'PayeeState
        '
        Me.PayeeState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeState.Location = New System.Drawing.Point(176, 204)
        Me.PayeeState.MaxLength = 2
        Me.PayeeState.Name = "PayeeState"
        Me.PayeeState.Size = New System.Drawing.Size(61, 21)
        Me.PayeeState.TabIndex = 5
        Me.PayeeState.Tag = "480Data"
        Me.PayeeState.Text = ""
        Me.PayeeState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayeeCity
        '
        Me.PayeeCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeCity.Location = New System.Drawing.Point(0, 204)
        Me.PayeeCity.MaxLength = 13
        Me.PayeeCity.Name = "PayeeCity"
        Me.PayeeCity.Size = New System.Drawing.Size(165, 21)
        Me.PayeeCity.TabIndex = 4
        Me.PayeeCity.Tag = "480Data"
        Me.PayeeCity.Text = ""
        '
        'lblZipCode
        '
        Me.lblZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblZipCode.Location = New System.Drawing.Point(248, 188)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(130, 16)
        Me.lblZipCode.TabIndex = 0
        Me.lblZipCode.Text = "Código Postal"
        '
        'lblState
        '
        Me.lblState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblState.Location = New System.Drawing.Point(176, 188)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(69, 16)
        Me.lblState.TabIndex = 0
        Me.lblState.Text = "País"
        '
        'lblMunicipality
        '
        Me.lblMunicipality.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMunicipality.Location = New System.Drawing.Point(0, 188)
        Me.lblMunicipality.Name = "lblMunicipality"
        Me.lblMunicipality.Size = New System.Drawing.Size(115, 16)
        Me.lblMunicipality.TabIndex = 0
        Me.lblMunicipality.Text = "Municipio"
        '
        'ControlNumber
        '
        Me.ControlNumber.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControlNumber.Enabled = False
        Me.ControlNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber.Location = New System.Drawing.Point(432, 202)
        Me.ControlNumber.MaxLength = 20
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.ReadOnly = True
        Me.ControlNumber.Size = New System.Drawing.Size(152, 21)
        Me.ControlNumber.TabIndex = 0
        Me.ControlNumber.Tag = "480Data"
        Me.ControlNumber.Text = ""
        '
        'lblControl
        '
        Me.lblControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblControl.Location = New System.Drawing.Point(432, 187)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(144, 16)
        Me.lblControl.TabIndex = 0
        Me.lblControl.Text = "Número de Control"
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Gold
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(0, 237)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(596, 23)
        Me.lblTitle2.TabIndex = 0
        Me.lblTitle2.Text = "INFORMACIÓN   DEL   FORMULARIO 480.6B"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle5
        '
        Me.lblTitle5.BackColor = System.Drawing.Color.Gold
        Me.lblTitle5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle5.Location = New System.Drawing.Point(336, 262)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(125, 23)
        Me.lblTitle5.TabIndex = 0
        Me.lblTitle5.Text = "CANTIDAD PAGADA"
        Me.lblTitle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle4
        '
        Me.lblTitle4.BackColor = System.Drawing.Color.Gold
        Me.lblTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle4.Location = New System.Drawing.Point(464, 262)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle4.Size = New System.Drawing.Size(129, 23)
        Me.lblTitle4.TabIndex = 0
        Me.lblTitle4.Text = "CANTIDAD RETENIDA"
        Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle3
        '
        Me.lblTitle3.BackColor = System.Drawing.Color.Gold
        Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.Location = New System.Drawing.Point(0, 262)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle3.Size = New System.Drawing.Size(355, 23)
        Me.lblTitle3.TabIndex = 0
        Me.lblTitle3.Text = "CLASE DE INGRESO"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F4806Paid01
        '
        Me.F4806Paid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid01.Location = New System.Drawing.Point(344, 297)
        Me.F4806Paid01.MaxLength = 16
        Me.F4806Paid01.Name = "F4806Paid01"
        Me.F4806Paid01.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid01.TabIndex = 14
        Me.F4806Paid01.Tag = "480Data"
        Me.F4806Paid01.Text = ""
        Me.F4806Paid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With01
        '
        Me.F4806With01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With01.Location = New System.Drawing.Point(472, 297)
        Me.F4806With01.MaxLength = 16
        Me.F4806With01.Name = "F4806With01"
        Me.F4806With01.Size = New System.Drawing.Size(118, 21)
        Me.F4806With01.TabIndex = 15
        Me.F4806With01.Tag = "480Data"
        Me.F4806With01.Text = ""
        Me.F4806With01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl1.Location = New System.Drawing.Point(7, 302)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(321, 16)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "1. Pagos por Servicios Prestados por Individuos"
        '
        'F4806Paid02
        '
        Me.F4806Paid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid02.Location = New System.Drawing.Point(344, 327)
        Me.F4806Paid02.MaxLength = 16
        Me.F4806Paid02.Name = "F4806Paid02"
        Me.F4806Paid02.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid02.TabIndex = 16
        Me.F4806Paid02.Tag = "480Data"
        Me.F4806Paid02.Text = ""
        Me.F4806Paid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With02
        '
        Me.F4806With02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With02.Location = New System.Drawing.Point(472, 327)
        Me.F4806With02.MaxLength = 16
        Me.F4806With02.Name = "F4806With02"
        Me.F4806With02.Size = New System.Drawing.Size(118, 21)
        Me.F4806With02.TabIndex = 17
        Me.F4806With02.Tag = "480Data"
        Me.F4806With02.Text = ""
        Me.F4806With02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl2A
        '
        Me.lbl2A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2A.Location = New System.Drawing.Point(24, 342)
        Me.lbl2A.Name = "lbl2A"
        Me.lbl2A.Size = New System.Drawing.Size(272, 16)
        Me.lbl2A.TabIndex = 0
        Me.lbl2A.Text = "y Sociedades"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2.Location = New System.Drawing.Point(8, 327)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(328, 16)
        Me.lbl2.TabIndex = 0
        Me.lbl2.Text = "2. Pagos por Servicios Prestados por Corporaciones"
        '
        'F4806Paid03
        '
        Me.F4806Paid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid03.Location = New System.Drawing.Point(344, 357)
        Me.F4806Paid03.MaxLength = 16
        Me.F4806Paid03.Name = "F4806Paid03"
        Me.F4806Paid03.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid03.TabIndex = 18
        Me.F4806Paid03.Tag = "480Data"
        Me.F4806Paid03.Text = ""
        Me.F4806Paid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With03
        '
        Me.F4806With03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With03.Location = New System.Drawing.Point(472, 357)
        Me.F4806With03.MaxLength = 16
        Me.F4806With03.Name = "F4806With03"
        Me.F4806With03.Size = New System.Drawing.Size(118, 21)
        Me.F4806With03.TabIndex = 19
        Me.F4806With03.Tag = "480Data"
        Me.F4806With03.Text = ""
        Me.F4806With03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl3.Location = New System.Drawing.Point(8, 367)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(320, 16)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Text = "3. Pagos por Indemnización Judicial o Extrajudicial"
        '
        'F4806Paid04
        '
        Me.F4806Paid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid04.Location = New System.Drawing.Point(344, 382)
        Me.F4806Paid04.MaxLength = 16
        Me.F4806Paid04.Name = "F4806Paid04"
        Me.F4806Paid04.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid04.TabIndex = 20
        Me.F4806Paid04.Tag = "480Data"
        Me.F4806Paid04.Text = ""
        Me.F4806Paid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With04
        '
        Me.F4806With04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With04.Location = New System.Drawing.Point(472, 382)
        Me.F4806With04.MaxLength = 16
        Me.F4806With04.Name = "F4806With04"
        Me.F4806With04.Size = New System.Drawing.Size(118, 21)
        Me.F4806With04.TabIndex = 21
        Me.F4806With04.Tag = "480Data"
        Me.F4806With04.Text = ""
        Me.F4806With04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl4.Location = New System.Drawing.Point(8, 392)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(232, 16)
        Me.lbl4.TabIndex = 0
        Me.lbl4.Text = "4. Dividendos"
        '
        'F4806Paid05
        '
        Me.F4806Paid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid05.Location = New System.Drawing.Point(344, 412)
        Me.F4806Paid05.MaxLength = 16
        Me.F4806Paid05.Name = "F4806Paid05"
        Me.F4806Paid05.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid05.TabIndex = 22
        Me.F4806Paid05.Tag = "480Data"
        Me.F4806Paid05.Text = ""
        Me.F4806Paid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With05
        '
        Me.F4806With05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With05.Location = New System.Drawing.Point(472, 412)
        Me.F4806With05.MaxLength = 16
        Me.F4806With05.Name = "F4806With05"
        Me.F4806With05.Size = New System.Drawing.Size(118, 21)
        Me.F4806With05.TabIndex = 23
        Me.F4806With05.Tag = "480Data"
        Me.F4806With05.Text = ""
        Me.F4806With05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl5.Location = New System.Drawing.Point(8, 412)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(232, 16)
        Me.lbl5.TabIndex = 0
        Me.lbl5.Text = "5. Distribuciones de Sociedades"
        '
        'F4806Paid06
        '
        Me.F4806Paid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid06.Location = New System.Drawing.Point(344, 437)
        Me.F4806Paid06.MaxLength = 16
        Me.F4806Paid06.Name = "F4806Paid06"
        Me.F4806Paid06.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid06.TabIndex = 24
        Me.F4806Paid06.Tag = "480Data"
        Me.F4806Paid06.Text = ""
        Me.F4806Paid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With06
        '
        Me.F4806With06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With06.Location = New System.Drawing.Point(472, 437)
        Me.F4806With06.MaxLength = 16
        Me.F4806With06.Name = "F4806With06"
        Me.F4806With06.Size = New System.Drawing.Size(118, 21)
        Me.F4806With06.TabIndex = 25
        Me.F4806With06.Tag = "480Data"
        Me.F4806With06.Text = ""
        Me.F4806With06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl6.Location = New System.Drawing.Point(8, 437)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(232, 16)
        Me.lbl6.TabIndex = 0
        Me.lbl6.Text = "6. Intereses (excepto IRA)"
        '
        'EntityID
        '
        Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
        Me.EntityID.Location = New System.Drawing.Point(260, 552)
        Me.EntityID.Name = "EntityID"
        Me.EntityID.ReadOnly = True
        Me.EntityID.Size = New System.Drawing.Size(80, 21)
        Me.EntityID.TabIndex = 156
        Me.EntityID.TabStop = False
        Me.EntityID.Tag = "480Data"
        Me.EntityID.Text = ""
        Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayeeSocialSecurity
        '
        Me.PayeeSocialSecurity.BackColor = System.Drawing.Color.SpringGreen
        Me.PayeeSocialSecurity.Location = New System.Drawing.Point(260, 527)
        Me.PayeeSocialSecurity.Name = "PayeeSocialSecurity"
        Me.PayeeSocialSecurity.ReadOnly = True
        Me.PayeeSocialSecurity.Size = New System.Drawing.Size(80, 21)
        Me.PayeeSocialSecurity.TabIndex = 155
        Me.PayeeSocialSecurity.TabStop = False
        Me.PayeeSocialSecurity.Tag = "480Data"
        Me.PayeeSocialSecurity.Text = ""
        Me.PayeeSocialSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806ID
        '
        Me.F4806ID.BackColor = System.Drawing.Color.SpringGreen
        Me.F4806ID.Location = New System.Drawing.Point(260, 452)
        Me.F4806ID.Name = "F4806ID"
        Me.F4806ID.ReadOnly = True
        Me.F4806ID.Size = New System.Drawing.Size(80, 21)
        Me.F4806ID.TabIndex = 152
        Me.F4806ID.TabStop = False
        Me.F4806ID.Tag = "480Data"
        Me.F4806ID.Text = ""
        Me.F4806ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
        Me.EFiled.Location = New System.Drawing.Point(260, 477)
        Me.EFiled.Name = "EFiled"
        Me.EFiled.ReadOnly = True
        Me.EFiled.Size = New System.Drawing.Size(80, 21)
        Me.EFiled.TabIndex = 153
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "480Data"
        Me.EFiled.Text = ""
        Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TypeOfWithholding
        '
        Me.TypeOfWithholding.BackColor = System.Drawing.Color.SpringGreen
        Me.TypeOfWithholding.Location = New System.Drawing.Point(260, 502)
        Me.TypeOfWithholding.Name = "TypeOfWithholding"
        Me.TypeOfWithholding.ReadOnly = True
        Me.TypeOfWithholding.Size = New System.Drawing.Size(80, 21)
        Me.TypeOfWithholding.TabIndex = 154
        Me.TypeOfWithholding.TabStop = False
        Me.TypeOfWithholding.Tag = "480Data"
        Me.TypeOfWithholding.Text = ""
        Me.TypeOfWithholding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid07
        '
        Me.F4806Paid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid07.Location = New System.Drawing.Point(344, 472)
        Me.F4806Paid07.MaxLength = 16
        Me.F4806Paid07.Name = "F4806Paid07"
        Me.F4806Paid07.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid07.TabIndex = 26
        Me.F4806Paid07.Tag = "480Data"
        Me.F4806Paid07.Text = ""
        Me.F4806Paid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With07
        '
        Me.F4806With07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With07.Location = New System.Drawing.Point(472, 472)
        Me.F4806With07.MaxLength = 16
        Me.F4806With07.Name = "F4806With07"
        Me.F4806With07.Size = New System.Drawing.Size(118, 21)
        Me.F4806With07.TabIndex = 27
        Me.F4806With07.Tag = "480Data"
        Me.F4806With07.Text = ""
        Me.F4806With07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl7A
        '
        Me.lbl7A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl7A.Location = New System.Drawing.Point(20, 477)
        Me.lbl7A.Name = "lbl7A"
        Me.lbl7A.Size = New System.Drawing.Size(224, 16)
        Me.lbl7A.TabIndex = 0
        Me.lbl7A.Text = "(Ley 26 de 2 de junio de 1978)"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl7.Location = New System.Drawing.Point(8, 462)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(344, 16)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Text = "7. Dividendos de Ingresos de Fomento Industrial"
        '
        'F4806Paid08
        '
        Me.F4806Paid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid08.Location = New System.Drawing.Point(344, 502)
        Me.F4806Paid08.MaxLength = 16
        Me.F4806Paid08.Name = "F4806Paid08"
        Me.F4806Paid08.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid08.TabIndex = 28
        Me.F4806Paid08.Tag = "480Data"
        Me.F4806Paid08.Text = ""
        Me.F4806Paid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With08
        '
        Me.F4806With08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With08.Location = New System.Drawing.Point(472, 502)
        Me.F4806With08.MaxLength = 16
        Me.F4806With08.Name = "F4806With08"
        Me.F4806With08.Size = New System.Drawing.Size(118, 21)
        Me.F4806With08.TabIndex = 29
        Me.F4806With08.Tag = "480Data"
        Me.F4806With08.Text = ""
        Me.F4806With08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl8A
        '
        Me.lbl8A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl8A.Location = New System.Drawing.Point(20, 517)
        Me.lbl8A.Name = "lbl8A"
        Me.lbl8A.Size = New System.Drawing.Size(272, 16)
        Me.lbl8A.TabIndex = 0
        Me.lbl8A.Text = "(Ley 8 de 24 de enero de 1987)"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl8.Location = New System.Drawing.Point(8, 502)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(320, 16)
        Me.lbl8.TabIndex = 0
        Me.lbl8.Text = "8. Dividendos de Ingresos de Fomento Industrial"
        '
        'F4806Paid09
        '
        Me.F4806Paid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid09.Location = New System.Drawing.Point(344, 532)
        Me.F4806Paid09.MaxLength = 16
        Me.F4806Paid09.Name = "F4806Paid09"
        Me.F4806Paid09.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid09.TabIndex = 30
        Me.F4806Paid09.Tag = "480Data"
        Me.F4806Paid09.Text = ""
        Me.F4806Paid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With09
        '
        Me.F4806With09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With09.Location = New System.Drawing.Point(472, 532)
        Me.F4806With09.MaxLength = 16
        Me.F4806With09.Name = "F4806With09"
        Me.F4806With09.Size = New System.Drawing.Size(118, 21)
        Me.F4806With09.TabIndex = 31
        Me.F4806With09.Tag = "480Data"
        Me.F4806With09.Text = ""
        Me.F4806With09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl9.Location = New System.Drawing.Point(8, 542)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(360, 16)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Text = "9. Distribuciones de Planes de Pensiones"
        '
        'F4806Paid10
        '
        Me.F4806Paid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid10.Location = New System.Drawing.Point(344, 567)
        Me.F4806Paid10.MaxLength = 16
        Me.F4806Paid10.Name = "F4806Paid10"
        Me.F4806Paid10.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid10.TabIndex = 32
        Me.F4806Paid10.Tag = "480Data"
        Me.F4806Paid10.Text = ""
        Me.F4806Paid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With10
        '
        Me.F4806With10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With10.Location = New System.Drawing.Point(472, 567)
        Me.F4806With10.MaxLength = 16
        Me.F4806With10.Name = "F4806With10"
        Me.F4806With10.Size = New System.Drawing.Size(118, 21)
        Me.F4806With10.TabIndex = 33
        Me.F4806With10.Tag = "480Data"
        Me.F4806With10.Text = ""
        Me.F4806With10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl10.Location = New System.Drawing.Point(0, 567)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(239, 16)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Text = "10. Otros Pagos"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(356, 612)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
        Me.cmdCancel.TabIndex = 36
        Me.cmdCancel.Text = "Cancelar"
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(108, 612)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(136, 32)
        Me.cmdSave.TabIndex = 34
        Me.cmdSave.Text = "Almacenar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.BackColor = System.Drawing.Color.Gold
        Me.cmdImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImprimir.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimir.Location = New System.Drawing.Point(260, 612)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(80, 32)
        Me.cmdImprimir.TabIndex = 35
        Me.cmdImprimir.Text = "Imprimir"
        '
        'F4806IDc
        '
        Me.F4806IDc.BackColor = System.Drawing.Color.SpringGreen
        Me.F4806IDc.Location = New System.Drawing.Point(260, 432)
        Me.F4806IDc.Name = "F4806IDc"
        Me.F4806IDc.ReadOnly = True
        Me.F4806IDc.Size = New System.Drawing.Size(80, 21)
        Me.F4806IDc.TabIndex = 246
        Me.F4806IDc.TabStop = False
        Me.F4806IDc.Tag = "PrimaryKey"
        Me.F4806IDc.Text = ""
        Me.F4806IDc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DuplicAmend
        '
        Me.DuplicAmend.BackColor = System.Drawing.Color.SpringGreen
        Me.DuplicAmend.Location = New System.Drawing.Point(260, 402)
        Me.DuplicAmend.Name = "DuplicAmend"
        Me.DuplicAmend.ReadOnly = True
        Me.DuplicAmend.Size = New System.Drawing.Size(80, 21)
        Me.DuplicAmend.TabIndex = 247
        Me.DuplicAmend.TabStop = False
        Me.DuplicAmend.Tag = "480Data"
        Me.DuplicAmend.Text = ""
        Me.DuplicAmend.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm4806Bc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(619, 655)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.DuplicAmend)
        Me.Controls.Add(Me.F4806IDc)
        Me.Controls.Add(Me.F4806Paid10)
        Me.Controls.Add(Me.F4806With10)
        Me.Controls.Add(Me.F4806Paid09)
        Me.Controls.Add(Me.F4806With09)
        Me.Controls.Add(Me.F4806Paid08)
        Me.Controls.Add(Me.F4806With08)
        Me.Controls.Add(Me.F4806Paid07)
        Me.Controls.Add(Me.F4806With07)
        Me.Controls.Add(Me.EntityID)
        Me.Controls.Add(Me.PayeeSocialSecurity)
        Me.Controls.Add(Me.F4806ID)
        Me.Controls.Add(Me.EFiled)
        Me.Controls.Add(Me.TypeOfWithholding)
        Me.Controls.Add(Me.F4806Paid06)
        Me.Controls.Add(Me.F4806With06)
        Me.Controls.Add(Me.F4806Paid05)
        Me.Controls.Add(Me.F4806With05)
        Me.Controls.Add(Me.F4806Paid04)
        Me.Controls.Add(Me.F4806With04)
        Me.Controls.Add(Me.F4806Paid03)
        Me.Controls.Add(Me.F4806With03)
        Me.Controls.Add(Me.F4806Paid02)
        Me.Controls.Add(Me.F4806With02)
        Me.Controls.Add(Me.F4806Paid01)
        Me.Controls.Add(Me.F4806With01)
        Me.Controls.Add(Me.ControlNumber)
        Me.Controls.Add(Me.PayeeZipCode)
        Me.Controls.Add(Me.PayeeZipCodeExt)
        Me.Controls.Add(Me.PayeeState)
        Me.Controls.Add(Me.PayeeCity)
        Me.Controls.Add(Me.BankAccountNumber)
        Me.Controls.Add(Me.PayeeAddress2)
        Me.Controls.Add(Me.PayeeAddress1)
        Me.Controls.Add(Me.SocCont3)
        Me.Controls.Add(Me.SocCont2)
        Me.Controls.Add(Me.SocCont1)
        Me.Controls.Add(Me.PayeeName)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl7A)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2A)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblControl)
        Me.Controls.Add(Me.lblZipCode)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblMunicipality)
        Me.Controls.Add(Me.lblBankAcctNum)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblSSN2)
        Me.Controls.Add(Me.lblSSN1)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8A)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF480A_SPA
        Me.MinimizeBox = False
        Me.Name = "frm4806Bc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMULARIO 480.6B ENMENDADA PARA LA DECLARACIÓN INFORMATIVA INGRESOS SUJETOS " & _
        "A RETENCIÓN"
        Me.ResumeLayout(False)

    End Sub

End Class
