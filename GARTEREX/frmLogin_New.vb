'Sign-in for a new company file: the employer's EIN and PIN are checked with the service, which
'gives the company name; NewCompanyDS gets the row that frmEntityInfoNew fills in.
Public Class frmLogin_New

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim CompanyName As String = ""
        Dim FType As Short
        Dim UnlockedFlagW2, UnlockedFlag480 As Boolean

        ' UserAuth is cleared first, so a sign-in that fails or is cancelled leaves it False; only
        ' the end of a successful check sets it True.
        UserAuth = False
        ' The connection is checked before CheckEmployerExistance, which asks the service.
        If Not CheckInternetConnection() Then
            MsgBox(GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OKOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If
        ' The check fills CompanyName for the new row; FType and the two unlocked flags are
        ' returned too but not read here.
        If Not CheckEmployerExistance(txtSSN.Text, txtPIN.Text, CompanyName, FType, UnlockedFlagW2, UnlockedFlag480) Then
            MsgBox(GetTextLanguage("The Employer Identification Number or the PIN is not valid.", "El Número de Identificación Patronal o el PIN no es válido."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If

        ' A new DataSet replaces any earlier NewCompanyDS. Its one row holds only the name, EIN
        ' and PIN; EntityID and the other columns stay empty until frmEntityInfoNew and
        ' frmEntityInfoConfirm fill them.
        NewCompanyDS = Create_tblEntityInfoDS()
        Dim Company As DataRow = NewCompanyDS.Tables(0).NewRow
        Company("CompanyName") = CompanyName
        Company("CompanyIDNumber") = txtSSN.Text
        Company("EmployerPIN") = txtPIN.Text
        NewCompanyDS.Tables(0).Rows.Add(Company)
        UserAuth = True
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        UserAuth = False
        Me.Close()
    End Sub

    Private Sub frmLogin_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If AppInfo.Language = EngLang Then
            Me.Text = "NEW FILE"
            lblSSN.Text = "Employer's Identification Number"
            lblPIN.Text = "Personal Identification Number (PIN)"
            cmdOK.Text = "OK"
            cmdCancel.Text = "Cancel"
        End If
    End Sub

End Class
