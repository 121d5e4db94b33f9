'Sign-in for the company file chosen in frmCopyProtection_Open (AppInfo.DataPath, AppInfo.LastOpen):
'the EIN and PIN are checked with the service, and the file must be that employer's.
Public Class frmLogin_Open

    ''' <summary>
    ''' Set by the constructor; when True, the EIN box opens with AppInfo.LastOpen.
    ''' </summary>
    Private DefaultSSN As Boolean

    Public Sub New(ByVal UseDefaultSSN As Boolean)
        MyBase.New()
        InitializeComponent()
        DefaultSSN = UseDefaultSSN
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim CompanyName As String = ""
        Dim FType As Short
        Dim UnlockedFlagW2, UnlockedFlag480 As Boolean

        UserAuth = False
        ' Both checks must pass: the service must accept the EIN and PIN, then the company row
        ' (EntityID 1) of the chosen file must hold the same EIN. Any failure falls through to the
        ' one message below.
        If CheckEmployerExistance(txtSSN.Text, txtPIN.Text, CompanyName, FType, UnlockedFlagW2, UnlockedFlag480) Then
            ' The connection is left on the chosen file even when the EIN does not match.
            InitializeConnection(GetConnectionString(AppInfo.DataPath & "\" & AppInfo.LastOpen & FileExtension))
            If LookUpValue("CompanyIDNumber", "tblEntityInfo", "EntityID=1") = txtSSN.Text Then
                ' The service's form type becomes AppInfo.FormType, a FilingType value.
                AppInfo.FormType = FType
                UserAuth = True
                Me.Close()
                ' Exit Sub keeps the error message from showing after a successful sign-in.
                Exit Sub
            End If
        End If
        MsgBox(GetTextLanguage("The Employer Identification Number or the PIN is not valid for this file.", "El Número de Identificación Patronal o el PIN no es válido para este archivo."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        UserAuth = False
        Me.Close()
    End Sub

    Private Sub frmLogin_Open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file of the last company is named by its EIN.
        If DefaultSSN Then txtSSN.Text = AppInfo.LastOpen
        If AppInfo.Language = EngLang Then
            Me.Text = "OPEN FILE"
            lblSSN.Text = "Employer's Identification Number"
            lblPIN.Text = "Personal Identification Number (PIN)"
            cmdOK.Text = "OK"
            cmdCancel.Text = "Cancel"
        End If
    End Sub

End Class
