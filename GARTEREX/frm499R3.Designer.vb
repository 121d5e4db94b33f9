Partial Class frm499R3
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
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents lblBusName As System.Windows.Forms.Label
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPostal As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalMun As System.Windows.Forms.Label
    Friend WithEvents CompanyZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents CompanyZipCode As System.Windows.Forms.TextBox
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalState As System.Windows.Forms.Label
    Friend WithEvents lblPostalZip As System.Windows.Forms.Label
    Friend WithEvents lblPhyZip As System.Windows.Forms.Label
    Friend WithEvents lblPhyState As System.Windows.Forms.Label
    Friend WithEvents BusinessZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents BusinessZipCode As System.Windows.Forms.TextBox
    Friend WithEvents BusinessState As System.Windows.Forms.TextBox
    Friend WithEvents BusinessMunicipality As System.Windows.Forms.TextBox
    Friend WithEvents lblPhyMun As System.Windows.Forms.Label
    Friend WithEvents BusinessAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents BusinessAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPhy As System.Windows.Forms.Label
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblEmpID As System.Windows.Forms.Label
    Friend WithEvents CompanyPhoneTmp As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblLast As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents TotalW2 As System.Windows.Forms.TextBox
    Friend WithEvents BoxOrigAmended As MellaLix.CustomGRBOX
    Friend WithEvents lblAmended As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrig As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblReem As System.Windows.Forms.Label
    Friend WithEvents F499R306 As System.Windows.Forms.TextBox
    Friend WithEvents lblCont As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTips As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblAllowance As System.Windows.Forms.Label
    Friend WithEvents lblCommissions As System.Windows.Forms.Label
    Friend WithEvents F499R309 As System.Windows.Forms.TextBox
    Friend WithEvents F499R308 As System.Windows.Forms.TextBox
    Friend WithEvents F499R307 As System.Windows.Forms.TextBox
    Friend WithEvents F499R305 As System.Windows.Forms.TextBox
    Friend WithEvents F499R304 As System.Windows.Forms.TextBox
    Friend WithEvents F499R303 As System.Windows.Forms.TextBox
    Friend WithEvents F499R302 As System.Windows.Forms.TextBox
    Friend WithEvents F499R301 As System.Windows.Forms.TextBox
    Friend WithEvents lblWages As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MenuUtilities As System.Windows.Forms.MenuItem
    Friend WithEvents MenuUndo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCalc As System.Windows.Forms.MenuItem
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents OriginalAmended As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPhone As System.Windows.Forms.TextBox
    Friend WithEvents OperClosingDateTMP As System.Windows.Forms.TextBox
    Friend WithEvents OperClosingDate As System.Windows.Forms.TextBox
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents OperStartingDateTMP As System.Windows.Forms.TextBox
    Friend WithEvents lblFirst As System.Windows.Forms.LinkLabel
    Friend WithEvents OperStartingDate As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm499R3))
        Me.CompanyName = New System.Windows.Forms.TextBox
        Me.lblBusName = New System.Windows.Forms.Label
        Me.lblContact = New System.Windows.Forms.Label
        Me.CompanyAddress1 = New System.Windows.Forms.TextBox
        Me.lblPostal = New System.Windows.Forms.Label
        Me.CompanyAddress2 = New System.Windows.Forms.TextBox
        Me.lblPostalMun = New System.Windows.Forms.Label
        Me.CompanyZipCodeExt = New System.Windows.Forms.TextBox
        Me.CompanyZipCode = New System.Windows.Forms.TextBox
        Me.CompanyState = New System.Windows.Forms.TextBox
        Me.CompanyCity = New System.Windows.Forms.TextBox
        Me.lblPostalState = New System.Windows.Forms.Label
        Me.lblPostalZip = New System.Windows.Forms.Label
        Me.lblPhyZip = New System.Windows.Forms.Label
        Me.lblPhyState = New System.Windows.Forms.Label
        Me.BusinessZipCodeExt = New System.Windows.Forms.TextBox
        Me.BusinessZipCode = New System.Windows.Forms.TextBox
        Me.BusinessState = New System.Windows.Forms.TextBox
        Me.BusinessMunicipality = New System.Windows.Forms.TextBox
        Me.lblPhyMun = New System.Windows.Forms.Label
        Me.BusinessAddress2 = New System.Windows.Forms.TextBox
        Me.BusinessAddress1 = New System.Windows.Forms.TextBox
        Me.lblPhy = New System.Windows.Forms.Label
        Me.CompanyIDNumber = New System.Windows.Forms.TextBox
        Me.lblEmpID = New System.Windows.Forms.Label
        Me.CompanyPhoneTmp = New System.Windows.Forms.TextBox
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblLast = New System.Windows.Forms.Label
        Me.lblNumber = New System.Windows.Forms.Label
        Me.TotalW2 = New System.Windows.Forms.TextBox
        Me.BoxOrigAmended = New MellaLix.CustomGRBOX
        Me.lblAmended = New System.Windows.Forms.RadioButton
        Me.lblOrig = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblReem = New System.Windows.Forms.Label
        Me.F499R306 = New System.Windows.Forms.TextBox
        Me.lblCont = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblTips = New System.Windows.Forms.Label
        Me.lblRet = New System.Windows.Forms.Label
        Me.lblAllowance = New System.Windows.Forms.Label
        Me.lblCommissions = New System.Windows.Forms.Label
        Me.F499R309 = New System.Windows.Forms.TextBox
        Me.F499R308 = New System.Windows.Forms.TextBox
        Me.F499R307 = New System.Windows.Forms.TextBox
        Me.F499R305 = New System.Windows.Forms.TextBox
        Me.F499R304 = New System.Windows.Forms.TextBox
        Me.F499R303 = New System.Windows.Forms.TextBox
        Me.F499R302 = New System.Windows.Forms.TextBox
        Me.F499R301 = New System.Windows.Forms.TextBox
        Me.lblWages = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuUndo = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.OriginalAmended = New System.Windows.Forms.TextBox
        Me.CompanyPhone = New System.Windows.Forms.TextBox
        Me.OperClosingDateTMP = New System.Windows.Forms.TextBox
        Me.OperClosingDate = New System.Windows.Forms.TextBox
        Me.ContactPerson = New System.Windows.Forms.TextBox
        Me.OperStartingDateTMP = New System.Windows.Forms.TextBox
        Me.lblFirst = New System.Windows.Forms.LinkLabel
        Me.OperStartingDate = New System.Windows.Forms.TextBox
        Me.BoxOrigAmended.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CompanyName
        '
        Me.CompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyName.Location = New System.Drawing.Point(8, 24)
        Me.CompanyName.MaxLength = 50
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        Me.CompanyName.Size = New System.Drawing.Size(272, 21)
        Me.CompanyName.TabIndex = 1
        Me.CompanyName.Tag = "EntityInfo"
        Me.CompanyName.Text = ""
        '
        'lblBusName
        '
        Me.lblBusName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusName.Location = New System.Drawing.Point(8, 0)
        Me.lblBusName.Name = "lblBusName"
        Me.lblBusName.Size = New System.Drawing.Size(208, 16)
        Me.lblBusName.TabIndex = 0
        Me.lblBusName.Text = "Nombre del Negocio"
        Me.lblBusName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblContact
        '
        Me.lblContact.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact.Location = New System.Drawing.Point(8, 48)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(208, 32)
        Me.lblContact.TabIndex = 2
        Me.lblContact.Text = "Nombre del Patrono (o Persona de Contacto)"
        Me.lblContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyAddress1
        '
        Me.CompanyAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyAddress1.Location = New System.Drawing.Point(8, 128)
        Me.CompanyAddress1.MaxLength = 22
        Me.CompanyAddress1.Name = "CompanyAddress1"
        Me.CompanyAddress1.ReadOnly = True
        Me.CompanyAddress1.Size = New System.Drawing.Size(272, 21)
        Me.CompanyAddress1.TabIndex = 5
        Me.CompanyAddress1.Tag = "EntityInfo"
        Me.CompanyAddress1.Text = ""
        '
        'lblPostal
        '
        Me.lblPostal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostal.Location = New System.Drawing.Point(8, 104)
        Me.lblPostal.Name = "lblPostal"
        Me.lblPostal.Size = New System.Drawing.Size(272, 16)
        Me.lblPostal.TabIndex = 4
        Me.lblPostal.Text = "Dirección Postal"
        Me.lblPostal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyAddress2
        '
        Me.CompanyAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyAddress2.Location = New System.Drawing.Point(8, 152)
        Me.CompanyAddress2.MaxLength = 22
        Me.CompanyAddress2.Name = "CompanyAddress2"
        Me.CompanyAddress2.ReadOnly = True
        Me.CompanyAddress2.Size = New System.Drawing.Size(272, 21)
        Me.CompanyAddress2.TabIndex = 6
        Me.CompanyAddress2.Tag = "EntityInfo"
        Me.CompanyAddress2.Text = ""
        '
        'lblPostalMun
        '
        Me.lblPostalMun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostalMun.Location = New System.Drawing.Point(8, 176)
        Me.lblPostalMun.Name = "lblPostalMun"
        Me.lblPostalMun.Size = New System.Drawing.Size(104, 16)
        Me.lblPostalMun.TabIndex = 7
        Me.lblPostalMun.Text = "Municipio"
        Me.lblPostalMun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyZipCodeExt
        '
        Me.CompanyZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyZipCodeExt.Location = New System.Drawing.Point(240, 200)
        Me.CompanyZipCodeExt.MaxLength = 4
        Me.CompanyZipCodeExt.Name = "CompanyZipCodeExt"
        Me.CompanyZipCodeExt.ReadOnly = True
        Me.CompanyZipCodeExt.Size = New System.Drawing.Size(44, 21)
        Me.CompanyZipCodeExt.TabIndex = 13
        Me.CompanyZipCodeExt.Tag = "EntityInfo"
        Me.CompanyZipCodeExt.Text = ""
        '
        'CompanyZipCode
        '
        Me.CompanyZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyZipCode.Location = New System.Drawing.Point(168, 200)
        Me.CompanyZipCode.MaxLength = 5
        Me.CompanyZipCode.Name = "CompanyZipCode"
        Me.CompanyZipCode.ReadOnly = True
        Me.CompanyZipCode.Size = New System.Drawing.Size(64, 21)
        Me.CompanyZipCode.TabIndex = 12
        Me.CompanyZipCode.Tag = "EntityInfo"
        Me.CompanyZipCode.Text = ""
        '
        'CompanyState
        '
        Me.CompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyState.Location = New System.Drawing.Point(128, 200)
        Me.CompanyState.MaxLength = 2
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.ReadOnly = True
        Me.CompanyState.Size = New System.Drawing.Size(32, 21)
        Me.CompanyState.TabIndex = 10
        Me.CompanyState.Tag = "EntityInfo"
        Me.CompanyState.Text = ""
        Me.CompanyState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CompanyCity
        '
        Me.CompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyCity.Location = New System.Drawing.Point(8, 200)
        Me.CompanyCity.MaxLength = 22
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.ReadOnly = True
        Me.CompanyCity.Size = New System.Drawing.Size(104, 21)
        Me.CompanyCity.TabIndex = 8
        Me.CompanyCity.Tag = "EntityInfo"
        Me.CompanyCity.Text = ""
        '
        'lblPostalState
        '
        Me.lblPostalState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostalState.Location = New System.Drawing.Point(120, 176)
        Me.lblPostalState.Name = "lblPostalState"
        Me.lblPostalState.Size = New System.Drawing.Size(48, 16)
        Me.lblPostalState.TabIndex = 9
        Me.lblPostalState.Text = "Estado"
        Me.lblPostalState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPostalZip
        '
        Me.lblPostalZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostalZip.Location = New System.Drawing.Point(168, 176)
        Me.lblPostalZip.Name = "lblPostalZip"
        Me.lblPostalZip.Size = New System.Drawing.Size(120, 16)
        Me.lblPostalZip.TabIndex = 11
        Me.lblPostalZip.Text = "Código Postal"
        Me.lblPostalZip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhyZip
        '
        Me.lblPhyZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyZip.Location = New System.Drawing.Point(168, 300)
        Me.lblPhyZip.Name = "lblPhyZip"
        Me.lblPhyZip.Size = New System.Drawing.Size(120, 16)
        Me.lblPhyZip.TabIndex = 21
        Me.lblPhyZip.Text = "Código Postal"
        Me.lblPhyZip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhyState
        '
        Me.lblPhyState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyState.Location = New System.Drawing.Point(120, 300)
        Me.lblPhyState.Name = "lblPhyState"
        Me.lblPhyState.Size = New System.Drawing.Size(48, 16)
        Me.lblPhyState.TabIndex = 19
        Me.lblPhyState.Text = "Estado"
        Me.lblPhyState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BusinessZipCodeExt
        '
        Me.BusinessZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessZipCodeExt.Location = New System.Drawing.Point(240, 324)
        Me.BusinessZipCodeExt.MaxLength = 4
        Me.BusinessZipCodeExt.Name = "BusinessZipCodeExt"
        Me.BusinessZipCodeExt.Size = New System.Drawing.Size(44, 21)
        Me.BusinessZipCodeExt.TabIndex = 23
        Me.BusinessZipCodeExt.Tag = "F499R3Data"
        Me.BusinessZipCodeExt.Text = ""
        '
        'BusinessZipCode
        '
        Me.BusinessZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessZipCode.Location = New System.Drawing.Point(168, 324)
        Me.BusinessZipCode.MaxLength = 5
        Me.BusinessZipCode.Name = "BusinessZipCode"
        Me.BusinessZipCode.Size = New System.Drawing.Size(64, 21)
        Me.BusinessZipCode.TabIndex = 22
        Me.BusinessZipCode.Tag = "F499R3Data"
        Me.BusinessZipCode.Text = ""
        '
        'BusinessState
        '
        Me.BusinessState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessState.Location = New System.Drawing.Point(128, 324)
        Me.BusinessState.MaxLength = 2
        Me.BusinessState.Name = "BusinessState"
        Me.BusinessState.Size = New System.Drawing.Size(32, 21)
        Me.BusinessState.TabIndex = 20
        Me.BusinessState.Tag = "F499R3Data"
        Me.BusinessState.Text = ""
        Me.BusinessState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BusinessMunicipality
        '
        Me.BusinessMunicipality.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessMunicipality.Location = New System.Drawing.Point(8, 324)
        Me.BusinessMunicipality.MaxLength = 22
        Me.BusinessMunicipality.Name = "BusinessMunicipality"
        Me.BusinessMunicipality.Size = New System.Drawing.Size(104, 21)
        Me.BusinessMunicipality.TabIndex = 18
        Me.BusinessMunicipality.Tag = "F499R3Data"
        Me.BusinessMunicipality.Text = ""
        '
        'lblPhyMun
        '
        Me.lblPhyMun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyMun.Location = New System.Drawing.Point(8, 300)
        Me.lblPhyMun.Name = "lblPhyMun"
        Me.lblPhyMun.Size = New System.Drawing.Size(104, 16)
        Me.lblPhyMun.TabIndex = 17
        Me.lblPhyMun.Text = "Municipio"
        Me.lblPhyMun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BusinessAddress2
        '
        Me.BusinessAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessAddress2.Location = New System.Drawing.Point(8, 276)
        Me.BusinessAddress2.MaxLength = 22
        Me.BusinessAddress2.Name = "BusinessAddress2"
        Me.BusinessAddress2.Size = New System.Drawing.Size(272, 21)
        Me.BusinessAddress2.TabIndex = 16
        Me.BusinessAddress2.Tag = "F499R3Data"
        Me.BusinessAddress2.Text = ""
        '
        'BusinessAddress1
        '
        Me.BusinessAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessAddress1.Location = New System.Drawing.Point(8, 252)
        Me.BusinessAddress1.MaxLength = 22
        Me.BusinessAddress1.Name = "BusinessAddress1"
        Me.BusinessAddress1.Size = New System.Drawing.Size(272, 21)
        Me.BusinessAddress1.TabIndex = 15
        Me.BusinessAddress1.Tag = "F499R3Data"
        Me.BusinessAddress1.Text = ""
        '
        'lblPhy
        '
        Me.lblPhy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhy.Location = New System.Drawing.Point(8, 228)
        Me.lblPhy.Name = "lblPhy"
        Me.lblPhy.Size = New System.Drawing.Size(272, 16)
        Me.lblPhy.TabIndex = 14
        Me.lblPhy.Text = "Localización del Negocio"
        Me.lblPhy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyIDNumber
        '
        Me.CompanyIDNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyIDNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyIDNumber.Location = New System.Drawing.Point(368, 24)
        Me.CompanyIDNumber.MaxLength = 9
        Me.CompanyIDNumber.Name = "CompanyIDNumber"
        Me.CompanyIDNumber.ReadOnly = True
        Me.CompanyIDNumber.Size = New System.Drawing.Size(128, 21)
        Me.CompanyIDNumber.TabIndex = 25
        Me.CompanyIDNumber.Tag = "EntityInfo"
        Me.CompanyIDNumber.Text = ""
        '
        'lblEmpID
        '
        Me.lblEmpID.BackColor = System.Drawing.SystemColors.Control
        Me.lblEmpID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpID.Location = New System.Drawing.Point(328, 0)
        Me.lblEmpID.Name = "lblEmpID"
        Me.lblEmpID.Size = New System.Drawing.Size(216, 16)
        Me.lblEmpID.TabIndex = 24
        Me.lblEmpID.Text = "Núm. Identificación Patronal"
        Me.lblEmpID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompanyPhoneTmp
        '
        Me.CompanyPhoneTmp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyPhoneTmp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyPhoneTmp.Location = New System.Drawing.Point(368, 72)
        Me.CompanyPhoneTmp.MaxLength = 10
        Me.CompanyPhoneTmp.Name = "CompanyPhoneTmp"
        Me.CompanyPhoneTmp.ReadOnly = True
        Me.CompanyPhoneTmp.Size = New System.Drawing.Size(128, 21)
        Me.CompanyPhoneTmp.TabIndex = 27
        Me.CompanyPhoneTmp.Tag = ""
        Me.CompanyPhoneTmp.Text = ""
        '
        'lblPhone
        '
        Me.lblPhone.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.Location = New System.Drawing.Point(328, 48)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(216, 16)
        Me.lblPhone.TabIndex = 26
        Me.lblPhone.Text = "Número de Teléfono"
        Me.lblPhone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLast
        '
        Me.lblLast.BackColor = System.Drawing.SystemColors.Control
        Me.lblLast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLast.Location = New System.Drawing.Point(328, 168)
        Me.lblLast.Name = "lblLast"
        Me.lblLast.Size = New System.Drawing.Size(216, 16)
        Me.lblLast.TabIndex = 30
        Me.lblLast.Text = "Fecha Cese de Operaciones"
        Me.lblLast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumber
        '
        Me.lblNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(328, 220)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(216, 16)
        Me.lblNumber.TabIndex = 32
        Me.lblNumber.Text = "Total de Comprobantes Incluidos"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalW2
        '
        Me.TotalW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalW2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalW2.Location = New System.Drawing.Point(368, 244)
        Me.TotalW2.MaxLength = 9
        Me.TotalW2.Name = "TotalW2"
        Me.TotalW2.ReadOnly = True
        Me.TotalW2.Size = New System.Drawing.Size(128, 21)
        Me.TotalW2.TabIndex = 33
        Me.TotalW2.Tag = ""
        Me.TotalW2.Text = ""
        Me.TotalW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxOrigAmended
        '
        Me.BoxOrigAmended.Controls.Add(Me.lblAmended)
        Me.BoxOrigAmended.Controls.Add(Me.lblOrig)
        Me.BoxOrigAmended.Enabled = False
        Me.BoxOrigAmended.Location = New System.Drawing.Point(336, 284)
        Me.BoxOrigAmended.Name = "BoxOrigAmended"
        Me.BoxOrigAmended.RBLValue = "0"
        Me.BoxOrigAmended.Size = New System.Drawing.Size(200, 64)
        Me.BoxOrigAmended.TabIndex = 34
        Me.BoxOrigAmended.TabStop = False
        '
        'lblAmended
        '
        Me.lblAmended.Enabled = False
        Me.lblAmended.Location = New System.Drawing.Point(96, 26)
        Me.lblAmended.Name = "lblAmended"
        Me.lblAmended.Size = New System.Drawing.Size(96, 24)
        Me.lblAmended.TabIndex = 1
        Me.lblAmended.Tag = "1"
        Me.lblAmended.Text = "Enmendada"
        '
        'lblOrig
        '
        Me.lblOrig.Checked = True
        Me.lblOrig.Enabled = False
        Me.lblOrig.Location = New System.Drawing.Point(11, 26)
        Me.lblOrig.Name = "lblOrig"
        Me.lblOrig.Size = New System.Drawing.Size(80, 24)
        Me.lblOrig.TabIndex = 0
        Me.lblOrig.TabStop = True
        Me.lblOrig.Tag = "0"
        Me.lblOrig.Text = "Original"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblReem)
        Me.GroupBox1.Controls.Add(Me.F499R306)
        Me.GroupBox1.Controls.Add(Me.lblCont)
        Me.GroupBox1.Controls.Add(Me.lblTax)
        Me.GroupBox1.Controls.Add(Me.lblTotal)
        Me.GroupBox1.Controls.Add(Me.lblTips)
        Me.GroupBox1.Controls.Add(Me.lblRet)
        Me.GroupBox1.Controls.Add(Me.lblAllowance)
        Me.GroupBox1.Controls.Add(Me.lblCommissions)
        Me.GroupBox1.Controls.Add(Me.F499R309)
        Me.GroupBox1.Controls.Add(Me.F499R308)
        Me.GroupBox1.Controls.Add(Me.F499R307)
        Me.GroupBox1.Controls.Add(Me.F499R305)
        Me.GroupBox1.Controls.Add(Me.F499R304)
        Me.GroupBox1.Controls.Add(Me.F499R303)
        Me.GroupBox1.Controls.Add(Me.F499R302)
        Me.GroupBox1.Controls.Add(Me.F499R301)
        Me.GroupBox1.Controls.Add(Me.lblWages)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(8, 350)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(528, 240)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'lblReem
        '
        Me.lblReem.BackColor = System.Drawing.SystemColors.Control
        Me.lblReem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReem.Location = New System.Drawing.Point(8, 136)
        Me.lblReem.Name = "lblReem"
        Me.lblReem.Size = New System.Drawing.Size(360, 21)
        Me.lblReem.TabIndex = 16
        Me.lblReem.Text = "6. Gastos Reembolsados"
        Me.lblReem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F499R306
        '
        Me.F499R306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R306.Location = New System.Drawing.Point(376, 136)
        Me.F499R306.MaxLength = 16
        Me.F499R306.Name = "F499R306"
        Me.F499R306.ReadOnly = True
        Me.F499R306.Size = New System.Drawing.Size(133, 21)
        Me.F499R306.TabIndex = 17
        Me.F499R306.Tag = ""
        Me.F499R306.Text = ""
        Me.F499R306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCont
        '
        Me.lblCont.BackColor = System.Drawing.SystemColors.Control
        Me.lblCont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCont.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCont.Location = New System.Drawing.Point(8, 208)
        Me.lblCont.Name = "lblCont"
        Me.lblCont.Size = New System.Drawing.Size(360, 21)
        Me.lblCont.TabIndex = 14
        Me.lblCont.Text = "9. Aportaciones a Planes Cualificados"
        Me.lblCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTax
        '
        Me.lblTax.BackColor = System.Drawing.SystemColors.Control
        Me.lblTax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTax.Location = New System.Drawing.Point(8, 160)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(360, 21)
        Me.lblTax.TabIndex = 10
        Me.lblTax.Text = "7. Contribución Retenida"
        Me.lblTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(8, 112)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(360, 21)
        Me.lblTotal.TabIndex = 8
        Me.lblTotal.Text = "5. Total"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTips
        '
        Me.lblTips.BackColor = System.Drawing.SystemColors.Control
        Me.lblTips.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTips.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTips.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTips.Location = New System.Drawing.Point(8, 88)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Size = New System.Drawing.Size(360, 21)
        Me.lblTips.TabIndex = 6
        Me.lblTips.Text = "4. Propinas"
        Me.lblTips.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRet
        '
        Me.lblRet.BackColor = System.Drawing.SystemColors.Control
        Me.lblRet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRet.Location = New System.Drawing.Point(8, 184)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(360, 21)
        Me.lblRet.TabIndex = 12
        Me.lblRet.Text = "8. Fondo de Retiro"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAllowance
        '
        Me.lblAllowance.BackColor = System.Drawing.SystemColors.Control
        Me.lblAllowance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAllowance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllowance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAllowance.Location = New System.Drawing.Point(8, 64)
        Me.lblAllowance.Name = "lblAllowance"
        Me.lblAllowance.Size = New System.Drawing.Size(360, 21)
        Me.lblAllowance.TabIndex = 4
        Me.lblAllowance.Text = "3. Concesiones"
        Me.lblAllowance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommissions
        '
        Me.lblCommissions.BackColor = System.Drawing.SystemColors.Control
        Me.lblCommissions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCommissions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommissions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCommissions.Location = New System.Drawing.Point(8, 40)
        Me.lblCommissions.Name = "lblCommissions"
        Me.lblCommissions.Size = New System.Drawing.Size(360, 21)
        Me.lblCommissions.TabIndex = 2
        Me.lblCommissions.Text = "2. Comisiones"
        Me.lblCommissions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F499R309
        '
        Me.F499R309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R309.Location = New System.Drawing.Point(376, 208)
        Me.F499R309.MaxLength = 16
        Me.F499R309.Name = "F499R309"
        Me.F499R309.ReadOnly = True
        Me.F499R309.Size = New System.Drawing.Size(133, 21)
        Me.F499R309.TabIndex = 15
        Me.F499R309.Tag = ""
        Me.F499R309.Text = ""
        Me.F499R309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R308
        '
        Me.F499R308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R308.Location = New System.Drawing.Point(376, 184)
        Me.F499R308.MaxLength = 16
        Me.F499R308.Name = "F499R308"
        Me.F499R308.ReadOnly = True
        Me.F499R308.Size = New System.Drawing.Size(133, 21)
        Me.F499R308.TabIndex = 13
        Me.F499R308.Tag = ""
        Me.F499R308.Text = ""
        Me.F499R308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R307
        '
        Me.F499R307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R307.Location = New System.Drawing.Point(376, 160)
        Me.F499R307.MaxLength = 16
        Me.F499R307.Name = "F499R307"
        Me.F499R307.ReadOnly = True
        Me.F499R307.Size = New System.Drawing.Size(133, 21)
        Me.F499R307.TabIndex = 11
        Me.F499R307.Tag = ""
        Me.F499R307.Text = ""
        Me.F499R307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R305
        '
        Me.F499R305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R305.Location = New System.Drawing.Point(376, 112)
        Me.F499R305.MaxLength = 16
        Me.F499R305.Name = "F499R305"
        Me.F499R305.ReadOnly = True
        Me.F499R305.Size = New System.Drawing.Size(133, 21)
        Me.F499R305.TabIndex = 9
        Me.F499R305.Tag = ""
        Me.F499R305.Text = ""
        Me.F499R305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R304
        '
        Me.F499R304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R304.Location = New System.Drawing.Point(376, 88)
        Me.F499R304.MaxLength = 16
        Me.F499R304.Name = "F499R304"
        Me.F499R304.ReadOnly = True
        Me.F499R304.Size = New System.Drawing.Size(133, 21)
        Me.F499R304.TabIndex = 7
        Me.F499R304.Tag = ""
        Me.F499R304.Text = ""
        Me.F499R304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R303
        '
        Me.F499R303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R303.Location = New System.Drawing.Point(376, 64)
        Me.F499R303.MaxLength = 16
        Me.F499R303.Name = "F499R303"
        Me.F499R303.ReadOnly = True
        Me.F499R303.Size = New System.Drawing.Size(133, 21)
        Me.F499R303.TabIndex = 5
        Me.F499R303.Tag = ""
        Me.F499R303.Text = ""
        Me.F499R303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R302
        '
        Me.F499R302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R302.Location = New System.Drawing.Point(376, 40)
        Me.F499R302.MaxLength = 16
        Me.F499R302.Name = "F499R302"
        Me.F499R302.ReadOnly = True
        Me.F499R302.Size = New System.Drawing.Size(133, 21)
        Me.F499R302.TabIndex = 3
        Me.F499R302.Tag = ""
        Me.F499R302.Text = ""
        Me.F499R302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F499R301
        '
        Me.F499R301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F499R301.Location = New System.Drawing.Point(376, 16)
        Me.F499R301.MaxLength = 16
        Me.F499R301.Name = "F499R301"
        Me.F499R301.ReadOnly = True
        Me.F499R301.Size = New System.Drawing.Size(133, 21)
        Me.F499R301.TabIndex = 1
        Me.F499R301.Tag = ""
        Me.F499R301.Text = ""
        Me.F499R301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWages
        '
        Me.lblWages.BackColor = System.Drawing.SystemColors.Control
        Me.lblWages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWages.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWages.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWages.Location = New System.Drawing.Point(8, 16)
        Me.lblWages.Name = "lblWages"
        Me.lblWages.Size = New System.Drawing.Size(360, 21)
        Me.lblWages.TabIndex = 0
        Me.lblWages.Text = "1. Salarios"
        Me.lblWages.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Location = New System.Drawing.Point(376, 598)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 32)
        Me.cmdCancel.TabIndex = 40
        Me.cmdCancel.Text = "Cancelar"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.Gold
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Location = New System.Drawing.Point(224, 598)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 32)
        Me.cmdPrint.TabIndex = 39
        Me.cmdPrint.Text = "Imprimir"
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(80, 598)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(104, 32)
        Me.cmdSave.TabIndex = 38
        Me.cmdSave.Text = "Almacenar"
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
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'OriginalAmended
        '
        Me.OriginalAmended.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OriginalAmended.BackColor = System.Drawing.Color.SpringGreen
        Me.OriginalAmended.Location = New System.Drawing.Point(24, 586)
        Me.OriginalAmended.Name = "OriginalAmended"
        Me.OriginalAmended.ReadOnly = True
        Me.OriginalAmended.Size = New System.Drawing.Size(80, 21)
        Me.OriginalAmended.TabIndex = 37
        Me.OriginalAmended.TabStop = False
        Me.OriginalAmended.Tag = "F499R3Data"
        Me.OriginalAmended.Text = ""
        Me.OriginalAmended.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CompanyPhone
        '
        Me.CompanyPhone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CompanyPhone.BackColor = System.Drawing.Color.SpringGreen
        Me.CompanyPhone.Location = New System.Drawing.Point(112, 562)
        Me.CompanyPhone.Name = "CompanyPhone"
        Me.CompanyPhone.ReadOnly = True
        Me.CompanyPhone.Size = New System.Drawing.Size(80, 21)
        Me.CompanyPhone.TabIndex = 41
        Me.CompanyPhone.TabStop = False
        Me.CompanyPhone.Tag = "EntityInfo"
        Me.CompanyPhone.Text = ""
        Me.CompanyPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OperClosingDateTMP
        '
        Me.OperClosingDateTMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperClosingDateTMP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperClosingDateTMP.Location = New System.Drawing.Point(368, 192)
        Me.OperClosingDateTMP.MaxLength = 9
        Me.OperClosingDateTMP.Name = "OperClosingDateTMP"
        Me.OperClosingDateTMP.ReadOnly = True
        Me.OperClosingDateTMP.Size = New System.Drawing.Size(128, 21)
        Me.OperClosingDateTMP.TabIndex = 42
        Me.OperClosingDateTMP.Tag = ""
        Me.OperClosingDateTMP.Text = ""
        Me.OperClosingDateTMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OperClosingDate
        '
        Me.OperClosingDate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OperClosingDate.BackColor = System.Drawing.Color.SpringGreen
        Me.OperClosingDate.Location = New System.Drawing.Point(200, 562)
        Me.OperClosingDate.Name = "OperClosingDate"
        Me.OperClosingDate.ReadOnly = True
        Me.OperClosingDate.Size = New System.Drawing.Size(80, 21)
        Me.OperClosingDate.TabIndex = 43
        Me.OperClosingDate.TabStop = False
        Me.OperClosingDate.Tag = "EntityInfo"
        Me.OperClosingDate.Text = ""
        Me.OperClosingDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ContactPerson
        '
        Me.ContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactPerson.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactPerson.Location = New System.Drawing.Point(8, 80)
        Me.ContactPerson.MaxLength = 27
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.ReadOnly = True
        Me.ContactPerson.Size = New System.Drawing.Size(208, 21)
        Me.ContactPerson.TabIndex = 3
        Me.ContactPerson.Tag = "EntityInfo"
        Me.ContactPerson.Text = ""
        '
        'OperStartingDateTMP
        '
        Me.OperStartingDateTMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperStartingDateTMP.Location = New System.Drawing.Point(368, 136)
        Me.OperStartingDateTMP.MaxLength = 9
        Me.OperStartingDateTMP.Name = "OperStartingDateTMP"
        Me.OperStartingDateTMP.ReadOnly = True
        Me.OperStartingDateTMP.Size = New System.Drawing.Size(128, 21)
        Me.OperStartingDateTMP.TabIndex = 44
        Me.OperStartingDateTMP.Tag = ""
        Me.OperStartingDateTMP.Text = ""
        Me.OperStartingDateTMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFirst
        '
        Me.lblFirst.LinkColor = System.Drawing.Color.Brown
        Me.lblFirst.Location = New System.Drawing.Point(312, 112)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(232, 16)
        Me.lblFirst.TabIndex = 46
        Me.lblFirst.TabStop = True
        Me.lblFirst.Text = "Fecha comienzo de operaciones"
        Me.lblFirst.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OperStartingDate
        '
        Me.OperStartingDate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OperStartingDate.BackColor = System.Drawing.Color.SpringGreen
        Me.OperStartingDate.Location = New System.Drawing.Point(280, 136)
        Me.OperStartingDate.Name = "OperStartingDate"
        Me.OperStartingDate.ReadOnly = True
        Me.OperStartingDate.Size = New System.Drawing.Size(80, 21)
        Me.OperStartingDate.TabIndex = 47
        Me.OperStartingDate.TabStop = False
        Me.OperStartingDate.Tag = "F499R3Data"
        Me.OperStartingDate.Text = ""
        Me.OperStartingDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm499R3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(570, 633)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.OperStartingDate)
        Me.Controls.Add(Me.OperStartingDateTMP)
        Me.Controls.Add(Me.ContactPerson)
        Me.Controls.Add(Me.OperClosingDate)
        Me.Controls.Add(Me.OperClosingDateTMP)
        Me.Controls.Add(Me.CompanyPhone)
        Me.Controls.Add(Me.OriginalAmended)
        Me.Controls.Add(Me.TotalW2)
        Me.Controls.Add(Me.CompanyPhoneTmp)
        Me.Controls.Add(Me.CompanyIDNumber)
        Me.Controls.Add(Me.BusinessZipCodeExt)
        Me.Controls.Add(Me.BusinessZipCode)
        Me.Controls.Add(Me.BusinessState)
        Me.Controls.Add(Me.BusinessMunicipality)
        Me.Controls.Add(Me.BusinessAddress2)
        Me.Controls.Add(Me.BusinessAddress1)
        Me.Controls.Add(Me.CompanyZipCodeExt)
        Me.Controls.Add(Me.CompanyZipCode)
        Me.Controls.Add(Me.CompanyState)
        Me.Controls.Add(Me.CompanyCity)
        Me.Controls.Add(Me.CompanyAddress2)
        Me.Controls.Add(Me.CompanyAddress1)
        Me.Controls.Add(Me.CompanyName)
        Me.Controls.Add(Me.lblFirst)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BoxOrigAmended)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblLast)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.lblEmpID)
        Me.Controls.Add(Me.lblPhyZip)
        Me.Controls.Add(Me.lblPhyState)
        Me.Controls.Add(Me.lblPhyMun)
        Me.Controls.Add(Me.lblPhy)
        Me.Controls.Add(Me.lblPostalZip)
        Me.Controls.Add(Me.lblPostalState)
        Me.Controls.Add(Me.lblPostalMun)
        Me.Controls.Add(Me.lblPostal)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.lblBusName)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF480A_SPA
        Me.MinimizeBox = False
        Me.Name = "frm499R3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "499 R-3 ESTADO DE RECONCILIACIÓN DE CONTRIBUCION SOBRE INGRESOS RETENIDA"
        Me.BoxOrigAmended.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
