Partial Public Class frm4806B1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm4806B1))
        '
        'F4806B1_C4_L10
        '
        Me.F4806B1_C4_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L10
        '
        Me.F4806B1_C3_L10.BackColor = System.Drawing.Color.White
        Me.F4806B1_C3_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C3_L10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C3_L10.Location = New System.Drawing.Point(328, 653)
        Me.F4806B1_C3_L10.Name = "F4806B1_C3_L10"
        Me.F4806B1_C3_L10.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C3_L10.TabIndex = 105
        Me.F4806B1_C3_L10.Tag = "F4806B1Data"
        Me.F4806B1_C3_L10.Text = ""
        Me.F4806B1_C3_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L10
        '
        Me.F4806B1_C2_L10.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C2_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C2_L10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C2_L10.Location = New System.Drawing.Point(248, 653)
        Me.F4806B1_C2_L10.Name = "F4806B1_C2_L10"
        Me.F4806B1_C2_L10.ReadOnly = True
        Me.F4806B1_C2_L10.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C2_L10.TabIndex = 104
        Me.F4806B1_C2_L10.TabStop = False
        Me.F4806B1_C2_L10.Text = ""
        Me.F4806B1_C2_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L10
        '
        Me.F4806B1_C1_L10.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C1_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C1_L10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C1_L10.Location = New System.Drawing.Point(169, 653)
        Me.F4806B1_C1_L10.Name = "F4806B1_C1_L10"
        Me.F4806B1_C1_L10.ReadOnly = True
        Me.F4806B1_C1_L10.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C1_L10.TabIndex = 103
        Me.F4806B1_C1_L10.TabStop = False
        Me.F4806B1_C1_L10.Text = ""
        Me.F4806B1_C1_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine10
        '
        Me.lblLine10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine10.Location = New System.Drawing.Point(8, 640)
        Me.lblLine10.Name = "lblLine10"
        Me.lblLine10.Size = New System.Drawing.Size(160, 32)
        Me.lblLine10.TabIndex = 102
        Me.lblLine10.Text = "10. Otros Pagos"
        Me.lblLine10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuF4806B1_SPA
        '
        Me.MenuF4806B1_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuFile, Me.MenuUtilities})
        '
        'MenuFile
        '
        Me.MenuFile.Index = 0
        Me.MenuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuClose})
        Me.MenuFile.Text = "&Archivo"
        '
        'MenuClose
        '
        Me.MenuClose.Index = 0
        Me.MenuClose.Text = "Cerrar"
        '
        'MenuUtilities
        '
        Me.MenuUtilities.Index = 1
        Me.MenuUtilities.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCalc, Me.MenuUndo})
        Me.MenuUtilities.Text = "&Utilidades"
        '
        'MenuCalc
        '
        Me.MenuCalc.Index = 0
        Me.MenuCalc.Text = "Calculadora"
        '
        'MenuUndo
        '
        Me.MenuUndo.Index = 1
        Me.MenuUndo.Text = "Deshacer Cambios"
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'BoxOrigAmended
        '
        Me.BoxOrigAmended.Controls.Add(Me.lblAmended)
        Me.BoxOrigAmended.Controls.Add(Me.lblOrig)
        Me.BoxOrigAmended.Enabled = False
        Me.BoxOrigAmended.Location = New System.Drawing.Point(424, 16)
        Me.BoxOrigAmended.Name = "BoxOrigAmended"
        Me.BoxOrigAmended.RBLValue = "1"
        Me.BoxOrigAmended.Size = New System.Drawing.Size(200, 40)
        Me.BoxOrigAmended.TabIndex = 11
        Me.BoxOrigAmended.TabStop = False
        '
        'lblAmended
        '
        Me.lblAmended.Checked = True
        Me.lblAmended.Enabled = False
        Me.lblAmended.Location = New System.Drawing.Point(96, 11)
        Me.lblAmended.Name = "lblAmended"
        Me.lblAmended.Size = New System.Drawing.Size(96, 24)
        Me.lblAmended.TabIndex = 1
        Me.lblAmended.TabStop = True
        Me.lblAmended.Tag = "1"
        Me.lblAmended.Text = "Enmendada"
        '
        'lblOrig
        '
        Me.lblOrig.Enabled = False
        Me.lblOrig.Location = New System.Drawing.Point(11, 11)
        Me.lblOrig.Name = "lblOrig"
        Me.lblOrig.Size = New System.Drawing.Size(80, 24)
        Me.lblOrig.TabIndex = 0
        Me.lblOrig.Tag = "0"
        Me.lblOrig.Text = "Original"
        '
        'AmendedReturn
        '
        Me.AmendedReturn.BackColor = System.Drawing.Color.Aqua
        Me.AmendedReturn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmendedReturn.Location = New System.Drawing.Point(424, 64)
        Me.AmendedReturn.MaxLength = 2
        Me.AmendedReturn.Name = "AmendedReturn"
        Me.AmendedReturn.Size = New System.Drawing.Size(56, 21)
        Me.AmendedReturn.TabIndex = 10
        Me.AmendedReturn.TabStop = False
        Me.AmendedReturn.Tag = "F4806B1Data"
        Me.AmendedReturn.Text = ""
        '
        'PhysicalZipCodeExt
        '
        Me.PhysicalZipCodeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalZipCodeExt.Location = New System.Drawing.Point(288, 104)
        Me.PhysicalZipCodeExt.MaxLength = 4
        Me.PhysicalZipCodeExt.Name = "PhysicalZipCodeExt"
        Me.PhysicalZipCodeExt.Size = New System.Drawing.Size(44, 21)
        Me.PhysicalZipCodeExt.TabIndex = 9
        Me.PhysicalZipCodeExt.Tag = "F4806B1Data"
        Me.PhysicalZipCodeExt.Text = ""
        '
        'PhysicalZipCode
        '
        Me.PhysicalZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalZipCode.Location = New System.Drawing.Point(216, 104)
        Me.PhysicalZipCode.MaxLength = 5
        Me.PhysicalZipCode.Name = "PhysicalZipCode"
        Me.PhysicalZipCode.Size = New System.Drawing.Size(64, 21)
        Me.PhysicalZipCode.TabIndex = 8
        Me.PhysicalZipCode.Tag = "F4806B1Data"
        Me.PhysicalZipCode.Text = ""
        '
        'PhysicalState
        '
        Me.PhysicalState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalState.Location = New System.Drawing.Point(168, 104)
        Me.PhysicalState.MaxLength = 2
        Me.PhysicalState.Name = "PhysicalState"
        Me.PhysicalState.Size = New System.Drawing.Size(32, 21)
        Me.PhysicalState.TabIndex = 6
        Me.PhysicalState.Tag = "F4806B1Data"
        Me.PhysicalState.Text = ""
        Me.PhysicalState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PhysicalMunicipality
        '
        Me.PhysicalMunicipality.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalMunicipality.Location = New System.Drawing.Point(8, 104)
        Me.PhysicalMunicipality.MaxLength = 22
        Me.PhysicalMunicipality.Name = "PhysicalMunicipality"
        Me.PhysicalMunicipality.Size = New System.Drawing.Size(136, 21)
        Me.PhysicalMunicipality.TabIndex = 4
        Me.PhysicalMunicipality.Tag = "F4806B1Data"
        Me.PhysicalMunicipality.Text = ""
        '
        'PhysicalAddress2
        '
        Me.PhysicalAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhysicalAddress2.Location = New System.Drawing.Point(8, 56)
        Me.PhysicalAddress2.MaxLength = 22
        Me.PhysicalAddress2.Name = "PhysicalAddress2"
        Me.PhysicalAddress2.Size = New System.Drawing.Size(328, 21)
        Me.PhysicalAddress2.TabIndex = 2
        Me.PhysicalAddress2.Tag = "F4806B1Data"
        Me.PhysicalAddress2.Text = ""
        '
        'PhysicalAddress1
        '
        Me.PhysicalAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicalAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhysicalAddress1.Location = New System.Drawing.Point(8, 32)
        Me.PhysicalAddress1.MaxLength = 22
        Me.PhysicalAddress1.Name = "PhysicalAddress1"
        Me.PhysicalAddress1.Size = New System.Drawing.Size(328, 21)
        Me.PhysicalAddress1.TabIndex = 1
        Me.PhysicalAddress1.Tag = "F4806B1Data"
        Me.PhysicalAddress1.Text = ""
        '
        'lblPhyZip
        '
        Me.lblPhyZip.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhyZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyZip.Location = New System.Drawing.Point(216, 80)
        Me.lblPhyZip.Name = "lblPhyZip"
        Me.lblPhyZip.Size = New System.Drawing.Size(120, 23)
        Me.lblPhyZip.TabIndex = 7
        Me.lblPhyZip.Text = "Código Postal"
        Me.lblPhyZip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhyState
        '
        Me.lblPhyState.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhyState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyState.Location = New System.Drawing.Point(160, 80)
        Me.lblPhyState.Name = "lblPhyState"
        Me.lblPhyState.Size = New System.Drawing.Size(48, 23)
        Me.lblPhyState.TabIndex = 5
        Me.lblPhyState.Text = "Estado"
        Me.lblPhyState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPhyMun
        '
        Me.lblPhyMun.BackColor = System.Drawing.SystemColors.Control
        Me.lblPhyMun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhyMun.Location = New System.Drawing.Point(8, 80)
        Me.lblPhyMun.Name = "lblPhyMun"
        Me.lblPhyMun.Size = New System.Drawing.Size(104, 23)
        Me.lblPhyMun.TabIndex = 3
        Me.lblPhyMun.Text = "Municipio"
        Me.lblPhyMun.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPhy
        '
        Me.lblPhy.BackColor = System.Drawing.Color.Gold
        Me.lblPhy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPhy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhy.Location = New System.Drawing.Point(8, 8)
        Me.lblPhy.Name = "lblPhy"
        Me.lblPhy.Size = New System.Drawing.Size(328, 23)
        Me.lblPhy.TabIndex = 0
        Me.lblPhy.Text = "Dirección Física"
        Me.lblPhy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.Aqua
        Me.EFiled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EFiled.Location = New System.Drawing.Point(648, 24)
        Me.EFiled.MaxLength = 2
        Me.EFiled.Name = "EFiled"
        Me.EFiled.Size = New System.Drawing.Size(56, 21)
        Me.EFiled.TabIndex = 177
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "F4806B1Data"
        Me.EFiled.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(112, 680)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 178
        Me.Label1.Text = "Total:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalAmountWith
        '
        Me.TotalAmountWith.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountWith.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountWith.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountWith.Location = New System.Drawing.Point(248, 677)
        Me.TotalAmountWith.Name = "TotalAmountWith"
        Me.TotalAmountWith.ReadOnly = True
        Me.TotalAmountWith.Size = New System.Drawing.Size(80, 18)
        Me.TotalAmountWith.TabIndex = 180
        Me.TotalAmountWith.TabStop = False
        Me.TotalAmountWith.Text = ""
        Me.TotalAmountWith.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalAmountPaid
        '
        Me.TotalAmountPaid.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountPaid.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountPaid.Location = New System.Drawing.Point(169, 677)
        Me.TotalAmountPaid.Name = "TotalAmountPaid"
        Me.TotalAmountPaid.ReadOnly = True
        Me.TotalAmountPaid.Size = New System.Drawing.Size(80, 18)
        Me.TotalAmountPaid.TabIndex = 179
        Me.TotalAmountPaid.TabStop = False
        Me.TotalAmountPaid.Text = ""
        Me.TotalAmountPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalAmountDeposit
        '
        Me.TotalAmountDeposit.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountDeposit.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountDeposit.Location = New System.Drawing.Point(488, 677)
        Me.TotalAmountDeposit.Name = "TotalAmountDeposit"
        Me.TotalAmountDeposit.ReadOnly = True
        Me.TotalAmountDeposit.Size = New System.Drawing.Size(80, 18)
        Me.TotalAmountDeposit.TabIndex = 181
        Me.TotalAmountDeposit.TabStop = False
        Me.TotalAmountDeposit.Text = ""
        Me.TotalAmountDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm4806B1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(752, 641)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.TotalAmountDeposit)
        Me.Controls.Add(Me.TotalAmountWith)
        Me.Controls.Add(Me.TotalAmountPaid)
        Me.Controls.Add(Me.EFiled)
        Me.Controls.Add(Me.PhysicalZipCodeExt)
        Me.Controls.Add(Me.PhysicalZipCode)
        Me.Controls.Add(Me.PhysicalState)
        Me.Controls.Add(Me.PhysicalMunicipality)
        Me.Controls.Add(Me.PhysicalAddress2)
        Me.Controls.Add(Me.PhysicalAddress1)
        Me.Controls.Add(Me.AmendedReturn)
        Me.Controls.Add(Me.F4806B1_C7_L10)
        Me.Controls.Add(Me.F4806B1_C6_L10)
        Me.Controls.Add(Me.F4806B1_C5_L10)
        Me.Controls.Add(Me.F4806B1_C4_L10)
        Me.Controls.Add(Me.F4806B1_C3_L10)
        Me.Controls.Add(Me.F4806B1_C2_L10)
        Me.Controls.Add(Me.F4806B1_C1_L10)
        Me.Controls.Add(Me.F4806B1_C7_L09)
        Me.Controls.Add(Me.F4806B1_C6_L09)
        Me.Controls.Add(Me.F4806B1_C5_L09)
        Me.Controls.Add(Me.F4806B1_C4_L09)
        Me.Controls.Add(Me.F4806B1_C3_L09)
        Me.Controls.Add(Me.F4806B1_C2_L09)
        Me.Controls.Add(Me.F4806B1_C1_L09)
        Me.Controls.Add(Me.F4806B1_C7_L08)
        Me.Controls.Add(Me.F4806B1_C6_L08)
        Me.Controls.Add(Me.F4806B1_C5_L08)
        Me.Controls.Add(Me.F4806B1_C4_L08)
        Me.Controls.Add(Me.F4806B1_C3_L08)
        Me.Controls.Add(Me.F4806B1_C2_L08)
        Me.Controls.Add(Me.F4806B1_C1_L08)
        Me.Controls.Add(Me.F4806B1_C7_L07)
        Me.Controls.Add(Me.F4806B1_C6_L07)
        Me.Controls.Add(Me.F4806B1_C5_L07)
        Me.Controls.Add(Me.F4806B1_C4_L07)
        Me.Controls.Add(Me.F4806B1_C3_L07)
        Me.Controls.Add(Me.F4806B1_C2_L07)
        Me.Controls.Add(Me.F4806B1_C1_L07)
        Me.Controls.Add(Me.F4806B1_C7_L06)
        Me.Controls.Add(Me.F4806B1_C6_L06)
        Me.Controls.Add(Me.F4806B1_C5_L06)
        Me.Controls.Add(Me.F4806B1_C4_L06)
        Me.Controls.Add(Me.F4806B1_C3_L06)
        Me.Controls.Add(Me.F4806B1_C2_L06)
        Me.Controls.Add(Me.F4806B1_C1_L06)
        Me.Controls.Add(Me.F4806B1_C7_L05)
        Me.Controls.Add(Me.F4806B1_C6_L05)
        Me.Controls.Add(Me.F4806B1_C5_L05)
        Me.Controls.Add(Me.F4806B1_C4_L05)
        Me.Controls.Add(Me.F4806B1_C3_L05)
        Me.Controls.Add(Me.F4806B1_C2_L05)
        Me.Controls.Add(Me.F4806B1_C1_L05)
        Me.Controls.Add(Me.F4806B1_C7_L04)
        Me.Controls.Add(Me.F4806B1_C6_L04)
        Me.Controls.Add(Me.F4806B1_C5_L04)
        Me.Controls.Add(Me.F4806B1_C4_L04)
        Me.Controls.Add(Me.F4806B1_C3_L04)
        Me.Controls.Add(Me.F4806B1_C2_L04)
        Me.Controls.Add(Me.F4806B1_C1_L04)
        Me.Controls.Add(Me.F4806B1_C7_L03)
        Me.Controls.Add(Me.F4806B1_C6_L03)
        Me.Controls.Add(Me.F4806B1_C5_L03)
        Me.Controls.Add(Me.F4806B1_C4_L03)
        Me.Controls.Add(Me.F4806B1_C3_L03)
        Me.Controls.Add(Me.F4806B1_C2_L03)
        Me.Controls.Add(Me.F4806B1_C1_L03)
        Me.Controls.Add(Me.F4806B1_C7_L02)
        Me.Controls.Add(Me.F4806B1_C6_L02)
        Me.Controls.Add(Me.F4806B1_C5_L02)
        Me.Controls.Add(Me.F4806B1_C4_L02)
        Me.Controls.Add(Me.F4806B1_C3_L02)
        Me.Controls.Add(Me.F4806B1_C2_L02)
        Me.Controls.Add(Me.F4806B1_C1_L02)
        Me.Controls.Add(Me.F4806B1_C7_L01)
        Me.Controls.Add(Me.F4806B1_C6_L01)
        Me.Controls.Add(Me.F4806B1_C5_L01)
        Me.Controls.Add(Me.F4806B1_C4_L01)
        Me.Controls.Add(Me.CreditForward)
        Me.Controls.Add(Me.TotalExcessPaid)
        Me.Controls.Add(Me.TotalTaxDeposit)
        Me.Controls.Add(Me.TotalTaxWitheld)
        Me.Controls.Add(Me.TotalTaxPaid)
        Me.Controls.Add(Me.TaxDeposit12)
        Me.Controls.Add(Me.TaxWitheld12)
        Me.Controls.Add(Me.TaxPaid12)
        Me.Controls.Add(Me.TaxDeposit11)
        Me.Controls.Add(Me.TaxWitheld11)
        Me.Controls.Add(Me.TaxPaid11)
        Me.Controls.Add(Me.TaxDeposit10)
        Me.Controls.Add(Me.TaxWitheld10)
        Me.Controls.Add(Me.TaxPaid10)
        Me.Controls.Add(Me.TaxDeposit09)
        Me.Controls.Add(Me.TaxWitheld09)
        Me.Controls.Add(Me.TaxPaid09)
        Me.Controls.Add(Me.TaxDeposit08)
        Me.Controls.Add(Me.TaxWitheld08)
        Me.Controls.Add(Me.TaxPaid08)
        Me.Controls.Add(Me.TaxDeposit07)
        Me.Controls.Add(Me.TaxWitheld07)
        Me.Controls.Add(Me.TaxPaid07)
        Me.Controls.Add(Me.TaxDeposit06)
        Me.Controls.Add(Me.TaxWitheld06)
        Me.Controls.Add(Me.TaxPaid06)
        Me.Controls.Add(Me.TaxDeposit05)
        Me.Controls.Add(Me.TaxWitheld05)
        Me.Controls.Add(Me.TaxPaid05)
        Me.Controls.Add(Me.TaxDeposit04)
        Me.Controls.Add(Me.TaxWitheld04)
        Me.Controls.Add(Me.TaxPaid04)
        Me.Controls.Add(Me.TaxDeposit03)
        Me.Controls.Add(Me.TaxWitheld03)
        Me.Controls.Add(Me.TaxPaid03)
        Me.Controls.Add(Me.TaxDeposit02)
        Me.Controls.Add(Me.TaxWitheld02)
        Me.Controls.Add(Me.TaxPaid02)
        Me.Controls.Add(Me.TaxDeposit01)
        Me.Controls.Add(Me.TaxWitheld01)
        Me.Controls.Add(Me.TaxPaid01)
        Me.Controls.Add(Me.F4806B1_C3_L01)
        Me.Controls.Add(Me.F4806B1_C2_L01)
        Me.Controls.Add(Me.F4806B1_C1_L01)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPhyZip)
        Me.Controls.Add(Me.lblPhyState)
        Me.Controls.Add(Me.lblPhyMun)
        Me.Controls.Add(Me.lblPhy)
        Me.Controls.Add(Me.BoxOrigAmended)
        Me.Controls.Add(Me.lblLine10)
        Me.Controls.Add(Me.lblLine09)
        Me.Controls.Add(Me.lblLine08)
        Me.Controls.Add(Me.lblLine07)
        Me.Controls.Add(Me.lblLine06)
        Me.Controls.Add(Me.lblLine05)
        Me.Controls.Add(Me.lblLine04)
        Me.Controls.Add(Me.lblLine03)
        Me.Controls.Add(Me.lblLine02)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.lblTotal2)
        Me.Controls.Add(Me.lblTotal1)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.lblMonth12)
        Me.Controls.Add(Me.lblMonth11)
        Me.Controls.Add(Me.lblMonth10)
        Me.Controls.Add(Me.lblMonth09)
        Me.Controls.Add(Me.lblMonth08)
        Me.Controls.Add(Me.lblMonth07)
        Me.Controls.Add(Me.lblMonth06)
        Me.Controls.Add(Me.lblMonth05)
        Me.Controls.Add(Me.lblMonth04)
        Me.Controls.Add(Me.lblMonth03)
        Me.Controls.Add(Me.lblMonth02)
        Me.Controls.Add(Me.lblMonth01)
        Me.Controls.Add(Me.lblColC2)
        Me.Controls.Add(Me.lblColB2)
        Me.Controls.Add(Me.lblColA2)
        Me.Controls.Add(Me.lblMonth)
        Me.Controls.Add(Me.lblColC1)
        Me.Controls.Add(Me.lblColB1)
        Me.Controls.Add(Me.lblColA1)
        Me.Controls.Add(Me.lblPart2)
        Me.Controls.Add(Me.lblLine01)
        Me.Controls.Add(Me.lblCol5)
        Me.Controls.Add(Me.lblCol6)
        Me.Controls.Add(Me.lblCol7)
        Me.Controls.Add(Me.lblCol4)
        Me.Controls.Add(Me.lblCol3)
        Me.Controls.Add(Me.lblCol2)
        Me.Controls.Add(Me.lblCol1)
        Me.Controls.Add(Me.lblCol0)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblPart1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF4806B1_SPA
        Me.MinimizeBox = False
        Me.Name = "frm4806B1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "480. 6B.1 ESTADO DE RECONCILIACION ANUAL DE INGRESOS SUJETOS A RETENCION"
        Me.BoxOrigAmended.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
