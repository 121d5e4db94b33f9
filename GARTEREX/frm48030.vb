Partial Public Class frm48030
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm48030))
        Me.lblPart1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblCol0 = New System.Windows.Forms.Label()
        Me.lblCol1 = New System.Windows.Forms.Label()
        Me.lblCol2 = New System.Windows.Forms.Label()
        Me.lblCol5 = New System.Windows.Forms.Label()
        Me.lblLine01 = New System.Windows.Forms.Label()
        Me.F48030_C1_L01 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L01 = New System.Windows.Forms.TextBox()
        Me.lblPart2 = New System.Windows.Forms.Label()
        Me.lblColA1 = New System.Windows.Forms.Label()
        Me.lblColB1 = New System.Windows.Forms.Label()
        Me.lblColC1 = New System.Windows.Forms.Label()
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.lblColA2 = New System.Windows.Forms.Label()
        Me.lblColB2 = New System.Windows.Forms.Label()
        Me.lblColC2 = New System.Windows.Forms.Label()
        Me.lblMonth01 = New System.Windows.Forms.Label()
        Me.lblMonth02 = New System.Windows.Forms.Label()
        Me.lblMonth03 = New System.Windows.Forms.Label()
        Me.lblMonth04 = New System.Windows.Forms.Label()
        Me.lblMonth05 = New System.Windows.Forms.Label()
        Me.lblMonth06 = New System.Windows.Forms.Label()
        Me.lblMonth07 = New System.Windows.Forms.Label()
        Me.lblMonth08 = New System.Windows.Forms.Label()
        Me.lblMonth09 = New System.Windows.Forms.Label()
        Me.lblMonth10 = New System.Windows.Forms.Label()
        Me.lblMonth11 = New System.Windows.Forms.Label()
        Me.lblMonth12 = New System.Windows.Forms.Label()
        Me.TaxPaid01 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld01 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit01 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit02 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld02 = New System.Windows.Forms.TextBox()
        Me.TaxPaid02 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit03 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld03 = New System.Windows.Forms.TextBox()
        Me.TaxPaid03 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit04 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld04 = New System.Windows.Forms.TextBox()
        Me.TaxPaid04 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit05 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld05 = New System.Windows.Forms.TextBox()
        Me.TaxPaid05 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit06 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld06 = New System.Windows.Forms.TextBox()
        Me.TaxPaid06 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit07 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld07 = New System.Windows.Forms.TextBox()
        Me.TaxPaid07 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit08 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld08 = New System.Windows.Forms.TextBox()
        Me.TaxPaid08 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit09 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld09 = New System.Windows.Forms.TextBox()
        Me.TaxPaid09 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit10 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld10 = New System.Windows.Forms.TextBox()
        Me.TaxPaid10 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit11 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld11 = New System.Windows.Forms.TextBox()
        Me.TaxPaid11 = New System.Windows.Forms.TextBox()
        Me.TaxDeposit12 = New System.Windows.Forms.TextBox()
        Me.TaxWitheld12 = New System.Windows.Forms.TextBox()
        Me.TaxPaid12 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TotalTaxDeposit = New System.Windows.Forms.TextBox()
        Me.TotalTaxWitheld = New System.Windows.Forms.TextBox()
        Me.TotalTaxPaid = New System.Windows.Forms.TextBox()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.AmountToPaid = New System.Windows.Forms.TextBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.F48030_C3_L01 = New System.Windows.Forms.TextBox()
        Me.F48030_C3_L02 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L02 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L02 = New System.Windows.Forms.TextBox()
        Me.lblLine02 = New System.Windows.Forms.Label()
        Me.F48030_C3_L03 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L03 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L03 = New System.Windows.Forms.TextBox()
        Me.lblLine03 = New System.Windows.Forms.Label()
        Me.F48030_C3_L04 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L04 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L04 = New System.Windows.Forms.TextBox()
        Me.lblLine04 = New System.Windows.Forms.Label()
        Me.F48030_C3_L05 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L05 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L05 = New System.Windows.Forms.TextBox()
        Me.lblLine05 = New System.Windows.Forms.Label()
        Me.F48030_C3_L06 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L06 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L06 = New System.Windows.Forms.TextBox()
        Me.lblLine06 = New System.Windows.Forms.Label()
        Me.F48030_C3_L08 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L08 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L08 = New System.Windows.Forms.TextBox()
        Me.lblLine08 = New System.Windows.Forms.Label()
        Me.F48030_C3_L09 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L09 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L09 = New System.Windows.Forms.TextBox()
        Me.lblLine09 = New System.Windows.Forms.Label()
        Me.F48030_C3_L10 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L10 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L10 = New System.Windows.Forms.TextBox()
        Me.lblLine10 = New System.Windows.Forms.Label()
        Me.CEGContextMenu = New System.Windows.Forms.ContextMenu()
        Me.MenuF48030_SPA = New System.Windows.Forms.MainMenu()
        Me.Menu_Archivo = New System.Windows.Forms.MenuItem()
        Me.Menu_Cerrar = New System.Windows.Forms.MenuItem()
        Me.Menu_Utilidades = New System.Windows.Forms.MenuItem()
        Me.Menu_Calculadora = New System.Windows.Forms.MenuItem()
        Me.Menu_Deshacer = New System.Windows.Forms.MenuItem()
        Me.CEGError = New System.Windows.Forms.ErrorProvider()
        Me.TotalDifference = New System.Windows.Forms.TextBox()
        Me.Difference12 = New System.Windows.Forms.TextBox()
        Me.Difference11 = New System.Windows.Forms.TextBox()
        Me.Difference10 = New System.Windows.Forms.TextBox()
        Me.Difference09 = New System.Windows.Forms.TextBox()
        Me.Difference08 = New System.Windows.Forms.TextBox()
        Me.Difference07 = New System.Windows.Forms.TextBox()
        Me.Difference06 = New System.Windows.Forms.TextBox()
        Me.Difference05 = New System.Windows.Forms.TextBox()
        Me.Difference04 = New System.Windows.Forms.TextBox()
        Me.Difference03 = New System.Windows.Forms.TextBox()
        Me.Difference02 = New System.Windows.Forms.TextBox()
        Me.Difference01 = New System.Windows.Forms.TextBox()
        Me.lblColD2 = New System.Windows.Forms.Label()
        Me.lblColD1 = New System.Windows.Forms.Label()
        Me.F48030_C3_L07 = New System.Windows.Forms.TextBox()
        Me.F48030_C2_L07 = New System.Windows.Forms.TextBox()
        Me.F48030_C1_L07 = New System.Windows.Forms.TextBox()
        Me.lblLine07 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Code = New System.Windows.Forms.TextBox()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.IndustrialCode = New System.Windows.Forms.TextBox()
        Me.TypeOfIndustry = New System.Windows.Forms.TextBox()
        Me.lblIndustry = New System.Windows.Forms.Label()
        Me.AmendedReturn = New System.Windows.Forms.TextBox()
        Me.BoxOrigAmended = New MellaLix.CustomGRBOX()
        Me.lblAmended = New System.Windows.Forms.RadioButton()
        Me.lblOrig = New System.Windows.Forms.RadioButton()
        Me.CodeTMP = New System.Windows.Forms.ComboBox()
        Me.CodeSelected = New System.Windows.Forms.ComboBox()
        Me.lblIndCode = New System.Windows.Forms.LinkLabel()
        Me.EFiled = New System.Windows.Forms.TextBox()
        Me.TotalAmountWith = New System.Windows.Forms.TextBox()
        Me.TotalAmountPaid = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TotalAmountDeposit = New System.Windows.Forms.TextBox()
        Me.BoxOrigAmended.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPart1
        '
        Me.lblPart1.BackColor = System.Drawing.Color.Black
        Me.lblPart1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart1.ForeColor = System.Drawing.Color.Gold
        Me.lblPart1.Location = New System.Drawing.Point(8, 101)
        Me.lblPart1.Name = "lblPart1"
        Me.lblPart1.Size = New System.Drawing.Size(224, 23)
        Me.lblPart1.TabIndex = 9
        Me.lblPart1.Text = "Parte I"
        Me.lblPart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Gold
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(237, 102)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 23)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gold
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(419, -262)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 23)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gold
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(601, -262)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 23)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCol0
        '
        Me.lblCol0.BackColor = System.Drawing.Color.Gold
        Me.lblCol0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol0.Location = New System.Drawing.Point(8, 126)
        Me.lblCol0.Name = "lblCol0"
        Me.lblCol0.Size = New System.Drawing.Size(168, 34)
        Me.lblCol0.TabIndex = 13
        Me.lblCol0.Text = "Clase de Ingreso"
        Me.lblCol0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol1
        '
        Me.lblCol1.BackColor = System.Drawing.Color.Gold
        Me.lblCol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol1.Location = New System.Drawing.Point(237, 126)
        Me.lblCol1.Name = "lblCol1"
        Me.lblCol1.Size = New System.Drawing.Size(121, 34)
        Me.lblCol1.TabIndex = 14
        Me.lblCol1.Text = "Cantidad Pagada"
        Me.lblCol1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol2
        '
        Me.lblCol2.BackColor = System.Drawing.Color.Gold
        Me.lblCol2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol2.Location = New System.Drawing.Point(419, 126)
        Me.lblCol2.Name = "lblCol2"
        Me.lblCol2.Size = New System.Drawing.Size(121, 34)
        Me.lblCol2.TabIndex = 15
        Me.lblCol2.Text = "Contribución Retenida"
        Me.lblCol2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCol5
        '
        Me.lblCol5.BackColor = System.Drawing.Color.Gold
        Me.lblCol5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol5.Location = New System.Drawing.Point(601, 126)
        Me.lblCol5.Name = "lblCol5"
        Me.lblCol5.Size = New System.Drawing.Size(121, 34)
        Me.lblCol5.TabIndex = 16
        Me.lblCol5.Text = "Contribución Depositada"
        Me.lblCol5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLine01
        '
        Me.lblLine01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine01.Location = New System.Drawing.Point(8, 168)
        Me.lblLine01.Name = "lblLine01"
        Me.lblLine01.Size = New System.Drawing.Size(160, 32)
        Me.lblLine01.TabIndex = 17
        Me.lblLine01.Text = "1. Salarios, Jornales o Compensación"
        Me.lblLine01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C1_L01
        '
        Me.F48030_C1_L01.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L01.Location = New System.Drawing.Point(237, 184)
        Me.F48030_C1_L01.Name = "F48030_C1_L01"
        Me.F48030_C1_L01.ReadOnly = True
        Me.F48030_C1_L01.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L01.TabIndex = 18
        Me.F48030_C1_L01.TabStop = False
        Me.F48030_C1_L01.Text = ""
        Me.F48030_C1_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L01
        '
        Me.F48030_C2_L01.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L01.Location = New System.Drawing.Point(419, 184)
        Me.F48030_C2_L01.Name = "F48030_C2_L01"
        Me.F48030_C2_L01.ReadOnly = True
        Me.F48030_C2_L01.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L01.TabIndex = 19
        Me.F48030_C2_L01.TabStop = False
        Me.F48030_C2_L01.Text = ""
        Me.F48030_C2_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPart2
        '
        Me.lblPart2.BackColor = System.Drawing.Color.Black
        Me.lblPart2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart2.ForeColor = System.Drawing.Color.Gold
        Me.lblPart2.Location = New System.Drawing.Point(8, 624)
        Me.lblPart2.Name = "lblPart2"
        Me.lblPart2.Size = New System.Drawing.Size(720, 24)
        Me.lblPart2.TabIndex = 57
        Me.lblPart2.Text = "Parte II - Relación de Depósitos y Contribución Retenida"
        Me.lblPart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColA1
        '
        Me.lblColA1.BackColor = System.Drawing.Color.Gold
        Me.lblColA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColA1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColA1.Location = New System.Drawing.Point(160, 656)
        Me.lblColA1.Name = "lblColA1"
        Me.lblColA1.Size = New System.Drawing.Size(136, 24)
        Me.lblColA1.TabIndex = 58
        Me.lblColA1.Text = "Columna A"
        Me.lblColA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColB1
        '
        Me.lblColB1.BackColor = System.Drawing.Color.Gold
        Me.lblColB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColB1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColB1.Location = New System.Drawing.Point(304, 656)
        Me.lblColB1.Name = "lblColB1"
        Me.lblColB1.Size = New System.Drawing.Size(135, 24)
        Me.lblColB1.TabIndex = 59
        Me.lblColB1.Text = "Columna B"
        Me.lblColB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColC1
        '
        Me.lblColC1.BackColor = System.Drawing.Color.Gold
        Me.lblColC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColC1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColC1.Location = New System.Drawing.Point(448, 656)
        Me.lblColC1.Name = "lblColC1"
        Me.lblColC1.Size = New System.Drawing.Size(134, 24)
        Me.lblColC1.TabIndex = 60
        Me.lblColC1.Text = "Columna C"
        Me.lblColC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonth
        '
        Me.lblMonth.BackColor = System.Drawing.Color.Gold
        Me.lblMonth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(16, 680)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth.TabIndex = 62
        Me.lblMonth.Text = "Mes"
        Me.lblMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColA2
        '
        Me.lblColA2.BackColor = System.Drawing.Color.Gold
        Me.lblColA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColA2.Location = New System.Drawing.Point(160, 680)
        Me.lblColA2.Name = "lblColA2"
        Me.lblColA2.Size = New System.Drawing.Size(136, 16)
        Me.lblColA2.TabIndex = 63
        Me.lblColA2.Text = "Cantidad Pagada"
        Me.lblColA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColB2
        '
        Me.lblColB2.BackColor = System.Drawing.Color.Gold
        Me.lblColB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColB2.Location = New System.Drawing.Point(304, 680)
        Me.lblColB2.Name = "lblColB2"
        Me.lblColB2.Size = New System.Drawing.Size(135, 16)
        Me.lblColB2.TabIndex = 64
        Me.lblColB2.Text = "Contribución Retenida"
        Me.lblColB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColC2
        '
        Me.lblColC2.BackColor = System.Drawing.Color.Gold
        Me.lblColC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColC2.Location = New System.Drawing.Point(448, 680)
        Me.lblColC2.Name = "lblColC2"
        Me.lblColC2.Size = New System.Drawing.Size(134, 16)
        Me.lblColC2.TabIndex = 65
        Me.lblColC2.Text = "Contribución Depositada"
        Me.lblColC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonth01
        '
        Me.lblMonth01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth01.Location = New System.Drawing.Point(16, 704)
        Me.lblMonth01.Name = "lblMonth01"
        Me.lblMonth01.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth01.TabIndex = 67
        Me.lblMonth01.Text = "Enero"
        Me.lblMonth01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth02
        '
        Me.lblMonth02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth02.Location = New System.Drawing.Point(16, 728)
        Me.lblMonth02.Name = "lblMonth02"
        Me.lblMonth02.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth02.TabIndex = 72
        Me.lblMonth02.Text = "Febrero"
        Me.lblMonth02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth03
        '
        Me.lblMonth03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth03.Location = New System.Drawing.Point(16, 752)
        Me.lblMonth03.Name = "lblMonth03"
        Me.lblMonth03.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth03.TabIndex = 77
        Me.lblMonth03.Text = "Marzo"
        Me.lblMonth03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth04
        '
        Me.lblMonth04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth04.Location = New System.Drawing.Point(16, 776)
        Me.lblMonth04.Name = "lblMonth04"
        Me.lblMonth04.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth04.TabIndex = 82
        Me.lblMonth04.Text = "Abril"
        Me.lblMonth04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth05
        '
        Me.lblMonth05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth05.Location = New System.Drawing.Point(16, 800)
        Me.lblMonth05.Name = "lblMonth05"
        Me.lblMonth05.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth05.TabIndex = 87
        Me.lblMonth05.Text = "Mayo"
        Me.lblMonth05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth06
        '
        Me.lblMonth06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth06.Location = New System.Drawing.Point(16, 824)
        Me.lblMonth06.Name = "lblMonth06"
        Me.lblMonth06.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth06.TabIndex = 92
        Me.lblMonth06.Text = "Junio"
        Me.lblMonth06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth07
        '
        Me.lblMonth07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth07.Location = New System.Drawing.Point(16, 848)
        Me.lblMonth07.Name = "lblMonth07"
        Me.lblMonth07.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth07.TabIndex = 97
        Me.lblMonth07.Text = "Julio"
        Me.lblMonth07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth08
        '
        Me.lblMonth08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth08.Location = New System.Drawing.Point(16, 872)
        Me.lblMonth08.Name = "lblMonth08"
        Me.lblMonth08.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth08.TabIndex = 102
        Me.lblMonth08.Text = "Agosto"
        Me.lblMonth08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth09
        '
        Me.lblMonth09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth09.Location = New System.Drawing.Point(16, 896)
        Me.lblMonth09.Name = "lblMonth09"
        Me.lblMonth09.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth09.TabIndex = 107
        Me.lblMonth09.Text = "Septiembre"
        Me.lblMonth09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth10
        '
        Me.lblMonth10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth10.Location = New System.Drawing.Point(16, 920)
        Me.lblMonth10.Name = "lblMonth10"
        Me.lblMonth10.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth10.TabIndex = 112
        Me.lblMonth10.Text = "Octubre"
        Me.lblMonth10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth11
        '
        Me.lblMonth11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth11.Location = New System.Drawing.Point(16, 944)
        Me.lblMonth11.Name = "lblMonth11"
        Me.lblMonth11.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth11.TabIndex = 117
        Me.lblMonth11.Text = "Noviembre"
        Me.lblMonth11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonth12
        '
        Me.lblMonth12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth12.Location = New System.Drawing.Point(16, 968)
        Me.lblMonth12.Name = "lblMonth12"
        Me.lblMonth12.Size = New System.Drawing.Size(136, 16)
        Me.lblMonth12.TabIndex = 122
        Me.lblMonth12.Text = "Diciembre"
        Me.lblMonth12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxPaid01
        '
        Me.TaxPaid01.BackColor = System.Drawing.Color.White
        Me.TaxPaid01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid01.Location = New System.Drawing.Point(160, 704)
        Me.TaxPaid01.Name = "TaxPaid01"
        Me.TaxPaid01.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid01.TabIndex = 68
        Me.TaxPaid01.Tag = "F48030Data"
        Me.TaxPaid01.Text = ""
        Me.TaxPaid01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld01
        '
        Me.TaxWitheld01.BackColor = System.Drawing.Color.White
        Me.TaxWitheld01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld01.Location = New System.Drawing.Point(304, 704)
        Me.TaxWitheld01.Name = "TaxWitheld01"
        Me.TaxWitheld01.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld01.TabIndex = 69
        Me.TaxWitheld01.Tag = "F48030Data"
        Me.TaxWitheld01.Text = ""
        Me.TaxWitheld01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit01
        '
        Me.TaxDeposit01.BackColor = System.Drawing.Color.White
        Me.TaxDeposit01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit01.Location = New System.Drawing.Point(448, 704)
        Me.TaxDeposit01.Name = "TaxDeposit01"
        Me.TaxDeposit01.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit01.TabIndex = 70
        Me.TaxDeposit01.Tag = "F48030Data"
        Me.TaxDeposit01.Text = ""
        Me.TaxDeposit01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit02
        '
        Me.TaxDeposit02.BackColor = System.Drawing.Color.White
        Me.TaxDeposit02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit02.Location = New System.Drawing.Point(448, 728)
        Me.TaxDeposit02.Name = "TaxDeposit02"
        Me.TaxDeposit02.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit02.TabIndex = 75
        Me.TaxDeposit02.Tag = "F48030Data"
        Me.TaxDeposit02.Text = ""
        Me.TaxDeposit02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld02
        '
        Me.TaxWitheld02.BackColor = System.Drawing.Color.White
        Me.TaxWitheld02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld02.Location = New System.Drawing.Point(304, 728)
        Me.TaxWitheld02.Name = "TaxWitheld02"
        Me.TaxWitheld02.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld02.TabIndex = 74
        Me.TaxWitheld02.Tag = "F48030Data"
        Me.TaxWitheld02.Text = ""
        Me.TaxWitheld02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid02
        '
        Me.TaxPaid02.BackColor = System.Drawing.Color.White
        Me.TaxPaid02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid02.Location = New System.Drawing.Point(160, 728)
        Me.TaxPaid02.Name = "TaxPaid02"
        Me.TaxPaid02.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid02.TabIndex = 73
        Me.TaxPaid02.Tag = "F48030Data"
        Me.TaxPaid02.Text = ""
        Me.TaxPaid02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit03
        '
        Me.TaxDeposit03.BackColor = System.Drawing.Color.White
        Me.TaxDeposit03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit03.Location = New System.Drawing.Point(448, 752)
        Me.TaxDeposit03.Name = "TaxDeposit03"
        Me.TaxDeposit03.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit03.TabIndex = 80
        Me.TaxDeposit03.Tag = "F48030Data"
        Me.TaxDeposit03.Text = ""
        Me.TaxDeposit03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld03
        '
        Me.TaxWitheld03.BackColor = System.Drawing.Color.White
        Me.TaxWitheld03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld03.Location = New System.Drawing.Point(304, 752)
        Me.TaxWitheld03.Name = "TaxWitheld03"
        Me.TaxWitheld03.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld03.TabIndex = 79
        Me.TaxWitheld03.Tag = "F48030Data"
        Me.TaxWitheld03.Text = ""
        Me.TaxWitheld03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid03
        '
        Me.TaxPaid03.BackColor = System.Drawing.Color.White
        Me.TaxPaid03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid03.Location = New System.Drawing.Point(160, 752)
        Me.TaxPaid03.Name = "TaxPaid03"
        Me.TaxPaid03.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid03.TabIndex = 78
        Me.TaxPaid03.Tag = "F48030Data"
        Me.TaxPaid03.Text = ""
        Me.TaxPaid03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit04
        '
        Me.TaxDeposit04.BackColor = System.Drawing.Color.White
        Me.TaxDeposit04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit04.Location = New System.Drawing.Point(448, 776)
        Me.TaxDeposit04.Name = "TaxDeposit04"
        Me.TaxDeposit04.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit04.TabIndex = 85
        Me.TaxDeposit04.Tag = "F48030Data"
        Me.TaxDeposit04.Text = ""
        Me.TaxDeposit04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld04
        '
        Me.TaxWitheld04.BackColor = System.Drawing.Color.White
        Me.TaxWitheld04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld04.Location = New System.Drawing.Point(304, 776)
        Me.TaxWitheld04.Name = "TaxWitheld04"
        Me.TaxWitheld04.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld04.TabIndex = 84
        Me.TaxWitheld04.Tag = "F48030Data"
        Me.TaxWitheld04.Text = ""
        Me.TaxWitheld04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid04
        '
        Me.TaxPaid04.BackColor = System.Drawing.Color.White
        Me.TaxPaid04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid04.Location = New System.Drawing.Point(160, 776)
        Me.TaxPaid04.Name = "TaxPaid04"
        Me.TaxPaid04.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid04.TabIndex = 83
        Me.TaxPaid04.Tag = "F48030Data"
        Me.TaxPaid04.Text = ""
        Me.TaxPaid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit05
        '
        Me.TaxDeposit05.BackColor = System.Drawing.Color.White
        Me.TaxDeposit05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit05.Location = New System.Drawing.Point(448, 800)
        Me.TaxDeposit05.Name = "TaxDeposit05"
        Me.TaxDeposit05.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit05.TabIndex = 90
        Me.TaxDeposit05.Tag = "F48030Data"
        Me.TaxDeposit05.Text = ""
        Me.TaxDeposit05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld05
        '
        Me.TaxWitheld05.BackColor = System.Drawing.Color.White
        Me.TaxWitheld05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld05.Location = New System.Drawing.Point(304, 800)
        Me.TaxWitheld05.Name = "TaxWitheld05"
        Me.TaxWitheld05.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld05.TabIndex = 89
        Me.TaxWitheld05.Tag = "F48030Data"
        Me.TaxWitheld05.Text = ""
        Me.TaxWitheld05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid05
        '
        Me.TaxPaid05.BackColor = System.Drawing.Color.White
        Me.TaxPaid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid05.Location = New System.Drawing.Point(160, 800)
        Me.TaxPaid05.Name = "TaxPaid05"
        Me.TaxPaid05.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid05.TabIndex = 88
        Me.TaxPaid05.Tag = "F48030Data"
        Me.TaxPaid05.Text = ""
        Me.TaxPaid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit06
        '
        Me.TaxDeposit06.BackColor = System.Drawing.Color.White
        Me.TaxDeposit06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit06.Location = New System.Drawing.Point(448, 824)
        Me.TaxDeposit06.Name = "TaxDeposit06"
        Me.TaxDeposit06.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit06.TabIndex = 95
        Me.TaxDeposit06.Tag = "F48030Data"
        Me.TaxDeposit06.Text = ""
        Me.TaxDeposit06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld06
        '
        Me.TaxWitheld06.BackColor = System.Drawing.Color.White
        Me.TaxWitheld06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld06.Location = New System.Drawing.Point(304, 824)
        Me.TaxWitheld06.Name = "TaxWitheld06"
        Me.TaxWitheld06.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld06.TabIndex = 94
        Me.TaxWitheld06.Tag = "F48030Data"
        Me.TaxWitheld06.Text = ""
        Me.TaxWitheld06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid06
        '
        Me.TaxPaid06.BackColor = System.Drawing.Color.White
        Me.TaxPaid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid06.Location = New System.Drawing.Point(160, 824)
        Me.TaxPaid06.Name = "TaxPaid06"
        Me.TaxPaid06.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid06.TabIndex = 93
        Me.TaxPaid06.Tag = "F48030Data"
        Me.TaxPaid06.Text = ""
        Me.TaxPaid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit07
        '
        Me.TaxDeposit07.BackColor = System.Drawing.Color.White
        Me.TaxDeposit07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit07.Location = New System.Drawing.Point(448, 848)
        Me.TaxDeposit07.Name = "TaxDeposit07"
        Me.TaxDeposit07.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit07.TabIndex = 100
        Me.TaxDeposit07.Tag = "F48030Data"
        Me.TaxDeposit07.Text = ""
        Me.TaxDeposit07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld07
        '
        Me.TaxWitheld07.BackColor = System.Drawing.Color.White
        Me.TaxWitheld07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld07.Location = New System.Drawing.Point(304, 848)
        Me.TaxWitheld07.Name = "TaxWitheld07"
        Me.TaxWitheld07.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld07.TabIndex = 99
        Me.TaxWitheld07.Tag = "F48030Data"
        Me.TaxWitheld07.Text = ""
        Me.TaxWitheld07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid07
        '
        Me.TaxPaid07.BackColor = System.Drawing.Color.White
        Me.TaxPaid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid07.Location = New System.Drawing.Point(160, 848)
        Me.TaxPaid07.Name = "TaxPaid07"
        Me.TaxPaid07.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid07.TabIndex = 98
        Me.TaxPaid07.Tag = "F48030Data"
        Me.TaxPaid07.Text = ""
        Me.TaxPaid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit08
        '
        Me.TaxDeposit08.BackColor = System.Drawing.Color.White
        Me.TaxDeposit08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit08.Location = New System.Drawing.Point(448, 872)
        Me.TaxDeposit08.Name = "TaxDeposit08"
        Me.TaxDeposit08.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit08.TabIndex = 105
        Me.TaxDeposit08.Tag = "F48030Data"
        Me.TaxDeposit08.Text = ""
        Me.TaxDeposit08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld08
        '
        Me.TaxWitheld08.BackColor = System.Drawing.Color.White
        Me.TaxWitheld08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld08.Location = New System.Drawing.Point(304, 872)
        Me.TaxWitheld08.Name = "TaxWitheld08"
        Me.TaxWitheld08.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld08.TabIndex = 104
        Me.TaxWitheld08.Tag = "F48030Data"
        Me.TaxWitheld08.Text = ""
        Me.TaxWitheld08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid08
        '
        Me.TaxPaid08.BackColor = System.Drawing.Color.White
        Me.TaxPaid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid08.Location = New System.Drawing.Point(160, 872)
        Me.TaxPaid08.Name = "TaxPaid08"
        Me.TaxPaid08.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid08.TabIndex = 103
        Me.TaxPaid08.Tag = "F48030Data"
        Me.TaxPaid08.Text = ""
        Me.TaxPaid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit09
        '
        Me.TaxDeposit09.BackColor = System.Drawing.Color.White
        Me.TaxDeposit09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit09.Location = New System.Drawing.Point(448, 896)
        Me.TaxDeposit09.Name = "TaxDeposit09"
        Me.TaxDeposit09.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit09.TabIndex = 110
        Me.TaxDeposit09.Tag = "F48030Data"
        Me.TaxDeposit09.Text = ""
        Me.TaxDeposit09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld09
        '
        Me.TaxWitheld09.BackColor = System.Drawing.Color.White
        Me.TaxWitheld09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld09.Location = New System.Drawing.Point(304, 896)
        Me.TaxWitheld09.Name = "TaxWitheld09"
        Me.TaxWitheld09.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld09.TabIndex = 109
        Me.TaxWitheld09.Tag = "F48030Data"
        Me.TaxWitheld09.Text = ""
        Me.TaxWitheld09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid09
        '
        Me.TaxPaid09.BackColor = System.Drawing.Color.White
        Me.TaxPaid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid09.Location = New System.Drawing.Point(160, 896)
        Me.TaxPaid09.Name = "TaxPaid09"
        Me.TaxPaid09.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid09.TabIndex = 108
        Me.TaxPaid09.Tag = "F48030Data"
        Me.TaxPaid09.Text = ""
        Me.TaxPaid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit10
        '
        Me.TaxDeposit10.BackColor = System.Drawing.Color.White
        Me.TaxDeposit10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit10.Location = New System.Drawing.Point(448, 920)
        Me.TaxDeposit10.Name = "TaxDeposit10"
        Me.TaxDeposit10.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit10.TabIndex = 115
        Me.TaxDeposit10.Tag = "F48030Data"
        Me.TaxDeposit10.Text = ""
        Me.TaxDeposit10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld10
        '
        Me.TaxWitheld10.BackColor = System.Drawing.Color.White
        Me.TaxWitheld10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld10.Location = New System.Drawing.Point(304, 920)
        Me.TaxWitheld10.Name = "TaxWitheld10"
        Me.TaxWitheld10.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld10.TabIndex = 114
        Me.TaxWitheld10.Tag = "F48030Data"
        Me.TaxWitheld10.Text = ""
        Me.TaxWitheld10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid10
        '
        Me.TaxPaid10.BackColor = System.Drawing.Color.White
        Me.TaxPaid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid10.Location = New System.Drawing.Point(160, 920)
        Me.TaxPaid10.Name = "TaxPaid10"
        Me.TaxPaid10.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid10.TabIndex = 113
        Me.TaxPaid10.Tag = "F48030Data"
        Me.TaxPaid10.Text = ""
        Me.TaxPaid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit11
        '
        Me.TaxDeposit11.BackColor = System.Drawing.Color.White
        Me.TaxDeposit11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit11.Location = New System.Drawing.Point(448, 944)
        Me.TaxDeposit11.Name = "TaxDeposit11"
        Me.TaxDeposit11.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit11.TabIndex = 120
        Me.TaxDeposit11.Tag = "F48030Data"
        Me.TaxDeposit11.Text = ""
        Me.TaxDeposit11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld11
        '
        Me.TaxWitheld11.BackColor = System.Drawing.Color.White
        Me.TaxWitheld11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld11.Location = New System.Drawing.Point(304, 944)
        Me.TaxWitheld11.Name = "TaxWitheld11"
        Me.TaxWitheld11.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld11.TabIndex = 119
        Me.TaxWitheld11.Tag = "F48030Data"
        Me.TaxWitheld11.Text = ""
        Me.TaxWitheld11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid11
        '
        Me.TaxPaid11.BackColor = System.Drawing.Color.White
        Me.TaxPaid11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid11.Location = New System.Drawing.Point(160, 944)
        Me.TaxPaid11.Name = "TaxPaid11"
        Me.TaxPaid11.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid11.TabIndex = 118
        Me.TaxPaid11.Tag = "F48030Data"
        Me.TaxPaid11.Text = ""
        Me.TaxPaid11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit12
        '
        Me.TaxDeposit12.BackColor = System.Drawing.Color.White
        Me.TaxDeposit12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit12.Location = New System.Drawing.Point(448, 968)
        Me.TaxDeposit12.Name = "TaxDeposit12"
        Me.TaxDeposit12.Size = New System.Drawing.Size(134, 20)
        Me.TaxDeposit12.TabIndex = 125
        Me.TaxDeposit12.Tag = "F48030Data"
        Me.TaxDeposit12.Text = ""
        Me.TaxDeposit12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld12
        '
        Me.TaxWitheld12.BackColor = System.Drawing.Color.White
        Me.TaxWitheld12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld12.Location = New System.Drawing.Point(304, 968)
        Me.TaxWitheld12.Name = "TaxWitheld12"
        Me.TaxWitheld12.Size = New System.Drawing.Size(135, 20)
        Me.TaxWitheld12.TabIndex = 124
        Me.TaxWitheld12.Tag = "F48030Data"
        Me.TaxWitheld12.Text = ""
        Me.TaxWitheld12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid12
        '
        Me.TaxPaid12.BackColor = System.Drawing.Color.White
        Me.TaxPaid12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid12.Location = New System.Drawing.Point(160, 968)
        Me.TaxPaid12.Name = "TaxPaid12"
        Me.TaxPaid12.Size = New System.Drawing.Size(136, 20)
        Me.TaxPaid12.TabIndex = 123
        Me.TaxPaid12.Tag = "F48030Data"
        Me.TaxPaid12.Text = ""
        Me.TaxPaid12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(16, 992)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(136, 16)
        Me.Label72.TabIndex = 127
        Me.Label72.Text = "TOTAL"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalTaxDeposit
        '
        Me.TotalTaxDeposit.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxDeposit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxDeposit.Location = New System.Drawing.Point(448, 992)
        Me.TotalTaxDeposit.Name = "TotalTaxDeposit"
        Me.TotalTaxDeposit.ReadOnly = True
        Me.TotalTaxDeposit.Size = New System.Drawing.Size(134, 20)
        Me.TotalTaxDeposit.TabIndex = 130
        Me.TotalTaxDeposit.TabStop = False
        Me.TotalTaxDeposit.Text = ""
        Me.TotalTaxDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTaxWitheld
        '
        Me.TotalTaxWitheld.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxWitheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxWitheld.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxWitheld.Location = New System.Drawing.Point(304, 992)
        Me.TotalTaxWitheld.Name = "TotalTaxWitheld"
        Me.TotalTaxWitheld.ReadOnly = True
        Me.TotalTaxWitheld.Size = New System.Drawing.Size(135, 20)
        Me.TotalTaxWitheld.TabIndex = 129
        Me.TotalTaxWitheld.TabStop = False
        Me.TotalTaxWitheld.Text = ""
        Me.TotalTaxWitheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTaxPaid
        '
        Me.TotalTaxPaid.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxPaid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxPaid.Location = New System.Drawing.Point(160, 992)
        Me.TotalTaxPaid.Name = "TotalTaxPaid"
        Me.TotalTaxPaid.ReadOnly = True
        Me.TotalTaxPaid.Size = New System.Drawing.Size(136, 20)
        Me.TotalTaxPaid.TabIndex = 128
        Me.TotalTaxPaid.TabStop = False
        Me.TotalTaxPaid.Text = ""
        Me.TotalTaxPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal1
        '
        Me.lblTotal1.BackColor = System.Drawing.Color.Gold
        Me.lblTotal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal1.Location = New System.Drawing.Point(160, 1016)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(416, 24)
        Me.lblTotal1.TabIndex = 132
        Me.lblTotal1.Text = "Cantidad a Pagar"
        Me.lblTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountToPaid
        '
        Me.AmountToPaid.BackColor = System.Drawing.Color.LightGray
        Me.AmountToPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountToPaid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountToPaid.Location = New System.Drawing.Point(592, 1016)
        Me.AmountToPaid.Name = "AmountToPaid"
        Me.AmountToPaid.ReadOnly = True
        Me.AmountToPaid.Size = New System.Drawing.Size(133, 20)
        Me.AmountToPaid.TabIndex = 133
        Me.AmountToPaid.TabStop = False
        Me.AmountToPaid.Tag = "F48030Data"
        Me.AmountToPaid.Text = ""
        Me.AmountToPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(176, 1047)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(104, 32)
        Me.cmdSave.TabIndex = 134
        Me.cmdSave.Text = "Almacenar"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.Gold
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Location = New System.Drawing.Point(324, 1047)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 32)
        Me.cmdPrint.TabIndex = 135
        Me.cmdPrint.Text = "Imprimir"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Location = New System.Drawing.Point(472, 1047)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 32)
        Me.cmdCancel.TabIndex = 136
        Me.cmdCancel.Text = "Cancelar"
        '
        'F48030_C3_L01
        '
        Me.F48030_C3_L01.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L01.Location = New System.Drawing.Point(601, 184)
        Me.F48030_C3_L01.Name = "F48030_C3_L01"
        Me.F48030_C3_L01.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L01.TabIndex = 20
        Me.F48030_C3_L01.Tag = "F48030Data"
        Me.F48030_C3_L01.Text = ""
        Me.F48030_C3_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L02
        '
        Me.F48030_C3_L02.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L02.Location = New System.Drawing.Point(601, 224)
        Me.F48030_C3_L02.Name = "F48030_C3_L02"
        Me.F48030_C3_L02.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L02.TabIndex = 24
        Me.F48030_C3_L02.Tag = "F48030Data"
        Me.F48030_C3_L02.Text = ""
        Me.F48030_C3_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L02
        '
        Me.F48030_C2_L02.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L02.Location = New System.Drawing.Point(419, 224)
        Me.F48030_C2_L02.Name = "F48030_C2_L02"
        Me.F48030_C2_L02.ReadOnly = True
        Me.F48030_C2_L02.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L02.TabIndex = 23
        Me.F48030_C2_L02.TabStop = False
        Me.F48030_C2_L02.Text = ""
        Me.F48030_C2_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L02
        '
        Me.F48030_C1_L02.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L02.Location = New System.Drawing.Point(237, 224)
        Me.F48030_C1_L02.Name = "F48030_C1_L02"
        Me.F48030_C1_L02.ReadOnly = True
        Me.F48030_C1_L02.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L02.TabIndex = 22
        Me.F48030_C1_L02.TabStop = False
        Me.F48030_C1_L02.Text = ""
        Me.F48030_C1_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine02
        '
        Me.lblLine02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine02.Location = New System.Drawing.Point(8, 208)
        Me.lblLine02.Name = "lblLine02"
        Me.lblLine02.Size = New System.Drawing.Size(160, 32)
        Me.lblLine02.TabIndex = 21
        Me.lblLine02.Text = "2. Distribución de Sociedades"
        Me.lblLine02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L03
        '
        Me.F48030_C3_L03.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L03.Location = New System.Drawing.Point(601, 264)
        Me.F48030_C3_L03.Name = "F48030_C3_L03"
        Me.F48030_C3_L03.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L03.TabIndex = 28
        Me.F48030_C3_L03.Tag = "F48030Data"
        Me.F48030_C3_L03.Text = ""
        Me.F48030_C3_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L03
        '
        Me.F48030_C2_L03.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L03.Location = New System.Drawing.Point(419, 264)
        Me.F48030_C2_L03.Name = "F48030_C2_L03"
        Me.F48030_C2_L03.ReadOnly = True
        Me.F48030_C2_L03.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L03.TabIndex = 27
        Me.F48030_C2_L03.TabStop = False
        Me.F48030_C2_L03.Text = ""
        Me.F48030_C2_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L03
        '
        Me.F48030_C1_L03.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L03.Location = New System.Drawing.Point(237, 264)
        Me.F48030_C1_L03.Name = "F48030_C1_L03"
        Me.F48030_C1_L03.ReadOnly = True
        Me.F48030_C1_L03.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L03.TabIndex = 26
        Me.F48030_C1_L03.TabStop = False
        Me.F48030_C1_L03.Text = ""
        Me.F48030_C1_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine03
        '
        Me.lblLine03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine03.Location = New System.Drawing.Point(8, 248)
        Me.lblLine03.Name = "lblLine03"
        Me.lblLine03.Size = New System.Drawing.Size(160, 32)
        Me.lblLine03.TabIndex = 25
        Me.lblLine03.Text = "3. Venta de Propiedad"
        Me.lblLine03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L04
        '
        Me.F48030_C3_L04.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L04.Location = New System.Drawing.Point(601, 304)
        Me.F48030_C3_L04.Name = "F48030_C3_L04"
        Me.F48030_C3_L04.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L04.TabIndex = 32
        Me.F48030_C3_L04.Tag = "F48030Data"
        Me.F48030_C3_L04.Text = ""
        Me.F48030_C3_L04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L04
        '
        Me.F48030_C2_L04.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L04.Location = New System.Drawing.Point(419, 304)
        Me.F48030_C2_L04.Name = "F48030_C2_L04"
        Me.F48030_C2_L04.ReadOnly = True
        Me.F48030_C2_L04.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L04.TabIndex = 31
        Me.F48030_C2_L04.TabStop = False
        Me.F48030_C2_L04.Text = ""
        Me.F48030_C2_L04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L04
        '
        Me.F48030_C1_L04.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L04.Location = New System.Drawing.Point(237, 304)
        Me.F48030_C1_L04.Name = "F48030_C1_L04"
        Me.F48030_C1_L04.ReadOnly = True
        Me.F48030_C1_L04.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L04.TabIndex = 30
        Me.F48030_C1_L04.TabStop = False
        Me.F48030_C1_L04.Text = ""
        Me.F48030_C1_L04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine04
        '
        Me.lblLine04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine04.Location = New System.Drawing.Point(8, 288)
        Me.lblLine04.Name = "lblLine04"
        Me.lblLine04.Size = New System.Drawing.Size(160, 32)
        Me.lblLine04.TabIndex = 29
        Me.lblLine04.Text = "4. Dividendos"
        Me.lblLine04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L05
        '
        Me.F48030_C3_L05.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L05.Location = New System.Drawing.Point(601, 344)
        Me.F48030_C3_L05.Name = "F48030_C3_L05"
        Me.F48030_C3_L05.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L05.TabIndex = 36
        Me.F48030_C3_L05.Tag = "F48030Data"
        Me.F48030_C3_L05.Text = ""
        Me.F48030_C3_L05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L05
        '
        Me.F48030_C2_L05.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L05.Location = New System.Drawing.Point(419, 344)
        Me.F48030_C2_L05.Name = "F48030_C2_L05"
        Me.F48030_C2_L05.ReadOnly = True
        Me.F48030_C2_L05.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L05.TabIndex = 35
        Me.F48030_C2_L05.TabStop = False
        Me.F48030_C2_L05.Text = ""
        Me.F48030_C2_L05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L05
        '
        Me.F48030_C1_L05.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L05.Location = New System.Drawing.Point(237, 344)
        Me.F48030_C1_L05.Name = "F48030_C1_L05"
        Me.F48030_C1_L05.ReadOnly = True
        Me.F48030_C1_L05.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L05.TabIndex = 34
        Me.F48030_C1_L05.TabStop = False
        Me.F48030_C1_L05.Text = ""
        Me.F48030_C1_L05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine05
        '
        Me.lblLine05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine05.Location = New System.Drawing.Point(8, 328)
        Me.lblLine05.Name = "lblLine05"
        Me.lblLine05.Size = New System.Drawing.Size(160, 32)
        Me.lblLine05.TabIndex = 33
        Me.lblLine05.Text = "5. Regalías"
        Me.lblLine05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L06
        '
        Me.F48030_C3_L06.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L06.Location = New System.Drawing.Point(601, 384)
        Me.F48030_C3_L06.Name = "F48030_C3_L06"
        Me.F48030_C3_L06.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L06.TabIndex = 40
        Me.F48030_C3_L06.Tag = "F48030Data"
        Me.F48030_C3_L06.Text = ""
        Me.F48030_C3_L06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L06
        '
        Me.F48030_C2_L06.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L06.Location = New System.Drawing.Point(419, 384)
        Me.F48030_C2_L06.Name = "F48030_C2_L06"
        Me.F48030_C2_L06.ReadOnly = True
        Me.F48030_C2_L06.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L06.TabIndex = 39
        Me.F48030_C2_L06.TabStop = False
        Me.F48030_C2_L06.Text = ""
        Me.F48030_C2_L06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L06
        '
        Me.F48030_C1_L06.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L06.Location = New System.Drawing.Point(237, 384)
        Me.F48030_C1_L06.Name = "F48030_C1_L06"
        Me.F48030_C1_L06.ReadOnly = True
        Me.F48030_C1_L06.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L06.TabIndex = 38
        Me.F48030_C1_L06.TabStop = False
        Me.F48030_C1_L06.Text = ""
        Me.F48030_C1_L06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine06
        '
        Me.lblLine06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine06.Location = New System.Drawing.Point(8, 368)
        Me.lblLine06.Name = "lblLine06"
        Me.lblLine06.Size = New System.Drawing.Size(160, 32)
        Me.lblLine06.TabIndex = 37
        Me.lblLine06.Text = "6. Intereses"
        Me.lblLine06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L08
        '
        Me.F48030_C3_L08.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L08.Location = New System.Drawing.Point(601, 480)
        Me.F48030_C3_L08.Name = "F48030_C3_L08"
        Me.F48030_C3_L08.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L08.TabIndex = 48
        Me.F48030_C3_L08.Tag = "F48030Data"
        Me.F48030_C3_L08.Text = ""
        Me.F48030_C3_L08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L08
        '
        Me.F48030_C2_L08.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L08.Location = New System.Drawing.Point(419, 480)
        Me.F48030_C2_L08.Name = "F48030_C2_L08"
        Me.F48030_C2_L08.ReadOnly = True
        Me.F48030_C2_L08.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L08.TabIndex = 47
        Me.F48030_C2_L08.TabStop = False
        Me.F48030_C2_L08.Text = ""
        Me.F48030_C2_L08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L08
        '
        Me.F48030_C1_L08.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L08.Location = New System.Drawing.Point(237, 480)
        Me.F48030_C1_L08.Name = "F48030_C1_L08"
        Me.F48030_C1_L08.ReadOnly = True
        Me.F48030_C1_L08.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L08.TabIndex = 46
        Me.F48030_C1_L08.TabStop = False
        Me.F48030_C1_L08.Text = ""
        Me.F48030_C1_L08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine08
        '
        Me.lblLine08.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine08.Location = New System.Drawing.Point(8, 456)
        Me.lblLine08.Name = "lblLine08"
        Me.lblLine08.Size = New System.Drawing.Size(160, 40)
        Me.lblLine08.TabIndex = 45
        Me.lblLine08.Text = "8. Distribución de Planes de Pensiones"
        Me.lblLine08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L09
        '
        Me.F48030_C3_L09.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L09.Location = New System.Drawing.Point(601, 520)
        Me.F48030_C3_L09.Name = "F48030_C3_L09"
        Me.F48030_C3_L09.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L09.TabIndex = 52
        Me.F48030_C3_L09.Tag = "F48030Data"
        Me.F48030_C3_L09.Text = ""
        Me.F48030_C3_L09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L09
        '
        Me.F48030_C2_L09.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L09.Location = New System.Drawing.Point(419, 520)
        Me.F48030_C2_L09.Name = "F48030_C2_L09"
        Me.F48030_C2_L09.ReadOnly = True
        Me.F48030_C2_L09.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L09.TabIndex = 51
        Me.F48030_C2_L09.TabStop = False
        Me.F48030_C2_L09.Text = ""
        Me.F48030_C2_L09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L09
        '
        Me.F48030_C1_L09.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L09.Location = New System.Drawing.Point(237, 520)
        Me.F48030_C1_L09.Name = "F48030_C1_L09"
        Me.F48030_C1_L09.ReadOnly = True
        Me.F48030_C1_L09.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L09.TabIndex = 50
        Me.F48030_C1_L09.TabStop = False
        Me.F48030_C1_L09.Text = ""
        Me.F48030_C1_L09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine09
        '
        Me.lblLine09.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine09.Location = New System.Drawing.Point(8, 504)
        Me.lblLine09.Name = "lblLine09"
        Me.lblLine09.Size = New System.Drawing.Size(160, 32)
        Me.lblLine09.TabIndex = 49
        Me.lblLine09.Text = "9. Espectáculos Públicos"
        Me.lblLine09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C3_L10
        '
        Me.F48030_C3_L10.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L10.Location = New System.Drawing.Point(601, 560)
        Me.F48030_C3_L10.Name = "F48030_C3_L10"
        Me.F48030_C3_L10.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L10.TabIndex = 56
        Me.F48030_C3_L10.Tag = "F48030Data"
        Me.F48030_C3_L10.Text = ""
        Me.F48030_C3_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L10
        '
        Me.F48030_C2_L10.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L10.Location = New System.Drawing.Point(419, 560)
        Me.F48030_C2_L10.Name = "F48030_C2_L10"
        Me.F48030_C2_L10.ReadOnly = True
        Me.F48030_C2_L10.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L10.TabIndex = 55
        Me.F48030_C2_L10.TabStop = False
        Me.F48030_C2_L10.Text = ""
        Me.F48030_C2_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L10
        '
        Me.F48030_C1_L10.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L10.Location = New System.Drawing.Point(237, 560)
        Me.F48030_C1_L10.Name = "F48030_C1_L10"
        Me.F48030_C1_L10.ReadOnly = True
        Me.F48030_C1_L10.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L10.TabIndex = 54
        Me.F48030_C1_L10.TabStop = False
        Me.F48030_C1_L10.Text = ""
        Me.F48030_C1_L10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine10
        '
        Me.lblLine10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine10.Location = New System.Drawing.Point(8, 544)
        Me.lblLine10.Name = "lblLine10"
        Me.lblLine10.Size = New System.Drawing.Size(160, 32)
        Me.lblLine10.TabIndex = 53
        Me.lblLine10.Text = "10. Otros"
        Me.lblLine10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuF48030_SPA
        '
        Me.MenuF48030_SPA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Archivo, Me.Menu_Utilidades})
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
        Me.Menu_Cerrar.Text = "Cerrar"
        '
        'Menu_Utilidades
        '
        Me.Menu_Utilidades.Index = 1
        Me.Menu_Utilidades.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Calculadora, Me.Menu_Deshacer})
        Me.Menu_Utilidades.Text = "&Utilidades"
        '
        'Menu_Calculadora
        '
        Me.Menu_Calculadora.Index = 0
        Me.Menu_Calculadora.Text = "Calculadora"
        '
        'Menu_Deshacer
        '
        Me.Menu_Deshacer.Index = 1
        Me.Menu_Deshacer.Text = "Deshacer Cambios"
        '
        'CEGError
        '
        Me.CEGError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGError.ContainerControl = Me
        '
        'TotalDifference
        '
        Me.TotalDifference.BackColor = System.Drawing.Color.LightGray
        Me.TotalDifference.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalDifference.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDifference.Location = New System.Drawing.Point(592, 992)
        Me.TotalDifference.Name = "TotalDifference"
        Me.TotalDifference.ReadOnly = True
        Me.TotalDifference.Size = New System.Drawing.Size(133, 20)
        Me.TotalDifference.TabIndex = 131
        Me.TotalDifference.TabStop = False
        Me.TotalDifference.Text = ""
        Me.TotalDifference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference12
        '
        Me.Difference12.BackColor = System.Drawing.Color.LightGray
        Me.Difference12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference12.Location = New System.Drawing.Point(592, 968)
        Me.Difference12.Name = "Difference12"
        Me.Difference12.ReadOnly = True
        Me.Difference12.Size = New System.Drawing.Size(133, 20)
        Me.Difference12.TabIndex = 126
        Me.Difference12.TabStop = False
        Me.Difference12.Tag = ""
        Me.Difference12.Text = ""
        Me.Difference12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference11
        '
        Me.Difference11.BackColor = System.Drawing.Color.LightGray
        Me.Difference11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference11.Location = New System.Drawing.Point(592, 944)
        Me.Difference11.Name = "Difference11"
        Me.Difference11.ReadOnly = True
        Me.Difference11.Size = New System.Drawing.Size(133, 20)
        Me.Difference11.TabIndex = 121
        Me.Difference11.TabStop = False
        Me.Difference11.Tag = ""
        Me.Difference11.Text = ""
        Me.Difference11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference10
        '
        Me.Difference10.BackColor = System.Drawing.Color.LightGray
        Me.Difference10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference10.Location = New System.Drawing.Point(592, 920)
        Me.Difference10.Name = "Difference10"
        Me.Difference10.ReadOnly = True
        Me.Difference10.Size = New System.Drawing.Size(133, 20)
        Me.Difference10.TabIndex = 116
        Me.Difference10.TabStop = False
        Me.Difference10.Tag = ""
        Me.Difference10.Text = ""
        Me.Difference10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference09
        '
        Me.Difference09.BackColor = System.Drawing.Color.LightGray
        Me.Difference09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference09.Location = New System.Drawing.Point(592, 896)
        Me.Difference09.Name = "Difference09"
        Me.Difference09.ReadOnly = True
        Me.Difference09.Size = New System.Drawing.Size(133, 20)
        Me.Difference09.TabIndex = 111
        Me.Difference09.TabStop = False
        Me.Difference09.Tag = ""
        Me.Difference09.Text = ""
        Me.Difference09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference08
        '
        Me.Difference08.BackColor = System.Drawing.Color.LightGray
        Me.Difference08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference08.Location = New System.Drawing.Point(592, 872)
        Me.Difference08.Name = "Difference08"
        Me.Difference08.ReadOnly = True
        Me.Difference08.Size = New System.Drawing.Size(133, 20)
        Me.Difference08.TabIndex = 106
        Me.Difference08.TabStop = False
        Me.Difference08.Tag = ""
        Me.Difference08.Text = ""
        Me.Difference08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference07
        '
        Me.Difference07.BackColor = System.Drawing.Color.LightGray
        Me.Difference07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference07.Location = New System.Drawing.Point(592, 848)
        Me.Difference07.Name = "Difference07"
        Me.Difference07.ReadOnly = True
        Me.Difference07.Size = New System.Drawing.Size(133, 20)
        Me.Difference07.TabIndex = 101
        Me.Difference07.TabStop = False
        Me.Difference07.Tag = ""
        Me.Difference07.Text = ""
        Me.Difference07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference06
        '
        Me.Difference06.BackColor = System.Drawing.Color.LightGray
        Me.Difference06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference06.Location = New System.Drawing.Point(592, 824)
        Me.Difference06.Name = "Difference06"
        Me.Difference06.ReadOnly = True
        Me.Difference06.Size = New System.Drawing.Size(133, 20)
        Me.Difference06.TabIndex = 96
        Me.Difference06.TabStop = False
        Me.Difference06.Tag = ""
        Me.Difference06.Text = ""
        Me.Difference06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference05
        '
        Me.Difference05.BackColor = System.Drawing.Color.LightGray
        Me.Difference05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference05.Location = New System.Drawing.Point(592, 800)
        Me.Difference05.Name = "Difference05"
        Me.Difference05.ReadOnly = True
        Me.Difference05.Size = New System.Drawing.Size(133, 20)
        Me.Difference05.TabIndex = 91
        Me.Difference05.TabStop = False
        Me.Difference05.Tag = ""
        Me.Difference05.Text = ""
        Me.Difference05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference04
        '
        Me.Difference04.BackColor = System.Drawing.Color.LightGray
        Me.Difference04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference04.Location = New System.Drawing.Point(592, 776)
        Me.Difference04.Name = "Difference04"
        Me.Difference04.ReadOnly = True
        Me.Difference04.Size = New System.Drawing.Size(133, 20)
        Me.Difference04.TabIndex = 86
        Me.Difference04.TabStop = False
        Me.Difference04.Tag = ""
        Me.Difference04.Text = ""
        Me.Difference04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference03
        '
        Me.Difference03.BackColor = System.Drawing.Color.LightGray
        Me.Difference03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference03.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference03.Location = New System.Drawing.Point(592, 752)
        Me.Difference03.Name = "Difference03"
        Me.Difference03.ReadOnly = True
        Me.Difference03.Size = New System.Drawing.Size(133, 20)
        Me.Difference03.TabIndex = 81
        Me.Difference03.TabStop = False
        Me.Difference03.Tag = ""
        Me.Difference03.Text = ""
        Me.Difference03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference02
        '
        Me.Difference02.BackColor = System.Drawing.Color.LightGray
        Me.Difference02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference02.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference02.Location = New System.Drawing.Point(592, 728)
        Me.Difference02.Name = "Difference02"
        Me.Difference02.ReadOnly = True
        Me.Difference02.Size = New System.Drawing.Size(133, 20)
        Me.Difference02.TabIndex = 76
        Me.Difference02.TabStop = False
        Me.Difference02.Tag = ""
        Me.Difference02.Text = ""
        Me.Difference02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Difference01
        '
        Me.Difference01.BackColor = System.Drawing.Color.LightGray
        Me.Difference01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Difference01.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Difference01.Location = New System.Drawing.Point(592, 704)
        Me.Difference01.Name = "Difference01"
        Me.Difference01.ReadOnly = True
        Me.Difference01.Size = New System.Drawing.Size(133, 20)
        Me.Difference01.TabIndex = 71
        Me.Difference01.TabStop = False
        Me.Difference01.Tag = ""
        Me.Difference01.Text = ""
        Me.Difference01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblColD2
        '
        Me.lblColD2.BackColor = System.Drawing.Color.Gold
        Me.lblColD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColD2.Location = New System.Drawing.Point(592, 680)
        Me.lblColD2.Name = "lblColD2"
        Me.lblColD2.Size = New System.Drawing.Size(133, 16)
        Me.lblColD2.TabIndex = 66
        Me.lblColD2.Text = "Diferencia"
        Me.lblColD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColD1
        '
        Me.lblColD1.BackColor = System.Drawing.Color.Gold
        Me.lblColD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblColD1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColD1.Location = New System.Drawing.Point(592, 656)
        Me.lblColD1.Name = "lblColD1"
        Me.lblColD1.Size = New System.Drawing.Size(133, 24)
        Me.lblColD1.TabIndex = 61
        Me.lblColD1.Text = "Columna D"
        Me.lblColD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F48030_C3_L07
        '
        Me.F48030_C3_L07.BackColor = System.Drawing.Color.White
        Me.F48030_C3_L07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C3_L07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C3_L07.Location = New System.Drawing.Point(601, 432)
        Me.F48030_C3_L07.Name = "F48030_C3_L07"
        Me.F48030_C3_L07.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C3_L07.TabIndex = 44
        Me.F48030_C3_L07.Tag = "F48030Data"
        Me.F48030_C3_L07.Text = ""
        Me.F48030_C3_L07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L07
        '
        Me.F48030_C2_L07.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C2_L07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C2_L07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C2_L07.Location = New System.Drawing.Point(419, 432)
        Me.F48030_C2_L07.Name = "F48030_C2_L07"
        Me.F48030_C2_L07.ReadOnly = True
        Me.F48030_C2_L07.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C2_L07.TabIndex = 43
        Me.F48030_C2_L07.TabStop = False
        Me.F48030_C2_L07.Text = ""
        Me.F48030_C2_L07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L07
        '
        Me.F48030_C1_L07.BackColor = System.Drawing.Color.LightGray
        Me.F48030_C1_L07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F48030_C1_L07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.F48030_C1_L07.Location = New System.Drawing.Point(237, 432)
        Me.F48030_C1_L07.Name = "F48030_C1_L07"
        Me.F48030_C1_L07.ReadOnly = True
        Me.F48030_C1_L07.Size = New System.Drawing.Size(121, 20)
        Me.F48030_C1_L07.TabIndex = 42
        Me.F48030_C1_L07.TabStop = False
        Me.F48030_C1_L07.Text = ""
        Me.F48030_C1_L07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine07
        '
        Me.lblLine07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine07.Location = New System.Drawing.Point(8, 408)
        Me.lblLine07.Name = "lblLine07"
        Me.lblLine07.Size = New System.Drawing.Size(160, 40)
        Me.lblLine07.TabIndex = 41
        Me.lblLine07.Text = "7. Rentas"
        Me.lblLine07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(601, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "3"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gold
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(419, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Code
        '
        Me.Code.BackColor = System.Drawing.Color.Aqua
        Me.Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Code.Location = New System.Drawing.Point(656, 16)
        Me.Code.MaxLength = 2
        Me.Code.Name = "Code"
        Me.Code.Size = New System.Drawing.Size(64, 21)
        Me.Code.TabIndex = 6
        Me.Code.TabStop = False
        Me.Code.Tag = "F48030Data"
        Me.Code.Text = ""
        Me.Code.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCode
        '
        Me.lblCode.BackColor = System.Drawing.Color.Gold
        Me.lblCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCode.Location = New System.Drawing.Point(360, 50)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(192, 23)
        Me.lblCode.TabIndex = 5
        Me.lblCode.Text = "Código Municipal"
        Me.lblCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IndustrialCode
        '
        Me.IndustrialCode.BackColor = System.Drawing.Color.LightGray
        Me.IndustrialCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IndustrialCode.Location = New System.Drawing.Point(576, 72)
        Me.IndustrialCode.MaxLength = 4
        Me.IndustrialCode.Name = "IndustrialCode"
        Me.IndustrialCode.ReadOnly = True
        Me.IndustrialCode.Size = New System.Drawing.Size(104, 21)
        Me.IndustrialCode.TabIndex = 8
        Me.IndustrialCode.Tag = "F48030Data"
        Me.IndustrialCode.Text = ""
        Me.IndustrialCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TypeOfIndustry
        '
        Me.TypeOfIndustry.BackColor = System.Drawing.Color.White
        Me.TypeOfIndustry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TypeOfIndustry.Location = New System.Drawing.Point(8, 72)
        Me.TypeOfIndustry.MaxLength = 20
        Me.TypeOfIndustry.Name = "TypeOfIndustry"
        Me.TypeOfIndustry.Size = New System.Drawing.Size(320, 21)
        Me.TypeOfIndustry.TabIndex = 4
        Me.TypeOfIndustry.Tag = "F48030Data"
        Me.TypeOfIndustry.Text = ""
        '
        'lblIndustry
        '
        Me.lblIndustry.BackColor = System.Drawing.Color.Gold
        Me.lblIndustry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIndustry.Location = New System.Drawing.Point(8, 50)
        Me.lblIndustry.Name = "lblIndustry"
        Me.lblIndustry.Size = New System.Drawing.Size(320, 23)
        Me.lblIndustry.TabIndex = 3
        Me.lblIndustry.Text = "Clase de Industria o Negocio"
        Me.lblIndustry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmendedReturn
        '
        Me.AmendedReturn.BackColor = System.Drawing.Color.Aqua
        Me.AmendedReturn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmendedReturn.Location = New System.Drawing.Point(352, 16)
        Me.AmendedReturn.MaxLength = 2
        Me.AmendedReturn.Name = "AmendedReturn"
        Me.AmendedReturn.Size = New System.Drawing.Size(56, 21)
        Me.AmendedReturn.TabIndex = 137
        Me.AmendedReturn.TabStop = False
        Me.AmendedReturn.Tag = "F48030Data"
        Me.AmendedReturn.Text = ""
        '
        'BoxOrigAmended
        '
        Me.BoxOrigAmended.Controls.Add(Me.lblAmended)
        Me.BoxOrigAmended.Controls.Add(Me.lblOrig)
        Me.BoxOrigAmended.Enabled = False
        Me.BoxOrigAmended.Location = New System.Drawing.Point(248, 0)
        Me.BoxOrigAmended.Name = "BoxOrigAmended"
        Me.BoxOrigAmended.RBLValue = "1"
        Me.BoxOrigAmended.Size = New System.Drawing.Size(200, 40)
        Me.BoxOrigAmended.TabIndex = 138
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
        'CodeTMP
        '
        Me.CodeTMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CodeTMP.Location = New System.Drawing.Point(360, 72)
        Me.CodeTMP.Name = "CodeTMP"
        Me.CodeTMP.Size = New System.Drawing.Size(192, 23)
        Me.CodeTMP.TabIndex = 6
        '
        'CodeSelected
        '
        Me.CodeSelected.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CodeSelected.Location = New System.Drawing.Point(648, 0)
        Me.CodeSelected.Name = "CodeSelected"
        Me.CodeSelected.Size = New System.Drawing.Size(64, 23)
        Me.CodeSelected.TabIndex = 139
        Me.CodeSelected.TabStop = False
        '
        'lblIndCode
        '
        Me.lblIndCode.LinkColor = System.Drawing.Color.Brown
        Me.lblIndCode.Location = New System.Drawing.Point(565, 51)
        Me.lblIndCode.Name = "lblIndCode"
        Me.lblIndCode.Size = New System.Drawing.Size(121, 16)
        Me.lblIndCode.TabIndex = 140
        Me.lblIndCode.TabStop = True
        Me.lblIndCode.Text = "Clave Industrial"
        Me.lblIndCode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EFiled
        '
        Me.EFiled.BackColor = System.Drawing.Color.Aqua
        Me.EFiled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EFiled.Location = New System.Drawing.Point(360, 112)
        Me.EFiled.MaxLength = 2
        Me.EFiled.Name = "EFiled"
        Me.EFiled.Size = New System.Drawing.Size(56, 21)
        Me.EFiled.TabIndex = 141
        Me.EFiled.TabStop = False
        Me.EFiled.Tag = "F48030Data"
        Me.EFiled.Text = ""
        '
        'TotalAmountWith
        '
        Me.TotalAmountWith.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountWith.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountWith.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TotalAmountWith.Location = New System.Drawing.Point(419, 595)
        Me.TotalAmountWith.Name = "TotalAmountWith"
        Me.TotalAmountWith.ReadOnly = True
        Me.TotalAmountWith.Size = New System.Drawing.Size(121, 20)
        Me.TotalAmountWith.TabIndex = 144
        Me.TotalAmountWith.TabStop = False
        Me.TotalAmountWith.Text = ""
        Me.TotalAmountWith.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalAmountPaid
        '
        Me.TotalAmountPaid.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountPaid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TotalAmountPaid.Location = New System.Drawing.Point(237, 595)
        Me.TotalAmountPaid.Name = "TotalAmountPaid"
        Me.TotalAmountPaid.ReadOnly = True
        Me.TotalAmountPaid.Size = New System.Drawing.Size(121, 20)
        Me.TotalAmountPaid.TabIndex = 143
        Me.TotalAmountPaid.TabStop = False
        Me.TotalAmountPaid.Text = ""
        Me.TotalAmountPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 584)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 32)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "Total:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalAmountDeposit
        '
        Me.TotalAmountDeposit.BackColor = System.Drawing.Color.LightGray
        Me.TotalAmountDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountDeposit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TotalAmountDeposit.Location = New System.Drawing.Point(601, 595)
        Me.TotalAmountDeposit.Name = "TotalAmountDeposit"
        Me.TotalAmountDeposit.ReadOnly = True
        Me.TotalAmountDeposit.Size = New System.Drawing.Size(121, 20)
        Me.TotalAmountDeposit.TabIndex = 145
        Me.TotalAmountDeposit.TabStop = False
        Me.TotalAmountDeposit.Text = ""
        Me.TotalAmountDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm48030
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(726, 689)
        Me.ContextMenu = Me.CEGContextMenu
        Me.Controls.Add(Me.TotalAmountDeposit)
        Me.Controls.Add(Me.TotalAmountWith)
        Me.Controls.Add(Me.TotalAmountPaid)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.EFiled)
        Me.Controls.Add(Me.lblIndCode)
        Me.Controls.Add(Me.CodeSelected)
        Me.Controls.Add(Me.CodeTMP)
        Me.Controls.Add(Me.BoxOrigAmended)
        Me.Controls.Add(Me.AmendedReturn)
        Me.Controls.Add(Me.TypeOfIndustry)
        Me.Controls.Add(Me.IndustrialCode)
        Me.Controls.Add(Me.Code)
        Me.Controls.Add(Me.TotalDifference)
        Me.Controls.Add(Me.Difference12)
        Me.Controls.Add(Me.Difference11)
        Me.Controls.Add(Me.Difference10)
        Me.Controls.Add(Me.Difference09)
        Me.Controls.Add(Me.Difference08)
        Me.Controls.Add(Me.Difference07)
        Me.Controls.Add(Me.Difference06)
        Me.Controls.Add(Me.Difference05)
        Me.Controls.Add(Me.Difference04)
        Me.Controls.Add(Me.Difference03)
        Me.Controls.Add(Me.Difference02)
        Me.Controls.Add(Me.Difference01)
        Me.Controls.Add(Me.F48030_C3_L10)
        Me.Controls.Add(Me.F48030_C2_L10)
        Me.Controls.Add(Me.F48030_C1_L10)
        Me.Controls.Add(Me.F48030_C3_L09)
        Me.Controls.Add(Me.F48030_C2_L09)
        Me.Controls.Add(Me.F48030_C1_L09)
        Me.Controls.Add(Me.F48030_C3_L08)
        Me.Controls.Add(Me.F48030_C2_L08)
        Me.Controls.Add(Me.F48030_C1_L08)
        Me.Controls.Add(Me.F48030_C3_L07)
        Me.Controls.Add(Me.F48030_C2_L07)
        Me.Controls.Add(Me.F48030_C1_L07)
        Me.Controls.Add(Me.F48030_C3_L06)
        Me.Controls.Add(Me.F48030_C2_L06)
        Me.Controls.Add(Me.F48030_C1_L06)
        Me.Controls.Add(Me.F48030_C3_L05)
        Me.Controls.Add(Me.F48030_C2_L05)
        Me.Controls.Add(Me.F48030_C1_L05)
        Me.Controls.Add(Me.F48030_C3_L04)
        Me.Controls.Add(Me.F48030_C2_L04)
        Me.Controls.Add(Me.F48030_C1_L04)
        Me.Controls.Add(Me.F48030_C3_L03)
        Me.Controls.Add(Me.F48030_C2_L03)
        Me.Controls.Add(Me.F48030_C1_L03)
        Me.Controls.Add(Me.F48030_C3_L02)
        Me.Controls.Add(Me.F48030_C2_L02)
        Me.Controls.Add(Me.F48030_C1_L02)
        Me.Controls.Add(Me.F48030_C3_L01)
        Me.Controls.Add(Me.AmountToPaid)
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
        Me.Controls.Add(Me.F48030_C2_L01)
        Me.Controls.Add(Me.F48030_C1_L01)
        Me.Controls.Add(Me.lblIndustry)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblColD2)
        Me.Controls.Add(Me.lblColD1)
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
        Me.Controls.Add(Me.lblCol2)
        Me.Controls.Add(Me.lblCol1)
        Me.Controls.Add(Me.lblCol0)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblPart1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MenuF48030_SPA
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 0)
        Me.Name = "frm48030"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "480.30 PLANILLA DE CONTRIBUCION SOBRE INGRESOS RETENIDA EN EL ORIGEN A NO RESIDE" & _
        "NTES"
        Me.BoxOrigAmended.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
