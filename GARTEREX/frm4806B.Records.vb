Imports ADODB
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class frm4806B
    Inherits System.Windows.Forms.Form

#Region "Events"
    'Method used when the form loads
    Private Sub frm4806B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        Dim clsXMLDocument As New modXMLUtilities.EncryptXMLDocument()

        'Create and fill the dataset...
        DS = Create_tblF4806DS("B"c)
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing, New String() {}))
        DV = New DataView(DS.Tables(FormTable))
        ' Navigation order and the displayed record numbers follow SSN order, not entry order.
        DV.Sort = "PayeeSocialSecurity"

        'Hide the helper controls...
        Me.F4806ID.Height = 0
        ' These controls carry the key, flags and stored SSN for binding and for the e-file and
        ' validation checks. They are shrunk to zero size rather than removed.
        Me.F4806ID.Width = 0
        Me.TypeOfWithholding.Height = 0
        Me.TypeOfWithholding.Width = 0
        Me.EFiled.Height = 0
        Me.EFiled.Width = 0
        Me.PayeeSocialSecurity.Height = 0
        Me.PayeeSocialSecurity.Width = 0
        Me.EntityID.Height = 0
        Me.EntityID.Width = 0
        Me.Ammended.Height = 0
        Me.Ammended.Width = 0
        Me.Print4806A.Visible = False
        Me.Print4806C.Visible = False

        ' Binding must come first, because the following calls read bound values, and
        ' ReadOnlyScreen reads EFiled.
        BindControls()
        SetCurrentPosition()
        SetUnboundControls()
        ' An empty table opens directly in create mode.
        If DV.Count = 0 Then CreateNew()
        ReadOnlyScreen()
        FormatFields()
    End Sub

    'Method used when the form is closing
    Private Sub frm4806B_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' VB "Or" does not short-circuit, so ValidateInformation always runs and refreshes the
        ' error icons. When cmdSave is visible, the form saves and closes even if validation
        ' fails.
        If Me.cmdSave.Visible Or ValidateInformation() Then
            SaveChanges()
            Dim frmMenu As New frmMainMenu()
            OpenForm(frmMenu)
        Else
            e.Cancel = True
        End If
    End Sub
#End Region

