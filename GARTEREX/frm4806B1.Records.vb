Imports System.IO
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frm4806B1
    Inherits System.Windows.Forms.Form

#Region "Dataset and Databinding Code"

    Private Sub frm4806B1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetUnboundControls()
        SetFormLanguage()

        'Create a new typed dataset
        DS = Create_tblF4806B1DS()
        'Populate the dataset with data from the database
        'We will use the GenerateSQLStatement sub and fill the sSQL variable with
        ' a valid SQL statement that retrievs all records from a particular table, 4806 in our case.
        'PopulateDataset will make the connection with the database and will populate the dataset
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing))
        'bind all of the information on this form to the dataset DS
        'notice that we do not use the name of the dataset here
        'instead we use the constant FormTable which holds the table that
        'we populated our dataset with.
        'If you want to find out how this sub works
        'set your cursor on it and click F12 (Go to definition)
        BindControls()
        ' Zero size keeps these two boxes out of sight, while their Text still holds the amended
        ' and e-filed values that the code reads and writes.
        AmendedReturn.Height = 0
        AmendedReturn.Width = 0
        EFiled.Height = 0
        EFiled.Width = 0
        ' A count above zero in tblF4806Bc marks the return as amended (1); otherwise it is
        ' treated as original (0).
        If RecordCount("F4806IDc", "tblF4806Bc", Nothing) > 0 Then
            ' Retorno enmendado, no original
            AmendedReturn.Text = 1
        Else
            AmendedReturn.Text = 0
        End If
        ' Pushes the derived flag into the original/amended option box so the user sees it on
        ' load.
        Me.BoxOrigAmended.RBLValue = AmendedReturn.Text
        ' Runs last so it works on the database values just bound and on the summary totals set by
        ' SetUnboundControls.
        ComputeForm()
    End Sub

    ''' <summary>
    ''' Closing this form always opens a new main menu through OpenForm.
    ''' </summary>
    Private Sub frm4806B1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ExitForm()
    End Sub

    ''' <summary>
    ''' The menu is rebuilt on every popup, so clearing first keeps Undo Changes from being added
    ''' once per right-click.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        Dim NewMenuItem As MenuItem

        'Start by removing anything that has already been added
        ' to the shortcut menu
        CEGContextMenu.MenuItems.Clear()

        'Now populate the shortcut menu with only the selections
        ' we want the user to make
        'Undo Changes
        NewMenuItem = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New System.EventHandler(AddressOf UndoChanges_Clicked))
        CEGContextMenu.MenuItems.Add(NewMenuItem)
    End Sub

    ''' <summary>
    ''' Reverts the pending edit on the FormTable row through its binding manager.
    ''' </summary>
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        UndoCurrentEdit(BindingContext(DS, FormTable))
    End Sub
    ''' <summary>
    ''' The first EndCurrentEdit pushes any half-finished edit into the row so HasChanges can see
    ''' it. When there are changes, EFiled is reset to "False" and the edit is ended again so that
    ''' value is committed before UpdateDataset writes the dataset back.
    ''' </summary>
    Private Sub SaveChanges()
        BindingContext(DS, FormTable).EndCurrentEdit()
        If DS.HasChanges() = True Then
            EFiled.Text = "False"
            BindingContext(DS, FormTable).EndCurrentEdit()
        End If
        UpdateDataset(DS, FormTable)
    End Sub
    ''' <summary>
    ''' Only controls directly on the form are scanned, not those inside containers. A control is
    ''' bound when its Tag equals DataTag, and its Name must match a column of FormTable.
    ''' OnPropertyChanged writes each keystroke to the row immediately.
    ''' </summary>
    Private Sub BindControls()
        ' DataSet Binding
        Dim Ctl As Control
        For Each Ctl In Me.Controls
            If Ctl.Tag = DataTag Then
                Ctl.DataBindings.Add(New Binding("Text", DS, FormTable & "." & Ctl.Name, False, DataSourceUpdateMode.OnPropertyChanged))
            End If
        Next Ctl
    End Sub
    
    ''' <summary>
    ''' A negative amount cancels validation and shows a message, and a valid amount is reformatted
    ''' to two decimals, e.g. 1234.5 becomes 1,234.50 under US settings. Text that CDec cannot
    ''' convert, such as an empty box, raises error 13 and is replaced by 0.00 without cancelling.
    ''' On that path the error provider is left as it was. Any other error number is only shown in a
    ''' message box.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        On Error GoTo ErrorHandler
        Dim strMsg As String = ""

        If CDec(CType(sender, TextBox).Text) < 0 Then
            strMsg = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            CType(sender, TextBox).Text = FormatNumber(CDec(CType(sender, TextBox).Text), 2)
        End If
        CEGError.SetError(sender, strMsg)
        Exit Sub

ErrorHandler:
        Select Case Err.Number
            Case 13
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False
            Case Else
                MsgBox(Err.Number & "-->" & Err.Description)
        End Select
    End Sub

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Texts change only when the language is English; otherwise the texts set in the designer
    ''' stay.
    ''' </summary>
    Private Sub SetFormLanguage()
        If AppInfo.Language = EngLang Then
            Me.Text = "480. 6B.1 ANNUAL  RECONCILIATION  STATEMENT  OF INCOME  SUBJECT  TO WITHHOLDING"
            Me.lblAmended.Text = "Amended"
            Me.lblPhy.Text = "Physical Address"
            Me.lblPhyMun.Text = "Municipality"
            Me.lblPhyState.Text = "State"
            Me.lblPhyZip.Text = "Zip Code"
            Me.lblPart1.Text = "Part I"
            Me.lblPart2.Text = "Part II"
            Me.lblCol0.Text = "Type of Income"
            Me.lblCol1.Text = "Amount Paid"
            Me.lblCol2.Text = "Tax Withheld"
            Me.lblCol3.Text = "Excess Credit Tax Withheld Previous Year"
            Me.lblCol4.Text = "Ajusted Total Tax Withheld"
            Me.lblCol5.Text = "Tax Deposited"
            Me.lblCol6.Text = "Tax Deposited in Excess"
            Me.lblCol7.Text = "Balance Due"
            Me.lblLine01.Text = "1. Services Rendered by Individuals"
            Me.lblLine02.Text = "2. Services Rendered by Corporations and Partnerships"
            Me.lblLine03.Text = "3. Judicial or Extrajudicial Indemnification"
            Me.lblLine04.Text = "4. Dividends"
            Me.lblLine05.Text = "5. Partnerships Distributions"
            Me.lblLine06.Text = "6. Interest (Except IRA)"
            Me.lblLine07.Text = "7. Dividends Industrial Development Income Act 26 of June 2, 1978"
            Me.lblLine08.Text = "8. Dividends Industrial Development Income Act 8 of January 24, 1987"
            Me.lblLine09.Text = "9. Pension Plans Distributions"
            Me.lblLine10.Text = "10. Other Payments"
            Me.lblColA1.Text = "Column A"
            Me.lblColA2.Text = "Amount Paid"
            Me.lblColB1.Text = "Column B"
            Me.lblColB2.Text = "Tax Withheld"
            Me.lblColC1.Text = "Column C"
            Me.lblColC2.Text = "Tax Deposited"
            Me.lblMonth.Text = "Mes"
            Me.lblMonth01.Text = "January"
            Me.lblMonth02.Text = "February"
            Me.lblMonth03.Text = "March"
            Me.lblMonth04.Text = "April"
            Me.lblMonth05.Text = "May"
            Me.lblMonth06.Text = "June"
            Me.lblMonth07.Text = "July"
            Me.lblMonth08.Text = "August"
            Me.lblMonth09.Text = "September"
            Me.lblMonth10.Text = "October"
            Me.lblMonth11.Text = "November"
            Me.lblMonth12.Text = "December"
            Me.lblTotal1.Text = "Amount deposited in excess"
            Me.lblTotal2.Text = "Credit to be applied to next year"
            Me.cmdSave.Text = "Save"
            Me.cmdPrint.Text = "Print"
            Me.cmdCancel.Text = "Cancel"
            Me.MenuFile.Text = "File"
            Me.MenuClose.Text = "Close"
            Me.MenuUndo.Text = "Undo"
            Me.MenuUtilities.Text = "Utilities"
            Me.MenuCalc.Text = "Calculator"

        End If
    End Sub

    Private Sub ExitForm()

        Dim MainMenu As New frmMainMenu
        OpenForm(MainMenu)

    End Sub

    Private Sub SetUnboundControls()
        Dim DS As DataSet
        Dim Row As DataRow
        Dim decTotAmountPaid As Decimal
        Dim decTotTaxPaid As Decimal
        Dim intCount As Short

        DS = PopulateDataset(DS, qrySummary_F4806B1)
        ' With no 480.6B payee the summary has no row, and its totals read as 0.
        Row = SummaryRow(DS)

        Me.F4806B1_C1_L01.Text = FormatNumber(Row("SumOfF4806Paid01"), 2)
        Me.F4806B1_C1_L02.Text = FormatNumber(Row("SumOfF4806Paid02"), 2)
        Me.F4806B1_C1_L03.Text = FormatNumber(Row("SumOfF4806Paid03"), 2)
        Me.F4806B1_C1_L04.Text = FormatNumber(Row("SumOfF4806Paid04"), 2)
        Me.F4806B1_C1_L05.Text = FormatNumber(Row("SumOfF4806Paid05"), 2)
        Me.F4806B1_C1_L06.Text = FormatNumber(Row("SumOfF4806Paid06"), 2)
        Me.F4806B1_C1_L07.Text = FormatNumber(Row("SumOfF4806Paid07"), 2)
        Me.F4806B1_C1_L08.Text = FormatNumber(Row("SumOfF4806Paid08"), 2)
        Me.F4806B1_C1_L09.Text = FormatNumber(Row("SumOfF4806Paid09"), 2)
        Me.F4806B1_C1_L10.Text = FormatNumber(Row("SumOfF4806Paid10"), 2)

        Me.F4806B1_C2_L01.Text = FormatNumber(Row("SumOfF4806With01"), 2)
        Me.F4806B1_C2_L02.Text = FormatNumber(Row("SumOfF4806With02"), 2)
        Me.F4806B1_C2_L03.Text = FormatNumber(Row("SumOfF4806With03"), 2)
        Me.F4806B1_C2_L04.Text = FormatNumber(Row("SumOfF4806With04"), 2)
        Me.F4806B1_C2_L05.Text = FormatNumber(Row("SumOfF4806With05"), 2)
        Me.F4806B1_C2_L06.Text = FormatNumber(Row("SumOfF4806With06"), 2)
        Me.F4806B1_C2_L07.Text = FormatNumber(Row("SumOfF4806With07"), 2)
        Me.F4806B1_C2_L08.Text = FormatNumber(Row("SumOfF4806With08"), 2)
        Me.F4806B1_C2_L09.Text = FormatNumber(Row("SumOfF4806With09"), 2)
        Me.F4806B1_C2_L10.Text = FormatNumber(Row("SumOfF4806With10"), 2)

        For intCount = 1 To 9
            decTotAmountPaid = decTotAmountPaid + Row("SumOfF4806Paid0" & intCount)
        Next intCount
        decTotAmountPaid = decTotAmountPaid + Row("SumOfF4806Paid10")
        Me.TotalAmountPaid.Text = FormatNumber(decTotAmountPaid, 2)

        For intCount = 1 To 9
            decTotTaxPaid = decTotTaxPaid + Row("SumOfF4806With0" & intCount)
        Next intCount
        decTotTaxPaid = decTotTaxPaid + Row("SumOfF4806With10")
        Me.TotalAmountWith.Text = FormatNumber(decTotTaxPaid, 2)

    End Sub

    ''' <summary>
    ''' Excess equals deposits minus withholding when positive, otherwise 0. For example, 1,200.00
    ''' deposited against 1,000.00 withheld gives 200.00, and the reverse gives 0.00. That amount is
    ''' also carried forward as next year's credit.
    ''' </summary>
    Private Sub TotalExcesPaid()
        Me.TotalExcessPaid.Text = FormatNumber(IIf(CDec(Me.TotalTaxDeposit.Text) > CDec(Me.TotalTaxWitheld.Text), CDec(Me.TotalTaxDeposit.Text) - CDec(Me.TotalTaxWitheld.Text), 0), 2)
        CreditForward.Text = TotalExcessPaid.Text
    End Sub

    ''' <summary>
    ''' One CancelEventArgs is shared by every call. For each line, column 3 is normalized directly
    ''' and column 5 goes through that line's handler, so both inputs are formatted before the
    ''' columns derived from them are read.
    ''' </summary>
    Private Sub ComputeForm()
        Dim e As New System.ComponentModel.CancelEventArgs

        ValidateCurrency(F4806B1_C3_L01, e)
        Part1Line01_Validating(F4806B1_C5_L01, e)
        ValidateCurrency(F4806B1_C3_L02, e)
        Part1Line02_Validating(F4806B1_C5_L02, e)
        ValidateCurrency(F4806B1_C3_L03, e)
        Part1Line03_Validating(F4806B1_C5_L03, e)
        ValidateCurrency(F4806B1_C3_L04, e)
        Part1Line04_Validating(F4806B1_C5_L04, e)
        ValidateCurrency(F4806B1_C3_L05, e)
        Part1Line05_Validating(F4806B1_C5_L05, e)
        ValidateCurrency(F4806B1_C3_L06, e)
        Part1Line06_Validating(F4806B1_C5_L06, e)
        ValidateCurrency(F4806B1_C3_L07, e)
        Part1Line07_Validating(F4806B1_C5_L07, e)
        ValidateCurrency(F4806B1_C3_L08, e)
        Part1Line08_Validating(F4806B1_C5_L08, e)
        ValidateCurrency(F4806B1_C3_L09, e)
        Part1Line09_Validating(F4806B1_C5_L09, e)
        ValidateCurrency(F4806B1_C3_L10, e)
        Part1Line10_Validating(F4806B1_C5_L10, e)

        ComputeTotalDistributed()

        ' The three Part II totals are zeroed before the first month's Part II handlers run.
        TotalTaxDeposit.Text = "0.00"
        TotalTaxPaid.Text = "0.00"
        TotalTaxWitheld.Text = "0.00"

        Part2ColA_Validating(TaxPaid01, e)
        Part2ColB_Validating(TaxWitheld01, e)
        Part2ColC_Validating(TaxDeposit01, e)

    End Sub

    Private Sub ComputeTotalDistributed()

        TotalAmountDeposit.Text = FormatNumber(CDec(F4806B1_C5_L01.Text) + CDec(F4806B1_C5_L02.Text) + CDec(F4806B1_C5_L03.Text) + CDec(F4806B1_C5_L04.Text) + CDec(F4806B1_C5_L05.Text) + CDec(F4806B1_C5_L06.Text) + CDec(F4806B1_C5_L07.Text) + CDec(F4806B1_C5_L08.Text) + CDec(F4806B1_C5_L09.Text) + CDec(F4806B1_C5_L10.Text), 2)

    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. ErrorMsg is reset before each check so one
    ''' message does not carry over to the next field. SetError is called even with an empty
    ''' message, which clears an earlier error on that control. Each ValidMonthDistribution call
    ''' compares one pair of totals.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim ErrorCount As Integer
        Dim ErrorMsg As String

        Dim BASR As New ValidateInfo.SummaryAndReconciliation

        With BASR
            ErrorMsg = ""
            ErrorCount = 0

            'Validate the Physical Address
            If .ValidAddress(PhysicalAddress1.Text, ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(PhysicalAddress1, System.Windows.Forms.Control), ErrorMsg)

            'Validate the City
            ErrorMsg = ""
            If .ValidCity(PhysicalMunicipality.Text, ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(PhysicalMunicipality, System.Windows.Forms.Control), ErrorMsg)

            'Validate the State
            ErrorMsg = ""
            If .ValidState(PhysicalState.Text, ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(PhysicalState, System.Windows.Forms.Control), ErrorMsg)

            'Validate the Zip Code
            ErrorMsg = ""
            If .ValidZipCode(PhysicalZipCode.Text, ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(PhysicalZipCode, System.Windows.Forms.Control), ErrorMsg)

            'Validate the Zip Code Ext.
            ErrorMsg = ""
            If .ValidZipCodeExt(PhysicalZipCodeExt.Text, ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(PhysicalZipCodeExt, System.Windows.Forms.Control), ErrorMsg)

            ErrorMsg = ""
            ' Pairs the annual total paid with the Part II paid total.
            If .ValidMonthDistribution(CDec(TotalAmountPaid.Text), CDec(TotalTaxPaid.Text), ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(TotalAmountPaid, System.Windows.Forms.Control), ErrorMsg)
            CEGError.SetError(DirectCast(TotalTaxPaid, System.Windows.Forms.Control), ErrorMsg)

            ErrorMsg = ""
            ' Pairs the annual withholding total with the Part II withheld total.
            If .ValidMonthDistribution(CDec(TotalAmountWith.Text), CDec(TotalTaxWitheld.Text), ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(TotalAmountWith, System.Windows.Forms.Control), ErrorMsg)
            CEGError.SetError(DirectCast(TotalTaxWitheld, System.Windows.Forms.Control), ErrorMsg)

            ErrorMsg = ""
            ' Pairs the column 5 deposit total with the Part II deposit total.
            If .ValidMonthDistribution(CDec(TotalAmountDeposit.Text), CDec(TotalTaxDeposit.Text), ErrorMsg) = False Then ErrorCount += 1
            CEGError.SetError(DirectCast(TotalAmountDeposit, System.Windows.Forms.Control), ErrorMsg)
            CEGError.SetError(DirectCast(TotalTaxDeposit, System.Windows.Forms.Control), ErrorMsg)

            ErrorMsg = ""
            If ErrorCount = 0 Then
                ' The option box choice is copied into the hidden amended field only when there
                ' are no errors.
                Me.AmendedReturn.Text = Me.BoxOrigAmended.RBLValue
                Return True
            Else
                Return False
            End If
        End With
    End Function

