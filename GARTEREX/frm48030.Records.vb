' Loads one withholding-return record into this form and keeps it in step with totals taken from a
' summary query. On load, the read-only per-line totals and the municipality lists are filled
' first. Next, every top-level control tagged DataTag is bound to the same-named column of
' FormTable in the form-level DS. Only then are bound values copied and the totals computed.
' SaveChanges pushes the current edit into the row, clears the e-filed flag if anything changed,
' and writes DS back. Closing the form always opens the main menu.
Imports System.ComponentModel

Partial Public Class frm48030
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps must run in this order. Labels and summary totals come first, then the record is
    ''' loaded and bound. Only after that do Code and the Part II boxes hold stored values that can
    ''' be copied or summed. The hidden fields are set to zero size rather than removed, so they
    ''' stay in Me.Controls and still get bound.
    ''' </summary>
    Private Sub frm48030_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Change the size of the hiden fields to 0
        AmendedReturn.Height = 0
        AmendedReturn.Width = 0
        Code.Height = 0
        Code.Width = 0
        CodeSelected.Height = 0
        CodeSelected.Width = 0
        EFiled.Height = 0
        EFiled.Width = 0

        'Establecer Forma
        SetUnboundControls()
        SetFormLanguage()

        ' This replaces the form-level DS. BindControls must come after it so the bindings point
        ' at this populated instance.
        DS = Create_tblF48030DS()
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing))
        BindControls()

        ' Only a non-empty stored code overrides the selection that CodeSelected takes from its
        ' data source.
        If Code.Text.Length > 0 Then
            CodeSelected.Text = Code.Text
        End If

        ComputeForm()


        ' One or more rows in tblF4806Cc marks the return as amended (1); none marks it as
        ' original (0). The flag is stored in the bound field first, then mirrored into the radio
        ' group, so the two agree.
        If RecordCount("F4806IDc", "tblF4806Cc", Nothing) > 0 Then
            AmendedReturn.Text = 1
        Else
            AmendedReturn.Text = 0
        End If

        BoxOrigAmended.RBLValue = AmendedReturn.Text
        ComputeTotalDeposit()

    End Sub
    ''' <summary>
    ''' ExitForm only opens the main menu and calls no save, so edits that SaveChanges has not
    ''' written are not persisted here.
    ''' </summary>
    Private Sub frm48030_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ExitForm()
    End Sub

    ''' <summary>
    ''' The menu is rebuilt on every popup. Clear stops a further Undo item being added each time it
    ''' opens.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup

        'Set the UndoChanges Menu
        CEGContextMenu.MenuItems.Clear()
        Dim UndoChanges As New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New EventHandler(AddressOf UndoChanges_Clicked))
        CEGContextMenu.MenuItems.Add(UndoChanges)

    End Sub

    ''' <summary>
    ''' Passes the FormTable binding manager, so the undo applies to the row the controls currently
    ''' show.
    ''' </summary>
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        'Cancel changes made to the current record
        UndoCurrentEdit(Me.BindingContext(DS, FormTable))
    End Sub

    ''' <summary>
    ''' EndCurrentEdit runs first so typed values reach the row before HasChanges is tested; without
    ''' it, a fresh edit would not count. Any change sets EFiled to False. The second EndCurrentEdit
    ''' pushes that text into the row before UpdateDataset writes it.
    ''' </summary>
    Private Sub SaveChanges()
        Me.BindingContext(DS, FormTable).EndCurrentEdit()
        If DS.HasChanges = True Then
            EFiled.Text = "False"
            Me.BindingContext(DS, FormTable).EndCurrentEdit()
        End If
        UpdateDataset(DS, FormTable)
    End Sub

    ''' <summary>
    ''' Each control tagged DataTag needs a column of the same name in FormTable, or adding the
    ''' binding fails. OnPropertyChanged writes to the row on every Text change. Only direct
    ''' children of the form are visited, not controls nested in containers.
    ''' </summary>
    Private Sub BindControls()
        Dim ctlCEGControl As Control
        For Each ctlCEGControl In Me.Controls
            If ctlCEGControl.Tag = DataTag Then
                ctlCEGControl.DataBindings.Add(New Binding("Text", DS, FormTable & "." & ctlCEGControl.Name, False, DataSourceUpdateMode.OnPropertyChanged))
            End If
        Next
    End Sub
    ''' <summary>
    ''' CDec raises error 13 for empty or non-numeric text; the handler then sets 0.00 and lets
    ''' focus leave. A negative amount keeps focus and shows the message. A valid amount is
    ''' reformatted with two decimals and digit grouping, so 1234.5 becomes 1,234.50. The empty
    ''' string clears any earlier error icon. Any other error is shown in a message box.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As CancelEventArgs)
        On Error GoTo ErrHandler
        Dim szErrString As String = ""
        If CDec(CType(sender, TextBox).Text) < 0 Then
            szErrString = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", _
                            "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            CType(sender, TextBox).Text = FormatNumber(CDec(CType(sender, TextBox).Text), _
                            2, TriState.True, TriState.True)
        End If
        CEGError.SetError(sender, szErrString)
        Exit Sub
