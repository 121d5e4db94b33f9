''' <summary>
''' Windows form for entering, amending and printing a 480.6A return row held in AmendedDS under
''' table tblF4806Ac, where a constructor ID of 0 means a new record and any other ID selects an
''' existing one. On load it sets captions, binds every control tagged "480Data" or "PrimaryKey" to
''' the column of the same name, splits the stored social security number into three boxes and
''' formats the ten amount fields. Save, cancel and every print path first run ValidateInformation,
''' which writes the joined number back into the bound field only on success, and then SaveChanges,
''' so printed reports reflect the stored data. Print paths load entity info and a filtered record
''' into datasets, set the report's "Amended" parameter and send one copy to the printer; closing
''' the form always reopens the main menu.
''' </summary>
Public Class frm4806Ac

    ''' <summary>
    ''' Entity information loaded for the single-record print paths; refilled on each print.
    ''' </summary>
    Private DSComp As DataSet
    ''' <summary>
    ''' Table name used for binding, the BindingContext key and every UpdateDataset call; it must
    ''' match the table name inside AmendedDS.
    ''' </summary>
    Private FormTable As String = "tblF4806Ac"
    ''' <summary>
    ''' Key column name used to build the filter for FilteredRecordToPrint, e.g. "F4806IDc=42".
    ''' </summary>
    Private PrimaryKey As String = "F4806IDc"
    ''' <summary>
    ''' Tag values marking which controls BindControls binds; the bound column is the control's
    ''' Name, so each tagged control must be named after a column.
    ''' </summary>
    Private DataTag As String = "480Data"
    Private PrimaryTag As String = "PrimaryKey"
    ''' <summary>
    ''' Record ID kept as text; CDbl(FilterF4806ID) = 0 is the test for "new record" in Load,
    ''' BindControls and SaveChanges.
    ''' </summary>
    Private FilterF4806ID As String
    Private frm As New frmReportViewer

    Public Sub New(Optional ByVal F4806ID As Integer = 0)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The Integer default of 0 becomes "0", so a form opened without an ID works as a
        ' new-record entry.
        Me.FilterF4806ID = CStr(F4806ID)
    End Sub

#Region "Form Level Declarations"

#Region "F480A Forms genera code"
    Private Sub frm4806A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetFormLanguage()

        ' Key, filing flag, combined number and entity columns are shrunk to zero size instead of
        ' removed, so they stay in Me.Controls and get bound, keeping their values in reach of
        ' code such as SetUnboundControls and SaveChanges.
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

        Print4806B.Visible = False
        Print4806C.Visible = False
        ' A new record has nothing stored to print yet, so the print button and menu are hidden.
        If CDbl(FilterF4806ID) = 0 Then
            cmdImprimir.Visible = False
            MenuPrint.Visible = False
        End If

        ' Order matters: SetUnboundControls and FormatFields read Text values that exist only
        ' after BindControls has bound and positioned the controls.
        BindControls()
        SetUnboundControls()
        FormatFields()

    End Sub
    Private Sub frm4806A_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Runs on every close path (Save, Cancel, menu, window box), so the main menu is reopened
        ' whatever way the form is left.
        Dim f_RetMain As New frmMainMenu '' Retorno a pantalla anterior
        OpenForm(f_RetMain)

    End Sub


    'Context Menu Properties
    Private Sub CEGContextMenu_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        ' The menu is rebuilt on each popup; clearing first keeps repeated right-clicks from
        ' stacking duplicate Undo items.
        Me.CEGContextMenu.MenuItems.Clear()

        Dim undoMenu As New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New System.EventHandler(AddressOf UndoChanges_Clicked))

        Me.CEGContextMenu.MenuItems.Add(undoMenu)
    End Sub
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        'Try Revert Changes
        UndoCurrentEdit(Me.BindingContext(AmendedDS, FormTable))
    End Sub
    ''' <summary>
    ''' Writes the edited row back to the database, either as a fresh row (ID 0) or as an update of
    ''' AmendedDS.
    ''' </summary>
    Private Sub SaveChanges()

        ' Pushes any pending control edits into the current DataRow so the copy or update below
        ' sees them.
        Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
        Dim DS As DataSet
        Dim SQL As String
        Dim AllFields() As String
        Dim K As Integer
        Dim row As DataRow
        Dim oldrow As DataRow
        Dim COUNTER As Integer

        If CDbl(FilterF4806ID) = 0 Then        ' With an F-ID of 0 it is a New Record
            ' For a new record a separate dataset of the same table is filled, and a new row is
            ' built from the first row of AmendedDS.
            DS = Create_tblF4806cDS("A"c)
            DS = PopulateDataset(DS, GenerateSQLStatement(FormTable))

            row = DS.Tables(0).NewRow
            oldrow = AmendedDS.Tables(0).Rows(0)
            For Each column As DataColumn In AmendedDS.Tables(0).Columns
                ' Every column except the key F4806IDc is copied, so the new row is added with its
                ' key left unset.
                If column.ColumnName <> "F4806IDc" Then
                    row(column.ColumnName) = oldrow(column.ColumnName)
                End If
            Next
            DS.Tables(FormTable).Rows.Add(row)
            UpdateDataset(DS, FormTable)
        Else                                      'Modifying Existing Record
            Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
            ' An edited existing record gets its EFiled value set to "False"; the following
            ' EndCurrentEdit commits that change through the control's binding before
            ' UpdateDataset writes it.
            If AmendedDS.HasChanges Then
                EFiled.Text = "False"
                Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
            End If
            UpdateDataset(AmendedDS, FormTable)

        End If

    End Sub
    ''' <summary>
    ''' Checks the payee fields and amounts, showing or clearing an error icon per field, and
    ''' returns True only when no check failed.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim Info As New ValidateInfo.BasicInfo
        Dim F480Info As New ValidateInfo.F480WagesInfo
        Dim ErrCount As Integer
        Dim ErrMsg As String

        Dim Ssn As String
        Dim AmountPaid05 As Decimal

        ErrCount = 0
        ErrMsg = ""

        ' Each basic check runs regardless of earlier failures, and SetError with an empty ErrMsg
        ' clears any old icon, so all payee fields are re-marked on every call.
        If Not Info.ValidFirstName(PayeeName.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeName, ErrMsg)

        ErrMsg = ""
        If Not Info.ValidAddress(PayeeAddress1.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeAddress1, ErrMsg)

        ErrMsg = ""
        If Not Info.ValidCity(PayeeCity.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeCity, ErrMsg)

        ErrMsg = ""
        If Not Info.ValidState(PayeeState.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeState, ErrMsg)

        ErrMsg = ""
        If Not Info.ValidZipCode(PayeeZipCode.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeZipCode, ErrMsg)

        ErrMsg = ""
        If Not Info.ValidZipCodeExt(PayeeZipCodeExt.Text, ErrMsg) Then
            ErrCount += 1
        End If
        CEGError.SetError(PayeeZipCodeExt, ErrMsg)

        ErrMsg = ""
        ' The number is rebuilt from the three entry boxes, e.g. "123" & "45" & "6789" gives
        ' "123456789"; its error icon is placed on the last box.
        Ssn = SocCont1.Text & SocCont2.Text & SocCont3.Text
        If Not Info.ValidSocialSecurityNo(Ssn, ErrMsg, Nothing, PayeeSocialSecurity.Name) Then
            ErrCount += 1
        End If
        CEGError.SetError(SocCont3, ErrMsg)

        ErrMsg = ""
        ' The amount checks run only while ErrCount is still 0, so each one is skipped as soon as
        ' an earlier check has failed.
        If ErrCount = 0 Then
            ' CDec relies on F4806Paid05 holding numeric text, which ValidateCurrency and
            ' FormatFields keep in place.
            AmountPaid05 = CDec(F4806Paid05.Text)
            If Not F480Info.BankAccount(AmountPaid05, BankAccountNumber.Text) Then
                ErrCount += 1
            End If
            CEGError.SetError(BankAccountNumber, ErrMsg)
        End If
        ErrMsg = ""
        If ErrCount = 0 Then
            AmountPaid05 = CDec(F4806Paid05.Text)
            If Not F480Info.Interest(AmountPaid05, BankAccountNumber.Text) Then
                ErrCount += 1
            End If
            CEGError.SetError(F4806Paid05, ErrMsg)
        End If
        ErrMsg = ""
        If ErrCount = 0 Then
            If Not F480Info.ValidAmountsPaid(CDec(F4806Paid01.Text), CDec(F4806Paid02.Text), _
                                             CDec(F4806Paid03.Text), CDec(F4806Paid04.Text), _
                                             CDec(F4806Paid05.Text), CDec(F4806Paid06.Text), _
                                             CDec(F4806Paid07.Text), CDec(F4806Paid08.Text), _
                                             CDec(F4806Paid09.Text), CDec(F4806Paid10.Text)) Then

                ErrCount += 1
            End If
        End If
        ErrMsg = ""

        ' The combined number is copied into the bound field only when every check passed, so
        ' SaveChanges never stores a number that failed validation.
        If ErrCount = 0 Then
            PayeeSocialSecurity.Text = Ssn
        End If

        Return IIf(ErrCount = 0, True, False)

    End Function

    ''' <summary>
    ''' Handles one amount box: rejects a negative value, formats a valid one to two decimals, and
    ''' turns non-numeric text into 0.00.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        On Error GoTo SomeError

        Dim ErrorText As String = ""

        ' E.g. "-5" keeps focus with the error message, while "1234.5" becomes "1,234.50"
        ' (grouping on, leading zero on, no parentheses).
        If CDec(CType(sender, TextBox).Text) < 0 Then
            ErrorText = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            CType(sender, TextBox).Text = FormatNumber(CDec(CType(sender, TextBox).Text), 2, TriState.True, TriState.True, TriState.False)
        End If

        ' An empty ErrorText clears any icon left on the box by an earlier failed attempt.
        CEGError.SetError(sender, ErrorText)
        Exit Sub
SomeError:
        Dim ErrorNumber As Integer
        ErrorNumber = Err.Number
        ' Error 13 is the VB type-mismatch error that CDec raises on text such as "abc" or an
        ' empty box, so such input is replaced by "0.00" and focus may leave.
        If ErrorNumber = 13 Then
            CType(sender, TextBox).Text = "0.00"
            e.Cancel = False
        Else
            MsgBox(Err.Number & "-->" & Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Binds tagged controls with OnPropertyChanged, so each keystroke updates the DataRow, then
    ''' moves the current position to the requested record.
    ''' </summary>
    Private Sub BindControls()

        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If ctrl.Tag = DataTag Or ctrl.Tag = PrimaryTag Then
                ctrl.DataBindings.Add(New System.Windows.Forms.Binding("Text", AmendedDS, FormTable & "." & ctrl.Name, False, DataSourceUpdateMode.OnPropertyChanged))
            End If
        Next

        ' Filters individual record if we clicked on Report
        If Not CDbl(FilterF4806ID) = 0 Then
            ' The DataView is sorted on the key so Find can locate it; Find gives an index within
            ' the sorted view, which is mapped back to the row's index in the table because
            ' BindingContext positions follow table order. This relies on the ID being present,
            ' since Find returns -1 when no row matches.
            Dim pos As Long = 0

            ' Code added to initiate a Find call on the data
            ' View to change to that record in the manager
            Dim view1 As DataView = New DataView(AmendedDS.Tables(0))
            view1.Sort = "F4806IDc"
            pos = view1.Find(FilterF4806ID)
            Me.BindingContext(AmendedDS, FormTable).Position = AmendedDS.Tables(0).Rows.IndexOf(view1(pos).Row)
        End If
    End Sub
    Private Sub SetUnboundControls()
        ' A stored 9-digit value such as "123456789" splits into "123", "45", "6789"; Substring
        ' needs at least nine characters here.
        If Not PayeeSocialSecurity.Text = String.Empty Then
            SocCont1.Text = PayeeSocialSecurity.Text.Substring(0, 3)
            SocCont2.Text = PayeeSocialSecurity.Text.Substring(3, 2)
            SocCont3.Text = PayeeSocialSecurity.Text.Substring(5, 4)
        End If
    End Sub
    ''' <summary>
    ''' Reformats all ten amount boxes to two decimals with grouping; every box must already hold
    ''' numeric text or CDec raises an error.
    ''' </summary>
    Private Sub FormatFields()
        F4806Paid01.Text = FormatNumber(CDec(F4806Paid01.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid02.Text = FormatNumber(CDec(F4806Paid02.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid03.Text = FormatNumber(CDec(F4806Paid03.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid04.Text = FormatNumber(CDec(F4806Paid04.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid05.Text = FormatNumber(CDec(F4806Paid05.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid06.Text = FormatNumber(CDec(F4806Paid06.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid07.Text = FormatNumber(CDec(F4806Paid07.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid08.Text = FormatNumber(CDec(F4806Paid08.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid09.Text = FormatNumber(CDec(F4806Paid09.Text), 2, TriState.True, TriState.True, TriState.False)
        F4806Paid10.Text = FormatNumber(CDec(F4806Paid10.Text), 2, TriState.True, TriState.True, TriState.False)

    End Sub
    ''' <summary>
    ''' Sets English captions only when the app language is English; otherwise the captions set in
    ''' the designer stay.
    ''' </summary>
    Private Function SetFormLanguage()
        If AppInfo.Language = EngLang Then

            Me.Text = "FORM 480.6A AMENDED INFORMATIVE RETURN INCOME NOT SUBJECT " & _
                " TO WITHHOLDING"

            '' Title 1
            lblTitle1.Text = "PAYEE'S   INFORMATION"
            '' FORME 480.6
            lblTitle2.Text = "       FORM 480.6A   INFORMATION"

            ''Labels
            lblTitle3.Text = "TYPE OF INCOME"
            lblTitle4.Text = "AMOUNT PAID"
            lblName.Text = "Name and Last Name or Entity Name"
            lblAddress.Text = "Postal Address"
            lblMunicipality.Text = "Municipality"
            lblState.Text = "Country"
            lblZipCode.Text = "Zip Code"
            lblSSN1.Text = "Social Security No."
            lblSSN2.Text = "or Employer's Ident. No."
            lblBankAcctNum.Text = "Bank Account Number"

            ''Labels Amount Paid
            lbl1.Text = "  1. Payments for Services Rendered by Individuals"
            lbl2.Text = "  2. Payments for Services Rendered by Corporations and Partnerships"
            lbl3.Text = "  3. Commissions and Fees"
            lbl4.Text = "  4. Rents"
            lbl5.Text = "  5. Interest (except IRA)"
            lbl6.Text = "  6. Partnerships Distributions"
            lbl7.Text = "  7. Dividends"
            lbl8.Text = "  8. Pension Plans Distributions Not Subject to Withholding"
            lbl9.Text = "  9. Other Payments"
            lbl10.Text = "  10. Gross Proceeds"

            ''Buttons
            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
            cmdImprimir.Text = "Print"

            MenuFile.Text = "File"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
            MenuCalc.Text = "Calculator"
            Print4806A.Text = "All 480.6A"


            PrintAgent.Text = "Copy of Withholding Agent"


        End If
    End Function
    ''' <summary>
    ''' Validates and saves, then prints one copy of the report chosen by the selector: "1" for
    ''' 480.6A from AmendedDS, "2" for 480.6B and "3" for 480.6C from their own tables.
    ''' </summary>
    Private Function PrintReport4806CorrAll(ByVal ABC As Byte)

        If ValidateInformation() Then

            SaveChanges()

            Dim DSCompany As DataSet
            Dim filteredDC As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim paramFields As New CrystalDecisions.Shared.ParameterValues
            Dim SQL As String

            ' Set the Selection Formula
            SQL = "tblEntityInfo"
            DSCompany = Create_tblEntityInfoDS()
            ' The company block on every variant comes from tblEntityInfo, loaded fresh for each
            ' print.
            DSCompany = PopulateDatasetRpt(DSCompany, GenerateSQLStatement(SQL))

            cHourglass(True)

            Select Case ABC

                Case "1"
                    Dim Report4806 As New rpt4806A

                    ' The "Amended" report parameter is set True so the report prints in its
                    ' amended form.
                    filteredDC.Value = True      'This is an amended report
                    paramFields.Add(filteredDC)
                    Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(paramFields)

                    Report4806.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
                    Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSCompany.Tables(0))

                    ' PrintToPrinter(1, False, 0, 0) sends one uncollated copy of all pages to the
                    ' default printer; the report is then closed and disposed because it is built
                    ' anew on each call.
                    Report4806.PrintToPrinter(1, False, 0, 0)
                    Report4806.Close()
                    Report4806.Dispose()

                Case "2"
                    Dim Report4806 As New rpt4806B
                    Dim Spec4806rec4B As DataSet

                    ' The B and C variants pull their rows from tblF4806Bc and tblF4806Cc rather
                    ' than from the form's table.
                    Spec4806rec4B = Create_tblF4806cDS("B"c)
                    Spec4806rec4B = PopulateDatasetRpt(Spec4806rec4B, GenerateSQLStatement("tblF4806Bc"))

                    paramFields.Add(filteredDC)
                    Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(paramFields)

                    Report4806.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
                    Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806rec4B.Tables(0))
                    Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSCompany.Tables(0))

                    Report4806.PrintToPrinter(1, False, 0, 0)
                    Report4806.Close()
                    Report4806.Dispose()

                Case "3"
                    Dim Report4806 As New rpt4806C
                    Dim Spec4806rec As DataSet

                    Spec4806rec = Create_tblF4806cDS("C"c)
                    Spec4806rec = PopulateDatasetRpt(Spec4806rec, GenerateSQLStatement("tblF4806Cc"))

                    filteredDC.Value = True
                    paramFields.Add(filteredDC)

                    Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(paramFields)

                    Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806rec.Tables(0))
                    Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSCompany.Tables(0))

                    Report4806.PrintToPrinter(1, False, 0, 0)
                    Report4806.Close()
                    Report4806.Dispose()

            End Select

            cHourglass(False)

        End If
    End Function
    ''' <summary>
    ''' Prints only the record currently shown by the passed report object; the caller owns closing
    ''' and disposing it.
    ''' </summary>
    Private Function PrintReport4806(ByVal Report4806)

        Dim filteredDC As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim paramFields As New CrystalDecisions.Shared.ParameterValues
        Dim SQL As String

        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

        ' Fills Spec4806Rec with just the current record, so the report prints one return instead
        ' of the whole table.
        FilteredRecordToPrint()

        filteredDC.Value = True     'This is an amended report
        paramFields.Add(filteredDC)
        Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(paramFields)

        Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
        Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))

        Report4806.PrintToPrinter(1, False, 0, 0)

    End Function
    ''' <summary>
    ''' Reloads the record whose key is shown in F4806IDc, e.g. text "42" gives the filter
    ''' "F4806IDc=42"; CLng raises an error if the box is empty or non-numeric.
    ''' </summary>
    Public Sub FilteredRecordToPrint()
        ' This function extracts the filtered record from the 481 database the user wants to print
        Dim SQL As String
        Dim FilterCriteria As String

        ' Set the Selection Formula

        FilterCriteria = PrimaryKey & "=" & CLng(F4806IDc.Text)

        ' Spec4806Rec is replaced on each call, so it always matches the latest saved record.
        Spec4806Rec = Create_tblF4806cDS("A"c)
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, FilterCriteria))

    End Sub
#End Region

#End Region

#Region "Command Buttons "
    ''' <summary>
    ''' Validate, confirm, save, then close; releasing AmendedDS before Close means the Closing
    ''' handler only reopens the main menu.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Save this 480.6A?", "¿Desea Almacenar esta 480.6A?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                SaveChanges()
                AmendedDS = Nothing
                Close()
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Edits are committed first so HasChanges also counts the field still being typed in.
        Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
        If AmendedDS.HasChanges Then
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                'Save Changes To the Amended Datset
                If ValidateInformation() Then
                    SaveChanges()
                    AmendedDS = Nothing
                    Close()
                End If
            Else
                Close()
            End If
        Else
            Close()
        End If

    End Sub

    ''' <summary>
    ''' Saves before printing so the record reloaded by FilteredRecordToPrint contains the on-screen
    ''' values.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        If ValidateInformation() Then
            cHourglass(True)

            SaveChanges()
            Dim Report4806 As New rpt4806A
            PrintReport4806(Report4806)
            Report4806.Close()
            Report4806.Dispose()

            cHourglass(False)
        End If

    End Sub
#End Region

#Region "Text Box Validation"
    ''' <summary>
    ''' Payee text fields are forced to upper case when focus leaves them.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayeeName.Leave, _
       PayeeAddress1.Leave, PayeeAddress2.Leave, PayeeCity.Leave, PayeeState.Leave
        Dim TextSender As TextBox
        TextSender = CType(sender, TextBox)
        TextSender.Text = UCase(TextSender.Text)
    End Sub
    ''' <summary>
    ''' After the changed box is checked, all ten amount boxes are reformatted together.
    ''' </summary>
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles F4806Paid01.Validating, F4806Paid02.Validating, F4806Paid03.Validating, _
            F4806Paid04.Validating, F4806Paid05.Validating, F4806Paid06.Validating, _
                F4806Paid07.Validating, F4806Paid08.Validating, F4806Paid09.Validating, _
                    F4806Paid10.Validating

        ValidateCurrency(sender, e)
        FormatFields()

    End Sub
    ''' <summary>
    ''' Allows only digits and backspace (Chr(8)) in the number, zip and zip extension boxes; any
    ''' other key is swallowed by setting Handled.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles SocCont1.KeyPress, SocCont2.KeyPress, _
            SocCont3.KeyPress, PayeeZipCode.KeyPress, PayeeZipCodeExt.KeyPress

        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Blocks digit keys in the state and city boxes; any non-digit key, backspace included, is
    ''' allowed by the first branch.
    ''' </summary>
    Private Sub VerifyLetter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles PayeeState.KeyPress, PayeeCity.KeyPress

        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = Chr(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Menu Utilities"
    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same undo as the context menu: reverts the current row's pending edit through its binding.
    ''' </summary>
    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        'Try Revert Changes
        UndoCurrentEdit(Me.BindingContext(AmendedDS, FormTable))
    End Sub
    ''' <summary>
    ''' The three print menu items differ only in the selector passed to PrintReport4806CorrAll.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806A.Click

        PrintReport4806CorrAll("1")

    End Sub

    Private Sub Print4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806B.Click

        PrintReport4806CorrAll("2")

    End Sub

    Private Sub Print4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806C.Click

        PrintReport4806CorrAll("3")

    End Sub

    ''' <summary>
    ''' Works like PrintReport4806 but uses the rpt4806ADup report for the agent copy, with the same
    ''' single-record filter and "Amended" parameter.
    ''' </summary>
    Private Sub PrintAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAgent.Click

        ' Validation and save run before the hourglass is shown, so a failed validation leaves the
        ' cursor unchanged.
        If ValidateInformation() Then

            SaveChanges()

            cHourglass(True)
            'Modificaciones 3er Trimeste 2004
            Dim Report4806 As New rpt4806ADup

            Dim filteredDC As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim paramFields As New CrystalDecisions.Shared.ParameterValues
            Dim SQL As String

            DSComp = Create_tblEntityInfoDS()
            DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

            FilteredRecordToPrint()

            filteredDC.Value = True
            paramFields.Add(filteredDC)
            Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(paramFields)
            Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
            Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))

            Report4806.PrintToPrinter(1, False, 0, 0)
            Report4806.Close()
            Report4806.Dispose()

            cHourglass(False)

        End If

    End Sub
    ''' <summary>
    ''' Opens the calculator; no form data is read or changed.
    ''' </summary>
    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub
#End Region

End Class