#Region "KeyPress and Validating Events"
    ''' <summary>
    ''' Address, municipality and state are stored in upper case once the user leaves the box.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    PhysicalAddress1.Leave, PhysicalAddress2.Leave, PhysicalMunicipality.Leave, PhysicalState.Leave

        With CType(sender, TextBox)
            .Text = UCase(.Text)
        End With
    End Sub

    ''' <summary>
    ''' Zip code boxes accept only digits and backspace (Chr(8)); any other key is swallowed by
    ''' setting Handled.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles PhysicalZipCode.KeyPress, PhysicalZipCodeExt.KeyPress

        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        Else
            If e.KeyChar = Chr(8) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Municipality and state boxes reject digit keys and accept any other character.
    ''' </summary>
    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles PhysicalMunicipality.KeyPress, PhysicalState.KeyPress

        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        Else
            If e.KeyChar = Chr(8) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If

    End Sub
#End Region

#End Region

#Region "Computation Events"

    Private Sub Part1Line01_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
    F4806B1_C3_L01.Validating, _
    F4806B1_C5_L01.Validating

        ValidateCurrency(sender, e)

        F4806B1_C4_L01.Text = FormatNumber(CDec(F4806B1_C2_L01.Text) - CDec(F4806B1_C3_L01.Text), 2)


        If CDec(F4806B1_C5_L01.Text) < CDec(F4806B1_C4_L01.Text) Then
            F4806B1_C6_L01.Text = "0.00"
            F4806B1_C7_L01.Text = FormatNumber(CDec(F4806B1_C4_L01.Text) - CDec(F4806B1_C5_L01.Text), 2)
        Else
            F4806B1_C6_L01.Text = FormatNumber(CDec(F4806B1_C5_L01.Text) - CDec(F4806B1_C4_L01.Text), 2)
            F4806B1_C7_L01.Text = "0.00"
        End If

        ' The deposit total is refreshed after each line so it matches the column 5 just edited.
        ComputeTotalDistributed()

    End Sub

    Private Sub Part1Line02_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
    F4806B1_C3_L02.Validating, _
    F4806B1_C5_L02.Validating

        ValidateCurrency(sender, e)

        F4806B1_C4_L02.Text = FormatNumber(CDec(F4806B1_C2_L02.Text) - CDec(F4806B1_C3_L02.Text), 2)

        If CDec(F4806B1_C5_L02.Text) < CDec(F4806B1_C4_L02.Text) Then
            F4806B1_C6_L02.Text = "0.00"
            F4806B1_C7_L02.Text = FormatNumber(CDec(F4806B1_C4_L02.Text) - CDec(F4806B1_C5_L02.Text), 2)
        Else
            F4806B1_C6_L02.Text = FormatNumber(CDec(F4806B1_C5_L02.Text) - CDec(F4806B1_C4_L02.Text), 2)
            F4806B1_C7_L02.Text = "0.00"
        End If

        ComputeTotalDistributed()

    End Sub

#End Region

End Class