#Region "Methods"
    'Method where the saving code resides
    Private Sub SaveChanges()
        ' EndCurrentEdit pushes pending control edits into the row before UpdateDataset writes the
        ' table to the database.
        Me.BindingContext(DV).EndCurrentEdit()
        UpdateDataset(DS, FormTable)
    End Sub

    'Method used to data binding
    Private Sub BindControls()
        Dim ctlControl As Control
        For Each ctlControl In Me.Controls
            ' A control is bound to the DataView column whose name matches the control's name.
            If (ctlControl.Tag = DataTag) Or (ctlControl.Tag = PrimaryTag) Then
                ctlControl.DataBindings.Add(New System.Windows.Forms.Binding("Text", DV, ctlControl.Name))
            End If
        Next
    End Sub

    'Method used to set the current position
    Private Sub SetCurrentPosition()
        Dim intCurrentPosition As Integer
        intCurrentPosition = Me.BindingContext(DV).Position + 1
        ' Position is -1 when the view has no rows, which gives 0 here.
        If intCurrentPosition = 0 Then
            lblRecordNumber.Text = GetTextLanguage("No 480.6B", "No Hay 480.6B")
        Else
            lblRecordNumber.Text = "480.6B " + "# " + CStr(intCurrentPosition)
        End If
    End Sub

    'Method to be used to move to the next record
    Private Sub MoveNext()
        'Validating info...
        If ValidateInformation() = False Then
            Exit Sub
        'Saving as we move...
        Else
            ' Saving before moving keeps edits from being left pending on the row being left.
            SaveChanges()

            'If there's no NEXT then disable the Next Button...
            If Me.BindingContext(DV).Position + 1 = DV.Count Then
                MsgBox(GetTextLanguage("You have reached the last record saved 480.6B!", "Usted ha llegado al último récord de la 480.6B almacenado."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))

            'Move to next row...
            Else
                Me.BindingContext(DV).Position += 1
                SetUnboundControls()
                SetCurrentPosition()

            End If
            ReadOnlyScreen()
            FormatFields()
        End If
    End Sub

    'Method to be used to move to the previous record
    Private Sub MovePrev()
        If ValidateInformation() = False Then
            Exit Sub
        Else
            SaveChanges()

            'If there's no PREVIOUS then disable the Previous Button...
            If Me.BindingContext(DV).Position + 1 = 1 Then
                MsgBox(GetTextLanguage("You have reached the first record saved 480.6B!", "Usted ha llegado al primer récord de la 480.6B almacenado."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))

                'Move to previous row...
            Else
                Me.BindingContext(DV).Position -= 1
                SetUnboundControls()
                SetCurrentPosition()
            End If
            ReadOnlyScreen()
            FormatFields()
        End If
    End Sub

    'Method used to set the unboundcontrols
    Private Sub SetUnboundControls()
        If PayeeSocialSecurity.Text <> String.Empty Then
            ' Assumes a stored SSN of at least nine characters, split 3-2-4 into the three unbound
            ' boxes. A shorter value makes Substring throw.
            SocCont1.Text = PayeeSocialSecurity.Text.Substring(0, 3)
            SocCont2.Text = PayeeSocialSecurity.Text.Substring(3, 2)
            SocCont3.Text = PayeeSocialSecurity.Text.Substring(5, 4)
        End If
    End Sub

    'Method used to create a new record
    Private Sub CreateNew()
        Dim ctlControl As Control
        Dim varData As Object

        ' Creation stops once the view holds MaxRecords rows.
        If DV.Count >= MaxRecords Then
            MsgBox(GetTextLanguage("You have reached the maximium records allowed.", "Usted ha llegado al máximo de records permitidos."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            ' Pending edits to the current row are saved before the controls are blanked.
            SaveChanges()
            'Clear all the controls value to the default in the database...
            For Each ctlControl In Me.Controls
                If (ctlControl.Tag = DataTag) Or (ctlControl.Tag = PrimaryTag) Then
                    ' Bindings are removed first so that writing the column defaults does not
                    ' overwrite the current row.
                    ctlControl.DataBindings.Clear()
                    varData = DS.Tables(FormTable).Columns(ctlControl.Name).DefaultValue
                    ' Columns without a default are shown as empty text.
                    If IsDBNull(varData) Then varData = ""
                    ctlControl.Text = varData
                End If
            Next
            ' Cleared bindings stay on the view's manager under Mono: suspended, they leave the shown row alone.
            Me.BindingContext(DV).SuspendBinding()

            Me.SocCont1.Text = ""
            Me.SocCont2.Text = ""
            Me.SocCont3.Text = ""
            Me.cmdCancel.Visible = True
            Me.cmdSave.Visible = True
            Me.cmdFirst.Visible = False
            Me.cmdLast.Visible = False
            Me.cmdNext.Visible = False
            Me.cmdPrev.Visible = False
            Me.MenuDelete.Visible = False
            Me.MenuCreateNew.Visible = False

            ' Only the English texts are set here; other languages keep the designer captions.
            If AppInfo.Language = EngLang Then
                Me.cmdSave.Text = "Save"
                Me.cmdCancel.Text = "Cancel"
            End If
            lblRecordNumber.Text = GetTextLanguage("Create 480.6B", "Crear 480.6B")
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    'Methos used to format the fields
    Private Sub FormatFields()
        'Moneys
        Me.F4806With01.Text = FormatNumber(CDec(Me.F4806With01.Text), 2, TriState.True, TriState.True)
        ' Each amount is rewritten with two decimals and a leading digit, and negatives are shown
        ' in parentheses. For example, .5 becomes 0.50 and -5 becomes (5.00). CDec throws on
        ' non-numeric text, so the amount columns need numeric defaults for new records.
        Me.F4806With02.Text = FormatNumber(CDec(Me.F4806With02.Text), 2, TriState.True, TriState.True)
        Me.F4806With03.Text = FormatNumber(CDec(Me.F4806With03.Text), 2, TriState.True, TriState.True)
        Me.F4806With04.Text = FormatNumber(CDec(Me.F4806With04.Text), 2, TriState.True, TriState.True)
        Me.F4806With05.Text = FormatNumber(CDec(Me.F4806With05.Text), 2, TriState.True, TriState.True)
        Me.F4806With06.Text = FormatNumber(CDec(Me.F4806With06.Text), 2, TriState.True, TriState.True)
        Me.F4806With07.Text = FormatNumber(CDec(Me.F4806With07.Text), 2, TriState.True, TriState.True)
        Me.F4806With08.Text = FormatNumber(CDec(Me.F4806With08.Text), 2, TriState.True, TriState.True)
        Me.F4806With09.Text = FormatNumber(CDec(Me.F4806With09.Text), 2, TriState.True, TriState.True)
        Me.F4806With10.Text = FormatNumber(CDec(Me.F4806With10.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid01.Text = FormatNumber(CDec(Me.F4806Paid01.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid02.Text = FormatNumber(CDec(Me.F4806Paid02.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid03.Text = FormatNumber(CDec(Me.F4806Paid03.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid04.Text = FormatNumber(CDec(Me.F4806Paid04.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid05.Text = FormatNumber(CDec(Me.F4806Paid05.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid06.Text = FormatNumber(CDec(Me.F4806Paid06.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid07.Text = FormatNumber(CDec(Me.F4806Paid07.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid08.Text = FormatNumber(CDec(Me.F4806Paid08.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid09.Text = FormatNumber(CDec(Me.F4806Paid09.Text), 2, TriState.True, TriState.True)
        Me.F4806Paid10.Text = FormatNumber(CDec(Me.F4806Paid10.Text), 2, TriState.True, TriState.True)

    End Sub

    Private Sub DeleteCurrent()
        Dim nResult As Integer
        Dim ctlControl As Control
        Dim lngRow As Long

        'If the EFiled flag is false use allow the deletion...
        If Me.EFiled.Text = "False" Then
            'Display the question if the user really wants to delete this row...
            nResult = MsgBox(GetTextLanguage("Are you sure you want to delete this employee?", "¿Esta seguro que quiere eliminar este empleado?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            'Response from the msgbox.
            If nResult = MsgBoxResult.Yes Then
                ' DV is sorted by SSN, and Find only searches the sort column, so this separate
                ' view is sorted by the primary key. Find returns -1 when the key is absent.
                Dim dvView As New DataView(DS.Tables(FormTable))
                dvView.Sort = PrimaryKey
                'Set the temp ID and view 'Id
                lngRow = dvView.Find(CLng(Me.F4806ID.Text))

                'delete the row if there is no error...
                dvView(lngRow).Delete()
                'This sub updates the dataset and the datatable
                SaveChanges()
                'Set the current position
                SetCurrentPosition()
                'Set the unbound textboxes...
                SetUnboundControls()
                'Last record has been deleted...
                If DV.Count = 0 Then CreateNew()
                'Set the form to read-only mode if record is already efiled
                ReadOnlyScreen()
                FormatFields()
            End If
        Else
            'Tell the user that this row cannot be deleted...
            MsgBox(GetTextLanguage("This record has been submitted already, you will NOT be allowed to delete it.", "Este record ya ha sido sometido, por tal razón NO puede ser eliminado."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If

    End Sub

    'Method used to set the screen read-only when the record has been e-filed
    Private Sub ReadOnlyScreen()
        Dim ctlControl As Control
        Dim bolFlag As Boolean
        Dim txtCurrencyText As TextBox

        ' EFiled text is converted straight to Boolean, so it must read as "True" or "False".
        ' Every tagged control and the three SSN boxes become read-only for e-filed records, and
        ' editable otherwise.
        bolFlag = EFiled.Text

        For Each ctlControl In Me.Controls
            If (ctlControl.Tag = DataTag) Or (ctlControl.Tag = PrimaryTag) Then
                ' Every control tagged DataTag or PrimaryTag must be a TextBox, or this cast
                ' throws.
                txtCurrencyText = CType(ctlControl, TextBox)
                txtCurrencyText.ReadOnly = bolFlag
            End If
        Next

        'Put the socials
        Me.SocCont1.ReadOnly = bolFlag
        Me.SocCont2.ReadOnly = bolFlag
        Me.SocCont3.ReadOnly = bolFlag

        If bolFlag Then
            CEGToolTip.SetToolTip(Me, GetTextLanguage("This 480.6B has been submited electronically.", "Esta 480.6B ya fue transmitida electronicamente"))
        Else
            CEGToolTip.SetToolTip(Me, "")
        End If

    End Sub

    Private Sub OnRowUpdate(ByVal sender As Object, ByVal args As OleDb.OleDbRowUpdatedEventArgs)
        ' This handles an adapter's RowUpdated event. It must use the same connection as the
        ' insert so @@IDENTITY returns the key just generated, which is then copied into the row's
        ' primary key.
        Dim cmdNewID As New OleDbCommand("SELECT @@IDENTITY", Conn)
        Dim lngNewID As Long
        ' Updates and deletes already carry their key, so only inserts are handled.
        If args.StatementType = StatementType.Insert Then
            lngNewID = cmdNewID.ExecuteScalar
            args.Row(PrimaryKey) = lngNewID
        End If
    End Sub


#Region "Validations"
    'Method used to validate that only numbers and "," are entered in currency fields
    'This is pasive validation it means that only validates and does not stop the user 
    'from moviing to another control.
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As CancelEventArgs)
        ' Error 13 is the type mismatch CDec raises on non-numeric text, including an empty field.
        ' Such text is reset to 0.00 and focus may leave.
        On Error GoTo Err_Currency_Validating

        Dim strError As String

        strError = ""

        'If is below zero cancel...
        If (CDec(CType(sender, TextBox).Text) < 0) Then
            strError = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            ' Cancelling keeps focus in the field until the amount is zero or positive.
            e.Cancel = True
        Else
            CType(sender, TextBox).Text = FormatNumber(CType(sender, TextBox).Text, 2)
        End If

        ' An empty string clears the error icon.
        CEGError.SetError(sender, strError)

Exit_Currency_Validating:
        Exit Sub

Err_Currency_Validating:
        Select Case Err.Number
            Case 13
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False
                'Set at ZERO
            Case Else
                MsgBox(CStr(Err.Number) & "-->" & Err.Description)
        End Select
        Resume Exit_Currency_Validating


    End Sub

    'This method takes care of a delete a new record and cancel changes context menu options.
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        'First of all let's clear the contextmenu...
        Me.CEGContextMenu.MenuItems.Clear()
        Dim cmnuDelete As MenuItem
        Dim cmnuAdd As MenuItem
        Dim cmnuGoTo As MenuItem
        Dim cmnuDeleteChanges As MenuItem

        'Add new menu options...
        'Only if the cmdSave is not visible only then we can add delete, add and show...
        If Me.cmdSave.Visible = False Then
            ' The menu is rebuilt on every popup. Add, Delete and Go To appear only outside create
            ' mode, when cmdSave is hidden.
            cmnuAdd = New MenuItem(GetTextLanguage("Add", "Añadir"), AddressOf ContextAdd_Clicked)
            cmnuDelete = New MenuItem(GetTextLanguage("Delete", "Eliminar"), AddressOf ContextDelete_Clicked)
            cmnuGoTo = New MenuItem(GetTextLanguage("Go To...", "Saltar a..."), AddressOf GotoRecord_Clicked)
            'Add the options to the submenu...
            Me.CEGContextMenu.MenuItems.Add(cmnuAdd)
            Me.CEGContextMenu.MenuItems.Add(cmnuDelete)
            Me.CEGContextMenu.MenuItems.Add(cmnuGoTo)
        End If

        cmnuDeleteChanges = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), AddressOf UndoChanges_Clicked)
        Me.CEGContextMenu.MenuItems.Add(cmnuDeleteChanges)
    End Sub

    'Method used when the user clicks on add
    Private Sub ContextAdd_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        'If everything is ok then create new...
        If ValidateInformation() = True Then CreateNew()
    End Sub

    'Method used when the user clicks on delete
    Private Sub ContextDelete_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        DeleteCurrent()
    End Sub

    'Method used when the user clicks on undo changes
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        ' Only bound fields revert; the three SSN boxes keep their typed text.
        UndoCurrentEdit(Me.BindingContext(DV))
    End Sub

    'Method used when the user clicks on go to record
    Private Sub GotoRecord_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        GoToRecord()
    End Sub


    'Method used where the information is validated...
    Private Function ValidateInformation() As Boolean
        Dim nNumberOfErrors As Integer
        Dim strError As String = ""
        Dim sngData As Decimal
        Dim strSocialSecurity As String = ""
        Dim clsBasicInfo As New ValidateInfo.BasicInfo()
        Dim clsWagesInfo As New ValidateInfo.F480WagesInfo()

        'Setting variables
        nNumberOfErrors = 0
        strError = ""

        'If the e-file flag is true then is validated...
        If CBool(Me.EFiled.Text) = True Then
            ' E-filed records are read-only, so they pass without checks.
            Return True
        Else

            'Validation of Basic Information
            If clsBasicInfo.ValidFirstName(Me.PayeeName.Text, strError) = False Then nNumberOfErrors += 1
            ' Each validator writes its message into strError. SetError with an empty string
            ' clears the icon, so strError is reset after every check.
            CEGError.SetError(PayeeName, strError)
            strError = ""
            If clsBasicInfo.ValidAddress(Me.PayeeAddress1.Text, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(PayeeAddress1, strError)
            strError = ""
            If clsBasicInfo.ValidCity(Me.PayeeCity.Text, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(PayeeCity, strError)
            strError = ""
            If clsBasicInfo.ValidState(Me.PayeeState.Text, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(PayeeState, strError)
            strError = ""
            If clsBasicInfo.ValidZipCode(Me.PayeeZipCode.Text, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(PayeeZipCode, strError)
            strError = ""
            If clsBasicInfo.ValidZipCodeExt(Me.PayeeZipCodeExt.Text, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(PayeeZipCodeExt, strError)
            strError = ""
            ' The three boxes are joined with no separator into the nine-digit form stored in
            ' PayeeSocialSecurity.
            strSocialSecurity = SocCont1.Text & SocCont2.Text & SocCont3.Text
            ' The table is passed only when the typed SSN differs from the stored one, so the
            ' duplicate check runs only on a change and an unchanged SSN is not matched against
            ' its own row.
            If clsBasicInfo.ValidSocialSecurityNo(strSocialSecurity, strError, IIf(strSocialSecurity <> PayeeSocialSecurity.Text, DS.Tables(FormTable), Nothing), Me.PayeeSocialSecurity.Name) = False Then nNumberOfErrors += 1
            ' The SSN error icon is shown on the last SSN box.
            CEGError.SetError(SocCont3, strError)
            strError = ""

            ' The bank account and interest checks run only when the basic information passed.
            If nNumberOfErrors = 0 Then
                'Validate Account Number if Amount is more than $100,000
                sngData = CDec(Me.F4806Paid06.Text)
                If clsWagesInfo.BankAccount(sngData, Me.BankAccountNumber.Text) = False Then nNumberOfErrors += 1
                CEGError.SetError(Me.BankAccountNumber, strError)
                strError = ""
            End If

            If nNumberOfErrors = 0 Then
                'Validate that Interest has been entered is the amount paid is 0.
                'F4806Paid06, BankAccountNumber
                sngData = CDec(Me.F4806Paid06.Text)
                If clsWagesInfo.Interest(sngData, Me.BankAccountNumber.Text) = False Then nNumberOfErrors += 1
                CEGError.SetError(Me.F4806Paid06, strError)
                strError = ""
            End If

            'Validate that if income paid then tax has to be withheld
            'F4806Paid01, F4806With01
            Dim sngIncome As Decimal
            Dim sngTax As Decimal
            ' Each paid and withheld pair from 01 to 10 is checked regardless of earlier errors,
            ' so every icon is refreshed.
            sngIncome = CDec(Me.F4806Paid01.Text)
            sngTax = CDec(Me.F4806With01.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With01, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid02.Text)
            sngTax = CDec(Me.F4806With02.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With02, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid03.Text)
            sngTax = CDec(Me.F4806With03.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With03, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid04.Text)
            sngTax = CDec(Me.F4806With04.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With04, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid05.Text)
            sngTax = CDec(Me.F4806With05.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With05, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid06.Text)
            sngTax = CDec(Me.F4806With06.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With06, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid07.Text)
            sngTax = CDec(Me.F4806With07.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With07, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid08.Text)
            sngTax = CDec(Me.F4806With08.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With08, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid09.Text)
            sngTax = CDec(Me.F4806With09.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With09, strError)
            strError = ""

            sngIncome = CDec(Me.F4806Paid10.Text)
            sngTax = CDec(Me.F4806With10.Text)
            If clsWagesInfo.WithheldMissing(sngIncome, sngTax, strError) = False Then nNumberOfErrors += 1
            CEGError.SetError(Me.F4806With10, strError)
            strError = ""

            'Validate that ammount seems okay...
            If nNumberOfErrors = 0 Then
                ' The combined amount check runs only when no earlier check failed.
                If clsWagesInfo.ValidAmountsPaid(CDec(Me.F4806Paid01.Text), CDec(Me.F4806Paid02.Text), CDec(Me.F4806Paid03.Text), CDec(Me.F4806Paid04.Text), CDec(Me.F4806Paid05.Text), CDec(Me.F4806Paid06.Text), CDec(Me.F4806Paid07.Text), CDec(Me.F4806Paid08.Text), CDec(Me.F4806Paid09.Text), CDec(Me.F4806Paid10.Text)) = False Then nNumberOfErrors += 1

            End If


            'If there is no error in the validation please write the information in these
            'fields if not the validation will not work.
            If nNumberOfErrors = 0 Then
                ' The combined SSN is written to the bound hidden field only after every check
                ' passes, so a rejected SSN never reaches the row. The comparison above also
                ' relies on this field holding the last accepted value.
                Me.PayeeSocialSecurity.Text = strSocialSecurity
            End If

            ' True only when every check passed.
            Return IIf(nNumberOfErrors = 0, True, False)

        End If

    End Function

#End Region

#End Region

End Class
