Partial Public Class frm499R2W2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm499R2W2))
        Me.MenuF49R2W2_SPA = New System.Windows.Forms.MainMenu
        Me.Menu_Archivo = New System.Windows.Forms.MenuItem
        Me.Archivo_Aniadir = New System.Windows.Forms.MenuItem
        Me.Archivo_Eliminar = New System.Windows.Forms.MenuItem
        Me.Menu_Cerrar = New System.Windows.Forms.MenuItem
        Me.Menu_Imprimir = New System.Windows.Forms.MenuItem
        Me.PrintW2 = New System.Windows.Forms.MenuItem
        Me.SpecificW2 = New System.Windows.Forms.MenuItem
        Me.AllW2 = New System.Windows.Forms.MenuItem
        Me.CopyEmpl = New System.Windows.Forms.MenuItem
        Me.CopySocSec = New System.Windows.Forms.MenuItem
        Me.Menu_Utilidades = New System.Windows.Forms.MenuItem
        Me.Menu_Deshacer = New System.Windows.Forms.MenuItem
        Me.Menu_SaltarA = New System.Windows.Forms.MenuItem
        Me.Menu_Calculadora = New System.Windows.Forms.MenuItem
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.FirstName = New System.Windows.Forms.TextBox
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.lblName = New System.Windows.Forms.Label
        Me.lblInitial = New System.Windows.Forms.Label
        Me.MiddleName = New System.Windows.Forms.TextBox
        Me.lblLastName = New System.Windows.Forms.Label
        Me.Surname = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.Address1 = New System.Windows.Forms.TextBox
        Me.Address2 = New System.Windows.Forms.TextBox
        Me.lblMunicipality = New System.Windows.Forms.Label
        Me.City = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.State = New System.Windows.Forms.TextBox
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.ZipCodeExt = New System.Windows.Forms.TextBox
        Me.ZipCode = New System.Windows.Forms.TextBox
        Me.lblSSN1 = New System.Windows.Forms.Label
        Me.SocCont1 = New System.Windows.Forms.TextBox
        Me.SocCont2 = New System.Windows.Forms.TextBox
        Me.SocCont3 = New System.Windows.Forms.TextBox
        Me.SocCony3 = New System.Windows.Forms.TextBox
        Me.SocCony2 = New System.Windows.Forms.TextBox
        Me.SocCony1 = New System.Windows.Forms.TextBox
        Me.lblSSN2 = New System.Windows.Forms.Label
        Me.CivilStatusBox = New System.Windows.Forms.GroupBox
        Me.rb2 = New System.Windows.Forms.RadioButton
        Me.rb1 = New System.Windows.Forms.RadioButton
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblCostPen = New System.Windows.Forms.Label
        Me.CostPensionAnnuity = New System.Windows.Forms.TextBox
        Me.lblControlNumber = New System.Windows.Forms.Label
        Me.ControlNumber = New System.Windows.Forms.TextBox
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.lblWages = New System.Windows.Forms.Label
        Me.Wages = New System.Windows.Forms.TextBox
        Me.ReimbursedExpenses = New System.Windows.Forms.TextBox
        Me.lblReimb1 = New System.Windows.Forms.Label
        Me.lblReimb2 = New System.Windows.Forms.Label
        Me.TaxWithheld = New System.Windows.Forms.TextBox
        Me.lblTaxWith = New System.Windows.Forms.Label
        Me.Commissions = New System.Windows.Forms.TextBox
        Me.lblComm = New System.Windows.Forms.Label
        Me.ContCODAPlans = New System.Windows.Forms.TextBox
        Me.lblCODA1 = New System.Windows.Forms.Label
        Me.Tips = New System.Windows.Forms.TextBox
        Me.lblTips = New System.Windows.Forms.Label
        Me.RetirementFund = New System.Windows.Forms.TextBox
        Me.lblRetire = New System.Windows.Forms.Label
        Me.Allowances = New System.Windows.Forms.TextBox
        Me.lblAllowances = New System.Windows.Forms.Label
        Me.TotalWages = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblCODA2 = New System.Windows.Forms.Label
        Me.MedTaxWithheld = New System.Windows.Forms.TextBox
        Me.lblMedTax1 = New System.Windows.Forms.Label
        Me.UncMedTaxTips = New System.Windows.Forms.TextBox
        Me.lblUncMed1 = New System.Windows.Forms.Label
        Me.MedWagesTips = New System.Windows.Forms.TextBox
        Me.lblMedWages1 = New System.Windows.Forms.Label
        Me.UncSocSecTaxTips = New System.Windows.Forms.TextBox
        Me.lblUncSoc1 = New System.Windows.Forms.Label
        Me.SocSecTaxWithheld = New System.Windows.Forms.TextBox
        Me.lblSocTaxWith1 = New System.Windows.Forms.Label
        Me.lblSocTips2 = New System.Windows.Forms.Label
        Me.SocSecTips = New System.Windows.Forms.TextBox
        Me.lblSocTips1 = New System.Windows.Forms.Label
        Me.SocSecWages = New System.Windows.Forms.TextBox
        Me.lblSocWages1 = New System.Windows.Forms.Label
        Me.lblSocWages2 = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.lblRecordNumber = New System.Windows.Forms.Label
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.F499R2W2ID = New System.Windows.Forms.TextBox
        Me.SocialSecurityNo = New System.Windows.Forms.TextBox
        Me.SpouseSocSecNo = New System.Windows.Forms.TextBox
        Me.CivilStatus = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.EFiled = New System.Windows.Forms.TextBox
        Me.lblSocTaxWith2 = New System.Windows.Forms.Label
        Me.lblUncSoc2 = New System.Windows.Forms.Label
        Me.lblUncMed2 = New System.Windows.Forms.Label
        Me.lblMedWages2 = New System.Windows.Forms.Label
        Me.lblMedTax2 = New System.Windows.Forms.Label
        Me.EntityID = New System.Windows.Forms.TextBox
        Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TaxWithAnswer = New System.Windows.Forms.TextBox
        Me.SocSecTaxWithAnswer = New System.Windows.Forms.TextBox
        Me.CivilStatusBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuF49R2W2_SPA
        '
        Me.MenuF49R2W2_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Archivo, Me.Menu_Imprimir, Me.Menu_Utilidades})
        '
        'Menu_Archivo
        '
        Me.Menu_Archivo.Index = 0
        Me.Menu_Archivo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Archivo_Aniadir, Me.Archivo_Eliminar, Me.Menu_Cerrar})
        Me.Menu_Archivo.Text = "&Archivo"
        '
        'Archivo_Aniadir
        '
        Me.Archivo_Aniadir.Index = 0
        Me.Archivo_Aniadir.Text = "&Añadir"
        '
        'Archivo_Eliminar
        '
        Me.Archivo_Eliminar.Index = 1
        Me.Archivo_Eliminar.Text = "Eliminar"
        '
        'Menu_Cerrar
        '
        Me.Menu_Cerrar.Index = 2
        Me.Menu_Cerrar.Text = "&Cerrar"
        '
        'Menu_Imprimir
        '
        Me.Menu_Imprimir.Index = 1
        Me.Menu_Imprimir.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.PrintW2})
        Me.Menu_Imprimir.Text = "&Imprimir"
        '
        'PrintW2
        '
        Me.PrintW2.Index = 0
        Me.PrintW2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpecificW2, Me.AllW2, Me.CopyEmpl, Me.CopySocSec})
        Me.PrintW2.Text = "Formulario 499R-2/W-2PR"
        '
        'SpecificW2
        '
        Me.SpecificW2.Index = 0
        Me.SpecificW2.Text = "Específico"
        '
        'AllW2
        '
        Me.AllW2.Index = 1
        Me.AllW2.Text = "Todos 499R-2/W-2PR"
        '
        'CopyEmpl
        '
        Me.CopyEmpl.Index = 2
        Me.CopyEmpl.Text = "Copia del Patrono"
        '
        'CopySocSec
        '
        Me.CopySocSec.Index = 3
        Me.CopySocSec.Text = "Copia del Seguro Social"
        '
        'Menu_Utilidades
        '
        Me.Menu_Utilidades.Index = 2
        Me.Menu_Utilidades.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Deshacer, Me.Menu_SaltarA, Me.Menu_Calculadora})
        Me.Menu_Utilidades.Text = "&Utilidades"
        '
        'Menu_Deshacer
        '
        Me.Menu_Deshacer.Index = 0
        Me.Menu_Deshacer.Text = "Deshacer Cambios"
        '
        'Menu_SaltarA
        '
        Me.Menu_SaltarA.Index = 1
        Me.Menu_SaltarA.Text = "Saltar a..."
        '
        'Menu_Calculadora
        '
        Me.Menu_Calculadora.Index = 2
        Me.Menu_Calculadora.Text = "Calculadora"
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle1.Location = New System.Drawing.Point(5, 18)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(667, 23)
        Me.lblTitle1.TabIndex = 41
        Me.lblTitle1.Text = "INFORMACIÓN   DEL   EMPLEADO"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FirstName
        '
        Me.FirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstName.Location = New System.Drawing.Point(21, 73)
        Me.FirstName.MaxLength = 15
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(128, 21)
        Me.FirstName.TabIndex = 0
        Me.FirstName.Tag = "W2Data"
        Me.FirstName.Text = ""
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(5, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(83, 16)
        Me.lblName.TabIndex = 42
        Me.lblName.Text = "1.  Nombre"
        '
        'lblInitial
        '
        Me.lblInitial.Location = New System.Drawing.Point(165, 49)
        Me.lblInitial.Name = "lblInitial"
        Me.lblInitial.Size = New System.Drawing.Size(46, 16)
        Me.lblInitial.TabIndex = 43
        Me.lblInitial.Text = "Inicial"
        '
        'MiddleName
        '
        Me.MiddleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MiddleName.Location = New System.Drawing.Point(165, 73)
        Me.MiddleName.MaxLength = 1
        Me.MiddleName.Name = "MiddleName"
        Me.MiddleName.Size = New System.Drawing.Size(32, 21)
        Me.MiddleName.TabIndex = 1
        Me.MiddleName.Tag = "W2Data"
        Me.MiddleName.Text = ""
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(229, 49)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(118, 16)
        Me.lblLastName.TabIndex = 44
        Me.lblLastName.Text = "Apellido(s)"
        '
        'Surname
        '
        Me.Surname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Surname.Location = New System.Drawing.Point(221, 73)
        Me.Surname.MaxLength = 20
        Me.Surname.Name = "Surname"
        Me.Surname.Size = New System.Drawing.Size(128, 21)
        Me.Surname.TabIndex = 2
        Me.Surname.Tag = "W2Data"
        Me.Surname.Text = ""
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(21, 99)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(296, 16)
        Me.lblAddress.TabIndex = 45
        Me.lblAddress.Text = "Dirección Postal"
        '
        'Address1
        '
        Me.Address1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address1.Location = New System.Drawing.Point(21, 121)
        Me.Address1.MaxLength = 22
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(328, 21)
        Me.Address1.TabIndex = 3
        Me.Address1.Tag = "W2Data"
        Me.Address1.Text = ""
        '
        'Address2
        '
        Me.Address2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address2.Location = New System.Drawing.Point(21, 145)
        Me.Address2.MaxLength = 22
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(328, 21)
        Me.Address2.TabIndex = 4
        Me.Address2.Tag = "W2Data"
        Me.Address2.Text = ""
        '
        'lblMunicipality
        '
        Me.lblMunicipality.Location = New System.Drawing.Point(21, 173)
        Me.lblMunicipality.Name = "lblMunicipality"
        Me.lblMunicipality.Size = New System.Drawing.Size(115, 16)
        Me.lblMunicipality.TabIndex = 46
        Me.lblMunicipality.Text = "Municipio"
        '
        'City
        '
        Me.City.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.City.Location = New System.Drawing.Point(21, 193)
        Me.City.MaxLength = 22
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(120, 21)
        Me.City.TabIndex = 5
        Me.City.Tag = "W2Data"
        Me.City.Text = ""
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(144, 173)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(72, 16)
        Me.lblState.TabIndex = 47
        Me.lblState.Text = "País"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'State
        '
        Me.State.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.State.Location = New System.Drawing.Point(158, 193)
        Me.State.MaxLength = 2
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(38, 21)
        Me.State.TabIndex = 6
        Me.State.Tag = "W2Data"
        Me.State.Text = ""
        Me.State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblZipCode
        '
        Me.lblZipCode.Location = New System.Drawing.Point(215, 173)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(130, 16)
        Me.lblZipCode.TabIndex = 48
        Me.lblZipCode.Text = "Código Postal"
        '
        'ZipCodeExt
        '
        Me.ZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipCodeExt.Location = New System.Drawing.Point(285, 193)
        Me.ZipCodeExt.MaxLength = 4
        Me.ZipCodeExt.Name = "ZipCodeExt"
        Me.ZipCodeExt.Size = New System.Drawing.Size(64, 21)
        Me.ZipCodeExt.TabIndex = 8
        Me.ZipCodeExt.Tag = "W2Data"
        Me.ZipCodeExt.Text = ""
        '
        'ZipCode
        '
        Me.ZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipCode.Location = New System.Drawing.Point(213, 193)
        Me.ZipCode.MaxLength = 5
        Me.ZipCode.Name = "ZipCode"
        Me.ZipCode.Size = New System.Drawing.Size(67, 21)
        Me.ZipCode.TabIndex = 7
        Me.ZipCode.Tag = "W2Data"
        Me.ZipCode.Text = ""
        '
        'lblSSN1
        '
        Me.lblSSN1.Location = New System.Drawing.Point(360, 49)
        Me.lblSSN1.Name = "lblSSN1"
        Me.lblSSN1.Size = New System.Drawing.Size(162, 16)
        Me.lblSSN1.TabIndex = 49
        Me.lblSSN1.Text = "3. Número Seguro Social"
        '
        'SocCont1
        '
        Me.SocCont1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont1.Location = New System.Drawing.Point(378, 73)
        Me.SocCont1.MaxLength = 3
        Me.SocCont1.Name = "SocCont1"
        Me.SocCont1.Size = New System.Drawing.Size(48, 21)
        Me.SocCont1.TabIndex = 9
        Me.SocCont1.Tag = ""
        Me.SocCont1.Text = ""
        Me.SocCont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCont2
        '
        Me.SocCont2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont2.Location = New System.Drawing.Point(434, 73)
        Me.SocCont2.MaxLength = 2
        Me.SocCont2.Name = "SocCont2"
        Me.SocCont2.Size = New System.Drawing.Size(32, 21)
        Me.SocCont2.TabIndex = 10
        Me.SocCont2.Tag = ""
        Me.SocCont2.Text = ""
        Me.SocCont2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCont3
        '
        Me.SocCont3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCont3.Location = New System.Drawing.Point(474, 73)
        Me.SocCont3.MaxLength = 4
        Me.SocCont3.Name = "SocCont3"
        Me.SocCont3.Size = New System.Drawing.Size(56, 21)
        Me.SocCont3.TabIndex = 11
        Me.SocCont3.Tag = ""
        Me.SocCont3.Text = ""
        Me.SocCont3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCony3
        '
        Me.SocCony3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCony3.Location = New System.Drawing.Point(473, 193)
        Me.SocCony3.MaxLength = 4
        Me.SocCony3.Name = "SocCony3"
        Me.SocCony3.Size = New System.Drawing.Size(56, 21)
        Me.SocCony3.TabIndex = 15
        Me.SocCony3.Tag = ""
        Me.SocCony3.Text = ""
        Me.SocCony3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCony2
        '
        Me.SocCony2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCony2.Location = New System.Drawing.Point(433, 193)
        Me.SocCony2.MaxLength = 2
        Me.SocCony2.Name = "SocCony2"
        Me.SocCony2.Size = New System.Drawing.Size(32, 21)
        Me.SocCony2.TabIndex = 14
        Me.SocCony2.Tag = ""
        Me.SocCony2.Text = ""
        Me.SocCony2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SocCony1
        '
        Me.SocCony1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocCony1.Location = New System.Drawing.Point(377, 193)
        Me.SocCony1.MaxLength = 3
        Me.SocCony1.Name = "SocCony1"
        Me.SocCony1.Size = New System.Drawing.Size(48, 21)
        Me.SocCony1.TabIndex = 13
        Me.SocCony1.Tag = ""
        Me.SocCony1.Text = ""
        Me.SocCony1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSSN2
        '
        Me.lblSSN2.Location = New System.Drawing.Point(361, 169)
        Me.lblSSN2.Name = "lblSSN2"
        Me.lblSSN2.Size = New System.Drawing.Size(176, 16)
        Me.lblSSN2.TabIndex = 51
        Me.lblSSN2.Text = "5. Núm. Seg. Soc. Cónyuge"
        '
        'CivilStatusBox
        '
        Me.CivilStatusBox.Controls.Add(Me.rb2)
        Me.CivilStatusBox.Controls.Add(Me.rb1)
        Me.CivilStatusBox.Location = New System.Drawing.Point(378, 123)
        Me.CivilStatusBox.Name = "CivilStatusBox"
        Me.CivilStatusBox.Size = New System.Drawing.Size(152, 40)
        Me.CivilStatusBox.TabIndex = 12
        Me.CivilStatusBox.TabStop = False
        '
        'rb2
        '
        Me.rb2.Location = New System.Drawing.Point(76, 12)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(68, 24)
        Me.rb2.TabIndex = 1
        Me.rb2.Text = "Casado"
        '
        'rb1
        '
        Me.rb1.Location = New System.Drawing.Point(6, 12)
        Me.rb1.Name = "rb1"
        Me.rb1.TabIndex = 0
        Me.rb1.Text = "Soltero"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus.Location = New System.Drawing.Point(360, 105)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(162, 16)
        Me.lblStatus.TabIndex = 50
        Me.lblStatus.Text = "4. Estado Civil"
        '
        'lblCostPen
        '
        Me.lblCostPen.Location = New System.Drawing.Point(537, 49)
        Me.lblCostPen.Name = "lblCostPen"
        Me.lblCostPen.Size = New System.Drawing.Size(128, 37)
        Me.lblCostPen.TabIndex = 52
        Me.lblCostPen.Text = "7. Costo de Pensión o Anualidad"
        Me.lblCostPen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CostPensionAnnuity
        '
        Me.CostPensionAnnuity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CostPensionAnnuity.Location = New System.Drawing.Point(545, 94)
        Me.CostPensionAnnuity.MaxLength = 16
        Me.CostPensionAnnuity.Name = "CostPensionAnnuity"
        Me.CostPensionAnnuity.Size = New System.Drawing.Size(110, 21)
        Me.CostPensionAnnuity.TabIndex = 16
        Me.CostPensionAnnuity.Tag = "W2Data"
        Me.CostPensionAnnuity.Text = ""
        Me.CostPensionAnnuity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblControlNumber
        '
        Me.lblControlNumber.Location = New System.Drawing.Point(551, 169)
        Me.lblControlNumber.Name = "lblControlNumber"
        Me.lblControlNumber.Size = New System.Drawing.Size(112, 16)
        Me.lblControlNumber.TabIndex = 53
        Me.lblControlNumber.Text = "Número Control"
        '
        'ControlNumber
        '
        Me.ControlNumber.BackColor = System.Drawing.SystemColors.Control
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControlNumber.Enabled = False
        Me.ControlNumber.Location = New System.Drawing.Point(545, 193)
        Me.ControlNumber.MaxLength = 9
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.ReadOnly = True
        Me.ControlNumber.Size = New System.Drawing.Size(110, 21)
        Me.ControlNumber.TabIndex = 17
        Me.ControlNumber.Tag = "W2Data"
        Me.ControlNumber.Text = ""
        Me.ControlNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Gold
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(7, 238)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(321, 23)
        Me.lblTitle2.TabIndex = 54
        Me.lblTitle2.Text = "INFORMACIÓN PARA EL DEPARTAMENTO DE HACIENDA"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle3
        '
        Me.lblTitle3.BackColor = System.Drawing.Color.Gold
        Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(349, 238)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle3.Size = New System.Drawing.Size(321, 23)
        Me.lblTitle3.TabIndex = 55
        Me.lblTitle3.Text = "INFORMACIÓN PARA EL SEGURO SOCIAL"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWages
        '
        Me.lblWages.Location = New System.Drawing.Point(19, 272)
        Me.lblWages.Name = "lblWages"
        Me.lblWages.Size = New System.Drawing.Size(133, 16)
        Me.lblWages.TabIndex = 56
        Me.lblWages.Text = "8. Sueldos"
        '
        'Wages
        '
        Me.Wages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Wages.Location = New System.Drawing.Point(19, 303)
        Me.Wages.MaxLength = 16
        Me.Wages.Name = "Wages"
        Me.Wages.Size = New System.Drawing.Size(133, 21)
        Me.Wages.TabIndex = 18
        Me.Wages.Tag = "W2Data"
        Me.Wages.Text = ""
        Me.Wages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ReimbursedExpenses
        '
        Me.ReimbursedExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReimbursedExpenses.Location = New System.Drawing.Point(183, 303)
        Me.ReimbursedExpenses.MaxLength = 16
        Me.ReimbursedExpenses.Name = "ReimbursedExpenses"
        Me.ReimbursedExpenses.Size = New System.Drawing.Size(133, 21)
        Me.ReimbursedExpenses.TabIndex = 23
        Me.ReimbursedExpenses.Tag = "W2Data"
        Me.ReimbursedExpenses.Text = ""
        Me.ReimbursedExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblReimb1
        '
        Me.lblReimb1.Location = New System.Drawing.Point(183, 272)
        Me.lblReimb1.Name = "lblReimb1"
        Me.lblReimb1.Size = New System.Drawing.Size(133, 16)
        Me.lblReimb1.TabIndex = 61
        Me.lblReimb1.Text = "13. Gastos"
        '
        'lblReimb2
        '
        Me.lblReimb2.Location = New System.Drawing.Point(203, 285)
        Me.lblReimb2.Name = "lblReimb2"
        Me.lblReimb2.Size = New System.Drawing.Size(133, 16)
        Me.lblReimb2.TabIndex = 62
        Me.lblReimb2.Text = "Reembolsados"
        '
        'TaxWithheld
        '
        Me.TaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWithheld.Location = New System.Drawing.Point(183, 361)
        Me.TaxWithheld.MaxLength = 16
        Me.TaxWithheld.Name = "TaxWithheld"
        Me.TaxWithheld.Size = New System.Drawing.Size(133, 21)
        Me.TaxWithheld.TabIndex = 24
        Me.TaxWithheld.Tag = "W2Data"
        Me.TaxWithheld.Text = ""
        Me.TaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTaxWith
        '
        Me.lblTaxWith.Location = New System.Drawing.Point(183, 329)
        Me.lblTaxWith.Name = "lblTaxWith"
        Me.lblTaxWith.Size = New System.Drawing.Size(133, 16)
        Me.lblTaxWith.TabIndex = 63
        Me.lblTaxWith.Text = "14. Cont. Retenida"
        '
        'Commissions
        '
        Me.Commissions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Commissions.Location = New System.Drawing.Point(19, 361)
        Me.Commissions.MaxLength = 16
        Me.Commissions.Name = "Commissions"
        Me.Commissions.Size = New System.Drawing.Size(133, 21)
        Me.Commissions.TabIndex = 19
        Me.Commissions.Tag = "W2Data"
        Me.Commissions.Text = ""
        Me.Commissions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblComm
        '
        Me.lblComm.Location = New System.Drawing.Point(19, 329)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(133, 16)
        Me.lblComm.TabIndex = 57
        Me.lblComm.Text = "9. Comisiones"
        '
        'ContCODAPlans
        '
        Me.ContCODAPlans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContCODAPlans.Location = New System.Drawing.Point(184, 474)
        Me.ContCODAPlans.MaxLength = 16
        Me.ContCODAPlans.Name = "ContCODAPlans"
        Me.ContCODAPlans.Size = New System.Drawing.Size(133, 21)
        Me.ContCODAPlans.TabIndex = 26
        Me.ContCODAPlans.Tag = "W2Data"
        Me.ContCODAPlans.Text = ""
        Me.ContCODAPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCODA1
        '
        Me.lblCODA1.Location = New System.Drawing.Point(184, 442)
        Me.lblCODA1.Name = "lblCODA1"
        Me.lblCODA1.Size = New System.Drawing.Size(133, 16)
        Me.lblCODA1.TabIndex = 65
        Me.lblCODA1.Text = "16. Aportaciones a"
        '
        'Tips
        '
        Me.Tips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tips.Location = New System.Drawing.Point(19, 474)
        Me.Tips.MaxLength = 16
        Me.Tips.Name = "Tips"
        Me.Tips.Size = New System.Drawing.Size(133, 21)
        Me.Tips.TabIndex = 21
        Me.Tips.Tag = "W2Data"
        Me.Tips.Text = ""
        Me.Tips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTips
        '
        Me.lblTips.Location = New System.Drawing.Point(19, 442)
        Me.lblTips.Name = "lblTips"
        Me.lblTips.Size = New System.Drawing.Size(133, 16)
        Me.lblTips.TabIndex = 59
        Me.lblTips.Text = "11. Propinas"
        '
        'RetirementFund
        '
        Me.RetirementFund.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RetirementFund.Location = New System.Drawing.Point(184, 418)
        Me.RetirementFund.MaxLength = 16
        Me.RetirementFund.Name = "RetirementFund"
        Me.RetirementFund.Size = New System.Drawing.Size(133, 21)
        Me.RetirementFund.TabIndex = 25
        Me.RetirementFund.Tag = "W2Data"
        Me.RetirementFund.Text = ""
        Me.RetirementFund.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRetire
        '
        Me.lblRetire.Location = New System.Drawing.Point(184, 386)
        Me.lblRetire.Name = "lblRetire"
        Me.lblRetire.Size = New System.Drawing.Size(133, 16)
        Me.lblRetire.TabIndex = 64
        Me.lblRetire.Text = "15. Fondo de Retiro"
        '
        'Allowances
        '
        Me.Allowances.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Allowances.Location = New System.Drawing.Point(19, 418)
        Me.Allowances.MaxLength = 16
        Me.Allowances.Name = "Allowances"
        Me.Allowances.Size = New System.Drawing.Size(133, 21)
        Me.Allowances.TabIndex = 20
        Me.Allowances.Tag = "W2Data"
        Me.Allowances.Text = ""
        Me.Allowances.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAllowances
        '
        Me.lblAllowances.Location = New System.Drawing.Point(19, 386)
        Me.lblAllowances.Name = "lblAllowances"
        Me.lblAllowances.Size = New System.Drawing.Size(133, 16)
        Me.lblAllowances.TabIndex = 58
        Me.lblAllowances.Text = "10. Concesiones"
        '
        'TotalWages
        '
        Me.TotalWages.BackColor = System.Drawing.SystemColors.Control
        Me.TotalWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalWages.Location = New System.Drawing.Point(19, 534)
        Me.TotalWages.Name = "TotalWages"
        Me.TotalWages.ReadOnly = True
        Me.TotalWages.Size = New System.Drawing.Size(133, 21)
        Me.TotalWages.TabIndex = 22
        Me.TotalWages.Tag = ""
        Me.TotalWages.Text = ""
        Me.TotalWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(19, 502)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(153, 16)
        Me.lblTotal.TabIndex = 60
        Me.lblTotal.Text = "12. Total = 8 + 9 + 10 + 11"
        '
        'lblCODA2
        '
        Me.lblCODA2.BackColor = System.Drawing.SystemColors.Control
        Me.lblCODA2.Location = New System.Drawing.Point(203, 456)
        Me.lblCODA2.Name = "lblCODA2"
        Me.lblCODA2.Size = New System.Drawing.Size(133, 16)
        Me.lblCODA2.TabIndex = 66
        Me.lblCODA2.Text = "Planes Cualific."
        '
        'MedTaxWithheld
        '
        Me.MedTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MedTaxWithheld.Location = New System.Drawing.Point(359, 474)
        Me.MedTaxWithheld.MaxLength = 16
        Me.MedTaxWithheld.Name = "MedTaxWithheld"
        Me.MedTaxWithheld.Size = New System.Drawing.Size(133, 21)
        Me.MedTaxWithheld.TabIndex = 30
        Me.MedTaxWithheld.Tag = "W2Data"
        Me.MedTaxWithheld.Text = ""
        Me.MedTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMedTax1
        '
        Me.lblMedTax1.Location = New System.Drawing.Point(359, 442)
        Me.lblMedTax1.Name = "lblMedTax1"
        Me.lblMedTax1.Size = New System.Drawing.Size(133, 16)
        Me.lblMedTax1.TabIndex = 73
        Me.lblMedTax1.Text = "20. Contrib. Medicare"
        '
        'UncMedTaxTips
        '
        Me.UncMedTaxTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UncMedTaxTips.Location = New System.Drawing.Point(519, 418)
        Me.UncMedTaxTips.MaxLength = 16
        Me.UncMedTaxTips.Name = "UncMedTaxTips"
        Me.UncMedTaxTips.Size = New System.Drawing.Size(133, 21)
        Me.UncMedTaxTips.TabIndex = 33
        Me.UncMedTaxTips.Tag = "W2Data"
        Me.UncMedTaxTips.Text = ""
        Me.UncMedTaxTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUncMed1
        '
        Me.lblUncMed1.Location = New System.Drawing.Point(519, 386)
        Me.lblUncMed1.Name = "lblUncMed1"
        Me.lblUncMed1.Size = New System.Drawing.Size(153, 16)
        Me.lblUncMed1.TabIndex = 79
        Me.lblUncMed1.Text = "23. Contrib. Medicare no"
        '
        'MedWagesTips
        '
        Me.MedWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MedWagesTips.Location = New System.Drawing.Point(359, 418)
        Me.MedWagesTips.MaxLength = 16
        Me.MedWagesTips.Name = "MedWagesTips"
        Me.MedWagesTips.Size = New System.Drawing.Size(133, 21)
        Me.MedWagesTips.TabIndex = 29
        Me.MedWagesTips.Tag = "W2Data"
        Me.MedWagesTips.Text = ""
        Me.MedWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMedWages1
        '
        Me.lblMedWages1.Location = New System.Drawing.Point(359, 386)
        Me.lblMedWages1.Name = "lblMedWages1"
        Me.lblMedWages1.Size = New System.Drawing.Size(133, 16)
        Me.lblMedWages1.TabIndex = 71
        Me.lblMedWages1.Text = "19. Total Sueldos"
        '
        'UncSocSecTaxTips
        '
        Me.UncSocSecTaxTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UncSocSecTaxTips.Location = New System.Drawing.Point(519, 361)
        Me.UncSocSecTaxTips.MaxLength = 16
        Me.UncSocSecTaxTips.Name = "UncSocSecTaxTips"
        Me.UncSocSecTaxTips.Size = New System.Drawing.Size(133, 21)
        Me.UncSocSecTaxTips.TabIndex = 32
        Me.UncSocSecTaxTips.Tag = "W2Data"
        Me.UncSocSecTaxTips.Text = ""
        Me.UncSocSecTaxTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUncSoc1
        '
        Me.lblUncSoc1.Location = New System.Drawing.Point(519, 329)
        Me.lblUncSoc1.Name = "lblUncSoc1"
        Me.lblUncSoc1.Size = New System.Drawing.Size(153, 16)
        Me.lblUncSoc1.TabIndex = 77
        Me.lblUncSoc1.Text = "22. Seguro Social no"
        '
        'SocSecTaxWithheld
        '
        Me.SocSecTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocSecTaxWithheld.Location = New System.Drawing.Point(359, 361)
        Me.SocSecTaxWithheld.MaxLength = 16
        Me.SocSecTaxWithheld.Name = "SocSecTaxWithheld"
        Me.SocSecTaxWithheld.Size = New System.Drawing.Size(133, 21)
        Me.SocSecTaxWithheld.TabIndex = 28
        Me.SocSecTaxWithheld.Tag = "W2Data"
        Me.SocSecTaxWithheld.Text = ""
        Me.SocSecTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSocTaxWith1
        '
        Me.lblSocTaxWith1.Location = New System.Drawing.Point(359, 329)
        Me.lblSocTaxWith1.Name = "lblSocTaxWith1"
        Me.lblSocTaxWith1.Size = New System.Drawing.Size(133, 16)
        Me.lblSocTaxWith1.TabIndex = 69
        Me.lblSocTaxWith1.Text = "18. Seguro Social"
        '
        'lblSocTips2
        '
        Me.lblSocTips2.Location = New System.Drawing.Point(540, 286)
        Me.lblSocTips2.Name = "lblSocTips2"
        Me.lblSocTips2.Size = New System.Drawing.Size(133, 16)
        Me.lblSocTips2.TabIndex = 76
        Me.lblSocTips2.Text = "Seguro Social"
        '
        'SocSecTips
        '
        Me.SocSecTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocSecTips.Location = New System.Drawing.Point(519, 303)
        Me.SocSecTips.MaxLength = 16
        Me.SocSecTips.Name = "SocSecTips"
        Me.SocSecTips.Size = New System.Drawing.Size(133, 21)
        Me.SocSecTips.TabIndex = 31
        Me.SocSecTips.Tag = "W2Data"
        Me.SocSecTips.Text = ""
        Me.SocSecTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSocTips1
        '
        Me.lblSocTips1.Location = New System.Drawing.Point(519, 272)
        Me.lblSocTips1.Name = "lblSocTips1"
        Me.lblSocTips1.Size = New System.Drawing.Size(133, 16)
        Me.lblSocTips1.TabIndex = 75
        Me.lblSocTips1.Text = "21. Propinas"
        '
        'SocSecWages
        '
        Me.SocSecWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SocSecWages.Location = New System.Drawing.Point(359, 303)
        Me.SocSecWages.MaxLength = 16
        Me.SocSecWages.Name = "SocSecWages"
        Me.SocSecWages.Size = New System.Drawing.Size(133, 21)
        Me.SocSecWages.TabIndex = 27
        Me.SocSecWages.Tag = "W2Data"
        Me.SocSecWages.Text = ""
        Me.SocSecWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSocWages1
        '
        Me.lblSocWages1.Location = New System.Drawing.Point(359, 272)
        Me.lblSocWages1.Name = "lblSocWages1"
        Me.lblSocWages1.Size = New System.Drawing.Size(133, 16)
        Me.lblSocWages1.TabIndex = 67
        Me.lblSocWages1.Text = "17. Total Sueldos"
        '
        'lblSocWages2
        '
        Me.lblSocWages2.Location = New System.Drawing.Point(382, 286)
        Me.lblSocWages2.Name = "lblSocWages2"
        Me.lblSocWages2.Size = New System.Drawing.Size(133, 16)
        Me.lblSocWages2.TabIndex = 68
        Me.lblSocWages2.Text = "Seguro Social"
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Gold
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(439, 571)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(41, 32)
        Me.cmdNext.TabIndex = 37
        Me.cmdNext.Text = ">"
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRecordNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRecordNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.Location = New System.Drawing.Point(256, 571)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.Size = New System.Drawing.Size(184, 32)
        Me.lblRecordNumber.TabIndex = 36
        Me.lblRecordNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPrev
        '
        Me.cmdPrev.BackColor = System.Drawing.Color.Gold
        Me.cmdPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(216, 571)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(41, 32)
        Me.cmdPrev.TabIndex = 35
        Me.cmdPrev.Text = "<"
        '
        'cmdLast
        '
        Me.cmdLast.BackColor = System.Drawing.Color.Gold
        Me.cmdLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLast.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(479, 571)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(41, 32)
        Me.cmdLast.TabIndex = 38
        Me.cmdLast.Text = "> |"
        '
        'cmdFirst
        '
        Me.cmdFirst.BackColor = System.Drawing.Color.Gold
        Me.cmdFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFirst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(176, 571)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(41, 32)
        Me.cmdFirst.TabIndex = 34
        Me.cmdFirst.Text = "| <"
        '
        'F499R2W2ID
        '
        Me.F499R2W2ID.BackColor = System.Drawing.Color.SpringGreen
        Me.F499R2W2ID.Location = New System.Drawing.Point(592, 576)
        Me.F499R2W2ID.Name = "F499R2W2ID"
        Me.F499R2W2ID.ReadOnly = True
        Me.F499R2W2ID.Size = New System.Drawing.Size(80, 21)
        Me.F499R2W2ID.TabIndex = 86
        Me.F499R2W2ID.TabStop = False
        Me.F499R2W2ID.Tag = "PrimaryKey"
        Me.F499R2W2ID.Text = ""
        Me.F499R2W2ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocialSecurityNo
        '
        Me.SocialSecurityNo.BackColor = System.Drawing.Color.SpringGreen
        Me.SocialSecurityNo.Location = New System.Drawing.Point(592, 552)
        Me.SocialSecurityNo.Name = "SocialSecurityNo"
        Me.SocialSecurityNo.ReadOnly = True
        Me.SocialSecurityNo.Size = New System.Drawing.Size(80, 21)
        Me.SocialSecurityNo.TabIndex = 85
        Me.SocialSecurityNo.TabStop = False
        Me.SocialSecurityNo.Tag = "W2Data"
        Me.SocialSecurityNo.Text = ""
        Me.SocialSecurityNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SpouseSocSecNo
        '
        Me.SpouseSocSecNo.BackColor = System.Drawing.Color.SpringGreen
        Me.SpouseSocSecNo.Location = New System.Drawing.Point(592, 528)
        Me.SpouseSocSecNo.Name = "SpouseSocSecNo"
        Me.SpouseSocSecNo.ReadOnly = True
        Me.SpouseSocSecNo.Size = New System.Drawing.Size(80, 21)
        Me.SpouseSocSecNo.TabIndex = 84
        Me.SpouseSocSecNo.TabStop = False
        Me.SpouseSocSecNo.Tag = "W2Data"
        Me.SpouseSocSecNo.Text = ""
        Me.SpouseSocSecNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CivilStatus
        '
        Me.CivilStatus.BackColor = System.Drawing.Color.SpringGreen
        Me.CivilStatus.Location = New System.Drawing.Point(592, 504)
        Me.CivilStatus.Name = "CivilStatus"
        Me.CivilStatus.ReadOnly = True
        Me.CivilStatus.Size = New System.Drawing.Size(80, 21)
        Me.CivilStatus.TabIndex = 83
        Me.CivilStatus.TabStop = False
        Me.CivilStatus.Tag = "W2Data"
        Me.CivilStatus.Text = ""
        Me.CivilStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(121, 571)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(136, 32)
        Me.cmdSave.TabIndex = 39
        Me.cmdSave.Text = "Almacenar"
        Me.cmdSave.Visible = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(439, 571)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
        Me.cmdCancel.TabIndex = 40
        Me.cmdCancel.Text = "Cancelar"
        Me.cmdCancel.Visible = False
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
        Me.EFiled.Location = New System.Drawing.Point(592, 480)
        Me.EFiled.Name = "EFiled"
        Me.EFiled.ReadOnly = True
        Me.EFiled.Size = New System.Drawing.Size(80, 21)
        Me.EFiled.TabIndex = 82
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "W2Data"
        Me.EFiled.Text = ""
        Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSocTaxWith2
        '
        Me.lblSocTaxWith2.Location = New System.Drawing.Point(380, 344)
        Me.lblSocTaxWith2.Name = "lblSocTaxWith2"
        Me.lblSocTaxWith2.Size = New System.Drawing.Size(133, 16)
        Me.lblSocTaxWith2.TabIndex = 70
        Me.lblSocTaxWith2.Text = "Retenido"
        '
        'lblUncSoc2
        '
        Me.lblUncSoc2.Location = New System.Drawing.Point(539, 344)
        Me.lblUncSoc2.Name = "lblUncSoc2"
        Me.lblUncSoc2.Size = New System.Drawing.Size(133, 16)
        Me.lblUncSoc2.TabIndex = 78
        Me.lblUncSoc2.Text = "Retenido en propinas"
        '
        'lblUncMed2
        '
        Me.lblUncMed2.Location = New System.Drawing.Point(540, 400)
        Me.lblUncMed2.Name = "lblUncMed2"
        Me.lblUncMed2.Size = New System.Drawing.Size(133, 16)
        Me.lblUncMed2.TabIndex = 80
        Me.lblUncMed2.Text = "Retenida en propinas"
        '
        'lblMedWages2
        '
        Me.lblMedWages2.Location = New System.Drawing.Point(379, 400)
        Me.lblMedWages2.Name = "lblMedWages2"
        Me.lblMedWages2.Size = New System.Drawing.Size(133, 16)
        Me.lblMedWages2.TabIndex = 72
        Me.lblMedWages2.Text = "y Pro Medicare"
        '
        'lblMedTax2
        '
        Me.lblMedTax2.Location = New System.Drawing.Point(380, 456)
        Me.lblMedTax2.Name = "lblMedTax2"
        Me.lblMedTax2.Size = New System.Drawing.Size(133, 16)
        Me.lblMedTax2.TabIndex = 74
        Me.lblMedTax2.Text = "Retenida"
        '
        'EntityID
        '
        Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
        Me.EntityID.Location = New System.Drawing.Point(592, 456)
        Me.EntityID.Name = "EntityID"
        Me.EntityID.ReadOnly = True
        Me.EntityID.Size = New System.Drawing.Size(80, 21)
        Me.EntityID.TabIndex = 81
        Me.EntityID.TabStop = False
        Me.EntityID.Tag = "W2Data"
        Me.EntityID.Text = ""
        Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CEGToolTip
        '
        Me.CEGToolTip.ShowAlways = True
        '
        'TaxWithAnswer
        '
        Me.TaxWithAnswer.BackColor = System.Drawing.Color.SpringGreen
        Me.TaxWithAnswer.Location = New System.Drawing.Point(504, 488)
        Me.TaxWithAnswer.Name = "TaxWithAnswer"
        Me.TaxWithAnswer.ReadOnly = True
        Me.TaxWithAnswer.Size = New System.Drawing.Size(80, 21)
        Me.TaxWithAnswer.TabIndex = 87
        Me.TaxWithAnswer.TabStop = False
        Me.TaxWithAnswer.Tag = "W2Data"
        Me.TaxWithAnswer.Text = ""
        Me.TaxWithAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SocSecTaxWithAnswer
        '
        Me.SocSecTaxWithAnswer.BackColor = System.Drawing.Color.SpringGreen
        Me.SocSecTaxWithAnswer.Location = New System.Drawing.Point(504, 456)
        Me.SocSecTaxWithAnswer.Name = "SocSecTaxWithAnswer"
        Me.SocSecTaxWithAnswer.ReadOnly = True
        Me.SocSecTaxWithAnswer.Size = New System.Drawing.Size(80, 21)
        Me.SocSecTaxWithAnswer.TabIndex = 88
        Me.SocSecTaxWithAnswer.TabStop = False
        Me.SocSecTaxWithAnswer.Tag = "W2Data"
        Me.SocSecTaxWithAnswer.Text = ""
        Me.SocSecTaxWithAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm499R2W2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(680, 611)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.SocSecTaxWithAnswer)
        Me.Controls.Add(Me.TaxWithAnswer)
        Me.Controls.Add(Me.EntityID)
        Me.Controls.Add(Me.EFiled)
        Me.Controls.Add(Me.CivilStatus)
        Me.Controls.Add(Me.SpouseSocSecNo)
        Me.Controls.Add(Me.SocialSecurityNo)
        Me.Controls.Add(Me.F499R2W2ID)
        Me.Controls.Add(Me.MedTaxWithheld)
        Me.Controls.Add(Me.UncMedTaxTips)
        Me.Controls.Add(Me.MedWagesTips)
        Me.Controls.Add(Me.UncSocSecTaxTips)
        Me.Controls.Add(Me.SocSecTaxWithheld)
        Me.Controls.Add(Me.SocSecTips)
        Me.Controls.Add(Me.SocSecWages)
        Me.Controls.Add(Me.TotalWages)
        Me.Controls.Add(Me.ContCODAPlans)
        Me.Controls.Add(Me.Tips)
        Me.Controls.Add(Me.RetirementFund)
        Me.Controls.Add(Me.Allowances)
        Me.Controls.Add(Me.TaxWithheld)
        Me.Controls.Add(Me.Commissions)
        Me.Controls.Add(Me.ReimbursedExpenses)
        Me.Controls.Add(Me.Wages)
        Me.Controls.Add(Me.ControlNumber)
        Me.Controls.Add(Me.CostPensionAnnuity)
        Me.Controls.Add(Me.SocCony3)
        Me.Controls.Add(Me.SocCony2)
        Me.Controls.Add(Me.SocCony1)
        Me.Controls.Add(Me.SocCont3)
        Me.Controls.Add(Me.SocCont2)
        Me.Controls.Add(Me.SocCont1)
        Me.Controls.Add(Me.ZipCode)
        Me.Controls.Add(Me.ZipCodeExt)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Address2)
        Me.Controls.Add(Me.Address1)
        Me.Controls.Add(Me.Surname)
        Me.Controls.Add(Me.MiddleName)
        Me.Controls.Add(Me.FirstName)
        Me.Controls.Add(Me.lblMedTax2)
        Me.Controls.Add(Me.lblMedWages2)
        Me.Controls.Add(Me.lblUncMed2)
        Me.Controls.Add(Me.lblUncSoc2)
        Me.Controls.Add(Me.lblSocTaxWith2)
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.lblRecordNumber)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.lblSocWages2)
        Me.Controls.Add(Me.lblMedTax1)
        Me.Controls.Add(Me.lblUncMed1)
        Me.Controls.Add(Me.lblMedWages1)
        Me.Controls.Add(Me.lblUncSoc1)
        Me.Controls.Add(Me.lblSocTaxWith1)
        Me.Controls.Add(Me.lblSocTips2)
        Me.Controls.Add(Me.lblSocTips1)
        Me.Controls.Add(Me.lblSocWages1)
        Me.Controls.Add(Me.lblCODA2)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblCODA1)
        Me.Controls.Add(Me.lblTips)
        Me.Controls.Add(Me.lblRetire)
        Me.Controls.Add(Me.lblAllowances)
        Me.Controls.Add(Me.lblTaxWith)
        Me.Controls.Add(Me.lblComm)
        Me.Controls.Add(Me.lblReimb2)
        Me.Controls.Add(Me.lblReimb1)
        Me.Controls.Add(Me.lblWages)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblControlNumber)
        Me.Controls.Add(Me.lblCostPen)
        Me.Controls.Add(Me.CivilStatusBox)
        Me.Controls.Add(Me.lblSSN2)
        Me.Controls.Add(Me.lblSSN1)
        Me.Controls.Add(Me.lblZipCode)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblMunicipality)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.lblInitial)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF49R2W2_SPA
        Me.MinimizeBox = False
        Me.Name = "frm499R2W2"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulario 499R-2/W-2PR COMPROBANTE DE RETENCIÓN"
        Me.CivilStatusBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
