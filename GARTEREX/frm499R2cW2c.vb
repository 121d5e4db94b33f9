' Declares the fields of a partial Windows Forms class: Friend WithEvents references to its
' labels, text boxes, check boxes, buttons, menus, tooltip and error provider, plus private
' working state held in two DataSets, several strings, numeric values, a report-viewer form
' reference and a Boolean flag. Because the fields belong to a partial class, every other part of
' the class reads and writes them directly, so they are the state shared across its methods.
' Option Strict Off here permits late binding and implicit narrowing conversions in this file,
' while Option Explicit On still requires each variable to be declared. The Crystal Reports
' imports are file-scoped, so they only bring those namespaces into scope for this part of the
' class.
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class frm499R2cW2c
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each WithEvents field lets handlers elsewhere in the class bind to its events with Handles
    ''' clauses, and assigning a new control to the field moves those handlers to the new instance;
    ''' Friend makes the field reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents lblLine19a As System.Windows.Forms.Label
    ''' <summary>
    ''' The menu fields use the MainMenu and MenuItem types, not MenuStrip, so items are attached
    ''' through the menu's MenuItems collection and respond through their Click events.
    ''' </summary>
    Friend WithEvents Menu_Deshacer As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Utilidades As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Cerrar As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Archivo As System.Windows.Forms.MenuItem
    Friend WithEvents lblMunicipality As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents EFiled As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This MainMenu holds the MenuItem fields declared in this file and is shown by assigning it
    ''' to the form's Menu property.
    ''' </summary>
    Friend WithEvents MenuF49R2W2_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents Menu_Imprimir As System.Windows.Forms.MenuItem
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents PayYearCorr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ContextMenu is displayed only once it is assigned to a control's ContextMenu property or
    ''' shown explicitly.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents SocialSecurityNoCorr As System.Windows.Forms.TextBox
    Friend WithEvents lblEmployeeID As System.Windows.Forms.Label
    Friend WithEvents lblEmployerID As System.Windows.Forms.Label
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblInitial As System.Windows.Forms.Label
    Friend WithEvents FirstNameCorr As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents SurnameCorr As System.Windows.Forms.TextBox
    Friend WithEvents MiddleNameCorr As System.Windows.Forms.TextBox
    Friend WithEvents lkbDate As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPostalAddress As System.Windows.Forms.Label
    Friend WithEvents Address2Corr As System.Windows.Forms.TextBox
    Friend WithEvents Address1Corr As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeCorr As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeExtCorr As System.Windows.Forms.TextBox
    Friend WithEvents StateCorr As System.Windows.Forms.TextBox
    Friend WithEvents CityCorr As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents lblCompanyTelephone As System.Windows.Forms.Label
    Friend WithEvents CompanyZipCode As System.Windows.Forms.TextBox
    Friend WithEvents CompanyZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyZipCode As System.Windows.Forms.Label
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyState As System.Windows.Forms.Label
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyCity As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblSocSecIncorr As System.Windows.Forms.Label
    Friend WithEvents lblIncorrEmployeeName As System.Windows.Forms.Label
    Friend WithEvents lblTitle6 As System.Windows.Forms.Label
    Friend WithEvents lblLine7 As System.Windows.Forms.Label
    Friend WithEvents lblLine9 As System.Windows.Forms.Label
    Friend WithEvents lblLine8 As System.Windows.Forms.Label
    Friend WithEvents lblLine13 As System.Windows.Forms.Label
    Friend WithEvents lblLine11 As System.Windows.Forms.Label
    Friend WithEvents lblLine12 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here several text boxes share a name stem with the suffix Corr, and the block that
    ''' follows repeats the same stems with the suffix Diff, so each stem forms a pair of fields
    ''' that code must keep together when adding or renaming one.
    ''' </summary>
    Friend WithEvents CostPensionAnnuityCorr As System.Windows.Forms.TextBox
    Friend WithEvents WagesCorr As System.Windows.Forms.TextBox
    Friend WithEvents CommissionsCorr As System.Windows.Forms.TextBox
    Friend WithEvents AllowancesCorr As System.Windows.Forms.TextBox
    Friend WithEvents TipsCorr As System.Windows.Forms.TextBox
    Friend WithEvents TotalWagesCorr As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedExpensesCorr As System.Windows.Forms.TextBox
    Friend WithEvents CostPensionAnnuityDiff As System.Windows.Forms.TextBox
    Friend WithEvents WagesDiff As System.Windows.Forms.TextBox
    Friend WithEvents CommissionsDiff As System.Windows.Forms.TextBox
    Friend WithEvents AllowancesDiff As System.Windows.Forms.TextBox
    Friend WithEvents TipsDiff As System.Windows.Forms.TextBox
    Friend WithEvents TotalWagesDiff As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedExpensesDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine14 As System.Windows.Forms.Label
    Friend WithEvents TaxWithheldCorr As System.Windows.Forms.TextBox
    Friend WithEvents TaxWithheldDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine15 As System.Windows.Forms.Label
    Friend WithEvents RetirementFundCorr As System.Windows.Forms.TextBox
    Friend WithEvents RetirementFundDiff As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A single ToolTip component serves every control on the form; the text for each control is
    ''' set separately through SetToolTip.
    ''' </summary>
    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblLine16a As System.Windows.Forms.Label
    Friend WithEvents lblLine16b As System.Windows.Forms.Label
    Friend WithEvents ContCODAPlansCorr As System.Windows.Forms.TextBox
    Friend WithEvents ContCODAPlansDiff As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One ErrorProvider can flag many controls at once: SetError places an icon with the given
    ''' message beside the named control, and each control's message is kept independently.
    ''' </summary>
    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblLine17 As System.Windows.Forms.Label
    Friend WithEvents SocSecWagesCorr As System.Windows.Forms.TextBox
    Friend WithEvents SocSecWagesDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine18 As System.Windows.Forms.Label
    Friend WithEvents SocSecTaxWithheldCorr As System.Windows.Forms.TextBox
    Friend WithEvents SocSecTaxWithheldDiff As System.Windows.Forms.TextBox
    Friend WithEvents Menu_Calculadora As System.Windows.Forms.MenuItem
    Friend WithEvents lblLine19b As System.Windows.Forms.Label
    Friend WithEvents MedWagesTipsCorr As System.Windows.Forms.TextBox
    Friend WithEvents MedWagesTipsDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine20 As System.Windows.Forms.Label
    Friend WithEvents MedTaxWithheldCorr As System.Windows.Forms.TextBox
    Friend WithEvents MedTaxWithheldDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine21 As System.Windows.Forms.Label
    Friend WithEvents EntityID As System.Windows.Forms.TextBox
    Friend WithEvents SocSecTipsCorr As System.Windows.Forms.TextBox
    Friend WithEvents SocSecTipsDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine22a As System.Windows.Forms.Label
    Friend WithEvents lblLine22b As System.Windows.Forms.Label
    ''' <summary>
    ''' This CheckBox sits among the paired text boxes with a matching name stem, so its Checked
    ''' state travels alongside those values.
    ''' </summary>
    Friend WithEvents UncSocSecTaxTipsFlag As System.Windows.Forms.CheckBox
    Friend WithEvents UncSocSecTaxTipsCorr As System.Windows.Forms.TextBox
    Friend WithEvents UncSocSecTaxTipsDiff As System.Windows.Forms.TextBox
    Friend WithEvents lblLine23a As System.Windows.Forms.Label
    Friend WithEvents lblLine23b As System.Windows.Forms.Label
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same pattern as the earlier flag check box: a CheckBox grouped with the Corr and Diff text
    ''' boxes of the same stem.
    ''' </summary>
    Friend WithEvents UncMedTaxTipsFlag As System.Windows.Forms.CheckBox
    Friend WithEvents UncMedTaxTipsCorr As System.Windows.Forms.TextBox
    Friend WithEvents UncMedTaxTipsDiff As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblLine10 As System.Windows.Forms.Label
    Friend WithEvents lblReasons As System.Windows.Forms.Label
    Friend WithEvents ReasonsChange As System.Windows.Forms.TextBox
    Friend WithEvents lblControlNumber As System.Windows.Forms.Label
    Friend WithEvents ControlNumberCorr As System.Windows.Forms.TextBox
    Friend WithEvents lblOriginalNumControl As System.Windows.Forms.Label
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A third group of text boxes starts here, using the suffix 1 on stems that also appear with
    ''' Corr and Diff.
    ''' </summary>
    Friend WithEvents CostPensionAnnuity1 As System.Windows.Forms.TextBox
    Friend WithEvents Wages1 As System.Windows.Forms.TextBox
    Friend WithEvents Commissions1 As System.Windows.Forms.TextBox
    Friend WithEvents Allowances1 As System.Windows.Forms.TextBox
    Friend WithEvents Tips1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalWages1 As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedExpenses1 As System.Windows.Forms.TextBox
    Friend WithEvents TaxWithheld1 As System.Windows.Forms.TextBox
    Friend WithEvents RetirementFund1 As System.Windows.Forms.TextBox
    Friend WithEvents ContCODAPlans1 As System.Windows.Forms.TextBox
    Friend WithEvents SocSecWages1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Components added to this container are disposed together when the container itself is
    ''' disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Class-level Dim fields are Private, and both DataSets stay Nothing until some method assigns
    ''' them, so any code that reads their tables first needs that assignment to have run.
    ''' </summary>
    Dim DSW2Print As DataSet
    Dim EntityDS As DataSet

    ''' <summary>
    ''' These String fields start as Nothing rather than holding text, so methods that use them
    ''' depend on an earlier assignment.
    ''' </summary>
    Dim FormTable As String
    Dim DataTag As String
    Dim PrimaryTag As String
    Dim IDTag As String
    ''' <summary>
    ''' Integer and Long fields default to zero until assigned.
    ''' </summary>
    Dim CNum As Integer
    Dim FilterF499R2W2ID As Long
    Dim TableEntity As String
    ''' <summary>
    ''' Holds a frmReportViewer instance; it is Nothing until created, so code showing or reusing
    ''' the viewer depends on an earlier assignment.
    ''' </summary>
    Dim frm As frmReportViewer
    ''' <summary>
    ''' Boolean field that starts False until some method sets it.
    ''' </summary>
    Dim FormLoad As Boolean
End Class
