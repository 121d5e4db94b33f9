Imports System.Resources

Partial Public Class frm499R2cW2c
       Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

       'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
       'Puede modificarse utilizando el Diseñador de Windows Forms. 
       'No lo modifique con el editor de código.
       <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
           Me.components = New System.ComponentModel.Container
           Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm499R2cW2c))
           Me.MenuF49R2W2_SPA = New System.Windows.Forms.MainMenu
           Me.Menu_Archivo = New System.Windows.Forms.MenuItem
           Me.Menu_Cerrar = New System.Windows.Forms.MenuItem
           Me.Menu_Imprimir = New System.Windows.Forms.MenuItem
           Me.SpecificW2 = New System.Windows.Forms.MenuItem
           Me.AllW2 = New System.Windows.Forms.MenuItem
           Me.EmpCopyW2 = New System.Windows.Forms.MenuItem
           Me.SocSecCopyW2 = New System.Windows.Forms.MenuItem
           Me.DHCopy = New System.Windows.Forms.MenuItem
           Me.Menu_Utilidades = New System.Windows.Forms.MenuItem
           Me.Menu_Deshacer = New System.Windows.Forms.MenuItem
           Me.Menu_Calculadora = New System.Windows.Forms.MenuItem
           Me.CEGError = New System.Windows.Forms.ErrorProvider
           Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
           Me.lblYear = New System.Windows.Forms.Label
           Me.PayYearCorr = New System.Windows.Forms.TextBox
           Me.OperationCloseDateCorrTMP = New System.Windows.Forms.TextBox
           Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
           Me.lblEmployeeID = New System.Windows.Forms.Label
           Me.SocialSecurityNoCorr = New System.Windows.Forms.TextBox
           Me.lblEmployerID = New System.Windows.Forms.Label
           Me.CompanyIDNumber = New System.Windows.Forms.TextBox
           Me.SurnameCorr = New System.Windows.Forms.TextBox
           Me.lblLastName = New System.Windows.Forms.Label
           Me.MiddleNameCorr = New System.Windows.Forms.TextBox
           Me.lblInitial = New System.Windows.Forms.Label
           Me.lblName = New System.Windows.Forms.Label
           Me.FirstNameCorr = New System.Windows.Forms.TextBox
           Me.lkbDate = New System.Windows.Forms.LinkLabel
           Me.lblPostalAddress = New System.Windows.Forms.Label
           Me.Address2Corr = New System.Windows.Forms.TextBox
           Me.Address1Corr = New System.Windows.Forms.TextBox
           Me.ZipCodeCorr = New System.Windows.Forms.TextBox
           Me.ZipCodeExtCorr = New System.Windows.Forms.TextBox
           Me.lblZipCode = New System.Windows.Forms.Label
           Me.StateCorr = New System.Windows.Forms.TextBox
           Me.lblState = New System.Windows.Forms.Label
           Me.CityCorr = New System.Windows.Forms.TextBox
           Me.lblMunicipality = New System.Windows.Forms.Label
           Me.lblCompanyName = New System.Windows.Forms.Label
           Me.CompanyName = New System.Windows.Forms.TextBox
           Me.CompanyZipCode = New System.Windows.Forms.TextBox
           Me.CompanyZipCodeExt = New System.Windows.Forms.TextBox
           Me.lblCompanyZipCode = New System.Windows.Forms.Label
           Me.CompanyState = New System.Windows.Forms.TextBox
           Me.lblCompanyState = New System.Windows.Forms.Label
           Me.CompanyCity = New System.Windows.Forms.TextBox
           Me.lblCompanyCity = New System.Windows.Forms.Label
           Me.CompanyAddress2 = New System.Windows.Forms.TextBox
           Me.CompanyAddress1 = New System.Windows.Forms.TextBox
           Me.lblCompanyTelephone = New System.Windows.Forms.Label
           Me.CompanyPhone = New System.Windows.Forms.TextBox
           Me.lblTitle2 = New System.Windows.Forms.Label
           Me.lblSocSecIncorr = New System.Windows.Forms.Label
           Me.SocialSecurityNo1 = New System.Windows.Forms.TextBox
           Me.lblIncorrEmployeeName = New System.Windows.Forms.Label
           Me.CompleteName1 = New System.Windows.Forms.TextBox
           Me.lblTitle3 = New System.Windows.Forms.Label
           Me.lblTitle4 = New System.Windows.Forms.Label
           Me.lblTitle5 = New System.Windows.Forms.Label
           Me.lblTitle6 = New System.Windows.Forms.Label
           Me.lblLine7 = New System.Windows.Forms.Label
           Me.lblLine10 = New System.Windows.Forms.Label
           Me.lblLine9 = New System.Windows.Forms.Label
           Me.lblLine13 = New System.Windows.Forms.Label
           Me.lblLine8 = New System.Windows.Forms.Label
           Me.lblLine11 = New System.Windows.Forms.Label
           Me.lblLine12 = New System.Windows.Forms.Label
           Me.CostPensionAnnuity1 = New System.Windows.Forms.TextBox
           Me.Wages1 = New System.Windows.Forms.TextBox
           Me.Commissions1 = New System.Windows.Forms.TextBox
           Me.Allowances1 = New System.Windows.Forms.TextBox
           Me.Tips1 = New System.Windows.Forms.TextBox
           Me.TotalWages1 = New System.Windows.Forms.TextBox
           Me.ReimbursedExpenses1 = New System.Windows.Forms.TextBox
           Me.CostPensionAnnuityCorr = New System.Windows.Forms.TextBox
           Me.WagesCorr = New System.Windows.Forms.TextBox
           Me.CommissionsCorr = New System.Windows.Forms.TextBox
           Me.AllowancesCorr = New System.Windows.Forms.TextBox
           Me.TipsCorr = New System.Windows.Forms.TextBox
           Me.TotalWagesCorr = New System.Windows.Forms.TextBox
           Me.ReimbursedExpensesCorr = New System.Windows.Forms.TextBox
           Me.CostPensionAnnuityDiff = New System.Windows.Forms.TextBox
           Me.WagesDiff = New System.Windows.Forms.TextBox
           Me.CommissionsDiff = New System.Windows.Forms.TextBox
           Me.AllowancesDiff = New System.Windows.Forms.TextBox
           Me.TipsDiff = New System.Windows.Forms.TextBox
           Me.TotalWagesDiff = New System.Windows.Forms.TextBox
           Me.ReimbursedExpensesDiff = New System.Windows.Forms.TextBox
           Me.lblLine14 = New System.Windows.Forms.Label
           Me.TaxWithheld1 = New System.Windows.Forms.TextBox
           Me.TaxWithheldCorr = New System.Windows.Forms.TextBox
           Me.TaxWithheldDiff = New System.Windows.Forms.TextBox
           Me.lblLine15 = New System.Windows.Forms.Label
           Me.RetirementFund1 = New System.Windows.Forms.TextBox
           Me.RetirementFundCorr = New System.Windows.Forms.TextBox
           Me.RetirementFundDiff = New System.Windows.Forms.TextBox
           Me.lblLine16a = New System.Windows.Forms.Label
           Me.lblLine16b = New System.Windows.Forms.Label
           Me.ContCODAPlans1 = New System.Windows.Forms.TextBox
           Me.ContCODAPlansCorr = New System.Windows.Forms.TextBox
           Me.ContCODAPlansDiff = New System.Windows.Forms.TextBox
           Me.lblLine17 = New System.Windows.Forms.Label
           Me.SocSecWages1 = New System.Windows.Forms.TextBox
           Me.SocSecWagesCorr = New System.Windows.Forms.TextBox
           Me.SocSecWagesDiff = New System.Windows.Forms.TextBox
           Me.lblLine18 = New System.Windows.Forms.Label
           Me.SocSecTaxWithheld1 = New System.Windows.Forms.TextBox
           Me.SocSecTaxWithheldCorr = New System.Windows.Forms.TextBox
           Me.SocSecTaxWithheldDiff = New System.Windows.Forms.TextBox
           Me.lblLine19a = New System.Windows.Forms.Label
           Me.lblLine19b = New System.Windows.Forms.Label
           Me.MedWagesTips1 = New System.Windows.Forms.TextBox
           Me.MedWagesTipsCorr = New System.Windows.Forms.TextBox
           Me.MedWagesTipsDiff = New System.Windows.Forms.TextBox
           Me.lblLine20 = New System.Windows.Forms.Label
           Me.MedTaxWithheld1 = New System.Windows.Forms.TextBox
           Me.MedTaxWithheldCorr = New System.Windows.Forms.TextBox
           Me.MedTaxWithheldDiff = New System.Windows.Forms.TextBox
           Me.lblLine21 = New System.Windows.Forms.Label
           Me.SocSecTips1 = New System.Windows.Forms.TextBox
           Me.SocSecTipsCorr = New System.Windows.Forms.TextBox
           Me.SocSecTipsDiff = New System.Windows.Forms.TextBox
           Me.lblLine22a = New System.Windows.Forms.Label
           Me.lblLine22b = New System.Windows.Forms.Label
           Me.UncSocSecTaxTips1 = New System.Windows.Forms.TextBox
           Me.UncSocSecTaxTipsFlag = New System.Windows.Forms.CheckBox
           Me.UncSocSecTaxTipsCorr = New System.Windows.Forms.TextBox
           Me.UncSocSecTaxTipsDiff = New System.Windows.Forms.TextBox
           Me.lblLine23a = New System.Windows.Forms.Label
           Me.lblLine23b = New System.Windows.Forms.Label
           Me.UncMedTaxTips1 = New System.Windows.Forms.TextBox
           Me.UncMedTaxTipsFlag = New System.Windows.Forms.CheckBox
           Me.UncMedTaxTipsCorr = New System.Windows.Forms.TextBox
           Me.UncMedTaxTipsDiff = New System.Windows.Forms.TextBox
           Me.lblReasons = New System.Windows.Forms.Label
           Me.ReasonsChange = New System.Windows.Forms.TextBox
           Me.lblControlNumber = New System.Windows.Forms.Label
           Me.ControlNumberCorr = New System.Windows.Forms.TextBox
           Me.lblOriginalNumControl = New System.Windows.Forms.Label
           Me.ControlNumber = New System.Windows.Forms.TextBox
           Me.cmdCancel = New System.Windows.Forms.Button
           Me.cmdSave = New System.Windows.Forms.Button
           Me.lblTitle1 = New System.Windows.Forms.Label
           Me.EFiled = New System.Windows.Forms.TextBox
           Me.EntityID = New System.Windows.Forms.TextBox
           Me.UncMedTaxTips = New System.Windows.Forms.TextBox
           Me.UncSocSecTaxTips = New System.Windows.Forms.TextBox
           Me.SocSecTips = New System.Windows.Forms.TextBox
           Me.MedTaxWithheld = New System.Windows.Forms.TextBox
           Me.MedWagesTips = New System.Windows.Forms.TextBox
           Me.SocSecTaxWithheld = New System.Windows.Forms.TextBox
           Me.SocSecWages = New System.Windows.Forms.TextBox
           Me.ContCODAPlans = New System.Windows.Forms.TextBox
           Me.RetirementFund = New System.Windows.Forms.TextBox
           Me.TaxWithheld = New System.Windows.Forms.TextBox
           Me.ReimbursedExpenses = New System.Windows.Forms.TextBox
           Me.Tips = New System.Windows.Forms.TextBox
           Me.Allowances = New System.Windows.Forms.TextBox
           Me.Commissions = New System.Windows.Forms.TextBox
           Me.Wages = New System.Windows.Forms.TextBox
           Me.CostPensionAnnuity = New System.Windows.Forms.TextBox
           Me.SocialSecurityNo = New System.Windows.Forms.TextBox
           Me.CompleteName = New System.Windows.Forms.TextBox
           Me.TotalWages = New System.Windows.Forms.TextBox
           Me.cmdClose = New System.Windows.Forms.Button
           Me.cmdPrint = New System.Windows.Forms.Button
           Me.F499R2cW2cID = New System.Windows.Forms.TextBox
           Me.F499R2cW2cIDCorr = New System.Windows.Forms.TextBox
           Me.SpouseSocSecNo = New System.Windows.Forms.TextBox
           Me.lblSpouse = New System.Windows.Forms.Label
           Me.OperationCloseDateCorr = New System.Windows.Forms.TextBox
           Me.SocSecTipsFlag = New System.Windows.Forms.CheckBox
           Me.MedTaxWithheldFlag = New System.Windows.Forms.CheckBox
           Me.MedWagesTipsFlag = New System.Windows.Forms.CheckBox
           Me.SocSecTaxWithheldFlag = New System.Windows.Forms.CheckBox
           Me.SocSecWagesFlag = New System.Windows.Forms.CheckBox
           Me.ContCODAPlansFlag = New System.Windows.Forms.CheckBox
           Me.RetirementFundFlag = New System.Windows.Forms.CheckBox
           Me.TaxWithheldFlag = New System.Windows.Forms.CheckBox
           Me.ReimbursedExpensesFlag = New System.Windows.Forms.CheckBox
           Me.TipsFlag = New System.Windows.Forms.CheckBox
           Me.AllowancesFlag = New System.Windows.Forms.CheckBox
           Me.CommissionsFlag = New System.Windows.Forms.CheckBox
           Me.WagesFlag = New System.Windows.Forms.CheckBox
           Me.CostPensionAnnuityFlag = New System.Windows.Forms.CheckBox
           Me.NameIncorrFlag = New System.Windows.Forms.CheckBox
           Me.SocSecIncorrFlag = New System.Windows.Forms.CheckBox
           Me.SuspendLayout()
           '
           'MenuF49R2W2_SPA
           '
           Me.MenuF49R2W2_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Archivo, Me.Menu_Imprimir, Me.Menu_Utilidades})
           '
           'Menu_Archivo
           '
           Me.Menu_Archivo.Index = 0
           Me.Menu_Archivo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Cerrar})
           Me.Menu_Archivo.Text = "&Archivo"
           '
           'Menu_Cerrar
           '
           Me.Menu_Cerrar.Index = 0
           Me.Menu_Cerrar.Text = "&Cerrar"
           '
           'Menu_Imprimir
           '
           Me.Menu_Imprimir.Index = 1
           Me.Menu_Imprimir.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.SpecificW2, Me.AllW2, Me.EmpCopyW2, Me.SocSecCopyW2, Me.DHCopy})
           Me.Menu_Imprimir.Text = "&Imprimir"
           '
           'SpecificW2
           '
           Me.SpecificW2.Index = 0
           Me.SpecificW2.Text = "Copia del &Empleado"
           '
           'AllW2
           '
           Me.AllW2.Index = 1
           Me.AllW2.Text = "&Todos 499R-2/W-2PR"
           '
           'EmpCopyW2
           '
           Me.EmpCopyW2.Index = 2
           Me.EmpCopyW2.Text = "Copia del &Patrono"
           '
           'SocSecCopyW2
           '
           Me.SocSecCopyW2.Index = 3
           Me.SocSecCopyW2.Text = "&Copia del Seguro Social"
           '
           'DHCopy
           '
           Me.DHCopy.Index = 4
           Me.DHCopy.Text = "Copia del &Dept. de Hacienda"
           '
           'Menu_Utilidades
           '
           Me.Menu_Utilidades.Index = 2
           Me.Menu_Utilidades.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Deshacer, Me.Menu_Calculadora})
           Me.Menu_Utilidades.Text = "&Utilidades"
           '
           'Menu_Deshacer
           '
           Me.Menu_Deshacer.Index = 0
           Me.Menu_Deshacer.Text = "Deshacer Cambios"
           '
           'Menu_Calculadora
           '
           Me.Menu_Calculadora.Index = 1
           Me.Menu_Calculadora.Text = "Calculadora"
           '
           'CEGError
           '
           Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
           Me.CEGError.ContainerControl = Me
           '
           'CEGToolTip
           '
           Me.CEGToolTip.ShowAlways = True
           '
           'lblYear
           '
           Me.lblYear.Location = New System.Drawing.Point(10, 40)
           Me.lblYear.Name = "lblYear"
           Me.lblYear.Size = New System.Drawing.Size(72, 45)
           Me.lblYear.TabIndex = 1
           Me.lblYear.Text = "1a. Año a Corregirse"
           '
           'PayYearCorr
           '
           Me.PayYearCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.PayYearCorr.Location = New System.Drawing.Point(10, 91)
           Me.PayYearCorr.MaxLength = 4
           Me.PayYearCorr.Name = "PayYearCorr"
           Me.PayYearCorr.Size = New System.Drawing.Size(56, 21)
           Me.PayYearCorr.TabIndex = 4
           Me.PayYearCorr.Tag = "W2Data"
           Me.PayYearCorr.Text = ""
           '
           'OperationCloseDateCorrTMP
           '
           Me.OperationCloseDateCorrTMP.BackColor = System.Drawing.SystemColors.Control
           Me.OperationCloseDateCorrTMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.OperationCloseDateCorrTMP.Location = New System.Drawing.Point(95, 91)
           Me.OperationCloseDateCorrTMP.MaxLength = 10
           Me.OperationCloseDateCorrTMP.Name = "OperationCloseDateCorrTMP"
           Me.OperationCloseDateCorrTMP.ReadOnly = True
           Me.OperationCloseDateCorrTMP.TabIndex = 5
           Me.OperationCloseDateCorrTMP.Tag = ""
           Me.OperationCloseDateCorrTMP.Text = ""
           Me.OperationCloseDateCorrTMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'lblEmployeeID
           '
           Me.lblEmployeeID.Location = New System.Drawing.Point(210, 40)
           Me.lblEmployeeID.Name = "lblEmployeeID"
           Me.lblEmployeeID.Size = New System.Drawing.Size(128, 36)
           Me.lblEmployeeID.TabIndex = 3
           Me.lblEmployeeID.Text = "2a. Num. De Seguro Social Empleado"
           Me.lblEmployeeID.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'SocialSecurityNoCorr
           '
           Me.SocialSecurityNoCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocialSecurityNoCorr.Location = New System.Drawing.Point(215, 91)
           Me.SocialSecurityNoCorr.MaxLength = 9
           Me.SocialSecurityNoCorr.Name = "SocialSecurityNoCorr"
           Me.SocialSecurityNoCorr.Size = New System.Drawing.Size(120, 21)
           Me.SocialSecurityNoCorr.TabIndex = 6
           Me.SocialSecurityNoCorr.Tag = "W2Data"
           Me.SocialSecurityNoCorr.Text = ""
           '
           'lblEmployerID
           '
           Me.lblEmployerID.Location = New System.Drawing.Point(495, 40)
           Me.lblEmployerID.Name = "lblEmployerID"
           Me.lblEmployerID.Size = New System.Drawing.Size(152, 36)
           Me.lblEmployerID.TabIndex = 25
           Me.lblEmployerID.Text = "3. Num. De Identificación Patronal"
           Me.lblEmployerID.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'CompanyIDNumber
           '
           Me.CompanyIDNumber.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyIDNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyIDNumber.Location = New System.Drawing.Point(500, 91)
           Me.CompanyIDNumber.MaxLength = 9
           Me.CompanyIDNumber.Name = "CompanyIDNumber"
           Me.CompanyIDNumber.ReadOnly = True
           Me.CompanyIDNumber.Size = New System.Drawing.Size(130, 21)
           Me.CompanyIDNumber.TabIndex = 27
           Me.CompanyIDNumber.Tag = "EntityData"
           Me.CompanyIDNumber.Text = ""
           '
           'SurnameCorr
           '
           Me.SurnameCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SurnameCorr.Location = New System.Drawing.Point(220, 135)
           Me.SurnameCorr.MaxLength = 20
           Me.SurnameCorr.Name = "SurnameCorr"
           Me.SurnameCorr.Size = New System.Drawing.Size(128, 21)
           Me.SurnameCorr.TabIndex = 13
           Me.SurnameCorr.Tag = "W2Data"
           Me.SurnameCorr.Text = ""
           '
           'lblLastName
           '
           Me.lblLastName.Location = New System.Drawing.Point(220, 115)
           Me.lblLastName.Name = "lblLastName"
           Me.lblLastName.Size = New System.Drawing.Size(118, 20)
           Me.lblLastName.TabIndex = 10
           Me.lblLastName.Text = "Appellido(s)"
           '
           'MiddleNameCorr
           '
           Me.MiddleNameCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MiddleNameCorr.Location = New System.Drawing.Point(160, 135)
           Me.MiddleNameCorr.MaxLength = 1
           Me.MiddleNameCorr.Name = "MiddleNameCorr"
           Me.MiddleNameCorr.Size = New System.Drawing.Size(32, 21)
           Me.MiddleNameCorr.TabIndex = 12
           Me.MiddleNameCorr.Tag = "W2Data"
           Me.MiddleNameCorr.Text = ""
           '
           'lblInitial
           '
           Me.lblInitial.Location = New System.Drawing.Point(160, 115)
           Me.lblInitial.Name = "lblInitial"
           Me.lblInitial.Size = New System.Drawing.Size(46, 20)
           Me.lblInitial.TabIndex = 9
           Me.lblInitial.Text = "Inicial"
           '
           'lblName
           '
           Me.lblName.Location = New System.Drawing.Point(10, 115)
           Me.lblName.Name = "lblName"
           Me.lblName.Size = New System.Drawing.Size(83, 20)
           Me.lblName.TabIndex = 7
           Me.lblName.Text = "4a. Nombre"
           '
           'FirstNameCorr
           '
           Me.FirstNameCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.FirstNameCorr.Location = New System.Drawing.Point(10, 135)
           Me.FirstNameCorr.MaxLength = 15
           Me.FirstNameCorr.Name = "FirstNameCorr"
           Me.FirstNameCorr.Size = New System.Drawing.Size(128, 21)
           Me.FirstNameCorr.TabIndex = 11
           Me.FirstNameCorr.Tag = "W2Data"
           Me.FirstNameCorr.Text = ""
           '
           'lkbDate
           '
           Me.lkbDate.LinkColor = System.Drawing.Color.Brown
           Me.lkbDate.Location = New System.Drawing.Point(90, 40)
           Me.lkbDate.Name = "lkbDate"
           Me.lkbDate.Size = New System.Drawing.Size(115, 39)
           Me.lkbDate.TabIndex = 2
           Me.lkbDate.TabStop = True
           Me.lkbDate.Text = "1b. Fecha Cese de Operaciones"
           Me.lkbDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'lblPostalAddress
           '
           Me.lblPostalAddress.Location = New System.Drawing.Point(10, 170)
           Me.lblPostalAddress.Name = "lblPostalAddress"
           Me.lblPostalAddress.Size = New System.Drawing.Size(215, 20)
           Me.lblPostalAddress.TabIndex = 14
           Me.lblPostalAddress.Text = "4b. Dirección Postal del Empleado"
           '
           'Address2Corr
           '
           Me.Address2Corr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Address2Corr.Location = New System.Drawing.Point(10, 220)
           Me.Address2Corr.MaxLength = 22
           Me.Address2Corr.Name = "Address2Corr"
           Me.Address2Corr.Size = New System.Drawing.Size(328, 21)
           Me.Address2Corr.TabIndex = 16
           Me.Address2Corr.Tag = "W2Data"
           Me.Address2Corr.Text = ""
           '
           'Address1Corr
           '
           Me.Address1Corr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Address1Corr.Location = New System.Drawing.Point(10, 195)
           Me.Address1Corr.MaxLength = 22
           Me.Address1Corr.Name = "Address1Corr"
           Me.Address1Corr.Size = New System.Drawing.Size(328, 21)
           Me.Address1Corr.TabIndex = 15
           Me.Address1Corr.Tag = "W2Data"
           Me.Address1Corr.Text = ""
           '
           'ZipCodeCorr
           '
           Me.ZipCodeCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ZipCodeCorr.Location = New System.Drawing.Point(200, 270)
           Me.ZipCodeCorr.MaxLength = 5
           Me.ZipCodeCorr.Name = "ZipCodeCorr"
           Me.ZipCodeCorr.Size = New System.Drawing.Size(67, 21)
           Me.ZipCodeCorr.TabIndex = 22
           Me.ZipCodeCorr.Tag = "W2Data"
           Me.ZipCodeCorr.Text = ""
           '
           'ZipCodeExtCorr
           '
           Me.ZipCodeExtCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ZipCodeExtCorr.Location = New System.Drawing.Point(275, 270)
           Me.ZipCodeExtCorr.MaxLength = 4
           Me.ZipCodeExtCorr.Name = "ZipCodeExtCorr"
           Me.ZipCodeExtCorr.Size = New System.Drawing.Size(64, 21)
           Me.ZipCodeExtCorr.TabIndex = 23
           Me.ZipCodeExtCorr.Tag = "W2Data"
           Me.ZipCodeExtCorr.Text = ""
           '
           'lblZipCode
           '
           Me.lblZipCode.Location = New System.Drawing.Point(205, 250)
           Me.lblZipCode.Name = "lblZipCode"
           Me.lblZipCode.Size = New System.Drawing.Size(130, 19)
           Me.lblZipCode.TabIndex = 21
           Me.lblZipCode.Text = "Código Postal"
           '
           'StateCorr
           '
           Me.StateCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.StateCorr.Location = New System.Drawing.Point(145, 270)
           Me.StateCorr.MaxLength = 2
           Me.StateCorr.Name = "StateCorr"
           Me.StateCorr.Size = New System.Drawing.Size(38, 21)
           Me.StateCorr.TabIndex = 20
           Me.StateCorr.Tag = "W2Data"
           Me.StateCorr.Text = ""
           Me.StateCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'lblState
           '
           Me.lblState.Location = New System.Drawing.Point(150, 250)
           Me.lblState.Name = "lblState"
           Me.lblState.Size = New System.Drawing.Size(36, 19)
           Me.lblState.TabIndex = 19
           Me.lblState.Text = "País"
           '
           'CityCorr
           '
           Me.CityCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CityCorr.Location = New System.Drawing.Point(10, 270)
           Me.CityCorr.MaxLength = 22
           Me.CityCorr.Name = "CityCorr"
           Me.CityCorr.Size = New System.Drawing.Size(120, 21)
           Me.CityCorr.TabIndex = 18
           Me.CityCorr.Tag = "W2Data"
           Me.CityCorr.Text = ""
           '
           'lblMunicipality
           '
           Me.lblMunicipality.Location = New System.Drawing.Point(10, 250)
           Me.lblMunicipality.Name = "lblMunicipality"
           Me.lblMunicipality.Size = New System.Drawing.Size(115, 19)
           Me.lblMunicipality.TabIndex = 17
           Me.lblMunicipality.Text = "Municipio"
           '
           'lblCompanyName
           '
           Me.lblCompanyName.Location = New System.Drawing.Point(360, 115)
           Me.lblCompanyName.Name = "lblCompanyName"
           Me.lblCompanyName.Size = New System.Drawing.Size(255, 20)
           Me.lblCompanyName.TabIndex = 28
           Me.lblCompanyName.Text = "5a. Nombre y Dirección Postal del Patrono"
           '
           'CompanyName
           '
           Me.CompanyName.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyName.Location = New System.Drawing.Point(360, 140)
           Me.CompanyName.MaxLength = 40
           Me.CompanyName.Name = "CompanyName"
           Me.CompanyName.ReadOnly = True
           Me.CompanyName.Size = New System.Drawing.Size(328, 21)
           Me.CompanyName.TabIndex = 29
           Me.CompanyName.Tag = "EntityData"
           Me.CompanyName.Text = ""
           '
           'CompanyZipCode
           '
           Me.CompanyZipCode.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyZipCode.Location = New System.Drawing.Point(550, 235)
           Me.CompanyZipCode.MaxLength = 5
           Me.CompanyZipCode.Name = "CompanyZipCode"
           Me.CompanyZipCode.ReadOnly = True
           Me.CompanyZipCode.Size = New System.Drawing.Size(67, 21)
           Me.CompanyZipCode.TabIndex = 37
           Me.CompanyZipCode.Tag = "EntityData"
           Me.CompanyZipCode.Text = ""
           '
           'CompanyZipCodeExt
           '
           Me.CompanyZipCodeExt.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyZipCodeExt.Location = New System.Drawing.Point(625, 235)
           Me.CompanyZipCodeExt.MaxLength = 4
           Me.CompanyZipCodeExt.Name = "CompanyZipCodeExt"
           Me.CompanyZipCodeExt.ReadOnly = True
           Me.CompanyZipCodeExt.Size = New System.Drawing.Size(64, 21)
           Me.CompanyZipCodeExt.TabIndex = 38
           Me.CompanyZipCodeExt.Tag = "EntityData"
           Me.CompanyZipCodeExt.Text = ""
           '
           'lblCompanyZipCode
           '
           Me.lblCompanyZipCode.Location = New System.Drawing.Point(555, 215)
           Me.lblCompanyZipCode.Name = "lblCompanyZipCode"
           Me.lblCompanyZipCode.Size = New System.Drawing.Size(130, 19)
           Me.lblCompanyZipCode.TabIndex = 36
           Me.lblCompanyZipCode.Text = "Código Postal"
           '
           'CompanyState
           '
           Me.CompanyState.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyState.Location = New System.Drawing.Point(495, 235)
           Me.CompanyState.MaxLength = 2
           Me.CompanyState.Name = "CompanyState"
           Me.CompanyState.ReadOnly = True
           Me.CompanyState.Size = New System.Drawing.Size(38, 21)
           Me.CompanyState.TabIndex = 35
           Me.CompanyState.Tag = "EntityData"
           Me.CompanyState.Text = ""
           Me.CompanyState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'lblCompanyState
           '
           Me.lblCompanyState.Location = New System.Drawing.Point(500, 215)
           Me.lblCompanyState.Name = "lblCompanyState"
           Me.lblCompanyState.Size = New System.Drawing.Size(36, 19)
           Me.lblCompanyState.TabIndex = 34
           Me.lblCompanyState.Text = "País"
           '
           'CompanyCity
           '
           Me.CompanyCity.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyCity.Location = New System.Drawing.Point(360, 235)
           Me.CompanyCity.MaxLength = 22
           Me.CompanyCity.Name = "CompanyCity"
           Me.CompanyCity.ReadOnly = True
           Me.CompanyCity.Size = New System.Drawing.Size(120, 21)
           Me.CompanyCity.TabIndex = 33
           Me.CompanyCity.Tag = "EntityData"
           Me.CompanyCity.Text = ""
           '
           'lblCompanyCity
           '
           Me.lblCompanyCity.Location = New System.Drawing.Point(360, 215)
           Me.lblCompanyCity.Name = "lblCompanyCity"
           Me.lblCompanyCity.Size = New System.Drawing.Size(115, 19)
           Me.lblCompanyCity.TabIndex = 32
           Me.lblCompanyCity.Text = "Municipio"
           '
           'CompanyAddress2
           '
           Me.CompanyAddress2.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyAddress2.Location = New System.Drawing.Point(360, 190)
           Me.CompanyAddress2.MaxLength = 22
           Me.CompanyAddress2.Name = "CompanyAddress2"
           Me.CompanyAddress2.ReadOnly = True
           Me.CompanyAddress2.Size = New System.Drawing.Size(328, 21)
           Me.CompanyAddress2.TabIndex = 31
           Me.CompanyAddress2.Tag = "EntityData"
           Me.CompanyAddress2.Text = ""
           '
           'CompanyAddress1
           '
           Me.CompanyAddress1.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyAddress1.Location = New System.Drawing.Point(360, 165)
           Me.CompanyAddress1.MaxLength = 22
           Me.CompanyAddress1.Name = "CompanyAddress1"
           Me.CompanyAddress1.ReadOnly = True
           Me.CompanyAddress1.Size = New System.Drawing.Size(328, 21)
           Me.CompanyAddress1.TabIndex = 30
           Me.CompanyAddress1.Tag = "EntityData"
           Me.CompanyAddress1.Text = ""
           '
           'lblCompanyTelephone
           '
           Me.lblCompanyTelephone.Location = New System.Drawing.Point(360, 275)
           Me.lblCompanyTelephone.Name = "lblCompanyTelephone"
           Me.lblCompanyTelephone.Size = New System.Drawing.Size(150, 18)
           Me.lblCompanyTelephone.TabIndex = 39
           Me.lblCompanyTelephone.Text = "5b. Número de Teléfono"
           '
           'CompanyPhone
           '
           Me.CompanyPhone.BackColor = System.Drawing.SystemColors.Control
           Me.CompanyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompanyPhone.Location = New System.Drawing.Point(520, 270)
           Me.CompanyPhone.MaxLength = 10
           Me.CompanyPhone.Name = "CompanyPhone"
           Me.CompanyPhone.ReadOnly = True
           Me.CompanyPhone.Size = New System.Drawing.Size(120, 21)
           Me.CompanyPhone.TabIndex = 40
           Me.CompanyPhone.Tag = "EntityData"
           Me.CompanyPhone.Text = ""
           '
           'lblTitle2
           '
           Me.lblTitle2.BackColor = System.Drawing.Color.Gold
           Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle2.Location = New System.Drawing.Point(10, 300)
           Me.lblTitle2.Name = "lblTitle2"
           Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle2.Size = New System.Drawing.Size(695, 37)
           Me.lblTitle2.TabIndex = 41
           Me.lblTitle2.Text = "COMPLETE LINEA 6a ó 6b SOLAMENTE SI LA INFORMACIÓN ORIGINAL ESTABA INCORRECTA. AN" & _
           "OTE NÚMERO Y NOMBRE INCORRECTOS."
           Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'lblSocSecIncorr
           '
           Me.lblSocSecIncorr.Location = New System.Drawing.Point(10, 345)
           Me.lblSocSecIncorr.Name = "lblSocSecIncorr"
           Me.lblSocSecIncorr.Size = New System.Drawing.Size(215, 18)
           Me.lblSocSecIncorr.TabIndex = 42
           Me.lblSocSecIncorr.Text = "6a. Num. Seg. Soc. (INCORRECTO)"
           '
           'SocialSecurityNo1
           '
           Me.SocialSecurityNo1.BackColor = System.Drawing.SystemColors.Control
           Me.SocialSecurityNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocialSecurityNo1.Location = New System.Drawing.Point(10, 365)
           Me.SocialSecurityNo1.MaxLength = 9
           Me.SocialSecurityNo1.Name = "SocialSecurityNo1"
           Me.SocialSecurityNo1.ReadOnly = True
           Me.SocialSecurityNo1.Size = New System.Drawing.Size(165, 21)
           Me.SocialSecurityNo1.TabIndex = 43
           Me.SocialSecurityNo1.Tag = ""
           Me.SocialSecurityNo1.Text = ""
           '
           'lblIncorrEmployeeName
           '
           Me.lblIncorrEmployeeName.Location = New System.Drawing.Point(350, 345)
           Me.lblIncorrEmployeeName.Name = "lblIncorrEmployeeName"
           Me.lblIncorrEmployeeName.Size = New System.Drawing.Size(255, 18)
           Me.lblIncorrEmployeeName.TabIndex = 45
           Me.lblIncorrEmployeeName.Text = "6b. Nombre del Empleado (INCORRECTO)"
           '
           'CompleteName1
           '
           Me.CompleteName1.BackColor = System.Drawing.SystemColors.Control
           Me.CompleteName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompleteName1.Location = New System.Drawing.Point(350, 365)
           Me.CompleteName1.MaxLength = 40
           Me.CompleteName1.Name = "CompleteName1"
           Me.CompleteName1.ReadOnly = True
           Me.CompleteName1.Size = New System.Drawing.Size(328, 21)
           Me.CompleteName1.TabIndex = 47
           Me.CompleteName1.Tag = ""
           Me.CompleteName1.Text = ""
           '
           'lblTitle3
           '
           Me.lblTitle3.BackColor = System.Drawing.Color.Gold
           Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle3.Location = New System.Drawing.Point(10, 390)
           Me.lblTitle3.Name = "lblTitle3"
           Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle3.Size = New System.Drawing.Size(186, 45)
           Me.lblTitle3.TabIndex = 49
           Me.lblTitle3.Text = "Línea"
           Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'lblTitle4
           '
           Me.lblTitle4.BackColor = System.Drawing.Color.Gold
           Me.lblTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle4.Location = New System.Drawing.Point(200, 390)
           Me.lblTitle4.Name = "lblTitle4"
           Me.lblTitle4.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle4.Size = New System.Drawing.Size(160, 45)
           Me.lblTitle4.TabIndex = 50
           Me.lblTitle4.Text = "a) Según se Informó Originalmente"
           Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'lblTitle5
           '
           Me.lblTitle5.BackColor = System.Drawing.Color.Gold
           Me.lblTitle5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle5.Location = New System.Drawing.Point(365, 390)
           Me.lblTitle5.Name = "lblTitle5"
           Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle5.Size = New System.Drawing.Size(170, 45)
           Me.lblTitle5.TabIndex = 52
           Me.lblTitle5.Text = "b) Información Correcta"
           Me.lblTitle5.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'lblTitle6
           '
           Me.lblTitle6.BackColor = System.Drawing.Color.Gold
           Me.lblTitle6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle6.Location = New System.Drawing.Point(540, 390)
           Me.lblTitle6.Name = "lblTitle6"
           Me.lblTitle6.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle6.Size = New System.Drawing.Size(165, 45)
           Me.lblTitle6.TabIndex = 53
           Me.lblTitle6.Text = "c) Aumento (Reducción) (Diferencia entre a y b)"
           Me.lblTitle6.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'lblLine7
           '
           Me.lblLine7.Location = New System.Drawing.Point(10, 445)
           Me.lblLine7.Name = "lblLine7"
           Me.lblLine7.Size = New System.Drawing.Size(190, 16)
           Me.lblLine7.TabIndex = 54
           Me.lblLine7.Text = "7. Costo de Pensión o Anualidad"
           '
           'lblLine10
           '
           Me.lblLine10.Location = New System.Drawing.Point(5, 535)
           Me.lblLine10.Name = "lblLine10"
           Me.lblLine10.Size = New System.Drawing.Size(186, 16)
           Me.lblLine10.TabIndex = 72
           Me.lblLine10.Text = "10. Concesiones"
           '
           'lblLine9
           '
           Me.lblLine9.Location = New System.Drawing.Point(10, 505)
           Me.lblLine9.Name = "lblLine9"
           Me.lblLine9.Size = New System.Drawing.Size(181, 16)
           Me.lblLine9.TabIndex = 66
           Me.lblLine9.Text = "9. Comisiones"
           '
           'lblLine13
           '
           Me.lblLine13.Location = New System.Drawing.Point(5, 615)
           Me.lblLine13.Name = "lblLine13"
           Me.lblLine13.Size = New System.Drawing.Size(190, 16)
           Me.lblLine13.TabIndex = 88
           Me.lblLine13.Text = "13. Gastos Reembolsados"
           '
           'lblLine8
           '
           Me.lblLine8.Location = New System.Drawing.Point(10, 475)
           Me.lblLine8.Name = "lblLine8"
           Me.lblLine8.Size = New System.Drawing.Size(186, 16)
           Me.lblLine8.TabIndex = 60
           Me.lblLine8.Text = "8. Sueldos"
           '
           'lblLine11
           '
           Me.lblLine11.Location = New System.Drawing.Point(5, 560)
           Me.lblLine11.Name = "lblLine11"
           Me.lblLine11.Size = New System.Drawing.Size(186, 16)
           Me.lblLine11.TabIndex = 78
           Me.lblLine11.Text = "11. Propinas"
           '
           'lblLine12
           '
           Me.lblLine12.Location = New System.Drawing.Point(5, 585)
           Me.lblLine12.Name = "lblLine12"
           Me.lblLine12.Size = New System.Drawing.Size(190, 16)
           Me.lblLine12.TabIndex = 84
           Me.lblLine12.Text = "12. Total = 8 + 9 + 10 + 11"
           '
           'CostPensionAnnuity1
           '
           Me.CostPensionAnnuity1.BackColor = System.Drawing.SystemColors.Control
           Me.CostPensionAnnuity1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CostPensionAnnuity1.Location = New System.Drawing.Point(200, 440)
           Me.CostPensionAnnuity1.MaxLength = 16
           Me.CostPensionAnnuity1.Name = "CostPensionAnnuity1"
           Me.CostPensionAnnuity1.ReadOnly = True
           Me.CostPensionAnnuity1.Size = New System.Drawing.Size(160, 21)
           Me.CostPensionAnnuity1.TabIndex = 56
           Me.CostPensionAnnuity1.Tag = ""
           Me.CostPensionAnnuity1.Text = ""
           Me.CostPensionAnnuity1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'Wages1
           '
           Me.Wages1.BackColor = System.Drawing.SystemColors.Control
           Me.Wages1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Wages1.Location = New System.Drawing.Point(200, 470)
           Me.Wages1.MaxLength = 16
           Me.Wages1.Name = "Wages1"
           Me.Wages1.ReadOnly = True
           Me.Wages1.Size = New System.Drawing.Size(160, 21)
           Me.Wages1.TabIndex = 62
           Me.Wages1.Tag = ""
           Me.Wages1.Text = ""
           Me.Wages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'Commissions1
           '
           Me.Commissions1.BackColor = System.Drawing.SystemColors.Control
           Me.Commissions1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Commissions1.Location = New System.Drawing.Point(200, 500)
           Me.Commissions1.MaxLength = 16
           Me.Commissions1.Name = "Commissions1"
           Me.Commissions1.ReadOnly = True
           Me.Commissions1.Size = New System.Drawing.Size(160, 21)
           Me.Commissions1.TabIndex = 68
           Me.Commissions1.Tag = ""
           Me.Commissions1.Text = ""
           Me.Commissions1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'Allowances1
           '
           Me.Allowances1.BackColor = System.Drawing.SystemColors.Control
           Me.Allowances1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Allowances1.Location = New System.Drawing.Point(200, 530)
           Me.Allowances1.MaxLength = 16
           Me.Allowances1.Name = "Allowances1"
           Me.Allowances1.ReadOnly = True
           Me.Allowances1.Size = New System.Drawing.Size(160, 21)
           Me.Allowances1.TabIndex = 74
           Me.Allowances1.Tag = ""
           Me.Allowances1.Text = ""
           Me.Allowances1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'Tips1
           '
           Me.Tips1.BackColor = System.Drawing.SystemColors.Control
           Me.Tips1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Tips1.Location = New System.Drawing.Point(200, 555)
           Me.Tips1.MaxLength = 16
           Me.Tips1.Name = "Tips1"
           Me.Tips1.ReadOnly = True
           Me.Tips1.Size = New System.Drawing.Size(160, 21)
           Me.Tips1.TabIndex = 80
           Me.Tips1.Tag = ""
           Me.Tips1.Text = ""
           Me.Tips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TotalWages1
           '
           Me.TotalWages1.BackColor = System.Drawing.SystemColors.Control
           Me.TotalWages1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TotalWages1.Location = New System.Drawing.Point(200, 585)
           Me.TotalWages1.MaxLength = 16
           Me.TotalWages1.Name = "TotalWages1"
           Me.TotalWages1.ReadOnly = True
           Me.TotalWages1.Size = New System.Drawing.Size(160, 21)
           Me.TotalWages1.TabIndex = 85
           Me.TotalWages1.Tag = ""
           Me.TotalWages1.Text = ""
           Me.TotalWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'ReimbursedExpenses1
           '
           Me.ReimbursedExpenses1.BackColor = System.Drawing.SystemColors.Control
           Me.ReimbursedExpenses1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ReimbursedExpenses1.Location = New System.Drawing.Point(200, 615)
           Me.ReimbursedExpenses1.MaxLength = 16
           Me.ReimbursedExpenses1.Name = "ReimbursedExpenses1"
           Me.ReimbursedExpenses1.ReadOnly = True
           Me.ReimbursedExpenses1.Size = New System.Drawing.Size(160, 21)
           Me.ReimbursedExpenses1.TabIndex = 90
           Me.ReimbursedExpenses1.Tag = ""
           Me.ReimbursedExpenses1.Text = ""
           Me.ReimbursedExpenses1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'CostPensionAnnuityCorr
           '
           Me.CostPensionAnnuityCorr.BackColor = System.Drawing.SystemColors.Window
           Me.CostPensionAnnuityCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CostPensionAnnuityCorr.Location = New System.Drawing.Point(380, 440)
           Me.CostPensionAnnuityCorr.MaxLength = 16
           Me.CostPensionAnnuityCorr.Name = "CostPensionAnnuityCorr"
           Me.CostPensionAnnuityCorr.Size = New System.Drawing.Size(155, 21)
           Me.CostPensionAnnuityCorr.TabIndex = 58
           Me.CostPensionAnnuityCorr.Tag = "W2Data"
           Me.CostPensionAnnuityCorr.Text = ""
           Me.CostPensionAnnuityCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'WagesCorr
           '
           Me.WagesCorr.BackColor = System.Drawing.SystemColors.Window
           Me.WagesCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.WagesCorr.Location = New System.Drawing.Point(380, 470)
           Me.WagesCorr.MaxLength = 16
           Me.WagesCorr.Name = "WagesCorr"
           Me.WagesCorr.Size = New System.Drawing.Size(155, 21)
           Me.WagesCorr.TabIndex = 64
           Me.WagesCorr.Tag = "W2Data"
           Me.WagesCorr.Text = ""
           Me.WagesCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'CommissionsCorr
           '
           Me.CommissionsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.CommissionsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CommissionsCorr.Location = New System.Drawing.Point(380, 500)
           Me.CommissionsCorr.MaxLength = 16
           Me.CommissionsCorr.Name = "CommissionsCorr"
           Me.CommissionsCorr.Size = New System.Drawing.Size(155, 21)
           Me.CommissionsCorr.TabIndex = 70
           Me.CommissionsCorr.Tag = "W2Data"
           Me.CommissionsCorr.Text = ""
           Me.CommissionsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'AllowancesCorr
           '
           Me.AllowancesCorr.BackColor = System.Drawing.SystemColors.Window
           Me.AllowancesCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.AllowancesCorr.Location = New System.Drawing.Point(380, 530)
           Me.AllowancesCorr.MaxLength = 16
           Me.AllowancesCorr.Name = "AllowancesCorr"
           Me.AllowancesCorr.Size = New System.Drawing.Size(155, 21)
           Me.AllowancesCorr.TabIndex = 76
           Me.AllowancesCorr.Tag = "W2Data"
           Me.AllowancesCorr.Text = ""
           Me.AllowancesCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TipsCorr
           '
           Me.TipsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.TipsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TipsCorr.Location = New System.Drawing.Point(380, 555)
           Me.TipsCorr.MaxLength = 16
           Me.TipsCorr.Name = "TipsCorr"
           Me.TipsCorr.Size = New System.Drawing.Size(155, 21)
           Me.TipsCorr.TabIndex = 82
           Me.TipsCorr.Tag = "W2Data"
           Me.TipsCorr.Text = ""
           Me.TipsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TotalWagesCorr
           '
           Me.TotalWagesCorr.BackColor = System.Drawing.SystemColors.Control
           Me.TotalWagesCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TotalWagesCorr.Location = New System.Drawing.Point(380, 585)
           Me.TotalWagesCorr.MaxLength = 16
           Me.TotalWagesCorr.Name = "TotalWagesCorr"
           Me.TotalWagesCorr.ReadOnly = True
           Me.TotalWagesCorr.Size = New System.Drawing.Size(155, 21)
           Me.TotalWagesCorr.TabIndex = 86
           Me.TotalWagesCorr.Tag = ""
           Me.TotalWagesCorr.Text = ""
           Me.TotalWagesCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'ReimbursedExpensesCorr
           '
           Me.ReimbursedExpensesCorr.BackColor = System.Drawing.SystemColors.Window
           Me.ReimbursedExpensesCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ReimbursedExpensesCorr.Location = New System.Drawing.Point(380, 615)
           Me.ReimbursedExpensesCorr.MaxLength = 16
           Me.ReimbursedExpensesCorr.Name = "ReimbursedExpensesCorr"
           Me.ReimbursedExpensesCorr.Size = New System.Drawing.Size(155, 21)
           Me.ReimbursedExpensesCorr.TabIndex = 92
           Me.ReimbursedExpensesCorr.Tag = "W2Data"
           Me.ReimbursedExpensesCorr.Text = ""
           Me.ReimbursedExpensesCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'CostPensionAnnuityDiff
           '
           Me.CostPensionAnnuityDiff.BackColor = System.Drawing.SystemColors.Control
           Me.CostPensionAnnuityDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CostPensionAnnuityDiff.Location = New System.Drawing.Point(540, 440)
           Me.CostPensionAnnuityDiff.MaxLength = 16
           Me.CostPensionAnnuityDiff.Name = "CostPensionAnnuityDiff"
           Me.CostPensionAnnuityDiff.ReadOnly = True
           Me.CostPensionAnnuityDiff.Size = New System.Drawing.Size(160, 21)
           Me.CostPensionAnnuityDiff.TabIndex = 59
           Me.CostPensionAnnuityDiff.Tag = "W2Data"
           Me.CostPensionAnnuityDiff.Text = ""
           Me.CostPensionAnnuityDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'WagesDiff
           '
           Me.WagesDiff.BackColor = System.Drawing.SystemColors.Control
           Me.WagesDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.WagesDiff.Location = New System.Drawing.Point(540, 470)
           Me.WagesDiff.MaxLength = 16
           Me.WagesDiff.Name = "WagesDiff"
           Me.WagesDiff.ReadOnly = True
           Me.WagesDiff.Size = New System.Drawing.Size(160, 21)
           Me.WagesDiff.TabIndex = 65
           Me.WagesDiff.Tag = "W2Data"
           Me.WagesDiff.Text = ""
           Me.WagesDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'CommissionsDiff
           '
           Me.CommissionsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.CommissionsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CommissionsDiff.Location = New System.Drawing.Point(540, 500)
           Me.CommissionsDiff.MaxLength = 16
           Me.CommissionsDiff.Name = "CommissionsDiff"
           Me.CommissionsDiff.ReadOnly = True
           Me.CommissionsDiff.Size = New System.Drawing.Size(160, 21)
           Me.CommissionsDiff.TabIndex = 71
           Me.CommissionsDiff.Tag = "W2Data"
           Me.CommissionsDiff.Text = ""
           Me.CommissionsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'AllowancesDiff
           '
           Me.AllowancesDiff.BackColor = System.Drawing.SystemColors.Control
           Me.AllowancesDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.AllowancesDiff.Location = New System.Drawing.Point(540, 530)
           Me.AllowancesDiff.MaxLength = 16
           Me.AllowancesDiff.Name = "AllowancesDiff"
           Me.AllowancesDiff.ReadOnly = True
           Me.AllowancesDiff.Size = New System.Drawing.Size(160, 21)
           Me.AllowancesDiff.TabIndex = 77
           Me.AllowancesDiff.Tag = "W2Data"
           Me.AllowancesDiff.Text = ""
           Me.AllowancesDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TipsDiff
           '
           Me.TipsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.TipsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TipsDiff.Location = New System.Drawing.Point(540, 555)
           Me.TipsDiff.MaxLength = 16
           Me.TipsDiff.Name = "TipsDiff"
           Me.TipsDiff.ReadOnly = True
           Me.TipsDiff.Size = New System.Drawing.Size(160, 21)
           Me.TipsDiff.TabIndex = 83
           Me.TipsDiff.Tag = "W2Data"
           Me.TipsDiff.Text = ""
           Me.TipsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TotalWagesDiff
           '
           Me.TotalWagesDiff.BackColor = System.Drawing.SystemColors.Control
           Me.TotalWagesDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TotalWagesDiff.Location = New System.Drawing.Point(540, 585)
           Me.TotalWagesDiff.MaxLength = 16
           Me.TotalWagesDiff.Name = "TotalWagesDiff"
           Me.TotalWagesDiff.ReadOnly = True
           Me.TotalWagesDiff.Size = New System.Drawing.Size(160, 21)
           Me.TotalWagesDiff.TabIndex = 87
           Me.TotalWagesDiff.Tag = ""
           Me.TotalWagesDiff.Text = ""
           Me.TotalWagesDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'ReimbursedExpensesDiff
           '
           Me.ReimbursedExpensesDiff.BackColor = System.Drawing.SystemColors.Control
           Me.ReimbursedExpensesDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ReimbursedExpensesDiff.Location = New System.Drawing.Point(540, 615)
           Me.ReimbursedExpensesDiff.MaxLength = 16
           Me.ReimbursedExpensesDiff.Name = "ReimbursedExpensesDiff"
           Me.ReimbursedExpensesDiff.ReadOnly = True
           Me.ReimbursedExpensesDiff.Size = New System.Drawing.Size(160, 21)
           Me.ReimbursedExpensesDiff.TabIndex = 93
           Me.ReimbursedExpensesDiff.Tag = "W2Data"
           Me.ReimbursedExpensesDiff.Text = ""
           Me.ReimbursedExpensesDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine14
           '
           Me.lblLine14.Location = New System.Drawing.Point(5, 645)
           Me.lblLine14.Name = "lblLine14"
           Me.lblLine14.Size = New System.Drawing.Size(190, 16)
           Me.lblLine14.TabIndex = 94
           Me.lblLine14.Text = "14. Contribución Retenida"
           '
           'TaxWithheld1
           '
           Me.TaxWithheld1.BackColor = System.Drawing.SystemColors.Control
           Me.TaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TaxWithheld1.Location = New System.Drawing.Point(200, 645)
           Me.TaxWithheld1.MaxLength = 16
           Me.TaxWithheld1.Name = "TaxWithheld1"
           Me.TaxWithheld1.ReadOnly = True
           Me.TaxWithheld1.Size = New System.Drawing.Size(160, 21)
           Me.TaxWithheld1.TabIndex = 96
           Me.TaxWithheld1.Tag = ""
           Me.TaxWithheld1.Text = ""
           Me.TaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TaxWithheldCorr
           '
           Me.TaxWithheldCorr.BackColor = System.Drawing.SystemColors.Window
           Me.TaxWithheldCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TaxWithheldCorr.Location = New System.Drawing.Point(380, 645)
           Me.TaxWithheldCorr.MaxLength = 16
           Me.TaxWithheldCorr.Name = "TaxWithheldCorr"
           Me.TaxWithheldCorr.Size = New System.Drawing.Size(155, 21)
           Me.TaxWithheldCorr.TabIndex = 98
           Me.TaxWithheldCorr.Tag = "W2Data"
           Me.TaxWithheldCorr.Text = ""
           Me.TaxWithheldCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'TaxWithheldDiff
           '
           Me.TaxWithheldDiff.BackColor = System.Drawing.SystemColors.Control
           Me.TaxWithheldDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TaxWithheldDiff.Location = New System.Drawing.Point(540, 645)
           Me.TaxWithheldDiff.MaxLength = 16
           Me.TaxWithheldDiff.Name = "TaxWithheldDiff"
           Me.TaxWithheldDiff.ReadOnly = True
           Me.TaxWithheldDiff.Size = New System.Drawing.Size(160, 21)
           Me.TaxWithheldDiff.TabIndex = 99
           Me.TaxWithheldDiff.Tag = "W2Data"
           Me.TaxWithheldDiff.Text = ""
           Me.TaxWithheldDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine15
           '
           Me.lblLine15.Location = New System.Drawing.Point(5, 675)
           Me.lblLine15.Name = "lblLine15"
           Me.lblLine15.Size = New System.Drawing.Size(190, 16)
           Me.lblLine15.TabIndex = 100
           Me.lblLine15.Text = "15. Fondo de Retiro"
           '
           'RetirementFund1
           '
           Me.RetirementFund1.BackColor = System.Drawing.SystemColors.Control
           Me.RetirementFund1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.RetirementFund1.Location = New System.Drawing.Point(200, 675)
           Me.RetirementFund1.MaxLength = 16
           Me.RetirementFund1.Name = "RetirementFund1"
           Me.RetirementFund1.ReadOnly = True
           Me.RetirementFund1.Size = New System.Drawing.Size(160, 21)
           Me.RetirementFund1.TabIndex = 102
           Me.RetirementFund1.Tag = ""
           Me.RetirementFund1.Text = ""
           Me.RetirementFund1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'RetirementFundCorr
           '
           Me.RetirementFundCorr.BackColor = System.Drawing.SystemColors.Window
           Me.RetirementFundCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.RetirementFundCorr.Location = New System.Drawing.Point(380, 675)
           Me.RetirementFundCorr.MaxLength = 16
           Me.RetirementFundCorr.Name = "RetirementFundCorr"
           Me.RetirementFundCorr.Size = New System.Drawing.Size(155, 21)
           Me.RetirementFundCorr.TabIndex = 104
           Me.RetirementFundCorr.Tag = "W2Data"
           Me.RetirementFundCorr.Text = ""
           Me.RetirementFundCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'RetirementFundDiff
           '
           Me.RetirementFundDiff.BackColor = System.Drawing.SystemColors.Control
           Me.RetirementFundDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.RetirementFundDiff.Location = New System.Drawing.Point(540, 675)
           Me.RetirementFundDiff.MaxLength = 16
           Me.RetirementFundDiff.Name = "RetirementFundDiff"
           Me.RetirementFundDiff.ReadOnly = True
           Me.RetirementFundDiff.Size = New System.Drawing.Size(160, 21)
           Me.RetirementFundDiff.TabIndex = 105
           Me.RetirementFundDiff.Tag = "W2Data"
           Me.RetirementFundDiff.Text = ""
           Me.RetirementFundDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine16a
           '
           Me.lblLine16a.Location = New System.Drawing.Point(5, 700)
           Me.lblLine16a.Name = "lblLine16a"
           Me.lblLine16a.Size = New System.Drawing.Size(190, 16)
           Me.lblLine16a.TabIndex = 106
           Me.lblLine16a.Text = "16. Aportaciones a Planes"
           '
           'lblLine16b
           '
           Me.lblLine16b.Location = New System.Drawing.Point(25, 715)
           Me.lblLine16b.Name = "lblLine16b"
           Me.lblLine16b.Size = New System.Drawing.Size(140, 16)
           Me.lblLine16b.TabIndex = 107
           Me.lblLine16b.Text = "Cualificados"
           '
           'ContCODAPlans1
           '
           Me.ContCODAPlans1.BackColor = System.Drawing.SystemColors.Control
           Me.ContCODAPlans1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ContCODAPlans1.Location = New System.Drawing.Point(200, 705)
           Me.ContCODAPlans1.MaxLength = 16
           Me.ContCODAPlans1.Name = "ContCODAPlans1"
           Me.ContCODAPlans1.ReadOnly = True
           Me.ContCODAPlans1.Size = New System.Drawing.Size(160, 21)
           Me.ContCODAPlans1.TabIndex = 109
           Me.ContCODAPlans1.Tag = ""
           Me.ContCODAPlans1.Text = ""
           Me.ContCODAPlans1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'ContCODAPlansCorr
           '
           Me.ContCODAPlansCorr.BackColor = System.Drawing.SystemColors.Window
           Me.ContCODAPlansCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ContCODAPlansCorr.Location = New System.Drawing.Point(380, 705)
           Me.ContCODAPlansCorr.MaxLength = 16
           Me.ContCODAPlansCorr.Name = "ContCODAPlansCorr"
           Me.ContCODAPlansCorr.Size = New System.Drawing.Size(155, 21)
           Me.ContCODAPlansCorr.TabIndex = 111
           Me.ContCODAPlansCorr.Tag = "W2Data"
           Me.ContCODAPlansCorr.Text = ""
           Me.ContCODAPlansCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'ContCODAPlansDiff
           '
           Me.ContCODAPlansDiff.BackColor = System.Drawing.SystemColors.Control
           Me.ContCODAPlansDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ContCODAPlansDiff.Location = New System.Drawing.Point(540, 705)
           Me.ContCODAPlansDiff.MaxLength = 16
           Me.ContCODAPlansDiff.Name = "ContCODAPlansDiff"
           Me.ContCODAPlansDiff.ReadOnly = True
           Me.ContCODAPlansDiff.Size = New System.Drawing.Size(160, 21)
           Me.ContCODAPlansDiff.TabIndex = 112
           Me.ContCODAPlansDiff.Tag = "W2Data"
           Me.ContCODAPlansDiff.Text = ""
           Me.ContCODAPlansDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine17
           '
           Me.lblLine17.Location = New System.Drawing.Point(5, 740)
           Me.lblLine17.Name = "lblLine17"
           Me.lblLine17.Size = New System.Drawing.Size(195, 16)
           Me.lblLine17.TabIndex = 113
           Me.lblLine17.Text = "17. Total Sueldos Seguro Social"
           '
           'SocSecWages1
           '
           Me.SocSecWages1.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecWages1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecWages1.Location = New System.Drawing.Point(200, 735)
           Me.SocSecWages1.MaxLength = 16
           Me.SocSecWages1.Name = "SocSecWages1"
           Me.SocSecWages1.ReadOnly = True
           Me.SocSecWages1.Size = New System.Drawing.Size(160, 21)
           Me.SocSecWages1.TabIndex = 115
           Me.SocSecWages1.Tag = ""
           Me.SocSecWages1.Text = ""
           Me.SocSecWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecWagesCorr
           '
           Me.SocSecWagesCorr.BackColor = System.Drawing.SystemColors.Window
           Me.SocSecWagesCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecWagesCorr.Location = New System.Drawing.Point(380, 735)
           Me.SocSecWagesCorr.MaxLength = 16
           Me.SocSecWagesCorr.Name = "SocSecWagesCorr"
           Me.SocSecWagesCorr.Size = New System.Drawing.Size(155, 21)
           Me.SocSecWagesCorr.TabIndex = 117
           Me.SocSecWagesCorr.Tag = "W2Data"
           Me.SocSecWagesCorr.Text = ""
           Me.SocSecWagesCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecWagesDiff
           '
           Me.SocSecWagesDiff.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecWagesDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecWagesDiff.Location = New System.Drawing.Point(540, 735)
           Me.SocSecWagesDiff.MaxLength = 16
           Me.SocSecWagesDiff.Name = "SocSecWagesDiff"
           Me.SocSecWagesDiff.ReadOnly = True
           Me.SocSecWagesDiff.Size = New System.Drawing.Size(160, 21)
           Me.SocSecWagesDiff.TabIndex = 118
           Me.SocSecWagesDiff.Tag = "W2Data"
           Me.SocSecWagesDiff.Text = ""
           Me.SocSecWagesDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine18
           '
           Me.lblLine18.Location = New System.Drawing.Point(5, 770)
           Me.lblLine18.Name = "lblLine18"
           Me.lblLine18.Size = New System.Drawing.Size(195, 16)
           Me.lblLine18.TabIndex = 119
           Me.lblLine18.Text = "18. Seguro Social Retenido"
           '
           'SocSecTaxWithheld1
           '
           Me.SocSecTaxWithheld1.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTaxWithheld1.Location = New System.Drawing.Point(200, 765)
           Me.SocSecTaxWithheld1.MaxLength = 16
           Me.SocSecTaxWithheld1.Name = "SocSecTaxWithheld1"
           Me.SocSecTaxWithheld1.ReadOnly = True
           Me.SocSecTaxWithheld1.Size = New System.Drawing.Size(160, 21)
           Me.SocSecTaxWithheld1.TabIndex = 121
           Me.SocSecTaxWithheld1.Tag = ""
           Me.SocSecTaxWithheld1.Text = ""
           Me.SocSecTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecTaxWithheldCorr
           '
           Me.SocSecTaxWithheldCorr.BackColor = System.Drawing.SystemColors.Window
           Me.SocSecTaxWithheldCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTaxWithheldCorr.Location = New System.Drawing.Point(380, 765)
           Me.SocSecTaxWithheldCorr.MaxLength = 16
           Me.SocSecTaxWithheldCorr.Name = "SocSecTaxWithheldCorr"
           Me.SocSecTaxWithheldCorr.Size = New System.Drawing.Size(155, 21)
           Me.SocSecTaxWithheldCorr.TabIndex = 123
           Me.SocSecTaxWithheldCorr.Tag = "W2Data"
           Me.SocSecTaxWithheldCorr.Text = ""
           Me.SocSecTaxWithheldCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecTaxWithheldDiff
           '
           Me.SocSecTaxWithheldDiff.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecTaxWithheldDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTaxWithheldDiff.Location = New System.Drawing.Point(540, 765)
           Me.SocSecTaxWithheldDiff.MaxLength = 16
           Me.SocSecTaxWithheldDiff.Name = "SocSecTaxWithheldDiff"
           Me.SocSecTaxWithheldDiff.ReadOnly = True
           Me.SocSecTaxWithheldDiff.Size = New System.Drawing.Size(160, 21)
           Me.SocSecTaxWithheldDiff.TabIndex = 124
           Me.SocSecTaxWithheldDiff.Tag = "W2Data"
           Me.SocSecTaxWithheldDiff.Text = ""
           Me.SocSecTaxWithheldDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine19a
           '
           Me.lblLine19a.Location = New System.Drawing.Point(5, 795)
           Me.lblLine19a.Name = "lblLine19a"
           Me.lblLine19a.Size = New System.Drawing.Size(195, 16)
           Me.lblLine19a.TabIndex = 125
           Me.lblLine19a.Text = "19. Total Sueldos y Propinas"
           '
           'lblLine19b
           '
           Me.lblLine19b.Location = New System.Drawing.Point(25, 810)
           Me.lblLine19b.Name = "lblLine19b"
           Me.lblLine19b.Size = New System.Drawing.Size(165, 16)
           Me.lblLine19b.TabIndex = 126
           Me.lblLine19b.Text = "Medicare"
           '
           'MedWagesTips1
           '
           Me.MedWagesTips1.BackColor = System.Drawing.SystemColors.Control
           Me.MedWagesTips1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedWagesTips1.Location = New System.Drawing.Point(200, 795)
           Me.MedWagesTips1.MaxLength = 16
           Me.MedWagesTips1.Name = "MedWagesTips1"
           Me.MedWagesTips1.ReadOnly = True
           Me.MedWagesTips1.Size = New System.Drawing.Size(160, 21)
           Me.MedWagesTips1.TabIndex = 128
           Me.MedWagesTips1.Tag = ""
           Me.MedWagesTips1.Text = ""
           Me.MedWagesTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'MedWagesTipsCorr
           '
           Me.MedWagesTipsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.MedWagesTipsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedWagesTipsCorr.Location = New System.Drawing.Point(380, 795)
           Me.MedWagesTipsCorr.MaxLength = 16
           Me.MedWagesTipsCorr.Name = "MedWagesTipsCorr"
           Me.MedWagesTipsCorr.Size = New System.Drawing.Size(155, 21)
           Me.MedWagesTipsCorr.TabIndex = 130
           Me.MedWagesTipsCorr.Tag = "W2Data"
           Me.MedWagesTipsCorr.Text = ""
           Me.MedWagesTipsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'MedWagesTipsDiff
           '
           Me.MedWagesTipsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.MedWagesTipsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedWagesTipsDiff.Location = New System.Drawing.Point(540, 795)
           Me.MedWagesTipsDiff.MaxLength = 16
           Me.MedWagesTipsDiff.Name = "MedWagesTipsDiff"
           Me.MedWagesTipsDiff.ReadOnly = True
           Me.MedWagesTipsDiff.Size = New System.Drawing.Size(160, 21)
           Me.MedWagesTipsDiff.TabIndex = 131
           Me.MedWagesTipsDiff.Tag = "W2Data"
           Me.MedWagesTipsDiff.Text = ""
           Me.MedWagesTipsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine20
           '
           Me.lblLine20.Location = New System.Drawing.Point(5, 830)
           Me.lblLine20.Name = "lblLine20"
           Me.lblLine20.Size = New System.Drawing.Size(195, 16)
           Me.lblLine20.TabIndex = 132
           Me.lblLine20.Text = "20. Contrib. Medicare Retenida"
           '
           'MedTaxWithheld1
           '
           Me.MedTaxWithheld1.BackColor = System.Drawing.SystemColors.Control
           Me.MedTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedTaxWithheld1.Location = New System.Drawing.Point(200, 825)
           Me.MedTaxWithheld1.MaxLength = 16
           Me.MedTaxWithheld1.Name = "MedTaxWithheld1"
           Me.MedTaxWithheld1.ReadOnly = True
           Me.MedTaxWithheld1.Size = New System.Drawing.Size(160, 21)
           Me.MedTaxWithheld1.TabIndex = 134
           Me.MedTaxWithheld1.Tag = ""
           Me.MedTaxWithheld1.Text = ""
           Me.MedTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'MedTaxWithheldCorr
           '
           Me.MedTaxWithheldCorr.BackColor = System.Drawing.SystemColors.Window
           Me.MedTaxWithheldCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedTaxWithheldCorr.Location = New System.Drawing.Point(380, 825)
           Me.MedTaxWithheldCorr.MaxLength = 16
           Me.MedTaxWithheldCorr.Name = "MedTaxWithheldCorr"
           Me.MedTaxWithheldCorr.Size = New System.Drawing.Size(155, 21)
           Me.MedTaxWithheldCorr.TabIndex = 136
           Me.MedTaxWithheldCorr.Tag = "W2Data"
           Me.MedTaxWithheldCorr.Text = ""
           Me.MedTaxWithheldCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'MedTaxWithheldDiff
           '
           Me.MedTaxWithheldDiff.BackColor = System.Drawing.SystemColors.Control
           Me.MedTaxWithheldDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedTaxWithheldDiff.Location = New System.Drawing.Point(540, 825)
           Me.MedTaxWithheldDiff.MaxLength = 16
           Me.MedTaxWithheldDiff.Name = "MedTaxWithheldDiff"
           Me.MedTaxWithheldDiff.ReadOnly = True
           Me.MedTaxWithheldDiff.Size = New System.Drawing.Size(160, 21)
           Me.MedTaxWithheldDiff.TabIndex = 137
           Me.MedTaxWithheldDiff.Tag = "W2Data"
           Me.MedTaxWithheldDiff.Text = ""
           Me.MedTaxWithheldDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine21
           '
           Me.lblLine21.Location = New System.Drawing.Point(5, 860)
           Me.lblLine21.Name = "lblLine21"
           Me.lblLine21.Size = New System.Drawing.Size(195, 16)
           Me.lblLine21.TabIndex = 138
           Me.lblLine21.Text = "21. Propinas Seguro Social"
           '
           'SocSecTips1
           '
           Me.SocSecTips1.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecTips1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTips1.Location = New System.Drawing.Point(200, 855)
           Me.SocSecTips1.MaxLength = 16
           Me.SocSecTips1.Name = "SocSecTips1"
           Me.SocSecTips1.ReadOnly = True
           Me.SocSecTips1.Size = New System.Drawing.Size(160, 21)
           Me.SocSecTips1.TabIndex = 140
           Me.SocSecTips1.Tag = ""
           Me.SocSecTips1.Text = ""
           Me.SocSecTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecTipsCorr
           '
           Me.SocSecTipsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.SocSecTipsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTipsCorr.Location = New System.Drawing.Point(380, 855)
           Me.SocSecTipsCorr.MaxLength = 16
           Me.SocSecTipsCorr.Name = "SocSecTipsCorr"
           Me.SocSecTipsCorr.Size = New System.Drawing.Size(155, 21)
           Me.SocSecTipsCorr.TabIndex = 142
           Me.SocSecTipsCorr.Tag = "W2Data"
           Me.SocSecTipsCorr.Text = ""
           Me.SocSecTipsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'SocSecTipsDiff
           '
           Me.SocSecTipsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.SocSecTipsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTipsDiff.Location = New System.Drawing.Point(540, 855)
           Me.SocSecTipsDiff.MaxLength = 16
           Me.SocSecTipsDiff.Name = "SocSecTipsDiff"
           Me.SocSecTipsDiff.ReadOnly = True
           Me.SocSecTipsDiff.Size = New System.Drawing.Size(160, 21)
           Me.SocSecTipsDiff.TabIndex = 143
           Me.SocSecTipsDiff.Tag = "W2Data"
           Me.SocSecTipsDiff.Text = ""
           Me.SocSecTipsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine22a
           '
           Me.lblLine22a.Location = New System.Drawing.Point(5, 885)
           Me.lblLine22a.Name = "lblLine22a"
           Me.lblLine22a.Size = New System.Drawing.Size(195, 16)
           Me.lblLine22a.TabIndex = 144
           Me.lblLine22a.Text = "22. Seguro Social No Retenido"
           '
           'lblLine22b
           '
           Me.lblLine22b.Location = New System.Drawing.Point(25, 900)
           Me.lblLine22b.Name = "lblLine22b"
           Me.lblLine22b.Size = New System.Drawing.Size(155, 16)
           Me.lblLine22b.TabIndex = 145
           Me.lblLine22b.Text = "en Propinas"
           '
           'UncSocSecTaxTips1
           '
           Me.UncSocSecTaxTips1.BackColor = System.Drawing.SystemColors.Control
           Me.UncSocSecTaxTips1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncSocSecTaxTips1.Location = New System.Drawing.Point(200, 885)
           Me.UncSocSecTaxTips1.MaxLength = 16
           Me.UncSocSecTaxTips1.Name = "UncSocSecTaxTips1"
           Me.UncSocSecTaxTips1.ReadOnly = True
           Me.UncSocSecTaxTips1.Size = New System.Drawing.Size(160, 21)
           Me.UncSocSecTaxTips1.TabIndex = 147
           Me.UncSocSecTaxTips1.Tag = ""
           Me.UncSocSecTaxTips1.Text = ""
           Me.UncSocSecTaxTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'UncSocSecTaxTipsFlag
           '
           Me.UncSocSecTaxTipsFlag.Location = New System.Drawing.Point(365, 885)
           Me.UncSocSecTaxTipsFlag.Name = "UncSocSecTaxTipsFlag"
           Me.UncSocSecTaxTipsFlag.Size = New System.Drawing.Size(20, 24)
           Me.UncSocSecTaxTipsFlag.TabIndex = 148
           Me.UncSocSecTaxTipsFlag.Tag = "W2Data"
           '
           'UncSocSecTaxTipsCorr
           '
           Me.UncSocSecTaxTipsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.UncSocSecTaxTipsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncSocSecTaxTipsCorr.Location = New System.Drawing.Point(380, 885)
           Me.UncSocSecTaxTipsCorr.MaxLength = 16
           Me.UncSocSecTaxTipsCorr.Name = "UncSocSecTaxTipsCorr"
           Me.UncSocSecTaxTipsCorr.Size = New System.Drawing.Size(155, 21)
           Me.UncSocSecTaxTipsCorr.TabIndex = 149
           Me.UncSocSecTaxTipsCorr.Tag = "W2Data"
           Me.UncSocSecTaxTipsCorr.Text = ""
           Me.UncSocSecTaxTipsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'UncSocSecTaxTipsDiff
           '
           Me.UncSocSecTaxTipsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.UncSocSecTaxTipsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncSocSecTaxTipsDiff.Location = New System.Drawing.Point(540, 885)
           Me.UncSocSecTaxTipsDiff.MaxLength = 16
           Me.UncSocSecTaxTipsDiff.Name = "UncSocSecTaxTipsDiff"
           Me.UncSocSecTaxTipsDiff.ReadOnly = True
           Me.UncSocSecTaxTipsDiff.Size = New System.Drawing.Size(160, 21)
           Me.UncSocSecTaxTipsDiff.TabIndex = 150
           Me.UncSocSecTaxTipsDiff.Tag = "W2Data"
           Me.UncSocSecTaxTipsDiff.Text = ""
           Me.UncSocSecTaxTipsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblLine23a
           '
           Me.lblLine23a.Location = New System.Drawing.Point(5, 915)
           Me.lblLine23a.Name = "lblLine23a"
           Me.lblLine23a.Size = New System.Drawing.Size(195, 16)
           Me.lblLine23a.TabIndex = 151
           Me.lblLine23a.Text = "23. Contribución Medicare No"
           '
           'lblLine23b
           '
           Me.lblLine23b.Location = New System.Drawing.Point(25, 930)
           Me.lblLine23b.Name = "lblLine23b"
           Me.lblLine23b.Size = New System.Drawing.Size(160, 16)
           Me.lblLine23b.TabIndex = 152
           Me.lblLine23b.Text = "Retenida en Propinas"
           '
           'UncMedTaxTips1
           '
           Me.UncMedTaxTips1.BackColor = System.Drawing.SystemColors.Control
           Me.UncMedTaxTips1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncMedTaxTips1.Location = New System.Drawing.Point(200, 915)
           Me.UncMedTaxTips1.MaxLength = 16
           Me.UncMedTaxTips1.Name = "UncMedTaxTips1"
           Me.UncMedTaxTips1.ReadOnly = True
           Me.UncMedTaxTips1.Size = New System.Drawing.Size(160, 21)
           Me.UncMedTaxTips1.TabIndex = 154
           Me.UncMedTaxTips1.Tag = ""
           Me.UncMedTaxTips1.Text = ""
           Me.UncMedTaxTips1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'UncMedTaxTipsFlag
           '
           Me.UncMedTaxTipsFlag.Location = New System.Drawing.Point(365, 915)
           Me.UncMedTaxTipsFlag.Name = "UncMedTaxTipsFlag"
           Me.UncMedTaxTipsFlag.Size = New System.Drawing.Size(20, 24)
           Me.UncMedTaxTipsFlag.TabIndex = 155
           Me.UncMedTaxTipsFlag.Tag = "W2Data"
           '
           'UncMedTaxTipsCorr
           '
           Me.UncMedTaxTipsCorr.BackColor = System.Drawing.SystemColors.Window
           Me.UncMedTaxTipsCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncMedTaxTipsCorr.Location = New System.Drawing.Point(380, 915)
           Me.UncMedTaxTipsCorr.MaxLength = 16
           Me.UncMedTaxTipsCorr.Name = "UncMedTaxTipsCorr"
           Me.UncMedTaxTipsCorr.Size = New System.Drawing.Size(155, 21)
           Me.UncMedTaxTipsCorr.TabIndex = 156
           Me.UncMedTaxTipsCorr.Tag = "W2Data"
           Me.UncMedTaxTipsCorr.Text = ""
           Me.UncMedTaxTipsCorr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'UncMedTaxTipsDiff
           '
           Me.UncMedTaxTipsDiff.BackColor = System.Drawing.SystemColors.Control
           Me.UncMedTaxTipsDiff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncMedTaxTipsDiff.Location = New System.Drawing.Point(540, 915)
           Me.UncMedTaxTipsDiff.MaxLength = 16
           Me.UncMedTaxTipsDiff.Name = "UncMedTaxTipsDiff"
           Me.UncMedTaxTipsDiff.ReadOnly = True
           Me.UncMedTaxTipsDiff.Size = New System.Drawing.Size(160, 21)
           Me.UncMedTaxTipsDiff.TabIndex = 157
           Me.UncMedTaxTipsDiff.Tag = "W2Data"
           Me.UncMedTaxTipsDiff.Text = ""
           Me.UncMedTaxTipsDiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'lblReasons
           '
           Me.lblReasons.Location = New System.Drawing.Point(10, 960)
           Me.lblReasons.Name = "lblReasons"
           Me.lblReasons.Size = New System.Drawing.Size(160, 16)
           Me.lblReasons.TabIndex = 159
           Me.lblReasons.Text = "Razones para el cambio:"
           '
           'ReasonsChange
           '
           Me.ReasonsChange.BackColor = System.Drawing.SystemColors.Window
           Me.ReasonsChange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ReasonsChange.Location = New System.Drawing.Point(10, 980)
           Me.ReasonsChange.MaxLength = 255
           Me.ReasonsChange.Name = "ReasonsChange"
           Me.ReasonsChange.Size = New System.Drawing.Size(700, 21)
           Me.ReasonsChange.TabIndex = 162
           Me.ReasonsChange.Tag = "W2Data"
           Me.ReasonsChange.Text = ""
           '
           'lblControlNumber
           '
           Me.lblControlNumber.Location = New System.Drawing.Point(10, 1005)
           Me.lblControlNumber.Name = "lblControlNumber"
           Me.lblControlNumber.Size = New System.Drawing.Size(160, 16)
           Me.lblControlNumber.TabIndex = 163
           Me.lblControlNumber.Text = "Número Control"
           '
           'ControlNumberCorr
           '
           Me.ControlNumberCorr.BackColor = System.Drawing.SystemColors.Control
           Me.ControlNumberCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ControlNumberCorr.Location = New System.Drawing.Point(10, 1030)
           Me.ControlNumberCorr.MaxLength = 9
           Me.ControlNumberCorr.Name = "ControlNumberCorr"
           Me.ControlNumberCorr.ReadOnly = True
           Me.ControlNumberCorr.Size = New System.Drawing.Size(160, 21)
           Me.ControlNumberCorr.TabIndex = 164
           Me.ControlNumberCorr.Tag = "W2Data"
           Me.ControlNumberCorr.Text = ""
           '
           'lblOriginalNumControl
           '
           Me.lblOriginalNumControl.Location = New System.Drawing.Point(405, 1005)
           Me.lblOriginalNumControl.Name = "lblOriginalNumControl"
           Me.lblOriginalNumControl.Size = New System.Drawing.Size(260, 16)
           Me.lblOriginalNumControl.TabIndex = 165
           Me.lblOriginalNumControl.Text = "Número Control del Comprobante Original"
           '
           'ControlNumber
           '
           Me.ControlNumber.BackColor = System.Drawing.SystemColors.Control
           Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ControlNumber.Location = New System.Drawing.Point(405, 1030)
           Me.ControlNumber.MaxLength = 9
           Me.ControlNumber.Name = "ControlNumber"
           Me.ControlNumber.ReadOnly = True
           Me.ControlNumber.Size = New System.Drawing.Size(245, 21)
           Me.ControlNumber.TabIndex = 166
           Me.ControlNumber.Tag = "W2Data"
           Me.ControlNumber.Text = ""
           Me.ControlNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
           '
           'cmdCancel
           '
           Me.cmdCancel.BackColor = System.Drawing.Color.Gold
           Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
           Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdCancel.Location = New System.Drawing.Point(355, 1060)
           Me.cmdCancel.Name = "cmdCancel"
           Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
           Me.cmdCancel.TabIndex = 168
           Me.cmdCancel.Text = "&Cancelar"
           '
           'cmdSave
           '
           Me.cmdSave.BackColor = System.Drawing.Color.Gold
           Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
           Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdSave.Location = New System.Drawing.Point(160, 1060)
           Me.cmdSave.Name = "cmdSave"
           Me.cmdSave.Size = New System.Drawing.Size(136, 32)
           Me.cmdSave.TabIndex = 167
           Me.cmdSave.Text = "&Almacenar"
           '
           'lblTitle1
           '
           Me.lblTitle1.BackColor = System.Drawing.Color.Gold
           Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
           Me.lblTitle1.Location = New System.Drawing.Point(5, 5)
           Me.lblTitle1.Name = "lblTitle1"
           Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblTitle1.Size = New System.Drawing.Size(700, 27)
           Me.lblTitle1.TabIndex = 0
           Me.lblTitle1.Text = "Formulario 499R-2c/W-2cPR CORRECCIÓN AL COMPROBANTE DE RETENCIÓN"
           Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
           '
           'EFiled
           '
           Me.EFiled.Anchor = CType(0, System.Windows.Forms.AnchorStyles)
           Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
           Me.EFiled.Location = New System.Drawing.Point(440, 15282)
           Me.EFiled.Name = "EFiled"
           Me.EFiled.ReadOnly = True
           Me.EFiled.Size = New System.Drawing.Size(80, 21)
           Me.EFiled.TabIndex = 197
           Me.EFiled.TabStop = False
           Me.EFiled.Tag = "W2Data"
           Me.EFiled.Text = ""
           Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'EntityID
           '
           Me.EntityID.Anchor = CType(0, System.Windows.Forms.AnchorStyles)
           Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
           Me.EntityID.Location = New System.Drawing.Point(540, 14982)
           Me.EntityID.Name = "EntityID"
           Me.EntityID.ReadOnly = True
           Me.EntityID.Size = New System.Drawing.Size(80, 21)
           Me.EntityID.TabIndex = 198
           Me.EntityID.TabStop = False
           Me.EntityID.Tag = "W2Data"
           Me.EntityID.Text = ""
           Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
           '
           'UncMedTaxTips
           '
           Me.UncMedTaxTips.BackColor = System.Drawing.Color.Aqua
           Me.UncMedTaxTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncMedTaxTips.Location = New System.Drawing.Point(85, 935)
           Me.UncMedTaxTips.MaxLength = 16
           Me.UncMedTaxTips.Name = "UncMedTaxTips"
           Me.UncMedTaxTips.Size = New System.Drawing.Size(95, 21)
           Me.UncMedTaxTips.TabIndex = 158
           Me.UncMedTaxTips.Tag = "W2Data"
           Me.UncMedTaxTips.Text = ""
           '
           'UncSocSecTaxTips
           '
           Me.UncSocSecTaxTips.BackColor = System.Drawing.Color.Aqua
           Me.UncSocSecTaxTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.UncSocSecTaxTips.Location = New System.Drawing.Point(85, 905)
           Me.UncSocSecTaxTips.MaxLength = 16
           Me.UncSocSecTaxTips.Name = "UncSocSecTaxTips"
           Me.UncSocSecTaxTips.Size = New System.Drawing.Size(95, 21)
           Me.UncSocSecTaxTips.TabIndex = 153
           Me.UncSocSecTaxTips.Tag = "W2Data"
           Me.UncSocSecTaxTips.Text = ""
           '
           'SocSecTips
           '
           Me.SocSecTips.BackColor = System.Drawing.Color.Aqua
           Me.SocSecTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTips.Location = New System.Drawing.Point(90, 875)
           Me.SocSecTips.MaxLength = 16
           Me.SocSecTips.Name = "SocSecTips"
           Me.SocSecTips.Size = New System.Drawing.Size(95, 21)
           Me.SocSecTips.TabIndex = 146
           Me.SocSecTips.Tag = "W2Data"
           Me.SocSecTips.Text = ""
           '
           'MedTaxWithheld
           '
           Me.MedTaxWithheld.BackColor = System.Drawing.Color.Aqua
           Me.MedTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedTaxWithheld.Location = New System.Drawing.Point(85, 845)
           Me.MedTaxWithheld.MaxLength = 16
           Me.MedTaxWithheld.Name = "MedTaxWithheld"
           Me.MedTaxWithheld.Size = New System.Drawing.Size(95, 21)
           Me.MedTaxWithheld.TabIndex = 139
           Me.MedTaxWithheld.Tag = "W2Data"
           Me.MedTaxWithheld.Text = ""
           '
           'MedWagesTips
           '
           Me.MedWagesTips.BackColor = System.Drawing.Color.Aqua
           Me.MedWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.MedWagesTips.Location = New System.Drawing.Point(85, 815)
           Me.MedWagesTips.MaxLength = 16
           Me.MedWagesTips.Name = "MedWagesTips"
           Me.MedWagesTips.Size = New System.Drawing.Size(95, 21)
           Me.MedWagesTips.TabIndex = 133
           Me.MedWagesTips.Tag = "W2Data"
           Me.MedWagesTips.Text = ""
           '
           'SocSecTaxWithheld
           '
           Me.SocSecTaxWithheld.BackColor = System.Drawing.Color.Aqua
           Me.SocSecTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecTaxWithheld.Location = New System.Drawing.Point(85, 785)
           Me.SocSecTaxWithheld.MaxLength = 16
           Me.SocSecTaxWithheld.Name = "SocSecTaxWithheld"
           Me.SocSecTaxWithheld.Size = New System.Drawing.Size(95, 21)
           Me.SocSecTaxWithheld.TabIndex = 127
           Me.SocSecTaxWithheld.Tag = "W2Data"
           Me.SocSecTaxWithheld.Text = ""
           '
           'SocSecWages
           '
           Me.SocSecWages.BackColor = System.Drawing.Color.Aqua
           Me.SocSecWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocSecWages.Location = New System.Drawing.Point(85, 755)
           Me.SocSecWages.MaxLength = 16
           Me.SocSecWages.Name = "SocSecWages"
           Me.SocSecWages.Size = New System.Drawing.Size(95, 21)
           Me.SocSecWages.TabIndex = 120
           Me.SocSecWages.Tag = "W2Data"
           Me.SocSecWages.Text = ""
           '
           'ContCODAPlans
           '
           Me.ContCODAPlans.BackColor = System.Drawing.Color.Aqua
           Me.ContCODAPlans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ContCODAPlans.Location = New System.Drawing.Point(85, 725)
           Me.ContCODAPlans.MaxLength = 16
           Me.ContCODAPlans.Name = "ContCODAPlans"
           Me.ContCODAPlans.Size = New System.Drawing.Size(95, 21)
           Me.ContCODAPlans.TabIndex = 114
           Me.ContCODAPlans.Tag = "W2Data"
           Me.ContCODAPlans.Text = ""
           '
           'RetirementFund
           '
           Me.RetirementFund.BackColor = System.Drawing.Color.Aqua
           Me.RetirementFund.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.RetirementFund.Location = New System.Drawing.Point(85, 695)
           Me.RetirementFund.MaxLength = 16
           Me.RetirementFund.Name = "RetirementFund"
           Me.RetirementFund.Size = New System.Drawing.Size(95, 21)
           Me.RetirementFund.TabIndex = 108
           Me.RetirementFund.Tag = "W2Data"
           Me.RetirementFund.Text = ""
           '
           'TaxWithheld
           '
           Me.TaxWithheld.BackColor = System.Drawing.Color.Aqua
           Me.TaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TaxWithheld.Location = New System.Drawing.Point(85, 665)
           Me.TaxWithheld.MaxLength = 16
           Me.TaxWithheld.Name = "TaxWithheld"
           Me.TaxWithheld.Size = New System.Drawing.Size(95, 21)
           Me.TaxWithheld.TabIndex = 101
           Me.TaxWithheld.Tag = "W2Data"
           Me.TaxWithheld.Text = ""
           '
           'ReimbursedExpenses
           '
           Me.ReimbursedExpenses.BackColor = System.Drawing.Color.Aqua
           Me.ReimbursedExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.ReimbursedExpenses.Location = New System.Drawing.Point(85, 635)
           Me.ReimbursedExpenses.MaxLength = 16
           Me.ReimbursedExpenses.Name = "ReimbursedExpenses"
           Me.ReimbursedExpenses.Size = New System.Drawing.Size(95, 21)
           Me.ReimbursedExpenses.TabIndex = 95
           Me.ReimbursedExpenses.Tag = "W2Data"
           Me.ReimbursedExpenses.Text = ""
           '
           'Tips
           '
           Me.Tips.BackColor = System.Drawing.Color.Aqua
           Me.Tips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Tips.Location = New System.Drawing.Point(85, 575)
           Me.Tips.MaxLength = 16
           Me.Tips.Name = "Tips"
           Me.Tips.Size = New System.Drawing.Size(95, 21)
           Me.Tips.TabIndex = 79
           Me.Tips.Tag = "W2Data"
           Me.Tips.Text = ""
           '
           'Allowances
           '
           Me.Allowances.BackColor = System.Drawing.Color.Aqua
           Me.Allowances.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Allowances.Location = New System.Drawing.Point(85, 550)
           Me.Allowances.MaxLength = 16
           Me.Allowances.Name = "Allowances"
           Me.Allowances.Size = New System.Drawing.Size(95, 21)
           Me.Allowances.TabIndex = 73
           Me.Allowances.Tag = "W2Data"
           Me.Allowances.Text = ""
           '
           'Commissions
           '
           Me.Commissions.BackColor = System.Drawing.Color.Aqua
           Me.Commissions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Commissions.Location = New System.Drawing.Point(85, 520)
           Me.Commissions.MaxLength = 16
           Me.Commissions.Name = "Commissions"
           Me.Commissions.Size = New System.Drawing.Size(95, 21)
           Me.Commissions.TabIndex = 67
           Me.Commissions.Tag = "W2Data"
           Me.Commissions.Text = ""
           '
           'Wages
           '
           Me.Wages.BackColor = System.Drawing.Color.Aqua
           Me.Wages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.Wages.Location = New System.Drawing.Point(85, 490)
           Me.Wages.MaxLength = 16
           Me.Wages.Name = "Wages"
           Me.Wages.Size = New System.Drawing.Size(95, 21)
           Me.Wages.TabIndex = 61
           Me.Wages.Tag = "W2Data"
           Me.Wages.Text = ""
           '
           'CostPensionAnnuity
           '
           Me.CostPensionAnnuity.BackColor = System.Drawing.Color.Aqua
           Me.CostPensionAnnuity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CostPensionAnnuity.Location = New System.Drawing.Point(85, 460)
           Me.CostPensionAnnuity.MaxLength = 16
           Me.CostPensionAnnuity.Name = "CostPensionAnnuity"
           Me.CostPensionAnnuity.Size = New System.Drawing.Size(95, 21)
           Me.CostPensionAnnuity.TabIndex = 55
           Me.CostPensionAnnuity.Tag = "W2Data"
           Me.CostPensionAnnuity.Text = ""
           '
           'SocialSecurityNo
           '
           Me.SocialSecurityNo.BackColor = System.Drawing.Color.Aqua
           Me.SocialSecurityNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SocialSecurityNo.Location = New System.Drawing.Point(10, 395)
           Me.SocialSecurityNo.MaxLength = 9
           Me.SocialSecurityNo.Name = "SocialSecurityNo"
           Me.SocialSecurityNo.Size = New System.Drawing.Size(165, 21)
           Me.SocialSecurityNo.TabIndex = 48
           Me.SocialSecurityNo.Tag = "W2Data"
           Me.SocialSecurityNo.Text = ""
           '
           'CompleteName
           '
           Me.CompleteName.BackColor = System.Drawing.Color.Aqua
           Me.CompleteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.CompleteName.Location = New System.Drawing.Point(350, 400)
           Me.CompleteName.MaxLength = 40
           Me.CompleteName.Name = "CompleteName"
           Me.CompleteName.Size = New System.Drawing.Size(328, 21)
           Me.CompleteName.TabIndex = 51
           Me.CompleteName.Tag = "W2Data"
           Me.CompleteName.Text = ""
           '
           'TotalWages
           '
           Me.TotalWages.BackColor = System.Drawing.Color.Aqua
           Me.TotalWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.TotalWages.Location = New System.Drawing.Point(85, 605)
           Me.TotalWages.MaxLength = 16
           Me.TotalWages.Name = "TotalWages"
           Me.TotalWages.Size = New System.Drawing.Size(95, 21)
           Me.TotalWages.TabIndex = 89
           Me.TotalWages.Tag = ""
           Me.TotalWages.Text = ""
           '
           'cmdClose
           '
           Me.cmdClose.BackColor = System.Drawing.Color.Gold
           Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
           Me.cmdClose.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdClose.Location = New System.Drawing.Point(355, 1060)
           Me.cmdClose.Name = "cmdClose"
           Me.cmdClose.Size = New System.Drawing.Size(136, 32)
           Me.cmdClose.TabIndex = 220
           Me.cmdClose.Text = "&Cerrar"
           '
           'cmdPrint
           '
           Me.cmdPrint.BackColor = System.Drawing.Color.Gold
           Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
           Me.cmdPrint.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.cmdPrint.Location = New System.Drawing.Point(160, 1060)
           Me.cmdPrint.Name = "cmdPrint"
           Me.cmdPrint.Size = New System.Drawing.Size(136, 32)
           Me.cmdPrint.TabIndex = 219
           Me.cmdPrint.Text = "&Imprimir"
           '
           'F499R2cW2cID
           '
           Me.F499R2cW2cID.BackColor = System.Drawing.Color.Aqua
           Me.F499R2cW2cID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.F499R2cW2cID.Location = New System.Drawing.Point(200, 950)
           Me.F499R2cW2cID.MaxLength = 16
           Me.F499R2cW2cID.Name = "F499R2cW2cID"
           Me.F499R2cW2cID.Size = New System.Drawing.Size(95, 21)
           Me.F499R2cW2cID.TabIndex = 160
           Me.F499R2cW2cID.Tag = "ID"
           Me.F499R2cW2cID.Text = ""
           '
           'F499R2cW2cIDCorr
           '
           Me.F499R2cW2cIDCorr.BackColor = System.Drawing.Color.Aqua
           Me.F499R2cW2cIDCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.F499R2cW2cIDCorr.Location = New System.Drawing.Point(315, 950)
           Me.F499R2cW2cIDCorr.MaxLength = 16
           Me.F499R2cW2cIDCorr.Name = "F499R2cW2cIDCorr"
           Me.F499R2cW2cIDCorr.Size = New System.Drawing.Size(95, 21)
           Me.F499R2cW2cIDCorr.TabIndex = 161
           Me.F499R2cW2cIDCorr.Tag = "ID"
           Me.F499R2cW2cIDCorr.Text = ""
           '
           'SpouseSocSecNo
           '
           Me.SpouseSocSecNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.SpouseSocSecNo.Location = New System.Drawing.Point(355, 91)
           Me.SpouseSocSecNo.MaxLength = 9
           Me.SpouseSocSecNo.Name = "SpouseSocSecNo"
           Me.SpouseSocSecNo.Size = New System.Drawing.Size(120, 21)
           Me.SpouseSocSecNo.TabIndex = 26
           Me.SpouseSocSecNo.Tag = "W2Data"
           Me.SpouseSocSecNo.Text = ""
           '
           'lblSpouse
           '
           Me.lblSpouse.Location = New System.Drawing.Point(350, 40)
           Me.lblSpouse.Name = "lblSpouse"
           Me.lblSpouse.Size = New System.Drawing.Size(128, 36)
           Me.lblSpouse.TabIndex = 24
           Me.lblSpouse.Text = "2b. Num. De Seguro Social Conyugue"
           Me.lblSpouse.TextAlign = System.Drawing.ContentAlignment.TopCenter
           '
           'OperationCloseDateCorr
           '
           Me.OperationCloseDateCorr.BackColor = System.Drawing.Color.Aqua
           Me.OperationCloseDateCorr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
           Me.OperationCloseDateCorr.Location = New System.Drawing.Point(95, 120)
           Me.OperationCloseDateCorr.MaxLength = 16
           Me.OperationCloseDateCorr.Name = "OperationCloseDateCorr"
           Me.OperationCloseDateCorr.Size = New System.Drawing.Size(95, 21)
           Me.OperationCloseDateCorr.TabIndex = 8
           Me.OperationCloseDateCorr.Tag = "W2Data"
           Me.OperationCloseDateCorr.Text = ""
           '
           'SocSecTipsFlag
           '
           Me.SocSecTipsFlag.Location = New System.Drawing.Point(364, 855)
           Me.SocSecTipsFlag.Name = "SocSecTipsFlag"
           Me.SocSecTipsFlag.Size = New System.Drawing.Size(20, 24)
           Me.SocSecTipsFlag.TabIndex = 141
           Me.SocSecTipsFlag.Tag = "W2Data"
           '
           'MedTaxWithheldFlag
           '
           Me.MedTaxWithheldFlag.Location = New System.Drawing.Point(364, 823)
           Me.MedTaxWithheldFlag.Name = "MedTaxWithheldFlag"
           Me.MedTaxWithheldFlag.Size = New System.Drawing.Size(20, 24)
           Me.MedTaxWithheldFlag.TabIndex = 135
           Me.MedTaxWithheldFlag.Tag = "W2Data"
           '
           'MedWagesTipsFlag
           '
           Me.MedWagesTipsFlag.Location = New System.Drawing.Point(364, 794)
           Me.MedWagesTipsFlag.Name = "MedWagesTipsFlag"
           Me.MedWagesTipsFlag.Size = New System.Drawing.Size(20, 24)
           Me.MedWagesTipsFlag.TabIndex = 129
           Me.MedWagesTipsFlag.Tag = "W2Data"
           '
           'SocSecTaxWithheldFlag
           '
           Me.SocSecTaxWithheldFlag.Location = New System.Drawing.Point(364, 765)
           Me.SocSecTaxWithheldFlag.Name = "SocSecTaxWithheldFlag"
           Me.SocSecTaxWithheldFlag.Size = New System.Drawing.Size(11, 24)
           Me.SocSecTaxWithheldFlag.TabIndex = 221
           Me.SocSecTaxWithheldFlag.Tag = "W2Data"
           '
           'SocSecWagesFlag
           '
           Me.SocSecWagesFlag.Location = New System.Drawing.Point(365, 735)
           Me.SocSecWagesFlag.Name = "SocSecWagesFlag"
           Me.SocSecWagesFlag.Size = New System.Drawing.Size(11, 24)
           Me.SocSecWagesFlag.TabIndex = 222
           Me.SocSecWagesFlag.Tag = "W2Data"
           '
           'ContCODAPlansFlag
           '
           Me.ContCODAPlansFlag.Location = New System.Drawing.Point(365, 705)
           Me.ContCODAPlansFlag.Name = "ContCODAPlansFlag"
           Me.ContCODAPlansFlag.Size = New System.Drawing.Size(10, 24)
           Me.ContCODAPlansFlag.TabIndex = 223
           Me.ContCODAPlansFlag.Tag = "W2Data"
           '
           'RetirementFundFlag
           '
           Me.RetirementFundFlag.Location = New System.Drawing.Point(365, 675)
           Me.RetirementFundFlag.Name = "RetirementFundFlag"
           Me.RetirementFundFlag.Size = New System.Drawing.Size(11, 24)
           Me.RetirementFundFlag.TabIndex = 224
           Me.RetirementFundFlag.Tag = "W2Data"
           '
           'TaxWithheldFlag
           '
           Me.TaxWithheldFlag.Location = New System.Drawing.Point(365, 645)
           Me.TaxWithheldFlag.Name = "TaxWithheldFlag"
           Me.TaxWithheldFlag.Size = New System.Drawing.Size(11, 24)
           Me.TaxWithheldFlag.TabIndex = 225
           Me.TaxWithheldFlag.Tag = "W2Data"
           '
           'ReimbursedExpensesFlag
           '
           Me.ReimbursedExpensesFlag.Location = New System.Drawing.Point(365, 615)
           Me.ReimbursedExpensesFlag.Name = "ReimbursedExpensesFlag"
           Me.ReimbursedExpensesFlag.Size = New System.Drawing.Size(11, 24)
           Me.ReimbursedExpensesFlag.TabIndex = 226
           Me.ReimbursedExpensesFlag.Tag = "W2Data"
           '
           'TipsFlag
           '
           Me.TipsFlag.Location = New System.Drawing.Point(365, 555)
           Me.TipsFlag.Name = "TipsFlag"
           Me.TipsFlag.Size = New System.Drawing.Size(11, 24)
           Me.TipsFlag.TabIndex = 227
           Me.TipsFlag.Tag = "W2Data"
           '
           'AllowancesFlag
           '
           Me.AllowancesFlag.Location = New System.Drawing.Point(365, 530)
           Me.AllowancesFlag.Name = "AllowancesFlag"
           Me.AllowancesFlag.Size = New System.Drawing.Size(11, 24)
           Me.AllowancesFlag.TabIndex = 228
           Me.AllowancesFlag.Tag = "W2Data"
           '
           'CommissionsFlag
           '
           Me.CommissionsFlag.Location = New System.Drawing.Point(365, 500)
           Me.CommissionsFlag.Name = "CommissionsFlag"
           Me.CommissionsFlag.Size = New System.Drawing.Size(11, 24)
           Me.CommissionsFlag.TabIndex = 229
           Me.CommissionsFlag.Tag = "W2Data"
           '
           'WagesFlag
           '
           Me.WagesFlag.Location = New System.Drawing.Point(365, 470)
           Me.WagesFlag.Name = "WagesFlag"
           Me.WagesFlag.Size = New System.Drawing.Size(11, 24)
           Me.WagesFlag.TabIndex = 230
           Me.WagesFlag.Tag = "W2Data"
           '
           'CostPensionAnnuityFlag
           '
           Me.CostPensionAnnuityFlag.Location = New System.Drawing.Point(365, 440)
           Me.CostPensionAnnuityFlag.Name = "CostPensionAnnuityFlag"
           Me.CostPensionAnnuityFlag.Size = New System.Drawing.Size(11, 24)
           Me.CostPensionAnnuityFlag.TabIndex = 231
           Me.CostPensionAnnuityFlag.Tag = "W2Data"
           '
           'NameIncorrFlag
           '
           Me.NameIncorrFlag.Location = New System.Drawing.Point(335, 365)
           Me.NameIncorrFlag.Name = "NameIncorrFlag"
           Me.NameIncorrFlag.Size = New System.Drawing.Size(11, 24)
           Me.NameIncorrFlag.TabIndex = 232
           Me.NameIncorrFlag.Tag = "W2Data"
           '
           'SocSecIncorrFlag
           '
           Me.SocSecIncorrFlag.Location = New System.Drawing.Point(180, 365)
           Me.SocSecIncorrFlag.Name = "SocSecIncorrFlag"
           Me.SocSecIncorrFlag.Size = New System.Drawing.Size(11, 24)
           Me.SocSecIncorrFlag.TabIndex = 233
           Me.SocSecIncorrFlag.Tag = "W2Data"
           '
           'frm499R2cW2c
           '
           Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
           Me.AutoScroll = True
           Me.ClientSize = New System.Drawing.Size(718, 626)
           Me.Controls.Add(Me.SocSecIncorrFlag)
           Me.Controls.Add(Me.NameIncorrFlag)
           Me.Controls.Add(Me.CostPensionAnnuityFlag)
           Me.Controls.Add(Me.WagesFlag)
           Me.Controls.Add(Me.CommissionsFlag)
           Me.Controls.Add(Me.AllowancesFlag)
           Me.Controls.Add(Me.TipsFlag)
           Me.Controls.Add(Me.ReimbursedExpensesFlag)
           Me.Controls.Add(Me.TaxWithheldFlag)
           Me.Controls.Add(Me.RetirementFundFlag)
           Me.Controls.Add(Me.ContCODAPlansFlag)
           Me.Controls.Add(Me.SocSecWagesFlag)
           Me.Controls.Add(Me.SocSecTaxWithheldFlag)
           Me.Controls.Add(Me.MedWagesTipsCorr)
           Me.Controls.Add(Me.MedTaxWithheldCorr)
           Me.Controls.Add(Me.SocSecTipsCorr)
           Me.Controls.Add(Me.OperationCloseDateCorr)
           Me.Controls.Add(Me.SpouseSocSecNo)
           Me.Controls.Add(Me.F499R2cW2cIDCorr)
           Me.Controls.Add(Me.F499R2cW2cID)
           Me.Controls.Add(Me.TotalWages)
           Me.Controls.Add(Me.CompleteName)
           Me.Controls.Add(Me.SocialSecurityNo)
           Me.Controls.Add(Me.UncMedTaxTips)
           Me.Controls.Add(Me.UncSocSecTaxTips)
           Me.Controls.Add(Me.SocSecTips)
           Me.Controls.Add(Me.MedTaxWithheld)
           Me.Controls.Add(Me.MedWagesTips)
           Me.Controls.Add(Me.SocSecTaxWithheld)
           Me.Controls.Add(Me.SocSecWages)
           Me.Controls.Add(Me.ContCODAPlans)
           Me.Controls.Add(Me.RetirementFund)
           Me.Controls.Add(Me.TaxWithheld)
           Me.Controls.Add(Me.ReimbursedExpenses)
           Me.Controls.Add(Me.Tips)
           Me.Controls.Add(Me.Allowances)
           Me.Controls.Add(Me.Commissions)
           Me.Controls.Add(Me.Wages)
           Me.Controls.Add(Me.CostPensionAnnuity)
           Me.Controls.Add(Me.EntityID)
           Me.Controls.Add(Me.EFiled)
           Me.Controls.Add(Me.ControlNumber)
           Me.Controls.Add(Me.ControlNumberCorr)
           Me.Controls.Add(Me.ReasonsChange)
           Me.Controls.Add(Me.UncMedTaxTipsDiff)
           Me.Controls.Add(Me.UncMedTaxTipsCorr)
           Me.Controls.Add(Me.UncMedTaxTips1)
           Me.Controls.Add(Me.UncSocSecTaxTipsDiff)
           Me.Controls.Add(Me.UncSocSecTaxTipsCorr)
           Me.Controls.Add(Me.UncSocSecTaxTips1)
           Me.Controls.Add(Me.SocSecTipsDiff)
           Me.Controls.Add(Me.SocSecTips1)
           Me.Controls.Add(Me.MedTaxWithheldDiff)
           Me.Controls.Add(Me.MedTaxWithheld1)
           Me.Controls.Add(Me.MedWagesTipsDiff)
           Me.Controls.Add(Me.MedWagesTips1)
           Me.Controls.Add(Me.SocSecTaxWithheldDiff)
           Me.Controls.Add(Me.SocSecTaxWithheldCorr)
           Me.Controls.Add(Me.SocSecTaxWithheld1)
           Me.Controls.Add(Me.SocSecWagesDiff)
           Me.Controls.Add(Me.SocSecWagesCorr)
           Me.Controls.Add(Me.SocSecWages1)
           Me.Controls.Add(Me.ContCODAPlansDiff)
           Me.Controls.Add(Me.ContCODAPlansCorr)
           Me.Controls.Add(Me.ContCODAPlans1)
           Me.Controls.Add(Me.RetirementFundDiff)
           Me.Controls.Add(Me.RetirementFundCorr)
           Me.Controls.Add(Me.RetirementFund1)
           Me.Controls.Add(Me.TaxWithheldDiff)
           Me.Controls.Add(Me.TaxWithheldCorr)
           Me.Controls.Add(Me.TaxWithheld1)
           Me.Controls.Add(Me.ReimbursedExpensesDiff)
           Me.Controls.Add(Me.TotalWagesDiff)
           Me.Controls.Add(Me.TipsDiff)
           Me.Controls.Add(Me.AllowancesDiff)
           Me.Controls.Add(Me.CommissionsDiff)
           Me.Controls.Add(Me.WagesDiff)
           Me.Controls.Add(Me.CostPensionAnnuityDiff)
           Me.Controls.Add(Me.ReimbursedExpensesCorr)
           Me.Controls.Add(Me.TotalWagesCorr)
           Me.Controls.Add(Me.TipsCorr)
           Me.Controls.Add(Me.AllowancesCorr)
           Me.Controls.Add(Me.CommissionsCorr)
           Me.Controls.Add(Me.WagesCorr)
           Me.Controls.Add(Me.CostPensionAnnuityCorr)
           Me.Controls.Add(Me.ReimbursedExpenses1)
           Me.Controls.Add(Me.TotalWages1)
           Me.Controls.Add(Me.Tips1)
           Me.Controls.Add(Me.Allowances1)
           Me.Controls.Add(Me.Commissions1)
           Me.Controls.Add(Me.Wages1)
           Me.Controls.Add(Me.CostPensionAnnuity1)
           Me.Controls.Add(Me.CompleteName1)
           Me.Controls.Add(Me.SocialSecurityNo1)
           Me.Controls.Add(Me.CompanyPhone)
           Me.Controls.Add(Me.CompanyZipCode)
           Me.Controls.Add(Me.CompanyZipCodeExt)
           Me.Controls.Add(Me.CompanyState)
           Me.Controls.Add(Me.CompanyCity)
           Me.Controls.Add(Me.CompanyAddress2)
           Me.Controls.Add(Me.CompanyAddress1)
           Me.Controls.Add(Me.CompanyName)
           Me.Controls.Add(Me.ZipCodeCorr)
           Me.Controls.Add(Me.ZipCodeExtCorr)
           Me.Controls.Add(Me.StateCorr)
           Me.Controls.Add(Me.CityCorr)
           Me.Controls.Add(Me.Address2Corr)
           Me.Controls.Add(Me.Address1Corr)
           Me.Controls.Add(Me.SurnameCorr)
           Me.Controls.Add(Me.MiddleNameCorr)
           Me.Controls.Add(Me.FirstNameCorr)
           Me.Controls.Add(Me.CompanyIDNumber)
           Me.Controls.Add(Me.SocialSecurityNoCorr)
           Me.Controls.Add(Me.OperationCloseDateCorrTMP)
           Me.Controls.Add(Me.PayYearCorr)
           Me.Controls.Add(Me.MedWagesTipsFlag)
           Me.Controls.Add(Me.MedTaxWithheldFlag)
           Me.Controls.Add(Me.SocSecTipsFlag)
           Me.Controls.Add(Me.lblSpouse)
           Me.Controls.Add(Me.cmdCancel)
           Me.Controls.Add(Me.cmdSave)
           Me.Controls.Add(Me.cmdClose)
           Me.Controls.Add(Me.cmdPrint)
           Me.Controls.Add(Me.lblTitle1)
           Me.Controls.Add(Me.lblOriginalNumControl)
           Me.Controls.Add(Me.lblControlNumber)
           Me.Controls.Add(Me.lblReasons)
           Me.Controls.Add(Me.UncMedTaxTipsFlag)
           Me.Controls.Add(Me.lblLine23b)
           Me.Controls.Add(Me.lblLine23a)
           Me.Controls.Add(Me.UncSocSecTaxTipsFlag)
           Me.Controls.Add(Me.lblLine22b)
           Me.Controls.Add(Me.lblLine22a)
           Me.Controls.Add(Me.lblLine21)
           Me.Controls.Add(Me.lblLine20)
           Me.Controls.Add(Me.lblLine19b)
           Me.Controls.Add(Me.lblLine19a)
           Me.Controls.Add(Me.lblLine18)
           Me.Controls.Add(Me.lblLine17)
           Me.Controls.Add(Me.lblLine16b)
           Me.Controls.Add(Me.lblLine16a)
           Me.Controls.Add(Me.lblLine15)
           Me.Controls.Add(Me.lblLine14)
           Me.Controls.Add(Me.lblLine12)
           Me.Controls.Add(Me.lblLine11)
           Me.Controls.Add(Me.lblLine8)
           Me.Controls.Add(Me.lblLine13)
           Me.Controls.Add(Me.lblLine9)
           Me.Controls.Add(Me.lblLine10)
           Me.Controls.Add(Me.lblLine7)
           Me.Controls.Add(Me.lblTitle6)
           Me.Controls.Add(Me.lblTitle5)
           Me.Controls.Add(Me.lblTitle4)
           Me.Controls.Add(Me.lblTitle3)
           Me.Controls.Add(Me.lblIncorrEmployeeName)
           Me.Controls.Add(Me.lblSocSecIncorr)
           Me.Controls.Add(Me.lblTitle2)
           Me.Controls.Add(Me.lblCompanyTelephone)
           Me.Controls.Add(Me.lblCompanyZipCode)
           Me.Controls.Add(Me.lblCompanyState)
           Me.Controls.Add(Me.lblCompanyCity)
           Me.Controls.Add(Me.lblCompanyName)
           Me.Controls.Add(Me.lblZipCode)
           Me.Controls.Add(Me.lblState)
           Me.Controls.Add(Me.lblMunicipality)
           Me.Controls.Add(Me.lblPostalAddress)
           Me.Controls.Add(Me.lkbDate)
           Me.Controls.Add(Me.lblLastName)
           Me.Controls.Add(Me.lblInitial)
           Me.Controls.Add(Me.lblName)
           Me.Controls.Add(Me.lblEmployerID)
           Me.Controls.Add(Me.lblEmployeeID)
           Me.Controls.Add(Me.lblYear)
           Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
           Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
           Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
           Me.Menu = Me.MenuF49R2W2_SPA
           Me.MinimumSize = New System.Drawing.Size(735, 483)
           Me.Name = "frm499R2cW2c"
           Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
           Me.Text = "Formulario 499R-2c/W-2cPR CORRECCIÓN AL COMPROBANTE DE RETENCIÓN"
           Me.ResumeLayout(False)

       End Sub

#End Region

End Class
