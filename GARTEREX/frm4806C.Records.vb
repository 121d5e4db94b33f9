' Runs a two-language data-entry screen for 480.6C payee records. On load it fills the FormTable
' table of dataset DS and wraps it in DataView DV, sorted by payee social security number. Each
' top-level control tagged DataTag or PrimaryTag is bound by name to the matching column. Add,
' move and close all call ValidateInformation before SaveChanges commits the bound edit and writes
' the table back. CreateNew switches to an unbound entry mode, and cmdSave.Visible is the flag
' other methods read to detect that mode. When EFiled reads true, the record is read-only,
' validation passes at once and deletion is refused.
Imports System.Data.OleDb

Partial Public Class frm4806C
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order matters here. The table must be filled before DV wraps it, and bindings must exist
    ''' before SetCurrentPosition reads the binding position. FormatFields runs last because it
    ''' parses the text that the bindings or CreateNew placed in the amount boxes.
    ''' </summary>
    Private Sub frm4806C_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        Dim EncXMLDoc As New EncryptXMLDocument
        ' Create_tblF4806DS builds the schema. PopulateDataset then fills it from the SQL that
        ' GenerateSQLStatement builds for FormTable.
        DS = Create_tblF4806DS("C"c)

        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable))
        DV = New DataView(DS.Tables(FormTable))
        ' Record numbers and Next/Prev follow this SSN order, not insertion order.
        DV.Sort = "PayeeSocialSecurity"

        ' These controls are shrunk to nothing instead of removed, so their values stay on the
        ' form. ReadOnlyScreen, ValidateInformation and DeleteCurrent read EFiled.Text, and the
        ' SSN check and DeleteCurrent read F4806ID.Text.
        F4806ID.Height = 0
        F4806ID.Width = 0
        TypeOfWithholding.Height = 0
        TypeOfWithholding.Width = 0
        EFiled.Height = 0
        EFiled.Width = 0
        EntityID.Height = 0
        EntityID.Width = 0
        Ammended.Height = 0
        Ammended.Width = 0

        Print4806A.Visible = False
        Print4806B.Visible = False

        BindControls()
        SetCurrentPosition()
        ' With no stored rows, the form opens straight into entry mode rather than showing an
        ' empty bound screen.
        If DV.Count = 0 Then
            CreateNew()
        End If
        ReadOnlyScreen()

        FormatFields()

    End Sub

    ''' <summary>
    ''' VB's Or evaluates both sides, so ValidateInformation runs and sets its error icons even in
    ''' entry mode. In entry mode the save happens whatever it returns. Otherwise a failed
    ''' validation cancels the close and keeps the user on the current record.
    ''' </summary>
    Private Sub frm4806C_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing


        If cmdSave.Visible = True Or ValidateInformation() = True Then
            SaveChanges()
            Dim objectForm As New frmMainMenu
            OpenForm(objectForm)
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' The menu is rebuilt on every popup. Add, Delete and Go To appear only outside entry mode,
    ''' while Undo Changes is always offered.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup

        Dim ItemUndo As MenuItem
        CEGContextMenu.MenuItems.Clear()

        If cmdSave.Visible = False Then
            Dim ItemAdd As New MenuItem(GetTextLanguage("Add", "Añadir"), AddressOf ContextAdd_Clicked)
            Dim ItemDelete As New MenuItem(GetTextLanguage("Delete", "Eliminar"), AddressOf ContextDelete_Clicked)
            Dim ItemGoto As New MenuItem(GetTextLanguage("Go To...", "Saltar a..."), AddressOf GotoRecord_Clicked)

            CEGContextMenu.MenuItems.Add(ItemAdd)
            CEGContextMenu.MenuItems.Add(ItemDelete)
            CEGContextMenu.MenuItems.Add(ItemGoto)
        End If

        ItemUndo = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), AddressOf UndoChanges_Clicked)
        CEGContextMenu.MenuItems.Add(ItemUndo)

    End Sub

    ''' <summary>
    ''' CreateNew saves the current edit first, so the current record must pass validation before a
    ''' new one can be started.
    ''' </summary>
    Private Sub ContextAdd_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)

        If ValidateInformation() Then
            CreateNew()
        End If

    End Sub

    Private Sub ContextDelete_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        DeleteCurrent()
    End Sub

    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        UndoCurrentEdit(BindingContext(DV))
    End Sub
    Private Sub GotoRecord_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        GoToRecord()
    End Sub

    ''' <summary>
    ''' EndCurrentEdit pushes the control text into the current DataRowView. Without it,
    ''' UpdateDataset would write the table without the values still pending in the controls.
    ''' </summary>
    Private Sub SaveChanges()
        BindingContext(DV).EndCurrentEdit()
        UpdateDataset(DS, FormTable)
    End Sub

    ''' <summary>
    ''' Each check writes its message to CEGError on its own control, and an empty message clears
    ''' the icon. ErrMessage is reset after each check so one message never lands on the next
    ''' control. FoundErrors counts failures, and the function returns True only when the count is
    ''' zero.
    ''' </summary>
    Private Function ValidateInformation() As Boolean

        Dim FoundErrors As Integer
        Dim ObjBasicVal As New ValidateInfo.BasicInfo
        Dim ObjWageVal As New ValidateInfo.F480WagesInfo
        FoundErrors = 0
        Dim ErrMessage As String = ""

        'If form has been submited do not validate
        If CBool(EFiled.Text) = True Then
            Return True
        End If

        ' The payee name is checked with ValidFirstName.
        If Not ObjBasicVal.ValidFirstName(PayeeName.Text, ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeName, ErrMessage)
        ErrMessage = ""

        If Not ObjBasicVal.ValidAddress(PayeeAddress1.Text, ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeAddress1, ErrMessage)
        ErrMessage = ""

        If Not ObjBasicVal.ValidCity(PayeeCity.Text, ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeCity, ErrMessage)

        ErrMessage = ""
        If Not ObjBasicVal.ValidState(PayeeState.Text, ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeState, ErrMessage)
        ErrMessage = ""


        If Not ObjBasicVal.ValidZipCode(PayeeZipCode.Text, ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeZipCode, ErrMessage)
        ErrMessage = ""

        ' Validation for PayeeSocialSecurity
        ' The typed SSN is already in the shown row, so a new record is checked against every row
        ' and a shown record against the other rows only.
        Dim field1 As String = PayeeSocialSecurity.Text
        ' If the current ID is 42, the row filter reads "<PrimaryKey> <> 42", so the record's own
        ' SSN is not counted as a duplicate. ToTable copies the filtered rows into a new table.
        ' The control's Name is passed as the last argument.
        If Not ObjBasicVal.ValidSocialSecurityNo4806C(field1, ErrMessage, If(cmdSave.Visible, DS.Tables(FormTable), New DataView(DS.Tables(FormTable), PrimaryKey & " <> " & F4806ID.Text, "", DataViewRowState.CurrentRows).ToTable()), PayeeSocialSecurity.Name) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(PayeeSocialSecurity, ErrMessage)
        ErrMessage = ""

        ' These two checks run only when every earlier check passed. They take no message argument
        ' and ErrMessage is empty at this point, so SetError clears any icon on its control
        ' instead of showing one.
        If FoundErrors = 0 Then
            If Not ObjWageVal.BankAccount(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                FoundErrors = FoundErrors + 1
            End If
            CEGError.SetError(BankAccountNumber, ErrMessage)
            ErrMessage = ""
        End If

        If FoundErrors = 0 Then
            If Not ObjWageVal.Interest(CDec(F4806Paid06.Text), BankAccountNumber.Text) Then
                FoundErrors = FoundErrors + 1
            End If
            CEGError.SetError(F4806Paid06, ErrMessage)
            ErrMessage = ""
        End If

        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid01.Text), CDec(F4806With01.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With01, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid02.Text), CDec(F4806With02.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With02, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid03.Text), CDec(F4806With03.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With03, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid04.Text), CDec(F4806With04.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With04, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid05.Text), CDec(F4806With05.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With05, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid06.Text), CDec(F4806With06.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With06, ErrMessage)
        ErrMessage = ""

        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid07.Text), CDec(F4806With07.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With07, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid08.Text), CDec(F4806With08.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With08, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid09.Text), CDec(F4806With09.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With09, ErrMessage)
        ErrMessage = ""
        ' validation for if amount paid has an amount but amount with held is missing
        If Not ObjWageVal.WithheldMissing(CDec(F4806Paid10.Text), CDec(F4806With10.Text), ErrMessage) Then
            FoundErrors = FoundErrors + 1
        End If
        CEGError.SetError(F4806With10, ErrMessage)
        ErrMessage = ""

        If FoundErrors = 0 Then
            ' This check covers all ten paid amounts together and sets no error icon. It runs only
            ' when nothing else failed.
            If Not ObjWageVal.ValidAmountsPaid(New Decimal() {CDec(F4806Paid01.Text), CDec(F4806Paid02.Text), CDec(F4806Paid03.Text), CDec(F4806Paid04.Text), CDec(F4806Paid05.Text), CDec(F4806Paid06.Text), CDec(F4806Paid07.Text), CDec(F4806Paid08.Text), CDec(F4806Paid09.Text), CDec(F4806Paid10.Text)}) Then
                FoundErrors = FoundErrors + 1
            End If
        End If

        If FoundErrors = 0 Then
            ' The SSN text read at the start is written back into the box.
            PayeeSocialSecurity.Text = field1
        End If

        ' IIf returns an Object, which is converted to the Boolean result.
        Return IIf(FoundErrors = 0, True, False)

    End Function

    ''' <summary>
    ''' Each tagged control is assigned to a TextBox variable, so any control carrying DataTag or
    ''' PrimaryTag must be a TextBox. Only direct children of the form are visited.
    ''' </summary>
    Private Sub ReadOnlyScreen()

        Dim c As Control
        Dim txt As TextBox
        Dim TempValue As Boolean

        ' Read-only mode follows the current record's EFiled value, so this must run again after
        ' every move, delete or new record.
        TempValue = CBool(EFiled.Text)

        For Each c In Me.Controls
            If (c.Tag = DataTag) Or (c.Tag = PrimaryTag) Then
                txt = c
                txt.ReadOnly = TempValue
            End If
        Next c

        PayeeSocialSecurity.ReadOnly = TempValue

        If TempValue = True Then
            CEGToolTip.SetToolTip(Me, GetTextLanguage("This 480.6C has been submited electronically.", "Esta 480.6C ya fue transmitida electronicamente"))
        Else
            CEGToolTip.SetToolTip(Me, "")
        End If

    End Sub

    Private Sub OnRowUpdate(ByVal sender As Object, ByVal args As OleDbRowUpdatedEventArgs)
        Dim idCMD As New OleDbCommand("SELECT @@IDENTITY", Conn)

        If args.StatementType = StatementType.Insert Then
            Dim newID As Long = CLng(idCMD.ExecuteScalar())
            ' Update the Dataset with Newly Inserted record's ID
            args.Row.Item(PrimaryKey) = newID
        End If
    End Sub

    ''' <summary>
    ''' A negative amount cancels the Validating event and keeps focus in the box. Otherwise the
    ''' text is rewritten with two decimals, a leading zero, parentheses for negatives and digit
    ''' grouping, so "1234.5" becomes "1,234.50". On a type mismatch (Err 13, for example "abc"),
    ''' the box is set to "0.00", the event is not cancelled and the error icon is left as it was.
    ''' Any other error is shown in a message box.
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        On Error GoTo ERR_Renamed
        Dim ErrMessage As String = ""

        If CDec(CType(sender, TextBox).Text) < 0 Then ' turn off negative numbers
            ErrMessage = GetTextLanguage("Please enter a numeric non-negative amount. To delete " & _
                                        "this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. " & _
                                        "Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True

        Else
            CType(sender, TextBox).Text = FormatNumber(CType(sender, TextBox).Text, 2, TriState.True, TriState.True, TriState.True)
        End If

        CEGError.SetError(sender, ErrMessage)
        Exit Sub
ERR_Renamed:
        Select Case Err.Number
            Case 13
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False
            Case Else
                MsgBox(Err.Number & "-->" & Err.Description)
        End Select
    End Sub

    ''' <summary>
    ''' The Text property is bound to the DV column that has the same name as the control, so
    ''' control names must match column names exactly.
    ''' </summary>
    Private Sub BindControls()

        Dim c As Control

        For Each c In Me.Controls
            If (c.Tag = DataTag) Or (c.Tag = PrimaryTag) Then
                c.DataBindings.Add(New Binding("Text", DV, c.Name))
            End If
        Next c

    End Sub

    ''' <summary>
    ''' Only the exact text "False" allows deletion, so any other EFiled text blocks it.
    ''' </summary>
    Private Sub DeleteCurrent()
        If EFiled.Text = "False" Then
            If MsgBox(GetTextLanguage("Are you sure you want to delete this employee?", "¿Esta seguro que quiere eliminar este empleado?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                Dim DVLocal As DataView
                Dim DeletePosition As Long


                ' DV is sorted by SSN, but Find searches on the sort key, so a separate view is
                ' sorted by primary key to locate the row by its ID.
                DVLocal = New DataView(DS.Tables(FormTable))
                DVLocal.Sort = PrimaryKey

                DeletePosition = DVLocal.Find(CLng(F4806ID.Text))

                DVLocal(CInt(DeletePosition)).Delete()
                ' SaveChanges writes the deletion back. The label is then refreshed and, if no
                ' rows remain, entry mode opens.
                SaveChanges()
                SetCurrentPosition()

                If DV.Count = 0 Then
                    CreateNew()
                End If
                ReadOnlyScreen()

                FormatFields()
            End If
        Else
            MsgBox(GetTextLanguage("This record has been submitted already, you will NOT be allowed to delete it.", "Este record ya ha sido sometido, por tal razón NO puede ser eliminado."), MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If

    End Sub

    ''' <summary>
    ''' The current record is validated and saved before any move. At the last position the user
    ''' sees a message instead. ReadOnlyScreen and FormatFields run again because the row now shown
    ''' may differ.
    ''' </summary>
    Private Sub MoveNext()
        If ValidateInformation() Then
            SaveChanges()
            If (BindingContext(DV).Position + 1) = DV.Count Then
                MsgBox(GetTextLanguage("You have reached the last record saved 480.6C!", "Usted ha llegado al último récord de la 480.6C almacenado."), MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
            Else
                BindingContext(DV).Position = BindingContext(DV).Position + 1
                SetCurrentPosition()
            End If
            ReadOnlyScreen()

            FormatFields()
        End If
    End Sub

    Private Sub MovePrev()
        If ValidateInformation() Then
            SaveChanges()
            ' Position + 1 = 1 means the first row (position 0) is shown.
            If (BindingContext(DV).Position + 1) = 1 Then
                MsgBox(GetTextLanguage("You have reached the first record saved 480.6C!", "Usted ha llegado al primer récord de la 480.6C almacenado."), MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))

            Else
                BindingContext(DV).Position = BindingContext(DV).Position - 1
                SetCurrentPosition()
            End If
            ReadOnlyScreen()

            FormatFields()
        End If

    End Sub

    ''' <summary>
    ''' The binding position is -1 when DV has no rows, so CurrPosition 0 means there are no
    ''' records. Position 2 is shown as "480.6C # 3".
    ''' </summary>
    Private Sub SetCurrentPosition()
        Dim CurrPosition As Integer
        CurrPosition = BindingContext(DV).Position + 1
        If CurrPosition = 0 Then
            lblRecordNumber.Text = GetTextLanguage("No 480.6C", "No Hay 480.6C")
        Else
            lblRecordNumber.Text = "480.6C # " & CurrPosition
        End If

    End Sub

    ''' <summary>
    ''' No new record is started once DV holds MaxRecords rows. Otherwise the current edit is saved
    ''' before the bindings are cleared, so pending changes reach the table first.
    ''' </summary>
    Private Sub CreateNew()
        If DV.Count >= MaxRecords Then
            MsgBox(GetTextLanguage("You have reached the maximium records allowed.", "Usted ha llegado al máximo de records permitidos."), MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        Else
            SaveChanges()
            Dim c As Control
            Dim TempObj As Object
            For Each c In Me.Controls
                ' Each tagged control is unbound and loaded with its column's DefaultValue, and a
                ' DBNull default becomes "". A default of 0 becomes "0", which FormatFields later
                ' shows as "0.00".
                If (c.Tag = DataTag) Or (c.Tag = PrimaryTag) Then
                    c.DataBindings.Clear()
                    TempObj = DS.Tables(FormTable).Columns(c.Name).DefaultValue
                    If IsDBNull(TempObj) Then
                        TempObj = ""
                    End If
                    c.Text = TempObj
                End If
            Next c
            ' Cleared bindings stay on the view's manager under Mono: suspended, they leave the shown row alone.
            BindingContext(DV).SuspendBinding()

            ' The SSN always starts blank, whatever its column default is.
            PayeeSocialSecurity.Text = ""

            ' Showing Save/Cancel and hiding navigation and the Delete and Create New menus marks
            ' entry mode. Other methods test cmdSave.Visible to detect it.
            cmdCancel.Visible = True
            cmdSave.Visible = True
            cmdFirst.Visible = False
            cmdLast.Visible = False
            cmdNext.Visible = False
            cmdPrev.Visible = False
            MenuDelete.Visible = False
            MenuCreateNew.Visible = False
            ' Captions are set here only for English. Other languages keep whatever captions the
            ' buttons already have.
            If AppInfo.Language = EngLang Then
                cmdSave.Text = "Save"
                cmdCancel.Text = "Cancel"
            End If
            lblRecordNumber.Text = GetTextLanguage("Create 480.6C", "Crear 480.6C")

            FormatFields()
            ReadOnlyScreen()

        End If
    End Sub

    ''' <summary>
    ''' All ten paid and ten withheld boxes are rewritten with two decimals, a leading zero and
    ''' parentheses for negatives, and grouping follows the regional default. For example, ".5"
    ''' becomes "0.50". CDec raises an error if any box is empty or non-numeric, so every box must
    ''' hold a number when this runs.
    ''' </summary>
    Private Sub FormatFields()

        F4806With01.Text = CStr(FormatNumber(CDec(F4806With01.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With02.Text = CStr(FormatNumber(CDec(F4806With02.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With03.Text = CStr(FormatNumber(CDec(F4806With03.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With04.Text = CStr(FormatNumber(CDec(F4806With04.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With05.Text = CStr(FormatNumber(CDec(F4806With05.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With06.Text = CStr(FormatNumber(CDec(F4806With06.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With07.Text = CStr(FormatNumber(CDec(F4806With07.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With08.Text = CStr(FormatNumber(CDec(F4806With08.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With09.Text = CStr(FormatNumber(CDec(F4806With09.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806With10.Text = CStr(FormatNumber(CDec(F4806With10.Text), 2, TriState.True, TriState.True, TriState.UseDefault))

        F4806Paid01.Text = CStr(FormatNumber(CDec(F4806Paid01.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid02.Text = CStr(FormatNumber(CDec(F4806Paid02.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid03.Text = CStr(FormatNumber(CDec(F4806Paid03.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid04.Text = CStr(FormatNumber(CDec(F4806Paid04.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid05.Text = CStr(FormatNumber(CDec(F4806Paid05.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid06.Text = CStr(FormatNumber(CDec(F4806Paid06.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid07.Text = CStr(FormatNumber(CDec(F4806Paid07.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid08.Text = CStr(FormatNumber(CDec(F4806Paid08.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid09.Text = CStr(FormatNumber(CDec(F4806Paid09.Text), 2, TriState.True, TriState.True, TriState.UseDefault))
        F4806Paid10.Text = CStr(FormatNumber(CDec(F4806Paid10.Text), 2, TriState.True, TriState.True, TriState.UseDefault))

    End Sub


End Class
