<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm4806A
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer

	Friend WithEvents lblTitle1 As System.Windows.Forms.Label
	Friend WithEvents SocCont3 As System.Windows.Forms.TextBox
	Friend WithEvents SocCont2 As System.Windows.Forms.TextBox
	Friend WithEvents SocCont1 As System.Windows.Forms.TextBox
	Friend WithEvents lblSSN1 As System.Windows.Forms.Label
	Friend WithEvents lblName As System.Windows.Forms.Label
	Friend WithEvents PayeeName As System.Windows.Forms.TextBox
	Friend WithEvents PayeeZipCode As System.Windows.Forms.TextBox
	Friend WithEvents PayeeZipCodeExt As System.Windows.Forms.TextBox
	Friend WithEvents lblZipCode As System.Windows.Forms.Label
	Friend WithEvents PayeeState As System.Windows.Forms.TextBox
	Friend WithEvents lblState As System.Windows.Forms.Label
	Friend WithEvents PayeeCity As System.Windows.Forms.TextBox
	Friend WithEvents lblMunicipality As System.Windows.Forms.Label
	Friend WithEvents PayeeAddress2 As System.Windows.Forms.TextBox
	Friend WithEvents PayeeAddress1 As System.Windows.Forms.TextBox
	Friend WithEvents lblAddress As System.Windows.Forms.Label
	Friend WithEvents lblBankAcctNum As System.Windows.Forms.Label
	Friend WithEvents BankAccountNumber As System.Windows.Forms.TextBox
	Friend WithEvents lblTitle2 As System.Windows.Forms.Label
	Friend WithEvents lblTitle3 As System.Windows.Forms.Label
	Friend WithEvents lblTitle4 As System.Windows.Forms.Label
	Friend WithEvents lbl1 As System.Windows.Forms.Label
	Friend WithEvents lbl2 As System.Windows.Forms.Label
	Friend WithEvents lbl3 As System.Windows.Forms.Label
	Friend WithEvents lbl4 As System.Windows.Forms.Label
	Friend WithEvents lbl5 As System.Windows.Forms.Label
	Friend WithEvents lbl6 As System.Windows.Forms.Label
	Friend WithEvents lbl7 As System.Windows.Forms.Label
	Friend WithEvents lbl8 As System.Windows.Forms.Label
	Friend WithEvents lbl9 As System.Windows.Forms.Label
	Friend WithEvents lbl10 As System.Windows.Forms.Label
	Friend WithEvents F4806Paid01 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid02 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid03 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid04 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid05 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid06 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid07 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid08 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid09 As System.Windows.Forms.TextBox
	Friend WithEvents F4806Paid10 As System.Windows.Forms.TextBox
	Friend WithEvents lblSSN2 As System.Windows.Forms.Label
	Friend WithEvents F4806ID As System.Windows.Forms.TextBox
	Friend WithEvents EFiled As System.Windows.Forms.TextBox
	Friend WithEvents TypeOfWithholding As System.Windows.Forms.TextBox
	Friend WithEvents cmdLast As System.Windows.Forms.Button
	Friend WithEvents lblRecordNumber As System.Windows.Forms.Label
	Friend WithEvents cmdNext As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents cmdSave As System.Windows.Forms.Button
	Friend WithEvents cmdFirst As System.Windows.Forms.Button
	Friend WithEvents cmdPrev As System.Windows.Forms.Button
	Friend WithEvents PayeeSocialSecurity As System.Windows.Forms.TextBox
	Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
	Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
	Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
	Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
	Friend WithEvents EntityID As System.Windows.Forms.TextBox
	Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCreateNew As System.Windows.Forms.MenuItem
	Friend WithEvents MenuDelete As System.Windows.Forms.MenuItem
	Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
	Friend WithEvents MenuUndo As System.Windows.Forms.MenuItem
	Friend WithEvents MenuPrint As System.Windows.Forms.MenuItem
	Friend WithEvents MenuUtilities As System.Windows.Forms.MenuItem
	Friend WithEvents MenuCalc As System.Windows.Forms.MenuItem
	Friend WithEvents Ammended As System.Windows.Forms.TextBox
	Friend WithEvents Print4806A As System.Windows.Forms.MenuItem
	Friend WithEvents Print4806B As System.Windows.Forms.MenuItem
	Friend WithEvents Specific4806A As System.Windows.Forms.MenuItem
	Friend WithEvents All4806A As System.Windows.Forms.MenuItem
	Friend WithEvents Copy4806A As System.Windows.Forms.MenuItem
	Friend WithEvents Specific4806B As System.Windows.Forms.MenuItem
	Friend WithEvents All4806B As System.Windows.Forms.MenuItem
	Friend WithEvents Copy4806B As System.Windows.Forms.MenuItem
	Friend WithEvents Print4806C As System.Windows.Forms.MenuItem
	Friend WithEvents Specific4806C As System.Windows.Forms.MenuItem
	Friend WithEvents All4806C As System.Windows.Forms.MenuItem
	Friend WithEvents Copy4806C As System.Windows.Forms.MenuItem
	Friend WithEvents Menu_SaltarA As System.Windows.Forms.MenuItem

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Se puede modificar utilizando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806A))
		Me.lblTitle1 = New System.Windows.Forms.Label()
		Me.SocCont3 = New System.Windows.Forms.TextBox()
		Me.SocCont2 = New System.Windows.Forms.TextBox()
		Me.SocCont1 = New System.Windows.Forms.TextBox()
		Me.lblSSN1 = New System.Windows.Forms.Label()
		Me.lblName = New System.Windows.Forms.Label()
		Me.PayeeName = New System.Windows.Forms.TextBox()
		Me.PayeeZipCode = New System.Windows.Forms.TextBox()
		Me.PayeeZipCodeExt = New System.Windows.Forms.TextBox()
		Me.lblZipCode = New System.Windows.Forms.Label()
		Me.PayeeState = New System.Windows.Forms.TextBox()
		Me.lblState = New System.Windows.Forms.Label()
		Me.PayeeCity = New System.Windows.Forms.TextBox()
		Me.lblMunicipality = New System.Windows.Forms.Label()
		Me.PayeeAddress2 = New System.Windows.Forms.TextBox()
		Me.PayeeAddress1 = New System.Windows.Forms.TextBox()
		Me.lblAddress = New System.Windows.Forms.Label()
		Me.lblBankAcctNum = New System.Windows.Forms.Label()
		Me.BankAccountNumber = New System.Windows.Forms.TextBox()
		Me.lblTitle2 = New System.Windows.Forms.Label()
		Me.lblTitle3 = New System.Windows.Forms.Label()
		Me.lblTitle4 = New System.Windows.Forms.Label()
		Me.lbl1 = New System.Windows.Forms.Label()
		Me.lbl2 = New System.Windows.Forms.Label()
		Me.lbl3 = New System.Windows.Forms.Label()
		Me.lbl4 = New System.Windows.Forms.Label()
		Me.lbl5 = New System.Windows.Forms.Label()
		Me.lbl6 = New System.Windows.Forms.Label()
		Me.lbl7 = New System.Windows.Forms.Label()
		Me.lbl8 = New System.Windows.Forms.Label()
		Me.lbl9 = New System.Windows.Forms.Label()
		Me.lbl10 = New System.Windows.Forms.Label()
		Me.F4806Paid01 = New System.Windows.Forms.TextBox()
		Me.F4806Paid02 = New System.Windows.Forms.TextBox()
		Me.F4806Paid03 = New System.Windows.Forms.TextBox()
		Me.F4806Paid04 = New System.Windows.Forms.TextBox()
		Me.F4806Paid05 = New System.Windows.Forms.TextBox()
		Me.F4806Paid06 = New System.Windows.Forms.TextBox()
		Me.F4806Paid07 = New System.Windows.Forms.TextBox()
		Me.F4806Paid08 = New System.Windows.Forms.TextBox()
		Me.F4806Paid09 = New System.Windows.Forms.TextBox()
		Me.F4806Paid10 = New System.Windows.Forms.TextBox()
		Me.lblSSN2 = New System.Windows.Forms.Label()
		Me.F4806ID = New System.Windows.Forms.TextBox()
		Me.EFiled = New System.Windows.Forms.TextBox()
		Me.TypeOfWithholding = New System.Windows.Forms.TextBox()
		Me.cmdLast = New System.Windows.Forms.Button()
		Me.lblRecordNumber = New System.Windows.Forms.Label()
		Me.cmdNext = New System.Windows.Forms.Button()
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.cmdSave = New System.Windows.Forms.Button()
		Me.cmdFirst = New System.Windows.Forms.Button()
		Me.cmdPrev = New System.Windows.Forms.Button()
		Me.PayeeSocialSecurity = New System.Windows.Forms.TextBox()
		Me.CEGContextMenu = New System.Windows.Forms.ContextMenu()
		Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu()
		Me.MenuFile = New System.Windows.Forms.MenuItem()
		Me.MenuCreateNew = New System.Windows.Forms.MenuItem()
		Me.MenuDelete = New System.Windows.Forms.MenuItem()
		Me.MenuClose = New System.Windows.Forms.MenuItem()
		Me.MenuPrint = New System.Windows.Forms.MenuItem()
		Me.Print4806A = New System.Windows.Forms.MenuItem()
		Me.Specific4806A = New System.Windows.Forms.MenuItem()
		Me.All4806A = New System.Windows.Forms.MenuItem()
		Me.Copy4806A = New System.Windows.Forms.MenuItem()
		Me.Print4806B = New System.Windows.Forms.MenuItem()
		Me.Specific4806B = New System.Windows.Forms.MenuItem()
		Me.All4806B = New System.Windows.Forms.MenuItem()
		Me.Copy4806B = New System.Windows.Forms.MenuItem()
		Me.Print4806C = New System.Windows.Forms.MenuItem()
		Me.Specific4806C = New System.Windows.Forms.MenuItem()
		Me.All4806C = New System.Windows.Forms.MenuItem()
		Me.Copy4806C = New System.Windows.Forms.MenuItem()
		Me.MenuUtilities = New System.Windows.Forms.MenuItem()
		Me.MenuUndo = New System.Windows.Forms.MenuItem()
		Me.Menu_SaltarA = New System.Windows.Forms.MenuItem()
		Me.MenuCalc = New System.Windows.Forms.MenuItem()
		Me.CEGError = New System.Windows.Forms.ErrorProvider()
		Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.EntityID = New System.Windows.Forms.TextBox()
		Me.Ammended = New System.Windows.Forms.TextBox()
		Me.SuspendLayout()
		'
		'lblTitle1
		'
		Me.lblTitle1.BackColor = System.Drawing.Color.Gold
		Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitle1.Location = New System.Drawing.Point(8, 7)
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle1.Size = New System.Drawing.Size(595, 23)
		Me.lblTitle1.TabIndex = 27
		Me.lblTitle1.Text = "INFORMACIÓN   DE   QUIEN   RECIBE   EL   PAGO"
		Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SocCont3
		'
		Me.SocCont3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SocCont3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SocCont3.Location = New System.Drawing.Point(533, 59)
		Me.SocCont3.MaxLength = 4
		Me.SocCont3.Name = "SocCont3"
		Me.SocCont3.Size = New System.Drawing.Size(56, 21)
		Me.SocCont3.TabIndex = 9
		Me.SocCont3.Tag = ""
		Me.SocCont3.Text = ""
		Me.SocCont3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'SocCont2
		'
		Me.SocCont2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SocCont2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SocCont2.Location = New System.Drawing.Point(495, 59)
		Me.SocCont2.MaxLength = 2
		Me.SocCont2.Name = "SocCont2"
		Me.SocCont2.Size = New System.Drawing.Size(32, 21)
		Me.SocCont2.TabIndex = 8
		Me.SocCont2.Tag = ""
		Me.SocCont2.Text = ""
		Me.SocCont2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'SocCont1
		'
		Me.SocCont1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.SocCont1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SocCont1.Location = New System.Drawing.Point(445, 59)
		Me.SocCont1.MaxLength = 3
		Me.SocCont1.Name = "SocCont1"
		Me.SocCont1.Size = New System.Drawing.Size(40, 21)
		Me.SocCont1.TabIndex = 7
		Me.SocCont1.Tag = ""
		Me.SocCont1.Text = ""
		Me.SocCont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblSSN1
		'
		Me.lblSSN1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblSSN1.Location = New System.Drawing.Point(441, 30)
		Me.lblSSN1.Name = "lblSSN1"
		Me.lblSSN1.Size = New System.Drawing.Size(161, 17)
		Me.lblSSN1.TabIndex = 33
		Me.lblSSN1.Text = "Número de Seguro Social "
		'
		'lblName
		'
		Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblName.Location = New System.Drawing.Point(14, 39)
		Me.lblName.Name = "lblName"
		Me.lblName.Size = New System.Drawing.Size(386, 17)
		Me.lblName.TabIndex = 28
		Me.lblName.Text = "Nombre y Apellidos o Nombre de Entidad"
		'
		'PayeeName
		'
		Me.PayeeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeName.Location = New System.Drawing.Point(12, 58)
		Me.PayeeName.MaxLength = 30
		Me.PayeeName.Name = "PayeeName"
		Me.PayeeName.Size = New System.Drawing.Size(397, 21)
		Me.PayeeName.TabIndex = 0
		Me.PayeeName.Tag = "480Data"
		Me.PayeeName.Text = ""
		'
		'PayeeZipCode
		'
		Me.PayeeZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeZipCode.Location = New System.Drawing.Point(256, 173)
		Me.PayeeZipCode.MaxLength = 5
		Me.PayeeZipCode.Name = "PayeeZipCode"
		Me.PayeeZipCode.Size = New System.Drawing.Size(85, 21)
		Me.PayeeZipCode.TabIndex = 5
		Me.PayeeZipCode.Tag = "480Data"
		Me.PayeeZipCode.Text = ""
		'
		'PayeeZipCodeExt
		'
		Me.PayeeZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeZipCodeExt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeZipCodeExt.Location = New System.Drawing.Point(346, 173)
		Me.PayeeZipCodeExt.MaxLength = 4
		Me.PayeeZipCodeExt.Name = "PayeeZipCodeExt"
		Me.PayeeZipCodeExt.Size = New System.Drawing.Size(64, 21)
		Me.PayeeZipCodeExt.TabIndex = 6
		Me.PayeeZipCodeExt.Tag = "480Data"
		Me.PayeeZipCodeExt.Text = ""
		'
		'lblZipCode
		'
		Me.lblZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblZipCode.Location = New System.Drawing.Point(256, 157)
		Me.lblZipCode.Name = "lblZipCode"
		Me.lblZipCode.Size = New System.Drawing.Size(130, 16)
		Me.lblZipCode.TabIndex = 32
		Me.lblZipCode.Text = "Código Postal"
		'
		'PayeeState
		'
		Me.PayeeState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeState.Location = New System.Drawing.Point(187, 173)
		Me.PayeeState.MaxLength = 2
		Me.PayeeState.Name = "PayeeState"
		Me.PayeeState.Size = New System.Drawing.Size(61, 21)
		Me.PayeeState.TabIndex = 4
		Me.PayeeState.Tag = "480Data"
		Me.PayeeState.Text = ""
		Me.PayeeState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblState
		'
		Me.lblState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblState.Location = New System.Drawing.Point(187, 157)
		Me.lblState.Name = "lblState"
		Me.lblState.Size = New System.Drawing.Size(69, 16)
		Me.lblState.TabIndex = 31
		Me.lblState.Text = "País"
		'
		'PayeeCity
		'
		Me.PayeeCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeCity.Location = New System.Drawing.Point(12, 173)
		Me.PayeeCity.MaxLength = 13
		Me.PayeeCity.Name = "PayeeCity"
		Me.PayeeCity.Size = New System.Drawing.Size(165, 21)
		Me.PayeeCity.TabIndex = 3
		Me.PayeeCity.Tag = "480Data"
		Me.PayeeCity.Text = ""
		'
		'lblMunicipality
		'
		Me.lblMunicipality.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblMunicipality.Location = New System.Drawing.Point(13, 157)
		Me.lblMunicipality.Name = "lblMunicipality"
		Me.lblMunicipality.Size = New System.Drawing.Size(115, 16)
		Me.lblMunicipality.TabIndex = 30
		Me.lblMunicipality.Text = "Municipio"
		'
		'PayeeAddress2
		'
		Me.PayeeAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeAddress2.Location = New System.Drawing.Point(12, 131)
		Me.PayeeAddress2.MaxLength = 35
		Me.PayeeAddress2.Name = "PayeeAddress2"
		Me.PayeeAddress2.Size = New System.Drawing.Size(398, 21)
		Me.PayeeAddress2.TabIndex = 2
		Me.PayeeAddress2.Tag = "480Data"
		Me.PayeeAddress2.Text = ""
		'
		'PayeeAddress1
		'
		Me.PayeeAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PayeeAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PayeeAddress1.Location = New System.Drawing.Point(12, 107)
		Me.PayeeAddress1.MaxLength = 35
		Me.PayeeAddress1.Name = "PayeeAddress1"
		Me.PayeeAddress1.Size = New System.Drawing.Size(398, 21)
		Me.PayeeAddress1.TabIndex = 1
		Me.PayeeAddress1.Tag = "480Data"
		Me.PayeeAddress1.Text = ""
		'
		'lblAddress
		'
		Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblAddress.Location = New System.Drawing.Point(13, 89)
		Me.lblAddress.Name = "lblAddress"
		Me.lblAddress.Size = New System.Drawing.Size(296, 16)
		Me.lblAddress.TabIndex = 29
		Me.lblAddress.Text = "Dirección Postal"
		'
		'lblBankAcctNum
		'
		Me.lblBankAcctNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblBankAcctNum.Location = New System.Drawing.Point(441, 89)
		Me.lblBankAcctNum.Name = "lblBankAcctNum"
		Me.lblBankAcctNum.Size = New System.Drawing.Size(176, 16)
		Me.lblBankAcctNum.TabIndex = 35
		Me.lblBankAcctNum.Text = "Número de Cuenta Bancaria"
		'
		'BankAccountNumber
		'
		Me.BankAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.BankAccountNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BankAccountNumber.Location = New System.Drawing.Point(445, 105)
		Me.BankAccountNumber.MaxLength = 20
		Me.BankAccountNumber.Name = "BankAccountNumber"
		Me.BankAccountNumber.Size = New System.Drawing.Size(152, 21)
		Me.BankAccountNumber.TabIndex = 10
		Me.BankAccountNumber.Tag = "480Data"
		Me.BankAccountNumber.Text = ""
		'
		'lblTitle2
		'
		Me.lblTitle2.BackColor = System.Drawing.Color.Gold
		Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitle2.Location = New System.Drawing.Point(5, 201)
		Me.lblTitle2.Name = "lblTitle2"
		Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle2.Size = New System.Drawing.Size(596, 23)
		Me.lblTitle2.TabIndex = 36
		Me.lblTitle2.Text = "INFORMACIÓN   DEL   FORMULARIO 480.6A"
		Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblTitle3
		'
		Me.lblTitle3.BackColor = System.Drawing.Color.Gold
		Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitle3.Location = New System.Drawing.Point(5, 223)
		Me.lblTitle3.Name = "lblTitle3"
		Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle3.Size = New System.Drawing.Size(452, 23)
		Me.lblTitle3.TabIndex = 37
		Me.lblTitle3.Text = "CLASE DE INGRESO"
		Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblTitle4
		'
		Me.lblTitle4.BackColor = System.Drawing.Color.Gold
		Me.lblTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTitle4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblTitle4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitle4.Location = New System.Drawing.Point(449, 223)
		Me.lblTitle4.Name = "lblTitle4"
		Me.lblTitle4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle4.Size = New System.Drawing.Size(152, 23)
		Me.lblTitle4.TabIndex = 38
		Me.lblTitle4.Text = "CANTIDAD PAGADA"
		Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lbl1
		'
		Me.lbl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl1.Location = New System.Drawing.Point(9, 251)
		Me.lbl1.Name = "lbl1"
		Me.lbl1.Size = New System.Drawing.Size(439, 16)
		Me.lbl1.TabIndex = 39
		Me.lbl1.Text = "1. Pagos por Servicios Prestados por Individuos"
		'
		'lbl2
		'
		Me.lbl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl2.Location = New System.Drawing.Point(10, 276)
		Me.lbl2.Name = "lbl2"
		Me.lbl2.Size = New System.Drawing.Size(438, 16)
		Me.lbl2.TabIndex = 40
		Me.lbl2.Text = "2. Pagos por Servicios Prestados por Corporaciones y Sociedades"
		'
		'lbl3
		'
		Me.lbl3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl3.Location = New System.Drawing.Point(10, 300)
		Me.lbl3.Name = "lbl3"
		Me.lbl3.Size = New System.Drawing.Size(406, 16)
		Me.lbl3.TabIndex = 41
		Me.lbl3.Text = "3. Comisiones  y  Honorarios"
		'
		'lbl4
		'
		Me.lbl4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl4.Location = New System.Drawing.Point(10, 325)
		Me.lbl4.Name = "lbl4"
		Me.lbl4.Size = New System.Drawing.Size(406, 16)
		Me.lbl4.TabIndex = 42
		Me.lbl4.Text = "4. Rentas"
		'
		'lbl5
		'
		Me.lbl5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl5.Location = New System.Drawing.Point(10, 352)
		Me.lbl5.Name = "lbl5"
		Me.lbl5.Size = New System.Drawing.Size(406, 16)
		Me.lbl5.TabIndex = 43
		Me.lbl5.Text = "5. Intereses (excepto IRA)"
		'
		'lbl6
		'
		Me.lbl6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl6.Location = New System.Drawing.Point(10, 379)
		Me.lbl6.Name = "lbl6"
		Me.lbl6.Size = New System.Drawing.Size(406, 16)
		Me.lbl6.TabIndex = 44
		Me.lbl6.Text = "6. Distribuciones de Sociedades"
		'
		'lbl7
		'
		Me.lbl7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl7.Location = New System.Drawing.Point(10, 410)
		Me.lbl7.Name = "lbl7"
		Me.lbl7.Size = New System.Drawing.Size(406, 16)
		Me.lbl7.TabIndex = 45
		Me.lbl7.Text = "7. Dividendos"
		'
		'lbl8
		'
		Me.lbl8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl8.Location = New System.Drawing.Point(10, 440)
		Me.lbl8.Name = "lbl8"
		Me.lbl8.Size = New System.Drawing.Size(406, 16)
		Me.lbl8.TabIndex = 46
		Me.lbl8.Text = "8. Distribuciones de Planes de Pensiones No Sujetas a Retención"
		'
		'lbl9
		'
		Me.lbl9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl9.Location = New System.Drawing.Point(10, 470)
		Me.lbl9.Name = "lbl9"
		Me.lbl9.Size = New System.Drawing.Size(406, 16)
		Me.lbl9.TabIndex = 47
		Me.lbl9.Text = "9. Otros Pagos"
		'
		'lbl10
		'
		Me.lbl10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lbl10.Location = New System.Drawing.Point(3, 496)
		Me.lbl10.Name = "lbl10"
		Me.lbl10.Size = New System.Drawing.Size(410, 16)
		Me.lbl10.TabIndex = 48
		Me.lbl10.Text = "10. Rédito Bruto"
		'
		'F4806Paid01
		'
		Me.F4806Paid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid01.Location = New System.Drawing.Point(449, 248)
		Me.F4806Paid01.MaxLength = 16
		Me.F4806Paid01.Name = "F4806Paid01"
		Me.F4806Paid01.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid01.TabIndex = 11
		Me.F4806Paid01.Tag = "480Data"
		Me.F4806Paid01.Text = ""
		Me.F4806Paid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid02
		'
		Me.F4806Paid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid02.Location = New System.Drawing.Point(449, 274)
		Me.F4806Paid02.MaxLength = 16
		Me.F4806Paid02.Name = "F4806Paid02"
		Me.F4806Paid02.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid02.TabIndex = 12
		Me.F4806Paid02.Tag = "480Data"
		Me.F4806Paid02.Text = ""
		Me.F4806Paid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid03
		'
		Me.F4806Paid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid03.Location = New System.Drawing.Point(449, 300)
		Me.F4806Paid03.MaxLength = 16
		Me.F4806Paid03.Name = "F4806Paid03"
		Me.F4806Paid03.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid03.TabIndex = 13
		Me.F4806Paid03.Tag = "480Data"
		Me.F4806Paid03.Text = ""
		Me.F4806Paid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid04
		'
		Me.F4806Paid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid04.Location = New System.Drawing.Point(449, 326)
		Me.F4806Paid04.MaxLength = 16
		Me.F4806Paid04.Name = "F4806Paid04"
		Me.F4806Paid04.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid04.TabIndex = 14
		Me.F4806Paid04.Tag = "480Data"
		Me.F4806Paid04.Text = ""
		Me.F4806Paid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid05
		'
		Me.F4806Paid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid05.Location = New System.Drawing.Point(449, 355)
		Me.F4806Paid05.MaxLength = 16
		Me.F4806Paid05.Name = "F4806Paid05"
		Me.F4806Paid05.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid05.TabIndex = 15
		Me.F4806Paid05.Tag = "480Data"
		Me.F4806Paid05.Text = ""
		Me.F4806Paid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid06
		'
		Me.F4806Paid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid06.Location = New System.Drawing.Point(449, 383)
		Me.F4806Paid06.MaxLength = 16
		Me.F4806Paid06.Name = "F4806Paid06"
		Me.F4806Paid06.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid06.TabIndex = 16
		Me.F4806Paid06.Tag = "480Data"
		Me.F4806Paid06.Text = ""
		Me.F4806Paid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid07
		'
		Me.F4806Paid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid07.Location = New System.Drawing.Point(449, 412)
		Me.F4806Paid07.MaxLength = 16
		Me.F4806Paid07.Name = "F4806Paid07"
		Me.F4806Paid07.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid07.TabIndex = 17
		Me.F4806Paid07.Tag = "480Data"
		Me.F4806Paid07.Text = ""
		Me.F4806Paid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid08
		'
		Me.F4806Paid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid08.Location = New System.Drawing.Point(449, 440)
		Me.F4806Paid08.MaxLength = 16
		Me.F4806Paid08.Name = "F4806Paid08"
		Me.F4806Paid08.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid08.TabIndex = 18
		Me.F4806Paid08.Tag = "480Data"
		Me.F4806Paid08.Text = ""
		Me.F4806Paid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid09
		'
		Me.F4806Paid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid09.Location = New System.Drawing.Point(449, 469)
		Me.F4806Paid09.MaxLength = 16
		Me.F4806Paid09.Name = "F4806Paid09"
		Me.F4806Paid09.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid09.TabIndex = 19
		Me.F4806Paid09.Tag = "480Data"
		Me.F4806Paid09.Text = ""
		Me.F4806Paid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'F4806Paid10
		'
		Me.F4806Paid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.F4806Paid10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.F4806Paid10.Location = New System.Drawing.Point(449, 496)
		Me.F4806Paid10.MaxLength = 16
		Me.F4806Paid10.Name = "F4806Paid10"
		Me.F4806Paid10.Size = New System.Drawing.Size(144, 21)
		Me.F4806Paid10.TabIndex = 20
		Me.F4806Paid10.Tag = "480Data"
		Me.F4806Paid10.Text = ""
		Me.F4806Paid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblSSN2
		'
		Me.lblSSN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.lblSSN2.Location = New System.Drawing.Point(442, 43)
		Me.lblSSN2.Name = "lblSSN2"
		Me.lblSSN2.Size = New System.Drawing.Size(160, 16)
		Me.lblSSN2.TabIndex = 34
		Me.lblSSN2.Text = "o Ident. Patronal"
		'
		'F4806ID
		'
		Me.F4806ID.BackColor = System.Drawing.Color.SpringGreen
		Me.F4806ID.Location = New System.Drawing.Point(345, 315)
		Me.F4806ID.Name = "F4806ID"
		Me.F4806ID.ReadOnly = True
		Me.F4806ID.Size = New System.Drawing.Size(80, 21)
		Me.F4806ID.TabIndex = 49
		Me.F4806ID.TabStop = False
		Me.F4806ID.Tag = "PrimaryKey"
		Me.F4806ID.Text = ""
		Me.F4806ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'EFiled
		'
		Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
		Me.EFiled.Location = New System.Drawing.Point(345, 339)
		Me.EFiled.Name = "EFiled"
		Me.EFiled.ReadOnly = True
		Me.EFiled.Size = New System.Drawing.Size(80, 21)
		Me.EFiled.TabIndex = 50
		Me.EFiled.TabStop = False
		Me.EFiled.Tag = "480Data"
		Me.EFiled.Text = ""
		Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TypeOfWithholding
		'
		Me.TypeOfWithholding.BackColor = System.Drawing.Color.SpringGreen
		Me.TypeOfWithholding.Location = New System.Drawing.Point(345, 363)
		Me.TypeOfWithholding.Name = "TypeOfWithholding"
		Me.TypeOfWithholding.ReadOnly = True
		Me.TypeOfWithholding.Size = New System.Drawing.Size(80, 21)
		Me.TypeOfWithholding.TabIndex = 51
		Me.TypeOfWithholding.TabStop = False
		Me.TypeOfWithholding.Tag = "480Data"
		Me.TypeOfWithholding.Text = ""
		Me.TypeOfWithholding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdLast
		'
		Me.cmdLast.BackColor = System.Drawing.Color.Gold
		Me.cmdLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdLast.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLast.Location = New System.Drawing.Point(432, 521)
		Me.cmdLast.Name = "cmdLast"
		Me.cmdLast.Size = New System.Drawing.Size(41, 32)
		Me.cmdLast.TabIndex = 24
		Me.cmdLast.Text = "> |"
		'
		'lblRecordNumber
		'
		Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.lblRecordNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblRecordNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRecordNumber.Location = New System.Drawing.Point(209, 521)
		Me.lblRecordNumber.Name = "lblRecordNumber"
		Me.lblRecordNumber.Size = New System.Drawing.Size(184, 32)
		Me.lblRecordNumber.TabIndex = 54
		Me.lblRecordNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'cmdNext
		'
		Me.cmdNext.BackColor = System.Drawing.Color.Gold
		Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.Location = New System.Drawing.Point(392, 521)
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.Size = New System.Drawing.Size(41, 32)
		Me.cmdNext.TabIndex = 23
		Me.cmdNext.Text = ">"
		'
		'cmdCancel
		'
		Me.cmdCancel.BackColor = System.Drawing.Color.Gold
		Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdCancel.Location = New System.Drawing.Point(392, 521)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
		Me.cmdCancel.TabIndex = 26
		Me.cmdCancel.Text = "Cancelar"
		Me.cmdCancel.Visible = False
		'
		'cmdSave
		'
		Me.cmdSave.BackColor = System.Drawing.Color.Gold
		Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSave.Location = New System.Drawing.Point(74, 521)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.Size = New System.Drawing.Size(136, 32)
		Me.cmdSave.TabIndex = 25
		Me.cmdSave.Text = "Almacenar"
		Me.cmdSave.Visible = False
		'
		'cmdFirst
		'
		Me.cmdFirst.BackColor = System.Drawing.Color.Gold
		Me.cmdFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdFirst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdFirst.Location = New System.Drawing.Point(129, 521)
		Me.cmdFirst.Name = "cmdFirst"
		Me.cmdFirst.Size = New System.Drawing.Size(41, 32)
		Me.cmdFirst.TabIndex = 21
		Me.cmdFirst.Text = "| <"
		'
		'cmdPrev
		'
		Me.cmdPrev.BackColor = System.Drawing.Color.Gold
		Me.cmdPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdPrev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrev.Location = New System.Drawing.Point(169, 521)
		Me.cmdPrev.Name = "cmdPrev"
		Me.cmdPrev.Size = New System.Drawing.Size(41, 32)
		Me.cmdPrev.TabIndex = 22
		Me.cmdPrev.Text = "<"
		'
		'PayeeSocialSecurity
		'
		Me.PayeeSocialSecurity.BackColor = System.Drawing.Color.SpringGreen
		Me.PayeeSocialSecurity.Location = New System.Drawing.Point(345, 387)
		Me.PayeeSocialSecurity.Name = "PayeeSocialSecurity"
		Me.PayeeSocialSecurity.ReadOnly = True
		Me.PayeeSocialSecurity.Size = New System.Drawing.Size(80, 21)
		Me.PayeeSocialSecurity.TabIndex = 52
		Me.PayeeSocialSecurity.TabStop = False
		Me.PayeeSocialSecurity.Tag = "480Data"
		Me.PayeeSocialSecurity.Text = ""
		Me.PayeeSocialSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MenuF480A_SPA
		'
		Me.MenuF480A_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuPrint, Me.MenuUtilities})
		'
		'MenuFile
		'
		Me.MenuFile.Index = 0
		Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCreateNew, Me.MenuDelete, Me.MenuClose})
		Me.MenuFile.Text = "Archivo"
		'
		'MenuCreateNew
		'
		Me.MenuCreateNew.Index = 0
		Me.MenuCreateNew.Text = "Añadir"
		'
		'MenuDelete
		'
		Me.MenuDelete.Index = 1
		Me.MenuDelete.Text = "Eliminar"
		'
		'MenuClose
		'
		Me.MenuClose.Index = 2
		Me.MenuClose.Text = "Cerrar"
		'
		'MenuPrint
		'
		Me.MenuPrint.Index = 1
		Me.MenuPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Print4806A, Me.Print4806B, Me.Print4806C})
		Me.MenuPrint.Text = "Imprimir"
		'
		'Print4806A
		'
		Me.Print4806A.Index = 0
		Me.Print4806A.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Specific4806A, Me.All4806A, Me.Copy4806A})
		Me.Print4806A.Text = "Formulario 4806A"
		'
		'Specific4806A
		'
		Me.Specific4806A.Index = 0
		Me.Specific4806A.Text = "Específico"
		'
		'All4806A
		'
		Me.All4806A.Index = 1
		Me.All4806A.Text = "Todas 480.6A"
		'
		'Copy4806A
		'
		Me.Copy4806A.Index = 2
		Me.Copy4806A.Text = "Copia del Pagador"
		'
		'Print4806B
		'
		Me.Print4806B.Index = 1
		Me.Print4806B.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Specific4806B, Me.All4806B, Me.Copy4806B})
		Me.Print4806B.Text = "Formulario 4806B"
		'
		'Specific4806B
		'
		Me.Specific4806B.Index = 0
		Me.Specific4806B.Text = "Específico"
		'
		'All4806B
		'
		Me.All4806B.Index = 1
		Me.All4806B.Text = "Todas 480.6B"
		'
		'Copy4806B
		'
		Me.Copy4806B.Index = 2
		Me.Copy4806B.Text = "Copia del Agente Retenedor"
		'
		'Print4806C
		'
		Me.Print4806C.Index = 2
		Me.Print4806C.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Specific4806C, Me.All4806C, Me.Copy4806C})
		Me.Print4806C.Text = "Formulario 4806C"
		'
		'Specific4806C
		'
		Me.Specific4806C.Index = 0
		Me.Specific4806C.Text = "Específico"
		'
		'All4806C
		'
		Me.All4806C.Index = 1
		Me.All4806C.Text = "Todas 480.6C"
		'
		'Copy4806C
		'
		Me.Copy4806C.Index = 2
		Me.Copy4806C.Text = "Copia del Agente Retenedor"
		'
		'MenuUtilities
		'
		Me.MenuUtilities.Index = 2
		Me.MenuUtilities.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuUndo, Me.Menu_SaltarA, Me.MenuCalc})
		Me.MenuUtilities.Text = "Utilidades"
		'
		'MenuUndo
		'
		Me.MenuUndo.Index = 0
		Me.MenuUndo.Text = "Deshacer Cambios"
		'
		'Menu_SaltarA
		'
		Me.Menu_SaltarA.Index = 1
		Me.Menu_SaltarA.Text = "Saltar a..."
		'
		'MenuCalc
		'
		Me.MenuCalc.Index = 2
		Me.MenuCalc.Text = "Calculadora"
		'
		'CEGError
		'
		Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
		Me.CEGError.ContainerControl = Me
		'
		'EntityID
		'
		Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
		Me.EntityID.Location = New System.Drawing.Point(345, 411)
		Me.EntityID.Name = "EntityID"
		Me.EntityID.ReadOnly = True
		Me.EntityID.Size = New System.Drawing.Size(80, 21)
		Me.EntityID.TabIndex = 53
		Me.EntityID.TabStop = False
		Me.EntityID.Tag = "480Data"
		Me.EntityID.Text = ""
		Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Ammended
		'
		Me.Ammended.BackColor = System.Drawing.Color.SpringGreen
		Me.Ammended.Location = New System.Drawing.Point(344, 288)
		Me.Ammended.Name = "Ammended"
		Me.Ammended.ReadOnly = True
		Me.Ammended.Size = New System.Drawing.Size(80, 21)
		Me.Ammended.TabIndex = 55
		Me.Ammended.TabStop = False
		Me.Ammended.Tag = "480Data"
		Me.Ammended.Text = ""
		Me.Ammended.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'frm4806A
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.AutoScroll = True
		Me.ClientSize = New System.Drawing.Size(626, 563)
		Me.ContextMenu = Me.CEGContextMenu
		Me.Controls.Add(Me.Ammended)
		Me.Controls.Add(Me.EntityID)
		Me.Controls.Add(Me.PayeeSocialSecurity)
		Me.Controls.Add(Me.F4806ID)
		Me.Controls.Add(Me.EFiled)
		Me.Controls.Add(Me.TypeOfWithholding)
		Me.Controls.Add(Me.F4806Paid10)
		Me.Controls.Add(Me.F4806Paid09)
		Me.Controls.Add(Me.F4806Paid08)
		Me.Controls.Add(Me.F4806Paid07)
		Me.Controls.Add(Me.F4806Paid06)
		Me.Controls.Add(Me.F4806Paid05)
		Me.Controls.Add(Me.F4806Paid04)
		Me.Controls.Add(Me.F4806Paid03)
		Me.Controls.Add(Me.F4806Paid02)
		Me.Controls.Add(Me.BankAccountNumber)
		Me.Controls.Add(Me.PayeeZipCode)
		Me.Controls.Add(Me.PayeeZipCodeExt)
		Me.Controls.Add(Me.PayeeState)
		Me.Controls.Add(Me.PayeeCity)
		Me.Controls.Add(Me.PayeeAddress2)
		Me.Controls.Add(Me.PayeeAddress1)
		Me.Controls.Add(Me.PayeeName)
		Me.Controls.Add(Me.SocCont3)
		Me.Controls.Add(Me.SocCont2)
		Me.Controls.Add(Me.SocCont1)
		Me.Controls.Add(Me.F4806Paid01)
		Me.Controls.Add(Me.lblTitle1)
		Me.Controls.Add(Me.cmdFirst)
		Me.Controls.Add(Me.cmdPrev)
		Me.Controls.Add(Me.cmdLast)
		Me.Controls.Add(Me.lblRecordNumber)
		Me.Controls.Add(Me.cmdNext)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.lblSSN2)
		Me.Controls.Add(Me.lbl10)
		Me.Controls.Add(Me.lbl9)
		Me.Controls.Add(Me.lbl8)
		Me.Controls.Add(Me.lbl7)
		Me.Controls.Add(Me.lbl6)
		Me.Controls.Add(Me.lbl5)
		Me.Controls.Add(Me.lbl4)
		Me.Controls.Add(Me.lbl3)
		Me.Controls.Add(Me.lbl2)
		Me.Controls.Add(Me.lbl1)
		Me.Controls.Add(Me.lblTitle4)
		Me.Controls.Add(Me.lblTitle3)
		Me.Controls.Add(Me.lblTitle2)
		Me.Controls.Add(Me.lblBankAcctNum)
		Me.Controls.Add(Me.lblZipCode)
		Me.Controls.Add(Me.lblState)
		Me.Controls.Add(Me.lblMunicipality)
		Me.Controls.Add(Me.lblAddress)
		Me.Controls.Add(Me.lblName)
		Me.Controls.Add(Me.lblSSN1)
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Menu = Me.MenuF480A_SPA
		Me.MinimizeBox = False
		Me.Name = "frm4806A"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "FORMULARIO 480.6A DECLARACIÓN INFORMATIVA INGRESOS NO SUJETOS A RETENCIÓN"
		Me.ResumeLayout(False)

	End Sub

End Class
