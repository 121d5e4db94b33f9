Partial Class frm48030
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private DS As System.Data.DataSet
    Private FormTable As String = "tblF48030"
    Private DataTag As String = "F48030Data"
    Private Rpt As frmReportViewer = New frmReportViewer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents lblCol0 As System.Windows.Forms.Label
    Friend WithEvents lblCol1 As System.Windows.Forms.Label
    Friend WithEvents lblCol2 As System.Windows.Forms.Label
    Friend WithEvents lblCol5 As System.Windows.Forms.Label
    Friend WithEvents lblLine01 As System.Windows.Forms.Label
    Friend WithEvents lblLine02 As System.Windows.Forms.Label
    Friend WithEvents lblLine03 As System.Windows.Forms.Label
    Friend WithEvents lblLine04 As System.Windows.Forms.Label
    Friend WithEvents lblLine05 As System.Windows.Forms.Label
    Friend WithEvents lblLine06 As System.Windows.Forms.Label
    Friend WithEvents lblLine08 As System.Windows.Forms.Label
    Friend WithEvents lblLine09 As System.Windows.Forms.Label
    Friend WithEvents lblLine10 As System.Windows.Forms.Label
    Friend WithEvents lblPart1 As System.Windows.Forms.Label
    Friend WithEvents lblPart2 As System.Windows.Forms.Label
    Friend WithEvents lblColA1 As System.Windows.Forms.Label
    Friend WithEvents lblColB1 As System.Windows.Forms.Label
    Friend WithEvents lblColC1 As System.Windows.Forms.Label
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents lblColA2 As System.Windows.Forms.Label
    Friend WithEvents lblColB2 As System.Windows.Forms.Label
    Friend WithEvents lblColC2 As System.Windows.Forms.Label
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents Difference06 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L01 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L03 As System.Windows.Forms.TextBox
    Friend WithEvents Difference05 As System.Windows.Forms.TextBox
    Friend WithEvents Difference04 As System.Windows.Forms.TextBox
    Friend WithEvents Difference03 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L03 As System.Windows.Forms.TextBox
    Friend WithEvents Difference02 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L09 As System.Windows.Forms.TextBox
    Friend WithEvents Difference01 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L10 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C1_L10 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid01 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid02 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid03 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid04 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid05 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid06 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid07 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid08 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid09 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid10 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid11 As System.Windows.Forms.TextBox
    Friend WithEvents TaxPaid12 As System.Windows.Forms.TextBox
    Friend WithEvents TotalTaxPaid As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld01 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld02 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld03 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld04 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld05 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld06 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld07 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld08 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld09 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld10 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld11 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWitheld12 As System.Windows.Forms.TextBox
    Friend WithEvents TotalTaxWitheld As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit01 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit02 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit03 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit04 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit05 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit06 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit07 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit08 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit09 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit10 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit11 As System.Windows.Forms.TextBox
    Friend WithEvents TaxDeposit12 As System.Windows.Forms.TextBox
    Friend WithEvents TotalTaxDeposit As System.Windows.Forms.TextBox
    Friend WithEvents lblMonth01 As System.Windows.Forms.Label
    Friend WithEvents lblMonth02 As System.Windows.Forms.Label
    Friend WithEvents lblMonth03 As System.Windows.Forms.Label
    Friend WithEvents lblMonth04 As System.Windows.Forms.Label
    Friend WithEvents lblMonth05 As System.Windows.Forms.Label
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblMonth06 As System.Windows.Forms.Label
    Friend WithEvents lblMonth07 As System.Windows.Forms.Label
    Friend WithEvents lblMonth08 As System.Windows.Forms.Label
    Friend WithEvents lblMonth09 As System.Windows.Forms.Label
    Friend WithEvents lblMonth10 As System.Windows.Forms.Label
    Friend WithEvents lblMonth11 As System.Windows.Forms.Label
    Friend WithEvents lblMonth12 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents CEGContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuF48030_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents Menu_Archivo As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Cerrar As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Utilidades As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Deshacer As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Calculadora As System.Windows.Forms.MenuItem
    Friend WithEvents lblColD2 As System.Windows.Forms.Label
    Friend WithEvents lblColD1 As System.Windows.Forms.Label
    Friend WithEvents AmountToPaid As System.Windows.Forms.TextBox
    Friend WithEvents TotalDifference As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C2_L07 As System.Windows.Forms.TextBox
    Friend WithEvents TotalAmountDeposit As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TotalAmountPaid As System.Windows.Forms.TextBox
    Friend WithEvents TotalAmountWith As System.Windows.Forms.TextBox
    Friend WithEvents EFiled As System.Windows.Forms.TextBox
    Friend WithEvents lblIndCode As System.Windows.Forms.LinkLabel
    Friend WithEvents CodeSelected As System.Windows.Forms.ComboBox
    Friend WithEvents CodeTMP As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrig As System.Windows.Forms.RadioButton
    Friend WithEvents Difference12 As System.Windows.Forms.TextBox
    Friend WithEvents lblAmended As System.Windows.Forms.RadioButton
    Friend WithEvents BoxOrigAmended As MellaLix.CustomGRBOX
    Friend WithEvents AmendedReturn As System.Windows.Forms.TextBox
    Friend WithEvents lblIndustry As System.Windows.Forms.Label
    Friend WithEvents TypeOfIndustry As System.Windows.Forms.TextBox
    Friend WithEvents IndustrialCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents Code As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L07 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L10 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L09 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L08 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L06 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L05 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L04 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L03 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L02 As System.Windows.Forms.TextBox
    Friend WithEvents F48030_C3_L01 As System.Windows.Forms.TextBox
    Friend WithEvents Difference11 As System.Windows.Forms.TextBox
    Friend WithEvents Difference10 As System.Windows.Forms.TextBox
    Friend WithEvents Difference09 As System.Windows.Forms.TextBox
    Friend WithEvents Difference08 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLine07 As System.Windows.Forms.Label
    Friend WithEvents F48030_C1_L07 As System.Windows.Forms.TextBox
    Friend WithEvents Difference07 As System.Windows.Forms.TextBox
End Class
