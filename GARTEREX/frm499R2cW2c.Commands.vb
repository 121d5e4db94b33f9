' Handles the correction screen for one 499R-2c/W-2c record and its printed copies. Each checked
' correction flag copies the reported value into its "1" box and shows the corrected amount minus
' that value. An unchecked flag resets the row to 0.00. Save and print buttons validate the input
' and call SaveChanges first. Printing then rebuilds DSW2Print with ModifyDataSetToPrint and fills
' it with one record (FilteredRecordToPrint) or every record (AllW2). The chosen Crystal report is
' bound to entity info and DSW2Print. CNum, DSW2Print, the AmendedDS/FormTable binding and the
' FormLoad flag are shared across these steps.
#Region "Imports"

Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

#End Region

Partial Public Class frm499R2cW2c
  Inherits System.Windows.Forms.Form

#Region "Process"

  ''' <summary>
  ''' Every flagged row follows one pattern. A checked flag copies the reported amount into the
  ''' row's "1" box and sets Diff to Corr minus 1, so 1000.00 reported and 1200.00 corrected gives
  ''' 200. An unchecked flag writes "0.00" to 1, Corr and Diff and disables Corr, which discards any
  ''' correction typed earlier. CDec throws if Corr or 1 holds text that is not a number.
  ''' </summary>
  Private Sub ComputeAmounts()
    'Copied
    If SocSecIncorrFlag.Checked Then
      ' The social security number and name flags only copy or clear text; they have no corrected
      ' value and no difference.
      SocialSecurityNo1.Text = SocialSecurityNo.Text
    Else
      SocialSecurityNo1.Text = ""
    End If

    If NameIncorrFlag.Checked Then
      CompleteName1.Text = CompleteName.Text
    Else
      CompleteName1.Text = ""

    End If

    If CostPensionAnnuityFlag.Checked Then
      CostPensionAnnuity1.Text = CostPensionAnnuity.Text
      ' Corr is editable only while FilterF499R2W2ID is 0; for any other value the box stays
      ' read-only, but Diff is still recomputed from whatever it holds.
      CostPensionAnnuityCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      CostPensionAnnuityDiff.Text = CStr(CDec(CostPensionAnnuityCorr.Text) - CDec(CostPensionAnnuity1.Text))
    Else
      ' Corr is cleared along with 1 and Diff so a later re-check starts from zero instead of
      ' reviving the old correction.
      CostPensionAnnuity1.Text = "0.00"
      CostPensionAnnuityCorr.Text = "0.00"
      CostPensionAnnuityDiff.Text = "0.00"
      CostPensionAnnuityCorr.Enabled = False
    End If

    If WagesFlag.Checked Then
      Wages1.Text = Wages.Text
      WagesCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      WagesDiff.Text = CStr(CDec(WagesCorr.Text) - CDec(Wages1.Text))
    Else
      Wages1.Text = "0.00"
      WagesCorr.Text = "0.00"
      WagesDiff.Text = "0.00"
      WagesCorr.Enabled = False
    End If

    If CommissionsFlag.Checked Then
      Commissions1.Text = Commissions.Text
      CommissionsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      CommissionsDiff.Text = CStr(CDec(CommissionsCorr.Text) - CDec(Commissions1.Text))
    Else
      Commissions1.Text = "0.00"
      CommissionsCorr.Text = "0.00"
      CommissionsDiff.Text = "0.00"
      CommissionsCorr.Enabled = False
    End If

    If AllowancesFlag.Checked Then
      Allowances1.Text = Allowances.Text
      AllowancesCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      AllowancesDiff.Text = CStr(CDec(AllowancesCorr.Text) - CDec(Allowances1.Text))
    Else
      Allowances1.Text = "0.00"
      AllowancesCorr.Text = "0.00"
      AllowancesDiff.Text = "0.00"
      AllowancesCorr.Enabled = False
    End If

    If TipsFlag.Checked Then
      Tips1.Text = Tips.Text
      TipsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      TipsDiff.Text = CStr(CDec(TipsCorr.Text) - CDec(Tips1.Text))
    Else
      Tips1.Text = "0.00"
      TipsCorr.Text = "0.00"
      TipsDiff.Text = "0.00"
      TipsCorr.Enabled = False
    End If

    If ReimbursedExpensesFlag.Checked Then
      ReimbursedExpenses1.Text = ReimbursedExpenses.Text
      ReimbursedExpensesCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      ReimbursedExpensesDiff.Text = CStr(CDec(ReimbursedExpensesCorr.Text) - CDec(ReimbursedExpenses1.Text))
    Else
      ReimbursedExpenses1.Text = "0.00"
      ReimbursedExpensesCorr.Text = "0.00"
      ReimbursedExpensesDiff.Text = "0.00"
      ReimbursedExpensesCorr.Enabled = False
    End If

    If TaxWithheldFlag.Checked Then
      TaxWithheld1.Text = TaxWithheld.Text
      TaxWithheldCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      TaxWithheldDiff.Text = CStr(CDec(TaxWithheldCorr.Text) - CDec(TaxWithheld1.Text))
    Else
      TaxWithheld1.Text = "0.00"
      TaxWithheldCorr.Text = "0.00"
      TaxWithheldDiff.Text = "0.00"
      TaxWithheldCorr.Enabled = False
    End If

    If RetirementFundFlag.Checked Then
      RetirementFund1.Text = RetirementFund.Text
      RetirementFundCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      RetirementFundDiff.Text = CStr(CDec(RetirementFundCorr.Text) - CDec(RetirementFund1.Text))
    Else
      RetirementFund1.Text = "0.00"
      RetirementFundCorr.Text = "0.00"
      RetirementFundDiff.Text = "0.00"
      RetirementFundCorr.Enabled = False
    End If

    If ContCODAPlansFlag.Checked Then
      ContCODAPlans1.Text = ContCODAPlans.Text
      ContCODAPlansCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      ContCODAPlansDiff.Text = CStr(CDec(ContCODAPlansCorr.Text) - CDec(ContCODAPlans1.Text))
    Else
      ContCODAPlans1.Text = "0.00"
      ContCODAPlansCorr.Text = "0.00"
      ContCODAPlansDiff.Text = "0.00"
      ContCODAPlansCorr.Enabled = False
    End If

    If SocSecWagesFlag.Checked Then
      SocSecWages1.Text = SocSecWages.Text
      SocSecWagesCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      SocSecWagesDiff.Text = CStr(CDec(SocSecWagesCorr.Text) - CDec(SocSecWages1.Text))
    Else
      SocSecWages1.Text = "0.00"
      SocSecWagesCorr.Text = "0.00"
      SocSecWagesDiff.Text = "0.00"
      SocSecWagesCorr.Enabled = False

    End If

    If SocSecTaxWithheldFlag.Checked Then
      SocSecTaxWithheld1.Text = SocSecTaxWithheld.Text
      SocSecTaxWithheldCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      SocSecTaxWithheldDiff.Text = CStr(CDec(SocSecTaxWithheldCorr.Text) - CDec(SocSecTaxWithheld1.Text))
    Else
      SocSecTaxWithheld1.Text = "0.00"
      SocSecTaxWithheldCorr.Text = "0.00"
      SocSecTaxWithheldDiff.Text = "0.00"
      SocSecTaxWithheldCorr.Enabled = False

    End If

    If MedWagesTipsFlag.Checked Then
      MedWagesTips1.Text = MedWagesTips.Text
      MedWagesTipsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      MedWagesTipsDiff.Text = CStr(CDec(MedWagesTipsCorr.Text) - CDec(MedWagesTips1.Text))
    Else
      MedWagesTips1.Text = "0.00"
      MedWagesTipsCorr.Text = "0.00"
      MedWagesTipsDiff.Text = "0.00"
      MedWagesTipsCorr.Enabled = False

    End If

    If MedTaxWithheldFlag.Checked Then
      MedTaxWithheld1.Text = MedTaxWithheld.Text
      MedTaxWithheldCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      MedTaxWithheldDiff.Text = CStr(CDec(MedTaxWithheldCorr.Text) - CDec(MedTaxWithheld1.Text))
    Else
      MedTaxWithheld1.Text = "0.00"
      MedTaxWithheldCorr.Text = "0.00"
      MedTaxWithheldDiff.Text = "0.00"
      MedTaxWithheldCorr.Enabled = False

    End If

    If SocSecTipsFlag.Checked Then
      SocSecTips1.Text = SocSecTips.Text
      SocSecTipsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      SocSecTipsDiff.Text = CStr(CDec(SocSecTipsCorr.Text) - CDec(SocSecTips1.Text))
    Else
      SocSecTips1.Text = "0.00"
      SocSecTipsCorr.Text = "0.00"
      SocSecTipsDiff.Text = "0.00"
      SocSecTipsCorr.Enabled = False

    End If

    If UncSocSecTaxTipsFlag.Checked Then
      UncSocSecTaxTips1.Text = UncSocSecTaxTips.Text
      UncSocSecTaxTipsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      UncSocSecTaxTipsDiff.Text = CStr(CDec(UncSocSecTaxTipsCorr.Text) - CDec(UncSocSecTaxTips1.Text))
    Else
      UncSocSecTaxTips1.Text = "0.00"
      UncSocSecTaxTipsCorr.Text = "0.00"
      UncSocSecTaxTipsDiff.Text = "0.00"
      UncSocSecTaxTipsCorr.Enabled = False

    End If

    If UncMedTaxTipsFlag.Checked Then
      UncMedTaxTips1.Text = UncMedTaxTips.Text
      UncMedTaxTipsCorr.Enabled = IIf(FilterF499R2W2ID = 0, True, False)
      UncMedTaxTipsDiff.Text = CStr(CDec(UncMedTaxTipsCorr.Text) - CDec(UncMedTaxTips1.Text))
    Else
      UncMedTaxTips1.Text = "0.00"
      UncMedTaxTipsCorr.Text = "0.00"
      UncMedTaxTipsDiff.Text = "0.00"
      UncMedTaxTipsCorr.Enabled = False

    End If

    ' Runs after all rows are refreshed, so the totals read the current row values.
    ComputeTotalWages()
  End Sub

  ''' <summary>
  ''' Replaces DSW2Print with a fresh dataset for copy CNum and renames its first table to
  ''' "tblF499R2cW2c". The print routines bind the report table by this name. It must run before
  ''' FilteredRecordToPrint or the AllW2 query fills DSW2Print.
  ''' </summary>
  Private Sub ModifyDataSetToPrint()
    DSW2Print = Create_tblF499R2W2cDS(CNum)
    DSW2Print.Tables(0).TableName = "tblF499R2cW2c"
  End Sub

  ''' <summary>
  ''' Loads entity information and binds it to the report table "tblEntityInfo". It binds
  ''' DSW2Print's first table to the report table of the same name, then prints one uncollated copy
  ''' with start and end page 0. Close and Dispose release the report before the hourglass is turned
  ''' off.
  ''' </summary>
  Private Sub PrintCopyEmployee()
    Dim rptW2 As ReportDocument = New rpt499R_2cW2cCopyBC
    Dim dsEntityInfo As DataSet

    cHourglass(True)

    dsEntityInfo = Create_tblEntityInfoDS()
    dsEntityInfo = PopulateDatasetRpt(dsEntityInfo, GenerateSQLStatement("tblEntityInfo"))

    rptW2.Database.Tables("tblEntityInfo").SetDataSource(dsEntityInfo.Tables(0))
    rptW2.Database.Tables(DSW2Print.Tables(0).TableName).SetDataSource(DSW2Print.Tables(0))

    rptW2.PrintToPrinter(1, False, 0, 0)

    rptW2.Close()
    rptW2.Dispose()

    cHourglass(False)

  End Sub

  ''' <summary>
  ''' Uses the same report template as PrintCopyEmployee; the output differs only because AllW2
  ''' fills DSW2Print with every row instead of one.
  ''' </summary>
  Private Sub PrintW2All()
    Dim rptW2 As ReportDocument = New rpt499R_2cW2cCopyBC
    Dim dsEntityInfo As DataSet

    cHourglass(True)

    dsEntityInfo = Create_tblEntityInfoDS()
    dsEntityInfo = PopulateDatasetRpt(dsEntityInfo, GenerateSQLStatement("tblEntityInfo"))

    rptW2.Database.Tables("tblEntityInfo").SetDataSource(dsEntityInfo.Tables(0))
    rptW2.Database.Tables(DSW2Print.Tables(0).TableName).SetDataSource(DSW2Print.Tables(0))

    rptW2.PrintToPrinter(1, False, 0, 0)

    rptW2.Close()
    rptW2.Dispose()

    cHourglass(False)

  End Sub

  ''' <summary>
  ''' Same binding and print steps as PrintCopyEmployee, using the rpt499R_2cW2cCopyD template.
  ''' </summary>
  Private Sub PrintCopyEmployer()
    'Copied
    'Copied
    Dim rptW2 As ReportDocument = New rpt499R_2cW2cCopyD
    Dim dsEntityInfo As DataSet

    cHourglass(True)

    dsEntityInfo = Create_tblEntityInfoDS()
    dsEntityInfo = PopulateDatasetRpt(dsEntityInfo, GenerateSQLStatement("tblEntityInfo"))

    rptW2.Database.Tables("tblEntityInfo").SetDataSource(dsEntityInfo.Tables(0))
    rptW2.Database.Tables(DSW2Print.Tables(0).TableName).SetDataSource(DSW2Print.Tables(0))

    rptW2.PrintToPrinter(1, False, 0, 0)

    rptW2.Close()
    rptW2.Dispose()

    cHourglass(False)

  End Sub

  ''' <summary>
  ''' Same binding and print steps, using the rpt499R_2cW2cOriginal template.
  ''' </summary>
  Private Sub PrintCopySocSec()
    Dim rptW2 As ReportDocument = New rpt499R_2cW2cOriginal
    Dim dsEntityInfo As DataSet

    cHourglass(True)

    dsEntityInfo = Create_tblEntityInfoDS()
    dsEntityInfo = PopulateDatasetRpt(dsEntityInfo, GenerateSQLStatement("tblEntityInfo"))

    rptW2.Database.Tables("tblEntityInfo").SetDataSource(dsEntityInfo.Tables(0))
    rptW2.Database.Tables(DSW2Print.Tables(0).TableName).SetDataSource(DSW2Print.Tables(0))

    rptW2.PrintToPrinter(1, False, 0, 0)

    rptW2.Close()
    rptW2.Dispose()

    cHourglass(False)

  End Sub


  ''' <summary>
  ''' Same binding and print steps, using the rpt499R_2cW2cCopyA template.
  ''' </summary>
  Private Sub PrintCopyDH()
    Dim rptW2 As ReportDocument = New rpt499R_2cW2cCopyA
    Dim dsEntityInfo As DataSet

    cHourglass(True)

    dsEntityInfo = Create_tblEntityInfoDS()
    dsEntityInfo = PopulateDatasetRpt(dsEntityInfo, GenerateSQLStatement("tblEntityInfo"))

    rptW2.Database.Tables("tblEntityInfo").SetDataSource(dsEntityInfo.Tables(0))
    rptW2.Database.Tables(DSW2Print.Tables(0).TableName).SetDataSource(DSW2Print.Tables(0))

    rptW2.PrintToPrinter(1, False, 0, 0)

    rptW2.Close()
    rptW2.Dispose()

    cHourglass(False)

  End Sub


  ''' <summary>
  ''' The filter column and its value both depend on CNum. With CNum "1" and F499R2cW2cID.Text "57",
  ''' the filter is "F499R2cW2cID=57" against table "tblF499R2cW2c1". Any other CNum filters
  ''' F499R2cW2cIDCorr by F499R2cW2cIDCorr.Text. CLng throws if the chosen text is empty or not
  ''' numeric.
  ''' </summary>
  Public Sub FilteredRecordToPrint()
    Dim strWhere As String

    ' IIf evaluates both branches, so both ID textboxes are read whichever one is used.
    strWhere = IIf(CNum = "1", "F499R2cW2cID", "F496M1bZ3dASWdcg") & "=" & CLng(IIf(CNum = "1", F499R2cW2cID.Text, F499R2cW2cIDCorr.Text))
    DSW2Print = PopulateDatasetRpt(DSW2Print, GenerateSQLStatement("tblF499R2cW2c" & CStr(CNum), strWhere))
  End Sub

  Private Sub Menu_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Cerrar.Click
    Close()
  End Sub

  Private Sub Menu_Deshacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Deshacer.Click
    ' This brings back the current row as it was read or last saved.
    UndoCurrentEdit(BindingContext(AmendedDS, FormTable))
  End Sub

  Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Calculadora.Click
    OpenCalculator()
  End Sub

