Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frm4806B
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806B))
        Me.lblSSN2 = New System.Windows.Forms.Label
        Me.BankAccountNumber = New System.Windows.Forms.TextBox
        Me.lblBankAcctNum = New System.Windows.Forms.Label
        Me.PayeeZipCode = New System.Windows.Forms.TextBox
        Me.PayeeZipCodeExt = New System.Windows.Forms.TextBox
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.PayeeState = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.PayeeCity = New System.Windows.Forms.TextBox
        Me.lblMunicipality = New System.Windows.Forms.Label
        Me.PayeeAddress2 = New System.Windows.Forms.TextBox
        Me.PayeeAddress1 = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.PayeeName = New System.Windows.Forms.TextBox
        Me.SocCont3 = New System.Windows.Forms.TextBox
        Me.SocCont2 = New System.Windows.Forms.TextBox
        Me.SocCont1 = New System.Windows.Forms.TextBox
        Me.lblSSN1 = New System.Windows.Forms.Label
        Me.lblTitle4 = New System.Windows.Forms.Label
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.ControlNumber = New System.Windows.Forms.TextBox
        Me.lblControl = New System.Windows.Forms.Label
        Me.F4806With10 = New System.Windows.Forms.TextBox
        Me.F4806With09 = New System.Windows.Forms.TextBox
        Me.F4806With08 = New System.Windows.Forms.TextBox
        Me.F4806With07 = New System.Windows.Forms.TextBox
        Me.F4806With06 = New System.Windows.Forms.TextBox
        Me.F4806With05 = New System.Windows.Forms.TextBox
        Me.F4806With04 = New System.Windows.Forms.TextBox
        Me.F4806With03 = New System.Windows.Forms.TextBox
        Me.F4806With02 = New System.Windows.Forms.TextBox
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.F4806With01 = New System.Windows.Forms.TextBox
        Me.F4806Paid10 = New System.Windows.Forms.TextBox
        Me.F4806Paid09 = New System.Windows.Forms.TextBox
        Me.F4806Paid08 = New System.Windows.Forms.TextBox
        Me.F4806Paid07 = New System.Windows.Forms.TextBox
        Me.F4806Paid06 = New System.Windows.Forms.TextBox
        Me.F4806Paid05 = New System.Windows.Forms.TextBox
        Me.F4806Paid04 = New System.Windows.Forms.TextBox
        Me.F4806Paid03 = New System.Windows.Forms.TextBox
        Me.F4806Paid02 = New System.Windows.Forms.TextBox
        Me.F4806Paid01 = New System.Windows.Forms.TextBox
        Me.lbl2A = New System.Windows.Forms.Label
        Me.lbl7A = New System.Windows.Forms.Label
        Me.lbl8A = New System.Windows.Forms.Label
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.lblRecordNumber = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.EntityID = New System.Windows.Forms.TextBox
        Me.PayeeSocialSecurity = New System.Windows.Forms.TextBox
        Me.F4806ID = New System.Windows.Forms.TextBox
        Me.EFiled = New System.Windows.Forms.TextBox
        Me.TypeOfWithholding = New System.Windows.Forms.TextBox
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuCreateNew = New System.Windows.Forms.MenuItem
        Me.MenuDelete = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.MenuPrint = New System.Windows.Forms.MenuItem
        Me.Print4806A = New System.Windows.Forms.MenuItem
        Me.Specific4806A = New System.Windows.Forms.MenuItem
        Me.All4806A = New System.Windows.Forms.MenuItem
        Me.Copy4806A = New System.Windows.Forms.MenuItem
        Me.Print4806B = New System.Windows.Forms.MenuItem
        Me.Specific4806B = New System.Windows.Forms.MenuItem
        Me.All4806B = New System.Windows.Forms.MenuItem
        Me.Copy4806B = New System.Windows.Forms.MenuItem
        Me.Print4806C = New System.Windows.Forms.MenuItem
        Me.Specific4806C = New System.Windows.Forms.MenuItem
        Me.All4806C = New System.Windows.Forms.MenuItem
        Me.Copy4806C = New System.Windows.Forms.MenuItem
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuUndo = New System.Windows.Forms.MenuItem
        Me.Menu_SaltarA = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.Ammended = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblSSN2
        '
        Me.lblSSN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSN2.Location = New System.Drawing.Point(438, 52)
        Me.lblSSN2.Name = "lblSSN2"
        Me.lblSSN2.Size = New System.Drawing.Size(160, 16)
        Me.lblSSN2.TabIndex = 53
        Me.lblSSN2.Text = "o Ident. Patronal"
        '
        'BankAccountNumber
        '
        Me.BankAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccountNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccountNumber.Location = New System.Drawing.Point(438, 118)
        Me.BankAccountNumber.MaxLength = 20
        Me.BankAccountNumber.Name = "BankAccountNumber"
        Me.BankAccountNumber.Size = New System.Drawing.Size(152, 21)
        Me.BankAccountNumber.TabIndex = 10
        Me.BankAccountNumber.Tag = "480Data"
        Me.BankAccountNumber.Text = ""
        '
        'lblBankAcctNum
        '
        Me.lblBankAcctNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBankAcctNum.Location = New System.Drawing.Point(438, 94)
        Me.lblBankAcctNum.Name = "lblBankAcctNum"
        Me.lblBankAcctNum.Size = New System.Drawing.Size(176, 16)
        Me.lblBankAcctNum.TabIndex = 54
        Me.lblBankAcctNum.Text = "Número de Cuenta Bancaria"
        '
        'PayeeZipCode
        '
        Me.PayeeZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeZipCode.Location = New System.Drawing.Point(251, 182)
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
        Me.PayeeZipCodeExt.Location = New System.Drawing.Point(339, 182)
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
        Me.lblZipCode.Location = New System.Drawing.Point(251, 166)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(130, 16)
        Me.lblZipCode.TabIndex = 51
        Me.lblZipCode.Text = "Código Postal"
        '
        'PayeeState
        '
        Me.PayeeState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeState.Location = New System.Drawing.Point(179, 182)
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
        Me.lblState.Location = New System.Drawing.Point(179, 166)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(69, 16)
        Me.lblState.TabIndex = 50
        Me.lblState.Text = "País"
        '
        'PayeeCity
        '
        Me.PayeeCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeCity.Location = New System.Drawing.Point(3, 182)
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
        Me.lblMunicipality.Location = New System.Drawing.Point(3, 166)
        Me.lblMunicipality.Name = "lblMunicipality"
        Me.lblMunicipality.Size = New System.Drawing.Size(115, 16)
        Me.lblMunicipality.TabIndex = 49
        Me.lblMunicipality.Text = "Municipio"
        '
        'PayeeAddress2
        '
        Me.PayeeAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeAddress2.Location = New System.Drawing.Point(3, 142)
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
        Me.PayeeAddress1.Location = New System.Drawing.Point(3, 118)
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
        Me.lblAddress.Location = New System.Drawing.Point(3, 94)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(296, 16)
        Me.lblAddress.TabIndex = 48
        Me.lblAddress.Text = "Dirección Postal"
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(3, 45)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(397, 17)
        Me.lblName.TabIndex = 47
        Me.lblName.Text = "Nombre y Apellidos o Nombre de Entidad"
        '
        'PayeeName
        '
        Me.PayeeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeName.Location = New System.Drawing.Point(3, 69)
        Me.PayeeName.MaxLength = 30
        Me.PayeeName.Name = "PayeeName"
        Me.PayeeName.Size = New System.Drawing.Size(397, 21)
        Me.PayeeName.TabIndex = 0
        Me.PayeeName.Tag = "480Data"
        Me.PayeeName.Text = ""
        '
        'SocCont3
        '
        Me.SocCont3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocCont3.Location = New System.Drawing.Point(526, 68)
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
        Me.SocCont2.Location = New System.Drawing.Point(486, 68)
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
        Me.SocCont1.Location = New System.Drawing.Point(438, 68)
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
        Me.lblSSN1.Location = New System.Drawing.Point(437, 39)
        Me.lblSSN1.Name = "lblSSN1"
        Me.lblSSN1.Size = New System.Drawing.Size(161, 17)
        Me.lblSSN1.TabIndex = 52
        Me.lblSSN1.Text = "Número de Seguro Social "
        '
        'lblTitle4
        '
        Me.lblTitle4.BackColor = System.Drawing.Color.Gold
        Me.lblTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle4.Location = New System.Drawing.Point(469, 234)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle4.Size = New System.Drawing.Size(129, 23)
        Me.lblTitle4.TabIndex = 57
        Me.lblTitle4.Text = "CANTIDAD RETENIDA"
        Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle3
        '
        Me.lblTitle3.BackColor = System.Drawing.Color.Gold
        Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.Location = New System.Drawing.Point(2, 234)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle3.Size = New System.Drawing.Size(355, 23)
        Me.lblTitle3.TabIndex = 56
        Me.lblTitle3.Text = "CLASE DE INGRESO"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Gold
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(2, 212)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(596, 23)
        Me.lblTitle2.TabIndex = 55
        Me.lblTitle2.Text = "INFORMACIÓN   DEL   FORMULARIO 480.6B"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle5
        '
        Me.lblTitle5.BackColor = System.Drawing.Color.Gold
        Me.lblTitle5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle5.Location = New System.Drawing.Point(345, 234)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(125, 23)
        Me.lblTitle5.TabIndex = 58
        Me.lblTitle5.Text = "CANTIDAD PAGADA"
        Me.lblTitle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ControlNumber
        '
        Me.ControlNumber.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControlNumber.Enabled = False
        Me.ControlNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber.Location = New System.Drawing.Point(438, 182)
        Me.ControlNumber.MaxLength = 20
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.ReadOnly = True
        Me.ControlNumber.Size = New System.Drawing.Size(152, 21)
        Me.ControlNumber.TabIndex = 11
        Me.ControlNumber.Tag = "480Data"
        Me.ControlNumber.Text = ""
        '
        'lblControl
        '
        Me.lblControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblControl.Location = New System.Drawing.Point(438, 166)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(144, 16)
        Me.lblControl.TabIndex = 60
        Me.lblControl.Text = "Número de Control"
        '
        'F4806With10
        '
        Me.F4806With10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With10.Location = New System.Drawing.Point(476, 527)
        Me.F4806With10.MaxLength = 16
        Me.F4806With10.Name = "F4806With10"
        Me.F4806With10.Size = New System.Drawing.Size(118, 21)
        Me.F4806With10.TabIndex = 31
        Me.F4806With10.Tag = "480Data"
        Me.F4806With10.Text = ""
        Me.F4806With10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With09
        '
        Me.F4806With09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With09.Location = New System.Drawing.Point(476, 503)
        Me.F4806With09.MaxLength = 16
        Me.F4806With09.Name = "F4806With09"
        Me.F4806With09.Size = New System.Drawing.Size(118, 21)
        Me.F4806With09.TabIndex = 29
        Me.F4806With09.Tag = "480Data"
        Me.F4806With09.Text = ""
        Me.F4806With09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With08
        '
        Me.F4806With08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With08.Location = New System.Drawing.Point(476, 471)
        Me.F4806With08.MaxLength = 16
        Me.F4806With08.Name = "F4806With08"
        Me.F4806With08.Size = New System.Drawing.Size(118, 21)
        Me.F4806With08.TabIndex = 27
        Me.F4806With08.Tag = "480Data"
        Me.F4806With08.Text = ""
        Me.F4806With08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With07
        '
        Me.F4806With07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With07.Location = New System.Drawing.Point(476, 439)
        Me.F4806With07.MaxLength = 16
        Me.F4806With07.Name = "F4806With07"
        Me.F4806With07.Size = New System.Drawing.Size(118, 21)
        Me.F4806With07.TabIndex = 25
        Me.F4806With07.Tag = "480Data"
        Me.F4806With07.Text = ""
        Me.F4806With07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With06
        '
        Me.F4806With06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With06.Location = New System.Drawing.Point(476, 407)
        Me.F4806With06.MaxLength = 16
        Me.F4806With06.Name = "F4806With06"
        Me.F4806With06.Size = New System.Drawing.Size(118, 21)
        Me.F4806With06.TabIndex = 23
        Me.F4806With06.Tag = "480Data"
        Me.F4806With06.Text = ""
        Me.F4806With06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With05
        '
        Me.F4806With05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With05.Location = New System.Drawing.Point(476, 383)
        Me.F4806With05.MaxLength = 16
        Me.F4806With05.Name = "F4806With05"
        Me.F4806With05.Size = New System.Drawing.Size(118, 21)
        Me.F4806With05.TabIndex = 21
        Me.F4806With05.Tag = "480Data"
        Me.F4806With05.Text = ""
        Me.F4806With05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With04
        '
        Me.F4806With04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With04.Location = New System.Drawing.Point(476, 351)
        Me.F4806With04.MaxLength = 16
        Me.F4806With04.Name = "F4806With04"
        Me.F4806With04.Size = New System.Drawing.Size(118, 21)
        Me.F4806With04.TabIndex = 19
        Me.F4806With04.Tag = "480Data"
        Me.F4806With04.Text = ""
        Me.F4806With04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With03
        '
        Me.F4806With03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With03.Location = New System.Drawing.Point(476, 327)
        Me.F4806With03.MaxLength = 16
        Me.F4806With03.Name = "F4806With03"
        Me.F4806With03.Size = New System.Drawing.Size(118, 21)
        Me.F4806With03.TabIndex = 17
        Me.F4806With03.Tag = "480Data"
        Me.F4806With03.Text = ""
        Me.F4806With03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With02
        '
        Me.F4806With02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With02.Location = New System.Drawing.Point(476, 295)
        Me.F4806With02.MaxLength = 16
        Me.F4806With02.Name = "F4806With02"
        Me.F4806With02.Size = New System.Drawing.Size(118, 21)
        Me.F4806With02.TabIndex = 15
        Me.F4806With02.Tag = "480Data"
        Me.F4806With02.Text = ""
        Me.F4806With02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl10.Location = New System.Drawing.Point(2, 527)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(239, 16)
        Me.lbl10.TabIndex = 80
        Me.lbl10.Text = "10. Otros Pagos"
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl9.Location = New System.Drawing.Point(9, 511)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(360, 16)
        Me.lbl9.TabIndex = 79
        Me.lbl9.Text = "9. Distribuciones de Planes de Pensiones"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl8.Location = New System.Drawing.Point(9, 468)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(320, 16)
        Me.lbl8.TabIndex = 78
        Me.lbl8.Text = "8. Dividendos de Ingresos de Fomento Industrial"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl7.Location = New System.Drawing.Point(9, 431)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(344, 16)
        Me.lbl7.TabIndex = 77
        Me.lbl7.Text = "7. Dividendos de Ingresos de Fomento Industrial"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl6.Location = New System.Drawing.Point(9, 407)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(232, 16)
        Me.lbl6.TabIndex = 76
        Me.lbl6.Text = "6. Intereses (excepto IRA)"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl5.Location = New System.Drawing.Point(9, 382)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(232, 16)
        Me.lbl5.TabIndex = 75
        Me.lbl5.Text = "5. Distribuciones de Sociedades"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl4.Location = New System.Drawing.Point(9, 355)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(232, 16)
        Me.lbl4.TabIndex = 74
        Me.lbl4.Text = "4. Dividendos"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl3.Location = New System.Drawing.Point(9, 330)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(320, 16)
        Me.lbl3.TabIndex = 73
        Me.lbl3.Text = "3. Pagos por Indemnización Judicial o Extrajudicial"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2.Location = New System.Drawing.Point(9, 292)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(328, 16)
        Me.lbl2.TabIndex = 72
        Me.lbl2.Text = "2. Pagos por Servicios Prestados por Corporaciones"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl1.Location = New System.Drawing.Point(8, 271)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(321, 16)
        Me.lbl1.TabIndex = 71
        Me.lbl1.Text = "1. Pagos por Servicios Prestados por Individuos"
        '
        'F4806With01
        '
        Me.F4806With01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With01.Location = New System.Drawing.Point(476, 263)
        Me.F4806With01.MaxLength = 16
        Me.F4806With01.Name = "F4806With01"
        Me.F4806With01.Size = New System.Drawing.Size(118, 21)
        Me.F4806With01.TabIndex = 13
        Me.F4806With01.Tag = "480Data"
        Me.F4806With01.Text = ""
        Me.F4806With01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid10
        '
        Me.F4806Paid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid10.Location = New System.Drawing.Point(345, 527)
        Me.F4806Paid10.MaxLength = 16
        Me.F4806Paid10.Name = "F4806Paid10"
        Me.F4806Paid10.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid10.TabIndex = 30
        Me.F4806Paid10.Tag = "480Data"
        Me.F4806Paid10.Text = ""
        Me.F4806Paid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid09
        '
        Me.F4806Paid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid09.Location = New System.Drawing.Point(345, 503)
        Me.F4806Paid09.MaxLength = 16
        Me.F4806Paid09.Name = "F4806Paid09"
        Me.F4806Paid09.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid09.TabIndex = 28
        Me.F4806Paid09.Tag = "480Data"
        Me.F4806Paid09.Text = ""
        Me.F4806Paid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid08
        '
        Me.F4806Paid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid08.Location = New System.Drawing.Point(345, 471)
        Me.F4806Paid08.MaxLength = 16
        Me.F4806Paid08.Name = "F4806Paid08"
        Me.F4806Paid08.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid08.TabIndex = 26
        Me.F4806Paid08.Tag = "480Data"
        Me.F4806Paid08.Text = ""
        Me.F4806Paid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid07
        '
        Me.F4806Paid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid07.Location = New System.Drawing.Point(345, 439)
        Me.F4806Paid07.MaxLength = 16
        Me.F4806Paid07.Name = "F4806Paid07"
        Me.F4806Paid07.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid07.TabIndex = 24
        Me.F4806Paid07.Tag = "480Data"
        Me.F4806Paid07.Text = ""
        Me.F4806Paid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid06
        '
        Me.F4806Paid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid06.Location = New System.Drawing.Point(345, 407)
        Me.F4806Paid06.MaxLength = 16
        Me.F4806Paid06.Name = "F4806Paid06"
        Me.F4806Paid06.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid06.TabIndex = 22
        Me.F4806Paid06.Tag = "480Data"
        Me.F4806Paid06.Text = ""
        Me.F4806Paid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid05
        '
        Me.F4806Paid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid05.Location = New System.Drawing.Point(345, 383)
        Me.F4806Paid05.MaxLength = 16
        Me.F4806Paid05.Name = "F4806Paid05"
        Me.F4806Paid05.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid05.TabIndex = 20
        Me.F4806Paid05.Tag = "480Data"
        Me.F4806Paid05.Text = ""
        Me.F4806Paid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid04
        '
        Me.F4806Paid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid04.Location = New System.Drawing.Point(345, 351)
        Me.F4806Paid04.MaxLength = 16
        Me.F4806Paid04.Name = "F4806Paid04"
        Me.F4806Paid04.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid04.TabIndex = 18
        Me.F4806Paid04.Tag = "480Data"
        Me.F4806Paid04.Text = ""
        Me.F4806Paid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid03
        '
        Me.F4806Paid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid03.Location = New System.Drawing.Point(345, 327)
        Me.F4806Paid03.MaxLength = 16
        Me.F4806Paid03.Name = "F4806Paid03"
        Me.F4806Paid03.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid03.TabIndex = 16
        Me.F4806Paid03.Tag = "480Data"
        Me.F4806Paid03.Text = ""
        Me.F4806Paid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid02
        '
        Me.F4806Paid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid02.Location = New System.Drawing.Point(345, 295)
        Me.F4806Paid02.MaxLength = 16
        Me.F4806Paid02.Name = "F4806Paid02"
        Me.F4806Paid02.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid02.TabIndex = 14
        Me.F4806Paid02.Tag = "480Data"
        Me.F4806Paid02.Text = ""
        Me.F4806Paid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid01
        '
        Me.F4806Paid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid01.Location = New System.Drawing.Point(345, 263)
        Me.F4806Paid01.MaxLength = 16
        Me.F4806Paid01.Name = "F4806Paid01"
        Me.F4806Paid01.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid01.TabIndex = 12
        Me.F4806Paid01.Tag = "480Data"
        Me.F4806Paid01.Text = ""
        Me.F4806Paid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl2A
        '
        Me.lbl2A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2A.Location = New System.Drawing.Point(23, 309)
        Me.lbl2A.Name = "lbl2A"
        Me.lbl2A.Size = New System.Drawing.Size(272, 16)
        Me.lbl2A.TabIndex = 91
        Me.lbl2A.Text = "y Sociedades"
        '
        'lbl7A
        '
        Me.lbl7A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl7A.Location = New System.Drawing.Point(21, 447)
        Me.lbl7A.Name = "lbl7A"
        Me.lbl7A.Size = New System.Drawing.Size(224, 16)
        Me.lbl7A.TabIndex = 92
        Me.lbl7A.Text = "(Ley 26 de 2 de junio de 1978)"
        '
        'lbl8A
        '
        Me.lbl8A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl8A.Location = New System.Drawing.Point(21, 489)
        Me.lbl8A.Name = "lbl8A"
        Me.lbl8A.Size = New System.Drawing.Size(272, 16)
        Me.lbl8A.TabIndex = 93
        Me.lbl8A.Text = "(Ley 8 de 24 de enero de 1987)"
        '
        'cmdFirst
        '
        Me.cmdFirst.BackColor = System.Drawing.Color.Gold
        Me.cmdFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFirst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(133, 551)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(41, 32)
        Me.cmdFirst.TabIndex = 32
        Me.cmdFirst.Text = "| <"
        '
        'cmdPrev
        '
        Me.cmdPrev.BackColor = System.Drawing.Color.Gold
        Me.cmdPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(173, 551)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(41, 32)
        Me.cmdPrev.TabIndex = 33
        Me.cmdPrev.Text = "<"
        '
        'cmdLast
        '
        Me.cmdLast.BackColor = System.Drawing.Color.Gold
        Me.cmdLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLast.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(437, 551)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(41, 32)
        Me.cmdLast.TabIndex = 36
        Me.cmdLast.Text = "> |"
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRecordNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRecordNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.Location = New System.Drawing.Point(213, 551)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.Size = New System.Drawing.Size(184, 32)
        Me.lblRecordNumber.TabIndex = 34
        Me.lblRecordNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Gold
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(397, 551)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(41, 32)
        Me.cmdNext.TabIndex = 35
        Me.cmdNext.Text = ">"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(397, 551)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
        Me.cmdCancel.TabIndex = 38
        Me.cmdCancel.Text = "Cancelar"
        Me.cmdCancel.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(77, 551)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(136, 32)
        Me.cmdSave.TabIndex = 37
        Me.cmdSave.Text = "Almacenar"
        Me.cmdSave.Visible = False
        '
        'EntityID
        '
        Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
        Me.EntityID.Location = New System.Drawing.Point(261, 527)
        Me.EntityID.Name = "EntityID"
        Me.EntityID.ReadOnly = True
        Me.EntityID.Size = New System.Drawing.Size(80, 21)
        Me.EntityID.TabIndex = 105
        Me.EntityID.TabStop = False
        Me.EntityID.Tag = "480Data"
        Me.EntityID.Text = ""
        Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayeeSocialSecurity
        '
        Me.PayeeSocialSecurity.BackColor = System.Drawing.Color.SpringGreen
        Me.PayeeSocialSecurity.Location = New System.Drawing.Point(261, 503)
        Me.PayeeSocialSecurity.Name = "PayeeSocialSecurity"
        Me.PayeeSocialSecurity.ReadOnly = True
        Me.PayeeSocialSecurity.Size = New System.Drawing.Size(80, 21)
        Me.PayeeSocialSecurity.TabIndex = 104
        Me.PayeeSocialSecurity.TabStop = False
        Me.PayeeSocialSecurity.Tag = "480Data"
        Me.PayeeSocialSecurity.Text = ""
        Me.PayeeSocialSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806ID
        '
        Me.F4806ID.BackColor = System.Drawing.Color.SpringGreen
        Me.F4806ID.Location = New System.Drawing.Point(261, 431)
        Me.F4806ID.Name = "F4806ID"
        Me.F4806ID.ReadOnly = True
        Me.F4806ID.Size = New System.Drawing.Size(80, 21)
        Me.F4806ID.TabIndex = 101
        Me.F4806ID.TabStop = False
        Me.F4806ID.Tag = "PrimaryKey"
        Me.F4806ID.Text = ""
        Me.F4806ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
        Me.EFiled.Location = New System.Drawing.Point(261, 368)
        Me.EFiled.Name = "EFiled"
        Me.EFiled.ReadOnly = True
        Me.EFiled.Size = New System.Drawing.Size(80, 21)
        Me.EFiled.TabIndex = 102
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "480Data"
        Me.EFiled.Text = ""
        Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TypeOfWithholding
        '
        Me.TypeOfWithholding.BackColor = System.Drawing.Color.SpringGreen
        Me.TypeOfWithholding.Location = New System.Drawing.Point(261, 479)
        Me.TypeOfWithholding.Name = "TypeOfWithholding"
        Me.TypeOfWithholding.ReadOnly = True
        Me.TypeOfWithholding.Size = New System.Drawing.Size(80, 21)
        Me.TypeOfWithholding.TabIndex = 103
        Me.TypeOfWithholding.TabStop = False
        Me.TypeOfWithholding.Tag = "480Data"
        Me.TypeOfWithholding.Text = ""
        Me.TypeOfWithholding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.All4806C.Text = "Todas las 480.6C"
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
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle1.Location = New System.Drawing.Point(2, 11)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(595, 23)
        Me.lblTitle1.TabIndex = 106
        Me.lblTitle1.Text = "INFORMACIÓN   DE   QUIEN   RECIBE   EL   PAGO"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ammended
        '
        Me.Ammended.BackColor = System.Drawing.Color.SpringGreen
        Me.Ammended.Location = New System.Drawing.Point(264, 400)
        Me.Ammended.Name = "Ammended"
        Me.Ammended.ReadOnly = True
        Me.Ammended.Size = New System.Drawing.Size(80, 21)
        Me.Ammended.TabIndex = 107
        Me.Ammended.TabStop = False
        Me.Ammended.Tag = "480Data"
        Me.Ammended.Text = ""
        Me.Ammended.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm4806B
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(618, 587)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.Ammended)
        Me.Controls.Add(Me.lblTitle1)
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
        Me.Controls.Add(Me.F4806Paid01)
        Me.Controls.Add(Me.F4806With10)
        Me.Controls.Add(Me.F4806With09)
        Me.Controls.Add(Me.F4806With08)
        Me.Controls.Add(Me.F4806With07)
        Me.Controls.Add(Me.F4806With06)
        Me.Controls.Add(Me.F4806With05)
        Me.Controls.Add(Me.F4806With04)
        Me.Controls.Add(Me.F4806With03)
        Me.Controls.Add(Me.F4806With02)
        Me.Controls.Add(Me.F4806With01)
        Me.Controls.Add(Me.ControlNumber)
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
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.lblRecordNumber)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lbl8A)
        Me.Controls.Add(Me.lbl7A)
        Me.Controls.Add(Me.lbl2A)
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
        Me.Controls.Add(Me.lblControl)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblSSN2)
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
        Me.Name = "frm4806B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMULARIO 480.6B DECLARACIÓN INFORMATIVA INGRESOS SUJETOS A RETENCIÓN"
        Me.ResumeLayout(False)

    End Sub

End Class
