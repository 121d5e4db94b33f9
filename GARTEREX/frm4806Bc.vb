' Edits one record of tblF4806Bc through controls bound to the shared AmendedDS dataset, then
' saves it and prints it as Crystal Reports. The constructor's ID picks the mode: zero means a new
' record, which hides printing and makes SaveChanges insert a copy of the edited row as a new row.
' Any other ID positions the binding on the row with that F4806IDc. Load runs in a fixed order:
' language, hidden key controls, binding, splitting the social security number, then amount
' formatting. Save, print and cancel each run ValidateInformation before SaveChanges, and closing
' always opens the main menu.
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class frm4806Bc
    ''' <summary>
    ''' Entity information dataset, reloaded before each single-record print by PrintReport4806 and
    ''' PrintAgent_Click.
    ''' </summary>
    Dim DSComp As DataSet
    ''' <summary>
    ''' Table name used for bindings, binding-context lookups, SQL generation and updates, so it
    ''' must match the table name inside AmendedDS.
    ''' </summary>
    Dim FormTable As String = "tblF4806Bc"
    Dim PrimaryKey As String = "F4806IDc"
    ''' <summary>
    ''' BindControls binds only controls whose Tag equals DataTag or PrimaryTag.
    ''' </summary>
    Dim DataTag As String = "480Data"
    Dim PrimaryTag As String = "PrimaryKey"
    ''' <summary>
    ''' Kept as text and converted back with CDbl; "0" means no specific record, and every mode
    ''' check compares it with 0.
    ''' </summary>
    Dim FilterF4806ID As String
	Dim frm As New frmReportViewer
	
	Public Sub New(Optional ByVal F4806ID As Integer = 0)
		MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' With the default argument this becomes "0", which selects new-record mode.
        FilterF4806ID = CStr(F4806ID)
	End Sub

    Private Sub frm4806B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetFormLanguage()
        ' These bound controls are shrunk to zero size rather than removed, so they stay in
        ' Controls and still get bound. Their Text carries values such as PayeeSocialSecurity and
        ' EFiled between the row and the code.
        F4806IDc.Height = 0
        F4806IDc.Width = 0
        F4806ID.Height = 0
        F4806ID.Width = 0
        TypeOfWithholding.Height = 0
        TypeOfWithholding.Width = 0
        EFiled.Height = 0
        EFiled.Width = 0
        PayeeSocialSecurity.Height = 0
        PayeeSocialSecurity.Width = 0
        EntityID.Height = 0
        EntityID.Width = 0
        DuplicAmend.Height = 0
        DuplicAmend.Width = 0
        Print4806A.Visible = False
        Print4806C.Visible = False
        ' A new record has no stored row to print, so both print entry points are hidden.
        If CDbl(FilterF4806ID) = 0 Then
            cmdImprimir.Visible = False
            MenuPrint.Visible = False
        End If
        ' Order matters: SetUnboundControls reads PayeeSocialSecurity, which only holds data after
        ' binding, and FormatFields reformats the amounts the binding has just filled.
        BindControls()
        SetUnboundControls()
        FormatFields()
    End Sub
    Private Sub frm4806B_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Runs on every close path (save, cancel, menu or window close), so the main menu is
        ' always reopened.
        Dim frm As New frmMainMenu
        OpenForm(frm)
    End Sub
    Private Sub CEGContextMenu_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        Dim mnuItem As MenuItem
        ' The menu is rebuilt on each popup, and clearing it first stops the undo item from piling
        ' up.
        CEGContextMenu.MenuItems.Clear()
        mnuItem = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), _
            New System.EventHandler(AddressOf UndoChanges_Clicked))
        CEGContextMenu.MenuItems.Add(mnuItem)
    End Sub

    ''' <summary>
    ''' Does the same as MenuUndo_Click and acts on the current position of the FormTable binding.
    ''' </summary>
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        ' This brings back the current row as it was read or last saved.
        UndoCurrentEdit(BindingContext(AmendedDS, FormTable))
    End Sub

    Private Sub SaveChanges()
        ' Pushes pending control edits into the current row before the row is copied or checked
        ' for changes.
        BindingContext(AmendedDS, FormTable).EndCurrentEdit()
        ' New-record path: loads FormTable into a fresh dataset, copies every column of
        ' AmendedDS's first row except F4806IDc into a new row, and writes that row. AmendedDS
        ' must hold at least one row, or Rows(0) throws.
        If CDbl(FilterF4806ID) = 0 Then
            Dim ThisDS As DataSet
            Dim SourceRow, TargetRow As DataRow
            Dim thisCol As DataColumn
            ThisDS = Create_tblF4806cDS("B"c)
            ThisDS = PopulateDataset(ThisDS, GenerateSQLStatement(FormTable))

            TargetRow = ThisDS.Tables(0).NewRow
            SourceRow = AmendedDS.Tables(0).Rows(0)

            For Each thisCol In AmendedDS.Tables(0).Columns
                ' The key column is skipped so the inserted row does not reuse the source row's
                ' key value.
                If thisCol.ColumnName <> "F4806IDc" Then
                    TargetRow(thisCol.ColumnName) = SourceRow(thisCol.ColumnName)
                End If
            Next
            ' The target table is looked up by FormTable, so the dataset built by
            ' Create_tblF4806cDS("B"c) must name its table the same way.
            ThisDS.Tables(FormTable).Rows.Add(TargetRow)
            UpdateDataset(ThisDS, FormTable)

        Else
            BindingContext(AmendedDS, FormTable).EndCurrentEdit()
            ' For an edited existing record, setting the bound EFiled text changes that column in
            ' the row. The following EndCurrentEdit commits it before UpdateDataset writes.
            If AmendedDS.HasChanges Then
                EFiled.Text = "False"
                BindingContext(AmendedDS, FormTable).EndCurrentEdit()
            End If
            UpdateDataset(AmendedDS, FormTable)
        End If
    End Sub

    ''' <summary>
    ''' Runs each field check in turn: ErrMsg is reset, the validator fills it, and SetError shows
    ''' it, so an empty message clears an earlier error icon. ErrCount counts failures, and the
    ''' function returns True only when it stays zero. The bank-account, interest and amounts-paid
    ''' checks run only while no earlier check has failed.
    ''' </summary>
    Private Function ValidateInformation() As Boolean

        Dim ErrCount As Integer
        Dim thisBasicInfo As New ValidateInfo.BasicInfo
        Dim this480BInfo As New ValidateInfo.F480WagesInfo

        ErrCount = 0
        Dim ErrMsg As String = ""
        If Not thisBasicInfo.ValidFirstName(PayeeName.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeName, ErrMsg)

        ErrMsg = ""
        If Not thisBasicInfo.ValidAddress(PayeeAddress1.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeAddress1, ErrMsg)

        ErrMsg = ""
        If Not thisBasicInfo.ValidCity(PayeeCity.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeCity, ErrMsg)

        ErrMsg = ""
        If Not thisBasicInfo.ValidState(PayeeState.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeState, ErrMsg)

        ErrMsg = ""
        If Not thisBasicInfo.ValidZipCode(PayeeZipCode.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeZipCode, ErrMsg)

        ErrMsg = ""
        If Not thisBasicInfo.ValidZipCodeExt(PayeeZipCodeExt.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeZipCodeExt, ErrMsg)
        ErrMsg = ""
        Dim SocSecNo As String
        ' Joins the three boxes without separators, e.g. "123", "45" and "6789" give "123456789";
        ' any error is shown next to SocCont3.
        SocSecNo = SocCont1.Text & SocCont2.Text & SocCont3.Text
        If Not thisBasicInfo.ValidSocialSecurityNo(SocSecNo, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(SocCont3, ErrMsg)

        Dim TotalPaid, TotalWithh As Decimal
        ErrMsg = ""
        If ErrCount = 0 Then
            If Not this480BInfo.BankAccount(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                ErrCount += 1
            End If
            CEGError.SetError(BankAccountNumber, ErrMsg)
        End If
        ErrMsg = ""
        If ErrCount = 0 Then
            If Not this480BInfo.Interest(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                ErrCount += 1
            End If
            CEGError.SetError(F4806Paid06, ErrMsg)
        End If
        ErrMsg = ""
        ' Each of the ten paid/withheld pairs goes to WithheldMissing, and the message is shown on
        ' the withheld box. CDec throws if either box holds non-numeric text, which the currency
        ' validation and FormatFields normally prevent.
        TotalPaid = CDec(F4806Paid01.Text)
        TotalWithh = CDec(F4806With01.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With01, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid02.Text)
        TotalWithh = CDec(F4806With02.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With02, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid03.Text)
        TotalWithh = CDec(F4806With03.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With03, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid04.Text)
        TotalWithh = CDec(F4806With04.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With04, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid05.Text)
        TotalWithh = CDec(F4806With05.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With05, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid06.Text)
        TotalWithh = CDec(F4806With06.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With06, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid07.Text)
        TotalWithh = CDec(F4806With07.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With07, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid08.Text)
        TotalWithh = CDec(F4806With08.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With08, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid09.Text)
        TotalWithh = CDec(F4806With09.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With09, ErrMsg)

        ErrMsg = ""
        TotalPaid = CDec(F4806Paid10.Text)
        TotalWithh = CDec(F4806With10.Text)
        If Not this480BInfo.WithheldMissing(TotalPaid, TotalWithh, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(F4806With10, ErrMsg)

        ErrMsg = ""
        If ErrCount = 0 Then
            ' The ten paid amounts are passed in line order, 1 through 10, and are checked only
            ' when everything else passed.
            If this480BInfo.ValidAmountsPaid(New Decimal() {CDec(F4806Paid01.Text), CDec(F4806Paid02.Text), CDec(F4806Paid03.Text), CDec(F4806Paid04.Text), CDec(F4806Paid05.Text), CDec(F4806Paid06.Text), CDec(F4806Paid07.Text), CDec(F4806Paid08.Text), CDec(F4806Paid09.Text), CDec(F4806Paid10.Text)}) = False Then
                ErrCount += 1
            End If
        End If
        If ErrCount = 0 Then
            ' The combined number is written to the bound hidden control only on success, so
            ' SaveChanges stores the validated nine-digit value.
            PayeeSocialSecurity.Text = SocSecNo
        End If
        ' IIf returns Object, and Option Strict Off lets it convert to the Boolean result.
        Return IIf(ErrCount = 0, True, False)
    End Function
    ''' <summary>
    ''' A negative amount sets the message and cancels, so focus stays in the box. Otherwise the
    ''' text is rewritten with two decimals, e.g. 1234.5 becomes "1,234.50" under an en-US culture.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        ' Non-numeric text makes the Decimal conversion raise error 13 (type mismatch), which the
        ' handler below catches.
        On Error GoTo Trap
        Dim ErrMsg As String = ""
        If CType(sender.Text, Decimal) < 0 Then
            ErrMsg = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            sender.Text = FormatNumber(CDec(sender.Text), 2)
        End If
        CEGError.SetError(sender, ErrMsg)
        Exit Sub
Trap:
        Select Case Err.Number
            Case 13
                ' Non-numeric input such as "abc" is replaced by "0.00" and focus is allowed to
                ' leave; no error icon is set.
                sender.Text = "0.00"
                e.Cancel = False
                Exit Sub
        End Select

        ' Any other error is only reported; e.Cancel keeps whatever value it had.
        MsgBox(CType(Err.Number, String) & "-->" & Err.Description)
    End Sub
    ''' <summary>
    ''' Binds each tagged control's Text to the FormTable column with the same name as the control,
    ''' so control names must match column names. OnPropertyChanged writes every change straight
    ''' into the row.
    ''' </summary>
    Private Sub BindControls()
        Dim ctl As Control
        For Each ctl In Controls
            If ctl.Tag = DataTag Or ctl.Tag = PrimaryTag Then
                ctl.DataBindings.Add(New Binding("Text", AmendedDS, FormTable & "." & ctl.Name, False, DataSourceUpdateMode.OnPropertyChanged))
            End If
        Next
        Dim ThisRecord As Long
        ' For an existing record, a DataView sorted by F4806IDc locates the requested row. If the
        ' ID is absent, Find returns -1 and indexing the view with it throws.
        If CDbl(FilterF4806ID) <> 0 Then
            ThisRecord = 0
            Dim myView As New DataView(AmendedDS.Tables(0))
            myView.Sort = "F4806IDc"
            ' Find returns an index in the view sorted by F4806IDc; the binding position is that
            ' row's index in the table.
            ThisRecord = myView.Find(FilterF4806ID)
            BindingContext(AmendedDS, FormTable).Position = AmendedDS.Tables(0).Rows.IndexOf(myView(ThisRecord).Row)
        End If
    End Sub
    ''' <summary>
    ''' Splits the stored number 3-2-4, e.g. "123456789" gives "123", "45" and "6789". Empty text
    ''' leaves the boxes as they are, and non-empty text shorter than nine characters makes
    ''' Substring throw.
    ''' </summary>
    Private Sub SetUnboundControls()
        If PayeeSocialSecurity.Text <> String.Empty Then
            SocCont1.Text = PayeeSocialSecurity.Text.Substring(0, 3)
            SocCont2.Text = PayeeSocialSecurity.Text.Substring(3, 2)
            SocCont3.Text = PayeeSocialSecurity.Text.Substring(5, 4)
        End If
    End Sub
    ''' <summary>
    ''' Rewrites all twenty amount boxes with two decimals. Each box must hold numeric text, or CDec
    ''' throws.
    ''' </summary>
    Private Sub FormatFields()
        F4806With01.Text = FormatNumber(CDec(F4806With01.Text), 2)
        F4806With02.Text = FormatNumber(CDec(F4806With02.Text), 2)
        F4806With03.Text = FormatNumber(CDec(F4806With03.Text), 2)
        F4806With04.Text = FormatNumber(CDec(F4806With04.Text), 2)
        F4806With05.Text = FormatNumber(CDec(F4806With05.Text), 2)
        F4806With06.Text = FormatNumber(CDec(F4806With06.Text), 2)
        F4806With07.Text = FormatNumber(CDec(F4806With07.Text), 2)
        F4806With08.Text = FormatNumber(CDec(F4806With08.Text), 2)
        F4806With09.Text = FormatNumber(CDec(F4806With09.Text), 2)
        F4806With10.Text = FormatNumber(CDec(F4806With10.Text), 2)
        F4806Paid01.Text = FormatNumber(CDec(F4806Paid01.Text), 2)
        F4806Paid02.Text = FormatNumber(CDec(F4806Paid02.Text), 2)
        F4806Paid03.Text = FormatNumber(CDec(F4806Paid03.Text), 2)
        F4806Paid04.Text = FormatNumber(CDec(F4806Paid04.Text), 2)
        F4806Paid05.Text = FormatNumber(CDec(F4806Paid05.Text), 2)
        F4806Paid06.Text = FormatNumber(CDec(F4806Paid06.Text), 2)
        F4806Paid07.Text = FormatNumber(CDec(F4806Paid07.Text), 2)
        F4806Paid08.Text = FormatNumber(CDec(F4806Paid08.Text), 2)
        F4806Paid09.Text = FormatNumber(CDec(F4806Paid09.Text), 2)
        F4806Paid10.Text = FormatNumber(CDec(F4806Paid10.Text), 2)

    End Sub

    ''' <summary>
    ''' Only the English setting assigns text here; for any other language the designer's text stays
    ''' unchanged.
    ''' </summary>
    Private Function SetFormLanguage()

        If AppInfo.Language = EngLang Then
            Me.Text = "FORM 480.6B INFORMATIVE RETURN INCOME  SUBJECT  TO WITHHOLDING"
            lblTitle1.Text = "PAYEE'S   INFORMATION"
            lblTitle2.Text = "       FORM 480.6B   INFORMATION"
            lblTitle3.Text = "TYPE OF INCOME"
            lblTitle4.Text = "AMOUNT WITHHELD"
            lblTitle5.Text = "AMOUNT PAID"
            lblName.Text = "Name and Last Name or Entity Name"
            lblAddress.Text = "Postal Address"
            lblMunicipality.Text = "Municipality"
            lblState.Text = "Country"
            lblZipCode.Text = "Zip Code"
            lblSSN1.Text = "Social Security No."
            lblSSN2.Text = "or Employer's Ident. No."
            lblBankAcctNum.Text = "Bank Account Number"
            lblControl.Text = "Control Number"
            lbl1.Text = "1. Payments for Services Rendered by Individuals"
            lbl2.Text = "2. Payments for Services Rendered by Corporations"
            lbl2A.Text = "and Partnerships"
            lbl3.Text = "3. Payments for Judicial or Extrajudicial Indemnification"
            lbl4.Text = "4. Dividends"
            lbl5.Text = "5. Partnerships Distributions"
            lbl6.Text = "6. Interest (except IRA)"
            lbl7.Text = "7. Dividends from Industrial Development Income"
            lbl7A.Text = "(Act 26 of June 2, 1978)"
            lbl8.Text = "8. Dividends from Industrial Development Income"
            lbl8A.Text = "(Act 8 of January 24, 1987)"
            lbl9.Text = "9. Pension Plans Distributions"
            lbl10.Text = " 10. Other Payments"
            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
            cmdImprimir.Text = "Print"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
            MenuCalc.Text = "Calculator"
            Print4806B.Text = "All 480.6B"
            PrintAgent.Text = "Copy of Withholding Agent"
        End If
    End Function
    ''' <summary>
    ''' Prints the current record once: it loads entity info, reloads Spec4806Rec filtered to the
    ''' current key, and sets the Amended parameter to True before binding the report tables. The
    ''' last SetDataSource call on tbl4806X decides its rows, so the report reads Spec4806Rec.
    ''' </summary>
    Private Function PrintReport4806(ByVal Report4806)
        Dim ThisParamDV As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim AmendedPV As CrystalDecisions.Shared.ParameterValues
        AmendedPV = New CrystalDecisions.Shared.ParameterValues
        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
        FilteredRecordToPrint()
        ThisParamDV.Value = True
        AmendedPV.Add(ThisParamDV)
        Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(AmendedPV)
        Report4806.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
        Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
        Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
        ' One copy, not collated, with 0 and 0 as the start and end pages.
        Report4806.PrintToPrinter(1, False, 0, 0)
    End Function
    ''' <summary>
    ''' Validates and saves, then prints the chosen form from its whole table: 1 prints rpt4806A
    ''' from tblF4806Ac, 2 prints rpt4806B from AmendedDS, and 3 prints rpt4806C from tblF4806Cc.
    ''' Any other value prints nothing but still toggles the hourglass.
    ''' </summary>
    Private Function PrintReport4806CorrAll(ByVal ABC As Byte)
        If ValidateInformation() = False Then
            Exit Function
        End If
        SaveChanges()
        ' These locals shadow the class field DSComp and the shared report dataset, so this method
        ' leaves those unchanged.
        Dim DSComp, Spec4806RecA, Spec4806RecC As DataSet
        Dim ThisPDV As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim ThisPV As CrystalDecisions.Shared.ParameterValues
        ThisPDV = New CrystalDecisions.Shared.ParameterDiscreteValue
        ThisPV = New CrystalDecisions.Shared.ParameterValues

        Dim TableDS As String = "tblEntityInfo"

        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement(TableDS))
        cHourglass(True)
        Select Case ABC
            Case 1
                Dim SpecB4806 As New rpt4806A
                Spec4806RecA = Create_tblF4806cDS("A"c)

                Spec4806RecA = PopulateDatasetRpt(Spec4806RecA, GenerateSQLStatement("tblF4806Ac"))
                ' Each branch sets the Amended parameter to True on its own report instance, then
                ' closes and disposes that instance after printing.
                ThisPDV.Value = True
                ThisPV.Add(ThisPDV)

                SpecB4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(ThisPV)
                SpecB4806.Database.Tables("tbl4806X").SetDataSource(Spec4806RecA.Tables(0))
                SpecB4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                SpecB4806.PrintToPrinter(1, False, 0, 0)
                SpecB4806.Close()
                SpecB4806.Dispose()
            Case 2
                Dim SpecB4806 As New rpt4806B
                ThisPDV.Value = True
                ThisPV.Add(ThisPDV)
                SpecB4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(ThisPV)
                SpecB4806.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
                SpecB4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                SpecB4806.PrintToPrinter(1, False, 0, 0)
                SpecB4806.Close()
                SpecB4806.Dispose()
            Case 3
                Dim SpecB4806 As New rpt4806C
                Spec4806RecC = Create_tblF4806cDS("C"c)
                Spec4806RecC = PopulateDatasetRpt(Spec4806RecC, GenerateSQLStatement("tblF4806Cc"))
                ThisPDV.Value = True
                ThisPV.Add(ThisPDV)
                SpecB4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(ThisPV)
                SpecB4806.Database.Tables("tbl4806X").SetDataSource(Spec4806RecC.Tables(0))
                SpecB4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                SpecB4806.PrintToPrinter(1, False, 0, 0)
                SpecB4806.Close()
                SpecB4806.Dispose()
        End Select
        cHourglass(False)
    End Function
    ''' <summary>
    ''' Builds a filter from the current key, e.g. F4806IDc text "42" gives "F4806IDc=42". CType
    ''' throws if the key text is empty or not numeric. The filtered rows go into Spec4806Rec.
    ''' </summary>
    Public Sub FilteredRecordToPrint()
        Dim SelectionFormula As String
        SelectionFormula = PrimaryKey & "=" & CType(F4806IDc.Text, Long)
        Spec4806Rec = Create_tblF4806cDS("B"c)
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, SelectionFormula))
    End Sub

    ''' <summary>
    ''' Only valid data reaches the confirmation prompt. After saving, AmendedDS is set to Nothing
    ''' and the form closes at once, since any later BindingContext(AmendedDS, ...) call would no
    ''' longer find the data.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Save this 480.6B?", "¿Desea Almacenar esta 480.6B?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                SaveChanges()
                AmendedDS = Nothing
                Me.Close()
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Commits the pending edit first so HasChanges also sees the edit still in progress.
        BindingContext(AmendedDS, FormTable).EndCurrentEdit()
        If AmendedDS.HasChanges Then
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' If validation fails, the form stays open with its error icons; answering No
                ' closes it without writing the changes.
                If ValidateInformation() Then
                    SaveChanges()
                    AmendedDS = Nothing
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
    ''' Validates and saves before printing, so the printed record is the stored one. This button is
    ''' only visible when a record ID was given.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If ValidateInformation() = False Then
            Exit Sub
        End If
        cHourglass(True)
        SaveChanges()
        Dim Spec As New rpt4806B
        PrintReport4806(Spec)
        Spec.Close()
        Spec.Dispose()
        cHourglass(False)

    End Sub
    ''' <summary>
    ''' Converts payee text fields to upper case when focus leaves them, so the stored values are
    ''' always upper case.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        PayeeName.Leave, PayeeState.Leave, PayeeCity.Leave, PayeeAddress2.Leave, PayeeAddress1.Leave
        Dim ThisText As TextBox
        ThisText = DirectCast(sender, TextBox)
        ThisText.Text = UCase(ThisText.Text)
    End Sub
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        F4806Paid01.Validating, F4806Paid02.Validating, _
        F4806Paid03.Validating, F4806Paid04.Validating, _
        F4806Paid05.Validating, F4806Paid06.Validating, _
        F4806Paid07.Validating, F4806Paid08.Validating, _
        F4806Paid09.Validating, F4806Paid10.Validating, _
        F4806With01.Validating, F4806With02.Validating, _
        F4806With03.Validating, F4806With04.Validating, _
        F4806With05.Validating, F4806With06.Validating, _
        F4806With07.Validating, F4806With08.Validating, _
        F4806With09.Validating, F4806With10.Validating

        ' Validates the edited box, then reformats all twenty amounts, so every box keeps
        ' two-decimal text.
        ValidateCurrency(sender, e)
        FormatFields()
    End Sub

    ''' <summary>
    ''' Accepts only digits and backspace; every other character is swallowed.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocCont1.KeyPress, _
        SocCont2.KeyPress, SocCont3.KeyPress, PayeeZipCode.KeyPress, PayeeZipCodeExt.KeyPress
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
            Exit Sub
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Accepts any non-digit character, including backspace, which the first branch already
    ''' catches; digits are blocked.
    ''' </summary>
    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayeeState.KeyPress, _
        PayeeCity.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
            Exit Sub
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub

    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        UndoCurrentEdit(BindingContext(AmendedDS, FormTable))
    End Sub

    ''' <summary>
    ''' The three print menu items differ only in the selector passed: 1, 2 or 3.
    ''' </summary>
    Private Sub Print4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806A.Click
        PrintReport4806CorrAll(1)
    End Sub
    Private Sub Print4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806B.Click
        PrintReport4806CorrAll(2)
    End Sub
    Private Sub Print4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806C.Click
        PrintReport4806CorrAll(3)
    End Sub
    ''' <summary>
    ''' Does the same as PrintReport4806 but with rpt4806BDup. Validation runs before the hourglass
    ''' is shown, so a failed check leaves the cursor unchanged.
    ''' </summary>
    Private Sub PrintAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAgent.Click
        If ValidateInformation() = False Then
            Exit Sub
        End If
        Dim ThisParamDV As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim AmendedPV As CrystalDecisions.Shared.ParameterValues
        AmendedPV = New CrystalDecisions.Shared.ParameterValues
        cHourglass(True)
        SaveChanges()
        Dim Spec As New rpt4806BDup
        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
        FilteredRecordToPrint()
        ThisParamDV.Value = True
        AmendedPV.Add(ThisParamDV)
        Spec.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(AmendedPV)
        Spec.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
        Spec.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
        Spec.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
        Spec.PrintToPrinter(1, False, 0, 0)
        Spec.Close()
        Spec.Dispose()
        cHourglass(False)

    End Sub

    ''' <summary>
    ''' Opens the calculator without touching the form's data.
    ''' </summary>
    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()

    End Sub

End Class
