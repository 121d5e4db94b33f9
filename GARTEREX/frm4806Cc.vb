''' <summary>
''' Edits one row of tblF4806Cc held in AmendedDS and writes it back, validates it, and prints it
''' through Crystal reports. Load sets captions, shrinks the key and flag textboxes to zero size,
''' binds each tagged control to the column with the same name, and formats the amount boxes. Save,
''' Print and the agent copy each run ValidateInformation, then SaveChanges, and only then build
''' their report datasets. A constructor id of 0 hides printing, skips record positioning, and makes
''' SaveChanges append a copy of the edited row instead of updating AmendedDS. Whenever the form
''' raises Closing, a new main menu is opened.
''' </summary>
Public Class frm4806Cc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The id is kept as text in FilterF4806ID. The default of 0 is checked in three places: Load,
    ''' BindControls and SaveChanges.
    ''' </summary>
    Public Sub New(Optional ByVal F4806ID As Integer = 0)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        FilterF4806ID = F4806ID

    End Sub

    '***************************************************************************************************
    '   Universal definitions
    '***************************************************************************************************
    ' Create the Dataset
    Private DSComp As DataSet
    ''' <summary>
    ''' The name is used both as the bound table inside AmendedDS and as the table passed to
    ''' GenerateSQLStatement, so the two must match.
    ''' </summary>
    Private FormTable As String = "tblF4806Cc"
    ''' <summary>
    ''' Used only to build the print filter in FilteredRecordToPrint.
    ''' </summary>
    Private PrimaryKey As String = "F4806IDc"
    ''' <summary>
    ''' BindControls binds a control only when its Tag equals one of these two values.
    ''' </summary>
    Private DataTag As String = "480Data"
    Private PrimaryTag As String = "PrimaryKey"
    ''' <summary>
    ''' Declared as String but assigned an Integer. Tests such as FilterF4806ID = 0 rely on VB
    ''' converting the text back to a number, so "0" compares equal to 0.
    ''' </summary>
    Private FilterF4806ID As String
    Private frm As New frmReportViewer

    ''' <summary>
    ''' The order matters. FormatFields calls CDec on the amount boxes, so it runs after
    ''' BindControls has filled their Text from the row.
    ''' </summary>
    Private Sub frm4806C_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetFormLanguage()

        ' ***************************************************************************************************************************************************************
        '   Universal code
        ' ***************************************************************************************************************************************************************

        'Readonly textboxes: this should be done at design time
        F4806IDc.Height = 0
        F4806IDc.Width = 0

        ' Like F4806IDc, these controls keep their bindings so their column values load and save
        ' with the row, but at zero size the user cannot see or edit them.
        F4806ID.Height = 0
        F4806ID.Width = 0

        TypeOfWithholding.Height = 0
        TypeOfWithholding.Width = 0

        ' EFiled must stay bound, because SaveChanges writes "False" into it to reach the EFiled
        ' column.
        EFiled.Height = 0
        EFiled.Width = 0

        EntityID.Height = 0
        EntityID.Width = 0

        DuplicAmend.Height = 0
        DuplicAmend.Width = 0

        ' Hiding these items leaves Print4806C and PrintAgent as the only menu routes into the
        ' report code.
        Print4806A.Visible = False
        Print4806B.Visible = False

        ' With id 0 there is no stored row to filter on, so the print button and the print menu
        ' are hidden.
        If FilterF4806ID = 0 Then
            cmdImprimir.Visible = False
            MenuPrint.Visible = False
        End If

        'Bind the controls to the Dataset using code.
        BindControls()

        FormatFields()


    End Sub

    Private Sub frm4806C_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Dim frmMainMenu As New frmMainMenu

        OpenForm(frmMainMenu)

    End Sub

    ''' <summary>
    ''' The menu is cleared and rebuilt on each popup. Without Clear, every right-click would add
    ''' another Undo item.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup

        '   Universal code
        CEGContextMenu.MenuItems.Clear()

        'Create the menu items
        Dim mnuUndoChangesCM As New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New EventHandler(AddressOf UndoChanges_Clicked))

        'Add the menuitems
        CEGContextMenu.MenuItems.Add(mnuUndoChangesCM)

    End Sub

    ''' <summary>
    ''' Undo restores the current row to its values as read or last saved.
    ''' </summary>
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        'Clicking this menu will reset the value of the form's controls 
        '   Universal code
        UndoCurrentEdit(Me.BindingContext(AmendedDS, FormTable))
    End Sub

    ''' <summary>
    ''' EndCurrentEdit first pushes pending control edits into the bound row. In the id-0 case the
    ''' edited row is taken from Rows(0), not from the binding position, so that branch expects the
    ''' edit to be in the first row.
    ''' </summary>
    Private Sub SaveChanges()
        '   Universal code
        Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
        '** Test if a new record has been created in the original record
        If FilterF4806ID = 0 Then
            Dim Row As DataRow
            Dim Column As DataColumn
            Dim DSSource As DataSet
            Dim RowOriginal As DataRow
            ' Builds an empty "C" schema and fills it with the rows that GenerateSQLStatement
            ' selects for tblF4806Cc, giving a table that the new row can be added to and updated
            ' from.
            DSSource = Create_tblF4806cDS("C")
            DSSource = PopulateDataset(DSSource, GenerateSQLStatement(FormTable))
            Row = DSSource.Tables(0).NewRow
            RowOriginal = AmendedDS.Tables(0).Rows(0)
            For Each Column In AmendedDS.Tables(0).Columns
                ' The key column is skipped, so the appended row does not carry the key of the row
                ' it was copied from.
                If Column.ColumnName <> "F4806IDc" Then
                    Row.Item(Column.ColumnName) = RowOriginal.Item(Column.ColumnName)
                End If
            Next

            ' Looked up by FormTable's name, so the dataset from Create_tblF4806cDS must name its
            ' table tblF4806Cc.
            DSSource.Tables(FormTable).Rows.Add(Row)
            UpdateDataset(DSSource, FormTable)

        Else
            '** Commit the changes to the dataset variable
            Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()

            ' EFiled is reset only when something changed. The extra EndCurrentEdit commits that
            ' "False" into the row before UpdateDataset runs.
            If AmendedDS.HasChanges = True Then
                'When updating, filed = false
                EFiled.Text = "False"
                '** Commit the changes to the dataset variable
                Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()
            End If

            ' Called whether or not HasChanges was true.
            UpdateDataset(AmendedDS, FormTable)
        End If

    End Sub

    ''' <summary>
    ''' Counts failed checks in intCounter and returns True only at zero. strError is reset before
    ''' each check, so SetError either shows that check's message or clears the control's icon. Some
    ''' checks run only while intCounter is still zero. For example, a bad ZIP code makes the count
    ''' 1, so the bank-account, interest and total-paid checks are skipped and BankAccountNumber
    ''' keeps whatever error text it had before.
    ''' </summary>
    Private Function ValidateInformation() As Boolean

        Dim intCounter As Integer
        Dim strError As String
        Dim objBasicInfo As New GARTEREX.ValidateInfo.BasicInfo
        Dim objF480WagesInfo As New GARTEREX.ValidateInfo.F480WagesInfo

        '********************************************************

        intCounter = 0
        strError = ""

        If Not objBasicInfo.ValidFirstName(PayeeName.Text, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeName, strError)

        strError = ""
        If Not objBasicInfo.ValidAddress(PayeeAddress1.Text, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeAddress1, strError)

        strError = ""
        If Not objBasicInfo.ValidCity(PayeeCity.Text, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeCity, strError)

        strError = ""
        If Not objBasicInfo.ValidState(PayeeState.Text, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeState, strError)

        strError = ""
        If Not objBasicInfo.ValidZipCode(PayeeZipCode.Text, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeZipCode, strError)

        Dim strSSN As String = PayeeSocialSecurity.Text
        strError = ""
        If Not objBasicInfo.ValidSocialSecurityNo4806C(strSSN, strError, Nothing, Nothing) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(PayeeSocialSecurity, strError)

        strError = ""
        If intCounter = 0 Then
            ' Box 6 (Interest) and the account number go to BankAccount without strError, so this
            ' SetError always passes an empty string and clears the icon even when the check
            ' fails.
            If Not objF480WagesInfo.BankAccount(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                intCounter = intCounter + 1
            End If
            CEGError.SetError(BankAccountNumber, strError)
            strError = ""
        End If

        If intCounter = 0 Then
            ' As with BankAccount, no message is returned, so F4806Paid06's icon is cleared while
            ' the failure still counts against the result.
            If Not objF480WagesInfo.Interest(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                intCounter = intCounter + 1
            End If
            CEGError.SetError(F4806Paid06, strError)
            strError = ""
        End If

        'Validate Withheld amount when amount paid is nonzero
        Dim curF4806Paid01 As Decimal = CDec(F4806Paid01.Text)
        Dim curF4806With01 As Decimal = CDec(F4806With01.Text)
        ' The ten WithheldMissing checks run whatever the earlier results were, so every withheld
        ' box gets its icon refreshed on each call. Each pair is read with CDec, which relies on
        ' the boxes holding numeric text.
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid01, _
                                                curF4806With01, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With01, strError)

        strError = ""
        Dim curF4806Paid02 As Decimal = CDec(F4806Paid02.Text)
        Dim curF4806With02 As Decimal = CDec(F4806With02.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid02, _
                                                curF4806With02, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With02, strError)

        strError = ""
        Dim curF4806Paid03 As Decimal = CDec(F4806Paid03.Text)
        Dim curF4806With03 As Decimal = CDec(F4806With03.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid03, _
                                                curF4806With03, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With03, strError)

        strError = ""
        Dim curF4806Paid04 As Decimal = CDec(F4806Paid04.Text)
        Dim curF4806With04 As Decimal = CDec(F4806With04.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid04, _
                                                curF4806With04, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With04, strError)

        strError = ""
        Dim curF4806Paid05 As Decimal = CDec(F4806Paid05.Text)
        Dim curF4806With05 As Decimal = CDec(F4806With05.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid05, _
                                                curF4806With05, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With05, strError)

        strError = ""
        Dim curF4806Paid06 As Decimal = CDec(F4806Paid06.Text)
        Dim curF4806With06 As Decimal = CDec(F4806With06.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid06, _
                                                curF4806With06, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With06, strError)

        strError = ""
        Dim curF4806Paid07 As Decimal = CDec(F4806Paid07.Text)
        Dim curF4806With07 As Decimal = CDec(F4806With07.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid07, _
                                                curF4806With07, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With07, strError)

        strError = ""
        Dim curF4806Paid08 As Decimal = CDec(F4806Paid08.Text)
        Dim curF4806With08 As Decimal = CDec(F4806With08.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid08, _
                                                curF4806With08, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With08, strError)

        strError = ""
        Dim curF4806Paid09 As Decimal = CDec(F4806Paid09.Text)
        Dim curF4806With09 As Decimal = CDec(F4806With09.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid09, _
                                                curF4806With09, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With09, strError)

        strError = ""
        Dim curF4806Paid10 As Decimal = CDec(F4806Paid10.Text)
        Dim curF4806With10 As Decimal = CDec(F4806With10.Text)
        If Not objF480WagesInfo.WithheldMissing(curF4806Paid10, _
                                                curF4806With10, strError) Then
            intCounter = intCounter + 1
        End If
        CEGError.SetError(F4806With10, strError)

        strError = ""
        If intCounter = 0 Then
            ' Receives all ten paid amounts at once. It runs only if every earlier check passed,
            ' and it shows no error text on any control.
            If Not objF480WagesInfo.ValidAmountsPaid(CDec(F4806Paid01.Text), _
                                                     CDec(F4806Paid02.Text), _
                                                     CDec(F4806Paid03.Text), _
                                                     CDec(F4806Paid04.Text), _
                                                     CDec(F4806Paid05.Text), _
                                                     CDec(F4806Paid06.Text), _
                                                     CDec(F4806Paid07.Text), _
                                                     CDec(F4806Paid08.Text), _
                                                     CDec(F4806Paid09.Text), _
                                                     CDec(F4806Paid10.Text)) Then
                intCounter = intCounter + 1
            End If
        End If

        'Restore SSN value in Textbox
        If intCounter = 0 Then
            ' The textbox is rewritten from strSSN only when validation succeeds.
            PayeeSocialSecurity.Text = strSSN
        End If
        ' IIf returns an Object, which is converted back to Boolean for the return value.
        Return IIf(intCounter = 0, True, False)

    End Function

    ''' <summary>
    ''' Shared by all twenty amount boxes through CurrencyControl_Validating. A negative amount
    ''' cancels the focus change and shows a message. A valid amount is reformatted in place. Text
    ''' that CDec cannot parse is replaced by "0.00".
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)

        '   Universal code
        On Error GoTo errHnd
        Dim ErrMsg As String

        ' *****************************************************
        ' Entry box contains value
        ' *****************************************************
        ErrMsg = ""
        ' CDec raises a type-mismatch error for non-numeric text such as "abc", which jumps to
        ' errHnd.
        If CDec(CType(sender, TextBox).Text) < 0 Then
            ErrMsg = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            ' FormatNumber is called with 2 decimals, a leading zero (-1), parentheses for
            ' negatives (-1) and default grouping (-2). For example, "1234.5" becomes "1,234.50"
            ' in a culture that uses comma grouping.
            CType(sender, TextBox).Text = FormatNumber(CType(CDec(CType(sender, TextBox).Text), String), 2, -1, -1, -2)
        End If
        CEGError.SetError(sender, ErrMsg)
        Exit Sub

' The error path does not call SetError, so an icon left from an earlier negative entry stays
' after the box is reset to "0.00".
errHnd:
        Select Case Err.Number
            Case 13         'Type mismatch
                ' Resetting to "0.00" lets the user leave the box and keeps the later CDec calls
                ' in FormatFields from failing on this box.
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False
            Case Else       'Some other error ocurred
                MsgBox(CStr(Err.Number) & "-->" & Err.Description)
        End Select

    End Sub

    ''' <summary>
    ''' Binds only the form's direct children, because Me.Controls does not include controls nested
    ''' in containers. Each tagged control's Text binds to the FormTable column named like the
    ''' control, and OnPropertyChanged writes each keystroke back to the row.
    ''' </summary>
    Private Sub BindControls()

        Dim ctrDNC As Control, DVData As DataView
        Dim indexDNC As Long
        '****************************************************
        ' Bind controls to the Dataset using code

        ' ****************************************************
        ' Universal code.
        For Each ctrDNC In Me.Controls

            'The user has tagged these control.
            If ctrDNC.Tag = DataTag Or ctrDNC.Tag = PrimaryTag Then

                'Notice the use of the Name property to construct the FormTable and the Control names
                ctrDNC.DataBindings.Add(New Binding("Text", AmendedDS, FormTable & "." & ctrDNC.Name, False, DataSourceUpdateMode.OnPropertyChanged))

            End If
        Next ctrDNC

        ' With a non-zero id, the binding is moved to that record. The id must exist in AmendedDS,
        ' because Find returns -1 for a missing key.
        If FilterF4806ID <> 0 Then
            '***********************************************************************************
            ' Go to the desired record
            ' Universal code
            '***********************************************************************************
            ' Position in the dataset the desired record
            indexDNC = 0

            DVData = New DataView(AmendedDS.Tables(0))
            DVData.Sort = "F4806IDc"
            indexDNC = DVData.Find(FilterF4806ID)
            ' Find gives a position in the sorted view, not in the table. The view row's DataRow
            ' is mapped back to its index in Rows, which is what the CurrencyManager position
            ' uses.
            Me.BindingContext(AmendedDS, FormTable).Position = AmendedDS.Tables(0).Rows.IndexOf(DVData(indexDNC).Row)
        End If

    End Sub

    Private Sub SetUnboundControls()

    End Sub

    ''' <summary>
    ''' Reformats all twenty amount boxes with the same FormatNumber options as ValidateCurrency.
    ''' Each box must already hold text that CDec can parse.
    ''' </summary>
    Private Sub FormatFields()

        ' ****************************************************
        ' Universal code
        F4806With01.Text = FormatNumber(CDec(F4806With01.Text), 2, -1, -1, -2)
        F4806With02.Text = FormatNumber(CDec(F4806With02.Text), 2, -1, -1, -2)
        F4806With03.Text = FormatNumber(CDec(F4806With03.Text), 2, -1, -1, -2)
        F4806With04.Text = FormatNumber(CDec(F4806With04.Text), 2, -1, -1, -2)
        F4806With05.Text = FormatNumber(CDec(F4806With05.Text), 2, -1, -1, -2)
        F4806With06.Text = FormatNumber(CDec(F4806With06.Text), 2, -1, -1, -2)
        F4806With07.Text = FormatNumber(CDec(F4806With07.Text), 2, -1, -1, -2)
        F4806With08.Text = FormatNumber(CDec(F4806With08.Text), 2, -1, -1, -2)
        F4806With09.Text = FormatNumber(CDec(F4806With09.Text), 2, -1, -1, -2)
        F4806With10.Text = FormatNumber(CDec(F4806With10.Text), 2, -1, -1, -2)

        F4806Paid01.Text = FormatNumber(CDec(F4806Paid01.Text), 2, -1, -1, -2)
        F4806Paid02.Text = FormatNumber(CDec(F4806Paid02.Text), 2, -1, -1, -2)
        F4806Paid03.Text = FormatNumber(CDec(F4806Paid03.Text), 2, -1, -1, -2)
        F4806Paid04.Text = FormatNumber(CDec(F4806Paid04.Text), 2, -1, -1, -2)
        F4806Paid05.Text = FormatNumber(CDec(F4806Paid05.Text), 2, -1, -1, -2)
        F4806Paid06.Text = FormatNumber(CDec(F4806Paid06.Text), 2, -1, -1, -2)
        F4806Paid07.Text = FormatNumber(CDec(F4806Paid07.Text), 2, -1, -1, -2)
        F4806Paid08.Text = FormatNumber(CDec(F4806Paid08.Text), 2, -1, -1, -2)
        F4806Paid09.Text = FormatNumber(CDec(F4806Paid09.Text), 2, -1, -1, -2)
        F4806Paid10.Text = FormatNumber(CDec(F4806Paid10.Text), 2, -1, -1, -2)

    End Sub

    ''' <summary>
    ''' Only the English branch assigns captions. For any other language the designer captions stay.
    ''' The function returns no value.
    ''' </summary>
    Private Function SetFormLanguage()
        'Translation Language Code. 
        '   Universal code

        If AppInfo.Language = EngLang Then  ' window title
            Me.Text = "FORM 480.6C INFORMATIVE RETURN INCOME SUBJECT  TO WITHHOLDING - NONRESIDENTS"

            lblTitle1.Text = "PAYEE'S   INFORMATION"
            lblTitle2.Text = "       FORM 480.6C   INFORMATION"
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

            lbl1.Text = "1. Salaries, Wages or Compensations"
            lbl2.Text = "2. Partnerships Distributions"
            lbl3.Text = "3. Sale of Property"
            lbl4.Text = "4. Dividends"
            lbl5.Text = "5. Royalties"
            lbl6.Text = "6. Interest"
            lbl7.Text = "7. Rents"
            lbl8.Text = "8. Pension Plans Distributions"
            lbl9.Text = "9. Public Shows"
            lbl10.Text = " 10. Other "

            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
            cmdImprimir.Text = "Print"

            'Menu 
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
            MenuCalc.Text = "Calculator"
            Print4806C.Text = "All 480.6C"
            PrintAgent.Text = "Copy of Withholding Agent"

        End If
    End Function

    ''' <summary>
    ''' Validates and saves, loads entity info, then prints the report chosen by ABC: 1 prints A
    ''' from tblF4806Ac, 2 prints B from tblF4806Bc, and 3 prints C straight from AmendedDS. Any
    ''' other value prints nothing. Each branch sets the Amended parameter to True, binds tbl4806X
    ''' and tblEntityInfo, and prints one uncollated copy of all pages (0, 0).
    ''' </summary>
    Private Function PrintReport4806CorrAll(ByVal ABC As Byte)

        Dim DSRpt As DataSet, rpt4806AC As rpt4806A, rpt4806BC As rpt4806B, rpt4806CC As rpt4806C

        If ValidateInformation() Then
            SaveChanges()

            Dim DSEntity As DataSet
            Dim EntityTable As String = "tblEntityInfo"
            ' One discrete value of True is added to the collection and applied to the report's
            ' Amended parameter.
            Dim prmFields As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim prmValues As New CrystalDecisions.Shared.ParameterValues

            '******************************************************
            'Define the dataset in which the report components will be bound 
            '******************************************************
            DSEntity = Create_tblEntityInfoDS()

            '******************************************************
            'Populate the instantiated dataset defined above with data from the DB
            '******************************************************
            DSEntity = PopulateDatasetRpt(DSEntity, GenerateSQLStatement(EntityTable))

            ' The hourglass covers only the report branches. Validation, saving and the entity
            ' load happen before it is shown.
            cHourglass(True)

            ' The Byte is compared with string literals, which VB converts numerically, so the
            ' Byte 1 matches "1".
            Select Case ABC
                Case "1"
                    rpt4806AC = New rpt4806A
                    DSRpt = Create_tblF4806cDS("A")
                    ' Populate the instantiated dataset defined above with data from the DB
                    DSRpt = PopulateDatasetRpt(DSRpt, GenerateSQLStatement("tblF4806Ac"))

                    'Send DataSet to Report
                    prmFields.Value = True
                    prmValues.Add(prmFields)
                    rpt4806AC.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(prmValues)
                    rpt4806AC.Database.Tables("tbl4806X").SetDataSource(DSRpt.Tables(0))
                    rpt4806AC.Database.Tables("tblEntityInfo").SetDataSource(DSEntity.Tables(0))

                    rpt4806AC.PrintToPrinter(1, False, 0, 0)
                    rpt4806AC.Close()
                    rpt4806AC.Dispose()
                Case "2"
                    rpt4806BC = New rpt4806B
                    DSRpt = Create_tblF4806cDS("B")
                    ' Populate the instantiated dataset defined above with data from the DB
                    DSRpt = PopulateDatasetRpt(DSRpt, GenerateSQLStatement("tblF4806Bc"))

                    'Send DataSet to Report
                    prmFields.Value = True
                    prmValues.Add(prmFields)
                    rpt4806BC.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(prmValues)
                    rpt4806BC.Database.Tables("tbl4806X").SetDataSource(DSRpt.Tables(0))
                    rpt4806BC.Database.Tables("tblEntityInfo").SetDataSource(DSEntity.Tables(0))

                    rpt4806BC.PrintToPrinter(1, False, 0, 0)
                    rpt4806BC.Close()
                    rpt4806BC.Dispose()
                Case "3"
                    ' Unlike cases 1 and 2, no table is reloaded here. The report reads AmendedDS
                    ' as it stands after SaveChanges, including any rows other than the current
                    ' one.
                    rpt4806CC = New rpt4806C

                    'Send DataSet to Report
                    prmFields.Value = True
                    prmValues.Add(prmFields)
                    rpt4806CC.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(prmValues)
                    rpt4806CC.Database.Tables("tbl4806X").SetDataSource(AmendedDS.Tables(0))
                    rpt4806CC.Database.Tables("tblEntityInfo").SetDataSource(DSEntity.Tables(0))

                    rpt4806CC.PrintToPrinter(1, False, 0, 0)
                    rpt4806CC.Close()
                    rpt4806CC.Dispose()
            End Select

            cHourglass(False)

        End If
    End Function

    ''' <summary>
    ''' Fills Spec4806Rec with only the row whose key is in F4806IDc. CLng requires numeric key
    ''' text. For example, "42" gives the filter "F4806IDc=42".
    ''' </summary>
    Sub FilteredRecordToPrint()
        Dim strFilter As String
        '***********************************************************************************************************************************************
        'This procedure was created to restrict the 4806C form print to the form 480.6C for the payee printing.

        strFilter = PrimaryKey + "=" + CStr(CLng(F4806IDc.Text))

        Spec4806Rec = Create_tblF4806cDS("C")
        ' Populate the instantiated dataset defined above with data from the DB
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, strFilter))

    End Sub

    ''' <summary>
    ''' Report4806 is untyped, so its members are resolved at run time. The caller closes and
    ''' disposes the report. The entity data is kept in the DSComp field, and the filtered row comes
    ''' from Spec4806Rec.
    ''' </summary>
    Private Function PrintReport4806(ByVal Report4806)
        Dim prmFields As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim prmValues As New CrystalDecisions.Shared.ParameterValues

        DSComp = Create_tblEntityInfoDS()
        ' Populate the instantiated dataset defined above with data from the DB
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

        'Populate the filtered record to print
        FilteredRecordToPrint()

        'Send Dataset to Report
        prmFields.Value = True
        prmValues.Add(prmFields)
        Report4806.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(prmValues)
        Report4806.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
        Report4806.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))

        Report4806.PrintToPrinter(1, False, 0, 0)

    End Function

    ''' <summary>
    ''' Saving runs only after validation passes and the user answers Yes. The close that follows
    ''' raises Closing, which reopens the main menu.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        '   Universal code
        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Save this 480.6C?", "¿Desea Almacenar esta 480.6C?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                SaveChanges()
                'Make the dataset variable equal to nothing
                AmendedDS = Nothing
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' EndCurrentEdit runs first so that edits still in the controls count toward HasChanges.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        '   Universal code
        'If User chooses 'Cancel' clear out the bindings by setting the dataset to nothing
        Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()

        If AmendedDS.HasChanges = True Then
            'Ask the user if he wants to save the changes. Leave the cancelation up to him/her.
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then

                ' If validation fails, the form stays open with its error icons. Answering No
                ' closes the form without this handler writing the changes to the database.
                If ValidateInformation() Then
                    SaveChanges()

                    'Make the dataset variable equal to nothing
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
    ''' Validation must pass before anything is saved or printed. Otherwise the click does nothing
    ''' apart from setting error icons.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        '   Universal code
        Dim rpt4806AC As rpt4806C

        If ValidateInformation() Then

            cHourglass(True)

            'save changes
            SaveChanges()

            '******************************************************
            'Instantiate the report
            '******************************************************
            rpt4806AC = New rpt4806C()

            ' The saved row is printed through FilteredRecordToPrint, so it is read back from the
            ' database by key rather than from the form.
            PrintReport4806(rpt4806AC)
            rpt4806AC.Close()
            rpt4806AC.Dispose()

            cHourglass(False)

        End If

    End Sub

    ''' <summary>
    ''' Upper-cases the payee text fields when the user leaves each one. Because Text is bound with
    ''' OnPropertyChanged, the upper-cased value also reaches the row.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayeeName.Leave, PayeeAddress1.Leave, PayeeAddress2.Leave, PayeeCity.Leave, PayeeState.Leave, PayeeSocialSecurity.Leave

        '   Universal code
        Dim temp As TextBox
        temp = CType(sender, TextBox)

        temp.Text = UCase(temp.Text)

    End Sub

    ''' <summary>
    ''' FormatFields reformats all twenty boxes, not only the sender, and it runs even after
    ''' ValidateCurrency cancels. A rejected entry of -5 is therefore shown as "(5.00)" while focus
    ''' stays in the box.
    ''' </summary>
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806Paid01.Validating, F4806Paid02.Validating, F4806Paid03.Validating, F4806Paid04.Validating, F4806Paid05.Validating, F4806Paid06.Validating, F4806Paid07.Validating, F4806Paid08.Validating, F4806Paid09.Validating, F4806Paid10.Validating, F4806With01.Validating, F4806With02.Validating, F4806With03.Validating, F4806With04.Validating, F4806With05.Validating, F4806With06.Validating, F4806With07.Validating, F4806With08.Validating, F4806With09.Validating, F4806With10.Validating

        '   Universal code
        ValidateCurrency(sender, e)
        FormatFields()

    End Sub

    ''' <summary>
    ''' Only digits and Backspace (Chr 8) reach the ZIP boxes. Any other key is marked handled and
    ''' dropped.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayeeZipCode.KeyPress, PayeeZipCodeExt.KeyPress

        '   Universal code
        ' *****************************************************
        ' You may use a similar method to limit the input of CHARACTER data. Just change
        ' the IsNumeric line of code to read:     If IsChar(e.KeyChar) Then
        ' *****************************************************
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = Chr(8) Then      'Allow Backspace
            e.Handled = False
        Else
            e.Handled = True
        End If


    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        '   Universal code
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works the same as the context-menu Undo and restores the row at the current binding
    ''' position.
    ''' </summary>
    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        '   Universal code
        UndoCurrentEdit(Me.BindingContext(AmendedDS, FormTable))
    End Sub

    ''' <summary>
    ''' The argument selects the A report in PrintReport4806CorrAll.
    ''' </summary>
    Private Sub Print4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806A.Click
        PrintReport4806CorrAll(1)

    End Sub

    ''' <summary>
    ''' The argument selects the B report in PrintReport4806CorrAll.
    ''' </summary>
    Private Sub Print4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806B.Click
        PrintReport4806CorrAll(2)

    End Sub

    ''' <summary>
    ''' The argument selects the C report, which prints from AmendedDS.
    ''' </summary>
    Private Sub Print4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print4806C.Click
        PrintReport4806CorrAll(3)

    End Sub

    ''' <summary>
    ''' Follows the same validate, save, filter and print sequence as cmdImprimir with
    ''' PrintReport4806, but with the agent-copy report rpt4806CDup and the binding steps written
    ''' inline.
    ''' </summary>
    Private Sub PrintAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAgent.Click
        Dim rptAgentCopy As rpt4806CDup

        If ValidateInformation() Then

            cHourglass(True)

            'save changes
            SaveChanges()

            rptAgentCopy = New rpt4806CDup
            Dim prmFields As New CrystalDecisions.Shared.ParameterDiscreteValue
            Dim prmValues As New CrystalDecisions.Shared.ParameterValues

            DSComp = Create_tblEntityInfoDS()
            ' Populate the instantiated dataset defined above with data from the DB
            DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

            'Populate the filtered record to print
            FilteredRecordToPrint()

            'Send Dataset to Report
            prmFields.Value = True
            prmValues.Add(prmFields)
            rptAgentCopy.DataDefinition.ParameterFields("Amended").ApplyCurrentValues(prmValues)
            rptAgentCopy.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
            rptAgentCopy.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))

            rptAgentCopy.PrintToPrinter(1, False, 0, 0)
            rptAgentCopy.Close()
            rptAgentCopy.Dispose()

            cHourglass(False)

        End If

    End Sub

    ''' <summary>
    ''' Opens the calculator and leaves the form's data unchanged.
    ''' </summary>
    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub

End Class
