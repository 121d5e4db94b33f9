' The 480.6A, 480.6B and 480.6C screens (frm4806A, frm4806B, frm4806C), their amendment screens
' (frm4806Ac/Bc/Cc through frm4806cEmployee and frm4806cEmployeeEdit) and frm4806SelectPrint,
' driven through their own buttons and menus on a new company file.
Imports System.Reflection

Public Class F4806Tests
    Implements IDisposable

    ' Entered in this order; by SSN (the screens' record order) LUIS comes first.
    Private Const Ana As String = "ANA RIVERA", AnaSSN As String = "581234567"
    Private Const Luis As String = "LUIS ORTIZ", LuisSSN As String = "312345678"
    Private NameMessage As String
    Private ReadOnly Seen As New List(Of String)

    Public Sub New()
        Seen.AddRange(PrintFiles())
    End Sub

    ' The rendering the last print wrote (the stand-in printer writes one file a print).
    Private Function LastPrint() As String
        Dim found As String = Nothing
        For Each p As String In PrintFiles()
            If Not Seen.Contains(p) AndAlso (found Is Nothing OrElse IO.File.GetLastWriteTime(p) > IO.File.GetLastWriteTime(found)) Then found = p
        Next
        Assert.NotNull(found)
        Seen.Add(found)
        Return IO.File.ReadAllText(found)
    End Function

    ' A form's control, menu item or component, by its field name.
    Private Shared Function Part(ByVal f As Object, ByVal name As String) As Object
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f, Nothing)
    End Function

    Private Shared Sub Menu(ByVal f As Form, ByVal name As String)
        OnUi(Sub() DirectCast(Part(f, name), MenuItem).PerformClick())
    End Sub

    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        Click(DirectCast(Part(f, name), Button))
    End Sub

    ' Types the payee and leaves the boxes as a user does; boxes a screen lacks (SSN parts on C,
    ' withheld on A) are skipped.
    Private Shared Sub Type(ByVal f As Form, ByVal ssn As String, ByVal name As String, ByVal paid As String)
        Dim values As New Dictionary(Of String, String) From {{"PayeeName", name}, {"PayeeAddress1", "CALLE SOL 12"}, {"PayeeCity", "PONCE"},
            {"PayeeState", "PR"}, {"PayeeZipCode", "00731"}, {"F4806Paid01", paid}, {"F4806With01", CStr(CDec(paid) / 10)},
            {"SocCont1", ssn.Substring(0, 3)}, {"SocCont2", ssn.Substring(3, 2)}, {"SocCont3", ssn.Substring(5)}}
        If Not f.Controls.ContainsKey("SocCont1") Then values.Add("PayeeSocialSecurity", ssn)
        OnUi(Sub()
                 For Each kv As KeyValuePair(Of String, String) In values
                     For Each c As Control In f.Controls.Find(kv.Key, True)
                         c.Text = kv.Value
                         Leave(c)
                     Next
                 Next
             End Sub)
    End Sub

    ' Leaving a box: its Validating handlers run (the screen's own and the data binding's).
    Private Shared Sub Leave(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New ComponentModel.CancelEventArgs()})
    End Sub

    Private Shared Sub Retype(ByVal f As Form, ByVal name As String)
        OnUi(Sub()
                 f.Controls("PayeeName").Text = name
                 Leave(f.Controls("PayeeName"))
             End Sub)
    End Sub

    ' Opens a screen from the main menu, as a user does.
    Private Shared Function FromMenu(ByVal item As String, ByVal formName As String) As Form
        OnUi(Sub()
                 Dim m As New frmMainMenu
                 OpenForm(m)
                 DirectCast(Part(m, item), MenuItem).PerformClick()
             End Sub)
        Return Shown(formName)
    End Function

    ' The newest open screen of that name.
    Private Shared Function Shown(ByVal formName As String) As Form
        Return OnUi(Function()
                        Dim found As Form = Nothing
                        For Each c As Form In frmMain.MdiChildren
                            If c.GetType().Name = formName AndAlso c.Visible Then found = c
                        Next
                        Return found
                    End Function)
    End Function

    ' "Name|Paid01" of each stored row, in SSN order.
    Private Shared Function Stored(ByVal table As String) As String()
        Return OnUi(Function()
                        Dim found As New List(Of String)
                        For Each r As DataRow In PopulateDatasetRpt(Nothing, "SELECT PayeeName, F4806Paid01 FROM " & table & " ORDER BY PayeeSocialSecurity").Tables(0).Rows
                            found.Add(r(0) & "|" & CDec(r(1)).ToString("0"))
                        Next
                        Return found.ToArray()
                    End Function)
    End Function

    ' A new company file and the 480.6X screen with the two payees saved; the first save is tried with no name.
    Private Function EnterTwo(ByVal x As String) As Form
        OnUi(Sub() NewCompanyFile())
        AppInfo.Language = SpaLang
        Dim f As Form = FromMenu("Menu4806" & x, "frm4806" & x)
        Answer()
        Type(f, AnaSSN, "", "1500")
        Press(f, "cmdSave")
        NameMessage = OnUi(Function() DirectCast(Part(f, "CEGError"), ErrorProvider).GetError(f.Controls("PayeeName")))
        Type(f, AnaSSN, Ana, "1500")
        Press(f, "cmdSave")
        Menu(f, "MenuCreateNew")
        Type(f, LuisSSN, Luis, "900")
        Press(f, "cmdSave")
        Return f
    End Function

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub TwoPayeesAreSavedAfterTheNameMessage(ByVal x As String)
        EnterTwo(x)
        Assert.Equal("Favor de incluir el Nombre.", NameMessage)
        Assert.Equal({Luis & "|900", Ana & "|1500"}, Stored("tblF4806" & x))
    End Sub

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub ChangedPayeeIsSavedOnMoving(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        Press(f, "cmdFirst")
        Retype(f, "LUIS ORTIZ COLON")
        Press(f, "cmdNext")
        Assert.Equal({"LUIS ORTIZ COLON|900", Ana & "|1500"}, Stored("tblF4806" & x))
    End Sub

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub DeleteRemovesTheShownPayee(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        Press(f, "cmdFirst")
        Answer()
        Menu(f, "MenuDelete")
        Assert.Equal({Ana & "|1500"}, Stored("tblF4806" & x))
        Assert.Equal(Ana, OnUi(Function() f.Controls("PayeeName").Text))
    End Sub

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub PrintAllWritesEveryPayee(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        Menu(f, "All4806" & x)
        Dim text As String = LastPrint()
        Assert.Contains("Report: rpt4806" & x & vbCrLf, text)
        Assert.Contains("[tbl4806X] 2 row(s)", text)
        Assert.Contains("PayeeName=" & Ana, text)
        Assert.Contains("PayeeName=" & Luis, text)
    End Sub

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub SelectPrintWritesTheChosenPayeeOnly(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        Menu(f, "Specific4806" & x)
        Dim pick As Form = Shown("frm4806SelectPrint")
        OnUi(Sub() DirectCast(Part(pick, "cbxProviderSSCorr"), ComboBox).SelectedIndex = 1)
        Answer(MsgBoxResult.No)
        Press(pick, "cmdContinue")
        Dim text As String = LastPrint()
        Assert.Contains("Report: rpt4806" & x & vbCrLf, text)
        Assert.Contains("[tbl4806X] 1 row(s)", text)
        Assert.Contains("PayeeName=" & Ana, text)
    End Sub

    ' 480.6A's Print menu also offers the 480.6B and 480.6C payees for a specific print.
    <Theory, InlineData("B"), InlineData("C")>
    Public Sub SpecificPrintFrom480_6AOffersTheOtherFormsPayees(ByVal x As String)
        OnUi(Sub() EnterTwo(x).Dispose())
        Answer()
        Dim f As Form = FromMenu("Menu4806A", "frm4806A")
        Menu(f, "Specific4806" & x)
        Assert.Empty(Messages)
        Assert.NotNull(Shown("frm4806SelectPrint"))
    End Sub

    ' A payee SSN that another record holds is refused, on a new record and on a changed one.
    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub DuplicateSSNIsRefused(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        Menu(f, "MenuCreateNew")
        Type(f, AnaSSN, "PEDRO PEREZ", "100")
        Press(f, "cmdSave")
        Press(f, "cmdCancel")
        Press(f, "cmdFirst")
        Type(f, AnaSSN, Luis, "900")
        Press(f, "cmdNext")
        Dim box As Control = f.Controls(If(x = "C", "PayeeSocialSecurity", "SocCont3"))
        Assert.Equal("Este número de seguro social ya existe.", OnUi(Function() DirectCast(Part(f, "CEGError"), ErrorProvider).GetError(box)))
        Assert.Equal({Luis & "|900", Ana & "|1500"}, Stored("tblF4806" & x))
    End Sub

    <Theory, InlineData("A"), InlineData("B"), InlineData("C")>
    Public Sub FiledPayeeIsAmendedFoundChangedAndPrintedAsAmended(ByVal x As String)
        Dim f As Form = EnterTwo(x)
        OnUi(Sub() f.Dispose())
        Assert.True(OnUi(Function() ExecuteSQLStatement("UPDATE tblF4806" & x & " SET EFiled=True WHERE PayeeName='" & Ana & "'")))

        Dim pick As Form = FromMenu("Menu4806cNew", "frm4806cEmployee")
        OnUi(Sub() DirectCast(Part(pick, "rblF480" & x), RadioButton).Checked = True)
        Assert.Equal(Ana, OnUi(Function() DirectCast(Part(pick, "cbxProviderNameSearchCorr"), ComboBox).Text))
        Press(pick, "cmdContinue")
        Dim amend As Form = Shown("frm4806" & x & "c")
        Assert.Equal(Ana, OnUi(Function() amend.Controls("PayeeName").Text))
        Type(amend, AnaSSN, Ana, "800")
        Answer()
        Press(amend, "cmdSave")
        Assert.Equal({Ana & "|800"}, Stored("tblF4806" & x & "c"))
        Assert.True(OnUi(Function() ExecuteSQLStatement("UPDATE tblF4806" & x & "c SET EFiled=True")))

        Dim view As Form = FromMenu("Menu4806cEdit", "frm4806cEmployeeEdit")
        OnUi(Sub() DirectCast(Part(view, "rblF480" & x), RadioButton).Checked = True)
        Press(view, "cmdContinue")
        amend = Shown("frm4806" & x & "c")
        Assert.Equal(Ana, OnUi(Function() amend.Controls("PayeeName").Text))
        Retype(amend, "ANA RIVERA SOTO")
        Press(amend, "cmdImprimir")
        Assert.Equal({"ANA RIVERA SOTO|800"}, Stored("tblF4806" & x & "c"))
        Dim text As String = LastPrint()
        Assert.Contains("Report: rpt4806" & x & vbCrLf, text)
        Assert.Contains("Amended: True", text)
        Assert.Contains("[tbl4806X] 1 row(s)", text)
        Assert.Contains("PayeeName=ANA RIVERA SOTO", text)
        ' Saving after the print still writes the amendment table.
        Retype(amend, "ANA RIVERA DE SOTO")
        Press(amend, "cmdSave")
        Assert.Equal({"ANA RIVERA DE SOTO|800"}, Stored("tblF4806" & x & "c"))
        ' A changed amendment is to be filed again.
        Assert.False(CBool(OnUi(Function() LookUpValue("EFiled", "tblF4806" & x & "c", "1=1"))))
    End Sub

    ' An exception in a screen's handler, handed on by the message loop, is shown and the program goes on.
    <Fact>
    Public Sub ExceptionInAHandlerIsShownAndTheScreenStays()
        OnUi(Sub() NewCompanyFile())
        Dim view As Form = FromMenu("Menu4806cEdit", "frm4806cEmployeeEdit")
        OnUi(Sub() DirectCast(Part(view, "rblF480A"), RadioButton).Checked = True)
        Press(view, "cmdContinue")
        Dim failure As New InvalidCastException("Conversion from string """" to type 'Integer' is not valid.")
        Answer()
        OnUi(Sub() Application.OnThreadException(failure))
        Assert.Equal(failure.Message, Assert.Single(Messages))
        Assert.True(OnUi(Function() view.Visible))
    End Sub

    ' The amount rules as the screens call them (messages on, interest on line 5 for A, 6 for B/C).
    <Fact>
    Public Sub AmountRules()
        Dim rules As New ValidateInfo.F480WagesInfo()
        Dim err As String = ""
        AppInfo.Language = SpaLang
        Answer()
        OnUi(Sub()
                 Assert.False(rules.BankAccount(50D, ""))
                 Assert.True(rules.BankAccount(50D, "123456"))
                 Assert.False(rules.BankAccount(0D, New String("9"c, 21)))
                 Assert.False(rules.Interest(0D, "123456"))
                 Assert.True(rules.Interest(0D, ""))
                 Assert.False(rules.ValidAmountsPaid(0D, 0D, 0D))
                 Assert.False(rules.ValidAmountsPaid(100D, -100D))
                 Assert.True(rules.ValidAmountsPaid(0D, 100D))
             End Sub)
        Assert.Equal({"Favor de incluir el número de cuenta bancaria.", "Favor de incluir la cantidad pagada de intereses.",
                      "La suma de cantidades pagadas no puede ser cero.", "La suma de cantidades pagadas no puede ser cero."}, Messages.ToArray())
        Assert.False(rules.WithheldMissing(100D, 0D, err))
        Assert.StartsWith("Favor de incluir la cantidad retenida", err)
        Assert.False(rules.WithheldMissing(100D, 101D, err))
        Assert.True(rules.WithheldMissing(100D, 100D, err))
        Assert.True(rules.WithheldMissing(0D, 0D, err))
    End Sub

    ' The interest line on 480.6A is line 5: interest without a bank account is refused with its message.
    <Fact>
    Public Sub InterestWithoutBankAccountIsNotSaved()
        OnUi(Sub() NewCompanyFile())
        AppInfo.Language = SpaLang
        Dim f As Form = FromMenu("Menu4806A", "frm4806A")
        Type(f, AnaSSN, Ana, "1500")
        OnUi(Sub() f.Controls("F4806Paid05").Text = "75")
        Answer()
        Press(f, "cmdSave")
        Assert.Equal({"Favor de incluir el número de cuenta bancaria."}, Messages.ToArray())
        Assert.Empty(Stored("tblF4806A"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeScreens()
    End Sub

End Class
