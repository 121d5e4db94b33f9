''' <summary>
''' Keeps the 480.6A records of one table in a DataSet and shows them one at a time through controls
''' bound to a DataView sorted by payee social security number, so the user can browse, add, delete,
''' undo and print them. Controls whose Tag holds the data tag are bound by their Name to the column
''' of the same name, and the hidden ones (key, e-filed flag, entity, stored SSN) still feed the
''' logic through their Text. Each move or print first passes ValidateInformation and then
''' SaveChanges, which ends the current edit and writes the table back. Adding a record unbinds the
''' controls and suspends the binding, shows only Save and Cancel, and FinishSaving later rebinds
''' them; while cmdSave is visible the form counts as being in that add mode. E-filed records are
''' made read-only and skip validation.
''' </summary>
Public Class frm4806A
    Inherits System.Windows.Forms.Form

	'************************** Windows Form Code to Handle Multiple Records *************** 
    Dim DS As DataSet
    ''' <summary>
    ''' View over the form table that every bound control and every navigation step uses; its order
    ''' (by SSN) decides what record numbers mean.
    ''' </summary>
    Dim DV As DataView
    ''' <summary>
    ''' Table name used both to build the SQL that loads the records and to look the table up inside
    ''' DS.
    ''' </summary>
    Dim FormTable As String = "tblF4806A"
    ''' <summary>
    ''' Key column; DeleteCurrent sorts a second view on it to find the row, and cmdSave_Click puts
    ''' a placeholder value in it.
    ''' </summary>
    Dim PrimaryKey As String = "F4806ID"
    ''' <summary>
    ''' Tag value that marks a control as holding a table column; the control's Name must equal the
    ''' column name for binding and for the copy into a new row.
    ''' </summary>
    Dim DataTag As String = "480Data"
    ''' <summary>
    ''' Tag value for the control holding the key column; it is bound and made read-only like data
    ''' controls but not copied into new rows.
    ''' </summary>
    Dim PrimaryTag As String = "PrimaryKey"
    ''' <summary>
    ''' Company information loaded fresh before each print, so reports get the entity data alongside
    ''' the 480.6 rows.
    ''' </summary>
    Dim DSComp As DataSet
    Dim TableEntity As String = "tblEntityInfo"

	'String Constanst  NONE
	'Used for Reports NONE
    Dim frm As New frmReportViewer
    Dim CurForm As Form
	'Properties None

	Private Sub frm4806A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Labels are set before any data is loaded; in Spanish the designer text is kept.
        SetFormLanguage()

        '******* Assigning your table to a dataset
        '*******  I'm hiding the rest of the fields that I don't need
        '*******  Sort the data

        DS = Create_tblF4806DS("A")
        ' The table is created empty with the shape for form type A, then filled from the SQL
        ' generated for this table.
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable))
        ' Sorting by SSN means record number N is the Nth payee by SSN, not the Nth entered.
        DV = New DataView(DS.Tables(FormTable))
        DV.Sort = "PayeeSocialSecurity"

        '****** Hide the fields that you're not going to use.    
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
        Ammended.Height = 0
        Ammended.Width = 0

        ' Only the 480.6A print items stay visible from this form.
        Print4806B.Visible = False
        Print4806C.Visible = False

        '******  Bind Controls
        BindControls()
        ' Bindings must exist before the position label and the SSN split, since both read from
        ' the bound view.
        SetCurrentPosition()
        SetUnboundControls()

        '******* Creating a new if necessary
        If DV.Count = 0 Then CreateNew()
        ReadOnlyScreen()
        FormatFields()

    End Sub
    ''' <summary>
    ''' Closing goes through only when the form is in add mode or the current record validates; both
    ''' sides of Or run, so the error icons refresh even in add mode. Otherwise the close is
    ''' cancelled and the user stays on the bad record.
    ''' </summary>
    Private Sub frm4806A_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ''******* Save Changes before you close

        If cmdSave.Visible = True Or ValidateInformation = True Then
            SaveChanges()
			OpenForm(New frmMainMenu)
        Else
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' The menu is rebuilt on each popup so its items follow the current mode.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup

        ' Undo is added in every mode; Add, Delete and Go To only when the form is browsing.
        Dim Undo As MenuItem

        '******** Clear Menu
        CEGContextMenu.MenuItems.Clear()

        '******** If your screen is not in CancelEdit Mode (meaning that your Data is being add or modified)
        '****** You should be able to add, delete, and move from record to record
        If Not cmdSave.Visible Then
            ' Item captions come from GetTextLanguage, which picks between the English and Spanish
            ' strings given.
            Dim Mnuadd As New MenuItem(GetTextLanguage("Add", "Añadir"), New System.EventHandler(AddressOf ContextAdd_Clicked))
            Dim MnuDelete As New MenuItem(GetTextLanguage("Delete", "Eliminar"), New System.EventHandler(AddressOf ContextDelete_Clicked))
            Dim MnuSeq As New MenuItem(GetTextLanguage("Go To...", "Saltar a..."), New System.EventHandler(AddressOf GotoRecord_Clicked))
            CEGContextMenu.MenuItems.Add(Mnuadd)
            CEGContextMenu.MenuItems.Add(MnuDelete)
            CEGContextMenu.MenuItems.Add(MnuSeq)
        End If

        Undo = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New System.EventHandler(AddressOf UndoChanges_Clicked))
        CEGContextMenu.MenuItems.Add(Undo)
    End Sub
    Private Sub ContextAdd_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A new record is started only when the current one is valid, as with the File menu.
        If ValidateInformation() Then CreateNew()
    End Sub
    Private Sub ContextDelete_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        DeleteCurrent()
    End Sub
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reverts the pending edit on the bound view's manager, not on the saved table.
        UndoCurrentEdit(BindingContext(DV))
    End Sub
    Private Sub GotoRecord_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        GoToRecord()
    End Sub
    ''' <summary>
    ''' EndCurrentEdit pushes the controls' values into the row first; without it UpdateDataset
    ''' would write the table without the latest typing.
    ''' </summary>
    Private Sub SaveChanges()
        BindingContext(DV).EndCurrentEdit()
        UpdateDataset(DS, FormTable)
    End Sub
    ''' <summary>
    ''' Checks the shown record field by field, setting or clearing an error icon next to each
    ''' control, and returns True only when no check failed. Amount checks run only if all earlier
    ''' checks passed, so one bad name skips them. On success the SSN typed in the three boxes is
    ''' written into the hidden bound SSN control.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim Errors As Integer
		''********* New Objects 
        Dim structBasicErrorInfo As New ValidateInfo.BasicInfo
        Dim structF480WagesErrorInfo As New ValidateInfo.F480WagesInfo
        '******* Declaring Variables
        Dim strSSN As String
        Dim ErrStr As String
        Dim decAmountPaidIdx5 As Decimal
        Errors = 0


        ' Each check gets ErrStr cleared first so a message from the previous field is not shown
        ' on the next one.
        ErrStr = ""

		'******* Do not Validate E-Filed form 
        If EFiled.Text Then
            Return True
        End If

		'******* Payee Name
        If Not structBasicErrorInfo.ValidFirstName(PayeeName.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeName, ErrStr)

		ErrStr = ""
		'******* PayeeAddress1
		If Not structBasicErrorInfo.ValidAddress(PayeeAddress1.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeAddress1, ErrStr)

		ErrStr = ""
		'******* PayeeCity
		If Not structBasicErrorInfo.ValidCity(PayeeCity.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeCity, ErrStr)

		ErrStr = ""
		'******* PayeeState
		If Not structBasicErrorInfo.ValidState(PayeeState.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeState, ErrStr)

		ErrStr = ""
		'******* Payee Zip Code
		If Not structBasicErrorInfo.ValidZipCode(PayeeZipCode.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeZipCode, ErrStr)

		ErrStr = ""
		'******* Payee Zip Code 4 digits extension
		If Not structBasicErrorInfo.ValidZipCodeExt(PayeeZipCodeExt.Text, ErrStr) Then
			Errors += 1
		End If
		CEGError.SetError(PayeeZipCodeExt, ErrStr)
		'******* End Basic Information

		'******* Payee Social Security number
		ErrStr = ""
		' The three boxes are joined in order, e.g. "123", "45", "6789" gives "123456789".
		strSSN = SocCont1.Text & SocCont2.Text & SocCont3.Text
        ' The table and column name are passed only when the typed SSN differs from the stored
        ' one; an unchanged SSN passes Nothing instead of the table.
        If Not structBasicErrorInfo.ValidSocialSecurityNo(strSSN, ErrStr, IIf(strSSN <> PayeeSocialSecurity.Text, DS.Tables(FormTable), Nothing), PayeeSocialSecurity.Name) Then
            Errors += 1
        End If
        CEGError.SetError(SocCont3, ErrStr)

        '******* End Payee Social Security number
        '******* Start Validating Amounts

        '******* Amount Paid(5)  'Interest
        ErrStr = ""
        ' Both bank-account checks use amount 5 (interest) together with the account number.
        If Errors = 0 Then
            decAmountPaidIdx5 = CDec(F4806Paid05.Text)
            If Not structF480WagesErrorInfo.BankAccount(decAmountPaidIdx5, BankAccountNumber.Text) Then
                Errors += 1
            End If
            CEGError.SetError(BankAccountNumber, ErrStr)
		End If

		ErrStr = ""
		If Errors = 0 Then
			decAmountPaidIdx5 = CDec(F4806Paid05.Text)
			If Not structF480WagesErrorInfo.Interest(decAmountPaidIdx5, BankAccountNumber.Text) Then
				Errors += 1
			End If
			CEGError.SetError(F4806Paid05, ErrStr)
        End If

        '****** Validate Amounts paid
        ErrStr = ""
        ' All ten amounts are converted with CDec and checked together by ValidAmountsPaid.
        If Errors = 0 Then
            If Not structF480WagesErrorInfo.ValidAmountsPaid(CDec(F4806Paid01.Text), CDec(F4806Paid02.Text), CDec(F4806Paid03.Text), CDec(F4806Paid04.Text), CDec(F4806Paid05.Text), CDec(F4806Paid06.Text), CDec(F4806Paid07.Text), CDec(F4806Paid08.Text), CDec(F4806Paid09.Text), CDec(F4806Paid10.Text)) Then
                Errors += 1
            End If
        End If
        ' Only a fully valid record updates the bound SSN, so a rejected number never reaches the
        ' row.
        If Errors = 0 Then
            '******* Update SSN
            PayeeSocialSecurity.Text = strSSN
        End If
        Return IIf(Errors = 0, True, False)
    End Function
    ''' <summary>
    ''' Locks or unlocks every data and key control, plus the three SSN boxes, according to the
    ''' hidden e-filed flag, and shows a form tooltip only for filed records.
    ''' </summary>
    Private Sub ReadOnlyScreen()
        '*****  Only for EFiled data
        '***** This procedure will mark this screen as ReadOnly
        Dim ctlControl As Control
        Dim ReadOnlyValue As Boolean
        ' The flag text converts to Boolean here, as in ValidateInformation.
        ReadOnlyValue = EFiled.Text

        '********** Read only Controls
        For Each ctlControl In Me.Controls
            If ctlControl.Tag = DataTag Or ctlControl.Tag = PrimaryTag Then
                ' Every tagged control is treated as a TextBox; a tagged control of another type
                ' would fail this cast.
                CType(ctlControl, TextBox).ReadOnly = ReadOnlyValue
            End If
        Next

        SocCont1.ReadOnly = ReadOnlyValue
        SocCont2.ReadOnly = ReadOnlyValue
        SocCont3.ReadOnly = ReadOnlyValue

        If ReadOnlyValue = True Then
            CEGToolTip.SetToolTip(Me, GetTextLanguage("This 480.6A has been submited electronically.", "Esta 480.6A ya fue transmitida electronicamente"))
        Else
            ' An empty tooltip clears the message left by a previously shown filed record.
            CEGToolTip.SetToolTip(Me, "")
        End If
    End Sub
    ''' <summary>
    ''' Rejects negative amounts by cancelling the Validating event, which keeps focus in the box,
    ''' and rewrites valid text as a plain number without digit grouping. Text that CDec cannot
    ''' convert jumps to the handler below.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        'This Procedure will Validate that the users make positive amounts 
        'and it will check for numeric values.
        On Error GoTo ValidateCurrency_Err

        Dim ErrString As String

        ErrString = ""


        If CDec(DirectCast(sender, TextBox).Text) < 0 Then
            ErrString = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            ' Example: "1234.5" becomes "1234.50" when the regional settings use two decimals,
            ' since grouping is turned off here.
            DirectCast(sender, TextBox).Text = FormatNumber(CDec(DirectCast(sender, TextBox).Text), , TriState.True, , TriState.False)
        End If
        CEGError.SetError(sender, ErrString)

        Exit Sub
ValidateCurrency_Err:
        ' Error 13 is the type mismatch CDec raises on text such as "abc"; the box is reset to
        ' "0.00" and focus may leave.
        If Err.Number = 13 Then
			DirectCast(sender, TextBox).Text = "0.00"
            e.Cancel = False
			Exit Sub
        End If
        ' Any other error is only shown; the event is not cancelled.
        MsgBox(Err.Number & "-->" & Err.Description)
    End Sub
    ''' <summary>
    ''' Binds each tagged control's Text to the DV column named like the control. Calling it twice
    ''' without clearing would add a second Text binding, so CreateNew clears them and FinishSaving
    ''' calls this again.
    ''' </summary>
    Private Sub BindControls()

        '********** Loop through each Control in the form.  The the property tag will hold the table column name
        Dim ctlControl As Control

        For Each ctlControl In Me.Controls
            If ctlControl.Tag = DataTag Or ctlControl.Tag = PrimaryTag Then
                ctlControl.DataBindings.Add(New Binding("Text", DV, ctlControl.Name))
            End If
        Next
    End Sub
    ''' <summary>
    ''' Deletes the shown record after confirmation, unless it is filed, then saves and refreshes
    ''' the screen.
    ''' </summary>
    Private Sub DeleteCurrent()
        Dim RowIndex As Long
        Dim dvFindForm As DataView

        ''********* Call the position of your current screen in your dataview
        ''********* Delete that record from your dataview

        '****** If the record has been filed it will not let you delete the record.  This is the first rule you need to apply
        '****** in all your deleting procedures

        If EFiled.Text = "False" Then
            If MsgBox(GetTextLanguage("Are you sure you want to delete this employee?", "¿Esta seguro que quiere eliminar este empleado?"), MsgBoxStyle.YesNo + MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' DV is sorted by SSN, so a separate view sorted on the key is built to find the
                ' row by F4806ID; RowIndex is a position in that view, not in DV.
                dvFindForm = New DataView(DS.Tables(FormTable))
                dvFindForm.Sort = PrimaryKey
                RowIndex = dvFindForm.Find(CLng(F4806ID.Text))
                dvFindForm(RowIndex).Delete()
                ' The deletion is written to the database right away, not when the form closes.
                SaveChanges()
                SetCurrentPosition()
                SetUnboundControls()
				'***** If you delete the last record you should create a new one
                If DV.Count = 0 Then CreateNew()
				ReadOnlyScreen()
                FormatFields()
            End If
        Else
            MsgBox(GetTextLanguage("This record has been submitted already, you will NOT be allowed to delete it.", "Este record ya ha sido sometido, por tal razón NO puede ser eliminado."), 16, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If


    End Sub
    ''' <summary>
    ''' Valid data is saved before moving. At the last row the position stays put and a message is
    ''' shown; e.g. with 3 rows at position 2, 2 + 1 = 3 equals the count.
    ''' </summary>
    Private Sub MoveNext()
        '****** Validate Information
        '***** If it is valid, Save Changes ot ta temp TABLE
        '****** If you have reached the end of the dataset display msbox else move to the next record.

        If ValidateInformation() Then
            SaveChanges()
            If BindingContext(DV).Position + 1 = DV.Count Then
                MsgBox(GetTextLanguage("You have reached the last record saved 480.6A!", "Usted ha llegado al último récord de la 480.6A almacenado."), 64, GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                BindingContext(DV).Position += 1
                SetUnboundControls()
                SetCurrentPosition()
            End If
            ReadOnlyScreen()
            FormatFields()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as MoveNext; Position + 1 = 1 means the first row (position 0).
    ''' </summary>
    Private Sub MovePrev()
        '****** Validate Information
        '***** If it is valid, Save Changes ot ta temp TABLE
        '****** If you have reached the beginning of the dataset display msbox else move to the previous record.
        If ValidateInformation() Then
            SaveChanges()
            If BindingContext(DV).Position + 1 = 1 Then
                MsgBox(GetTextLanguage("You have reached the first record saved 480.6A!", "Usted ha llegado al primer récord de la 480.6A almacenado."), 64, GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                BindingContext(DV).Position -= 1
                SetUnboundControls()
                SetCurrentPosition()
            End If
            ReadOnlyScreen()
            FormatFields()
        End If
    End Sub
    ''' <summary>
    ''' Splits the stored nine-character SSN into boxes of 3, 2 and 4 characters, e.g. "123456789"
    ''' gives "123", "45", "6789". An empty SSN leaves the boxes as they were.
    ''' </summary>
    Private Sub SetUnboundControls()
        '****** Some forms have controls that are not
        '****** bound to the database.  You should set those here.
        '****** Breaking Social Security number to Social Security 1, Social Security 2, and Social Security 3
        If PayeeSocialSecurity.Text <> String.Empty Then
            SocCont1.Text = PayeeSocialSecurity.Text.Substring(0, 3)
            SocCont2.Text = PayeeSocialSecurity.Text.Substring(3, 2)
            SocCont3.Text = PayeeSocialSecurity.Text.Substring(5, 4)
        End If
    End Sub
    ''' <summary>
    ''' Position is -1 when the view has no rows, which gives RecordNumber 0 and the "No 480.6A"
    ''' text; otherwise the label shows the 1-based number.
    ''' </summary>
    Private Sub SetCurrentPosition()
        Dim RecordNumber As Integer
        'Adding a label to state the current record
        RecordNumber = BindingContext(DV).Position + 1
        If RecordNumber = 0 Then
            lblRecordNumber.Text = GetTextLanguage("No 480.6A", "No Hay 480.6A")
        Else
            lblRecordNumber.Text = "480.6A # " & RecordNumber
        End If
    End Sub
    ''' <summary>
    ''' Puts the form in add mode: commits the current record, unbinds the data controls and fills
    ''' them with column defaults, so typing no longer reaches any existing row. The record is only
    ''' added when cmdSave_Click copies the controls into a new row.
    ''' </summary>
    Private Sub CreateNew()
        '****** Clear the controls and show the Save and Cancel buttons
        Dim ctlControl As Control

        ' MaxRecords caps the row count; at the cap nothing changes and the current record stays
        ' shown.
        If DV.Count >= MaxRecords Then
            MsgBox(GetTextLanguage("You have reached the maximium records allowed.", "Usted ha llegado al máximo de records permitidos."), 16, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If

        Dim CurrentColumnValue As Object

        SaveChanges()
        For Each ctlControl In Me.Controls
            If ctlControl.Tag = DataTag Or ctlControl.Tag = PrimaryTag Then
                ctlControl.DataBindings.Clear()
                ' Defaults come from the table schema; a DBNull default becomes an empty string
                ' because Text cannot hold DBNull.
                CurrentColumnValue = DS.Tables(FormTable).Columns(ctlControl.Name).DefaultValue
                If IsDBNull(CurrentColumnValue) Then CurrentColumnValue = ""
                ctlControl.Text = CurrentColumnValue
            End If
        Next
        ' Cleared bindings stay on the view's manager under Mono: suspended, they leave the shown row alone.
        BindingContext(DV).SuspendBinding()

        ' The SSN boxes are unbound, so they are cleared by hand.
        SocCont1.Text = "" : SocCont2.Text = "" : SocCont3.Text = ""

        ' cmdSave being visible is the add-mode flag read by the context menu and by Closing;
        ' navigation and delete are hidden so the user can only save or cancel.
        cmdCancel.Visible = True
		cmdSave.Visible = True
		cmdFirst.Visible = False
		cmdLast.Visible = False
		cmdNext.Visible = False
		cmdPrev.Visible = False
		MenuDelete.Visible = False
        MenuCreateNew.Visible = False

        ' In Spanish the designer captions are kept.
        If AppInfo.Language = EngLang Then
            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
        End If

        'Adding a label to state the current record
        lblRecordNumber.Text = GetTextLanguage("Create 480.6A", "Crear 480.6A")
        FormatFields()
        ReadOnlyScreen()
    End Sub
    ''' <summary>
    ''' Rewrites all ten amounts with two decimals, a leading zero, negatives in parentheses and
    ''' grouping per regional settings, e.g. 1234.5 becomes "1,234.50" with common settings.
    ''' </summary>
    Private Sub FormatFields()
        F4806Paid01.Text = FormatNumber(CDec(F4806Paid01.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid02.Text = FormatNumber(CDec(F4806Paid02.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid03.Text = FormatNumber(CDec(F4806Paid03.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid04.Text = FormatNumber(CDec(F4806Paid04.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid05.Text = FormatNumber(CDec(F4806Paid05.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid06.Text = FormatNumber(CDec(F4806Paid06.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid07.Text = FormatNumber(CDec(F4806Paid07.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid08.Text = FormatNumber(CDec(F4806Paid08.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid09.Text = FormatNumber(CDec(F4806Paid09.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
        F4806Paid10.Text = FormatNumber(CDec(F4806Paid10.Text), 2, TriState.True, TriState.True, TriState.UseDefault)
    End Sub

    ' Function to support languages
    Private Function SetFormLanguage()
        ' Sets English captions for the form, labels and menus; in any other language the designer
        ' text stays.
        If AppInfo.Language = EngLang Then
            ' In English 
            Me.Text = "FORM 480.6A INFORMATIVE RETURN INCOME NOT SUBJECT  TO WITHHOLDING"
            lblTitle1.Text = "PAYEE'S   INFORMATION"
            lblTitle2.Text = "       FORM 480.6A   INFORMATION"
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

            MenuFile.Text = "File"
            MenuCreateNew.Text = "Add"
            MenuDelete.Text = "Delete"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
			MenuCalc.Text = "Calculator"
			Print4806A.Text = "Form 480.6A"
			Print4806B.Text = "Form 480.6B"
			Print4806C.Text = "Form 480.6C"
			Specific4806A.Text = "Specific"
			Specific4806B.Text = "Specific"
			Specific4806C.Text = "Specific"
			All4806A.Text = "All 480.6A"
			All4806B.Text = "All 480.6B"
			All4806C.Text = "All 480.6C"
			Copy4806A.Text = "Copy of Withholding Agent"
			Copy4806B.Text = "Copy of Withholding Agent"
			Copy4806C.Text = "Copy of Withholding Agent"
            Menu_SaltarA.Text = "Go To..."

        End If
    End Function

    ''' <summary>
    ''' Prints every record of form type A, B or C (ABC 1, 2 or 3) once to the printer, after the
    ''' shown record validates and is saved. The Byte is converted to match the string cases, e.g. 2
    ''' matches "2".
    ''' </summary>
    Private Function PrintReport4806All(ByVal ABC As Byte)
        If ValidateInformation() = True Then
            SaveChanges()
            cHourglass(True)

            Select Case ABC
                Case "1"
                    '------------------Form 4806A----------------
                    If TableEmpty(DS) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        Dim Rpt4806A As New rpt4806A

                        '****** Company Info dataset
                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

                        ' Each report reads the 480.6 rows from its table "tbl4806X" and the
                        ' company data from "tblEntityInfo".
                        Rpt4806A.Database.Tables("tbl4806X").SetDataSource(DS.Tables(0))       ' TblF4806X - Form 4806A,B,C
                        Rpt4806A.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        ' One copy, not collated; a start and end page of 0 print all pages.
                        Rpt4806A.PrintToPrinter(1, False, 0, 0)
                        ' Close and Dispose release the report document after printing.
                        Rpt4806A.Close()
                        Rpt4806A.Dispose()
                    End If

                Case "2"
                    '------------------Form 4806B----------------
                    Dim Rpt4806B As New rpt4806B
                    Dim DS4806 As DataSet

                    DS4806 = Create_tblF4806DS("B")
                    DS4806 = PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806B"))

                    If TableEmpty(DS4806) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else

                        '****** Company Info dataset
                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

                        Rpt4806B.Database.Tables("tbl4806X").SetDataSource(DS4806.Tables(0))       ' TblF4806X - Form 4806A,B,C
                        Rpt4806B.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        Rpt4806B.PrintToPrinter(1, False, 0, 0)
                        Rpt4806B.Close()
                        Rpt4806B.Dispose()
                    End If

                Case "3"
                    '------------------Form 4806C----------------

                    Dim DS4806 As DataSet
                    DS4806 = Create_tblF4806DS("C")
                    DS4806 = PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806C"))

                    If TableEmpty(DS4806) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        '****** Company Info dataset
                        Dim Rpt4806C As New rpt4806C

                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

                        Rpt4806C.Database.Tables("tbl4806X").SetDataSource(DS4806.Tables(0))       ' TblF4806X - Form 4806A,B,C
                        Rpt4806C.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        Rpt4806C.PrintToPrinter(1, False, 0, 0)
                        Rpt4806C.Close()
                        Rpt4806C.Dispose()
                    End If

            End Select
            ' The hourglass is turned off only on this path, since it is only turned on after
            ' validation passes.
            cHourglass(False)
        End If
    End Function
    ''' <summary>
    ''' Opens an on-screen preview of the agent copy for form type A, B or C (ABC 1 to 3), after
    ''' checking that the chosen table has rows. The B and C datasets are loaded only for that
    ''' emptiness check.
    ''' </summary>
    Private Function PrintReport4806Agent(ByVal ABC As Byte)
        Dim DS4806 As DataSet

        '************ Company Information DataSet
        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

        Select Case ABC
            Case "1"
                '***************Form 4806A ***********
                If TableEmpty(DS) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("A")
                End If

            Case "2"
                '***************Form 4806B ***********
                DS4806 = Create_tblF4806DS("B")
                PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806B"))

                If TableEmpty(DS4806) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("B")
				End If

            Case "3"
                '***************Form 4806C ***********
                DS4806 = Create_tblF4806DS("C")
                PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806C"))

                If TableEmpty(DS4806) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("C")
                End If

        End Select
    End Function
    ''' <summary>
    ''' Loads just the shown record into Spec4806Rec, filtering on its key, e.g. key 42 gives the
    ''' filter "F4806ID=42". CLng turns the key text into a whole number before it goes into the
    ''' filter.
    ''' </summary>
    Public Sub FilteredRecordToPrint()
        Dim strFilter As String
        strFilter = PrimaryKey & "=" & CStr(CLng(F4806ID.Text))
        Spec4806Rec = Create_tblF4806DS("A")
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, strFilter))
    End Sub
    ''' <summary>
    ''' Only the first table of the dataset is checked; a row count of zero means empty.
    ''' </summary>
    Private Function TableEmpty(ByVal dataset As DataSet) As Boolean
        Dim RowCount As Integer = dataset.Tables(0).Rows.Count
        If RowCount >= 1 Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Picks the agent-copy report for letter A, B or C and shows it in the reused preview form.
    ''' The preview gets a copy of DS with a copy of the entity table added, since a DataTable
    ''' already in one DataSet cannot be added to another.
    ''' </summary>
    Private Function OpenReport(ByVal FormType) As Object
        DSComp = Create_tblEntityInfoDS()
        PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))

        Select Case FormType
            Case "A"
                frm.rpt = New rpt4806ADup
            Case "B"
                frm.rpt = New rpt4806BDup
            Case "C"
                frm.rpt = New rpt4806CDup
        End Select

        frm.DS4806xPrint = DS.Copy
        frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
        ' The preview form is handed a reference back to this form.
        frm.CurForm = Me
        cHourglass(True)
        frm.Show()
        cHourglass(False)

    End Function
    ''' <summary>
    ''' Asks for a record number and moves there after saving, e.g. input "3" sets position 2.
    ''' Numbers outside 1 to MaxRecords are ignored, and any error while moving is swallowed.
    ''' </summary>
    Private Sub GoToRecord()
        Dim RecordNum As String

        If ValidateInformation() Then

            RecordNum = InputBox(GetTextLanguage("Go to record number:", "Saltar a record número:"), GetTextLanguage("Go To", "Saltar"))
			If IsNumeric(RecordNum) Then
				Try
					' The upper limit is MaxRecords, not the row count; a number past the last row
					' is left to the binding manager.
					If RecordNum >= 1 And RecordNum <= MaxRecords Then
						SaveChanges()
						BindingContext(DV).Position = RecordNum - 1
						SetUnboundControls()
						SetCurrentPosition()
						FormatFields()
						ReadOnlyScreen()
					End If
				Catch
				End Try
			End If
		End If
	End Sub
#Region " Windows-Generated Code "

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        MoveNext()
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrev()
    End Sub
    ''' <summary>
    ''' Validates and saves, then jumps to the last row of the SSN-sorted view.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        If ValidateInformation() Then
            SaveChanges()
            BindingContext(DV).Position = BindingContext(DV).Count - 1
            SetUnboundControls()
            SetCurrentPosition()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    ''' <summary>
    ''' Validates and saves, then jumps to the first row.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        If ValidateInformation() Then
            SaveChanges()
            BindingContext(DV).Position = 0
            SetUnboundControls()
            SetCurrentPosition()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    '****************** Buttons added to a multiple record form *****************************
    '****************************************************************************************
    '****************** There are three buttons needed to create a new record ***************
    '****************** The save button is called cmdSave and is set invisible by default **
    '****************** it is only visible when the cancel button is also visible          **
    '****************** When clicking cancel the default values are set and the form reload*
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Adds the record typed in add mode: after validation and confirmation, copies every
        ' data-tagged control into a new row of DV, gives the key a placeholder and saves.
        Dim ctlControl As Control
        Dim newRow As DataRowView

        '**** Validate the information.  If the information is validated then save the record 
        If ValidateInformation() Then
            If MsgBox(GetTextLanguage("Save this 480.6A?", "¿Desea Almacenar esta 480.6A?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                PrimaryKeyName = PrimaryKey
                ' A new record starts not filed and with entity 1; the values are put in the
                ' controls because the loop below reads Text.
                EFiled.Text = "False"
                EntityID.Text = "1"

                newRow = DV.AddNew()
                For Each ctlControl In Me.Controls
                    ' The key control is not copied, so the key column gets only the placeholder
                    ' set below.
                    If ctlControl.Tag = DataTag And ctlControl.Tag <> PrimaryTag Then  'Da Data tag contiene las columnas de la base de datos
                        newRow(ctlControl.Name) = ctlControl.Text       'Directamente de Data Base a Data viewer; guarda el dato.
                    End If
                Next

                ' The placeholder key is set before EndEdit so the new row is committed with a
                ' value in the key column.
                newRow(PrimaryKey) = Int32.MaxValue
                newRow.EndEdit()
                ' The RowUpdated handler is attached to DA before the save writes the new row.
                AddHandler DA.RowUpdated, AddressOf OnRowUpdate

                SaveChanges()
                ' FinishSaving rebinds the controls and returns to browse mode.
                FinishSaving()
            End If
        End If
    End Sub
    ''' <summary>
    ''' With no rows there is nothing to return to, so cancelling closes the form; otherwise the
    ''' typed values are dropped, since they were never in a row.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If DV.Count = 0 Then
            Me.Close()
            Exit Sub
        Else
            FinishSaving()
        End If
    End Sub
    '****** When a record is added or canceled then you should rebind the controls and put the screen in read
    '****** mode
    Public Sub FinishSaving()
        '******* Record Count is 0 then create new
        If DV.Count = 0 Then
            CreateNew()
            Exit Sub
        Else
            '******* Rebind Controls
            BindingContext(DV).ResumeBinding()
            BindControls()
            ' The binding manager keeps the position within the rows, so this large value lands on
            ' the last row of the SSN-sorted view.
            BindingContext(DV).Position = Int32.MaxValue - 1
            SetUnboundControls()
            cmdCancel.Visible = False
            cmdSave.Visible = False
            cmdFirst.Visible = True
            cmdLast.Visible = True
            cmdNext.Visible = True
            cmdPrev.Visible = True
            MenuDelete.Visible = True
            MenuCreateNew.Visible = True
            SetCurrentPosition()
			' Run only to refresh the error icons for the shown record; its result is not used.
			ValidateInformation()
			FormatFields()
			ReadOnlyScreen()
		End If

    End Sub
    ''' <summary>
    ''' Name, address, state and city are upper-cased when the user leaves the box.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayeeName.Leave, PayeeAddress1.Leave, PayeeAddress2.Leave, PayeeState.Leave, PayeeCity.Leave
        Dim TextBoxChange As TextBox
        TextBoxChange = CType(sender, TextBox)
        TextBoxChange.Text = UCase(TextBoxChange.Text)
    End Sub
    ''' <summary>
    ''' Handles all ten amount boxes; FormatFields then re-formats every amount, including the one
    ''' just checked, with grouping and two decimals.
    ''' </summary>
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
F4806Paid01.Validating, F4806Paid02.Validating, F4806Paid03.Validating, F4806Paid04.Validating, F4806Paid05.Validating, F4806Paid06.Validating, F4806Paid07.Validating, F4806Paid08.Validating, F4806Paid09.Validating, F4806Paid10.Validating
        ValidateCurrency(sender, e)
        FormatFields()
    End Sub
	'****************** procedure to verify that the key press is a number *******************
    '****************** if not the case, the key press action is ignored *************
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
      PayeeZipCode.KeyPress, PayeeZipCodeExt.KeyPress, SocCont1.KeyPress, SocCont2.KeyPress, SocCont3.KeyPress
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through any key that is not a digit; digit keys are dropped.
    ''' </summary>
    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayeeState.KeyPress, PayeeCity.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ChrW(8) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

#End Region


    ''' <summary>
    ''' A new record is started only when the current one is valid.
    ''' </summary>
    Private Sub MenuCreateNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCreateNew.Click
        If ValidateInformation() Then CreateNew()
    End Sub

    Private Sub MenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDelete.Click
        DeleteCurrent()
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub

    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        ' Same as the Undo item of the context menu.
        UndoCurrentEdit(BindingContext(DV))
    End Sub

    ''' <summary>
    ''' Form A needs rows and a valid, saved record before the selection form opens; this form hides
    ''' while it is shown. The arguments are the form type and 1, the value the Specific items pass,
    ''' where the Copy items pass 2.
    ''' </summary>
    Private Sub Specific4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806A.Click
        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            If ValidateInformation() Then
                SaveChanges()
                Dim frmPrint As New frm4806SelectPrint(Me, 1, 1)
                OpenForm(frmPrint)
                Me.Visible = False
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' For B and C only the chosen table is checked for rows; the shown A record is neither
    ''' validated nor saved.
    ''' </summary>
    Private Sub Specific4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806B.Click
        Dim DS4806 As DataSet
        DS4806 = Create_tblF4806DS("B")
        PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806B"))
        If TableEmpty(DS4806) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            Dim frmPrint As New frm4806SelectPrint(Me, 2, 1)
            OpenForm(frmPrint)
            Me.Visible = False
        End If
    End Sub

    Private Sub Specific4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806C.Click
        Dim DS4806 As DataSet
        DS4806 = Create_tblF4806DS("C")
        PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806C"))
        If TableEmpty(DS4806) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            Dim frmPrint As New frm4806SelectPrint(Me, 3, 1)
            OpenForm(frmPrint)
            Me.Visible = False
        End If
    End Sub

    Private Sub All4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806A.Click
        PrintReport4806All(1)
    End Sub

    Private Sub All4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806B.Click
        PrintReport4806All(2)
    End Sub

    Private Sub All4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806C.Click
        PrintReport4806All(3)
    End Sub

    ''' <summary>
    ''' Either opens the selection form (type 1, Copy flag 2) or prints the agent copy of every A
    ''' record straight to the printer.
    ''' </summary>
    Private Sub Copy4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806A.Click
        Dim DSComp As DataSet
        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            If ValidateInformation() Then
                SaveChanges()
                If MsgBox(GetTextLanguage("Would you like to see an specific Employee? ", "Desea ver a un empleado en específico?"), MsgBoxStyle.Information + MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                    Dim frmPrint As New frm4806SelectPrint(Me, 1, 2)
                    OpenForm(frmPrint)
                    Me.Visible = False
                    Exit Sub
                Else
                    '---Code printing from Dataset DS
                    Dim rpt4806 As New rpt4806ADup
                    DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
                    ' Tables are bound by index here: the first gets the A rows, the second the
                    ' company data.
                    rpt4806.Database.Tables(0).SetDataSource(DS.Tables(0))   'DS = 4806 Dataset
                    rpt4806.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    rpt4806.PrintToPrinter(1, False, 0, 0)
                    rpt4806.Close()
                    rpt4806.Dispose()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as Specific4806B but opens the selection form with 2 for the Copy items.
    ''' </summary>
    Private Sub Copy4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806B.Click
        Dim DS4806 As DataSet
        DS4806 = Create_tblF4806DS("B")
        PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806B"))
        If TableEmpty(DS4806) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            Dim frmPrint As New frm4806SelectPrint(Me, 2, 2)
            OpenForm(frmPrint)
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same as Specific4806C but opens the selection form with 2 for the Copy items.
    ''' </summary>
    Private Sub Copy4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806C.Click
        Dim DS4806 As DataSet
        DS4806 = Create_tblF4806DS("C")
        PopulateDatasetRpt(DS4806, GenerateSQLStatement("tblF4806C"))
        If TableEmpty(DS4806) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        Else
            Dim frmPrint As New frm4806SelectPrint(Me, 3, 2)
            OpenForm(frmPrint)
            Me.Visible = False
        End If
    End Sub

    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
		OpenCalculator()
	End Sub


    ''' <summary>
    ''' Closing this form runs frm4806A_Closing first, which saves when allowed, before the B form
    ''' opens.
    ''' </summary>
    Private Sub ViewF4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim F4806B As New frm4806B
        Me.Close()
        OpenForm(F4806B)
    End Sub

    Private Sub ViewF4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim F4806C As New frm4806C
        Me.Close()
        OpenForm(F4806C)
    End Sub

    ''' <summary>
    ''' Same as the Go To item of the context menu.
    ''' </summary>
    Private Sub Menu_SaltarA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SaltarA.Click
        GoToRecord()
    End Sub

End Class