#End Region

#Region "Buttons"


  ''' <summary>
  ''' A failed validation stops here with nothing committed. EndCurrentEdit pushes pending bound
  ''' edits into AmendedDS before HasChanges is checked; without it, a value still being edited
  ''' would not count as a change.
  ''' </summary>
  Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
    'Validate information entered by the user
    If ValidateInformation() = False Then
      Exit Sub
    Else
      'Close record AmendedDS
      BindingContext(AmendedDS, FormTable).EndCurrentEdit()
    End If

    'Check whether changes need to be saved or not
    If AmendedDS.HasChanges = False Then
      ' Style 4 shows Yes and No buttons; any answer other than Yes cancels the save and leaves
      ' the form open.
      If MsgBox(GetTextLanguage("You have not made any changes. Are you sure you want to save?", "Usted no ha hecho nigun cambio. ¿Está seguro que desea almacenar?"), 4, GetTextLanguage("Warning", "Aviso al Usuario")) <> MsgBoxResult.Yes Then
        Exit Sub
      End If
    Else
      If MsgBox(GetTextLanguage("Save this W2 correction?", "¿Desea Almacenar esta correción de W2?"), 4, GetTextLanguage("Warning", "Aviso al Usuario")) <> MsgBoxResult.Yes Then
        Exit Sub
      End If
    End If

    ' The form closes only after SaveChanges returns.
    SaveChanges()


    'Close Form
    Close()

  End Sub

  Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
    ' Style 1 shows OK and Cancel; only OK closes the form.
    If MsgBox(GetTextLanguage("Are you sure you want to cancel?", "¿Está seguro que desea cancelar?"), 1, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Ok Then
      Close()
    End If
  End Sub

  Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
    Close()
  End Sub

  ''' <summary>
  ''' Each print handler follows the same order: validate, save, rebuild the print dataset, load the
  ''' data, print. Saving first lets the report query read the values just stored.
  ''' </summary>
  Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    FilteredRecordToPrint()

    PrintCopyEmployee()

  End Sub

  ''' <summary>
  ''' Behaves exactly like cmdPrint_Click and prints the same employee copy.
  ''' </summary>
  Private Sub SpecificW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecificW2.Click

    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    FilteredRecordToPrint()

    PrintCopyEmployee()

  End Sub

  Private Sub AllW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllW2.Click
    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    ' No filter is passed, so every row of the CNum copy table is loaded for printing.
    DSW2Print = PopulateDatasetRpt(DSW2Print, GenerateSQLStatement("tblF499R2cW2c" & CStr(CNum)))


    PrintW2All()
  End Sub

  ''' <summary>
  ''' Prints only the current record, using the CopyD template.
  ''' </summary>
  Private Sub EmpCopyW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpCopyW2.Click
    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    FilteredRecordToPrint()


    PrintCopyEmployer()
  End Sub

  ''' <summary>
  ''' Prints only the current record, using the Original template.
  ''' </summary>
  Private Sub SocSecCopyW2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SocSecCopyW2.Click
    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    FilteredRecordToPrint()

    PrintCopySocSec()
  End Sub

  ''' <summary>
  ''' Prints only the current record, using the CopyA template.
  ''' </summary>
  Private Sub DHCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DHCopy.Click
    'Validate information entered by the user
    If ValidateInformation() = False Then Exit Sub

    SaveChanges()
    ModifyDataSetToPrint()
    FilteredRecordToPrint()


    PrintCopyDH()
  End Sub

#End Region

#Region "Control Events"


  ''' <summary>
  ''' Wired only to ReasonsChange.Leave, so the text becomes uppercase when focus leaves the box,
  ''' not while typing.
  ''' </summary>
  Private Sub UpperCaseText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReasonsChange.Leave
    'Purpose: This control will convert any text entered to
    '         uppercase.
    Dim txtBox As System.Windows.Forms.TextBox

    'Assign the textbox object
    txtBox = CType(sender, System.Windows.Forms.TextBox)

    'Convert current value to uppercase
    txtBox.Text = UCase(txtBox.Text)
  End Sub

  ''' <summary>
  ''' Shared by all sixteen Corr boxes. After ValidateCurrency runs, every row is recomputed and all
  ''' fields are reformatted, not just the sender's row.
  ''' </summary>
  Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CostPensionAnnuityCorr.Validating, WagesCorr.Validating, CommissionsCorr.Validating, AllowancesCorr.Validating, TipsCorr.Validating, ReimbursedExpensesCorr.Validating, TaxWithheldCorr.Validating, RetirementFundCorr.Validating, ContCODAPlansCorr.Validating, SocSecWagesCorr.Validating, SocSecTaxWithheldCorr.Validating, MedWagesTipsCorr.Validating, MedTaxWithheldCorr.Validating, SocSecTipsCorr.Validating, UncSocSecTaxTipsCorr.Validating, UncMedTaxTipsCorr.Validating

    ValidateCurrency(sender, e)

    ComputeAmounts()
    FormatFields()
  End Sub

  Private Sub CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UncSocSecTaxTipsFlag.CheckedChanged, UncMedTaxTipsFlag.CheckedChanged, SocSecTipsFlag.CheckedChanged, MedTaxWithheldFlag.CheckedChanged, MedWagesTipsFlag.CheckedChanged, SocSecTaxWithheldFlag.CheckedChanged, SocSecWagesFlag.CheckedChanged, ContCODAPlansFlag.CheckedChanged, RetirementFundFlag.CheckedChanged, TaxWithheldFlag.CheckedChanged, ReimbursedExpensesFlag.CheckedChanged, TipsFlag.CheckedChanged, AllowancesFlag.CheckedChanged, CommissionsFlag.CheckedChanged, WagesFlag.CheckedChanged, CostPensionAnnuityFlag.CheckedChanged, NameIncorrFlag.CheckedChanged, SocSecIncorrFlag.CheckedChanged
    ' Flag changes made while FormLoad is True skip the recomputation, so loading saved values
    ' does not trigger ComputeAmounts.
    If FormLoad = False Then
      ComputeAmounts()
      FormatFields()
    End If
  End Sub

  ''' <summary>
  ''' Accepts digits and backspace (Chr(8)); e.Handled = True drops every other key before it
  ''' reaches the box.
  ''' </summary>
  Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocialSecurityNoCorr.KeyPress, SpouseSocSecNo.KeyPress, ZipCodeCorr.KeyPress, ZipCodeExtCorr.KeyPress
    If IsNumeric(e.KeyChar) Then
      e.Handled = False
    ElseIf e.KeyChar = Chr(8) Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub

  ''' <summary>
  ''' Rejects digit keys only; letters, spaces and punctuation are passed through.
  ''' </summary>
  Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CityCorr.KeyPress, StateCorr.KeyPress
    If Not IsNumeric(e.KeyChar) Then
      e.Handled = False
    ElseIf e.KeyChar = Chr(8) Then
      e.Handled = False
    Else
      e.Handled = True
    End If
  End Sub

  Private Sub lkbDate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbDate.LinkClicked
    'Copied
    If FilterF499R2W2ID = 0 Then
      ' The calendar opens only when FilterF499R2W2ID is 0, the same rule that enables the Corr
      ' boxes. Its bounds are the last and first day of PayYear, built from strings.
      Dim frmCalendarDates As New frmCalendar(CDate("12/31/" & PayYear), CDate("1/1/" & PayYear))

      frmCalendarDates.ShowDialog()

      If frmCalendarDates.DialogResult = Windows.Forms.DialogResult.OK Then
        ' CalendarDay is copied only when the dialog returns OK; cancelling leaves the date
        ' unchanged.
        OperationCloseDateCorrTMP.Text = CalendarDay
      End If
      ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
      ' explicitly.
      frmCalendarDates.Dispose()

    End If
  End Sub

#End Region


End Class
