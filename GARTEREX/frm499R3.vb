' Edits the single stored row of a reconciliation return in tblF499R3, showing the employer's
' details from tblEntityInfo and read-only totals from a summary query. On load it fills both
' datasets, binds tagged boxes to same-named columns, marks the return original or amended, adds
' an in-memory EFiled flag, and saves once. Save, Print and the save offered by Cancel first pass
' ValidateInformation, then commit the edit and write the table back through SaveChanges. Hidden
' bound boxes hold the stored phone, dates and original/amended flag, while visible companion
' boxes show formatted copies of them.
Imports System.data.oledb
Imports Microsoft.VisualBasic.Compatibility 
Public Class frm499R3

    ''' <summary>
    ''' Filled in the Load handler before BindControls runs, because the bindings refer to this
    ''' dataset and its FormTable table.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' Used both as the dataset's table name and as the prefix of each binding's data member, so
    ''' the two must match.
    ''' </summary>
    Dim FormTable As String = "tblF499R3"
    ''' <summary>
    ''' Any top-level control whose Tag equals this value is bound to the tblF499R3 column with the
    ''' same name as the control.
    ''' </summary>
    Dim DataTag As String = "F499R3Data"
    Dim DSEntity As DataSet
    Dim Rpt As New frmReportViewer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frm499R3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero size hides these bound boxes but keeps them in Controls, so BindControls still
        ' binds them and their Text still carries the stored values.
        OperStartingDate.Height = 0
        OperStartingDate.Width = 0
        CompanyPhone.Height = 0
        CompanyPhone.Width = 0
        OperClosingDate.Height = 0
        OperClosingDate.Width = 0
        OriginalAmended.Height = 0
        OriginalAmended.Width = 0

        SetUnboundControls()
        SetFormLanguage()

        ' The entity dataset is filled here, before binding, because the controls tagged
        ' "EntityInfo" bind to it.
        DSEntity = Create_tblEntityInfoDS()
        DSEntity = PopulateDataset(DSEntity, GenerateSQLStatement("tblEntityInfo", Nothing))

        DS = Create_tblF499R3DS()
        DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing))
        ' Bound Text appears only after this call, so the phone and date formatting further down
        ' must stay below it.
        BindControls()
        Dim PendingCount As Integer
        Dim EFiledCol As DataColumn

        ' EFiled becomes True only when no W-2 row is still pending; for example, three rows with
        ' EFiled=False give False.
        PendingCount = CInt(RecordCount("F499R2W2ID", "tblF499R2W2", "EFiled=False"))
        EFiledCol = New DataColumn
        EFiledCol.ColumnName = "EFiled"
        EFiledCol.DataType = GetType(Boolean)
        ' The column exists only in memory and is added after the fill. Rows(0) expects the table
        ' to hold at least one row and raises an error on an empty table.
        DS.Tables(0).Columns.Add(EFiledCol)
        DS.Tables(0).Rows(0).Item("EFiled") = IIf(PendingCount = 0, True, False)

        ' Any row in tblF499R2cW2c1 marks the return as amended (1); otherwise it is marked
        ' original (0).
        If RecordCount("F499R2cW2cID", "tblF499R2cW2c1", Nothing) > 0 Then
            OriginalAmended.Text = 1
        Else
            OriginalAmended.Text = 0
        End If
        ' WriteValue pushes the new text into the row at once, so the SaveChanges call below
        ' stores the flag.
        OriginalAmended.DataBindings("Text").WriteValue()

        SaveChanges()

        BoxOrigAmended.RBLValue = OriginalAmended.Text
        ' CompanyPhone is formatted only when it holds at least 10 characters, otherwise it is
        ' shown as stored. For example, "1234567890" becomes "(123) 456-7890".
        If CompanyPhone.Text.Length >= 10 Then
            CompanyPhoneTmp.Text = "(" & CompanyPhone.Text.Substring(0, 3) & ") " & _
                                   CompanyPhone.Text.Substring(3, 3) & "-" & _
                                   CompanyPhone.Text.Substring(6, 4)
        Else
            CompanyPhoneTmp.Text = CompanyPhone.Text
        End If

        ' An empty date stays blank because CDate cannot convert empty text; any other value is
        ' shown as month/day/year without leading zeros.
        If OperClosingDate.Text.Length = 0 Then
            OperClosingDateTMP.Text = ""
        Else
            OperClosingDateTMP.Text = Format(CDate(OperClosingDate.Text), "M/d/yyyy")
        End If
        If OperStartingDate.Text.Length = 0 Then
            OperStartingDateTMP.Text = ""
        Else
            OperStartingDateTMP.Text = Format(CDate(OperStartingDate.Text), "M/d/yyyy")
        End If


    End Sub

    ''' <summary>
    ''' Every close path, including Cancel, the menu and the window's close box, passes through here
    ''' and opens the main menu.
    ''' </summary>
    Private Sub frm499R3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ExitForm()
    End Sub

    ''' <summary>
    ''' The menu is cleared and rebuilt on each popup, so items are never duplicated and the caption
    ''' follows the current language.
    ''' </summary>
    Private Sub CEGContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles CEGContextMenu.Popup
        Dim MenuItem As MenuItem
        CEGContextMenu.MenuItems.Clear()

        MenuItem = New MenuItem(GetTextLanguage("Undo Changes", "Deshacer Cambios"), New EventHandler(AddressOf UndoChanges_Clicked))
        CEGContextMenu.MenuItems.Add(MenuItem)

    End Sub

    Private Sub UndoChanges_Clicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This reverts only the current row of FormTable; edits to the entity fields are not
        ' undone.
        UndoCurrentEdit(Me.BindingContext(DS, FormTable))
    End Sub

    Private Sub SaveChanges()
        ' EndCurrentEdit must run before UpdateDataset, or a value still being typed in a box
        ' would not reach the row and would not be saved.
        Me.BindingContext(DS, FormTable).EndCurrentEdit()
        UpdateDataset(DS, FormTable)
    End Sub

    Private Sub BindControls()
        Dim MyControl As Control
        For Each MyControl In Me.Controls
            ' Only direct children of the form are visited, so a control inside a container is not
            ' bound. A tagged control's name must match an existing column for its binding to
            ' work.
            If MyControl.Tag = DataTag Then
                MyControl.DataBindings.Add(New Binding("Text", DS, FormTable & "." & MyControl.Name))
            ElseIf MyControl.Tag = "EntityInfo" Then
                MyControl.DataBindings.Add(New Binding("Text", DSEntity, "tblEntityInfo." & MyControl.Name))
            End If
        Next
    End Sub

    ''' <summary>
    ''' A negative amount cancels leaving the box and shows an error. A non-negative one is
    ''' reformatted with two decimals and grouping, so "1234.5" becomes "1,234.50". Text that CDec
    ''' cannot read raises error 13 and is replaced by "0.00".
    ''' </summary>
    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        On Error GoTo ErrorHandler
        Dim ErrorMessage As String = ""
        If CDec(DirectCast(sender, TextBox).Text) < 0 Then
            ErrorMessage = GetTextLanguage("Please enter a numeric non-negative amount. To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0")
            e.Cancel = True
        Else
            DirectCast(sender, TextBox).Text = FormatNumber(DirectCast(sender, TextBox).Text, 2, True, True, TriState.False)
        End If
        CEGError.SetError(sender, ErrorMessage)
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 13
                DirectCast(sender, TextBox).Text = "0.00"
                e.Cancel = False
            Case Else
                MsgBox(Err.Number & "-->" & Err.Description)
        End Select
    End Sub

    Private Sub SetFormLanguage()
        ' Only English captions are set here; with any other language the captions set in the
        ' designer remain.
        If AppInfo.Language = EngLang Then
            lblEmpID.Text = "Employer's Identification Number"
            lblBusName.Text = "Bussiness Name"
            lblContact.Text = "Employer's Name (or Contact Person)"
            lblPostal.Text = "Postal Address"
            lblPostalMun.Text = "Municipality"
            lblPostalState.Text = "State"
            lblPostalZip.Text = "Zip Code"
            lblPhy.Text = "Business Location"
            lblPhyMun.Text = "Municipality"
            lblPhyState.Text = "State"
            lblPhyZip.Text = "Zip Code"
            lblPhone.Text = "Telephone Number"
            lblFirst.Text = "First date of operations"
            lblLast.Text = "Last date of operations"
            lblNumber.Text = "Number of Statements Included"
            lblOrig.Text = "Original"
            lblAmended.Text = "Amended"
            lblWages.Text = "1. Wages"
            lblCommissions.Text = "2. Commission"
            lblAllowance.Text = "3. Allowance"
            lblTips.Text = "4. Tips"
            lblTotal.Text = "5. Total"
            lblReem.Text = "6. Reimbursed Expenses"
            lblTax.Text = "7. Tax Withheld"
            lblRet.Text = "8. Retirement Fund"
            lblCont.Text = "9. Contributions to CODA Plans"
            cmdSave.Text = "Save"
            cmdPrint.Text = "Print"
            cmdCancel.Text = "Cancel"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
            MenuUndo.Text = "Undo"
            MenuUtilities.Text = "Utilities"
            MenuCalc.Text = "Calculator"
        End If
    End Sub

    Private Sub ExitForm()
        ' Each exit creates a new main menu instance and passes it to OpenForm.
        Dim MainMenu As New frmMainMenu
        OpenForm(MainMenu)
    End Sub

    Private Sub SetUnboundControls()
        Dim DS As DataSet
        Dim Row As DataRow

        ' The summary query returns one row of totals, null with no employee, read as 0. These
        ' boxes are display-only and are never saved.
        DS = PopulateDataset(DS, "SELECT * FROM qrySummary_F499R3")
        Row = SummaryRow(DS)

        TotalW2.Text = Row("TotalW2")
        F499R301.Text = FormatNumber(Row("TotalWages"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R302.Text = FormatNumber(Row("TotalCommissions"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R303.Text = FormatNumber(Row("TotalAllowances"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R304.Text = FormatNumber(Row("TotalTips"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R305.Text = FormatNumber(CDec(Row("TotalWages")) + CDec(Row("TotalCommissions")) + CDec(Row("TotalAllowances")) + CDec(Row("TotalTips")), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R306.Text = FormatNumber(Row("TotalReimbursedExpenses"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R307.Text = FormatNumber(Row("TotalTaxWithheld"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R308.Text = FormatNumber(Row("TotalRetirementFund"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        F499R309.Text = FormatNumber(Row("TotalContCODAPlans"), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
    End Sub

    ''' <summary>
    ''' Every check runs even after an earlier one fails, so each field's error icon is set or
    ''' cleared; the function returns True only when no check failed.
    ''' </summary>
    Private Function ValidateInformation() As Boolean
        Dim ErrorsFound As Integer
        Dim Validate As ValidateInfo.SummaryAndReconciliation

        Validate = New ValidateInfo.SummaryAndReconciliation

        Dim ErrorMessage As String

        ErrorsFound = 0

        ErrorMessage = ""
        If Not Validate.ValidAddress(BusinessAddress1.Text, ErrorMessage) Then
            ErrorsFound = ErrorsFound + 1
        End If
        CEGError.SetError(BusinessAddress1, ErrorMessage)

        ErrorMessage = ""
        If Not Validate.ValidCity(BusinessMunicipality.Text, ErrorMessage) Then
            ErrorsFound = ErrorsFound + 1
        End If
        CEGError.SetError(BusinessMunicipality, ErrorMessage)

        ErrorMessage = ""
        If Not Validate.ValidState(BusinessState.Text, ErrorMessage) Then
            ErrorsFound = ErrorsFound + 1
        End If
        CEGError.SetError(BusinessState, ErrorMessage)

        ErrorMessage = ""
        If Not Validate.ValidZipCode(BusinessZipCode.Text, ErrorMessage) Then
            ErrorsFound = ErrorsFound + 1
        End If
        CEGError.SetError(BusinessZipCode, ErrorMessage)

        ErrorMessage = ""
        If Not Validate.ValidZipCodeExt(BusinessZipCodeExt.Text, ErrorMessage) Then
            ErrorsFound = ErrorsFound + 1
        End If
        CEGError.SetError(BusinessZipCodeExt, ErrorMessage)

        ErrorMessage = ""
        ' The starting date is the only required date; the closing date is not checked.
        If OperStartingDateTMP.Text.Length = 0 Then
            ErrorsFound = ErrorsFound + 1
            ErrorMessage = GetTextLanguage("Please include the operations starting date", "Favor de incluir el dia que comenzó operaciones.")
        End If
        CEGError.SetError(OperStartingDateTMP, ErrorMessage)

        ErrorMessage = ""
        If ErrorsFound = 0 Then
            ' The date chosen in the visible box reaches the hidden bound box only when validation
            ' passes, so a failed check leaves the stored date unchanged.
            Me.OperStartingDate.Text = Me.OperStartingDateTMP.Text
            ' Mono's EndCurrentEdit does not write a box set from code into the row.
            Me.OperStartingDate.DataBindings("Text").WriteValue()
        End If
        ValidateInformation = ErrorsFound = 0
    End Function

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Committing first makes HasChanges include an edit that is still in progress in a box.
        Me.BindingContext(DS, FormTable).EndCurrentEdit()
        If DS.HasChanges Then
            If MsgBox(GetTextLanguage("Do you want to save changes made to this form?", "¿Desea almacenar los cambios hechos a este formulario?"), _
                       MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' After Yes the form stays open whether the save runs or validation fails, so the
                ' user can fix errors or close again.
                If ValidateInformation() Then
                    SaveChanges()
                End If
            Else
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If ValidateInformation() Then
            cHourglass(True)
            SaveChanges()
            cHourglass(False)
            MsgBox(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim rpt499R_3 As rpt499R_3
        Dim DSSummary As DataSet

        ' Saving before printing makes the report use the same values that were just stored.
        If ValidateInformation() Then
            cHourglass(True)
            SaveChanges()
            cHourglass(False)

            rpt499R_3 = New rpt499R_3

            ' The totals are read again here rather than taken from the boxes filled by
            ' SetUnboundControls.
            DSSummary = PopulateDatasetRpt(DSSummary, "SELECT * FROM qrySummary_F499R3")

            ' Each name passed to Tables must match a table defined in the report, or the data
            ' source cannot be set.
            rpt499R_3.Database.Tables("tblEntityInfo").SetDataSource(DSEntity.Tables(0))
            rpt499R_3.Database.Tables("qrySummary_F499R3").SetDataSource(DSSummary.Tables(0))
            rpt499R_3.Database.Tables("tblF499R3").SetDataSource(DS.Tables(0))
            ' Prints one uncollated copy; a start and end page of 0 print every page.
            rpt499R_3.PrintToPrinter(1, False, 0, 0)
            rpt499R_3.Close()
            rpt499R_3.Dispose()

        End If
    End Sub
    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub

    Private Sub MenuCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub

    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        UndoCurrentEdit(Me.BindingContext(DS, FormTable))
    End Sub

    ''' <summary>
    ''' Runs when the user leaves each listed box, so address, municipality and state are stored in
    ''' upper case.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    BusinessAddress1.Leave, BusinessAddress2.Leave, _
    BusinessMunicipality.Leave, BusinessState.Leave

        Dim MyControl As TextBox
        MyControl = CType(sender, TextBox)
        MyControl.Text = UCase(MyControl.Text)
    End Sub

    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    BusinessZipCodeExt.KeyPress, BusinessZipCode.KeyPress
        ' Digits and backspace pass through; every other key is blocked by setting Handled.
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    BusinessMunicipality.KeyPress, BusinessState.KeyPress
        ' Only digit keys are blocked, so letters, spaces and punctuation all pass.
        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub lblFirst_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFirst.LinkClicked
        ' The calendar opens on the last day of PayYear; after OK the chosen CalendarDay goes only
        ' to the visible box, and ValidateInformation later copies it into the bound field.
        Dim f As New frmCalendar(CDate("12/31/" & PayYear))
        f.ShowDialog()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            OperStartingDateTMP.Text = Format(CDate(CalendarDay), "M/d/yyyy")
        End If
        f.Dispose()
    End Sub
End Class
