Partial Public Class frm4806B1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'TaxPaid04
        '
        Me.TaxPaid04.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid04.Location = New System.Drawing.Point(184, 848)
        Me.TaxPaid04.Name = "TaxPaid04"
        Me.TaxPaid04.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid04.TabIndex = 131
        Me.TaxPaid04.Tag = "F4806B1Data"
        Me.TaxPaid04.Text = ""
        Me.TaxPaid04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit05
        '
        Me.TaxDeposit05.BackColor = System.Drawing.Color.White
        Me.TaxDeposit05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit05.Location = New System.Drawing.Point(536, 872)
        Me.TaxDeposit05.Name = "TaxDeposit05"
        Me.TaxDeposit05.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit05.TabIndex = 137
        Me.TaxDeposit05.Tag = "F4806B1Data"
        Me.TaxDeposit05.Text = ""
        Me.TaxDeposit05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld05
        '
        Me.TaxWitheld05.BackColor = System.Drawing.Color.White
        Me.TaxWitheld05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld05.Location = New System.Drawing.Point(360, 872)
        Me.TaxWitheld05.Name = "TaxWitheld05"
        Me.TaxWitheld05.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld05.TabIndex = 136
        Me.TaxWitheld05.Tag = "F4806B1Data"
        Me.TaxWitheld05.Text = ""
        Me.TaxWitheld05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid05
        '
        Me.TaxPaid05.BackColor = System.Drawing.Color.White
        Me.TaxPaid05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid05.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid05.Location = New System.Drawing.Point(184, 872)
        Me.TaxPaid05.Name = "TaxPaid05"
        Me.TaxPaid05.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid05.TabIndex = 135
        Me.TaxPaid05.Tag = "F4806B1Data"
        Me.TaxPaid05.Text = ""
        Me.TaxPaid05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit06
        '
        Me.TaxDeposit06.BackColor = System.Drawing.Color.White
        Me.TaxDeposit06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit06.Location = New System.Drawing.Point(536, 896)
        Me.TaxDeposit06.Name = "TaxDeposit06"
        Me.TaxDeposit06.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit06.TabIndex = 141
        Me.TaxDeposit06.Tag = "F4806B1Data"
        Me.TaxDeposit06.Text = ""
        Me.TaxDeposit06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld06
        '
        Me.TaxWitheld06.BackColor = System.Drawing.Color.White
        Me.TaxWitheld06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld06.Location = New System.Drawing.Point(360, 896)
        Me.TaxWitheld06.Name = "TaxWitheld06"
        Me.TaxWitheld06.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld06.TabIndex = 140
        Me.TaxWitheld06.Tag = "F4806B1Data"
        Me.TaxWitheld06.Text = ""
        Me.TaxWitheld06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid06
        '
        Me.TaxPaid06.BackColor = System.Drawing.Color.White
        Me.TaxPaid06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid06.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid06.Location = New System.Drawing.Point(184, 896)
        Me.TaxPaid06.Name = "TaxPaid06"
        Me.TaxPaid06.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid06.TabIndex = 139
        Me.TaxPaid06.Tag = "F4806B1Data"
        Me.TaxPaid06.Text = ""
        Me.TaxPaid06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit07
        '
        Me.TaxDeposit07.BackColor = System.Drawing.Color.White
        Me.TaxDeposit07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit07.Location = New System.Drawing.Point(536, 920)
        Me.TaxDeposit07.Name = "TaxDeposit07"
        Me.TaxDeposit07.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit07.TabIndex = 145
        Me.TaxDeposit07.Tag = "F4806B1Data"
        Me.TaxDeposit07.Text = ""
        Me.TaxDeposit07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld07
        '
        Me.TaxWitheld07.BackColor = System.Drawing.Color.White
        Me.TaxWitheld07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld07.Location = New System.Drawing.Point(360, 920)
        Me.TaxWitheld07.Name = "TaxWitheld07"
        Me.TaxWitheld07.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld07.TabIndex = 144
        Me.TaxWitheld07.Tag = "F4806B1Data"
        Me.TaxWitheld07.Text = ""
        Me.TaxWitheld07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid07
        '
        Me.TaxPaid07.BackColor = System.Drawing.Color.White
        Me.TaxPaid07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid07.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid07.Location = New System.Drawing.Point(184, 920)
        Me.TaxPaid07.Name = "TaxPaid07"
        Me.TaxPaid07.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid07.TabIndex = 143
        Me.TaxPaid07.Tag = "F4806B1Data"
        Me.TaxPaid07.Text = ""
        Me.TaxPaid07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit08
        '
        Me.TaxDeposit08.BackColor = System.Drawing.Color.White
        Me.TaxDeposit08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit08.Location = New System.Drawing.Point(536, 944)
        Me.TaxDeposit08.Name = "TaxDeposit08"
        Me.TaxDeposit08.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit08.TabIndex = 149
        Me.TaxDeposit08.Tag = "F4806B1Data"
        Me.TaxDeposit08.Text = ""
        Me.TaxDeposit08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld08
        '
        Me.TaxWitheld08.BackColor = System.Drawing.Color.White
        Me.TaxWitheld08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld08.Location = New System.Drawing.Point(360, 944)
        Me.TaxWitheld08.Name = "TaxWitheld08"
        Me.TaxWitheld08.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld08.TabIndex = 148
        Me.TaxWitheld08.Tag = "F4806B1Data"
        Me.TaxWitheld08.Text = ""
        Me.TaxWitheld08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid08
        '
        Me.TaxPaid08.BackColor = System.Drawing.Color.White
        Me.TaxPaid08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid08.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid08.Location = New System.Drawing.Point(184, 944)
        Me.TaxPaid08.Name = "TaxPaid08"
        Me.TaxPaid08.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid08.TabIndex = 147
        Me.TaxPaid08.Tag = "F4806B1Data"
        Me.TaxPaid08.Text = ""
        Me.TaxPaid08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit09
        '
        Me.TaxDeposit09.BackColor = System.Drawing.Color.White
        Me.TaxDeposit09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit09.Location = New System.Drawing.Point(536, 968)
        Me.TaxDeposit09.Name = "TaxDeposit09"
        Me.TaxDeposit09.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit09.TabIndex = 153
        Me.TaxDeposit09.Tag = "F4806B1Data"
        Me.TaxDeposit09.Text = ""
        Me.TaxDeposit09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld09
        '
        Me.TaxWitheld09.BackColor = System.Drawing.Color.White
        Me.TaxWitheld09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld09.Location = New System.Drawing.Point(360, 968)
        Me.TaxWitheld09.Name = "TaxWitheld09"
        Me.TaxWitheld09.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld09.TabIndex = 152
        Me.TaxWitheld09.Tag = "F4806B1Data"
        Me.TaxWitheld09.Text = ""
        Me.TaxWitheld09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid09
        '
        Me.TaxPaid09.BackColor = System.Drawing.Color.White
        Me.TaxPaid09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid09.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid09.Location = New System.Drawing.Point(184, 968)
        Me.TaxPaid09.Name = "TaxPaid09"
        Me.TaxPaid09.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid09.TabIndex = 151
        Me.TaxPaid09.Tag = "F4806B1Data"
        Me.TaxPaid09.Text = ""
        Me.TaxPaid09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit10
        '
        Me.TaxDeposit10.BackColor = System.Drawing.Color.White
        Me.TaxDeposit10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit10.Location = New System.Drawing.Point(536, 992)
        Me.TaxDeposit10.Name = "TaxDeposit10"
        Me.TaxDeposit10.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit10.TabIndex = 157
        Me.TaxDeposit10.Tag = "F4806B1Data"
        Me.TaxDeposit10.Text = ""
        Me.TaxDeposit10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld10
        '
        Me.TaxWitheld10.BackColor = System.Drawing.Color.White
        Me.TaxWitheld10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld10.Location = New System.Drawing.Point(360, 992)
        Me.TaxWitheld10.Name = "TaxWitheld10"
        Me.TaxWitheld10.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld10.TabIndex = 156
        Me.TaxWitheld10.Tag = "F4806B1Data"
        Me.TaxWitheld10.Text = ""
        Me.TaxWitheld10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid10
        '
        Me.TaxPaid10.BackColor = System.Drawing.Color.White
        Me.TaxPaid10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid10.Location = New System.Drawing.Point(184, 992)
        Me.TaxPaid10.Name = "TaxPaid10"
        Me.TaxPaid10.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid10.TabIndex = 155
        Me.TaxPaid10.Tag = "F4806B1Data"
        Me.TaxPaid10.Text = ""
        Me.TaxPaid10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit11
        '
        Me.TaxDeposit11.BackColor = System.Drawing.Color.White
        Me.TaxDeposit11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit11.Location = New System.Drawing.Point(536, 1016)
        Me.TaxDeposit11.Name = "TaxDeposit11"
        Me.TaxDeposit11.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit11.TabIndex = 161
        Me.TaxDeposit11.Tag = "F4806B1Data"
        Me.TaxDeposit11.Text = ""
        Me.TaxDeposit11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld11
        '
        Me.TaxWitheld11.BackColor = System.Drawing.Color.White
        Me.TaxWitheld11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld11.Location = New System.Drawing.Point(360, 1016)
        Me.TaxWitheld11.Name = "TaxWitheld11"
        Me.TaxWitheld11.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld11.TabIndex = 160
        Me.TaxWitheld11.Tag = "F4806B1Data"
        Me.TaxWitheld11.Text = ""
        Me.TaxWitheld11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid11
        '
        Me.TaxPaid11.BackColor = System.Drawing.Color.White
        Me.TaxPaid11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid11.Location = New System.Drawing.Point(184, 1016)
        Me.TaxPaid11.Name = "TaxPaid11"
        Me.TaxPaid11.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid11.TabIndex = 159
        Me.TaxPaid11.Tag = "F4806B1Data"
        Me.TaxPaid11.Text = ""
        Me.TaxPaid11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDeposit12
        '
        Me.TaxDeposit12.BackColor = System.Drawing.Color.White
        Me.TaxDeposit12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDeposit12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDeposit12.Location = New System.Drawing.Point(536, 1040)
        Me.TaxDeposit12.Name = "TaxDeposit12"
        Me.TaxDeposit12.Size = New System.Drawing.Size(152, 20)
        Me.TaxDeposit12.TabIndex = 165
        Me.TaxDeposit12.Tag = "F4806B1Data"
        Me.TaxDeposit12.Text = ""
        Me.TaxDeposit12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWitheld12
        '
        Me.TaxWitheld12.BackColor = System.Drawing.Color.White
        Me.TaxWitheld12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxWitheld12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxWitheld12.Location = New System.Drawing.Point(360, 1040)
        Me.TaxWitheld12.Name = "TaxWitheld12"
        Me.TaxWitheld12.Size = New System.Drawing.Size(152, 20)
        Me.TaxWitheld12.TabIndex = 164
        Me.TaxWitheld12.Tag = "F4806B1Data"
        Me.TaxWitheld12.Text = ""
        Me.TaxWitheld12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid12
        '
        Me.TaxPaid12.BackColor = System.Drawing.Color.White
        Me.TaxPaid12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxPaid12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxPaid12.Location = New System.Drawing.Point(184, 1040)
        Me.TaxPaid12.Name = "TaxPaid12"
        Me.TaxPaid12.Size = New System.Drawing.Size(152, 20)
        Me.TaxPaid12.TabIndex = 163
        Me.TaxPaid12.Tag = "F4806B1Data"
        Me.TaxPaid12.Text = ""
        Me.TaxPaid12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(32, 1064)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(136, 16)
        Me.Label72.TabIndex = 166
        Me.Label72.Text = "TOTAL"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalTaxDeposit
        '
        Me.TotalTaxDeposit.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxDeposit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxDeposit.Location = New System.Drawing.Point(536, 1064)
        Me.TotalTaxDeposit.Name = "TotalTaxDeposit"
        Me.TotalTaxDeposit.ReadOnly = True
        Me.TotalTaxDeposit.Size = New System.Drawing.Size(152, 20)
        Me.TotalTaxDeposit.TabIndex = 169
        Me.TotalTaxDeposit.TabStop = False
        Me.TotalTaxDeposit.Text = ""
        Me.TotalTaxDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTaxWitheld
        '
        Me.TotalTaxWitheld.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxWitheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxWitheld.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxWitheld.Location = New System.Drawing.Point(360, 1064)
        Me.TotalTaxWitheld.Name = "TotalTaxWitheld"
        Me.TotalTaxWitheld.ReadOnly = True
        Me.TotalTaxWitheld.Size = New System.Drawing.Size(152, 20)
        Me.TotalTaxWitheld.TabIndex = 168
        Me.TotalTaxWitheld.TabStop = False
        Me.TotalTaxWitheld.Text = ""
        Me.TotalTaxWitheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalTaxPaid
        '
        Me.TotalTaxPaid.BackColor = System.Drawing.Color.LightGray
        Me.TotalTaxPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalTaxPaid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTaxPaid.Location = New System.Drawing.Point(184, 1064)
        Me.TotalTaxPaid.Name = "TotalTaxPaid"
        Me.TotalTaxPaid.ReadOnly = True
        Me.TotalTaxPaid.Size = New System.Drawing.Size(152, 20)
        Me.TotalTaxPaid.TabIndex = 167
        Me.TotalTaxPaid.TabStop = False
        Me.TotalTaxPaid.Text = ""
        Me.TotalTaxPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal1
        '
        Me.lblTotal1.BackColor = System.Drawing.Color.Gold
        Me.lblTotal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal1.Location = New System.Drawing.Point(184, 1088)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(328, 24)
        Me.lblTotal1.TabIndex = 170
        Me.lblTotal1.Text = "Cantidad depositada en exceso"
        Me.lblTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalExcessPaid
        '
        Me.TotalExcessPaid.BackColor = System.Drawing.Color.LightGray
        Me.TotalExcessPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalExcessPaid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalExcessPaid.Location = New System.Drawing.Point(536, 1088)
        Me.TotalExcessPaid.Name = "TotalExcessPaid"
        Me.TotalExcessPaid.ReadOnly = True
        Me.TotalExcessPaid.Size = New System.Drawing.Size(152, 20)
        Me.TotalExcessPaid.TabIndex = 171
        Me.TotalExcessPaid.TabStop = False
        Me.TotalExcessPaid.Text = ""
        Me.TotalExcessPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal2
        '
        Me.lblTotal2.BackColor = System.Drawing.Color.Gold
        Me.lblTotal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotal2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal2.Location = New System.Drawing.Point(184, 1120)
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(328, 24)
        Me.lblTotal2.TabIndex = 172
        Me.lblTotal2.Text = "Crédito a ser aplicado al próximo año"
        Me.lblTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CreditForward
        '
        Me.CreditForward.BackColor = System.Drawing.Color.LightGray
        Me.CreditForward.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditForward.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditForward.Location = New System.Drawing.Point(536, 1120)
        Me.CreditForward.Name = "CreditForward"
        Me.CreditForward.ReadOnly = True
        Me.CreditForward.Size = New System.Drawing.Size(152, 20)
        Me.CreditForward.TabIndex = 173
        Me.CreditForward.TabStop = False
        Me.CreditForward.Tag = "F4806B1Data"
        Me.CreditForward.Text = ""
        Me.CreditForward.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.Gold
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(176, 1160)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(104, 32)
        Me.cmdSave.TabIndex = 174
        Me.cmdSave.Text = "Almacenar"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.Gold
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Location = New System.Drawing.Point(320, 1160)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(104, 32)
        Me.cmdPrint.TabIndex = 175
        Me.cmdPrint.Text = "Imprimir"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Gold
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Location = New System.Drawing.Point(472, 1160)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 32)
        Me.cmdCancel.TabIndex = 176
        Me.cmdCancel.Text = "Cancelar"
        '
        'F4806B1_C4_L01
        '
        Me.F4806B1_C4_L01.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C4_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C4_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C4_L01.Location = New System.Drawing.Point(408, 280)
        Me.F4806B1_C4_L01.Name = "F4806B1_C4_L01"
        Me.F4806B1_C4_L01.ReadOnly = True
        Me.F4806B1_C4_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C4_L01.TabIndex = 34
        Me.F4806B1_C4_L01.TabStop = False
        Me.F4806B1_C4_L01.Text = ""
        Me.F4806B1_C4_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L01
        '
        Me.F4806B1_C5_L01.BackColor = System.Drawing.Color.White
        Me.F4806B1_C5_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C5_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C5_L01.Location = New System.Drawing.Point(488, 280)
        Me.F4806B1_C5_L01.Name = "F4806B1_C5_L01"
        Me.F4806B1_C5_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C5_L01.TabIndex = 35
        Me.F4806B1_C5_L01.Tag = "F4806B1Data"
        Me.F4806B1_C5_L01.Text = ""
        Me.F4806B1_C5_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L01
        '
        Me.F4806B1_C6_L01.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C6_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C6_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C6_L01.Location = New System.Drawing.Point(568, 280)
        Me.F4806B1_C6_L01.Name = "F4806B1_C6_L01"
        Me.F4806B1_C6_L01.ReadOnly = True
        Me.F4806B1_C6_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C6_L01.TabIndex = 36
        Me.F4806B1_C6_L01.TabStop = False
        Me.F4806B1_C6_L01.Tag = ""
        Me.F4806B1_C6_L01.Text = ""
        Me.F4806B1_C6_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L01
        '
        Me.F4806B1_C7_L01.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C7_L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C7_L01.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C7_L01.Location = New System.Drawing.Point(648, 280)
        Me.F4806B1_C7_L01.Name = "F4806B1_C7_L01"
        Me.F4806B1_C7_L01.ReadOnly = True
        Me.F4806B1_C7_L01.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C7_L01.TabIndex = 37
        Me.F4806B1_C7_L01.TabStop = False
        Me.F4806B1_C7_L01.Text = ""
        Me.F4806B1_C7_L01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L02
        '
        Me.F4806B1_C7_L02.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C7_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C7_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C7_L02.Location = New System.Drawing.Point(648, 320)
        Me.F4806B1_C7_L02.Name = "F4806B1_C7_L02"
        Me.F4806B1_C7_L02.ReadOnly = True
        Me.F4806B1_C7_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C7_L02.TabIndex = 45
        Me.F4806B1_C7_L02.TabStop = False
        Me.F4806B1_C7_L02.Text = ""
        Me.F4806B1_C7_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L02
        '
        Me.F4806B1_C6_L02.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C6_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C6_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C6_L02.Location = New System.Drawing.Point(568, 320)
        Me.F4806B1_C6_L02.Name = "F4806B1_C6_L02"
        Me.F4806B1_C6_L02.ReadOnly = True
        Me.F4806B1_C6_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C6_L02.TabIndex = 44
        Me.F4806B1_C6_L02.TabStop = False
        Me.F4806B1_C6_L02.Tag = ""
        Me.F4806B1_C6_L02.Text = ""
        Me.F4806B1_C6_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L02
        '
        Me.F4806B1_C5_L02.BackColor = System.Drawing.Color.White
        Me.F4806B1_C5_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C5_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C5_L02.Location = New System.Drawing.Point(488, 320)
        Me.F4806B1_C5_L02.Name = "F4806B1_C5_L02"
        Me.F4806B1_C5_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C5_L02.TabIndex = 43
        Me.F4806B1_C5_L02.Tag = "F4806B1Data"
        Me.F4806B1_C5_L02.Text = ""
        Me.F4806B1_C5_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L02
        '
        Me.F4806B1_C4_L02.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C4_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C4_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C4_L02.Location = New System.Drawing.Point(408, 320)
        Me.F4806B1_C4_L02.Name = "F4806B1_C4_L02"
        Me.F4806B1_C4_L02.ReadOnly = True
        Me.F4806B1_C4_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C4_L02.TabIndex = 42
        Me.F4806B1_C4_L02.TabStop = False
        Me.F4806B1_C4_L02.Text = ""
        Me.F4806B1_C4_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L02
        '
        Me.F4806B1_C3_L02.BackColor = System.Drawing.Color.White
        Me.F4806B1_C3_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C3_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C3_L02.Location = New System.Drawing.Point(328, 320)
        Me.F4806B1_C3_L02.Name = "F4806B1_C3_L02"
        Me.F4806B1_C3_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C3_L02.TabIndex = 41
        Me.F4806B1_C3_L02.Tag = "F4806B1Data"
        Me.F4806B1_C3_L02.Text = ""
        Me.F4806B1_C3_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L02
        '
        Me.F4806B1_C2_L02.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C2_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C2_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C2_L02.Location = New System.Drawing.Point(248, 320)
        Me.F4806B1_C2_L02.Name = "F4806B1_C2_L02"
        Me.F4806B1_C2_L02.ReadOnly = True
        Me.F4806B1_C2_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C2_L02.TabIndex = 40
        Me.F4806B1_C2_L02.TabStop = False
        Me.F4806B1_C2_L02.Text = ""
        Me.F4806B1_C2_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L02
        '
        Me.F4806B1_C1_L02.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C1_L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C1_L02.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C1_L02.Location = New System.Drawing.Point(169, 320)
        Me.F4806B1_C1_L02.Name = "F4806B1_C1_L02"
        Me.F4806B1_C1_L02.ReadOnly = True
        Me.F4806B1_C1_L02.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C1_L02.TabIndex = 39
        Me.F4806B1_C1_L02.TabStop = False
        Me.F4806B1_C1_L02.Text = ""
        Me.F4806B1_C1_L02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLine02
        '
        Me.lblLine02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine02.Location = New System.Drawing.Point(8, 304)
        Me.lblLine02.Name = "lblLine02"
        Me.lblLine02.Size = New System.Drawing.Size(160, 32)
        Me.lblLine02.TabIndex = 38
        Me.lblLine02.Text = "2. Servicios Prestados por Corporaciones y Sociedades"
        Me.lblLine02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F4806B1_C7_L03
        '
        Me.F4806B1_C7_L03.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C7_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C7_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C7_L03.Location = New System.Drawing.Point(648, 360)
        Me.F4806B1_C7_L03.Name = "F4806B1_C7_L03"
        Me.F4806B1_C7_L03.ReadOnly = True
        Me.F4806B1_C7_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C7_L03.TabIndex = 53
        Me.F4806B1_C7_L03.TabStop = False
        Me.F4806B1_C7_L03.Text = ""
        Me.F4806B1_C7_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L03
        '
        Me.F4806B1_C6_L03.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C6_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C6_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C6_L03.Location = New System.Drawing.Point(568, 360)
        Me.F4806B1_C6_L03.Name = "F4806B1_C6_L03"
        Me.F4806B1_C6_L03.ReadOnly = True
        Me.F4806B1_C6_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C6_L03.TabIndex = 52
        Me.F4806B1_C6_L03.TabStop = False
        Me.F4806B1_C6_L03.Tag = ""
        Me.F4806B1_C6_L03.Text = ""
        Me.F4806B1_C6_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L03
        '
        Me.F4806B1_C5_L03.BackColor = System.Drawing.Color.White
        Me.F4806B1_C5_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C5_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C5_L03.Location = New System.Drawing.Point(488, 360)
        Me.F4806B1_C5_L03.Name = "F4806B1_C5_L03"
        Me.F4806B1_C5_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C5_L03.TabIndex = 51
        Me.F4806B1_C5_L03.Tag = "F4806B1Data"
        Me.F4806B1_C5_L03.Text = ""
        Me.F4806B1_C5_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L03
        '
        Me.F4806B1_C4_L03.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C4_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C4_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C4_L03.Location = New System.Drawing.Point(408, 360)
        Me.F4806B1_C4_L03.Name = "F4806B1_C4_L03"
        Me.F4806B1_C4_L03.ReadOnly = True
        Me.F4806B1_C4_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C4_L03.TabIndex = 50
        Me.F4806B1_C4_L03.TabStop = False
        Me.F4806B1_C4_L03.Text = ""
        Me.F4806B1_C4_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L03
        '
        Me.F4806B1_C3_L03.BackColor = System.Drawing.Color.White
        Me.F4806B1_C3_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C3_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C3_L03.Location = New System.Drawing.Point(328, 360)
        Me.F4806B1_C3_L03.Name = "F4806B1_C3_L03"
        Me.F4806B1_C3_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C3_L03.TabIndex = 49
        Me.F4806B1_C3_L03.Tag = "F4806B1Data"
        Me.F4806B1_C3_L03.Text = ""
        Me.F4806B1_C3_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L03
        '
        Me.F4806B1_C2_L03.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C2_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C2_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C2_L03.Location = New System.Drawing.Point(248, 360)
        Me.F4806B1_C2_L03.Name = "F4806B1_C2_L03"
        Me.F4806B1_C2_L03.ReadOnly = True
        Me.F4806B1_C2_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C2_L03.TabIndex = 48
        Me.F4806B1_C2_L03.TabStop = False
        Me.F4806B1_C2_L03.Text = ""
        Me.F4806B1_C2_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L03
        '
        Me.F4806B1_C1_L03.BackColor = System.Drawing.Color.LightGray
        Me.F4806B1_C1_L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.F4806B1_C1_L03.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.F4806B1_C1_L03.Location = New System.Drawing.Point(169, 360)
        Me.F4806B1_C1_L03.Name = "F4806B1_C1_L03"
        Me.F4806B1_C1_L03.ReadOnly = True
        Me.F4806B1_C1_L03.Size = New System.Drawing.Size(80, 18)
        Me.F4806B1_C1_L03.TabIndex = 47
        Me.F4806B1_C1_L03.TabStop = False
        Me.F4806B1_C1_L03.Text = ""
        Me.F4806B1_C1_L03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
