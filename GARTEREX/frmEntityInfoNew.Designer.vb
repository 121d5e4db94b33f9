Partial Class frmEntityInfoNew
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

    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents CompanyZipCode As System.Windows.Forms.TextBox
    Friend WithEvents CompanyZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents SpecialistNumber As System.Windows.Forms.TextBox
    Friend WithEvents PINSocSec As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents CompanyPhoneTMP As AxMSMask.AxMaskEdBox
    Friend WithEvents CompanyPhone As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTypeBox As MellaLix.CustomGRBOX
    Friend WithEvents CompanyTypeofBusiness As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents lblTelephone As System.Windows.Forms.Label
    Friend WithEvents RB5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblSpecNumber As System.Windows.Forms.Label
    Friend WithEvents lblSSPin As System.Windows.Forms.Label
    Friend WithEvents OperClosingDateTMP As System.Windows.Forms.DateTimePicker
    Friend WithEvents OperClosingDate As System.Windows.Forms.TextBox
    Friend WithEvents EditedFlag As System.Windows.Forms.TextBox
    Friend WithEvents ClosingBussInd As System.Windows.Forms.TextBox
    Friend WithEvents optNo As System.Windows.Forms.RadioButton
    Friend WithEvents optYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblOpDate As System.Windows.Forms.Label
    Friend WithEvents lblEmpCode As System.Windows.Forms.Label
    Friend WithEvents lblPreparerCode As System.Windows.Forms.Label
    Friend WithEvents PreparerCode As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCode As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCodeTMP As System.Windows.Forms.ComboBox
    Friend WithEvents PreparerCodeTMP As System.Windows.Forms.ComboBox
    Friend WithEvents lblQClosing As System.Windows.Forms.Label
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents lblContactPerson As System.Windows.Forms.Label
    Friend WithEvents ContactPhoneTMP As AxMSMask.AxMaskEdBox
    Friend WithEvents ContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblContactPhone As System.Windows.Forms.Label
    Friend WithEvents EmployerPIN As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEntityInfoNew))
        Me.lblName = New System.Windows.Forms.Label
        Me.CompanyName = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblSSN = New System.Windows.Forms.Label
        Me.CompanyIDNumber = New System.Windows.Forms.TextBox
        Me.CompanyAddress1 = New System.Windows.Forms.TextBox
        Me.CompanyAddress2 = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.CompanyCity = New System.Windows.Forms.TextBox
        Me.CompanyState = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.CompanyZipCode = New System.Windows.Forms.TextBox
        Me.CompanyZipCodeExt = New System.Windows.Forms.TextBox
        Me.lblTelephone = New System.Windows.Forms.Label
        Me.OperClosingDateTMP = New System.Windows.Forms.DateTimePicker
        Me.CompanyTypeBox = New MellaLix.CustomGRBOX
        Me.RB5 = New System.Windows.Forms.RadioButton
        Me.RB3 = New System.Windows.Forms.RadioButton
        Me.RB4 = New System.Windows.Forms.RadioButton
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.lblSpecNumber = New System.Windows.Forms.Label
        Me.SpecialistNumber = New System.Windows.Forms.TextBox
        Me.lblSSPin = New System.Windows.Forms.Label
        Me.PINSocSec = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.CompanyPhoneTMP = New AxMSMask.AxMaskEdBox
        Me.CompanyPhone = New System.Windows.Forms.TextBox
        Me.CompanyTypeofBusiness = New System.Windows.Forms.TextBox
        Me.OperClosingDate = New System.Windows.Forms.TextBox
        Me.EditedFlag = New System.Windows.Forms.TextBox
        Me.lblOpDate = New System.Windows.Forms.Label
        Me.ClosingBussInd = New System.Windows.Forms.TextBox
        Me.optNo = New System.Windows.Forms.RadioButton
        Me.optYes = New System.Windows.Forms.RadioButton
        Me.lblQClosing = New System.Windows.Forms.Label
        Me.lblEmpCode = New System.Windows.Forms.Label
        Me.lblPreparerCode = New System.Windows.Forms.Label
        Me.PreparerCode = New System.Windows.Forms.TextBox
        Me.EmployerCode = New System.Windows.Forms.TextBox
        Me.EmployerCodeTMP = New System.Windows.Forms.ComboBox
        Me.PreparerCodeTMP = New System.Windows.Forms.ComboBox
        Me.ContactPerson = New System.Windows.Forms.TextBox
        Me.lblContactPerson = New System.Windows.Forms.Label
        Me.ContactPhoneTMP = New AxMSMask.AxMaskEdBox
        Me.lblContactPhone = New System.Windows.Forms.Label
        Me.ContactPhone = New System.Windows.Forms.TextBox
        Me.EmployerPIN = New System.Windows.Forms.TextBox
        Me.CompanyTypeBox.SuspendLayout()
        CType(Me.CompanyPhoneTMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactPhoneTMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.SystemColors.Control
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(8, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(88, 23)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Nombre"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyName
        '
        Me.CompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyName.Location = New System.Drawing.Point(8, 32)
        Me.CompanyName.MaxLength = 57
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        Me.CompanyName.Size = New System.Drawing.Size(280, 21)
        Me.CompanyName.TabIndex = 1
        Me.CompanyName.Tag = "Data"
        Me.CompanyName.Text = ""
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.SystemColors.Control
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(8, 104)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(272, 23)
        Me.lblAddress.TabIndex = 4
        Me.lblAddress.Text = "Dirección Postal"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSSN
        '
        Me.lblSSN.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSN.Location = New System.Drawing.Point(8, 56)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(223, 23)
        Me.lblSSN.TabIndex = 2
        Me.lblSSN.Text = "Número de Identificación Patronal"
        Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyIDNumber
        '
        Me.CompanyIDNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyIDNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyIDNumber.Location = New System.Drawing.Point(8, 80)
        Me.CompanyIDNumber.MaxLength = 9
        Me.CompanyIDNumber.Name = "CompanyIDNumber"
        Me.CompanyIDNumber.ReadOnly = True
        Me.CompanyIDNumber.Size = New System.Drawing.Size(128, 21)
        Me.CompanyIDNumber.TabIndex = 3
        Me.CompanyIDNumber.Tag = "Data"
        Me.CompanyIDNumber.Text = ""
        '
        'CompanyAddress1
        '
        Me.CompanyAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyAddress1.Location = New System.Drawing.Point(8, 128)
        Me.CompanyAddress1.MaxLength = 22
        Me.CompanyAddress1.Name = "CompanyAddress1"
        Me.CompanyAddress1.Size = New System.Drawing.Size(280, 21)
        Me.CompanyAddress1.TabIndex = 5
        Me.CompanyAddress1.Tag = "Data"
        Me.CompanyAddress1.Text = ""
        '
        'CompanyAddress2
        '
        Me.CompanyAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyAddress2.Location = New System.Drawing.Point(8, 152)
        Me.CompanyAddress2.MaxLength = 22
        Me.CompanyAddress2.Name = "CompanyAddress2"
        Me.CompanyAddress2.Size = New System.Drawing.Size(280, 21)
        Me.CompanyAddress2.TabIndex = 6
        Me.CompanyAddress2.Tag = "Data"
        Me.CompanyAddress2.Text = ""
        '
        'lblCity
        '
        Me.lblCity.BackColor = System.Drawing.SystemColors.Control
        Me.lblCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(8, 176)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(104, 23)
        Me.lblCity.TabIndex = 7
        Me.lblCity.Text = "Municipio"
        Me.lblCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyCity
        '
        Me.CompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyCity.Location = New System.Drawing.Point(8, 200)
        Me.CompanyCity.MaxLength = 22
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.Size = New System.Drawing.Size(104, 21)
        Me.CompanyCity.TabIndex = 8
        Me.CompanyCity.Tag = "Data"
        Me.CompanyCity.Text = ""
        '
        'CompanyState
        '
        Me.CompanyState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyState.Location = New System.Drawing.Point(127, 200)
        Me.CompanyState.MaxLength = 2
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.Size = New System.Drawing.Size(32, 21)
        Me.CompanyState.TabIndex = 10
        Me.CompanyState.Tag = "Data"
        Me.CompanyState.Text = ""
        Me.CompanyState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.SystemColors.Control
        Me.lblState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(102, 176)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(79, 23)
        Me.lblState.TabIndex = 9
        Me.lblState.Text = "País"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZipCode
        '
        Me.lblZipCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZipCode.Location = New System.Drawing.Point(172, 176)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(112, 23)
        Me.lblZipCode.TabIndex = 11
        Me.lblZipCode.Text = "Código Postal"
        Me.lblZipCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyZipCode
        '
        Me.CompanyZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyZipCode.Location = New System.Drawing.Point(172, 200)
        Me.CompanyZipCode.MaxLength = 5
        Me.CompanyZipCode.Name = "CompanyZipCode"
        Me.CompanyZipCode.Size = New System.Drawing.Size(64, 21)
        Me.CompanyZipCode.TabIndex = 12
        Me.CompanyZipCode.Tag = "Data"
        Me.CompanyZipCode.Text = ""
        '
        'CompanyZipCodeExt
        '
        Me.CompanyZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyZipCodeExt.Location = New System.Drawing.Point(243, 200)
        Me.CompanyZipCodeExt.MaxLength = 4
        Me.CompanyZipCodeExt.Name = "CompanyZipCodeExt"
        Me.CompanyZipCodeExt.Size = New System.Drawing.Size(44, 21)
        Me.CompanyZipCodeExt.TabIndex = 13
        Me.CompanyZipCodeExt.Tag = "Data"
        Me.CompanyZipCodeExt.Text = ""
        '
        'lblTelephone
        '
        Me.lblTelephone.BackColor = System.Drawing.SystemColors.Control
        Me.lblTelephone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelephone.Location = New System.Drawing.Point(8, 224)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.Size = New System.Drawing.Size(104, 40)
        Me.lblTelephone.TabIndex = 14
        Me.lblTelephone.Text = "Número de Teléfono"
        Me.lblTelephone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OperClosingDateTMP
        '
        Me.OperClosingDateTMP.CalendarTitleBackColor = System.Drawing.Color.Gold
        Me.OperClosingDateTMP.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.OperClosingDateTMP.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OperClosingDateTMP.Location = New System.Drawing.Point(211, 288)
        Me.OperClosingDateTMP.Name = "OperClosingDateTMP"
        Me.OperClosingDateTMP.Size = New System.Drawing.Size(88, 21)
        Me.OperClosingDateTMP.TabIndex = 20
        Me.OperClosingDateTMP.Tag = ""
        '
        'CompanyTypeBox
        '
        Me.CompanyTypeBox.Controls.Add(Me.RB5)
        Me.CompanyTypeBox.Controls.Add(Me.RB3)
        Me.CompanyTypeBox.Controls.Add(Me.RB4)
        Me.CompanyTypeBox.Controls.Add(Me.RB2)
        Me.CompanyTypeBox.Controls.Add(Me.RB1)
        Me.CompanyTypeBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CompanyTypeBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyTypeBox.Location = New System.Drawing.Point(304, 112)
        Me.CompanyTypeBox.Name = "CompanyTypeBox"
        Me.CompanyTypeBox.RBLValue = Nothing
        Me.CompanyTypeBox.Size = New System.Drawing.Size(272, 104)
        Me.CompanyTypeBox.TabIndex = 29
        Me.CompanyTypeBox.TabStop = False
        Me.CompanyTypeBox.Text = "Clase de Contribuyente"
        '
        'RB5
        '
        Me.RB5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5.Location = New System.Drawing.Point(144, 45)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(120, 28)
        Me.RB5.TabIndex = 4
        Me.RB5.Tag = "4"
        Me.RB5.Text = "Sucesión o Fideicomiso"
        '
        'RB3
        '
        Me.RB3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3.Location = New System.Drawing.Point(16, 73)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(168, 24)
        Me.RB3.TabIndex = 2
        Me.RB3.Tag = "3"
        Me.RB3.Text = "Corporación / Patrono"
        '
        'RB4
        '
        Me.RB4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4.Location = New System.Drawing.Point(144, 17)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(112, 24)
        Me.RB4.TabIndex = 3
        Me.RB4.Tag = "2"
        Me.RB4.Text = "Sociedad"
        '
        'RB2
        '
        Me.RB2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2.Location = New System.Drawing.Point(16, 45)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(136, 24)
        Me.RB2.TabIndex = 1
        Me.RB2.Tag = "5"
        Me.RB2.Text = "Otros"
        '
        'RB1
        '
        Me.RB1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1.Location = New System.Drawing.Point(16, 17)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(136, 24)
        Me.RB1.TabIndex = 0
        Me.RB1.Tag = "1"
        Me.RB1.Text = "Individuo"
        '
        'lblSpecNumber
        '
        Me.lblSpecNumber.BackColor = System.Drawing.SystemColors.Control
        Me.lblSpecNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecNumber.Location = New System.Drawing.Point(292, 232)
        Me.lblSpecNumber.Name = "lblSpecNumber"
        Me.lblSpecNumber.Size = New System.Drawing.Size(227, 23)
        Me.lblSpecNumber.TabIndex = 30
        Me.lblSpecNumber.Text = "Numero de Registro del Especialista:"
        Me.lblSpecNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpecialistNumber
        '
        Me.SpecialistNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpecialistNumber.Location = New System.Drawing.Point(528, 232)
        Me.SpecialistNumber.MaxLength = 5
        Me.SpecialistNumber.Name = "SpecialistNumber"
        Me.SpecialistNumber.Size = New System.Drawing.Size(56, 21)
        Me.SpecialistNumber.TabIndex = 31
        Me.SpecialistNumber.Tag = "Data"
        Me.SpecialistNumber.Text = ""
        Me.SpecialistNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSSPin
        '
        Me.lblSSPin.BackColor = System.Drawing.SystemColors.Control
        Me.lblSSPin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSSPin.Location = New System.Drawing.Point(304, 256)
        Me.lblSSPin.Name = "lblSSPin"
        Me.lblSSPin.Size = New System.Drawing.Size(280, 48)
        Me.lblSSPin.TabIndex = 32
        Me.lblSSPin.Text = "Número Identificación Personal (PIN) asignado por Administración del Seguro Socia" & _
        "l"
        Me.lblSSPin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PINSocSec
        '
        Me.PINSocSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PINSocSec.Location = New System.Drawing.Point(368, 304)
        Me.PINSocSec.MaxLength = 8
        Me.PINSocSec.Name = "PINSocSec"
        Me.PINSocSec.Size = New System.Drawing.Size(144, 21)
        Me.PINSocSec.TabIndex = 33
        Me.PINSocSec.Tag = "Data"
        Me.PINSocSec.Text = ""
        Me.PINSocSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(336, 344)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 32)
        Me.cmdCancel.TabIndex = 34
        Me.cmdCancel.Text = "Cancelar"
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.Color.Gold
        Me.cmdContinue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.Location = New System.Drawing.Point(448, 344)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(104, 32)
        Me.cmdContinue.TabIndex = 35
        Me.cmdContinue.Text = "&Continuar >>"
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'CompanyPhoneTMP
        '
        Me.CompanyPhoneTMP.Location = New System.Drawing.Point(8, 264)
        Me.CompanyPhoneTMP.Name = "CompanyPhoneTMP"
        Me.CompanyPhoneTMP.OcxState = CType(resources.GetObject("CompanyPhoneTMP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CompanyPhoneTMP.Size = New System.Drawing.Size(104, 21)
        Me.CompanyPhoneTMP.TabIndex = 15
        Me.CompanyPhoneTMP.Tag = ""
        '
        'CompanyPhone
        '
        Me.CompanyPhone.BackColor = System.Drawing.Color.SpringGreen
        Me.CompanyPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyPhone.Location = New System.Drawing.Point(160, 344)
        Me.CompanyPhone.MaxLength = 9
        Me.CompanyPhone.Name = "CompanyPhone"
        Me.CompanyPhone.Size = New System.Drawing.Size(48, 21)
        Me.CompanyPhone.TabIndex = 40
        Me.CompanyPhone.TabStop = False
        Me.CompanyPhone.Tag = "Data"
        Me.CompanyPhone.Text = ""
        '
        'CompanyTypeofBusiness
        '
        Me.CompanyTypeofBusiness.BackColor = System.Drawing.Color.SpringGreen
        Me.CompanyTypeofBusiness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyTypeofBusiness.Location = New System.Drawing.Point(104, 344)
        Me.CompanyTypeofBusiness.MaxLength = 9
        Me.CompanyTypeofBusiness.Name = "CompanyTypeofBusiness"
        Me.CompanyTypeofBusiness.Size = New System.Drawing.Size(48, 21)
        Me.CompanyTypeofBusiness.TabIndex = 38
        Me.CompanyTypeofBusiness.TabStop = False
        Me.CompanyTypeofBusiness.Tag = "Data"
        Me.CompanyTypeofBusiness.Text = ""
        '
        'OperClosingDate
        '
        Me.OperClosingDate.BackColor = System.Drawing.Color.SpringGreen
        Me.OperClosingDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperClosingDate.Location = New System.Drawing.Point(48, 344)
        Me.OperClosingDate.MaxLength = 9
        Me.OperClosingDate.Name = "OperClosingDate"
        Me.OperClosingDate.Size = New System.Drawing.Size(48, 21)
        Me.OperClosingDate.TabIndex = 37
        Me.OperClosingDate.TabStop = False
        Me.OperClosingDate.Tag = "Data"
        Me.OperClosingDate.Text = ""
        '
        'EditedFlag
        '
        Me.EditedFlag.BackColor = System.Drawing.Color.SpringGreen
        Me.EditedFlag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditedFlag.Location = New System.Drawing.Point(0, 344)
        Me.EditedFlag.MaxLength = 9
        Me.EditedFlag.Name = "EditedFlag"
        Me.EditedFlag.Size = New System.Drawing.Size(48, 21)
        Me.EditedFlag.TabIndex = 36
        Me.EditedFlag.TabStop = False
        Me.EditedFlag.Tag = "Data"
        Me.EditedFlag.Text = ""
        '
        'lblOpDate
        '
        Me.lblOpDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblOpDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpDate.Location = New System.Drawing.Point(123, 229)
        Me.lblOpDate.Name = "lblOpDate"
        Me.lblOpDate.Size = New System.Drawing.Size(160, 32)
        Me.lblOpDate.TabIndex = 16
        Me.lblOpDate.Text = "Indique si el negocio ceso operaciones este año:"
        '
        'ClosingBussInd
        '
        Me.ClosingBussInd.BackColor = System.Drawing.Color.SpringGreen
        Me.ClosingBussInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClosingBussInd.Location = New System.Drawing.Point(216, 344)
        Me.ClosingBussInd.MaxLength = 9
        Me.ClosingBussInd.Name = "ClosingBussInd"
        Me.ClosingBussInd.Size = New System.Drawing.Size(48, 21)
        Me.ClosingBussInd.TabIndex = 41
        Me.ClosingBussInd.TabStop = False
        Me.ClosingBussInd.Tag = "Data"
        Me.ClosingBussInd.Text = ""
        '
        'optNo
        '
        Me.optNo.Location = New System.Drawing.Point(219, 264)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(40, 24)
        Me.optNo.TabIndex = 18
        Me.optNo.Tag = ""
        Me.optNo.Text = "No"
        '
        'optYes
        '
        Me.optYes.Location = New System.Drawing.Point(123, 264)
        Me.optYes.Name = "optYes"
        Me.optYes.Size = New System.Drawing.Size(69, 24)
        Me.optYes.TabIndex = 17
        Me.optYes.Tag = ""
        Me.optYes.Text = "Si"
        '
        'lblQClosing
        '
        Me.lblQClosing.Location = New System.Drawing.Point(123, 291)
        Me.lblQClosing.Name = "lblQClosing"
        Me.lblQClosing.Size = New System.Drawing.Size(88, 16)
        Me.lblQClosing.TabIndex = 19
        Me.lblQClosing.Text = "Indique Fecha:"
        '
        'lblEmpCode
        '
        Me.lblEmpCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblEmpCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpCode.Location = New System.Drawing.Point(29, 320)
        Me.lblEmpCode.Name = "lblEmpCode"
        Me.lblEmpCode.Size = New System.Drawing.Size(128, 23)
        Me.lblEmpCode.TabIndex = 21
        Me.lblEmpCode.Text = "Tipo de Patrono:"
        Me.lblEmpCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPreparerCode
        '
        Me.lblPreparerCode.BackColor = System.Drawing.SystemColors.Control
        Me.lblPreparerCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreparerCode.Location = New System.Drawing.Point(29, 352)
        Me.lblPreparerCode.Name = "lblPreparerCode"
        Me.lblPreparerCode.Size = New System.Drawing.Size(128, 23)
        Me.lblPreparerCode.TabIndex = 23
        Me.lblPreparerCode.Text = "Tipo de Preparador:"
        Me.lblPreparerCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreparerCode
        '
        Me.PreparerCode.BackColor = System.Drawing.Color.SpringGreen
        Me.PreparerCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreparerCode.Location = New System.Drawing.Point(320, 344)
        Me.PreparerCode.MaxLength = 9
        Me.PreparerCode.Name = "PreparerCode"
        Me.PreparerCode.Size = New System.Drawing.Size(48, 21)
        Me.PreparerCode.TabIndex = 43
        Me.PreparerCode.TabStop = False
        Me.PreparerCode.Tag = "Data"
        Me.PreparerCode.Text = ""
        '
        'EmployerCode
        '
        Me.EmployerCode.BackColor = System.Drawing.Color.SpringGreen
        Me.EmployerCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerCode.Location = New System.Drawing.Point(264, 344)
        Me.EmployerCode.MaxLength = 9
        Me.EmployerCode.Name = "EmployerCode"
        Me.EmployerCode.Size = New System.Drawing.Size(48, 21)
        Me.EmployerCode.TabIndex = 42
        Me.EmployerCode.TabStop = False
        Me.EmployerCode.Tag = "Data"
        Me.EmployerCode.Text = ""
        '
        'EmployerCodeTMP
        '
        Me.EmployerCodeTMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployerCodeTMP.Location = New System.Drawing.Point(157, 320)
        Me.EmployerCodeTMP.Name = "EmployerCodeTMP"
        Me.EmployerCodeTMP.Size = New System.Drawing.Size(144, 23)
        Me.EmployerCodeTMP.TabIndex = 22
        '
        'PreparerCodeTMP
        '
        Me.PreparerCodeTMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PreparerCodeTMP.Location = New System.Drawing.Point(157, 352)
        Me.PreparerCodeTMP.Name = "PreparerCodeTMP"
        Me.PreparerCodeTMP.Size = New System.Drawing.Size(144, 23)
        Me.PreparerCodeTMP.TabIndex = 24
        '
        'ContactPerson
        '
        Me.ContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactPerson.Location = New System.Drawing.Point(304, 32)
        Me.ContactPerson.MaxLength = 27
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.Size = New System.Drawing.Size(280, 21)
        Me.ContactPerson.TabIndex = 26
        Me.ContactPerson.Tag = "Data"
        Me.ContactPerson.Text = ""
        '
        'lblContactPerson
        '
        Me.lblContactPerson.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactPerson.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactPerson.Location = New System.Drawing.Point(304, 8)
        Me.lblContactPerson.Name = "lblContactPerson"
        Me.lblContactPerson.Size = New System.Drawing.Size(216, 23)
        Me.lblContactPerson.TabIndex = 25
        Me.lblContactPerson.Text = "Persona Contacto"
        Me.lblContactPerson.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ContactPhoneTMP
        '
        Me.ContactPhoneTMP.Location = New System.Drawing.Point(480, 72)
        Me.ContactPhoneTMP.Name = "ContactPhoneTMP"
        Me.ContactPhoneTMP.OcxState = CType(resources.GetObject("ContactPhoneTMP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ContactPhoneTMP.Size = New System.Drawing.Size(104, 21)
        Me.ContactPhoneTMP.TabIndex = 28
        Me.ContactPhoneTMP.Tag = ""
        '
        'lblContactPhone
        '
        Me.lblContactPhone.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactPhone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactPhone.Location = New System.Drawing.Point(286, 71)
        Me.lblContactPhone.Name = "lblContactPhone"
        Me.lblContactPhone.Size = New System.Drawing.Size(192, 23)
        Me.lblContactPhone.TabIndex = 27
        Me.lblContactPhone.Text = "Teléfono de Persona Contacto:"
        Me.lblContactPhone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContactPhone
        '
        Me.ContactPhone.BackColor = System.Drawing.Color.SpringGreen
        Me.ContactPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactPhone.Location = New System.Drawing.Point(376, 344)
        Me.ContactPhone.MaxLength = 9
        Me.ContactPhone.Name = "ContactPhone"
        Me.ContactPhone.Size = New System.Drawing.Size(48, 21)
        Me.ContactPhone.TabIndex = 43
        Me.ContactPhone.TabStop = False
        Me.ContactPhone.Tag = "Data"
        Me.ContactPhone.Text = ""
        '
        'EmployerPIN
        '
        Me.EmployerPIN.BackColor = System.Drawing.Color.SpringGreen
        Me.EmployerPIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployerPIN.Location = New System.Drawing.Point(273, 185)
        Me.EmployerPIN.MaxLength = 9
        Me.EmployerPIN.Name = "EmployerPIN"
        Me.EmployerPIN.Size = New System.Drawing.Size(48, 21)
        Me.EmployerPIN.TabIndex = 44
        Me.EmployerPIN.TabStop = False
        Me.EmployerPIN.Tag = "Data"
        Me.EmployerPIN.Text = ""
        '
        'frmEntityInfoNew
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(594, 391)
        Me.ControlBox = False
        Me.Controls.Add(Me.EmployerPIN)
        Me.Controls.Add(Me.ContactPhone)
        Me.Controls.Add(Me.ContactPerson)
        Me.Controls.Add(Me.EmployerCode)
        Me.Controls.Add(Me.PreparerCode)
        Me.Controls.Add(Me.ClosingBussInd)
        Me.Controls.Add(Me.EditedFlag)
        Me.Controls.Add(Me.OperClosingDate)
        Me.Controls.Add(Me.CompanyTypeofBusiness)
        Me.Controls.Add(Me.PINSocSec)
        Me.Controls.Add(Me.SpecialistNumber)
        Me.Controls.Add(Me.CompanyZipCodeExt)
        Me.Controls.Add(Me.CompanyZipCode)
        Me.Controls.Add(Me.CompanyState)
        Me.Controls.Add(Me.CompanyCity)
        Me.Controls.Add(Me.CompanyAddress2)
        Me.Controls.Add(Me.CompanyAddress1)
        Me.Controls.Add(Me.CompanyIDNumber)
        Me.Controls.Add(Me.CompanyName)
        Me.Controls.Add(Me.CompanyPhone)
        Me.Controls.Add(Me.ContactPhoneTMP)
        Me.Controls.Add(Me.lblContactPhone)
        Me.Controls.Add(Me.lblContactPerson)
        Me.Controls.Add(Me.PreparerCodeTMP)
        Me.Controls.Add(Me.EmployerCodeTMP)
        Me.Controls.Add(Me.lblPreparerCode)
        Me.Controls.Add(Me.lblEmpCode)
        Me.Controls.Add(Me.lblQClosing)
        Me.Controls.Add(Me.lblOpDate)
        Me.Controls.Add(Me.CompanyPhoneTMP)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.lblSSPin)
        Me.Controls.Add(Me.lblSpecNumber)
        Me.Controls.Add(Me.CompanyTypeBox)
        Me.Controls.Add(Me.OperClosingDateTMP)
        Me.Controls.Add(Me.lblTelephone)
        Me.Controls.Add(Me.lblZipCode)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.optNo)
        Me.Controls.Add(Me.optYes)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEntityInfoNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Información de la Compañía"
        Me.CompanyTypeBox.ResumeLayout(False)
        CType(Me.CompanyPhoneTMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactPhoneTMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
