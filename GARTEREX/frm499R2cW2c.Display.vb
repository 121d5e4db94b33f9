' Turns the monetary text boxes of a 499R-2c/W-2cPR corrected withholding statement into
' two-decimal amounts, puts English captions on the form, and recomputes the total-wages row.
' Amounts are shown in three parallel sets of boxes: as originally reported, the Corr boxes for
' corrected values, and the Diff boxes for the difference. ComputeTotalWages reads the Text of the
' wage, commission, allowance and tip boxes in both columns. It then writes the original total,
' the corrected total and their difference back as formatted text, so the boxes it reads must
' already hold numbers that CDec can parse. FormatFields and ComputeTotalWages work only through
' the controls' Text, with no stored numeric state.
Option Strict Off
Option Explicit On

Imports ADODB
Imports System.IO.Path

Partial Public Class frm499R2cW2c
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reformats every amount box in place by converting its text with CDec and writing it back
    ''' through FormatNumber with two decimals and a leading zero. Text that CDec cannot convert
    ''' raises an exception, which stops the method with the earlier boxes already reformatted.
    ''' </summary>
    Private Sub FormatFields()
        ' The fourth FormatNumber argument is True for the original and corrected columns, so
        ' negatives appear in parentheses there. For example, -12.5 becomes (12.50).
        CostPensionAnnuity.Text = FormatNumber(CDec(CostPensionAnnuity.Text), 2, TriState.True, TriState.True)
        Wages.Text = FormatNumber(CDec(Wages.Text), 2, TriState.True, TriState.True)
        Commissions.Text = FormatNumber(CDec(Commissions.Text), 2, TriState.True, TriState.True)
        Allowances.Text = FormatNumber(CDec(Allowances.Text), 2, TriState.True, TriState.True)
        Tips.Text = FormatNumber(CDec(Tips.Text), 2, TriState.True, TriState.True)
        TotalWages.Text = FormatNumber(CDec(TotalWages.Text), 2, TriState.True, TriState.True)

        ReimbursedExpenses.Text = FormatNumber(CDec(ReimbursedExpenses.Text), 2, TriState.True, TriState.True)

        TaxWithheld.Text = FormatNumber(CDec(TaxWithheld.Text), 2, TriState.True, TriState.True)
        RetirementFund.Text = FormatNumber(CDec(RetirementFund.Text), 2, TriState.True, TriState.True)
        ContCODAPlans.Text = FormatNumber(CDec(ContCODAPlans.Text), 2, TriState.True, TriState.True)
        SocSecWages.Text = FormatNumber(CDec(SocSecWages.Text), 2, TriState.True, TriState.True)
        SocSecTaxWithheld.Text = FormatNumber(CDec(SocSecTaxWithheld.Text), 2, TriState.True, TriState.True)
        MedWagesTips.Text = FormatNumber(CDec(MedWagesTips.Text), 2, TriState.True, TriState.True)
        MedTaxWithheld.Text = FormatNumber(CDec(MedTaxWithheld.Text), 2, TriState.True, TriState.True)
        SocSecTips.Text = FormatNumber(CDec(SocSecTips.Text), 2, TriState.True, TriState.True)
        UncSocSecTaxTips.Text = FormatNumber(CDec(UncSocSecTaxTips.Text), 2, TriState.True, TriState.True)
        UncMedTaxTips.Text = FormatNumber(CDec(UncMedTaxTips.Text), 2, TriState.True, TriState.True)

        ' The corrected column uses the same rules as the original column, so matching lines look
        ' alike side by side.
        CostPensionAnnuityCorr.Text = FormatNumber(CDec(CostPensionAnnuityCorr.Text), 2, TriState.True, TriState.True)
        WagesCorr.Text = FormatNumber(CDec(WagesCorr.Text), 2, TriState.True, TriState.True)
        CommissionsCorr.Text = FormatNumber(CDec(CommissionsCorr.Text), 2, TriState.True, TriState.True)
        AllowancesCorr.Text = FormatNumber(CDec(AllowancesCorr.Text), 2, TriState.True, TriState.True)
        TipsCorr.Text = FormatNumber(CDec(TipsCorr.Text), 2, TriState.True, TriState.True)
        TotalWagesCorr.Text = FormatNumber(CDec(TotalWagesCorr.Text), 2, TriState.True, TriState.True)

        ReimbursedExpensesCorr.Text = FormatNumber(CDec(ReimbursedExpensesCorr.Text), 2, TriState.True, TriState.True)

        TaxWithheldCorr.Text = FormatNumber(CDec(TaxWithheldCorr.Text), 2, TriState.True, TriState.True)
        RetirementFundCorr.Text = FormatNumber(CDec(RetirementFundCorr.Text), 2, TriState.True, TriState.True)
        ContCODAPlansCorr.Text = FormatNumber(CDec(ContCODAPlansCorr.Text), 2, TriState.True, TriState.True)
        SocSecWagesCorr.Text = FormatNumber(CDec(SocSecWagesCorr.Text), 2, TriState.True, TriState.True)
        SocSecTaxWithheldCorr.Text = FormatNumber(CDec(SocSecTaxWithheldCorr.Text), 2, TriState.True, TriState.True)
        MedWagesTipsCorr.Text = FormatNumber(CDec(MedWagesTipsCorr.Text), 2, TriState.True, TriState.True)
        MedTaxWithheldCorr.Text = FormatNumber(CDec(MedTaxWithheldCorr.Text), 2, TriState.True, TriState.True)
        SocSecTipsCorr.Text = FormatNumber(CDec(SocSecTipsCorr.Text), 2, TriState.True, TriState.True)
        UncSocSecTaxTipsCorr.Text = FormatNumber(CDec(UncSocSecTaxTipsCorr.Text), 2, TriState.True, TriState.True)
        UncMedTaxTipsCorr.Text = FormatNumber(CDec(UncMedTaxTipsCorr.Text), 2, TriState.True, TriState.True)

        ' In the difference column the parentheses flag is False, so a decrease shows with a minus
        ' sign; -12.5 becomes -12.50 here.
        CostPensionAnnuityDiff.Text = FormatNumber(CDec(CostPensionAnnuityDiff.Text), 2, TriState.True, TriState.False)
        WagesDiff.Text = FormatNumber(CDec(WagesDiff.Text), 2, TriState.True, TriState.False)
        CommissionsDiff.Text = FormatNumber(CDec(CommissionsDiff.Text), 2, TriState.True, TriState.False)
        AllowancesDiff.Text = FormatNumber(CDec(AllowancesDiff.Text), 2, TriState.True, TriState.False)
        TipsDiff.Text = FormatNumber(CDec(TipsDiff.Text), 2, TriState.True, TriState.False)
        TotalWagesDiff.Text = FormatNumber(CDec(TotalWagesDiff.Text), 2, TriState.True, TriState.False)

        ReimbursedExpensesDiff.Text = FormatNumber(CDec(ReimbursedExpensesDiff.Text), 2, TriState.True, TriState.False)

        TaxWithheldDiff.Text = FormatNumber(CDec(TaxWithheldDiff.Text), 2, TriState.True, TriState.False)
        RetirementFundDiff.Text = FormatNumber(CDec(RetirementFundDiff.Text), 2, TriState.True, TriState.False)
        ContCODAPlansDiff.Text = FormatNumber(CDec(ContCODAPlansDiff.Text), 2, TriState.True, TriState.False)
        SocSecWagesDiff.Text = FormatNumber(CDec(SocSecWagesDiff.Text), 2, TriState.True, TriState.False)
        SocSecTaxWithheldDiff.Text = FormatNumber(CDec(SocSecTaxWithheldDiff.Text), 2, TriState.True, TriState.False)
        MedWagesTipsDiff.Text = FormatNumber(CDec(MedWagesTipsDiff.Text), 2, TriState.True, TriState.False)
        MedTaxWithheldDiff.Text = FormatNumber(CDec(MedTaxWithheldDiff.Text), 2, TriState.True, TriState.False)
        SocSecTipsDiff.Text = FormatNumber(CDec(SocSecTipsDiff.Text), 2, TriState.True, TriState.False)
        UncSocSecTaxTipsDiff.Text = FormatNumber(CDec(UncSocSecTaxTipsDiff.Text), 2, TriState.True, TriState.False)
        UncMedTaxTipsDiff.Text = FormatNumber(CDec(UncMedTaxTipsDiff.Text), 2, TriState.True, TriState.False)
    End Sub
    ''' <summary>
    ''' Replaces every visible caption, button, menu and print-option label with English text.
    ''' </summary>
    Private Sub SetFormLanguage()
        ' Captions change only when the application language equals EngLang. For any other
        ' language the form keeps the captions it was given elsewhere.
        If AppInfo.Language = EngLang Then
            Me.Text = "Form 499R-2c/W-2cPR CORRECTED WITHHOLDING STATEMENT"
            lblTitle1.Text = "Form 499R-2c/W-2cPR CORRECTED WITHHOLDING STATEMENT"
            lblYear.Text = "1a. Year Being Corrected"
            lkbDate.Text = "1b. Operations Ceasing Date"

            lblEmployeeID.Text = "2a. Employee's Social Security No."
            lblSpouse.Text = "2b. Spouse Social Security No."
            lblEmployerID.Text = "3. Employer's Identification No. (EIN)"
            lblName.Text = "1.  Name"
            lblInitial.Text = "Initial"
            lblLastName.Text = "Surname(s)"
            lblPostalAddress.Text = "Postal Address"
            lblMunicipality.Text = "Municipality"
            lblState.Text = "Country"
            lblZipCode.Text = "Zip Code"

            lblCompanyName.Text = "5a. Employer's Name and Mailing Address"
            lblCompanyCity.Text = "Municipality"
            lblCompanyState.Text = "State"
            lblCompanyZipCode.Text = "Zip Code"
            lblCompanyTelephone.Text = "5b. Telephone Number"

            lblTitle2.Text = "Complete line 6a or 6b only if the original information reported was incorrect. Enter the incorrect Social Security No. and name."
            lblSocSecIncorr.Text = "6a. Incorrect Social Security No."
            lblIncorrEmployeeName.Text = "6b. Employee's Incorrect Name"

            lblTitle3.Text = "Line"
            lblTitle4.Text = "a) As Originally Reported"
            lblTitle5.Text = "b) Correct Information"
            lblTitle6.Text = "c) Increase (Decrease) (Difference between a and b)"

            lblLine7.Text = "7. Cost of Pension or Annuity"
            lblLine8.Text = "8. Wages"
            lblLine9.Text = "9. Commissions"
            lblLine10.Text = "10. Allowances"
            lblLine11.Text = "11. Tips"

            lblLine13.Text = "13. Reimbursed Expenses"

            lblLine14.Text = "14. Tax Withheld"
            lblLine15.Text = "15. Retirement Fund"
            lblLine16a.Text = "16. Contributions to"
            lblLine16b.Text = "CODA PLANS"
            lblLine17.Text = "17. Social Security Wages"
            lblLine18.Text = "18. Social Security Tax Withheld"
            lblLine19a.Text = "19. Medicare Wages"
            lblLine19b.Text = "and Tips"
            lblLine20.Text = "20. Medicare Tax Withheld"
            lblLine21.Text = "21. Social Security Tips"
            lblLine22a.Text = "22. Uncollected Social"
            lblLine22b.Text = "Security Tax on Tips"
            lblLine23a.Text = "23. Uncollected Medicare"
            lblLine23b.Text = "Tax on Tips"

            lblReasons.Text = "Reasons for the change:"

            lblControlNumber.Text = "Control Number"
            lblOriginalNumControl.Text = "Control number of original withholding statement"

            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
            cmdPrint.Text = "Print"
            cmdClose.Text = "Close"

            Menu_Archivo.Text = "File"
            Menu_Cerrar.Text = "Close"
            Menu_Imprimir.Text = "Print"
            Menu_Utilidades.Text = "Utilities"
            Menu_Deshacer.Text = "Undo"
            Menu_Calculadora.Text = "Calculator"

            ' The ampersands mark the access-key letter of each print option.
            SpecificW2.Text = "Copy for &Employee"
            AllW2.Text = "&All 499R-2/W-2PR"
            EmpCopyW2.Text = "Copy for &Employer"
            SocSecCopyW2.Text = "&Copy for Social Security Administration"
            DHCopy.Text = "Copy for the &Department of Treasury"
        End If
    End Sub

    Private Sub ComputeTotalWages()

        Dim nTemp As Decimal
        ' The original total is always the plain sum of the four original boxes, whatever the
        ' flags say.
        TotalWages.Text = FormatNumber(CDec(Wages.Text) + CDec(Commissions.Text) + CDec(Allowances.Text) + CDec(Tips.Text), 2, TriState.True, TriState.True)

        ' A corrected total exists only if at least one of the four lines is flagged. Each
        ' unflagged line adds its original value. For example, take Wages 1000, Commissions 200,
        ' Allowances 0 and Tips 50, with only Wages flagged and WagesCorr 1100. The corrected
        ' total is then 1100+200+0+50 = 1,350.00.
        If WagesFlag.Checked = True Or CommissionsFlag.Checked = True Or AllowancesFlag.Checked = True Or TipsFlag.Checked = True Then
            If WagesFlag.Checked = True Then
                nTemp = nTemp + CDec(WagesCorr.Text)
            Else
                nTemp = nTemp + CDec(Wages.Text)
            End If

            If CommissionsFlag.Checked = True Then
                nTemp = nTemp + CDec(CommissionsCorr.Text)
            Else
                nTemp = nTemp + CDec(Commissions.Text)
            End If

            If AllowancesFlag.Checked = True Then
                nTemp = nTemp + CDec(AllowancesCorr.Text)
            Else
                nTemp = nTemp + CDec(Allowances.Text)
            End If

            If TipsFlag.Checked = True Then
                nTemp = nTemp + CDec(TipsCorr.Text)
            Else
                nTemp = nTemp + CDec(Tips.Text)
            End If

            ' TotalWages1 holds the base that the difference is measured from. Here it is the
            ' freshly computed original total, 1,250.00 in the example.
            TotalWages1.Text = TotalWages.Text
        Else
            ' With no line flagged, the corrected total and its base are both zero, so the
            ' difference shows 0.00 rather than minus the original total.
            nTemp = 0
            TotalWages1.Text = "0.00"
        End If

        ' The corrected total goes through the same two-decimal formatting as the other corrected
        ' amounts.
        TotalWagesCorr.Text = FormatNumber(nTemp, 2, TriState.True, TriState.True)
        ' The difference is reread from the two formatted boxes, corrected minus base. In the
        ' example this is 1,350.00 - 1,250.00 = 100.00. Unlike FormatFields, this call passes True
        ' for parentheses, so a decrease of 100 appears here as (100.00).
        TotalWagesDiff.Text = FormatNumber(CDec(TotalWagesCorr.Text) - CDec(TotalWages1.Text), 2, TriState.True, TriState.True)

    End Sub

End Class
