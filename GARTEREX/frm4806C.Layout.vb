Partial Public Class frm4806C
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806C))
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.EntityID = New System.Windows.Forms.TextBox
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuUndo = New System.Windows.Forms.MenuItem
        Me.Menu_SaltarA = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.F4806ID = New System.Windows.Forms.TextBox
        Me.EFiled = New System.Windows.Forms.TextBox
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
        Me.TypeOfWithholding = New System.Windows.Forms.TextBox
        Me.F4806Paid10 = New System.Windows.Forms.TextBox
        Me.F4806Paid09 = New System.Windows.Forms.TextBox
        Me.F4806Paid08 = New System.Windows.Forms.TextBox
        Me.F4806Paid07 = New System.Windows.Forms.TextBox
        Me.F4806Paid06 = New System.Windows.Forms.TextBox
        Me.F4806Paid05 = New System.Windows.Forms.TextBox
        Me.MenuCreateNew = New System.Windows.Forms.MenuItem
        Me.F4806Paid04 = New System.Windows.Forms.TextBox
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.F4806Paid03 = New System.Windows.Forms.TextBox
        Me.F4806Paid02 = New System.Windows.Forms.TextBox
        Me.F4806Paid01 = New System.Windows.Forms.TextBox
        Me.F4806With10 = New System.Windows.Forms.TextBox
        Me.F4806With09 = New System.Windows.Forms.TextBox
        Me.F4806With08 = New System.Windows.Forms.TextBox
        Me.F4806With07 = New System.Windows.Forms.TextBox
        Me.F4806With06 = New System.Windows.Forms.TextBox
        Me.F4806With05 = New System.Windows.Forms.TextBox
        Me.F4806With04 = New System.Windows.Forms.TextBox
        Me.F4806With03 = New System.Windows.Forms.TextBox
        Me.F4806With02 = New System.Windows.Forms.TextBox
        Me.F4806With01 = New System.Windows.Forms.TextBox
        Me.ControlNumber = New System.Windows.Forms.TextBox
        Me.BankAccountNumber = New System.Windows.Forms.TextBox
        Me.PayeeZipCode = New System.Windows.Forms.TextBox
        Me.PayeeZipCodeExt = New System.Windows.Forms.TextBox
        Me.PayeeState = New System.Windows.Forms.TextBox
        Me.PayeeCity = New System.Windows.Forms.TextBox
        Me.PayeeAddress2 = New System.Windows.Forms.TextBox
        Me.PayeeAddress1 = New System.Windows.Forms.TextBox
        Me.PayeeName = New System.Windows.Forms.TextBox
        Me.cmdFirst = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdLast = New System.Windows.Forms.Button
        Me.lblRecordNumber = New System.Windows.Forms.Label
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lblTitle4 = New System.Windows.Forms.Label
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblBankAcctNum = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblMunicipality = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblSSN1 = New System.Windows.Forms.Label
        Me.MenuDelete = New System.Windows.Forms.MenuItem
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.MenuF480A_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.lblControl = New System.Windows.Forms.Label
        Me.lblSSN2 = New System.Windows.Forms.Label
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.CEGToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ammended = New System.Windows.Forms.TextBox
        Me.PayeeSocialSecurity = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Gold
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle1.Location = New System.Drawing.Point(8, 3)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle1.Size = New System.Drawing.Size(595, 23)
        Me.lblTitle1.TabIndex = 177
        Me.lblTitle1.Text = "INFORMACIÓN   DE   QUIEN   RECIBE   EL   PAGO"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntityID
        '
        Me.EntityID.BackColor = System.Drawing.Color.SpringGreen
        Me.EntityID.Location = New System.Drawing.Point(267, 408)
        Me.EntityID.Name = "EntityID"
        Me.EntityID.ReadOnly = True
        Me.EntityID.Size = New System.Drawing.Size(80, 21)
        Me.EntityID.TabIndex = 176
        Me.EntityID.TabStop = False
        Me.EntityID.Tag = "480Data"
        Me.EntityID.Text = ""
        Me.EntityID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'F4806ID
        '
        Me.F4806ID.BackColor = System.Drawing.Color.SpringGreen
        Me.F4806ID.Location = New System.Drawing.Point(448, 136)
        Me.F4806ID.Name = "F4806ID"
        Me.F4806ID.ReadOnly = True
        Me.F4806ID.Size = New System.Drawing.Size(80, 21)
        Me.F4806ID.TabIndex = 172
        Me.F4806ID.TabStop = False
        Me.F4806ID.Tag = "PrimaryKey"
        Me.F4806ID.Text = ""
        Me.F4806ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.SpringGreen
        Me.EFiled.Location = New System.Drawing.Point(267, 336)
        Me.EFiled.Name = "EFiled"
        Me.EFiled.ReadOnly = True
        Me.EFiled.Size = New System.Drawing.Size(80, 21)
        Me.EFiled.TabIndex = 173
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "480Data"
        Me.EFiled.Text = ""
        Me.EFiled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.All4806A.Text = "Todas las 480.6A"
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
        Me.All4806B.Text = "Todas las 480.6B"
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
        'TypeOfWithholding
        '
        Me.TypeOfWithholding.BackColor = System.Drawing.Color.SpringGreen
        Me.TypeOfWithholding.Location = New System.Drawing.Point(267, 360)
        Me.TypeOfWithholding.Name = "TypeOfWithholding"
        Me.TypeOfWithholding.ReadOnly = True
        Me.TypeOfWithholding.Size = New System.Drawing.Size(80, 21)
        Me.TypeOfWithholding.TabIndex = 174
        Me.TypeOfWithholding.TabStop = False
        Me.TypeOfWithholding.Tag = "480Data"
        Me.TypeOfWithholding.Text = ""
        Me.TypeOfWithholding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid10
        '
        Me.F4806Paid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid10.Location = New System.Drawing.Point(361, 521)
        Me.F4806Paid10.MaxLength = 16
        Me.F4806Paid10.Name = "F4806Paid10"
        Me.F4806Paid10.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid10.TabIndex = 137
        Me.F4806Paid10.Tag = "480Data"
        Me.F4806Paid10.Text = ""
        Me.F4806Paid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid09
        '
        Me.F4806Paid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid09.Location = New System.Drawing.Point(361, 493)
        Me.F4806Paid09.MaxLength = 16
        Me.F4806Paid09.Name = "F4806Paid09"
        Me.F4806Paid09.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid09.TabIndex = 135
        Me.F4806Paid09.Tag = "480Data"
        Me.F4806Paid09.Text = ""
        Me.F4806Paid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid08
        '
        Me.F4806Paid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid08.Location = New System.Drawing.Point(361, 463)
        Me.F4806Paid08.MaxLength = 16
        Me.F4806Paid08.Name = "F4806Paid08"
        Me.F4806Paid08.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid08.TabIndex = 133
        Me.F4806Paid08.Tag = "480Data"
        Me.F4806Paid08.Text = ""
        Me.F4806Paid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid07
        '
        Me.F4806Paid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid07.Location = New System.Drawing.Point(361, 432)
        Me.F4806Paid07.MaxLength = 16
        Me.F4806Paid07.Name = "F4806Paid07"
        Me.F4806Paid07.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid07.TabIndex = 131
        Me.F4806Paid07.Tag = "480Data"
        Me.F4806Paid07.Text = ""
        Me.F4806Paid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid06
        '
        Me.F4806Paid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid06.Location = New System.Drawing.Point(361, 403)
        Me.F4806Paid06.MaxLength = 16
        Me.F4806Paid06.Name = "F4806Paid06"
        Me.F4806Paid06.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid06.TabIndex = 129
        Me.F4806Paid06.Tag = "480Data"
        Me.F4806Paid06.Text = ""
        Me.F4806Paid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid05
        '
        Me.F4806Paid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid05.Location = New System.Drawing.Point(361, 375)
        Me.F4806Paid05.MaxLength = 16
        Me.F4806Paid05.Name = "F4806Paid05"
        Me.F4806Paid05.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid05.TabIndex = 127
        Me.F4806Paid05.Tag = "480Data"
        Me.F4806Paid05.Text = ""
        Me.F4806Paid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuCreateNew
        '
        Me.MenuCreateNew.Index = 0
        Me.MenuCreateNew.Text = "Añadir"
        '
        'F4806Paid04
        '
        Me.F4806Paid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid04.Location = New System.Drawing.Point(361, 346)
        Me.F4806Paid04.MaxLength = 16
        Me.F4806Paid04.Name = "F4806Paid04"
        Me.F4806Paid04.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid04.TabIndex = 125
        Me.F4806Paid04.Tag = "480Data"
        Me.F4806Paid04.Text = ""
        Me.F4806Paid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MenuClose
        '
        Me.MenuClose.Index = 2
        Me.MenuClose.Text = "Cerrar"
        '
        'F4806Paid03
        '
        Me.F4806Paid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid03.Location = New System.Drawing.Point(361, 319)
        Me.F4806Paid03.MaxLength = 16
        Me.F4806Paid03.Name = "F4806Paid03"
        Me.F4806Paid03.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid03.TabIndex = 123
        Me.F4806Paid03.Tag = "480Data"
        Me.F4806Paid03.Text = ""
        Me.F4806Paid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid02
        '
        Me.F4806Paid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid02.Location = New System.Drawing.Point(361, 287)
        Me.F4806Paid02.MaxLength = 16
        Me.F4806Paid02.Name = "F4806Paid02"
        Me.F4806Paid02.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid02.TabIndex = 121
        Me.F4806Paid02.Tag = "480Data"
        Me.F4806Paid02.Text = ""
        Me.F4806Paid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806Paid01
        '
        Me.F4806Paid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806Paid01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806Paid01.Location = New System.Drawing.Point(361, 255)
        Me.F4806Paid01.MaxLength = 16
        Me.F4806Paid01.Name = "F4806Paid01"
        Me.F4806Paid01.Size = New System.Drawing.Size(118, 21)
        Me.F4806Paid01.TabIndex = 119
        Me.F4806Paid01.Tag = "480Data"
        Me.F4806Paid01.Text = ""
        Me.F4806Paid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With10
        '
        Me.F4806With10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With10.Location = New System.Drawing.Point(485, 521)
        Me.F4806With10.MaxLength = 16
        Me.F4806With10.Name = "F4806With10"
        Me.F4806With10.Size = New System.Drawing.Size(118, 21)
        Me.F4806With10.TabIndex = 138
        Me.F4806With10.Tag = "480Data"
        Me.F4806With10.Text = ""
        Me.F4806With10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With09
        '
        Me.F4806With09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With09.Location = New System.Drawing.Point(485, 493)
        Me.F4806With09.MaxLength = 16
        Me.F4806With09.Name = "F4806With09"
        Me.F4806With09.Size = New System.Drawing.Size(118, 21)
        Me.F4806With09.TabIndex = 136
        Me.F4806With09.Tag = "480Data"
        Me.F4806With09.Text = ""
        Me.F4806With09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With08
        '
        Me.F4806With08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With08.Location = New System.Drawing.Point(485, 463)
        Me.F4806With08.MaxLength = 16
        Me.F4806With08.Name = "F4806With08"
        Me.F4806With08.Size = New System.Drawing.Size(118, 21)
        Me.F4806With08.TabIndex = 134
        Me.F4806With08.Tag = "480Data"
        Me.F4806With08.Text = ""
        Me.F4806With08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With07
        '
        Me.F4806With07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With07.Location = New System.Drawing.Point(485, 432)
        Me.F4806With07.MaxLength = 16
        Me.F4806With07.Name = "F4806With07"
        Me.F4806With07.Size = New System.Drawing.Size(118, 21)
        Me.F4806With07.TabIndex = 132
        Me.F4806With07.Tag = "480Data"
        Me.F4806With07.Text = ""
        Me.F4806With07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With06
        '
        Me.F4806With06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With06.Location = New System.Drawing.Point(485, 403)
        Me.F4806With06.MaxLength = 16
        Me.F4806With06.Name = "F4806With06"
        Me.F4806With06.Size = New System.Drawing.Size(118, 21)
        Me.F4806With06.TabIndex = 130
        Me.F4806With06.Tag = "480Data"
        Me.F4806With06.Text = ""
        Me.F4806With06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With05
        '
        Me.F4806With05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With05.Location = New System.Drawing.Point(485, 375)
        Me.F4806With05.MaxLength = 16
        Me.F4806With05.Name = "F4806With05"
        Me.F4806With05.Size = New System.Drawing.Size(118, 21)
        Me.F4806With05.TabIndex = 128
        Me.F4806With05.Tag = "480Data"
        Me.F4806With05.Text = ""
        Me.F4806With05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With04
        '
        Me.F4806With04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With04.Location = New System.Drawing.Point(485, 346)
        Me.F4806With04.MaxLength = 16
        Me.F4806With04.Name = "F4806With04"
        Me.F4806With04.Size = New System.Drawing.Size(118, 21)
        Me.F4806With04.TabIndex = 126
        Me.F4806With04.Tag = "480Data"
        Me.F4806With04.Text = ""
        Me.F4806With04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With03
        '
        Me.F4806With03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With03.Location = New System.Drawing.Point(485, 319)
        Me.F4806With03.MaxLength = 16
        Me.F4806With03.Name = "F4806With03"
        Me.F4806With03.Size = New System.Drawing.Size(118, 21)
        Me.F4806With03.TabIndex = 124
        Me.F4806With03.Tag = "480Data"
        Me.F4806With03.Text = ""
        Me.F4806With03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With02
        '
        Me.F4806With02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With02.Location = New System.Drawing.Point(485, 287)
        Me.F4806With02.MaxLength = 16
        Me.F4806With02.Name = "F4806With02"
        Me.F4806With02.Size = New System.Drawing.Size(118, 21)
        Me.F4806With02.TabIndex = 122
        Me.F4806With02.Tag = "480Data"
        Me.F4806With02.Text = ""
        Me.F4806With02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806With01
        '
        Me.F4806With01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806With01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806With01.Location = New System.Drawing.Point(485, 255)
        Me.F4806With01.MaxLength = 16
        Me.F4806With01.Name = "F4806With01"
        Me.F4806With01.Size = New System.Drawing.Size(118, 21)
        Me.F4806With01.TabIndex = 120
        Me.F4806With01.Tag = "480Data"
        Me.F4806With01.Text = ""
        Me.F4806With01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ControlNumber
        '
        Me.ControlNumber.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControlNumber.Enabled = False
        Me.ControlNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlNumber.Location = New System.Drawing.Point(444, 174)
        Me.ControlNumber.MaxLength = 20
        Me.ControlNumber.Name = "ControlNumber"
        Me.ControlNumber.ReadOnly = True
        Me.ControlNumber.Size = New System.Drawing.Size(152, 21)
        Me.ControlNumber.TabIndex = 118
        Me.ControlNumber.Tag = "480Data"
        Me.ControlNumber.Text = ""
        '
        'BankAccountNumber
        '
        Me.BankAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankAccountNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankAccountNumber.Location = New System.Drawing.Point(444, 110)
        Me.BankAccountNumber.MaxLength = 20
        Me.BankAccountNumber.Name = "BankAccountNumber"
        Me.BankAccountNumber.Size = New System.Drawing.Size(152, 21)
        Me.BankAccountNumber.TabIndex = 117
        Me.BankAccountNumber.Tag = "480Data"
        Me.BankAccountNumber.Text = ""
        '
        'PayeeZipCode
        '
        Me.PayeeZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeZipCode.Location = New System.Drawing.Point(257, 174)
        Me.PayeeZipCode.MaxLength = 5
        Me.PayeeZipCode.Name = "PayeeZipCode"
        Me.PayeeZipCode.Size = New System.Drawing.Size(85, 21)
        Me.PayeeZipCode.TabIndex = 112
        Me.PayeeZipCode.Tag = "480Data"
        Me.PayeeZipCode.Text = ""
        '
        'PayeeZipCodeExt
        '
        Me.PayeeZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeZipCodeExt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeZipCodeExt.Location = New System.Drawing.Point(345, 174)
        Me.PayeeZipCodeExt.MaxLength = 4
        Me.PayeeZipCodeExt.Name = "PayeeZipCodeExt"
        Me.PayeeZipCodeExt.Size = New System.Drawing.Size(64, 21)
        Me.PayeeZipCodeExt.TabIndex = 113
        Me.PayeeZipCodeExt.Tag = "480Data"
        Me.PayeeZipCodeExt.Text = ""
        '
        'PayeeState
        '
        Me.PayeeState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeState.Location = New System.Drawing.Point(185, 174)
        Me.PayeeState.MaxLength = 2
        Me.PayeeState.Name = "PayeeState"
        Me.PayeeState.Size = New System.Drawing.Size(61, 21)
        Me.PayeeState.TabIndex = 111
        Me.PayeeState.Tag = "480Data"
        Me.PayeeState.Text = ""
        Me.PayeeState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayeeCity
        '
        Me.PayeeCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeCity.Location = New System.Drawing.Point(9, 174)
        Me.PayeeCity.MaxLength = 13
        Me.PayeeCity.Name = "PayeeCity"
        Me.PayeeCity.Size = New System.Drawing.Size(165, 21)
        Me.PayeeCity.TabIndex = 110
        Me.PayeeCity.Tag = "480Data"
        Me.PayeeCity.Text = ""
        '
        'PayeeAddress2
        '
        Me.PayeeAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeAddress2.Location = New System.Drawing.Point(9, 134)
        Me.PayeeAddress2.MaxLength = 35
        Me.PayeeAddress2.Name = "PayeeAddress2"
        Me.PayeeAddress2.Size = New System.Drawing.Size(398, 21)
        Me.PayeeAddress2.TabIndex = 109
        Me.PayeeAddress2.Tag = "480Data"
        Me.PayeeAddress2.Text = ""
        '
        'PayeeAddress1
        '
        Me.PayeeAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeAddress1.Location = New System.Drawing.Point(9, 110)
        Me.PayeeAddress1.MaxLength = 35
        Me.PayeeAddress1.Name = "PayeeAddress1"
        Me.PayeeAddress1.Size = New System.Drawing.Size(398, 21)
        Me.PayeeAddress1.TabIndex = 108
        Me.PayeeAddress1.Tag = "480Data"
        Me.PayeeAddress1.Text = ""
        '
        'PayeeName
        '
        Me.PayeeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeName.Location = New System.Drawing.Point(9, 61)
        Me.PayeeName.MaxLength = 30
        Me.PayeeName.Name = "PayeeName"
        Me.PayeeName.Size = New System.Drawing.Size(397, 21)
        Me.PayeeName.TabIndex = 107
        Me.PayeeName.Tag = "480Data"
        Me.PayeeName.Text = ""
        '
        'cmdFirst
        '
        Me.cmdFirst.BackColor = System.Drawing.Color.Gold
        Me.cmdFirst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFirst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFirst.Location = New System.Drawing.Point(139, 545)
        Me.cmdFirst.Name = "cmdFirst"
        Me.cmdFirst.Size = New System.Drawing.Size(41, 32)
        Me.cmdFirst.TabIndex = 139
        Me.cmdFirst.Text = "| <"
        '
        'cmdPrev
        '
        Me.cmdPrev.BackColor = System.Drawing.Color.Gold
        Me.cmdPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrev.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrev.Location = New System.Drawing.Point(179, 545)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(41, 32)
        Me.cmdPrev.TabIndex = 140
        Me.cmdPrev.Text = "<"
        '
        'cmdLast
        '
        Me.cmdLast.BackColor = System.Drawing.Color.Gold
        Me.cmdLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdLast.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLast.Location = New System.Drawing.Point(443, 545)
        Me.cmdLast.Name = "cmdLast"
        Me.cmdLast.Size = New System.Drawing.Size(41, 32)
        Me.cmdLast.TabIndex = 143
        Me.cmdLast.Text = "> |"
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblRecordNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRecordNumber.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecordNumber.Location = New System.Drawing.Point(219, 545)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.Size = New System.Drawing.Size(184, 32)
        Me.lblRecordNumber.TabIndex = 141
        Me.lblRecordNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.Gold
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(403, 545)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(41, 32)
        Me.cmdNext.TabIndex = 142
        Me.cmdNext.Text = ">"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(403, 545)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(136, 32)
        Me.cmdCancel.TabIndex = 171
        Me.cmdCancel.Text = "Cancelar"
        Me.cmdCancel.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(83, 545)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(136, 32)
        Me.cmdSave.TabIndex = 144
        Me.cmdSave.Text = "Almacenar"
        Me.cmdSave.Visible = False
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl10.Location = New System.Drawing.Point(8, 519)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(329, 16)
        Me.lbl10.TabIndex = 167
        Me.lbl10.Text = "10. Otros"
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl9.Location = New System.Drawing.Point(15, 494)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(329, 16)
        Me.lbl9.TabIndex = 166
        Me.lbl9.Text = "9. Espectáculos Públicos"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl8.Location = New System.Drawing.Point(15, 463)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(329, 16)
        Me.lbl8.TabIndex = 165
        Me.lbl8.Text = "8. Distribuciones de Planes de Pensiones"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl7.Location = New System.Drawing.Point(15, 432)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(329, 16)
        Me.lbl7.TabIndex = 164
        Me.lbl7.Text = "7. Rentas"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl6.Location = New System.Drawing.Point(15, 403)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(329, 16)
        Me.lbl6.TabIndex = 163
        Me.lbl6.Text = "6. Intereses "
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl5.Location = New System.Drawing.Point(15, 375)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(329, 16)
        Me.lbl5.TabIndex = 162
        Me.lbl5.Text = "5. Regalías"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl4.Location = New System.Drawing.Point(15, 346)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(329, 16)
        Me.lbl4.TabIndex = 161
        Me.lbl4.Text = "4. Dividendos"
        '
        'lblTitle4
        '
        Me.lblTitle4.BackColor = System.Drawing.Color.Gold
        Me.lblTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle4.Location = New System.Drawing.Point(476, 226)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle4.Size = New System.Drawing.Size(128, 23)
        Me.lblTitle4.TabIndex = 155
        Me.lblTitle4.Text = "CANTIDAD RETENIDA"
        Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle3
        '
        Me.lblTitle3.BackColor = System.Drawing.Color.Gold
        Me.lblTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.Location = New System.Drawing.Point(8, 226)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle3.Size = New System.Drawing.Size(355, 23)
        Me.lblTitle3.TabIndex = 154
        Me.lblTitle3.Text = "CLASE DE INGRESO"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Gold
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(8, 204)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle2.Size = New System.Drawing.Size(596, 23)
        Me.lblTitle2.TabIndex = 153
        Me.lblTitle2.Text = "INFORMACIÓN   DEL   FORMULARIO 480.6C"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBankAcctNum
        '
        Me.lblBankAcctNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBankAcctNum.Location = New System.Drawing.Point(444, 86)
        Me.lblBankAcctNum.Name = "lblBankAcctNum"
        Me.lblBankAcctNum.Size = New System.Drawing.Size(176, 16)
        Me.lblBankAcctNum.TabIndex = 152
        Me.lblBankAcctNum.Text = "Número de Cuenta Bancaria"
        '
        'lblZipCode
        '
        Me.lblZipCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblZipCode.Location = New System.Drawing.Point(257, 158)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(130, 16)
        Me.lblZipCode.TabIndex = 149
        Me.lblZipCode.Text = "Código Postal"
        '
        'lblState
        '
        Me.lblState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblState.Location = New System.Drawing.Point(185, 158)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(69, 16)
        Me.lblState.TabIndex = 148
        Me.lblState.Text = "País"
        '
        'lblMunicipality
        '
        Me.lblMunicipality.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMunicipality.Location = New System.Drawing.Point(9, 158)
        Me.lblMunicipality.Name = "lblMunicipality"
        Me.lblMunicipality.Size = New System.Drawing.Size(115, 16)
        Me.lblMunicipality.TabIndex = 147
        Me.lblMunicipality.Text = "Municipio"
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAddress.Location = New System.Drawing.Point(9, 86)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(296, 16)
        Me.lblAddress.TabIndex = 146
        Me.lblAddress.Text = "Dirección Postal"
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(9, 37)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(391, 17)
        Me.lblName.TabIndex = 145
        Me.lblName.Text = "Nombre y Apellidos o Nombre de Entidad"
        '
        'lblSSN1
        '
        Me.lblSSN1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSN1.Location = New System.Drawing.Point(443, 28)
        Me.lblSSN1.Name = "lblSSN1"
        Me.lblSSN1.Size = New System.Drawing.Size(161, 17)
        Me.lblSSN1.TabIndex = 150
        Me.lblSSN1.Text = "Número de Seguro Social "
        '
        'MenuDelete
        '
        Me.MenuDelete.Index = 1
        Me.MenuDelete.Text = "Eliminar"
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl3.Location = New System.Drawing.Point(15, 319)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(329, 16)
        Me.lbl3.TabIndex = 160
        Me.lbl3.Text = "3. Venta de Propiedad"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl2.Location = New System.Drawing.Point(15, 287)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(329, 16)
        Me.lbl2.TabIndex = 159
        Me.lbl2.Text = "2. Distribuciones de Sociedades"
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl1.Location = New System.Drawing.Point(15, 255)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(329, 16)
        Me.lbl1.TabIndex = 158
        Me.lbl1.Text = "1. Salarios, Jornales o Compensaciones"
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
        'lblTitle5
        '
        Me.lblTitle5.BackColor = System.Drawing.Color.Gold
        Me.lblTitle5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTitle5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle5.Location = New System.Drawing.Point(358, 226)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle5.Size = New System.Drawing.Size(123, 23)
        Me.lblTitle5.TabIndex = 156
        Me.lblTitle5.Text = "CANTIDAD PAGADA"
        Me.lblTitle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblControl
        '
        Me.lblControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblControl.Location = New System.Drawing.Point(444, 158)
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(144, 16)
        Me.lblControl.TabIndex = 157
        Me.lblControl.Text = "Número de Control"
        '
        'lblSSN2
        '
        Me.lblSSN2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSSN2.Location = New System.Drawing.Point(444, 44)
        Me.lblSSN2.Name = "lblSSN2"
        Me.lblSSN2.Size = New System.Drawing.Size(160, 16)
        Me.lblSSN2.TabIndex = 151
        Me.lblSSN2.Text = "o Ident. Patronal"
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'Ammended
        '
        Me.Ammended.BackColor = System.Drawing.Color.SpringGreen
        Me.Ammended.Location = New System.Drawing.Point(269, 279)
        Me.Ammended.Name = "Ammended"
        Me.Ammended.ReadOnly = True
        Me.Ammended.Size = New System.Drawing.Size(80, 21)
        Me.Ammended.TabIndex = 178
        Me.Ammended.TabStop = False
        Me.Ammended.Tag = "480Data"
        Me.Ammended.Text = ""
        Me.Ammended.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayeeSocialSecurity
        '
        Me.PayeeSocialSecurity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeSocialSecurity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeSocialSecurity.Location = New System.Drawing.Point(444, 61)
        Me.PayeeSocialSecurity.MaxLength = 12
        Me.PayeeSocialSecurity.Name = "PayeeSocialSecurity"
        Me.PayeeSocialSecurity.Size = New System.Drawing.Size(152, 21)
        Me.PayeeSocialSecurity.TabIndex = 114
        Me.PayeeSocialSecurity.Tag = "480Data"
        Me.PayeeSocialSecurity.Text = ""
        '
        'frm4806C
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(626, 579)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.PayeeSocialSecurity)
        Me.Controls.Add(Me.Ammended)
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
        Me.Controls.Add(Me.cmdFirst)
        Me.Controls.Add(Me.cmdPrev)
        Me.Controls.Add(Me.cmdLast)
        Me.Controls.Add(Me.lblRecordNumber)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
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
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblControl)
        Me.Controls.Add(Me.lblSSN2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.EntityID)
        Me.Controls.Add(Me.F4806ID)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF480A_SPA
        Me.MinimizeBox = False
        Me.Name = "frm4806C"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORMULARIO 480.6C DECLARACIÓN INFORMATIVA INGRESOS SUJETOS A RETENCIÓN - NO RE" & _
        "SIDENTES"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
