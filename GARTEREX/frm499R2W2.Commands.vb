' Event handlers and helpers for a Windows Forms screen that browses, adds and prints 499R-2/W-2PR
' withholding records. Records come from the view DV through BindingContext(DV). Navigation and
' save handlers validate first, then call SaveChanges, move the position, and refresh the screen
' in a fixed order: unbound controls, position display, total wages, number formatting, then
' read-only state. Printing reads the shared dataset DS or the single-record dataset SpecW2Rec.
' Each print path pairs that data with a freshly loaded tblEntityInfo table, bound by name into
' the report's two tables.
Imports System.ComponentModel

Partial Public Class frm499R2W2
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Rewrites every currency box as a number with two decimals, a leading zero and parentheses
    ''' for negatives. In en-US, "1234.5" becomes "1,234.50" and "-3" becomes "(3.00)". CDec throws
    ''' on empty or non-numeric text, so each box must already hold a number.
    ''' </summary>
    Private Sub FormatFields()
        With Me
            .CostPensionAnnuity.Text = FormatNumber(CDec(.CostPensionAnnuity.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .Wages.Text = FormatNumber(CDec(.Wages.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .Commissions.Text = FormatNumber(CDec(.Commissions.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .Allowances.Text = FormatNumber(CDec(.Allowances.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .Tips.Text = FormatNumber(CDec(.Tips.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .TotalWages.Text = FormatNumber(CDec(.TotalWages.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .ReimbursedExpenses.Text = FormatNumber(CDec(.ReimbursedExpenses.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .TaxWithheld.Text = FormatNumber(CDec(.TaxWithheld.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .RetirementFund.Text = FormatNumber(CDec(.RetirementFund.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .ContCODAPlans.Text = FormatNumber(CDec(.ContCODAPlans.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .SocSecWages.Text = FormatNumber(CDec(.SocSecWages.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .SocSecTaxWithheld.Text = FormatNumber(CDec(.SocSecTaxWithheld.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .MedWagesTips.Text = FormatNumber(CDec(.MedWagesTips.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .MedTaxWithheld.Text = FormatNumber(CDec(.MedTaxWithheld.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .SocSecTips.Text = FormatNumber(CDec(.SocSecTips.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .UncSocSecTaxTips.Text = FormatNumber(CDec(.UncSocSecTaxTips.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
            .UncMedTaxTips.Text = FormatNumber(CDec(.UncMedTaxTips.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        End With
    End Sub

    ''' <summary>
    ''' Only the English setting is handled here; under any other language the captions keep the
    ''' text they already had.
    ''' </summary>
    Private Sub SetFormLanguage()
        If AppInfo.Language = EngLang Then
            With Me
                .Text = "Form 499R-2/W-2PR WITHHOLDING STATEMENT"
                .lblTitle1.Text = "EMPLOYEE'S   INFORMATION"
                .lblName.Text = "1.  Name"
                .lblInitial.Text = "Initial"
                .lblLastName.Text = "Surname(s)"
                .lblAddress.Text = "Postal Address"
                .lblMunicipality.Text = "Municipality"
                .lblState.Text = "Country"
                .lblZipCode.Text = "Zip Code"
                .lblSSN1.Text = "3. Social Security No."
                .lblStatus.Text = "4. Civil Status"
                .rb1.Text = "Single"
                .rb2.Text = "Married"
                .lblSSN2.Text = "5. Spouse's Soc. Sec. No."
                .lblCostPen.Text = "7. Cost of Pension or Annuity"
                .lblControlNumber.Text = "Control Number"
                .lblTitle2.Text = "DEPARTMENT OF THE TREASURY INFORMATION"
                .lblWages.Text = "8. Wages"
                .lblComm.Text = "9. Commissions"
                .lblAllowances.Text = "10. Allowances"
                .lblTips.Text = "11. Tips"
                .lblReimb1.Text = "13. Reimbursed"
                .lblReimb2.Text = "Expenses"
                .lblTaxWith.Text = "14. Tax Withheld"
                .lblRetire.Text = "15. Retirement Fund"
                .lblCODA1.Text = "16. Contributions to"
                .lblCODA2.Text = "CODA PLANS"
                .lblTitle3.Text = "SOCIAL SECURITY INFORMATION"
                .lblSocWages1.Text = "17. Social Security"
                .lblSocWages2.Text = "Wages"
                .lblSocTaxWith1.Text = "18. Social Security"
                .lblSocTaxWith2.Text = "Tax Withheld"
                .lblMedWages1.Text = "19. Medicare Wages"
                .lblMedWages2.Text = "and Tips"
                .lblMedTax1.Text = "20. Medicare"
                .lblMedTax2.Text = "Tax Withheld"
                .lblSocTips1.Text = "21. Social Security"
                .lblSocTips2.Text = "Tips"
                .lblUncSoc1.Text = "22. Uncollected Social"
                .lblUncSoc2.Text = "Security Tax on Tips"
                .lblUncMed1.Text = "23. Uncollected Medicare"
                .lblUncMed2.Text = "Tax on Tips"
                .Menu_Archivo.Text = "File"
                .Archivo_Aniadir.Text = "Add"
                .Archivo_Eliminar.Text = "Delete"
                .Menu_Cerrar.Text = "Close"
                .Menu_Imprimir.Text = "Print"
                .Menu_Utilidades.Text = "Utilities"
                .Menu_Deshacer.Text = "Undo"
                .Menu_Calculadora.Text = "Calculator"
                .SpecificW2.Text = "Specific"
                .AllW2.Text = "All 499R-2/WPR"
                .CopyEmpl.Text = "Copy for Employer"
                .CopySocSec.Text = "Copy for Social Security Administration"
                .Menu_SaltarA.Text = "Go To..."
                .PrintW2.Text = "Form  499R-2/W-2PR"
            End With
        End If
    End Sub

    ''' <summary>
    ''' Prints every record in DS as one run. Unlike the viewer path, it skips validation and
    ''' saving, so callers do that first, as AllW2_Click does.
    ''' </summary>
    Private Sub PrintW2All()
        Dim rpt As New rptW_2BC
        Dim DSTmp As DataSet

        DSTmp = Create_tblEntityInfoDS()
        ' The employer details come from tblEntityInfo with no filter, so the report gets the
        ' whole table.
        DSTmp = PopulateDatasetRpt(DSTmp, GenerateSQLStatement("tblEntityInfo", Nothing))
        rpt.Database.Tables("tblEntityInfo").SetDataSource(DSTmp.Tables(0))
        rpt.Database.Tables(FormTable).SetDataSource(DS.Tables(0))
        ' Sends one uncollated copy to the default printer; a start and end page of 0 print every
        ' page.
        rpt.PrintToPrinter(1, False, 0, 0)
        rpt.Close()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Reads SpecW2Rec, so FilteredRecordToPrint must have filled it for the wanted record before
    ''' this runs.
    ''' </summary>
    Private Sub PrintCopyEmployer()
        Dim rpt As New rptW_2D
        Dim DSTmp As DataSet

        DSTmp = Create_tblEntityInfoDS()
        DSTmp = PopulateDatasetRpt(DSTmp, GenerateSQLStatement("tblEntityInfo", Nothing))
        rpt.Database.Tables("tblEntityInfo").SetDataSource(DSTmp.Tables(0))
        rpt.Database.Tables(FormTable).SetDataSource(SpecW2Rec.Tables(0))
        rpt.PrintToPrinter(1, False, 0, 0)
        rpt.Close()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Has the same flow as PrintCopyEmployer but uses a different report class on the same
    ''' single-record dataset.
    ''' </summary>
    Private Sub PrintCopySocSec()
        Dim rpt As New rptW_2A
        Dim DSTmp As DataSet

        DSTmp = Create_tblEntityInfoDS()
        DSTmp = PopulateDatasetRpt(DSTmp, GenerateSQLStatement("tblEntityInfo", Nothing))
        rpt.Database.Tables("tblEntityInfo").SetDataSource(DSTmp.Tables(0))
        rpt.Database.Tables(FormTable).SetDataSource(SpecW2Rec.Tables(0))
        rpt.PrintToPrinter(1, False, 0, 0)
        rpt.Close()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Loads only the record shown on screen into SpecW2Rec, for the single-copy print routines.
    ''' </summary>
    Private Sub FilteredRecordToPrint()
        Dim WhereClause As String

        ' Passing the ID through CLng then CStr turns the box text into a plain integer literal.
        ' For example, ID 42 gives "<PrimaryKey>=42". Text that is not numeric throws here, before
        ' any query is built.
        WhereClause = PrimaryKey & "=" & CStr(CLng(F499R2W2ID.Text))
        SpecW2Rec = Create_tblF499R2W2DS()
        SpecW2Rec = PopulateDatasetRpt(SpecW2Rec, GenerateSQLStatement(FormTable, WhereClause))
    End Sub

    ''' <summary>
    ''' Returns True when the first table of the dataset has no rows. The print menu handlers use it
    ''' to refuse printing an empty form.
    ''' </summary>
    Private Function TableEmpty(ByVal dataset As DataSet) As Boolean
        Dim Amount As Integer

        Amount = dataset.Tables(0).Rows.Count
        If Amount >= 1 Then
            Return False
        Else
            Return True
        End If
    End Function

	''' <summary>
	''' CShort raises an overflow once the row count passes 32767.
	''' </summary>
	Private Function RecAmount(ByVal dataset As DataSet) As Short
		Dim Amount As Integer

		Amount = dataset.Tables(0).Rows.Count
		Return CShort(Amount)
	End Function

    ''' <summary>
    ''' Validates and saves the current record, then shows the chosen report in a viewer window
    ''' inside the main form. Type 1 and 2 pick the report class; any other value leaves the
    ''' viewer's report unset.
    ''' </summary>
    Private Function OpenReport(ByVal Type As Byte)
        Dim rptViewer As frmReportViewer
        Dim DSTmp As DataSet

        If ValidateInformation() Then
            SaveChanges()
            rptViewer = New frmReportViewer
            DSTmp = Create_tblEntityInfoDS()
            DSTmp = PopulateDatasetRpt(DSTmp, GenerateSQLStatement("tblEntityInfo", Nothing))
            Select Case Type
                Case CByte("1")
                    rptViewer.rpt = New rptW_2D
                Case CByte("2")
                    rptViewer.rpt = New rptW_2Orig
            End Select
            rptViewer.MdiParent = frmMain
            ' The viewer gets copies, because a DataTable can belong to only one DataSet. Adding
            ' the entity table itself would fail while it still sits in DSTmp.
            rptViewer.DSW2Print = DS.Copy
            rptViewer.DSW2Print.Tables.Add(DSTmp.Tables("tblEntityInfo").Copy)
            rptViewer.CurForm = Me
            cHourglass(True)
            rptViewer.Show()
            cHourglass(False)
        End If
    End Function

    ''' <summary>
    ''' Asks for a 1-based record number and jumps to it after saving the current record.
    ''' </summary>
    Private Sub GoToRecord()
        Dim findrecord, prompt, title As String

        If ValidateInformation() Then
            prompt = GetTextLanguage("Go to record number:", "Saltar a record número:")
            title = GetTextLanguage("Go To", "Saltar")
            findrecord = InputBox(prompt, title)
            If IsNumeric(findrecord) Then
                Try
                    ' Values outside 1 to MaxRecords are ignored without a message. A numeric
                    ' string too large for CInt, such as "1e20", throws and is swallowed by the
                    ' empty Catch, so the position stays put.
                    If CInt(findrecord) >= 1 And CInt(findrecord) <= MaxRecords Then
                        SaveChanges()
                        ' Converts the 1-based entry to the 0-based binding position; entering 5
                        ' selects position 4.
                        BindingContext(DV).Position = CInt(CDbl(findrecord) - 1)
                        SetUnboundControls()
                        SetCurrentPosition()
                        ComputeTotalWages()
                        FormatFields()
                        ReadOnlyScreen()
                    End If
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        MoveNext()
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrev()
    End Sub

    ''' <summary>
    ''' Saves, then jumps to the last row and refreshes the unbound fields, totals and formatting in
    ''' the same order as the other navigation paths.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        If ValidateInformation() Then
            SaveChanges()
            ' FormatFields comes after ComputeTotalWages so that the newly computed total is also
            ' shown with two decimals.
            BindingContext(DV).Position = BindingContext(DV).Count - 1
            SetUnboundControls()
            SetCurrentPosition()
            ComputeTotalWages()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        If ValidateInformation() Then
            SaveChanges()
            BindingContext(DV).Position = 0
            SetUnboundControls()
            SetCurrentPosition()
            ComputeTotalWages()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    ''' <summary>
    ''' Commits a record entered in add mode. It builds a new row from the on-screen controls, saves
    ''' it through the data adapter and then returns to browse mode.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim i As Control
        Dim DRV As DataRowView

        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Save this 499R-2/W-2PR?", "¿Desea Almacenar esta 499R-2/W-2PR?"), _
             MsgBoxStyle.YesNo, _
             GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                PrimaryKeyName = PrimaryKey
                ' These two boxes are set before the copy loop so their values reach the new row
                ' when they carry the data tag. The Text properties receive "False" and "1".
                EFiled.Text = False
                EntityID.Text = 1
                DRV = DV.AddNew()
                ' Only direct children of the form are visited. A tagged control inside a panel or
                ' group box is not copied, and each copied control's Name must match a column
                ' name.
                For Each i In Me.Controls
                    If i.Tag = DataTag And Not i.Tag = PrimaryTag Then
                        DRV(i.Name) = i.Text
                    End If
                Next
                ' Every new row gets the largest Integer as its key before saving. The OnRowUpdate
                ' handler attached next then runs for each row the adapter updates.
                DRV(PrimaryKey) = Integer.MaxValue
                DRV.EndEdit()
                AddHandler DA.RowUpdated, AddressOf OnRowUpdate
                SaveChanges()
                FinishSaving()
            End If
        End If
    End Sub

    ''' <summary>
    ''' With no records there is nothing to go back to, so the form closes; otherwise it returns to
    ''' browse mode.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If DV.Count = 0 Then
            Close()
        Else
            FinishSaving()
        End If
    End Sub

    ''' <summary>
    ''' Leaves add mode. With an empty view it starts a new entry again; otherwise it rebinds the
    ''' controls, shows the navigation and add/delete commands, hides save and cancel, and refreshes
    ''' the screen.
    ''' </summary>
    Private Sub FinishSaving()
        If DV.Count = 0 Then
            CreateNew()
        Else
            BindingContext(DV).ResumeBinding()
            BindControls()
            ' A position past the end is clamped by the binding manager to the last row, so this
            ' lands on the final record, such as a just-saved one.
            BindingContext(DV).Position = Integer.MaxValue - 1
            SetUnboundControls()
            cmdCancel.Visible = False
            cmdSave.Visible = False
            cmdFirst.Visible = True
            cmdLast.Visible = True
            cmdNext.Visible = True
            cmdPrev.Visible = True
            Archivo_Aniadir.Visible = True
            Archivo_Eliminar.Visible = True
            SetCurrentPosition()
            ComputeTotalWages()
            ValidateInformation()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    ''' <summary>
    ''' Fires when focus leaves any of the name and address boxes listed, turning their text to
    ''' upper case.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstName.Leave, MiddleName.Leave, Surname.Leave, Address1.Leave, Address2.Leave, City.Leave, State.Leave
        Dim txt As TextBox = CType(sender, TextBox)
        txt.Text = UCase(txt.Text)
    End Sub

    ''' <summary>
    ''' After the currency check, FormatFields reformats every currency box, not just the sender, so
    ''' one bad value elsewhere can still throw inside it.
    ''' </summary>
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CostPensionAnnuity.Validating, ReimbursedExpenses.Validating, TaxWithheld.Validating, ContCODAPlans.Validating, RetirementFund.Validating, MedTaxWithheld.Validating, UncMedTaxTips.Validating, MedWagesTips.Validating, UncSocSecTaxTips.Validating, SocSecTaxWithheld.Validating, SocSecTips.Validating, SocSecWages.Validating
        ValidateCurrency(sender, e)
        FormatFields()
    End Sub

    ''' <summary>
    ''' These four boxes also recompute total wages, which happens before formatting so the new
    ''' total is shown with two decimals.
    ''' </summary>
    Private Sub ComputeControls_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Wages.Validating, Commissions.Validating, Tips.Validating, Allowances.Validating
        ValidateCurrency(sender, e)
        ComputeTotalWages()
        FormatFields()
    End Sub

    ''' <summary>
    ''' Lets digits and backspace (ChrW(8)) through and discards every other key. Setting Handled to
    ''' True keeps the character out of the box.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocCont1.KeyPress, SocCont2.KeyPress, SocCont3.KeyPress, SocCony3.KeyPress, SocCony2.KeyPress, SocCony1.KeyPress, ZipCodeExt.KeyPress, ZipCode.KeyPress
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through any key that IsNumeric rejects and blocks digits. Backspace is not numeric, so
    ''' the first branch already admits it.
    ''' </summary>
    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles City.KeyPress, State.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Archivo_Aniadir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Archivo_Aniadir.Click
        If ValidateInformation() Then
            CreateNew()
        End If
    End Sub

    Private Sub Archivo_Eliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Archivo_Eliminar.Click
        DeleteCurrent()
    End Sub

    Private Sub Menu_Cerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Cerrar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Reverts pending edits on the current row through the form's binding manager.
    ''' </summary>
    Private Sub Menu_Deshacer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Deshacer.Click
        UndoCurrentEdit(BindingContext(DV))
    End Sub

    ''' <summary>
    ''' Passes this form to the record-selection window and then hides it. The selection window
    ''' therefore holds the only visible path back to this form.
    ''' </summary>
    Private Sub SpecificW2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpecificW2.Click
        Dim NewForm As frmW2SelectPrint

        If TableEmpty(DS) Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OKOnly, _
            GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            If ValidateInformation() Then
                SaveChanges()
                NewForm = New frmW2SelectPrint(Me, 0)
                OpenForm(NewForm)
                Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates and saves first so that the printed records match what is on screen.
    ''' </summary>
    Private Sub AllW2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllW2.Click
        If TableEmpty(DS) Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OKOnly, _
            GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            If ValidateInformation() Then
                SaveChanges()
                PrintW2All()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both copy commands share OpenReport, which validates and saves before showing the viewer;
    ''' the argument only picks the report class.
    ''' </summary>
    Private Sub CopyEmpl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyEmpl.Click
        If TableEmpty(DS) Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OKOnly, _
            GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            OpenReport(CByte("1"))
        End If
    End Sub

    ''' <summary>
    ''' Passes 2, which OpenReport maps to the rptW_2Orig report class.
    ''' </summary>
    Private Sub CopySocSec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopySocSec.Click
        If TableEmpty(DS) Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OKOnly, _
            GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            OpenReport(CByte("2"))
        End If
    End Sub

    Private Sub Menu_Calculadora_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Calculadora.Click
        OpenCalculator()
    End Sub

    Private Sub Menu_SaltarA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_SaltarA.Click
        GoToRecord()
    End Sub

End Class
