Option Strict Off
Option Explicit On

Partial Public Class frm4806B1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the C3 and C5 boxes of row L03, so editing either one recomputes the whole row; C2
    ''' is read here but has no handler in this list, so editing it alone does not refresh C4, C6 or
    ''' C7 until C3 or C5 is validated again.
    ''' </summary>
    Private Sub Part1Line03_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L03.Validating, F4806B1_C5_L03.Validating
        ' The arithmetic below runs on every pass, whether or not this call cancels the event, so
        ' each CDec relies on C2, C3 and C5 holding text that converts to Decimal; a blank or
        ' non-numeric box raises a conversion error here.
        ValidateCurrency(sender, e)
        ' C4 must be recomputed first because both branches below compare against it; for example
        ' C2 1,000.00 and C3 250.00 give C4 750.00, formatted to two decimals with the regional
        ' grouping, which CDec reads back later.
        F4806B1_C4_L03.Text = FormatNumber(CDec(F4806B1_C2_L03.Text) - CDec(F4806B1_C3_L03.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' Only one of C6 and C7 is ever non-zero: with C4 750.00, a C5 of 500.00 gives C6 0.00 and
        ' C7 250.00, while a C5 of 900.00 gives C6 150.00 and C7 0.00.
        If CDec(F4806B1_C5_L03.Text) < CDec(F4806B1_C4_L03.Text) Then
            F4806B1_C6_L03.Text = "0.00"
            F4806B1_C7_L03.Text = FormatNumber(CDec(F4806B1_C4_L03.Text) - CDec(F4806B1_C5_L03.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            ' An equal C5 and C4 falls into this branch and leaves both C6 and C7 at 0.00.
            F4806B1_C6_L03.Text = FormatNumber(CDec(F4806B1_C5_L03.Text) - CDec(F4806B1_C4_L03.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L03.Text = "0.00"
        End If
        ' Runs after the row's own cells are written, so any cross-row total it builds sees this
        ' row's new values.
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L04 repeats the L03 arithmetic with its own cells; a change to the formula must be
    ''' copied to every row handler from L03 to L10.
    ''' </summary>
    Private Sub Part1Line04_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L04.Validating, F4806B1_C5_L04.Validating
        ValidateCurrency(sender, e)
        ' A C3 larger than C2 gives a negative C4, e.g. 100.00 minus 150.00 gives -50.00, and any
        ' C5 of zero or more then lands in the else branch.
        F4806B1_C4_L04.Text = FormatNumber(CDec(F4806B1_C2_L04.Text) - CDec(F4806B1_C3_L04.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L04.Text) < CDec(F4806B1_C4_L04.Text) Then
            F4806B1_C6_L04.Text = "0.00"
            F4806B1_C7_L04.Text = FormatNumber(CDec(F4806B1_C4_L04.Text) - CDec(F4806B1_C5_L04.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L04.Text = FormatNumber(CDec(F4806B1_C5_L04.Text) - CDec(F4806B1_C4_L04.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L04.Text = "0.00"
        End If
        ' Called from every row handler so the distributed total tracks whichever row changed
        ' last.
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L05, same rules as L03: C4 is C2 minus C3, then exactly one of C6 and C7 takes the gap
    ''' between C5 and C4.
    ''' </summary>
    Private Sub Part1Line05_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L05.Validating, F4806B1_C5_L05.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L05.Text = FormatNumber(CDec(F4806B1_C2_L05.Text) - CDec(F4806B1_C3_L05.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L05.Text) < CDec(F4806B1_C4_L05.Text) Then
            F4806B1_C6_L05.Text = "0.00"
            F4806B1_C7_L05.Text = FormatNumber(CDec(F4806B1_C4_L05.Text) - CDec(F4806B1_C5_L05.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L05.Text = FormatNumber(CDec(F4806B1_C5_L05.Text) - CDec(F4806B1_C4_L05.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L05.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L06, same rules as L03, wired to the C3 and C5 boxes of this row only.
    ''' </summary>
    Private Sub Part1Line06_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L06.Validating, F4806B1_C5_L06.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L06.Text = FormatNumber(CDec(F4806B1_C2_L06.Text) - CDec(F4806B1_C3_L06.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L06.Text) < CDec(F4806B1_C4_L06.Text) Then
            F4806B1_C6_L06.Text = "0.00"
            F4806B1_C7_L06.Text = FormatNumber(CDec(F4806B1_C4_L06.Text) - CDec(F4806B1_C5_L06.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L06.Text = FormatNumber(CDec(F4806B1_C5_L06.Text) - CDec(F4806B1_C4_L06.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L06.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L07, same rules as L03; the comparison uses strict less-than, so ties go to the else
    ''' branch.
    ''' </summary>
    Private Sub Part1Line07_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L07.Validating, F4806B1_C5_L07.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L07.Text = FormatNumber(CDec(F4806B1_C2_L07.Text) - CDec(F4806B1_C3_L07.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L07.Text) < CDec(F4806B1_C4_L07.Text) Then
            F4806B1_C6_L07.Text = "0.00"
            F4806B1_C7_L07.Text = FormatNumber(CDec(F4806B1_C4_L07.Text) - CDec(F4806B1_C5_L07.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L07.Text = FormatNumber(CDec(F4806B1_C5_L07.Text) - CDec(F4806B1_C4_L07.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L07.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L08, same rules as L03.
    ''' </summary>
    Private Sub Part1Line08_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L08.Validating, F4806B1_C5_L08.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L08.Text = FormatNumber(CDec(F4806B1_C2_L08.Text) - CDec(F4806B1_C3_L08.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L08.Text) < CDec(F4806B1_C4_L08.Text) Then
            F4806B1_C6_L08.Text = "0.00"
            F4806B1_C7_L08.Text = FormatNumber(CDec(F4806B1_C4_L08.Text) - CDec(F4806B1_C5_L08.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L08.Text = FormatNumber(CDec(F4806B1_C5_L08.Text) - CDec(F4806B1_C4_L08.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L08.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L09, same rules as L03.
    ''' </summary>
    Private Sub Part1Line09_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L09.Validating, F4806B1_C5_L09.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L09.Text = FormatNumber(CDec(F4806B1_C2_L09.Text) - CDec(F4806B1_C3_L09.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L09.Text) < CDec(F4806B1_C4_L09.Text) Then
            F4806B1_C6_L09.Text = "0.00"
            F4806B1_C7_L09.Text = FormatNumber(CDec(F4806B1_C4_L09.Text) - CDec(F4806B1_C5_L09.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L09.Text = FormatNumber(CDec(F4806B1_C5_L09.Text) - CDec(F4806B1_C4_L09.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L09.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' Row L10 is the last row handled; together the eight handlers cover rows L03 to L10.
    ''' </summary>
    Private Sub Part1Line10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806B1_C3_L10.Validating, F4806B1_C5_L10.Validating
        ValidateCurrency(sender, e)
        F4806B1_C4_L10.Text = FormatNumber(CDec(F4806B1_C2_L10.Text) - CDec(F4806B1_C3_L10.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If CDec(F4806B1_C5_L10.Text) < CDec(F4806B1_C4_L10.Text) Then
            F4806B1_C6_L10.Text = "0.00"
            F4806B1_C7_L10.Text = FormatNumber(CDec(F4806B1_C4_L10.Text) - CDec(F4806B1_C5_L10.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            F4806B1_C6_L10.Text = FormatNumber(CDec(F4806B1_C5_L10.Text) - CDec(F4806B1_C4_L10.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            F4806B1_C7_L10.Text = "0.00"
        End If
        ComputeTotalDistributed()

    End Sub

    ''' <summary>
    ''' One handler for all twelve TaxPaid boxes, so validating any one of them re-adds the full
    ''' column.
    ''' </summary>
    Private Sub Part2ColA_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxPaid01.Validating, TaxPaid02.Validating, _
                                                                                                                       TaxPaid03.Validating, TaxPaid04.Validating, TaxPaid05.Validating, TaxPaid06.Validating, _
                                                                                                                       TaxPaid07.Validating, TaxPaid08.Validating, TaxPaid09.Validating, TaxPaid10.Validating, _
                                                                                                                       TaxPaid11.Validating, TaxPaid12.Validating
        ValidateCurrency(sender, e)
        ' Sums all twelve boxes on every call rather than adjusting by the edited amount, so the
        ' total never drifts; every box must hold convertible text, and a blank one raises a
        ' conversion error.
        TotalTaxPaid.Text = FormatNumber(CDec(TaxPaid01.Text) + CDec(TaxPaid02.Text) + CDec(TaxPaid03.Text) + CDec(TaxPaid04.Text) + CDec(TaxPaid05.Text) + CDec(TaxPaid06.Text) + CDec(TaxPaid07.Text) + CDec(TaxPaid08.Text) + CDec(TaxPaid09.Text) + CDec(TaxPaid10.Text) + CDec(TaxPaid11.Text) + CDec(TaxPaid12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

    End Sub

    ''' <summary>
    ''' Column B works like column A but also refreshes the excess figure, which column A does not
    ''' call.
    ''' </summary>
    Private Sub Part2ColB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxWitheld01.Validating, TaxWitheld02.Validating, _
                                                                                                                       TaxWitheld03.Validating, TaxWitheld04.Validating, TaxWitheld05.Validating, TaxWitheld06.Validating, _
                                                                                                                       TaxWitheld07.Validating, TaxWitheld08.Validating, TaxWitheld09.Validating, TaxWitheld10.Validating, _
                                                                                                                       TaxWitheld11.Validating, TaxWitheld12.Validating

        ValidateCurrency(sender, e)
        ' For example eleven boxes at 0.00 and one at 1,234.50 give 1,234.50.
        TotalTaxWitheld.Text = FormatNumber(CDec(TaxWitheld01.Text) + CDec(TaxWitheld02.Text) + CDec(TaxWitheld03.Text) + CDec(TaxWitheld04.Text) + CDec(TaxWitheld05.Text) + CDec(TaxWitheld06.Text) + CDec(TaxWitheld07.Text) + CDec(TaxWitheld08.Text) + CDec(TaxWitheld09.Text) + CDec(TaxWitheld10.Text) + CDec(TaxWitheld11.Text) + CDec(TaxWitheld12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' Called after TotalTaxWitheld is rewritten, so it reads the new column total.
        TotalExcesPaid()

    End Sub

    ''' <summary>
    ''' Column C mirrors column B: re-add all twelve deposits, then refresh the excess figure.
    ''' </summary>
    Private Sub Part2ColC_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TaxDeposit01.Validating, TaxDeposit02.Validating, _
                                                                                                                       TaxDeposit03.Validating, TaxDeposit04.Validating, TaxDeposit05.Validating, TaxDeposit06.Validating, _
                                                                                                                       TaxDeposit07.Validating, TaxDeposit08.Validating, TaxDeposit09.Validating, TaxDeposit10.Validating, _
                                                                                                                       TaxDeposit11.Validating, TaxDeposit12.Validating
        ValidateCurrency(sender, e)
        TotalTaxDeposit.Text = FormatNumber(CDec(TaxDeposit01.Text) + CDec(TaxDeposit02.Text) + CDec(TaxDeposit03.Text) + CDec(TaxDeposit04.Text) + CDec(TaxDeposit05.Text) + CDec(TaxDeposit06.Text) + CDec(TaxDeposit07.Text) + CDec(TaxDeposit08.Text) + CDec(TaxDeposit09.Text) + CDec(TaxDeposit10.Text) + CDec(TaxDeposit11.Text) + CDec(TaxDeposit12.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' Both column B and column C call this, so a change in either one updates the excess
        ' figure.
        TotalExcesPaid()

    End Sub

    '*****************************************************************************************************************
    '                               Action Buttons
    '*****************************************************************************************************************

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        BindingContext.Item(DS, FormTable).EndCurrentEdit() 'Cierra las ediciones portenientes
        ' Without the EndCurrentEdit above, a value still being typed would not count as a change
        ' and the prompt could be skipped.
        If DS.HasChanges() Then
            ' Answering No closes the form without saving; answering Yes saves only if validation
            ' passes.
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' On a validation failure neither SaveChanges nor Close runs, so the form stays
                ' open with the user's edits.
                If ValidateInformation() Then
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

    ''' <summary>
    ''' Saves without closing, and the success message appears only when validation passed.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If ValidateInformation() Then
            ' The busy cursor is turned on only around SaveChanges and turned off before the
            ' message box.
            cHourglass(True)
            SaveChanges()
            cHourglass(False)
            MsgBox(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If

    End Sub

    ''' <summary>
    ''' Printing first validates and saves, so the reports read the same data that was just stored.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim rptDoc As rpt4806B1P1
        Dim rptDoc1 As rpt4806B1P2
        Dim Ds1 As DataSet
        Dim S_3 As DataSet

        ' If validation fails, nothing is saved or printed.
        If ValidateInformation() Then
            cHourglass(True)
            SaveChanges()
            rptDoc = New rpt4806B1P1
            rptDoc1 = New rpt4806B1P2

            ' Ds1 starts from the dataset this creates, then the filled result of the query built
            ' for tblEntityInfo is assigned back over it.
            Ds1 = Create_tblEntityInfoDS()
            Ds1 = PopulateDatasetRpt(Ds1, GenerateSQLStatement("tblEntityInfo", Nothing, New String() {}))

            ' S_3 is not assigned before this line, so it goes in as Nothing and holds whatever
            ' dataset the call returns.
            S_3 = PopulateDatasetRpt(S_3, qrySummary_F4806B1())
            ' The names given to Tables must match the tables defined in each report, and the data
            ' comes from table 0 of each dataset.
            rptDoc.Database.Tables("tblF4806B1").SetDataSource(DS.Tables(0))
            rptDoc.Database.Tables("tblEntityInfo").SetDataSource(Ds1.Tables(0))
            rptDoc.Database.Tables("qry4806B1").SetDataSource(S_3.Tables(0))
            ' Prints one copy, uncollated; 0 for both the start and end page prints every page.
            rptDoc.PrintToPrinter(1, False, 0, 0)
            ' The first report is closed and disposed before the second is printed.
            rptDoc.Close()
            rptDoc.Dispose()

            ' The second report takes only the form table and the summary query; it does not use
            ' the entity info.
            rptDoc1.Database.Tables("tblF4806B1").SetDataSource(DS.Tables(0))
            rptDoc1.Database.Tables("qry4806B1").SetDataSource(S_3.Tables(0))
            rptDoc1.PrintToPrinter(1, False, 0, 0)
            rptDoc1.Close()
            rptDoc1.Dispose()

            ' The busy cursor is turned off only after both reports have been sent to the printer.
            cHourglass(False)
        End If

    End Sub

    '*****************************************************************************************************************
    '                               Menu Bar Items
    '*****************************************************************************************************************

    Private Sub Menu_Cerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuClose.Click

        ' HasChanges below only sees the form's last edit after EndCurrentEdit has run.
        BindingContext.Item(DS, FormTable).EndCurrentEdit() 'Check the current status of the form
        ' Added, deleted and modified rows all trigger the prompt, as in cmdCancel.
        If DS.HasChanges() Then
            ' Unlike cmdCancel, this prompt sets no caption, and a Yes here shows a confirmation
            ' once the save is done.
            If MsgBox(GetTextLanguage("Do you want to save the changes made?", "¿Desea grabar los cambios?"), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' If validation fails the form stays open with the edits kept.
                If Not ValidateInformation() Then Exit Sub
                SaveChanges()
                MsgBox(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            End If
        End If
        ' Reached when there were no changes, when the user answered No (edits discarded), or
        ' after a successful save.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Only opens the calculator; the form's data is not touched.
    ''' </summary>
    Private Sub Menu_Calculadora_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()

    End Sub

    Private Sub Menu_Deshacer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        ' Brings back the current row as it was read or last saved.
        UndoCurrentEdit(BindingContext(DS, FormTable))

    End Sub

End Class
