Imports System.ComponentModel
Imports System.Reflection

' Forms 480.6B.1, 480.30 and 480.5 on a company file holding one 480.6B and one 480.6C payee,
' and the SummaryAndReconciliation rules these screens apply.
Public Class ReconciliationTests

    Private Shared Sub Company()
        NewCompanyFile()
        AddPayee("B", 1000D, 100D)
        AddPayee("C", 2000D, 580D)
    End Sub

    ' One payee of the form type, amounts on line 1 only.
    Private Shared Sub AddPayee(ByVal formType As String, ByVal paid As Decimal, ByVal withheld As Decimal)
        AddRow(Create_tblF4806DS(formType), "PayeeSocialSecurity", "581000001", "PayeeName", "PAYEE " & formType, "F4806Paid01", paid, "F4806With01", withheld)
    End Sub

    ' Opens the screen as a user does: a main menu, then its entry; returns the new screen.
    Private Shared Function Open(Of T As Form)(ByVal entry As Func(Of frmMainMenu, MenuItem)) As T
        Return OnUi(Function()
                        Dim before As New List(Of Form)(frmMain.MdiChildren)
                        Dim menu As New frmMainMenu
                        OpenForm(menu)
                        entry(menu).PerformClick()
                        For Each f As Form In frmMain.MdiChildren
                            If TypeOf f Is T AndAlso Not before.Contains(f) Then Return DirectCast(f, T)
                        Next
                        Return Nothing
                    End Function)
    End Function

    ' Types into a box and leaves it: the box's own Validating handlers run.
    Private Shared Sub Enter(ByVal box As Control, ByVal text As String)
        OnUi(Sub()
                 box.Text = text
                 GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New CancelEventArgs})
             End Sub)
    End Sub

    Private Shared Function Amount(ByVal box As Control) As Decimal
        Return OnUi(Function() CDec(box.Text))
    End Function

    Private Shared Function Saved(ByVal sql As String) As DataRow
        Return OnUi(Function() PopulateDataset(Nothing, sql).Tables(0).Rows(0))
    End Function

    Private Shared Function SavedMessage() As String
        Return GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!")
    End Function

    ' Clicks Print; returns what the print stand-in wrote (Prints/<report>_<time>.txt) meanwhile.
    Private Shared Function Print(ByVal button As Button) As String
        Dim before As List(Of String) = PrintFiles()
        Dim text As String = ""
        Click(button)
        For Each file As String In PrintFiles()
            If Not before.Contains(file) Then text &= IO.File.ReadAllText(file)
        Next
        Return text
    End Function

    Private Shared Sub FillAddress(ByVal f As frm4806B1)
        Enter(f.PhysicalAddress1, "CALLE SOL 12")
        Enter(f.PhysicalMunicipality, "PONCE")
        Enter(f.PhysicalState, "PR")
        Enter(f.PhysicalZipCode, "00731")
    End Sub

    <Fact>
    Public Sub Form4806B1ShowsTotalsTakesMonthsSavesReopensAndPrints()
        Company()
        Answer()
        Dim f As frm4806B1 = Open(Of frm4806B1)(Function(m) m.Menu4806B1)
        Assert.Equal(1000D, Amount(f.F4806B1_C1_L01))
        Assert.Equal(100D, Amount(f.TotalAmountWith))

        ' A negative month is refused with its message; then the year is distributed.
        Enter(f.TaxPaid01, "-5")
        Assert.NotEqual("", OnUi(Function() f.CEGError.GetError(f.TaxPaid01)))
        Enter(f.TaxPaid01, "1000")
        Assert.Equal("", OnUi(Function() f.CEGError.GetError(f.TaxPaid01)))
        ' A text that is no amount becomes 0.00 when the box is left.
        Enter(f.F4806B1_C3_L04, "1O")
        Assert.Equal("0.00", OnUi(Function() f.F4806B1_C3_L04.Text))
        Enter(f.TaxWitheld01, "100")
        Enter(f.TaxDeposit01, "120")
        Enter(f.F4806B1_C5_L01, "120")
        ' Line 1: C4 = C2 - C3 = 100, deposited 120 gives 20 excess (C6) and nothing due (C7).
        Assert.Equal(20D, Amount(f.F4806B1_C6_L01))
        Assert.Equal(0D, Amount(f.F4806B1_C7_L01))
        Assert.Equal(20D, Amount(f.CreditForward))
        FillAddress(f)
        Click(f.cmdSave)
        Assert.Equal(SavedMessage(), Assert.Single(Messages))

        Click(f.cmdCancel)
        f = Open(Of frm4806B1)(Function(m) m.Menu4806B1)
        Assert.Equal(1000D, Amount(f.TaxPaid01))
        Assert.Equal(120D, Amount(f.TaxDeposit01))
        Assert.Equal(20D, Amount(f.CreditForward))
        Assert.Equal("PONCE", OnUi(Function() f.PhysicalMunicipality.Text))

        Dim printed As String = Print(f.cmdPrint)
        Assert.Contains("Report: rpt4806B1P1", printed)
        Assert.Contains("Report: rpt4806B1P2", printed)
        Assert.Contains("[qry4806B1] 1 row(s)", printed)
    End Sub

    <Fact>
    Public Sub Form48030ShowsTotalsTakesCodesThroughPickersSavesReopensAndPrints()
        Company()
        Answer()
        Dim f As frm48030 = Open(Of frm48030)(Function(m) m.Menu48030)
        Assert.Equal(2000D, Amount(f.F48030_C1_L01))
        Assert.Equal(580D, Amount(f.TotalAmountWith))
        Assert.Equal(78, OnUi(Function() f.CodeTMP.Items.Count))

        OnUi(Sub() f.CodeTMP.SelectedIndex = f.CodeTMP.FindStringExact("Ponce"))
        Assert.Equal("58", OnUi(Function() f.CodeSelected.Text))
        WhenShown(Of frmIndustrialCodes)(Sub(d)
                                             d.lstCodes.SelectedValue = "2834"
                                             d.cmdOK.PerformClick()
                                         End Sub)
        OnUi(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.lblIndCode, New Object() {New LinkLabelLinkClickedEventArgs(f.lblIndCode.Links(0))}))
        Assert.Equal("2834", OnUi(Function() f.IndustrialCode.Text))
        Enter(f.TypeOfIndustry, "FARMACEUTICA")
        Enter(f.TaxPaid01, "2000")
        Enter(f.TaxWitheld01, "580")
        Enter(f.TaxDeposit01, "580")
        Enter(f.F48030_C3_L01, "580")
        ' A text that is no amount in column 3 becomes 0.00, and the column's total is recomputed.
        Enter(f.F48030_C3_L02, "2O0")
        Assert.Equal("0.00", OnUi(Function() f.F48030_C3_L02.Text))
        Assert.Equal(580D, Amount(f.TotalAmountDeposit))
        Click(f.cmdSave)
        Assert.Equal(SavedMessage(), Assert.Single(Messages))

        Click(f.cmdCancel)
        f = Open(Of frm48030)(Function(m) m.Menu48030)
        Assert.Equal("Ponce", OnUi(Function() f.CodeTMP.Text))
        Assert.Equal("2834", OnUi(Function() f.IndustrialCode.Text))
        Assert.Equal(2000D, Amount(f.TaxPaid01))

        Dim printed As String = Print(f.cmdPrint)
        Assert.Contains("Report: rpt48030P1", printed)
        Assert.Contains("Report: rpt48030P2", printed)
        Assert.Contains("IndustrialCode=2834", printed)
    End Sub

    <Fact>
    Public Sub Form4805ShowsTheTotalsOfEachPickedTypeAndPrintsThem()
        Company()
        Answer()
        Dim f As frm4805 = Open(Of frm4805)(Function(m) m.Menu4805)

        OnUi(Sub() f.RadioButton2.Checked = True)
        Assert.Equal(FormatCurrency(1000D), OnUi(Function() f.txtAmountPaid.Text))
        Assert.Equal("1", OnUi(Function() f.txtNumberDocuments.Text))
        OnUi(Sub() f.RadioButton3.Checked = True)
        Assert.Equal(FormatCurrency(580D), OnUi(Function() f.txtAmountWithheld.Text))
        OnUi(Sub() f.RadioButton1.Checked = True)
        Assert.Equal("0", OnUi(Function() f.txtNumberDocuments.Text))
        Answer()
        Assert.Equal("", Print(f.cmdPrint))
        Assert.Equal(GetTextLanguage("You don't have information to print this Form", "Usted no tiene información para imprimir este formulario."), Assert.Single(Messages))

        OnUi(Sub() f.RadioButton3.Checked = True)
        Dim printed As String = Print(f.cmdPrint)
        Assert.Contains("Report: rpt4805", printed)
        Assert.Contains("InfSelected=3", printed)
    End Sub

    ' On a file with no employee and no payee, the three summary screens show 0.00 and close.
    <Fact>
    Public Sub SummaryScreensOpenWithZerosAndCloseOnAFileWithNoRows()
        NewCompanyFile()
        Answer()
        ' A seven-digit company phone is shown as it is stored.
        ExecuteSQLStatement("UPDATE tblEntityInfo SET CompanyPhone = '5551234'")
        Dim r3 As frm499R3 = Open(Of frm499R3)(Function(m) m.Menu499R3)
        Assert.Equal("0|0.00|0.00|5551234", OnUi(Function() r3.TotalW2.Text & "|" & r3.F499R301.Text & "|" & r3.F499R305.Text & "|" & r3.CompanyPhoneTmp.Text))
        OnUi(Sub() r3.MenuClose.PerformClick())
        Dim b1 As frm4806B1 = Open(Of frm4806B1)(Function(m) m.Menu4806B1)
        Assert.Equal(0D, Amount(b1.F4806B1_C1_L01))
        Assert.Equal(0D, Amount(b1.TotalAmountWith))
        ' Yes to saving keeps a screen that fails its checks open; No closes it.
        OnUi(Sub() b1.MenuClose.PerformClick())
        Assert.False(OnUi(Function() b1.IsDisposed))
        Answer(MsgBoxResult.No)
        OnUi(Sub() b1.MenuClose.PerformClick())
        Dim f As frm48030 = Open(Of frm48030)(Function(m) m.Menu48030)
        Assert.Equal(0D, Amount(f.F48030_C2_L10))
        Assert.Equal(0D, Amount(f.TotalAmountPaid))
        Assert.Equal(78, OnUi(Function() f.CodeTMP.Items.Count))
        Answer(MsgBoxResult.No)
        OnUi(Sub() f.Menu_Cerrar.PerformClick())
        Assert.True(OnUi(Function() r3.IsDisposed AndAlso b1.IsDisposed AndAlso f.IsDisposed))
    End Sub

    ' frm4806B1 refuses to save while a monthly total differs from Part I, and marks both totals.
    <Fact>
    Public Sub MonthDistributionMustMatchPartOne()
        Company()
        Answer()
        Dim f As frm4806B1 = Open(Of frm4806B1)(Function(m) m.Menu4806B1)
        FillAddress(f)
        Enter(f.TaxPaid01, "999.99")
        Enter(f.TaxWitheld01, "100")
        Click(f.cmdSave)
        Assert.DoesNotContain(SavedMessage(), Messages)
        Assert.NotEqual("", OnUi(Function() f.CEGError.GetError(f.TotalTaxPaid)))
        Assert.Equal("", OnUi(Function() f.CEGError.GetError(f.TotalTaxWitheld)))
        Assert.Equal(0D, CDec(Saved("SELECT TaxPaid01 FROM tblF4806B1")("TaxPaid01")))
    End Sub

    ' frm48030 refuses to save without its type of industry and industrial code.
    <Fact>
    Public Sub Form48030RequiresIndustryAndIndustrialCode()
        Company()
        Answer()
        Dim f As frm48030 = Open(Of frm48030)(Function(m) m.Menu48030)
        Enter(f.TaxPaid01, "2000")
        Enter(f.TaxWitheld01, "580")
        Click(f.cmdSave)
        Assert.DoesNotContain(SavedMessage(), Messages)
        Assert.NotEqual("", OnUi(Function() f.CEGError.GetError(f.TypeOfIndustry)))
        Assert.NotEqual("", OnUi(Function() f.CEGError.GetError(f.IndustrialCode)))
    End Sub

    ' The amount to pay must equal the total difference only when more was withheld than paid;
    ' otherwise it is adjusted, with a message.
    <Fact>
    Public Sub AmountToPayIsAdjustedToTheDifference()
        Dim rules As New ValidateInfo.SummaryAndReconciliation
        Dim given As Decimal = 150D
        Answer()
        Assert.False(OnUi(Function() rules.ValidAmountToPaid(given, 1200D, 1000D, 200D)))
        Assert.Equal(200D, given)
        Assert.Single(Messages)
        given = 150D
        Assert.True(rules.ValidAmountToPaid(given, 900D, 1000D, 200D))
        Assert.True(rules.ValidAmountToPaid(given, 1200D, 1000D, 150D))
        Assert.Equal(150D, given)
    End Sub

    ' The presence and length rules of the reconciliation's address, state and zip boxes.
    <Fact>
    Public Sub AddressRulesOfTheReconciliation()
        Dim rules As New ValidateInfo.SummaryAndReconciliation
        Dim msg As String = ""
        Assert.False(rules.ValidAddress("ABC", msg)) : Assert.NotEqual("", msg)
        Assert.True(rules.ValidAddress("ABCD", ""))
        Assert.False(rules.ValidCity("", ""))
        Assert.False(rules.ValidState("PRI", ""))
        Assert.True(rules.ValidState("PR", ""))
        Assert.False(rules.ValidZipCode("0073", ""))
        Assert.True(rules.ValidZipCodeExt("", ""))
        Assert.False(rules.ValidZipCodeExt("123", ""))
        Assert.True(rules.ValidMonthDistribution(100.0D, 100D, ""))
        Assert.False(rules.ValidMonthDistribution(100D, 100.01D, ""))
    End Sub

End Class
