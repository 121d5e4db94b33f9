Imports System.ComponentModel

Partial Public Class frm499R2W2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents CEGError As System.Windows.Forms.ErrorProvider
    Friend WithEvents CEGToolTip As System.Windows.Forms.ToolTip
#End Region

    Private Sub frm499R2W2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        DS = Create_tblF499R2W2DS()
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing, New String() {}))
        DV = New DataView(DS.Tables(FormTable))
        DV.Sort = "SocialSecurityNo"
        ' These zero-size boxes stay bound and hold the stored values: IDs, the 9-digit SSNs,
        ' civil status, the filed flag and the yes/no answers. The visible split boxes and radio
        ' buttons edit them.
        F499R2W2ID.Height = 0
        F499R2W2ID.Width = 0
        EntityID.Height = 0
        EntityID.Width = 0
        CivilStatus.Height = 0
        CivilStatus.Width = 0
        SocialSecurityNo.Height = 0
        SocialSecurityNo.Width = 0
        SpouseSocSecNo.Height = 0
        SpouseSocSecNo.Width = 0
        EFiled.Height = 0
        EFiled.Width = 0
        SocSecTaxWithAnswer.Height = 0
        SocSecTaxWithAnswer.Width = 0
        TaxWithAnswer.Height = 0
        TaxWithAnswer.Width = 0
        BindControls()
        SetCurrentPosition()
        SetUnboundControls()
        ' With no rows, the screen opens straight into a new record. ReadOnlyScreen then reads
        ' EFiled from the column default.
        If DV.Count = 0 Then CreateNew()
        ReadOnlyScreen() 'check for electronic file flag...
        ComputeTotalWages() 'populates TotalWages
        FormatFields()
    End Sub

    Private Sub frm499R2W2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Or does not short-circuit, so ValidateInformation runs and sets error icons even while
        ' the save button is showing.
        If cmdSave.Visible Or ValidateInformation() Then
            SaveChanges()
            Dim frmMain As New frmMainMenu
            OpenForm(frmMain)
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        ' The menu is rebuilt on every popup. While a new record is pending, only Undo is offered.
        CEGContextMenu.MenuItems.Clear()

        If Not cmdSave.Visible Then
            Dim miAdd As New MenuItem(GetTextLanguage("Add", "Añadir"), _
                AddressOf ContextAdd_Clicked)
            Dim miDelete As New MenuItem(GetTextLanguage("Delete", "Eliminar"), _
                AddressOf ContextDelete_Clicked)
            Dim miGoToRecord As New MenuItem(GetTextLanguage("Go To...", "Saltar a..."), _
                AddressOf GotoRecord_Clicked)
            CEGContextMenu.MenuItems.Add(miAdd)
            CEGContextMenu.MenuItems.Add(miDelete)
            CEGContextMenu.MenuItems.Add(miGoToRecord)
        End If
        Dim miUndoChanges As New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), _
            AddressOf UndoChanges_Clicked)
        CEGContextMenu.MenuItems.Add(miUndoChanges)
    End Sub
    Private Sub ContextAdd_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        If ValidateInformation() Then
            CreateNew()
        End If
    End Sub
    Private Sub ContextDelete_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        DeleteCurrent()
    End Sub
    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        ' This reverts only bound fields. The split SSN boxes and radio buttons are not bound and
        ' keep what was typed.
        UndoCurrentEdit(BindingContext.Item(DV))
    End Sub
    Private Sub GotoRecord_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        GoToRecord()
    End Sub

    Private Sub SaveChanges()
        'save current record
        ' Each bound box, those that ValidateInformation fills by code included, is written into the row
        ' inside one edit, so the view re-sorts by SocialSecurityNo only when the edit ends.
        If DV.Count > 0 Then
            CType(BindingContext.Item(DV).Current, DataRowView).BeginEdit()
            For Each B As Binding In BindingContext.Item(DV).Bindings
                B.WriteValue()
            Next
        End If
        BindingContext.Item(DV).EndCurrentEdit()
        UpdateDataset(DS, FormTable)
    End Sub
    Private Sub BindControls()
        'binds the text fields to the recordset and set controls 
        'with text property to blank
        Dim ctrl As Control

        For Each ctrl In Controls
            ' A control's Name must equal a column name in FormTable. Only controls directly on
            ' the form are visited, not ones inside a group box.
            If ctrl.Tag = DataTag Or ctrl.Tag = PrimaryTag Then
                ctrl.DataBindings.Add(New Binding("Text", DV, ctrl.Name))
            End If
        Next
    End Sub
    Private Sub ReadOnlyScreen()
        Dim ctrl As Control

        Dim bValue As Boolean = CBool(EFiled.Text)
        For Each ctrl In Controls
            If ctrl.Tag = DataTag Or ctrl.Tag = PrimaryTag Then
                ' Every control carrying DataTag or PrimaryTag must be a TextBox, or this cast
                ' throws.
                CType(ctrl, TextBox).ReadOnly = bValue
            End If
        Next
        SocCont1.ReadOnly = bValue
        SocCont2.ReadOnly = bValue
        SocCont3.ReadOnly = bValue
        SocCony1.ReadOnly = bValue
        SocCony2.ReadOnly = bValue
        SocCony3.ReadOnly = bValue
        CivilStatusBox.Enabled = Not bValue
        If bValue Then
            CEGToolTip.SetToolTip(Me, GetTextLanguage("This W2 has been submited electronically.", "Esta W2 ya fue transmitida electronicamente"))
        Else
            CEGToolTip.SetToolTip(Me, "")
        End If
    End Sub
    Private Sub MoveNext()
        If ValidateInformation() Then
            ' Nothing moves unless the record validates and saves. The read-only state and
            ' formatting are refreshed even when already at the last record.
            SaveChanges()

            'Move position on next record
            If BindingContext.Item(DV).Position + 1 = DV.Count Then 'if at end of recordset...
                'tell user that they are at the end.
                MsgBox(GetTextLanguage("You have reached the last record saved 499R-2/W-2PR!", _
                "Usted ha llegado al último récord de la 499R-2/W-2PR almacenado."), MsgBoxStyle.Information, _
                GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                BindingContext.Item(DV).Position += 1
                SetUnboundControls()
                SetCurrentPosition()
                ComputeTotalWages() 'Assigns vlaues to TotalWages textbox
            End If
            ReadOnlyScreen() 'Looks if electronic file flag is on
            FormatFields()
        End If
    End Sub
    Private Sub MovePrev()
        If ValidateInformation() Then
            SaveChanges()
            'Move position on prev record
            If BindingContext.Item(DV).Position + 1 = 1 Then 'if at beg. of recordset...
                'tell user that they are at the beginning.
                MsgBox(GetTextLanguage("You have reached the first record saved 499R-2/W-2PR!", _
                "Usted ha llegado al primer récord de la 499R-2/W-2PR almacenado."), MsgBoxStyle.Information, _
                GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                BindingContext.Item(DV).Position -= 1
                SetUnboundControls()
                SetCurrentPosition()
                ComputeTotalWages() 'Assigns vlaues to TotalWages textbox
            End If
            ReadOnlyScreen() 'Looks if electronic file flag is on
            FormatFields()
        End If
    End Sub
    Private Sub SetCurrentPosition()
        Dim CurRecord As Integer = _
        BindingContext.Item(DV).Position + 1
        ' The binding position is -1 when the view is empty, so CurRecord is 0.
        If CurRecord = 0 Then 'no records
            lblRecordNumber.Text = GetTextLanguage("No 499R-2/W-2PR", "No Hay 499R-2/W-2PR")
        Else
            lblRecordNumber.Text = "499R-2/W-2PR # " & _
            CStr(CurRecord)
        End If
    End Sub
    Private Sub CreateNew()
        ' The MaxRecords cap is checked before anything is saved or cleared.
        If DV.Count >= MaxRecords Then
            MsgBox(GetTextLanguage("You have reached the maximium records allowed.", "Usted ha llegado al máximo de records permitidos."), MsgBoxStyle.Critical, _
            GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If
        Dim ctrl As Control
        Dim DefVal As Object
        SaveChanges()

        'create blank data row
        For Each ctrl In Controls
            If ctrl.Tag = DataTag Or ctrl.Tag = PrimaryTag Then
                ctrl.DataBindings.Clear()
                DefVal = DS.Tables(FormTable).Columns(ctrl.Name).DefaultValue
                ' DBNull defaults show as an empty box.
                If IsDBNull(DefVal) Then DefVal = ""
                ctrl.Text = CStr(DefVal)
            End If
        Next
        ' Mono keeps a cleared binding listening to the view, so the view's bindings are held until
        ' FinishSaving; otherwise DV.AddNew in cmdSave would blank the typed boxes.
        BindingContext(DV).SuspendBinding()

        'Reset the check marks.
        SocCont1.Text = ""
        SocCont2.Text = ""
        SocCont3.Text = ""
        SocCony1.Text = ""
        SocCony2.Text = ""
        SocCony3.Text = ""
        rb1.Checked = False
        rb2.Checked = False

        'Force user to save on new record since it's not saving.
        cmdCancel.Visible = True
        cmdSave.Visible = True
        cmdFirst.Visible = False
        cmdLast.Visible = False
        cmdNext.Visible = False
        cmdPrev.Visible = False
        Archivo_Aniadir.Visible = False
        Archivo_Eliminar.Visible = False
        If AppInfo.Language = EngLang Then
            cmdSave.Text = "Save"
            cmdCancel.Text = "Cancel"
        End If

        lblRecordNumber.Text = GetTextLanguage("Create 499R-2/W-2PR", "Crear 499R-2/W-2PR")

        'Set the default values for TotalWages
        ComputeTotalWages()
        FormatFields()
        ReadOnlyScreen()
    End Sub
    Private Sub DeleteCurrent()
        ' Only the exact text "False" allows deletion. Any other text, such as "false" or "0", is
        ' treated as filed and blocks it.
        If EFiled.Text = "False" Then
            If MsgBox(GetTextLanguage("Are you sure you want to delete this employee?", _
                "¿Esta seguro que quiere eliminar este empleado?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, _
                GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                Dim DV1 As DataView
                ' DV is sorted by SSN, so a second view sorted on the primary key is needed for
                ' Find to locate the row by ID. Find returns -1 when no row has that ID.
                DV1 = New DataView(DS.Tables(FormTable))
                DV1.Sort = PrimaryKey
                ' CLng throws if F499R2W2ID does not hold a number.
                Dim RowNum As Long = DV1.Find(CLng(F499R2W2ID.Text))
                DV1(CInt(RowNum)).Row.Delete()
                ' This persists the deletion at once; there is no undo after the prompt.
                SaveChanges()
                SetCurrentPosition()
                SetUnboundControls()
                ' Deleting the last remaining row opens a blank new record.
                If DV.Count = 0 Then CreateNew()
                ReadOnlyScreen()
                ComputeTotalWages() 'Assigns vlaues to TotalWages textbox
                FormatFields()
            End If
        Else
            MsgBox(GetTextLanguage("This record has been submitted already, you will NOT be allowed to delete it.", _
            "Este record ya ha sido sometido, por tal razón NO puede ser eliminado."), MsgBoxStyle.Critical, _
            GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub
    Private Sub SetUnboundControls()
        If SocialSecurityNo.Text <> String.Empty Then
            ' SSNs are stored as 9 digits with no dashes and split 3-2-4, e.g. "123456789" gives
            ' "123", "45", "6789". Shorter text makes Substring throw.
            SocCont1.Text = CStr(SocialSecurityNo.Text).Substring(0, 3)
            SocCont2.Text = CStr(SocialSecurityNo.Text).Substring(3, 2)
            SocCont3.Text = CStr(SocialSecurityNo.Text).Substring(5, 4)
        End If
        If SpouseSocSecNo.Text <> String.Empty Then
            SocCony1.Text = CStr(SpouseSocSecNo.Text).Substring(0, 3)
            SocCony2.Text = CStr(SpouseSocSecNo.Text).Substring(3, 2)
            SocCony3.Text = CStr(SpouseSocSecNo.Text).Substring(5, 4)
        Else
            SocCony1.Text = ""
            SocCony2.Text = ""
            SocCony3.Text = ""
        End If
        ' Option Strict is off, so the text is compared to 1 and 2 as numbers. Any other value
        ' clears both radio buttons, so the previous record's choice is not shown or saved here.
        Select Case CivilStatus.Text
            Case 1
                rb1.Checked = True
            Case 2
                rb2.Checked = True
            Case Else
                'Not married, divorced, single or widow(er)
                rb1.Checked = False
                rb2.Checked = False
        End Select
    End Sub
    ''' <summary>
    ''' Name and address checks all run so every failing field gets its icon. Returns True only when
    ''' Invalid stays 0.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim Invalid As Integer = 0
        Dim ErrorString As String = ""
        Dim CurrencyValue As Decimal
        Dim stringAns As Boolean 'Used for storing the 'YES-NO' answers
        Dim ssnCandidate As String
        Dim ssnSpouseCand As String
        Dim vInfo1 As New ValidateInfo.BasicInfo
        Dim vInfo2 As New ValidateInfo.W2WagesInfo

        'first check if the record has been filed electronically.
        'If it has don't validate anything
        If CBool(EFiled.Text) Then
            Return True
        End If

#Region "Validating First and Surname"
        'Validates FirstName    
        If vInfo1.ValidFirstName(FirstName.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(FirstName, ErrorString)
        ErrorString = String.Empty

        'Validates Surname
        If vInfo1.ValidSurname(Surname.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(Surname, ErrorString)
        ErrorString = String.Empty
#End Region

#Region "Validating Address, City, State and ZipCode. ZipCodeExt"
        'Validates Address
        If vInfo1.ValidAddress(Address1.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(Address1, ErrorString)
        ErrorString = String.Empty

        'Validates City
        If vInfo1.ValidCity(City.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(City, ErrorString)
        ErrorString = String.Empty

        'Validates State
        If vInfo1.ValidState(State.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(State, ErrorString)
        ErrorString = String.Empty

        'Validates ZipCode
        If vInfo1.ValidZipCode(ZipCode.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(ZipCode, ErrorString)
        ErrorString = String.Empty

        'Validates ZipCode Ext
        If vInfo1.ValidZipCodeExt(ZipCodeExt.Text, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(ZipCodeExt, ErrorString)
        ErrorString = String.Empty
#End Region

#Region "Validating SSN, Spouse SSN and Civil Status"
        'text1 + text2 + text3
        ssnCandidate = CType(SocCont1.Text & SocCont2.Text & SocCont3.Text, String)

        'Validates Social Sec. No. Notice it invokes the same function
        'as the SSN for the Planilla De Contribuyente. Both models are identical
        If vInfo1.ValidSocialSecurityNo(ssnCandidate, ErrorString, CType(IIf(ssnCandidate <> SocialSecurityNo.Text, DS.Tables(FormTable), Nothing), DataTable), SocialSecurityNo.Name) = False Then
            Invalid += 1
        End If
        ' The employee SSN error is shown on the last of the three boxes.
        CEGError.SetError(SocCont3, ErrorString)
        ErrorString = String.Empty

        'text1 + text2 + text3
        ssnSpouseCand = CType(SocCony1.Text & SocCony2.Text & SocCony3.Text, String)

        'Validates each text's value
        CEGError.SetError(SocCony3, ErrorString)
        If ssnSpouseCand.Length > 0 Then 'Only validate if the user wrote a value.
            If vInfo1.ValidSocialSecurityNo(ssnSpouseCand, ErrorString, Nothing, Nothing) = False Then
                Invalid += 1
            End If
            CEGError.SetError(SocCony3, ErrorString)
            ErrorString = String.Empty
        End If

        ' Civil status is checked together with the spouse SSN, so the two must agree.
        If vInfo1.ValidCivilStatus(rb1.Checked, rb2.Checked, ssnSpouseCand, ErrorString) = False Then
            Invalid += 1
        End If
        CEGError.SetError(CivilStatusBox, ErrorString)
        ErrorString = String.Empty
#End Region

#Region "Validates W2/Wages Info"
        ' Wage checks run one at a time. After the first failure the rest are skipped, so at most
        ' one wage error is reported per pass.
        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(TotalWages.Text)
            If vInfo2.ValidTotalWages(CurrencyValue) = False Then
                Invalid += 1
                'set boxes to trimmed value
                TotalWages.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(TaxWithheld.Text)
            stringAns = CBool(TaxWithAnswer.Text)
            If vInfo2.ValidTaxWithheld(CurrencyValue, CDec(TotalWages.Text), stringAns) = False Then
                Invalid += 1
                'set boxes to trimmed value
                TaxWithheld.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
            TaxWithAnswer.Text = stringAns.ToString 'Set new value to textbox
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(RetirementFund.Text)
            If vInfo2.ValidRetirementFund(CurrencyValue, CDec(TotalWages.Text), CDec(ContCODAPlans.Text)) = False Then
                Invalid += 1
                'set boxes to trimmed value
                RetirementFund.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(SocSecWages.Text)
            If vInfo2.ValidSocSecWages(CurrencyValue, CDec(TotalWages.Text)) = False Then
                Invalid += 1
                'set boxes to trimmed value
                SocSecWages.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(SocSecTaxWithheld.Text)
            stringAns = CBool(SocSecTaxWithAnswer.Text)
            If vInfo2.ValidSocSecTaxWithheld(CurrencyValue, CDec(TotalWages.Text), stringAns) = False Then
                Invalid += 1
                'set boxes to trimmed value
                SocSecTaxWithheld.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
            SocSecTaxWithAnswer.Text = stringAns.ToString
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(ContCODAPlans.Text)
            If vInfo2.ValidContCODAPlans(CurrencyValue, CDec(RetirementFund.Text)) = False Then
                Invalid += 1
                ContCODAPlans.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(SocSecTips.Text)
            If vInfo2.ValidSocSecTips(CurrencyValue) = False Then
                Invalid += 1
                SocSecTips.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If

        If Invalid = 0 Then
            ' This check spans two fields, so no box is reformatted when it fails.
            If vInfo2.ValidMaxCurrentYear(CDec(SocSecWages.Text), CDec(SocSecTips.Text)) = False Then
                Invalid += 1
            End If
        End If

        If Invalid = 0 Then
            'Get currency from textbox
            CurrencyValue = CDec(MedWagesTips.Text)
            If vInfo2.ValidMedWagesTips(CurrencyValue, CDec(SocSecWages.Text), CDec(SocSecTips.Text)) = False Then
                Invalid += 1
                MedWagesTips.Text = FormatNumber(CurrencyValue, 2, TriState.True, TriState.True)
            End If
        End If
        'OK at this point, all of the information was validated.
        'Set all hidden/non-visible elements
        If Invalid = 0 Then
            'Update from text boxes...
            SocialSecurityNo.Text = ssnCandidate
            SpouseSocSecNo.Text = ssnSpouseCand
            'Set the value of civil status based on radiobuttons.
            If rb1.Checked Then
                CivilStatus.Text = "1"
            End If
            If rb2.Checked Then
                CivilStatus.Text = "2"
            End If
        End If
#End Region

        ' IIf returns Object, so CBool converts it back to Boolean.
        Return CBool(IIf(Invalid = 0, True, False))
    End Function
    ''' <summary>
    ''' A negative amount sets Cancel, which keeps focus in the box. A valid amount is reformatted
    ''' with two decimals and digit grouping, e.g. "1234.5" becomes "1,234.50" under a culture that
    ''' groups with commas.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        On Error GoTo ErrorHandler
        Dim ErrorString As String = ""
        If CDec(CType(sender, TextBox).Text) < 0 Then 'negative amount
            ErrorString = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            'force format of currency
            CType(sender, TextBox).Text = FormatNumber(CDec(CType(sender, TextBox).Text), 2, TriState.True, TriState.True)
        End If
        ' An empty ErrorString clears the icon.
        CEGError.SetError(sender, ErrorString)
        Exit Sub

ErrorHandler:
        Select Case Err.Number
            ' CDec on non-numeric text raises error 13. The box is reset to 0.00 and focus is
            ' allowed to leave.
            Case 13 'type mismatch
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False  'turn off cancel from error handler
                Exit Sub
            Case Else
                MsgBox(CStr(Err.Number) & "-->" & Err.Description)
        End Select

    End Sub
    ''' <summary>
    ''' The total is Wages + Commissions + Allowances + Tips. RetirementFund and ContCODAPlans are
    ''' not included. For example, 30,000.00 + 1,500.00 + 500.00 + 0.00 = 32,000.00. Each box must
    ''' hold a number or CDec throws.
    ''' </summary>
    Private Sub ComputeTotalWages()
        TotalWages.Text = FormatNumber( _
        CDec(Wages.Text) + CDec(Commissions.Text) + _
                CDec(Allowances.Text) + CDec(Tips.Text), 2, TriState.True, TriState.True)
    End Sub

End Class