ErrHandler:
        Select Case Err.Number
            Case 13
                CType((sender), TextBox).Text = "0.00"
                e.Cancel = False
                Exit Sub
            Case Else
                MsgBox(CStr(Err.Number) & "-->" & Err.Description)
        End Select
    End Sub

    ''' <summary>
    ''' Captions change only for the English setting. Any other language keeps the texts the
    ''' controls already have.
    ''' </summary>
    Private Sub SetFormLanguage()
        With AppInfo
            If .Language = EngLang Then
                Me.Text = "480.30 NONRESIDENTS ANNUAL RETURN OF INCOME TAX WITHHELD AT SOURCE"
                lblIndustry.Text = "Type of Industry or Business"
                lblAmended.Text = "Amended"
                lblCode.Text = "Municipal Code"
                lblIndCode.Text = "Industrial Code"
                lblPart1.Text = "Part I"
                lblPart2.Text = "Part II - Deposits and Tax Withheld Relation"
                lblCol0.Text = "Type of Income"
                lblCol1.Text = "Amount Paid"
                lblCol2.Text = "Tax Withheld"
                lblLine01.Text = "1. Salaries, Wages or Compensation"
                lblLine02.Text = "2. Partnerships Distributions"
                lblLine03.Text = "3. Sale of Property"
                lblLine04.Text = "4. Dividends"
                lblLine05.Text = "5. Royalties"
                lblLine06.Text = "6. Interest"
                lblLine07.Text = "7. Rents"
                lblLine08.Text = "8. Pension Plan Distributions"
                lblLine09.Text = "9. Public Shows"
                lblLine10.Text = "10. Others"
                lblColA1.Text = "Column A"
                lblColA2.Text = "Amount Paid"
                lblColB1.Text = "Column B"
                lblColB2.Text = "Tax Withheld"
                lblColC1.Text = "Column C"
                lblColC2.Text = "Tax Deposited"
                lblColD1.Text = "Column D"
                lblColD2.Text = "Difference"
                lblMonth.Text = "Month"
                lblMonth01.Text = "January"
                lblMonth02.Text = "February"
                lblMonth03.Text = "March"
                lblMonth04.Text = "April"
                lblMonth05.Text = "May"
                lblMonth06.Text = "June"
                lblMonth07.Text = "July"
                lblMonth08.Text = "August"
                lblMonth09.Text = "September"
                lblMonth10.Text = "October"
                lblMonth11.Text = "November"
                lblMonth12.Text = "December"
                lblTotal1.Text = "Amount to be Paid"
                cmdSave.Text = "Save"
                cmdPrint.Text = "Print"
                cmdCancel.Text = "Cancel"
                Menu_Archivo.Text = "File"
                Menu_Calculadora.Text = "Calculator"
                Menu_Cerrar.Text = "Close"
                Menu_Deshacer.Text = "Undo"
                Menu_Utilidades.Text = "Utilities"
            End If
        End With
    End Sub

    Private Sub ExitForm()
        Dim FormDestination As New frmMainMenu
        OpenForm(FormDestination)

    End Sub
    ''' <summary>
    ''' The local DS hides the form-level DS, so the summary and municipality datasets never touch
    ''' the bound record.
    ''' </summary>
    Private Sub SetUnboundControls()
        Dim DS As DataSet
        Dim DR As DataRow
        DS = PopulateDataset(DS, qrySummary_F48030)
        ' Only the first summary row is read; with no 480.6C payee its totals read as 0.
        DR = SummaryRow(DS)
        F48030_C1_L01.Text = FormatNumber(DR("SumOfF4806Paid01"), 2, , , )
        F48030_C1_L02.Text = FormatNumber(DR("SumOfF4806Paid02"), 2, , , )
        F48030_C1_L03.Text = FormatNumber(DR("SumOfF4806Paid03"), 2, , , )
        F48030_C1_L04.Text = FormatNumber(DR("SumOfF4806Paid04"), 2, , , )
        F48030_C1_L05.Text = FormatNumber(DR("SumOfF4806Paid05"), 2, , , )
        F48030_C1_L06.Text = FormatNumber(DR("SumOfF4806Paid06"), 2, , , )
        F48030_C1_L07.Text = FormatNumber(DR("SumOfF4806Paid07"), 2, , , )
        F48030_C1_L08.Text = FormatNumber(DR("SumOfF4806Paid08"), 2, , , )
        F48030_C1_L09.Text = FormatNumber(DR("SumOfF4806Paid09"), 2, , , )
        F48030_C1_L10.Text = FormatNumber(DR("SumOfF4806Paid10"), 2, , , )
        F48030_C2_L01.Text = FormatNumber(DR("SumOfF4806With01"), 2, , , )
        F48030_C2_L02.Text = FormatNumber(DR("SumOfF4806With02"), 2, , , )
        F48030_C2_L03.Text = FormatNumber(DR("SumOfF4806With03"), 2, , , )
        F48030_C2_L04.Text = FormatNumber(DR("SumOfF4806With04"), 2, , , )
        F48030_C2_L05.Text = FormatNumber(DR("SumOfF4806With05"), 2, , , )
        F48030_C2_L06.Text = FormatNumber(DR("SumOfF4806With06"), 2, , , )
        F48030_C2_L07.Text = FormatNumber(DR("SumOfF4806With07"), 2, , , )
        F48030_C2_L08.Text = FormatNumber(DR("SumOfF4806With08"), 2, , , )
        F48030_C2_L09.Text = FormatNumber(DR("SumOfF4806With09"), 2, , , )
        F48030_C2_L10.Text = FormatNumber(DR("SumOfF4806With10"), 2, , , )

        ' Both combo boxes use one table and the form's BindingContext. CodeTMP shows names and
        ' CodeSelected shows codes, and choosing a row in one moves the other to the same row.
        DS = GetMunicipalityCodesDS()
        CodeTMP.DataSource = DS.Tables(0)
        CodeTMP.DisplayMember = DS.Tables(0).Columns("MunName").ToString
        CodeSelected.DataSource = DS.Tables(0)
        CodeSelected.DisplayMember = DS.Tables(0).Columns("MunCode").ToString

        Dim TotalPaid As Decimal
        Dim TotalWith As Decimal
        Dim intI As Int16

        ' For 1 to 9 the column name gets a literal 0 before the counter, so intI = 3 reads
        ' SumOfF4806Paid03. Column 10 has no such prefix and is added after the loop.
        For intI = 1 To 9
            TotalPaid = TotalPaid + DR("SumOfF4806Paid0" & intI)
        Next
        TotalPaid = TotalPaid + DR("SumOfF4806Paid10")
        TotalAmountPaid.Text = FormatNumber(TotalPaid, 2, , , )

        ' Same two-step pattern as the paid totals, applied to the withheld columns.
        For intI = 1 To 9
            TotalWith = TotalWith + DR("SumOfF4806With0" & intI)
        Next
        TotalWith = TotalWith + DR("SumOfF4806With10")
        TotalAmountWith.Text = FormatNumber(TotalWith, 2, , , )

    End Sub
    ''' <summary>
    ''' Each month's difference is tax withheld minus tax deposited; 500.00 withheld and 450.00
    ''' deposited gives 50.00. All twelve withheld and deposit boxes must hold numeric text for
    ''' CDec. The total re-parses the formatted differences, and the amount to pay is set to that
    ''' total.
    ''' </summary>
    Private Sub ComputeDifference()
        Difference01.Text = FormatNumber(CDec(TaxWitheld01.Text) - CDec(TaxDeposit01.Text), 2, , , )
        Difference02.Text = FormatNumber(CDec(TaxWitheld02.Text) - CDec(TaxDeposit02.Text), 2, , , )
        Difference03.Text = FormatNumber(CDec(TaxWitheld03.Text) - CDec(TaxDeposit03.Text), 2, , , )
        Difference04.Text = FormatNumber(CDec(TaxWitheld04.Text) - CDec(TaxDeposit04.Text), 2, , , )
        Difference05.Text = FormatNumber(CDec(TaxWitheld05.Text) - CDec(TaxDeposit05.Text), 2, , , )
        Difference06.Text = FormatNumber(CDec(TaxWitheld06.Text) - CDec(TaxDeposit06.Text), 2, , , )
        Difference07.Text = FormatNumber(CDec(TaxWitheld07.Text) - CDec(TaxDeposit07.Text), 2, , , )
        Difference08.Text = FormatNumber(CDec(TaxWitheld08.Text) - CDec(TaxDeposit08.Text), 2, , , )
        Difference09.Text = FormatNumber(CDec(TaxWitheld09.Text) - CDec(TaxDeposit09.Text), 2, , , )
        Difference10.Text = FormatNumber(CDec(TaxWitheld10.Text) - CDec(TaxDeposit10.Text), 2, , , )
        Difference11.Text = FormatNumber(CDec(TaxWitheld11.Text) - CDec(TaxDeposit11.Text), 2, , , )
        Difference12.Text = FormatNumber(CDec(TaxWitheld12.Text) - CDec(TaxDeposit12.Text), 2, , , )
        TotalDifference.Text = FormatNumber(CDec(Difference01.Text) + CDec(Difference02.Text) + _
                                            CDec(Difference03.Text) + CDec(Difference04.Text) + _
                                            CDec(Difference05.Text) + CDec(Difference06.Text) + _
                                            CDec(Difference07.Text) + CDec(Difference08.Text) + _
                                            CDec(Difference09.Text) + CDec(Difference10.Text) + _
                                            CDec(Difference11.Text) + CDec(Difference12.Text), _
                                            2, , , )
        AmountToPaid.Text = TotalDifference.Text
    End Sub
    ''' <summary>
    ''' The four totals start at 0.00 before the first-month boxes are passed to the three Part II
    ''' column validators. The event argument passed is an unassigned variable, so it is Nothing.
    ''' </summary>
    Private Sub ComputeForm()
        TotalTaxDeposit.Text = "0.00"
        TotalTaxPaid.Text = "0.00"
        TotalTaxWitheld.Text = "0.00"
        TotalDifference.Text = "0.00"
        Dim e As System.ComponentModel.CancelEventArgs
        Part2ColA_Validating(TaxPaid01, e)
        Part2ColB_Validating(TaxWitheld01, e)
        Part2ColC_Validating(TaxDeposit01, e)

    End Sub

    ''' <summary>
    ''' Sums the ten column-3 boxes into the deposit total; with 100.00 on two lines and 0.00
    ''' elsewhere, it gives 200.00. Every box must hold numeric text. Load calls this last, after
    ''' the bound values are in place.
    ''' </summary>
    Private Sub ComputeTotalDeposit()
        TotalAmountDeposit.Text = FormatNumber(CDec(F48030_C3_L01.Text) + _
                                               CDec(F48030_C3_L02.Text) + _
                                               CDec(F48030_C3_L03.Text) + _
                                               CDec(F48030_C3_L04.Text) + _
                                               CDec(F48030_C3_L05.Text) + _
                                               CDec(F48030_C3_L06.Text) + _
                                               CDec(F48030_C3_L07.Text) + _
                                               CDec(F48030_C3_L08.Text) + _
                                               CDec(F48030_C3_L09.Text) + _
                                               CDec(F48030_C3_L10.Text), _
                                               2, , , )
    End Sub
End Class
