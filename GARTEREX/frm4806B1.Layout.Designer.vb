Partial Class frm4806B1
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblPart1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblCol0 = New System.Windows.Forms.Label
        Me.lblCol1 = New System.Windows.Forms.Label
        Me.lblCol2 = New System.Windows.Forms.Label
        Me.lblCol3 = New System.Windows.Forms.Label
        Me.lblCol4 = New System.Windows.Forms.Label
        Me.lblCol7 = New System.Windows.Forms.Label
        Me.lblCol6 = New System.Windows.Forms.Label
        Me.lblCol5 = New System.Windows.Forms.Label
        Me.lblLine01 = New System.Windows.Forms.Label
        Me.F4806B1_C1_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L01 = New System.Windows.Forms.TextBox
        Me.lblPart2 = New System.Windows.Forms.Label
        Me.lblColA1 = New System.Windows.Forms.Label
        Me.lblColB1 = New System.Windows.Forms.Label
        Me.lblColC1 = New System.Windows.Forms.Label
        Me.lblMonth = New System.Windows.Forms.Label
        Me.lblColA2 = New System.Windows.Forms.Label
        Me.lblColB2 = New System.Windows.Forms.Label
        Me.lblColC2 = New System.Windows.Forms.Label
        Me.lblMonth01 = New System.Windows.Forms.Label
        Me.lblMonth02 = New System.Windows.Forms.Label
        Me.lblMonth03 = New System.Windows.Forms.Label
        Me.lblMonth04 = New System.Windows.Forms.Label
        Me.lblMonth05 = New System.Windows.Forms.Label
        Me.lblMonth06 = New System.Windows.Forms.Label
        Me.lblMonth07 = New System.Windows.Forms.Label
        Me.lblMonth08 = New System.Windows.Forms.Label
        Me.lblMonth09 = New System.Windows.Forms.Label
        Me.lblMonth10 = New System.Windows.Forms.Label
        Me.lblMonth11 = New System.Windows.Forms.Label
        Me.lblMonth12 = New System.Windows.Forms.Label
        Me.TaxPaid01 = New System.Windows.Forms.TextBox
        Me.TaxWitheld01 = New System.Windows.Forms.TextBox
        Me.TaxDeposit01 = New System.Windows.Forms.TextBox
        Me.TaxDeposit02 = New System.Windows.Forms.TextBox
        Me.TaxWitheld02 = New System.Windows.Forms.TextBox
        Me.TaxPaid02 = New System.Windows.Forms.TextBox
        Me.TaxDeposit03 = New System.Windows.Forms.TextBox
        Me.TaxWitheld03 = New System.Windows.Forms.TextBox
        Me.TaxPaid03 = New System.Windows.Forms.TextBox
        Me.TaxDeposit04 = New System.Windows.Forms.TextBox
        Me.TaxWitheld04 = New System.Windows.Forms.TextBox
        Me.TaxPaid04 = New System.Windows.Forms.TextBox
        Me.TaxDeposit05 = New System.Windows.Forms.TextBox
        Me.TaxWitheld05 = New System.Windows.Forms.TextBox
        Me.TaxPaid05 = New System.Windows.Forms.TextBox
        Me.TaxDeposit06 = New System.Windows.Forms.TextBox
        Me.TaxWitheld06 = New System.Windows.Forms.TextBox
        Me.TaxPaid06 = New System.Windows.Forms.TextBox
        Me.TaxDeposit07 = New System.Windows.Forms.TextBox
        Me.TaxWitheld07 = New System.Windows.Forms.TextBox
        Me.TaxPaid07 = New System.Windows.Forms.TextBox
        Me.TaxDeposit08 = New System.Windows.Forms.TextBox
        Me.TaxWitheld08 = New System.Windows.Forms.TextBox
        Me.TaxPaid08 = New System.Windows.Forms.TextBox
        Me.TaxDeposit09 = New System.Windows.Forms.TextBox
        Me.TaxWitheld09 = New System.Windows.Forms.TextBox
        Me.TaxPaid09 = New System.Windows.Forms.TextBox
        Me.TaxDeposit10 = New System.Windows.Forms.TextBox
        Me.TaxWitheld10 = New System.Windows.Forms.TextBox
        Me.TaxPaid10 = New System.Windows.Forms.TextBox
        Me.TaxDeposit11 = New System.Windows.Forms.TextBox
        Me.TaxWitheld11 = New System.Windows.Forms.TextBox
        Me.TaxPaid11 = New System.Windows.Forms.TextBox
        Me.TaxDeposit12 = New System.Windows.Forms.TextBox
        Me.TaxWitheld12 = New System.Windows.Forms.TextBox
        Me.TaxPaid12 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TotalTaxDeposit = New System.Windows.Forms.TextBox
        Me.TotalTaxWitheld = New System.Windows.Forms.TextBox
        Me.TotalTaxPaid = New System.Windows.Forms.TextBox
        Me.lblTotal1 = New System.Windows.Forms.Label
        Me.TotalExcessPaid = New System.Windows.Forms.TextBox
        Me.lblTotal2 = New System.Windows.Forms.Label
        Me.CreditForward = New System.Windows.Forms.TextBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.F4806B1_C4_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C7_L01 = New System.Windows.Forms.TextBox
        Me.F4806B1_C7_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L02 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L02 = New System.Windows.Forms.TextBox
        Me.lblLine02 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L03 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L03 = New System.Windows.Forms.TextBox
        Me.lblLine03 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L04 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L04 = New System.Windows.Forms.TextBox
        Me.lblLine04 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L05 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L05 = New System.Windows.Forms.TextBox
        Me.lblLine05 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L06 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L06 = New System.Windows.Forms.TextBox
        Me.lblLine06 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L07 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L07 = New System.Windows.Forms.TextBox
        Me.lblLine07 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L08 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L08 = New System.Windows.Forms.TextBox
        Me.lblLine08 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L09 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L09 = New System.Windows.Forms.TextBox
        Me.lblLine09 = New System.Windows.Forms.Label
        Me.F4806B1_C7_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C6_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C5_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C4_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C3_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C2_L10 = New System.Windows.Forms.TextBox
        Me.F4806B1_C1_L10 = New System.Windows.Forms.TextBox
        Me.lblLine10 = New System.Windows.Forms.Label
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu
        Me.MenuF4806B1_SPA = New System.Windows.Forms.MainMenu
        Me.MenuFile = New System.Windows.Forms.MenuItem
        Me.MenuClose = New System.Windows.Forms.MenuItem
        Me.MenuUtilities = New System.Windows.Forms.MenuItem
        Me.MenuCalc = New System.Windows.Forms.MenuItem
        Me.MenuUndo = New System.Windows.Forms.MenuItem
        Me.CEGError = New System.Windows.Forms.ErrorProvider
        Me.BoxOrigAmended = New MellaLix.CustomGRBOX
        Me.lblAmended = New System.Windows.Forms.RadioButton
        Me.lblOrig = New System.Windows.Forms.RadioButton
        Me.AmendedReturn = New System.Windows.Forms.TextBox
        Me.PhysicalZipCodeExt = New System.Windows.Forms.TextBox
        Me.PhysicalZipCode = New System.Windows.Forms.TextBox
        Me.PhysicalState = New System.Windows.Forms.TextBox
        Me.PhysicalMunicipality = New System.Windows.Forms.TextBox
        Me.PhysicalAddress2 = New System.Windows.Forms.TextBox
        Me.PhysicalAddress1 = New System.Windows.Forms.TextBox
        Me.lblPhyZip = New System.Windows.Forms.Label
        Me.lblPhyState = New System.Windows.Forms.Label
        Me.lblPhyMun = New System.Windows.Forms.Label
        Me.lblPhy = New System.Windows.Forms.Label
        Me.EFiled = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TotalAmountWith = New System.Windows.Forms.TextBox
        Me.TotalAmountPaid = New System.Windows.Forms.TextBox
        Me.TotalAmountDeposit = New System.Windows.Forms.TextBox
        Me.BoxOrigAmended.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPart1
        '
        Me.lblPart1.BackColor = System.Drawing.Color.Black
        Me.lblPart1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart1.ForeColor = System.Drawing.Color.Gold
        Me.lblPart1.Location = New System.Drawing.Point(8, 136)
        Me.lblPart1.Name = "lblPart1"
        Me.lblPart1.Size = New System.Drawing.Size(720, 24)
        Me.lblPart1.TabIndex = 14
        Me.lblPart1.Text = "Parte I"
        Me.lblPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gold
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(176, 160)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 23)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gold
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(248, 160)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 23)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gold
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(328, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 23)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gold
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(408, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 23)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "4"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gold
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(488, 160)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 23)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "5"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gold
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(568, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 23)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "6"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Gold
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(648, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 23)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "7"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCol0
        '
        Me.lblCol0.BackColor = System.Drawing.Color.Gold
        Me.lblCol0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol0.Location = New System.Drawing.Point(8, 184)
        Me.lblCol0.Name = "lblCol0"
        Me.lblCol0.Size = New System.Drawing.Size(168, 72)
        Me.lblCol0.TabIndex = 22
        Me.lblCol0.Text = "Clase de Ingreso"
        Me.lblCol0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol1
        '
        Me.lblCol1.BackColor = System.Drawing.Color.Gold
        Me.lblCol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol1.Location = New System.Drawing.Point(176, 184)
        Me.lblCol1.Name = "lblCol1"
        Me.lblCol1.Size = New System.Drawing.Size(80, 72)
        Me.lblCol1.TabIndex = 23
        Me.lblCol1.Text = "Cantidad Pagada"
        Me.lblCol1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol2
        '
        Me.lblCol2.BackColor = System.Drawing.Color.Gold
        Me.lblCol2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol2.Location = New System.Drawing.Point(248, 184)
        Me.lblCol2.Name = "lblCol2"
        Me.lblCol2.Size = New System.Drawing.Size(80, 72)
        Me.lblCol2.TabIndex = 24
        Me.lblCol2.Text = "Contribución Retenida"
        Me.lblCol2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol3
        '
        Me.lblCol3.BackColor = System.Drawing.Color.Gold
        Me.lblCol3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol3.Location = New System.Drawing.Point(328, 184)
        Me.lblCol3.Name = "lblCol3"
        Me.lblCol3.Size = New System.Drawing.Size(80, 72)
        Me.lblCol3.TabIndex = 25
        Me.lblCol3.Text = "Crédito Exceso Contribución Retenida Año Anterior"
        Me.lblCol3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol4
        '
        Me.lblCol4.BackColor = System.Drawing.Color.Gold
        Me.lblCol4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol4.Location = New System.Drawing.Point(408, 184)
        Me.lblCol4.Name = "lblCol4"
        Me.lblCol4.Size = New System.Drawing.Size(80, 72)
        Me.lblCol4.TabIndex = 26
        Me.lblCol4.Text = "Total Ajustado Contribución Retenida"
        Me.lblCol4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol7
        '
        Me.lblCol7.BackColor = System.Drawing.Color.Gold
        Me.lblCol7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol7.Location = New System.Drawing.Point(648, 184)
        Me.lblCol7.Name = "lblCol7"
        Me.lblCol7.Size = New System.Drawing.Size(80, 72)
        Me.lblCol7.TabIndex = 29
        Me.lblCol7.Text = "Balance a Pagar"
        Me.lblCol7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol6
        '
        Me.lblCol6.BackColor = System.Drawing.Color.Gold
        Me.lblCol6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol6.Location = New System.Drawing.Point(568, 184)
        Me.lblCol6.Name = "lblCol6"
        Me.lblCol6.Size = New System.Drawing.Size(80, 72)
        Me.lblCol6.TabIndex = 28
        Me.lblCol6.Text = "Contribución Depositada en Exceso"
        Me.lblCol6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol5
        '
        Me.lblCol5.BackColor = System.Drawing.Color.Gold
        Me.lblCol5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol5.Location = New System.Drawing.Point(488, 184)
        Me.lblCol5.Name = "lblCol5"
        Me.lblCol5.Size = New System.Drawing.Size(80, 72)
        Me.lblCol5.TabIndex = 27
        Me.lblCol5.Text = "Contribución Depositada"
        Me.lblCol5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLine01
        '
        Me.lblLine01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine01.Location = New System.Drawing.Point(8, 264)
        Me.lblLine01.Name = "lblLine01"
        Me.lblLine01.Size = New System.Drawing.Size(160, 32)
        Me.lblLine01.TabIndex = 30
        Me.lblLine01.Text = "1. Servicios Prestados por Individuos"
        Me.lblLine01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F4806B1_C1_L01
        '
        Me.F4806B1_C1_L01.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C1_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C1_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C1_L01.Location = New System.Drawing.Point(169, 280)
        Me.F4806B1_C1_L01.Name = "F4806B1_C1_L01"
        Me.F4806B1_C1_L01.ReadOnly = True
        Me.F4806B1_C1_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C1_L01.TabIndex = 31
        Me.F4806B1_C1_L01.TabStop = False
        Me.F4806B1_C1_L01.Text = ""
        Me.F4806B1_C1_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L01
        '
        Me.F4806B1_C2_L01.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C2_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C2_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C2_L01.Location = New System.Drawing.Point(248, 280)
        Me.F4806B1_C2_L01.Name = "F4806B1_C2_L01"
        Me.F4806B1_C2_L01.ReadOnly = True
        Me.F4806B1_C2_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C2_L01.TabIndex = 32
        Me.F4806B1_C2_L01.TabStop = False
        Me.F4806B1_C2_L01.Text = ""
        Me.F4806B1_C2_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L01
        '
        Me.F4806B1_C3_L01.BackColor = System.Drawing.Color.White
        Me.F4806B1_C3_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C3_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C3_L01.Location = New System.Drawing.Point(328, 280)
        Me.F4806B1_C3_L01.Name = "F4806B1_C3_L01"
        Me.F4806B1_C3_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C3_L01.TabIndex = 33
        Me.F4806B1_C3_L01.Tag = "F4806B1Data"
        Me.F4806B1_C3_L01.Text = ""
        Me.F4806B1_C3_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPart2
        '
        Me.lblPart2.BackColor = System.Drawing.Color.Black
        Me.lblPart2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart2.ForeColor = System.Drawing.Color.Gold
        Me.lblPart2.Location = New System.Drawing.Point(8, 700)
        Me.lblPart2.Name = "lblPart2"
        Me.lblPart2.Size = New System.Drawing.Size(720, 24)
        Me.lblPart2.TabIndex = 110
        Me.lblPart2.Text = "Parte II"
        Me.lblPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColA1
        '
        Me.lblColA1.BackColor = System.Drawing.Color.Gold
        Me.lblColA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColA1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColA1.Location = New System.Drawing.Point(184, 728)
        Me.lblColA1.Name = "lblColA1"
        Me.lblColA1.Size = New System.Drawing.Size(152, 24)
        Me.lblColA1.TabIndex = 111
        Me.lblColA1.Text = "Columna A"
        Me.lblColA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColB1
        '
        Me.lblColB1.BackColor = System.Drawing.Color.Gold
        Me.lblColB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColB1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColB1.Location = New System.Drawing.Point(360, 728)
        Me.lblColB1.Name = "lblColB1"
        Me.lblColB1.Size = New System.Drawing.Size(152, 24)
        Me.lblColB1.TabIndex = 112
        Me.lblColB1.Text = "Columna B"
        Me.lblColB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColC1
        '
        Me.lblColC1.BackColor = System.Drawing.Color.Gold
        Me.lblColC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColC1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColC1.Location = New System.Drawing.Point(536, 728)
        Me.lblColC1.Name = "lblColC1"
        Me.lblColC1.Size = New System.Drawing.Size(152, 24)
        Me.lblColC1.TabIndex = 113
        Me.lblColC1.Text = "Columna C"
        Me.lblColC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonth
        '
        Me.lblMonth.BackColor = System.Drawing.Color.Gold
        Me.lblMonth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(32, 752)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth.TabIndex = 114
        Me.lblMonth.Text = "Mes"
        Me.lblMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColA2
        '
        Me.lblColA2.BackColor = System.Drawing.Color.Gold
        Me.lblColA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColA2.Location = New System.Drawing.Point(184, 752)
        Me.lblColA2.Name = "lblColA2"
        Me.lblColA2.Size = New System.Drawing.Size(152, 16)
        Me.lblColA2.TabIndex = 115
        Me.lblColA2.Text = "Cantidad Pagada"
        Me.lblColA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColB2
        '
        Me.lblColB2.BackColor = System.Drawing.Color.Gold
        Me.lblColB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColB2.Location = New System.Drawing.Point(360, 752)
        Me.lblColB2.Name = "lblColB2"
        Me.lblColB2.Size = New System.Drawing.Size(152, 16)
        Me.lblColB2.TabIndex = 116
        Me.lblColB2.Text = "Contribución Retenida"
        Me.lblColB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColC2
        '
        Me.lblColC2.BackColor = System.Drawing.Color.Gold
        Me.lblColC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColC2.Location = New System.Drawing.Point(536, 752)
        Me.lblColC2.Name = "lblColC2"
        Me.lblColC2.Size = New System.Drawing.Size(152, 16)
        Me.lblColC2.TabIndex = 117
        Me.lblColC2.Text = "Contribución Depositada"
        Me.lblColC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonth01
        '
        Me.lblMonth01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth01.Location = New System.Drawing.Point(32, 776)
        Me.lblMonth01.Name = "lblMonth01"
        Me.lblMonth01.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth01.TabIndex = 118
        Me.lblMonth01.Text = "Enero"
        Me.lblMonth01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth02
        '
        Me.lblMonth02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth02.Location = New System.Drawing.Point(32, 800)
        Me.lblMonth02.Name = "lblMonth02"
        Me.lblMonth02.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth02.TabIndex = 122
        Me.lblMonth02.Text = "Febrero"
        Me.lblMonth02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth03
        '
        Me.lblMonth03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth03.Location = New System.Drawing.Point(32, 824)
        Me.lblMonth03.Name = "lblMonth03"
        Me.lblMonth03.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth03.TabIndex = 126
        Me.lblMonth03.Text = "Marzo"
        Me.lblMonth03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth04
        '
        Me.lblMonth04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth04.Location = New System.Drawing.Point(32, 848)
        Me.lblMonth04.Name = "lblMonth04"
        Me.lblMonth04.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth04.TabIndex = 130
        Me.lblMonth04.Text = "Abril"
        Me.lblMonth04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth05
        '
        Me.lblMonth05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth05.Location = New System.Drawing.Point(32, 872)
        Me.lblMonth05.Name = "lblMonth05"
        Me.lblMonth05.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth05.TabIndex = 134
        Me.lblMonth05.Text = "Mayo"
        Me.lblMonth05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth06
        '
        Me.lblMonth06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth06.Location = New System.Drawing.Point(32, 896)
        Me.lblMonth06.Name = "lblMonth06"
        Me.lblMonth06.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth06.TabIndex = 138
        Me.lblMonth06.Text = "Junio"
        Me.lblMonth06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth07
        '
        Me.lblMonth07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth07.Location = New System.Drawing.Point(32, 920)
        Me.lblMonth07.Name = "lblMonth07"
        Me.lblMonth07.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth07.TabIndex = 142
        Me.lblMonth07.Text = "Julio"
        Me.lblMonth07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth08
        '
        Me.lblMonth08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth08.Location = New System.Drawing.Point(32, 944)
        Me.lblMonth08.Name = "lblMonth08"
        Me.lblMonth08.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth08.TabIndex = 146
        Me.lblMonth08.Text = "Agosto"
        Me.lblMonth08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth09
        '
        Me.lblMonth09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth09.Location = New System.Drawing.Point(32, 968)
        Me.lblMonth09.Name = "lblMonth09"
        Me.lblMonth09.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth09.TabIndex = 150
        Me.lblMonth09.Text = "Septiembre"
        Me.lblMonth09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth10
        '
        Me.lblMonth10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth10.Location = New System.Drawing.Point(32, 992)
        Me.lblMonth10.Name = "lblMonth10"
        Me.lblMonth10.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth10.TabIndex = 154
        Me.lblMonth10.Text = "Octubre"
        Me.lblMonth10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth11
        '
        Me.lblMonth11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth11.Location = New System.Drawing.Point(32, 1016)
        Me.lblMonth11.Name = "lblMonth11"
        Me.lblMonth11.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth11.TabIndex = 158
        Me.lblMonth11.Text = "Noviembre"
        Me.lblMonth11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMonth12
        '
        Me.lblMonth12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth12.Location = New System.Drawing.Point(32, 1040)
        Me.lblMonth12.Name = "lblMonth12"
        Me.lblMonth12.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth12.TabIndex = 162
        Me.lblMonth12.Text = "Diciembre"
        Me.lblMonth12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TaxPaid01
        '
        Me.TaxPaid01.BackColor = System.Drawing.Color.White
        Me.TaxPaid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid01.Location = New System.Drawing.Point(184, 776)
        Me.TaxPaid01.Name = "TaxPaid01"
        Me.TaxPaid01.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid01.TabIndex = 119
        Me.TaxPaid01.Tag = "F4806B1Data"
        Me.TaxPaid01.Text = ""
        Me.TaxPaid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld01
        '
        Me.TaxWitheld01.BackColor = System.Drawing.Color.White
        Me.TaxWitheld01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld01.Location = New System.Drawing.Point(360, 776)
        Me.TaxWitheld01.Name = "TaxWitheld01"
        Me.TaxWitheld01.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld01.TabIndex = 120
        Me.TaxWitheld01.Tag = "F4806B1Data"
        Me.TaxWitheld01.Text = ""
        Me.TaxWitheld01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit01
        '
        Me.TaxDeposit01.BackColor = System.Drawing.Color.White
        Me.TaxDeposit01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit01.Location = New System.Drawing.Point(536, 776)
        Me.TaxDeposit01.Name = "TaxDeposit01"
        Me.TaxDeposit01.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit01.TabIndex = 121
        Me.TaxDeposit01.Tag = "F4806B1Data"
        Me.TaxDeposit01.Text = ""
        Me.TaxDeposit01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit02
        '
        Me.TaxDeposit02.BackColor = System.Drawing.Color.White
        Me.TaxDeposit02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit02.Location = New System.Drawing.Point(536, 800)
        Me.TaxDeposit02.Name = "TaxDeposit02"
        Me.TaxDeposit02.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit02.TabIndex = 125
        Me.TaxDeposit02.Tag = "F4806B1Data"
        Me.TaxDeposit02.Text = ""
        Me.TaxDeposit02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld02
        '
        Me.TaxWitheld02.BackColor = System.Drawing.Color.White
        Me.TaxWitheld02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld02.Location = New System.Drawing.Point(360, 800)
        Me.TaxWitheld02.Name = "TaxWitheld02"
        Me.TaxWitheld02.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld02.TabIndex = 124
        Me.TaxWitheld02.Tag = "F4806B1Data"
        Me.TaxWitheld02.Text = ""
        Me.TaxWitheld02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid02
        '
        Me.TaxPaid02.BackColor = System.Drawing.Color.White
        Me.TaxPaid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid02.Location = New System.Drawing.Point(184, 800)
        Me.TaxPaid02.Name = "TaxPaid02"
        Me.TaxPaid02.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid02.TabIndex = 123
        Me.TaxPaid02.Tag = "F4806B1Data"
        Me.TaxPaid02.Text = ""
        Me.TaxPaid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit03
        '
        Me.TaxDeposit03.BackColor = System.Drawing.Color.White
        Me.TaxDeposit03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit03.Location = New System.Drawing.Point(536, 824)
        Me.TaxDeposit03.Name = "TaxDeposit03"
        Me.TaxDeposit03.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit03.TabIndex = 129
        Me.TaxDeposit03.Tag = "F4806B1Data"
        Me.TaxDeposit03.Text = ""
        Me.TaxDeposit03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld03
        '
        Me.TaxWitheld03.BackColor = System.Drawing.Color.White
        Me.TaxWitheld03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld03.Location = New System.Drawing.Point(360, 824)
        Me.TaxWitheld03.Name = "TaxWitheld03"
        Me.TaxWitheld03.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld03.TabIndex = 128
        Me.TaxWitheld03.Tag = "F4806B1Data"
        Me.TaxWitheld03.Text = ""
        Me.TaxWitheld03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid03
        '
        Me.TaxPaid03.BackColor = System.Drawing.Color.White
        Me.TaxPaid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid03.Location = New System.Drawing.Point(184, 824)
        Me.TaxPaid03.Name = "TaxPaid03"
        Me.TaxPaid03.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid03.TabIndex = 127
        Me.TaxPaid03.Tag = "F4806B1Data"
        Me.TaxPaid03.Text = ""
        Me.TaxPaid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit04
        '
        Me.TaxDeposit04.BackColor = System.Drawing.Color.White
        Me.TaxDeposit04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit04.Location = New System.Drawing.Point(536, 848)
        Me.TaxDeposit04.Name = "TaxDeposit04"
        Me.TaxDeposit04.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit04.TabIndex = 133
        Me.TaxDeposit04.Tag = "F4806B1Data"
        Me.TaxDeposit04.Text = ""
        Me.TaxDeposit04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld04
        '
        Me.TaxWitheld04.BackColor = System.Drawing.Color.White
        Me.TaxWitheld04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld04.Location = New System.Drawing.Point(360, 848)
        Me.TaxWitheld04.Name = "TaxWitheld04"
        Me.TaxWitheld04.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld04.TabIndex = 132
        Me.TaxWitheld04.Tag = "F4806B1Data"
        Me.TaxWitheld04.Text = ""
        Me.TaxWitheld04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid04
        '
        Me.TaxPaid04.BackColor = System.Drawing.Color.White
        Me.TaxPaid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

#End Region

End Class
