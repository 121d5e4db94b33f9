' Wraps calls to the WSGARTEREX web service for employer authentication, form and control-number
' tracking, and electronic filing, and also shows two modal login dialogs. Every service wrapper
' creates a fresh service client and calls SetProxySettings to reload the module's proxy fields
' from ProxySettings.xml in the application folder. It attaches a credentialed WebProxy only when
' that file marks the proxy active, then makes one service call keyed by GetWSKey of the SSN and
' PIN. Exceptions derived from SystemException are caught, shown in a message box and turned into
' a fallback result such as False, zero, an empty string or a sentinel date. The two
' control-number functions also build a UserControlNumbers array whose size and content depend on
' the requested form code.
Option Strict Off
Option Explicit On

Imports GARTEREX.modUtilities
Imports System.Net

Module modRemoteData
    ''' <summary>
    ''' Shared proxy state, overwritten by SetProxySettings at the start of every service wrapper;
    ''' nothing else in this module writes these fields, so they always reflect the settings file as
    ''' read by the most recent call.
    ''' </summary>
    Private ProxyServer As String
    Private ProxyUser As String
    Private ProxyPass As String
    Private ProxyDomain As String
    Private ProxyActive As Boolean

    ''' <summary>
    ''' Loads the proxy settings into the module fields. If the settings file is absent, it first
    ''' writes one with a single row whose ProxyActive is False, so a fresh install connects without
    ''' a proxy. The file is reread on every call, so edits to it take effect on the next service
    ''' request without a restart.
    ''' </summary>
    Private Sub SetProxySettings()
        Dim rowSettings As DataRow
        Dim dsSettings As DataSet

        Dim EncryptStr As EncryptString
        ' The password column is stored encrypted and is decrypted with this fixed key, so
        ' changing the key stops passwords already saved in the file from decrypting.
        EncryptStr = New EncryptString("KEY_PLACEHOLDER_")
        dsSettings = Create_tblProxySettingsDS()

        If VerifyIfFileExist(GetApplicationPath & "\ProxySettings.xml") = False Then
            rowSettings = dsSettings.Tables(0).NewRow
            rowSettings.Item("ProxyActive") = False
            dsSettings.Tables(0).Rows.Add(rowSettings)
            dsSettings.WriteXml(GetApplicationPath & "\ProxySettings.xml")
        End If

        ' When the file was just created, the row added above is still in the table and ReadXml
        ' appends the file's copy after it, so Rows(0) is the in-memory default row either way.
        ' When an existing file holds no row, Rows(0) throws, and because callers invoke this
        ' before their Try blocks, that exception is not caught by them.
        dsSettings.ReadXml(GetApplicationPath & "\ProxySettings.xml")

        rowSettings = dsSettings.Tables(0).Rows(0)
        ' Each column is read through IsNull with a fallback value of matching type, so a row
        ' lacking a column still fills every field.
        ProxyActive = IsNull(rowSettings("ProxyActive"), False)

        ProxyServer = IsNull(rowSettings("ProxyServer"), "")
        ProxyDomain = IsNull(rowSettings("ProxyDomain"), "")
        ProxyUser = IsNull(rowSettings("ProxyUser"), "")
        ProxyPass = EncryptStr.DecryptData(IsNull(rowSettings("ProxyPass"), ""))
    End Sub

    ''' <summary>
    ''' Shows the open-file login dialog modally and returns UserAuth as it stands after the dialog
    ''' closes; the form is disposed first, so the result comes from the shared UserAuth and not
    ''' from the form.
    ''' </summary>
    Public Function AuthenticateFileOpen(ByVal UseDefaultSSN As Boolean) As Boolean

        Dim dlgUserLogin As New frmLogin_Open(UseDefaultSSN)
        dlgUserLogin.ShowDialog()
        dlgUserLogin.Dispose()

        AuthenticateFileOpen = UserAuth

    End Function

    ''' <summary>
    ''' Same pattern as AuthenticateFileOpen, using the new-file login dialog.
    ''' </summary>
    Public Function AuthenticateFileNew() As Boolean

        Dim dlgUserLogin As New frmLogin_New
        dlgUserLogin.ShowDialog()
        dlgUserLogin.Dispose()

        AuthenticateFileNew = UserAuth

    End Function

    ''' <summary>
    ''' Asks the service whether the SSN and PIN identify an employer. CompanyName, FType and the
    ''' two unlock flags are ByRef and passed straight through, so the service fills the caller's
    ''' variables; on a caught exception they keep the values the caller passed in, and the result
    ''' is False.
    ''' </summary>
    Public Function CheckEmployerExistance(ByVal strSSN As String, ByVal strPIN As String, ByRef CompanyName As String, ByRef FType As Short, ByRef UnlockedFlagW2 As Boolean, ByRef UnlockedFlag480 As Boolean) As Boolean

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        SetProxySettings()
        'Sets proxy information

        If ProxyActive = True Then

            ' The second WebProxy argument is BypassOnLocal, so local addresses skip the proxy;
            ' domain, user and decrypted password form the proxy credentials. Every wrapper below
            ' repeats this block.
            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try

            If proxyObject.AuthenticateEmployer(GetWSKey(strSSN, strPIN), strSSN, strPIN, CompanyName, FType, UnlockedFlagW2, UnlockedFlag480) Then
                CheckEmployerExistance = True
            Else
                CheckEmployerExistance = False
            End If
        Catch ex As SystemException
            CheckEmployerExistance = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

    End Function

    ''' <summary>
    ''' Returns only the company name from AuthenticateEmployer. The function name is passed as the
    ''' ByRef argument, so the service writes directly into the return value; the service's Boolean
    ''' result is ignored, so the name is returned whenever the service supplies one, and an empty
    ''' string remains if the call fails.
    ''' </summary>
    Public Function GetCompanyName(ByVal strSSN As String, ByVal strPIN As String) As String

        Dim proxyObject As WSGARTEREX.WSGARTEREX
        GetCompanyName = ""

        Dim ftype As Short
        Dim UnlockedFlagW2 As Boolean
        Dim UnlockedFlag480 As Boolean

        proxyObject = New WSGARTEREX.WSGARTEREX

        SetProxySettings()
        'Sets proxy information

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            proxyObject.AuthenticateEmployer(GetWSKey(strSSN, strPIN), strSSN, strPIN, GetCompanyName, ftype, UnlockedFlagW2, UnlockedFlag480)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

    End Function

    ''' <summary>
    ''' Returns the service's answer for whether forms of intType are already created for this
    ''' employer; a caught failure also yields False, the same value as a real negative answer.
    ''' </summary>
    Public Function CheckFormsCreated(ByVal strSSN As String, ByVal strPIN As String, ByVal intType As Integer) As Boolean

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        SetProxySettings()
        'Sets proxy information

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            If proxyObject.VerifyFilesCreated(GetWSKey(strSSN, strPIN), strSSN, strPIN, intType) Then
                CheckFormsCreated = True
            Else
                CheckFormsCreated = False
            End If
        Catch ex As SystemException
            CheckFormsCreated = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

    End Function

    ''' <summary>
    ''' Tells the service that the forms for intForm are created, with contact details, and receives
    ''' two ranges through ByRef strings: the W2 pair and the unprefixed pair. It then packages them
    ''' into UserControlNumbers entries by form code.
    ''' </summary>
    Public Function MarkFilesCreated(ByVal strSSN As String, ByVal strPIN As String, ByVal intForm As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String) As UserControlNumbers()

        Dim ControlRanges() As UserControlNumbers
        Dim W2BeginningControlNumber As String
        Dim W2EndingControlNumber As String
        Dim BeginningControlNumber As String
        Dim EndingControlNumber As String

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        SetProxySettings()
        'Sets proxy information

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            proxyObject.MarkFilesCreated(GetWSKey(strSSN, strPIN), strSSN, strPIN, intForm, ContactPerson, ContactPhone, W2BeginningControlNumber, W2EndingControlNumber, BeginningControlNumber, EndingControlNumber)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
            ' Closing the main form does not leave this function: execution continues into the
            ' Select below with all four range strings still Nothing, so the returned entries
            ' carry empty ranges.
            frmMain.Close()
        End Try

        ' Worked case: intForm 3 with a W2 range X..Y and an other range P..Q gives IDs 3 and 5
        ' both covering X..Y, then ID 98 with prefix A and ID 99 with prefix B both covering P..Q.
        ' An intForm other than 1, 2 or 3 matches no case, and the function returns Nothing.
        Select Case intForm

            Case 1
                ' ReDim with upper bound 2 creates three elements, but only indexes 0 and 1 are
                ' filled, so the third keeps default field values; ReDim(4) in case 3 likewise
                ' leaves index 4 at its defaults.
                ReDim ControlRanges(2)
                ControlRanges(0).ControlFormID = 98
                ControlRanges(0).ControlPrefix = "A"
                ControlRanges(0).ControlFrom = BeginningControlNumber
                ControlRanges(0).ControlTo = EndingControlNumber

                ControlRanges(1).ControlFormID = 99
                ControlRanges(1).ControlPrefix = "B"
                ControlRanges(1).ControlFrom = BeginningControlNumber
                ControlRanges(1).ControlTo = EndingControlNumber

            Case 2
                ReDim ControlRanges(2)
                ' Entries for IDs 3 and 5 never set ControlPrefix, so they keep the structure's
                ' default prefix.
                ControlRanges(0).ControlFormID = 3
                ControlRanges(0).ControlFrom = W2BeginningControlNumber
                ControlRanges(0).ControlTo = W2EndingControlNumber

                ControlRanges(1).ControlFormID = 5
                ControlRanges(1).ControlFrom = W2BeginningControlNumber
                ControlRanges(1).ControlTo = W2EndingControlNumber

            Case 3
                ReDim ControlRanges(4)

                ControlRanges(0).ControlFormID = 3
                ControlRanges(0).ControlFrom = W2BeginningControlNumber
                ControlRanges(0).ControlTo = W2EndingControlNumber

                ControlRanges(1).ControlFormID = 5
                ControlRanges(1).ControlFrom = W2BeginningControlNumber
                ControlRanges(1).ControlTo = W2EndingControlNumber

                ControlRanges(2).ControlFormID = 98
                ControlRanges(2).ControlPrefix = "A"
                ControlRanges(2).ControlFrom = BeginningControlNumber
                ControlRanges(2).ControlTo = EndingControlNumber

                ControlRanges(3).ControlFormID = 99
                ControlRanges(3).ControlPrefix = "B"
                ControlRanges(3).ControlFrom = BeginningControlNumber
                ControlRanges(3).ControlTo = EndingControlNumber
        End Select
        Return ControlRanges

    End Function

    ''' <summary>
    ''' Sends the master XML and returns the service's integer result. A caught failure returns 0,
    ''' so 0 cannot be told apart from a service reply of 0.
    ''' </summary>
    Public Function ElectronicFilingMaster(ByVal strSSN As String, ByVal strPIN As String, ByVal strXML As String) As Integer

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        SetProxySettings()
        'Sets proxy information

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            ElectronicFilingMaster = proxyObject.ElectronicFilingMaster(GetWSKey(strSSN, strPIN), strSSN, strPIN, strXML)
        Catch ex As SystemException
            ElectronicFilingMaster = 0
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Electronic Filing Error")
        End Try

    End Function

    ''' <summary>
    ''' Same contract as ElectronicFilingMaster, sending the detail XML to the service's detail
    ''' method; failures return 0.
    ''' </summary>
    Public Function ElectronicFilingDetail(ByVal strSSN As String, ByVal strPIN As String, ByVal strXML As String) As Integer
        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            ElectronicFilingDetail = proxyObject.ElectronicFilingDetail(GetWSKey(strSSN, strPIN), strSSN, strPIN, strXML)
        Catch ex As SystemException
            ElectronicFilingDetail = 0
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Electronic Filing Error")
        End Try

    End Function

    ''' <summary>
    ''' Asks the service to validate the filing identified by ConfirmationNumber against FormType
    ''' and TotalRecords, and returns its Short status; a caught failure returns 0.
    ''' </summary>
    Public Function ElectronicFilingValidation(ByVal strSSN As String, ByVal strPIN As String, ByVal ConfirmationNumber As Integer, ByVal FormType As String, ByVal TotalRecords As Integer) As Short

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            ElectronicFilingValidation = proxyObject.ElectronicFilingValidation(GetWSKey(strSSN, strPIN), strSSN, strPIN, ConfirmationNumber, FormType, TotalRecords)
        Catch ex As SystemException
            ElectronicFilingValidation = 0
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Electronic Filing Error")
        End Try

    End Function

    ''' <summary>
    ''' Reports EFStatus for the filing identified by ConfirmationNumber and returns the Date the
    ''' service sends back.
    ''' </summary>
    Public Function ElectronicFilingConfirmation(ByVal strSSN As String, ByVal strPIN As String, ByVal ConfirmationNumber As Integer, ByVal EFStatus As Short) As Date

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            ElectronicFilingConfirmation = proxyObject.ElectronicFilingConfirmation(GetWSKey(strSSN, strPIN), strSSN, strPIN, ConfirmationNumber, EFStatus)
        Catch ex As SystemException
            ' A fixed sentinel date is returned instead of rethrowing, so callers must compare
            ' against this literal to detect a failed call.
            ElectronicFilingConfirmation = #1/1/1800#
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Electronic Filing Error")
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the service replies exactly HOLA. The response starts as HELLO and is
    ''' reset to HELLO on failure, so an exception or any other reply gives False, after the message
    ''' box in the failure case.
    ''' </summary>
    Public Function CheckInternetConnection() As Boolean

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        Dim response As String

        proxyObject = New WSGARTEREX.WSGARTEREX
        response = "HELLO"

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            response = proxyObject.CheckInternetConnection
        Catch ex As SystemException
            response = "HELLO"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

        If response = "HOLA" Then
            CheckInternetConnection = True
        Else
            CheckInternetConnection = False
        End If

    End Function

    ''' <summary>
    ''' Returns the service's edit-info flag for the employer; a caught failure reads as False.
    ''' </summary>
    Public Function GetEditInfoFlag(ByVal strSSN As String, ByVal strPIN As String) As Boolean

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            If proxyObject.GetEditInfoFlag(GetWSKey(strSSN, strPIN), strSSN, strPIN) = True Then
                GetEditInfoFlag = True
            Else
                GetEditInfoFlag = False
            End If
        Catch ex As SystemException
            GetEditInfoFlag = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

    End Function

    ''' <summary>
    ''' The service's reply is not read, and a caught failure is only displayed, so callers get no
    ''' signal whether the lock took effect.
    ''' </summary>
    Public Sub LockEditInfoFlag(ByVal strSSN As String, ByVal strPIN As String)

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            proxyObject.LockEditInfoFlag(GetWSKey(strSSN, strPIN), strSSN, strPIN)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
        End Try

    End Sub

    ''' <summary>
    ''' Fetches existing control ranges without marking any forms created, then builds the same
    ''' array layout as MarkFilesCreated for the same intForm. The two Select blocks must change
    ''' together if form IDs or prefixes change.
    ''' </summary>
    Public Function GetControlNumbers(ByVal strSSN As String, ByVal strPIN As String, ByVal intForm As Integer) As UserControlNumbers()
        Dim ControlRanges() As UserControlNumbers

        Dim W2BeginningControlNumber As String
        Dim W2EndingControlNumber As String
        Dim BeginningControlNumber As String
        Dim EndingControlNumber As String

        Dim proxyObject As WSGARTEREX.WSGARTEREX

        proxyObject = New WSGARTEREX.WSGARTEREX

        'Sets proxy information
        SetProxySettings()

        If ProxyActive = True Then

            Dim credentials As NetworkCredential = New NetworkCredential(ProxyUser, ProxyPass, ProxyDomain)
            Dim webProxy As New WebProxy(ProxyServer, True)
            webProxy.Credentials = credentials
            proxyObject.Proxy = webProxy

        End If

        Try
            proxyObject.GetControlNumbers(GetWSKey(strSSN, strPIN), strSSN, strPIN, intForm, W2BeginningControlNumber, W2EndingControlNumber, BeginningControlNumber, EndingControlNumber)
        Catch ex As SystemException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Internet Connection Error")
            ' As in MarkFilesCreated, execution continues after Close, so a failed call still
            ' returns an array, with Nothing in every range field.
            frmMain.Close()
        End Try


        ' Uses the same mapping as MarkFilesCreated: 1 gives IDs 98 and 99 from the unprefixed
        ' range, 2 gives IDs 3 and 5 from the W2 range, 3 gives all four, and any other value
        ' returns Nothing.
        Select Case intForm

            Case 1
                ReDim ControlRanges(2)
                ControlRanges(0).ControlFormID = 98
                ControlRanges(0).ControlPrefix = "A"
                ControlRanges(0).ControlFrom = BeginningControlNumber
                ControlRanges(0).ControlTo = EndingControlNumber

                ControlRanges(1).ControlFormID = 99
                ControlRanges(1).ControlPrefix = "B"
                ControlRanges(1).ControlFrom = BeginningControlNumber
                ControlRanges(1).ControlTo = EndingControlNumber

            Case 2
                ReDim ControlRanges(2)
                ControlRanges(0).ControlFormID = 3
                ControlRanges(0).ControlFrom = W2BeginningControlNumber
                ControlRanges(0).ControlTo = W2EndingControlNumber

                ControlRanges(1).ControlFormID = 5
                ControlRanges(1).ControlFrom = W2BeginningControlNumber
                ControlRanges(1).ControlTo = W2EndingControlNumber

            Case 3
                ReDim ControlRanges(4)

                ControlRanges(0).ControlFormID = 3
                ControlRanges(0).ControlFrom = W2BeginningControlNumber
                ControlRanges(0).ControlTo = W2EndingControlNumber

                ControlRanges(1).ControlFormID = 5
                ControlRanges(1).ControlFrom = W2BeginningControlNumber
                ControlRanges(1).ControlTo = W2EndingControlNumber

                ControlRanges(2).ControlFormID = 98
                ControlRanges(2).ControlPrefix = "A"
                ControlRanges(2).ControlFrom = BeginningControlNumber
                ControlRanges(2).ControlTo = EndingControlNumber

                ControlRanges(3).ControlFormID = 99
                ControlRanges(3).ControlPrefix = "B"
                ControlRanges(3).ControlFrom = BeginningControlNumber
                ControlRanges(3).ControlTo = EndingControlNumber
        End Select
        Return ControlRanges

    End Function

End Module
