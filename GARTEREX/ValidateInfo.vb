''' <summary>
''' Checks user-entered form values and wage amounts, with the rules grouped into nested classes for
''' form choice, employer and person details, W-2 wages, F-480 amounts, summary and reconciliation
''' fields, and proxy settings. Every check is a Boolean function. Many text checks come in overload
''' pairs: one writes a bilingual message into a ByRef strError by passing an English and a Spanish
''' string to GetTextLanguage, and the other returns silently and often applies a per-FormType
''' maximum length. The two wage classes keep a DisplayMessage flag, set by their constructors and
''' True by default, that decides whether a MsgBox is shown; several of their methods take amounts
''' ByRef and cap or zero them before returning False, so callers must read the argument back. The
''' nested classes share no state and need no call order, but some rules are checked from both sides
''' by two methods, such as the retirement fund and CODA plan conflict, where the method called
''' first decides which amount is cleared.
''' </summary>
Public Class ValidateInfo

#Region " Entity Config Information "

    ''' <summary>
    ''' Holds a single check that the user picked at least one of three form choices before anything
    ''' is created.
    ''' </summary>
    Public Class EntityInfoConfirm

        ''' <summary>
        ''' Fails only when all three flags are False; any single True passes, for example (False,
        ''' True, False) returns True. Unlike the BasicInfo methods, the failing path both shows a
        ''' critical MsgBox and fills strError with the same bilingual text, so the user is warned
        ''' even when the caller ignores strError.
        ''' </summary>
        Public Function ValidChoosedForm(ByVal strValue1 As Boolean, ByVal strValue2 As Boolean, ByVal strValue3 As Boolean, ByRef strError As String) As Boolean

            If Not strValue1 And Not strValue2 And Not strValue3 Then
                MsgBox(GetTextLanguage("Please select a form to create.", "Favor de seleccionar el formulario a crear."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                strError = GetTextLanguage("Please select a form to create.", "Favor de seleccionar el formulario a crear.")
                Return False
            Else
                Return True
            End If
        End Function

    End Class

#End Region

#Region " Employer Basic Information "

    ''' <summary>
    ''' Stateless text checks for employer and person details. Every method reads strValue.Length
    ''' (or SpouseSSN.Length) directly, except ValidTelephoneNumber, which trims first, and the
    ''' string ValidCivilStatus overloads, which compare against "1" and "2" before touching
    ''' SpouseSSN. The caller must therefore pass Strings that are not Nothing. Overloads with
    ''' strError set it only on failure and leave it untouched on success, so a caller reusing one
    ''' variable across checks should clear it first.
    ''' </summary>
    Public Class BasicInfo

#Region " Employer I.D. "

        ''' <summary>
        ''' Only emptiness is tested, so a single space or one letter is accepted as a company name.
        ''' </summary>
        Public Function ValidCompanyName(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Company Name.", "Favor de incluir el Nombre de la Compañia.")
                Return False
            Else
                Return True
            End If
        End Function


#End Region

#Region " Validate Employer Name "

        '-----------------------------------------------------------------------------
        ' procedure : ValidFirstName
        ' purpose : Valid Employer First Name
        '-----------------------------------------------------------------------------
        Public Function ValidFirstName(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Empty input and a one-letter name get different messages so the user learns
                ' which rule failed; this overload has no upper bound, unlike the FormType
                ' overload below.
                strError = GetTextLanguage("Please include the first name.", "Favor de incluir el Nombre.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the first name.", "Favor de incluir como mínimo 2 letras en el nombre.")
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' The maximum depends on FormType: 15 for 1 and 30 for 2. Any other FormType leaves
        ''' MaxLength at 0, so every non-empty name fails the upper bound. Example: a 16-character
        ''' name fails for FormType 1 (16 &gt; 15) but passes for FormType 2.
        ''' </summary>
        Public Function ValidFirstName(ByVal strValue As String, ByVal FormType As Integer) As Boolean

            Dim MaxLength As Integer = 0

            If FormType = 1 Then MaxLength = 15
            If FormType = 2 Then MaxLength = 30

            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 2 Or strValue.Length > MaxLength Then
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' The middle name is treated as an initial: only an empty string or a single character
        ''' passes. For example "J" returns True and "Jo" returns False.
        ''' </summary>
        Public Function ValidMiddleName(ByVal strValue As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Or strValue.Length = 1 Then
                Return True
            Else
                Return False
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSurname
        '-----------------------------------------------------------------------------
        Public Function ValidSurname(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Requires at least two characters with no upper limit; the silent overload below
                ' adds a fixed cap.
                strError = GetTextLanguage("Please include the surnames.", "Favor de incluir los apellidos.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the surname.", "Favor de incluir como mínimo 2 letras en el apellido.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSurname
        '-----------------------------------------------------------------------------
        Public Function ValidSurname(ByVal strValue As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' The cap here is a fixed 20 characters and does not vary by form type, unlike the
                ' first-name and address checks.
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 2 Or strValue.Length > 20 Then
                Return False
            Else
                Return True
            End If

        End Function

#End Region

#Region " Validate Address Fields "

        ''' <summary>
        ''' Requires at least 4 characters; the length cap is applied only by the FormType overload
        ''' below.
        ''' </summary>
        Public Function ValidAddress(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the postal address.", "Favor de incluir la dirección postal.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the postal address.", "Favor de incluir como mínimo 4 letras en la dirección postal.")
                Return False
            Else
                Return True
            End If

        End Function
        ''' <summary>
        ''' MaxLength is 22 for FormType 1 and 35 for FormType 2, and 0 for anything else, which
        ''' makes every non-empty value fail. AllowNull only affects empty input: with AllowNull
        ''' True, "" skips the first branch and also the second, because that branch requires Length
        ''' &gt; 0, so it returns True. Example for FormType 1: "Apt" (3) fails, a 22-character line
        ''' passes, and 23 characters fail.
        ''' </summary>
        Public Function ValidAddress(ByVal strValue As String, ByVal FormType As Integer, Optional ByVal AllowNull As Boolean = False) As Boolean

            Dim MaxLength As Integer = 0

            Select Case FormType
                Case 1
                    MaxLength = 22
                Case 2
                    MaxLength = 35
            End Select
            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 And AllowNull = False Then
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length > 0 And (strValue.Length < 4 Or strValue.Length > MaxLength) Then
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Requires at least 4 characters for the municipality; the FormType overload below also
        ''' applies an upper bound.
        ''' </summary>
        Public Function ValidCity(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en el municipio.")
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' The caps differ from the address caps: 22 for FormType 1 but only 13 for FormType 2, and
        ''' 0 for any other type. There is no AllowNull here, so empty input always fails. Example:
        ''' a 14-character municipality passes for FormType 1 and fails for FormType 2.
        ''' </summary>
        Public Function ValidCity(ByVal strValue As String, ByVal FormType As Integer) As Boolean
            Dim MaxLength As Integer = 0

            Select Case FormType
                Case 1
                    MaxLength = 22
                Case 2
                    MaxLength = 13
            End Select
            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 4 Or strValue.Length > MaxLength Then
                Return False
            Else
                Return True
            End If

        End Function

#Region " States "

        '-----------------------------------------------------------------------------
        ' procedure : ValidState
        '-----------------------------------------------------------------------------
        Public Function ValidState(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' An empty value gets its own message; any other length than exactly 2 falls to
                ' the second branch, so both "P" and a three-letter value fail there.
                strError = GetTextLanguage("Please include the state.", "Favor de incluir el estado.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
                'Validate that we have a correct value
            ElseIf strValue.Length <> 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the state.", "Favor de incluir como mínimo 2 letras en el estado.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidState
        '-----------------------------------------------------------------------------
        Public Function ValidState(ByVal strValue As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Same rule as the overload above without a message: exactly two characters. The
                ' content is not checked, so "12" passes.
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
                'Validate that we have a correct value
            ElseIf strValue.Length <> 2 Then
                Return False
            Else
                Return True
            End If

        End Function


#End Region

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCode
        '-----------------------------------------------------------------------------
        Public Function ValidZipCode(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Requires at least five characters but has no upper limit and no digit check, so
                ' "12345-6789" (10 characters) passes here while the silent overload would reject
                ' it.
                strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 5 Then
                strError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como mínimo 5 dígitos en el código postal.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCode
        '-----------------------------------------------------------------------------
        Public Function ValidZipCode(ByVal strValue As String) As Boolean


            'Validate that we have a numeric value
            '---------------------------------------------------------------------------
            If Not IsNumeric(strValue) Then
                ' IsNumeric runs first, so empty or non-numeric input is rejected before the
                ' length test; after that the value must be exactly 5 characters. Example: "00901"
                ' passes and "9090" fails.
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length <> 5 Then
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCode4806C
        '-----------------------------------------------------------------------------
        Public Function ValidZipCode4806C(ByVal strValue As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length <> 5 Then
                ' Only the length is checked here, with no numeric test, so any five characters
                ' pass and an empty value fails.
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCodeExt
        '-----------------------------------------------------------------------------
        Public Function ValidZipCodeExt(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length < 4 Then
                ' The extension is optional: an empty value passes, one to three characters fail,
                ' and four or more pass, since this overload has no upper bound.
                strError = GetTextLanguage("Please include a minimum of 4 digits for the zip code extension.", "Favor de incluir como mínimo 4 dígitos en ls extensión del código postal.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCodeExt
        '-----------------------------------------------------------------------------
        Public Function ValidZipCodeExt(ByVal strValue As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length <> 4 Then
                ' An empty value passes. A non-empty value must be exactly four characters and
                ' numeric: "123" fails the first branch and "12a4" fails the second.
                Return False
                'Validate that we have a numeric value
                '---------------------------------------------------------------------------
            ElseIf strValue.Length = 4 And Not IsNumeric(strValue) Then
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCodeExt4806C
        '-----------------------------------------------------------------------------
        Public Function ValidZipCodeExt4806C(ByVal strValue As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length <> 4 Then
                ' Like the overload above but without the numeric test: an empty value or any four
                ' characters pass.
                Return False
            Else
                Return True
            End If

        End Function


#End Region

#Region " Validate Social Security Number "

        '-----------------------------------------------------------------------------
        ' procedure : ValidSocialSecurityNo
        '-----------------------------------------------------------------------------
        Public Function ValidSocialSecurityNo(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            ' 1ro. Validar que hay un valor escrito
            ' 2do. Validar que hay 9 dígitos
            ' 3ro. Validar si el Seguro Social es válido
            ' 4to. Validar si el Seguro Social ya existe
            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Checks run in order and stop at the first failure, so strError always describes
                ' the earliest broken rule: empty, then not exactly 9 characters, then rejected by
                ' ValidSocialSecurity, then already present in dt. The duplicate lookup runs only
                ' when a DataTable is passed; FieldName is forwarded as given, even when it is
                ' Nothing.
                strError = GetTextLanguage("Please include the social security number.", "Favor de incluir el número de seguro social.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length <> 9 Then
                strError = GetTextLanguage("Please enter a 9 digit social security number.", "Favor de entrar 9 dígitos en el número de seguro social.")
                Return False
            ElseIf Not ValidSocialSecurity(strValue) Then
                strError = GetTextLanguage("Invalid social security number.", "Este número de seguro social no es válido.")
                Return False
            ElseIf dt IsNot Nothing Then
                ' A True result from LookIfExists for this value, FieldName and table makes the
                ' number count as a duplicate and fail; a False result passes.
                If LookIfExists(strValue, FieldName, dt) Then
                    strError = GetTextLanguage("This social security already exists.", "Este número de seguro social ya existe.")
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSocialSecurityNo
        '-----------------------------------------------------------------------------
        Public Function ValidSocialSecurityNo(ByVal strValue As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean
            ' The types of validations are:
            ' 1st. Validate that there is a value and it is numeric
            ' 2nd. Validate that there are 9 digits
            ' 3rd. Validate if the Social Security is valid
            ' 4th. Validate if the Social Security already exists (if the parameters are passed)

            'Validate that we have a numeric value
            '---------------------------------------------------------------------------
            If Not IsNumeric(strValue) Then
                ' Unlike the strError overload, this one requires IsNumeric to succeed before the
                ' other checks, so non-numeric input fails without reaching ValidSocialSecurity or
                ' the table lookup.
                Return False
                'Validate that we have any value
                '---------------------------------------------------------------------------
            ElseIf strValue.Length = 0 Then
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length <> 9 Then
                Return False
            ElseIf Not ValidSocialSecurity(strValue) Then
                Return False
            ElseIf dt IsNot Nothing Then
                If LookIfExists(strValue, FieldName, dt) Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSocialSecurityNo4806C
        '-----------------------------------------------------------------------------
        Public Function ValidSocialSecurityNo4806C(ByVal strValue As String, ByRef strError As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Has no lower bound other than non-empty and an upper bound of 12, so "123"
                ' passes the length tests and is judged only by ValidSocialSecurity and the
                ' optional duplicate lookup.
                strError = GetTextLanguage("Please include the social security number.", "Favor de incluir el número de seguro social.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length > 12 Then
                ' Any length from 1 to 12 passes this branch; only 13 or more characters get this
                ' message.
                strError = GetTextLanguage("Please enter a 12 digit social security number.", "Favor de entrar 12 dígitos en el número de seguro social.")
                Return False
            ElseIf Not ValidSocialSecurity(strValue) Then
                strError = GetTextLanguage("Invalid social security number.", "Este número de seguro social no es válido.")
                Return False
            ElseIf dt IsNot Nothing Then
                If LookIfExists(strValue, FieldName, dt) Then
                    strError = GetTextLanguage("This social security already exists.", "Este número de seguro social ya existe.")
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSocialSecurityNo4806C
        '-----------------------------------------------------------------------------
        Public Function ValidSocialSecurityNo4806C(ByVal strValue As String, Optional ByVal dt As DataTable = Nothing, Optional ByVal FieldName As String = Nothing) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Same order as the strError overload: empty, over 12 characters,
                ' ValidSocialSecurity, then the optional lookup in dt, with no numeric check of
                ' its own.
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length > 12 Then
                Return False
            ElseIf Not ValidSocialSecurity(strValue) Then
                Return False
            ElseIf dt IsNot Nothing Then
                If LookIfExists(strValue, FieldName, dt) Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If

        End Function

#End Region

#Region " Validate Civil Status "

        '-----------------------------------------------------------------------------
        ' procedure : ValidCivilStatus
        '-----------------------------------------------------------------------------
        Public Function ValidCivilStatus(ByVal chkSingle As Boolean, ByVal chkMarried As Boolean, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If Not chkSingle And Not chkMarried Then
                ' Only the case where neither box is checked fails; both True passes, because no
                ' rule here forbids that.
                strError = GetTextLanguage("Please include the civil status.", "Favor de incluir el estado civil.")
                Return False
            Else
                Return True
            End If

        End Function
        '-----------------------------------------------------------------------------
        ' procedure : ValidCivilStatus
        '-----------------------------------------------------------------------------
        Public Function ValidCivilStatus(ByVal chkSingle As Boolean, ByVal chkMarried As Boolean, ByVal SpouseSSN As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If Not chkSingle And Not chkMarried Then
                ' Adds a spouse rule: Single with a non-empty SpouseSSN fails. Married with an
                ' empty SpouseSSN passes. Both boxes True with a SpouseSSN also fails, because
                ' chkSingle alone triggers the second branch.
                strError = GetTextLanguage("Please include the civil status.", "Favor de incluir el estado civil.")
                Return False
            ElseIf chkSingle And SpouseSSN.Length > 0 Then
                strError = GetTextLanguage("Please remove the Spouse Social Security.", "Favor de remover el Seguro Social del Conyuge.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidCivilStatus
        '-----------------------------------------------------------------------------
        Public Function ValidCivilStatus(ByVal strValue As String, ByRef strError As String, ByVal SpouseSSN As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue <> "1" And strValue <> "2" Then
                ' Only the exact strings "1" and "2" are accepted, so " 1" or "01" fail the first
                ' branch. "1" plays the role that chkSingle plays in the Boolean overloads: "1"
                ' with a non-empty SpouseSSN fails.
                strError = GetTextLanguage("Please include the civil status.", "Favor de incluir el estado civil.")
                Return False
            ElseIf strValue = "1" And SpouseSSN.Length > 0 Then
                strError = GetTextLanguage("Please remove the Spouse Social Security.", "Favor de remover el Seguro Social del Conyuge.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidCivilStatus
        '-----------------------------------------------------------------------------
        Public Function ValidCivilStatus(ByVal strValue As String, ByVal SpouseSSN As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue <> "1" And strValue <> "2" Then
                ' Same rules as the string overload above, with no message.
                Return False
            ElseIf strValue = "1" And SpouseSSN.Length > 0 Then
                Return False
            Else
                Return True
            End If

        End Function

#End Region

        '-----------------------------------------------------------------------------
        ' procedure : ValidTelephoneNumber
        '-----------------------------------------------------------------------------
        Public Function ValidTelephoneNumber(ByVal strValue As String, ByRef strError As String) As Boolean

            ' Trim runs before the length test, so surrounding spaces are ignored; Trim is the
            ' Visual Basic runtime function and turns Nothing into an empty string, so Nothing
            ' fails with the message rather than throwing.
            strValue = Trim(strValue)
            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Or strValue.Length <> 10 Then
                ' Requires exactly 10 characters after trimming, with no digit check; "5551234567"
                ' passes, but "555-123-4567" (12) fails. The Length = 0 part is already covered by
                ' Length <> 10.
                strError = GetTextLanguage("Please fill out the Phone Number. Remember to include the Area Code.", "Favor de llenar el Número de Teléfono. Recuerde incluir el código de área.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidSpecialistNumber
        '-----------------------------------------------------------------------------
        Public Function ValidSpecialistNumber(ByVal strValue As String, ByRef strerror As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length <> 5 Then
                ' Optional: an empty value passes; otherwise the value must be exactly 5
                ' characters, with no digit check despite the message.
                strerror = GetTextLanguage("The Specialist Number must have 5 digits.", "El numero del Especialista debe tener 5 dígitos.")
                Return False
            Else
                Return True
            End If

        End Function

#Region " Employer and Preparer Type "

        '-----------------------------------------------------------------------------
        ' procedure : ValidEmployerCode
        '-----------------------------------------------------------------------------
        Public Function ValidEmployerCode(ByVal strValue As String, ByRef strerror As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Only presence is checked; whether the code appears in any list is not tested
                ' here.
                strerror = GetTextLanguage("Please select an Employer Type from the list.", "Favor de seleccionar un Tipo de Patrono de la lista.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidPreparerCode
        '-----------------------------------------------------------------------------
        Public Function ValidPreparerCode(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Same presence-only rule as ValidEmployerCode.
                strError = GetTextLanguage("Please select an Preparer Type from the list.", "Favor de seleccionar un Tipo de Preparador de la lista.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidF480FormType
        '-----------------------------------------------------------------------------
        Public Function ValidF480FormType(ByVal ImportedFormType As String, ByVal SelectedFormType As String) As Boolean

            ' Returns True only when the imported form type string equals the selected one, so the
            ' caller can reject an import made under a different form type.
            If ImportedFormType = SelectedFormType Then
                Return True
            Else
                Return False
            End If


        End Function

#End Region

#Region " Validate Contact Info "

        '-----------------------------------------------------------------------------
        ' procedure : ValidContactPerson
        '-----------------------------------------------------------------------------
        Public Function ValidContactPerson(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Only presence is checked; there is no minimum length for the contact name.
                strError = GetTextLanguage("Please include the Contact Person.", "Favor de incluir el Nombre de la Persona Contacto.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidPINSocSec
        '-----------------------------------------------------------------------------
        Public Function ValidPINSocSec(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length <> 8 Then
                ' Optional: an empty value passes; otherwise the value must be exactly 8
                ' characters. The characters themselves are not checked.
                strError = GetTextLanguage("The social security PIN must have 8 alphanumeric characters.", "El PIN del seguro social debe de tener 8 caracteres alfanuméricos.")
                Return False
            Else
                Return True
            End If

        End Function

#End Region

    End Class

#End Region

#Region " W-2 and W-2c Wages Validation Info "

    ''' <summary>
    ''' Wage-amount checks that may show a MsgBox, depending on DisplayMessage. Several of them take
    ''' amounts ByRef and overwrite them with a cap or zero before returning False, so the caller
    ''' must copy the argument back into its field. A False result does not always mean the value is
    ''' still invalid; it can also mean the value was corrected.
    ''' </summary>
    Public Class W2WagesInfo

        ''' <summary>
        ''' Cap applied by ValidContCODAPlans; larger amounts are replaced by this value.
        ''' </summary>
        Private MaxCODA As Decimal = 8000
        ''' <summary>
        ''' Threshold used by ValidSocSecTaxWithheld; amounts above it trigger a keep-or-cap
        ''' question.
        ''' </summary>
        Private MaxSocSecTaxWith As Decimal = 5449.8D
        ''' <summary>
        ''' Shared cap for ValidSocSecWages, ValidSocSecTips and the combined check in
        ''' ValidMaxCurrentYear.
        ''' </summary>
        Private MaxCurrentYear As Decimal = 87900
        ''' <summary>
        ''' When False, every method in this class still returns the same result and still adjusts
        ''' ByRef amounts, but shows no MsgBox, which suits batch or import use.
        ''' </summary>
        Private DisplayMessage As Boolean

        ''' <summary>
        ''' Lets the caller turn the message boxes off, for example when validating many records
        ''' without user interaction.
        ''' </summary>
        Public Sub New(ByVal DisplayErrorMeassage As Boolean)
            DisplayMessage = DisplayErrorMeassage
        End Sub
        ''' <summary>
        ''' Parameterless construction keeps the interactive behaviour with messages shown.
        ''' </summary>
        Public Sub New()
            DisplayMessage = True
        End Sub

#Region " Validate W-2 and W-2c Wages "

        Public Function ValidTotalWages(ByVal TotalWages As Decimal) As Boolean

            ' Zero and negative totals both fail, so every W-2 row must carry positive wages.
            If TotalWages <= 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' A zero TaxWithheld is confirmed with the user once: TaxWithAnswer is ByRef and remembers
        ''' a Yes across calls, so later calls with the flag set, or with messages off, accept zero
        ''' and return True. An amount above TotalWages is reset to zero and fails.
        ''' </summary>
        Public Function ValidTaxWithheld(ByRef TaxWithheld As Decimal, ByVal TotalWages As Decimal, ByRef TaxWithAnswer As Boolean) As Boolean

            If TaxWithheld = 0 Then
                If DisplayMessage = True And TaxWithAnswer = False Then
                    ' A Yes sets TaxWithAnswer to True and returns False. On a No the flag stays
                    ' False, so the question is asked again on the next call.
                    If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Income Tax Withheld?", "¿Está seguro que NO desea añadir la Contribución Retenida?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then TaxWithAnswer = True : Return False
                Else
                    Return True
                End If
            ElseIf TaxWithheld > TotalWages Then
                If DisplayMessage Then
                    MsgBox(GetTextLanguage("Your Income Tax Withheld can not be greater than Total Wages!", "La Contribución Retenida no puede ser mayor que el Total del Salario."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ' The excess amount is cleared rather than capped; for example, wages of 1,000
                ' with 1,200 withheld leave TaxWithheld at 0.
                TaxWithheld = 0
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' A retirement fund amount and a CODA plan amount cannot both be positive. This method
        ''' clears RetirementFund and ValidContCODAPlans clears ContCODAPlans, so whichever runs
        ''' first wins. Example: with RetirementFund 500 and CODA 300, calling this first zeroes the
        ''' fund, and a later ValidContCODAPlans call then passes.
        ''' </summary>
        Public Function ValidRetirementFund(ByRef RetirementFund As Decimal, ByVal TotalWages As Decimal, ByVal ContCODAPlans As Decimal) As Boolean

            If RetirementFund > 0 And ContCODAPlans > 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("If you include an amount on Cont CODA Plans you can NOT have Retirement Fund.", "Si usted entró cantidad en Aportaciones a Planes Cualific. NO puede incluir Fondo de Retiro."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                RetirementFund = 0
                Return False
            ElseIf RetirementFund > TotalWages Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Your Retirement Fund can not be greater than Total Wages!", "El Fondo de Retiro no puede ser mayor que el Salario."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ' A fund larger than total wages is cleared to zero rather than capped at
                ' TotalWages.
                RetirementFund = 0
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidSocSecWages(ByRef SocSecWages As Decimal, ByVal TotalWages As Decimal) As Boolean

            ' The cap test runs before the wages test, so an over-cap amount is lowered to
            ' MaxCurrentYear and returns False without checking TotalWages. Example: 90,000
            ' becomes 87,900.
            If SocSecWages > MaxCurrentYear Then
                If DisplayMessage = True Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Social Security Wages is higher than the {0:C} allowed. The Application will adjust the amount for you.", "La cantidad en Total Sueldos Seguro Social es  mayor de los {0:C} permitidos. El programa ajustará la cantidad por usted."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SocSecWages = MaxCurrentYear
                Return False
            ElseIf TotalWages = 0 And SocSecWages > 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ' When TotalWages is zero but Social Security wages are present, the call fails
                ' without changing either amount; the user must enter wages.
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidSocSecTaxWithheld(ByRef SocSecTaxWithheld As Decimal, ByVal TotalWages As Decimal, ByRef SocSecTaxWithAnswer As Boolean) As Boolean

            ' Above the threshold, the user chooses: No caps the amount at MaxSocSecTaxWith and
            ' Yes sets SocSecTaxWithAnswer so the amount is kept; both paths return False. With
            ' the flag already set, or with messages off, an over-threshold amount returns True
            ' and skips the TotalWages test below.
            If SocSecTaxWithheld > MaxSocSecTaxWith Then
                If DisplayMessage = True And SocSecTaxWithAnswer = False Then
                    If MsgBox(String.Format(GetTextLanguage("The amount in Social Security Tax Withheld is higher than the {0:C} allowed. Are you sure you want to keep this amount?.", "La cantidad en Seguro Social Retenido es  mayor de los {0:C} permitidos. ¿Está seguro que desea mantener esta cantidad?"), MaxSocSecTaxWith), MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
                        ' Only the No answer changes the amount; for example, 6,000 becomes
                        ' 5,449.80.
                        SocSecTaxWithheld = MaxSocSecTaxWith
                    Else
                        SocSecTaxWithAnswer = True
                    End If
                    Return False
                Else
                    Return True
                End If
            ElseIf TotalWages = 0 And SocSecTaxWithheld > 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ' A withheld Social Security amount with zero total wages fails without
                ' adjustment.
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidContCODAPlans(ByRef ContCODAPlans As Decimal, ByVal RetirementFund As Decimal) As Boolean

            ' This is the mirror of the check in ValidRetirementFund; here ContCODAPlans is the
            ' amount cleared when both are positive.
            If RetirementFund > 0 And ContCODAPlans > 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("If you include an amount on Retirement Fund you can NOT have Cont CODA Plans.", "Si usted entró cantidad en Fondo de Retiro NO puede incluir Aportaciones a Planes Cualific."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ContCODAPlans = 0
                Return False
            ElseIf ContCODAPlans > MaxCODA Then
                If DisplayMessage = True Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Cont CODA Plans is higher than the {0:C} allowed. The Application will adjust the amount for you.", "La cantidad en Aportaciones a Planes Cualific. es  mayor de los {0:C} permitidos. El programa ajustará la cantidad por usted."), MaxCODA), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                ' An amount above MaxCODA is capped rather than cleared; for example, 9,500
                ' becomes 8,000.
                ContCODAPlans = MaxCODA
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidSocSecTips(ByRef SocSecTips As Decimal) As Boolean

            ' Tips are capped on their own; the combined limit with wages is left to
            ' ValidMaxCurrentYear, which reports but does not adjust.
            If SocSecTips > MaxCurrentYear Then
                If DisplayMessage = True Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Social Security Tips is higher than the {0:C} allowed. The Application will adjust the amount for you.", "La cantidad en Propinas Seguro Social es  mayor de los {0:C} permitidos. El programa ajustará la cantidad por usted."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                SocSecTips = MaxCurrentYear
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidMedWagesTips(ByRef MedWagesTips As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTips As Decimal) As Boolean
            Dim SocSecWagesAndTips As Decimal

            ' Medicare wages and tips are raised to the sum when short. Example: Social Security
            ' wages of 50,000 and tips of 2,000 give 52,000, so a Medicare amount of 51,000 is set
            ' to 52,000 and False is returned. Amounts equal to or above the sum pass unchanged.
            SocSecWagesAndTips = SocSecWages + SocSecTips
            If MedWagesTips < SocSecWagesAndTips Then
                If DisplayMessage = True Then
                    MsgBox(String.Format(GetTextLanguage("The amount in Medicare Wages and Tips must be equal or greater than to the sum of the amount in Social Security Wages and the amount in Social Security Tips ({0:C}). The Application will adjust the amount for you.", "La cantidad en el Total Sueldos y Pro Medicare tiene que ser igual o mayor que la suma del Total Sueldos Seguro Social y de Propinas Seguro Social ({0:C}). El programa ajustará la cantidad por usted."), SocSecWagesAndTips), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                MedWagesTips = SocSecWagesAndTips
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidMaxCurrentYear(ByVal SocSecWages As Decimal, ByVal SocSecTips As Decimal) As Boolean

            Dim SocSecWagesAndTips As Decimal

            ' Only reports a breach and changes nothing, since there is no single field to lower.
            ' Example: 80,000 + 10,000 = 90,000 > 87,900 returns False.
            SocSecWagesAndTips = SocSecWages + SocSecTips
            If SocSecWagesAndTips > MaxCurrentYear Then
                If DisplayMessage = True Then
                    MsgBox(String.Format(GetTextLanguage("The sum of Social Security Wages and Social Security Tips must not exceed the {0:C} allowed.", "La suma del Total Sueldos Seguro Social y de Propinas Seguro Social no puede ser mayor que los {0:C} permitidos."), MaxCurrentYear), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If

        End Function

#End Region

#Region " Validate Positive Amounts "

        '-----------------------------------------------------------------------------
        ' procedure : ValidPositiveAmounts
        '-----------------------------------------------------------------------------
        Public Function ValidPositiveAmounts(ByVal ParamArray Amounts() As Decimal) As Boolean

            ' Counts negative amounts; zero is allowed. For example (10, 0, -1) gives iCount 1 and
            ' returns False, and calling with no arguments returns True.
            Dim iCount As Integer = 0
            For Each Amount As Decimal In Amounts
                If Amount < 0 Then
                    iCount += 1
                End If
            Next
            If iCount = 0 Then
                Return True
            Else
                Return False
            End If

        End Function

#End Region

    End Class

#End Region

#Region " F-480 Wages Validation Info "

    ''' <summary>
    ''' Checks for F-480 amounts, with the same DisplayMessage switch as W2WagesInfo; none of its
    ''' methods change the amounts passed in.
    ''' </summary>
    Public Class F480WagesInfo

        Private DisplayMessage As Boolean

        Public Sub New(ByVal DisplayErrorMeassage As Boolean)
            DisplayMessage = DisplayErrorMeassage
        End Sub
        Public Sub New()
            DisplayMessage = True
        End Sub

#Region " Validate Bank Account "

        ''' <summary>
        ''' A positive interest amount requires a bank account number. An account number over 20
        ''' characters also fails, but silently, even when messages are on. With zero or negative
        ''' interest, an empty account number passes here.
        ''' </summary>
        Public Function BankAccount(ByVal InterestAmount As Decimal, ByVal BankAccountNum As String) As Boolean

            If InterestAmount > 0 And BankAccountNum = "" Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Please include the bank account number.", "Favor de incluir el número de cuenta bancaria."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            ElseIf BankAccountNum.Length > 20 Then
                Return False
            Else
                Return True
            End If

        End Function

#End Region

#Region " Validate Interest "

        ''' <summary>
        ''' This is the mirror of BankAccount: a non-empty account number with zero interest fails.
        ''' Calling both methods enforces that interest and account number are given together.
        ''' </summary>
        Public Function Interest(ByVal InterestAmount As Decimal, ByVal BankAccountNum As String) As Boolean

            If InterestAmount = 0 And BankAccountNum <> "" Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Please include the amount paid the interest.", "Favor de incluir la cantidad pagada de intereses."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If

        End Function

#End Region

        '-----------------------------------------------------------------------------
        ' procedure : WithheldMissing
        '-----------------------------------------------------------------------------
        Public Function WithheldMissing(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If (F4806Paid <> 0 And F4806With = 0) Or F4806With > F4806Paid Then
                ' Fails when a non-zero paid amount has nothing withheld, or when withheld exceeds
                ' paid. Examples: paid 100 with 0 withheld fails, paid 100 with 150 fails, paid
                ' 100 with 100 passes, and paid 0 with 0 passes.
                strError = GetTextLanguage("Please include the amount withheld for every amount paid. The amount withheld must be smaller than the amount paid.", "Favor de incluir la cantidad retenida por cada cantidad pagada. La cantidad retenida debe ser menor que la cantidad pagada.")
                Return False
            Else
                Return True
            End If

        End Function
        '-----------------------------------------------------------------------------
        ' procedure : WithheldMissing
        '-----------------------------------------------------------------------------
        Public Function WithheldMissing(ByVal F4806Paid As Decimal, ByVal F4806With As Decimal) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If (F4806Paid <> 0 And F4806With = 0) Or F4806With > F4806Paid Then
                ' Same rule as the overload above without a message; note that a negative paid
                ' amount with nothing withheld also fails the first condition.
                Return False
            Else
                Return True
            End If

        End Function

#Region " Validate Amounts Paid "

        ''' <summary>
        ''' Sums every amount passed and fails only when the total is exactly zero. The sum starts
        ''' at the Decimal default of 0, so an empty call fails, and (100, -100) also fails because
        ''' the amounts cancel out. The message uses MsgBoxStyle.Information rather than Critical.
        ''' </summary>
        Public Function ValidAmountsPaid(ByVal ParamArray F4806Paid() As Decimal) As Boolean

            Dim TotalAmountsPaid As Decimal
            For Each Grid As Decimal In F4806Paid
                TotalAmountsPaid = TotalAmountsPaid + Grid
            Next

            If TotalAmountsPaid = 0 Then
                If DisplayMessage = True Then
                    MsgBox(GetTextLanguage("Total amounts paid can't be zero.", "La suma de cantidades pagadas no puede ser cero."), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))
                End If
                Return False
            Else
                Return True
            End If

        End Function

#End Region

#Region " Validate Positive Amounts "

        '-----------------------------------------------------------------------------
        ' procedure : ValidPositiveAmounts
        '-----------------------------------------------------------------------------
        Public Function ValidPositiveAmounts(ByVal ParamArray Amounts() As Decimal) As Boolean

            ' Same counting rule as the W2WagesInfo version: any negative amount fails and zeros
            ' pass.
            Dim iCount As Integer = 0
            For Each Amount As Decimal In Amounts
                If Amount < 0 Then
                    iCount += 1
                End If
            Next
            If iCount = 0 Then
                Return True
            Else
                Return False
            End If

        End Function

#End Region

    End Class

#End Region

#Region " Summary and Reconciliation "

    ''' <summary>
    ''' Checks for the summary and reconciliation form. There is no DisplayMessage switch here: most
    ''' methods report through strError, and ValidAmountToPaid always shows its MsgBox.
    ''' </summary>
    Public Class SummaryAndReconciliation

        ''' <summary>
        ''' Only presence of the withholding agent name is checked.
        ''' </summary>
        Public Function ValidWithholdingAgent(ByVal strValue As String, ByRef strError As String) As Boolean

            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Name of the Withholding Agent.", "Favor de incluir el Nombre del Agente Retenedor.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidAddress(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Same rules as BasicInfo.ValidAddress (non-empty, at least 4 characters), with
                ' wording that does not say postal address.
                strError = GetTextLanguage("Please include the  address.", "Favor de incluir la dirección.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the address.", "Favor de incluir como mínimo 4 letras en la dirección.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidCity(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Same rule as BasicInfo.ValidCity: non-empty and at least 4 characters, with no
                ' upper bound.
                strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 4 Then
                strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en el municipio.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidState
        '-----------------------------------------------------------------------------
        Public Function ValidState(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' Exactly two characters, as in BasicInfo.ValidState.
                strError = GetTextLanguage("Please include the state.", "Favor de incluir el estado.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length <> 2 Then
                strError = GetTextLanguage("Please include a minimum of 2 characters for the state.", "Favor de incluir como mínimo 2 letras en el estado.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCode
        '-----------------------------------------------------------------------------
        Public Function ValidZipCode(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate that we have any value
            '---------------------------------------------------------------------------
            If strValue.Length = 0 Then
                ' At least five characters with no upper bound and no digit check, as in the
                ' BasicInfo strError overload.
                strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
                Return False
                'Validate Character limits
                '---------------------------------------------------------------------------
            ElseIf strValue.Length < 5 Then
                strError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como mínimo 5 dígitos en el código postal.")
                Return False
            Else
                Return True
            End If

        End Function

        '-----------------------------------------------------------------------------
        ' procedure : ValidZipCodeExt
        '-----------------------------------------------------------------------------
        Public Function ValidZipCodeExt(ByVal strValue As String, ByRef strError As String) As Boolean


            'Validate Character limits
            '---------------------------------------------------------------------------
            If strValue.Length > 0 And strValue.Length < 4 Then
                ' The extension is optional; one to three characters fail and four or more pass.
                strError = GetTextLanguage("Please include a minimum of 4 digits for the zip code extension.", "Favor de incluir como mínimo 4 dígitos en ls extensión del código postal.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidTypeOfIndustry(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                ' Only presence is checked; the value is not compared with any list.
                strError = GetTextLanguage("Please include the Type of Industry.", "Favor de incluir la Clase de Industria.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidMunicipalCode(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                ' Only presence of the municipal code is checked.
                strError = GetTextLanguage("Please include the Municipal Code.", "Favor de incluir el Código Municipal.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidIndustrialCode(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                ' Only presence of the industrial code is checked.
                strError = GetTextLanguage("Please include the Industrial Code.", "Favor de incluir el Código Industrial.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidAmountToPaid(ByRef AmountToPaid As Decimal, ByVal TotalTaxWitheld As Decimal, ByVal TotalTaxPaid As Decimal, ByVal TotalDifference As Decimal) As Boolean
            ' Applies only when more tax was withheld than paid; then AmountToPaid must equal the
            ' TotalDifference the caller supplies, which is not recomputed here. Example: withheld
            ' 500, paid 300, difference 200 and an entered amount of 150 make AmountToPaid 200 and
            ' return False. If withheld does not exceed paid, any amount passes.
            If TotalTaxWitheld > TotalTaxPaid Then
                If AmountToPaid <> TotalDifference Then
                    MsgBox(GetTextLanguage("The Amount to be Paid must be equal to the Total Difference. The Application will adjust the amount for you.", "La Cantidad a Pagar debe ser igual al Total de la Diferencia. El programa ajustará la cantidad por usted."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
                    AmountToPaid = TotalDifference
                    Return False
                Else
                    Return True
                End If
            Else
                Return True
            End If
        End Function

        Public Function ValidMonthDistribution(ByVal TotalP1 As Decimal, ByVal TotalP2 As Decimal, ByRef strError As String) As Boolean
            ' Compares the two totals exactly as Decimals, so even a one-cent difference between
            ' Part 1 and Part 2 fails.
            If TotalP1 <> TotalP2 Then
                strError = GetTextLanguage("The total amount on Part 1 must be equal to the totals on Part 2.", "El total de las cantidades en la parte 1 tiene que ser igual que el total de la parte 2.")
                Return False
            Else
                Return True
            End If
        End Function

    End Class

#End Region

#Region " Proxy Settings "

    ''' <summary>
    ''' Presence checks for the proxy fields; each fails only on an empty string and reports through
    ''' strError.
    ''' </summary>
    Public Class ProxySettings

        Public Function ValidProxyServer(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Server.", "Favor de incluir el Servidor del Proxy.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidProxyDomain(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Domain.", "Favor de incluir el Dominio del Proxy.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidProxyUser(ByVal strValue As String, ByRef strError As String) As Boolean
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy User Name.", "Favor de incluir el Nombre del Usuario del Proxy.")
                Return False
            Else
                Return True
            End If

        End Function

        Public Function ValidProxyPass(ByVal strValue As String, ByRef strError As String) As Boolean
            ' Only the length of the password is checked; the value is neither stored nor
            ' compared.
            If strValue.Length = 0 Then
                strError = GetTextLanguage("Please include the Proxy Password.", "Favor de incluir la Contraseña del Usuario del Proxy.")
                Return False
            Else
                Return True
            End If

        End Function

    End Class

#End Region

End Class
