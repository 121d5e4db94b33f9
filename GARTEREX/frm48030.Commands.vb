' Validates, totals and saves this tax form, and prints it, for the data bound through
' BindingContext(DS, FormTable). Validating events on the twelve monthly boxes of each column, and
' on the ten deposit lines, check the currency entry and rewrite the matching total box. Cancel,
' Save, Print and the Close menu each run ValidateInformation before SaveChanges, so nothing is
' saved while a check fails. ValidateInformation checks values through a SummaryAndReconciliation
' object, puts each message on its control, and on success copies the chosen code and the amended
' flag into their fields.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports GARTEREX.ValidateInfo


Partial Public Class frm48030
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Counts failed checks rather than stopping at the first, so every field gets its message in
    ''' one pass. Returns True only when the count is zero.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim intErrors As Integer
        Dim Info As New SummaryAndReconciliation
        intErrors = 0

        Dim ErrMessage As String = ""
        If Not Info.ValidTypeOfIndustry(TypeOfIndustry.Text, ErrMessage) = True Then
            intErrors += 1
        End If
        ' SetError runs whether the check passed or not, so the control's message always matches
        ' the latest check and a fixed field loses its old message.
        CEGError.SetError(TypeOfIndustry, ErrMessage)

        ErrMessage = ""
        If Not Info.ValidMunicipalCode(CodeSelected.Text, ErrMessage) = True Then
            intErrors += 1
        End If
        ' The code is read from CodeSelected, but the message is shown on CodeTMP.
        CEGError.SetError(CodeTMP, ErrMessage)

        ErrMessage = ""
        If Not Info.ValidIndustrialCode(IndustrialCode.Text, ErrMessage) = True Then
            intErrors += 1
        End If
        CEGError.SetError(IndustrialCode, ErrMessage)

        ErrMessage = ""
        ' Runs only when the three checks above passed. A failure adds an error but sets no
        ' message. FormatNumber with a leading digit and parentheses rewrites the box, so -5
        ' becomes "(5.00)".
        If intErrors = 0 Then
            ' CDec raises an exception on text that is not numeric. This and the later conversions
            ' rely on the boxes already holding numbers.
            Dim GivenAmount As Decimal = CDec(AmountToPaid.Text)
            If Not Info.ValidAmountToPaid(GivenAmount, CDec(TotalTaxWitheld.Text), CDec(TotalTaxPaid.Text), CDec(TotalDifference.Text)) = True Then
                intErrors += 1
                AmountToPaid.Text = FormatNumber(GivenAmount, 2, TriState.True, TriState.True, TriState.UseDefault)
            End If
        End If

        ' Each month-distribution check compares a column's amount total with its tax total. The
        ' message goes on both boxes, since either may be the one at fault.
        If Info.ValidMonthDistribution(CDec(TotalAmountPaid.Text), CDec(TotalTaxPaid.Text), ErrMessage) = False Then
            intErrors += 1
        End If
        CEGError.SetError(TotalAmountPaid, ErrMessage)
        CEGError.SetError(TotalTaxPaid, ErrMessage)

        ' The message is reset before each check, so text left by one check is never shown on
        ' another check's controls.
        ErrMessage = ""
        If Info.ValidMonthDistribution(CDec(TotalAmountWith.Text), CDec(TotalTaxWitheld.Text), ErrMessage) = False Then
            intErrors += 1
        End If
        CEGError.SetError(TotalAmountWith, ErrMessage)
        CEGError.SetError(TotalTaxWitheld, ErrMessage)

        ErrMessage = ""
        If Info.ValidMonthDistribution(CDec(TotalAmountDeposit.Text), CDec(TotalTaxDeposit.Text), ErrMessage) = False Then
            intErrors += 1
        End If
        CEGError.SetError(TotalAmountDeposit, ErrMessage)
        CEGError.SetError(TotalTaxDeposit, ErrMessage)

        ErrMessage = ""
        ' The code and the Original/Amended choice are copied only on success, so they reach the
        ' fields just before a save.
        If intErrors = 0 Then
            Code.Text = CodeSelected.Text
            AmendedReturn.Text = CStr(BoxOrigAmended.RBLValue)
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypeOfIndustry.Leave, IndustrialCode.Leave
        Dim OBJ As TextBox
        ' CType raises an exception if the sender is not a TextBox. The handler is wired only to
        ' the two text boxes listed.
        OBJ = CType(sender, TextBox)
        OBJ.Text = UCase(OBJ.Text)
    End Sub

    ''' <summary>
    ''' These lines get the same currency check as the monthly columns, then recompute the deposit
    ''' total.
    ''' </summary>
    Private Sub AmountDeposit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F48030_C3_L01.Validating, F48030_C3_L02.Validating, F48030_C3_L03.Validating, F48030_C3_L04.Validating, F48030_C3_L05.Validating, F48030_C3_L06.Validating, F48030_C3_L07.Validating, F48030_C3_L08.Validating, F48030_C3_L09.Validating, F48030_C3_L10.Validating
        ' The entry is checked before the deposit total is recomputed from it.
        ValidateCurrency(sender, e)
        ComputeTotalDeposit()
    End Sub

    Private Sub Part2ColA_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxPaid01.Validating, TaxPaid02.Validating, TaxPaid03.Validating, TaxPaid04.Validating, TaxPaid05.Validating, TaxPaid06.Validating, TaxPaid07.Validating, TaxPaid08.Validating, TaxPaid09.Validating, TaxPaid10.Validating, TaxPaid11.Validating, TaxPaid12.Validating
        ValidateCurrency(sender, e)
        ' Adds all twelve monthly boxes on each validation, not just the one edited. With 100 and
        ' 250.5 entered and the rest zero, the total reads "350.50". The UseDefault options leave
        ' grouping and the sign format to regional settings.
        TotalTaxPaid.Text = FormatNumber(CDec(TaxPaid01.Text) + CDec(TaxPaid02.Text) + CDec(TaxPaid03.Text) + CDec(TaxPaid04.Text) +
                                            CDec(TaxPaid05.Text) + CDec(TaxPaid06.Text) + CDec(TaxPaid07.Text) + CDec(TaxPaid08.Text) +
                                            CDec(TaxPaid09.Text) + CDec(TaxPaid10.Text) + CDec(TaxPaid11.Text) + CDec(TaxPaid12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
    End Sub

    Private Sub Part2ColB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxWitheld01.Validating, TaxWitheld02.Validating, TaxWitheld03.Validating, TaxWitheld04.Validating, TaxWitheld05.Validating, TaxWitheld06.Validating, TaxWitheld07.Validating, TaxWitheld08.Validating, TaxWitheld09.Validating, TaxWitheld10.Validating, TaxWitheld11.Validating, TaxWitheld12.Validating
        ValidateCurrency(sender, e)
        TotalTaxWitheld.Text = FormatNumber(CDec(TaxWitheld01.Text) + CDec(TaxWitheld02.Text) + CDec(TaxWitheld03.Text) + CDec(TaxWitheld04.Text) +
                                            CDec(TaxWitheld05.Text) + CDec(TaxWitheld06.Text) + CDec(TaxWitheld07.Text) + CDec(TaxWitheld08.Text) +
                                            CDec(TaxWitheld09.Text) + CDec(TaxWitheld10.Text) + CDec(TaxWitheld11.Text) + CDec(TaxWitheld12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' Only the withheld and deposit columns call ComputeDifference. The paid column updates
        ' its own total only.
        ComputeDifference()
    End Sub

    Private Sub Part2ColC_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxDeposit01.Validating, TaxDeposit02.Validating, TaxDeposit03.Validating, TaxDeposit04.Validating, TaxDeposit05.Validating, TaxDeposit06.Validating, TaxDeposit07.Validating, TaxDeposit08.Validating, TaxDeposit09.Validating, TaxDeposit10.Validating, TaxDeposit11.Validating, TaxDeposit12.Validating
        ValidateCurrency(sender, e)
        TotalTaxDeposit.Text = FormatNumber(CDec(TaxDeposit01.Text) + CDec(TaxDeposit02.Text) + CDec(TaxDeposit03.Text) + CDec(TaxDeposit04.Text) +
                                            CDec(TaxDeposit05.Text) + CDec(TaxDeposit06.Text) + CDec(TaxDeposit07.Text) + CDec(TaxDeposit08.Text) +
                                            CDec(TaxDeposit09.Text) + CDec(TaxDeposit10.Text) + CDec(TaxDeposit11.Text) + CDec(TaxDeposit12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ComputeDifference()
    End Sub

    Private Sub lblIndCode_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblIndCode.LinkClicked
        Dim IndCodeForm As New frmIndustrialCodes
        IndCodeForm.ShowDialog()
        ' SelectedCode is read whatever the outcome, but it is copied only when the dialog returns
        ' OK.
        Dim IndCode As String = IndCodeForm.SelectedCode
        If IndCodeForm.DialogResult = Windows.Forms.DialogResult.OK Then
            IndustrialCode.Text = IndCode
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' here.
        IndCodeForm.Dispose()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' EndCurrentEdit pushes a pending edit in the bound controls into DS; without it,
        ' HasChanges could miss the last field typed.
        BindingContext(DS, FormTable).EndCurrentEdit()
        If DS.HasChanges Then
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' If validation fails, the form stays open with its messages. Answering No closes
                ' it without saving.
                If ValidateInformation() = True Then
                    SaveChanges()
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If ValidateInformation() = True Then
            ' The wait cursor covers only the save. The success message follows once SaveChanges
            ' returns.
            cHourglass(True)
            SaveChanges()
            cHourglass(False)
            MsgBox(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim DSTempSum As DataSet
        Dim DSTemporal As DataSet
        ' The form is saved before printing, so the report pages use the same data that was just
        ' validated.
        If Not ValidateInformation() Then Exit Sub
        SaveChanges()
        Dim RPT48030P1 As New rpt48030P1
        Dim RPT48030P2 As New rpt48030P2
        cHourglass(True)
        ' The entity data set is created with its table, then filled by the generated
        ' tblEntityInfo query. The summary set comes from qrySummary_F48030.
        DSTemporal = Create_tblEntityInfoDS() 'Datos de ID
        DSTemporal = PopulateDatasetRpt(DSTemporal, GenerateSQLStatement("tblEntityInfo", Nothing, New String() {}))
        DSTempSum = PopulateDatasetRpt(DSTempSum, qrySummary_F48030())
        ' Each table name inside the report gets its own source: the form's table, the entity data
        ' and the summary query.
        RPT48030P1.Database.Tables("tblF48030").SetDataSource(DS.Tables(0))
        RPT48030P1.Database.Tables("tblEntityInfo").SetDataSource(DSTemporal.Tables(0))
        RPT48030P1.Database.Tables("qryF48030").SetDataSource(DSTempSum.Tables(0))

        ' Prints one copy, not collated. Start and end page 0 print every page.
        RPT48030P1.PrintToPrinter(1, False, 0, 0)
        RPT48030P1.Close()
        RPT48030P1.Dispose()
        ' Page two is bound only to the form's table and prints after page one is closed and
        ' disposed.
        RPT48030P2.Database.Tables("tblF48030").SetDataSource(DS.Tables(0))
        RPT48030P2.PrintToPrinter(1, False, 0, 0)
        RPT48030P2.Close()
        RPT48030P2.Dispose()
        cHourglass(False)
    End Sub

    Private Sub Menu_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Cerrar.Click
        BindingContext(DS, FormTable).EndCurrentEdit()
        ' Modified rows and added rows trigger the prompt.
        If DS.HasChanges(DataRowState.Modified Or DataRowState.Added) Then
            If MsgBox(GetTextLanguage("Do you want to save the changes made?", "¿Desea grabar los cambios?"), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' If validation fails the form stays open with the edits kept.
                If Not ValidateInformation() Then Exit Sub
                SaveChanges()
                MsgBox(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            End If
        End If
        ' Reached when nothing was modified or added, when the user declined, or after a save that
        ' passed validation.
        Me.Close()
    End Sub

    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Calculadora.Click
        OpenCalculator()
    End Sub

    Private Sub Menu_Deshacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Deshacer.Click
        ' Undo brings back the current row as it was read or last saved.
        UndoCurrentEdit(BindingContext(DS, FormTable))
    End Sub
End Class
