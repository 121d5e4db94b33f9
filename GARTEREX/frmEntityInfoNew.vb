' Collects or edits a company's identification record in the tblEntityInfo table of NewCompanyDS,
' then sends the user to the next form. On load, controls tagged "Data" are bound to table columns
' by name, and several of them are hidden. Their stored phone numbers, codes and closing-business
' flag are unpacked into visible editing controls. On Continue, every field is validated, the
' visible values are packed back into the hidden bound controls, and the edit is committed. Edit
' mode saves and locks the record, while a new record goes on to a confirmation form. EditInfoFlag
' must be set before the form loads.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Public Class frmEntityInfoNew

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Read by Load to relabel the Continue button, by Cancel to pick the previous form, and by
    ''' Continue to choose between saving now and opening the confirmation form.
    ''' </summary>
    Public EditInfoFlag As Boolean
    ''' <summary>
    ''' Opens the previous form first, then closes this one; no data is written back.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If EditInfoFlag Then
            Dim EditInfoForm As New frmEntitiyInfoEdit
            OpenForm(EditInfoForm)
        Else
            Dim CopyRightForm As New frmCopyRight
            OpenForm(CopyRightForm)
        End If
        Me.Close()
    End Sub

    Private Sub frmEntityInfoNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim VarCode As String
        Dim VarPrepCode As String
        Dim VarClosing As String
        ' Me.Controls holds only the form's direct children, so only top-level controls tagged
        ' "Data" are bound, and each control's Name must match a tblEntityInfo column.
        ' OnPropertyChanged pushes every text change into the current row at once.
        For Each ctl As Control In Me.Controls
            If ctl.Tag = "Data" Then
                ctl.DataBindings.Add(New Binding("Text", NewCompanyDS, "tblEntityInfo." & ctl.Name, False, DataSourceUpdateMode.OnPropertyChanged))
            End If
        Next
        ' These bound controls are shrunk to zero size rather than removed, so their bindings
        ' still carry the stored values while the visible controls hold the user's input.
        CompanyPhone.Height = 0
        CompanyPhone.Width = 0
        CompanyTypeofBusiness.Height = 0
        CompanyTypeofBusiness.Width = 0
        EditedFlag.Height = 0
        EditedFlag.Width = 0
        OperClosingDate.Height = 0
        OperClosingDate.Width = 0
        ClosingBussInd.Height = 0
        ClosingBussInd.Width = 0
        EmployerCode.Height = 0
        EmployerCode.Width = 0
        PreparerCode.Height = 0
        PreparerCode.Width = 0
        ContactPhone.Height = 0
        ContactPhone.Width = 0
        EmployerPIN.Height = 0
        EmployerPIN.Width = 0
        ' Only English sets the captions here; for any other language the labels keep their
        ' existing text.
        If AppInfo.Language = EngLang Then
            Me.Text = "COMPANY INFORMATION"
            lblName.Text = "Name"
            lblSSN.Text = "Employer's Identification Number"
            lblAddress.Text = "Postal Address"
            lblCity.Text = "Municipality"
            lblState.Text = "Country"
            lblZipCode.Text = "Zip Code"
            lblTelephone.Text = "Telephone Number"
            lblOpDate.Text = "Indicate if business ceased operations this year:"
            CompanyTypeBox.Text = "Type of Taxpayer"
            RB1.Text = "Individual"
            RB2.Text = "Others"
            RB3.Text = "Corporation / Employer"
            RB4.Text = "Partnership"
            RB5.Text = "Estate or Trust"
            lblSpecNumber.Text = "Specialist Register Number:"
            lblSSPin.Text = "Personal Identification No. (PIN) assigned by Social Security Administration"
            cmdCancel.Text = "Cancel"
            cmdContinue.Text = "Continue >>"
            lblEmpCode.Text = "Employer Type:"
            lblPreparerCode.Text = "Preparer Type:"
            optYes.Text = "Yes"
            lblQClosing.Text = "Indicate Date:"
            lblContactPerson.Text = "Contact Person"
            lblContactPhone.Text = "Contact Phone:"

        End If
        ' In edit mode the Continue button saves directly, so its caption changes to Save.
        If EditInfoFlag Then
            Select Case AppInfo.Language
                Case SpaLang
                    cmdContinue.Text = "Almacenar"
                Case EngLang
                    cmdContinue.Text = "Save"
            End Select
        End If
        'Company Type
        EmployerCodeTMP.Items.Add(GetTextLanguage("AGRICULTURE", "AGRICULTURA"))
        ' Item order is the mapping to stored codes: employer index 0, 1 and 2 mean "A", "H" and
        ' "R", and preparer index 0 and 1 mean "A" and "L", both when loading and when saving.
        EmployerCodeTMP.Items.Add(GetTextLanguage("HOUSEHOLD", "DOMESTICO"))
        EmployerCodeTMP.Items.Add(GetTextLanguage("ALL OTHERS", "CUALQUIER OTRO"))
        'Preparer Code
        PreparerCodeTMP.Items.Add(GetTextLanguage("ACCOUNTING FIRM", "CONTABLE"))
        PreparerCodeTMP.Items.Add(GetTextLanguage("SELF-PREPARED", "PATRONO"))

        ' Limits the closing date to the pay year: PayYear N allows 1/1/N through 12/31/N.
        OperClosingDateTMP.MaxDate = CDate("12/31/" & PayYear)
        OperClosingDateTMP.MinDate = CDate("1/1/" & PayYear)
        ' EditedFlag is "1" only after Continue has written this record back once, so saved values
        ' are restored; otherwise new-record defaults are used.
        If EditedFlag.Text = "1" Then
            OperClosingDateTMP.Text = OperClosingDate.Text
            CompanyTypeBox.RBLValue = CInt(CompanyTypeofBusiness.Text)


            ' A 10-digit stored number such as "1234567890" becomes "(123) 456-7890". Any other
            ' length is shown as "() " plus the first three characters, a dash and the next four.
            If (CompanyPhone.Text.Length = 10) Then
                CompanyPhoneTMP.defaultText = "(" & CompanyPhone.Text.Substring(0, 3) & ") " & CompanyPhone.Text.Substring(3, 3) & "-" & CompanyPhone.Text.Substring(6, 4)
            Else
                CompanyPhoneTMP.defaultText = "() " & CompanyPhone.Text.Substring(0, 3) & "-" & CompanyPhone.Text.Substring(3, 4)

            End If
            If (ContactPhone.Text.Length = 10) Then
                ContactPhoneTMP.defaultText = "(" & ContactPhone.Text.Substring(0, 3) & ") " & ContactPhone.Text.Substring(3, 3) & "-" & ContactPhone.Text.Substring(6, 4)
            Else
                ContactPhoneTMP.defaultText = "() " & ContactPhone.Text.Substring(0, 3) & "-" & ContactPhone.Text.Substring(3, 4)

            End If
            ' A stored code that matches no case leaves the combo box selection unchanged.
            VarCode = EmployerCode.Text
            Select Case VarCode
                Case "A"
                    EmployerCodeTMP.SelectedIndex = 0
                Case "H"
                    EmployerCodeTMP.SelectedIndex = 1
                Case "R"
                    EmployerCodeTMP.SelectedIndex = 2
            End Select
            VarPrepCode = PreparerCode.Text
            Select Case VarPrepCode
                Case "A"
                    PreparerCodeTMP.SelectedIndex = 0
                Case "L"
                    PreparerCodeTMP.SelectedIndex = 1
            End Select
            ' Restores the Yes/No choice for a business that ceased operations; the date picker's
            ' enabled state follows from the CheckedChanged handlers.
            VarClosing = ClosingBussInd.Text
            Select Case VarClosing
                Case "0"
                    optNo.Checked = True
                    optYes.Checked = False
                Case "1"
                    optNo.Checked = False
                    optYes.Checked = True
            End Select
        Else
            ' A new record starts with taxpayer type 3, answers No to closing, and has the closing
            ' date disabled.
            CompanyTypeBox.RBLValue = 3
            optNo.Checked = True
            optYes.Checked = False
            OperClosingDateTMP.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves any of the listed boxes, so the bound text is upper-cased before it
    ''' is committed. The sender is assumed to be a TextBox.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CompanyName.Validating, CompanyAddress1.Validating, CompanyAddress2.Validating, CompanyCity.Validating, CompanyState.Validating, ContactPerson.Validating, PINSocSec.Validating
        Dim UnitL As TextBox
        UnitL = sender
        UnitL.Text = UCase(UnitL.Text)
    End Sub
    ''' <summary>
    ''' Lets through only characters that IsNumeric accepts plus backspace; every other key is
    ''' swallowed by setting Handled.
    ''' </summary>
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CompanyZipCode.KeyPress, CompanyZipCodeExt.KeyPress, SpecialistNumber.KeyPress
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        ElseIf e.KeyChar = ControlChars.Back Then
            'allow backspace
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click


        ' Each field is checked in turn, and all failures are counted instead of stopping at the
        ' first, so every bad field gets its message. ErrorStringId is reset after each SetError
        ' so one field's message does not carry over to the next control.
        Dim IDInfo As New ValidateInfo.BasicInfo
        Dim ErrorsFound As Integer
        Dim ErrorStringId As String = ""

        If Not (IDInfo.ValidCompanyName(CompanyName.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyName, ErrorStringId)
        ErrorStringId = ""

        If Not (IDInfo.ValidAddress(CompanyAddress1.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyAddress1, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidCity(CompanyCity.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyCity, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidState(CompanyState.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyState, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidZipCode(CompanyZipCode.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyZipCodeExt, ErrorStringId)
        ErrorStringId = ""
        ' Validates ClipText, the unformatted number, which is also the form stored when the
        ' record is written back.
        If Not (IDInfo.ValidTelephoneNumber(CompanyPhoneTMP.ClipText, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(CompanyPhoneTMP, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidSpecialistNumber(SpecialistNumber.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(SpecialistNumber, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidEmployerCode(EmployerCodeTMP.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(EmployerCodeTMP, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidPreparerCode(PreparerCodeTMP.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(PreparerCodeTMP, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidContactPerson(ContactPerson.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(ContactPerson, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidTelephoneNumber(ContactPhoneTMP.ClipText, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(ContactPhoneTMP, ErrorStringId)
        ErrorStringId = ""
        If Not (IDInfo.ValidPINSocSec(PINSocSec.Text, ErrorStringId)) Then
            ErrorsFound += 1
        End If
        CEGError.SetError(PINSocSec, ErrorStringId)
        ErrorStringId = ""
        ' For taxpayer type 1, answering Yes counts as an error so the form stays open for the
        ' user to switch to Corporation / Employer; answering No lets the save go on.
        If (Me.CompanyTypeBox.RBLValue = 1) Then
            If (MsgBox(GetTextLanguage("If you are an Individual that has employee's (as an EMPLOYER) and you need to prepare the Withholding Statement (W2), please select the ""Corporation / Employer"" option. Please choose 'Corporation / Employer' by pressing ""YES"" or click ""NO"" if it doesn't apply to this Type of Taxpayer.", "Si usted es un Individuo que tiene empleados (PATRONO) y necesita  preparar el Comprobante de Retención (W2), seleccione la opción de: 'Corporación / Patrono'. Para seleccionar la opción 'Corporación / Patrono' oprima "" YES "", de lo contrario oprima "" NO ""."), vbInformation + vbYesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = vbYes) Then
                ErrorsFound += 1
            End If

        End If

        If (ErrorsFound = 0) Then
            ' Phones are stored unformatted, and the taxpayer type is stored as the selected
            ' RBLValue.
            CompanyPhone.Text = CompanyPhoneTMP.ClipText
            ContactPhone.Text = ContactPhoneTMP.ClipText
            CompanyTypeofBusiness.Text = CompanyTypeBox.RBLValue
            If (optYes.Checked) Then
                OperClosingDate.Text = Format(OperClosingDateTMP.Value, "M/d/yyyy")
                ClosingBussInd.Text = "1"
            Else
                OperClosingDate.Text = ""
                ' Besides clearing the text, this writes DBNull straight into the first row of the
                ' first table, so the column holds null rather than an empty string.
                NewCompanyDS.Tables(0).Rows(0)("OperClosingDate") = System.DBNull.Value
                ClosingBussInd.Text = "0"
            End If
            ' Marks the record so a later load restores these values instead of the defaults.
            EditedFlag.Text = CInt(1)

            ' Turns the selected index back into the stored code, the reverse of the mapping used
            ' on load.
            Select Case EmployerCodeTMP.SelectedIndex
                Case 0
                    EmployerCode.Text = "A"
                Case 1
                    EmployerCode.Text = "H"
                Case 2
                    EmployerCode.Text = "R"
            End Select
            Select Case PreparerCodeTMP.SelectedIndex
                Case 0
                    PreparerCode.Text = "A"
                Case 1
                    PreparerCode.Text = "L"

            End Select
            ' Commits the pending bound values into the tblEntityInfo row before it is saved or
            ' handed to the next form.
            Me.BindingContext(NewCompanyDS, "tblEntityInfo").EndCurrentEdit()
            If EditInfoFlag Then
                ' Both prompts must be answered Yes. If either is No, the form stays open with the
                ' row already updated in memory but not saved or locked.
                If (MsgBox(GetTextLanguage("Are you sure you want to save changes made to your Company Info?", "¿Está seguro que desea almacenar los cambios hechos a la Información de la Compañía?"), vbYesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = vbYes) Then
                    If (MsgBox(GetTextLanguage("ONCE YOU PRESS 'YES', YOU CANNOT EDIT THIS INFORMATION. Do you wish to continue?", "UNA VEZ OPRIMA EL BOTÓN DE 'YES',USTED NO PODRÁ CAMBIAR ESTA INFORMACIÓN. ¿Desea continuar?"), vbYesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = vbYes) Then
                        ' The record is locked and the dataset saved before the main menu opens.
                        ' The hourglass is turned off only after this form closes.
                        cHourglass(True)
                        LockEditInfoFlag(CompanyIDNumber.Text, EmployerPIN.Text)
                        UpdateDataset(NewCompanyDS, "tblEntityInfo")
                        Dim MenuForm As New frmMainMenu
                        OpenForm(MenuForm)
                        Me.Close()
                        cHourglass(False)

                    End If
                End If
            Else
                ' A new record is not saved here; the committed dataset is left for the
                ' confirmation form.
                Dim ConfirmForm As New frmEntityInfoConfirm
                OpenForm(ConfirmForm)
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Setting optNo here fires its handler in turn, so the two options stay mutually exclusive and
    ''' the date is enabled only while Yes is checked.
    ''' </summary>
    Private Sub optYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optYes.CheckedChanged
        If optYes.Checked = True Then
            optNo.Checked = False
            OperClosingDateTMP.Enabled = True
        Else
            OperClosingDateTMP.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Yes handler: No disables the closing date and unchecks Yes.
    ''' </summary>
    Private Sub optNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNo.CheckedChanged
        If optNo.Checked = True Then
            optYes.Checked = False
            OperClosingDateTMP.Enabled = False
        Else
            OperClosingDateTMP.Enabled = True
        End If
    End Sub
End Class
