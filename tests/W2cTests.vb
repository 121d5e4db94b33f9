' Form 499R-2c/W-2cPR: first and second corrections of a filed W-2PR, made from the main menu's
' pickers (frm499R2cW2cEmployee to create, frm499R2cW2cEmployeeEdit to view) on frm499R2cW2c,
' saved, found again and printed, as a user does on a new company file.
Public Class W2cTests
    Implements IDisposable

    Private Const AnaSSN As String = "581234567", LuisSSN As String = "312345678", EvaSSN As String = "598765432"
    Private SurnameMessage As String, OpenAfterEmptySurname As Boolean, SaveMessages As New List(Of String), SecondStart As String()

    ' A new company file with Ana's and Luis's W-2PR set filed (as the W-2PR electronic file leaves
    ' them) and Eva's not filed.
    Private Shared Sub NewCompanyWithFiledW2s()
        NewCompanyFile()
        AppInfo.Language = SpaLang
        OnUi(Sub()
                 AddW2(AnaSSN, "ANA", "RIVERA", 1000D, True)
                 AddW2(LuisSSN, "LUIS", "ORTIZ", 2000D, True)
                 AddW2(EvaSSN, "EVA", "CRUZ", 3000D, False)
             End Sub)
    End Sub

    Private Shared Sub AddW2(ByVal ssn As String, ByVal first As String, ByVal surname As String, ByVal wages As Decimal, ByVal filed As Boolean)
        AddRow(Create_tblF499R2W2DS(), "SocialSecurityNo", ssn, "FirstName", first, "MiddleName", "", "Surname", surname,
               "Address1", "CALLE SOL 12", "City", "PONCE", "State", "PR", "ZipCode", "00731", "ControlNumber", "A" & ssn.Substring(1),
               "Wages", wages, "Tips", 100D, "EFiled", filed)
    End Sub

    ' Closes what a test left open: the pickers and correction forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub()
                 For Each f As Form In frmMain.MdiChildren
                     If TypeOf f Is frm499R2cW2c OrElse TypeOf f Is frm499R2cW2cEmployee OrElse TypeOf f Is frm499R2cW2cEmployeeEdit Then f.Close()
                 Next
             End Sub)
    End Sub

    ' Opens a picker from its entry of the main menu.
    Private Shared Function OpenPicker(ByVal entry As Func(Of frmMainMenu, MenuItem)) As Form
        Return OnUi(Function()
                        Dim before As New List(Of Form)(frmMain.MdiChildren)
                        Dim menu As New frmMainMenu
                        OpenForm(menu)
                        entry(menu).PerformClick()
                        For Each f As Form In frmMain.MdiChildren
                            If Not before.Contains(f) AndAlso Not f.IsDisposed AndAlso f IsNot menu Then Return f
                        Next
                        Return Nothing
                    End Function)
    End Function

    Private Shared Function CreatePicker() As Form
        Return OpenPicker(Function(m) m.Menu499R2cW2cNew)
    End Function

    Private Shared Function ViewPicker() As Form
        Return OpenPicker(Function(m) m.Menu499R2cW2cEdit)
    End Function

    ' The SSNs a picker lists for a choice ("rbl499W2": W-2PR / first corrections, "rbl499W2Corr":
    ' first / second corrections).
    Private Shared Function Listed(ByVal picker As Form, ByVal choice As String) As List(Of String)
        Return OnUi(Function()
                        DirectCast(picker.Controls.Find(choice, True)(0), RadioButton).Checked = True
                        Dim ss As ComboBox = DirectCast(picker.Controls.Find("cbxProviderSSCorr", True)(0), ComboBox)
                        Dim found As New List(Of String)
                        For Each item As Object In ss.Items
                            found.Add(ss.GetItemText(item))
                        Next
                        Return found
                    End Function)
    End Function

    ' Picks the employee by SSN under a choice and continues to the correction form.
    Private Shared Function Pick(ByVal picker As Form, ByVal choice As String, ByVal ssn As String) As frm499R2cW2c
        Listed(picker, choice)
        OnUi(Sub()
                 Dim ss As ComboBox = DirectCast(picker.Controls.Find("cbxProviderSSCorr", True)(0), ComboBox)
                 ss.SelectedIndex = ss.FindStringExact(ssn)
                 DirectCast(picker.Controls.Find("cmdContinue", True)(0), Button).PerformClick()
             End Sub)
        Return Assert.Single(OpenForms(Of frm499R2cW2c)())
    End Function

    ' Types into boxes and ticks flags (name, value, ...) as a user does, leaving each in turn.
    Private Shared Sub Enter(ByVal f As frm499R2cW2c, ByVal ParamArray values() As Object)
        OnUi(Sub()
                 For i As Integer = 0 To values.Length - 1 Step 2
                     Dim c As Control = f.Controls(CStr(values(i)))
                     If TypeOf c Is CheckBox Then DirectCast(c, CheckBox).Checked = values(i + 1) Else c.Text = values(i + 1)
                     Raise(c, "OnLeave", EventArgs.Empty)
                     Raise(c, "OnValidating", New System.ComponentModel.CancelEventArgs)
                 Next
             End Sub)
    End Sub

    ' Raises a control's event as Windows Forms does (OnKeyPress, OnLinkClicked, ...).
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Private Shared Sub Save(ByVal f As frm499R2cW2c, ByVal ParamArray answers() As MsgBoxResult)
        Answer(answers)
        Click(f.cmdSave)
    End Sub

    Private Shared Function Stored(ByVal table As String, Optional ByVal where As String = Nothing) As DataRowCollection
        Return OnUi(Function() PopulateDatasetRpt(Nothing, GenerateSQLStatement(table, where)).Tables(0).Rows)
    End Function

    Private Shared Function Text(ByVal c As Control) As String
        Return OnUi(Function() c.Text)
    End Function

    ' Ana's first correction from the create picker: tried first with no corrected surname, then
    ' saved with the surname and her wages corrected.
    Private Sub FirstCorrection()
        Dim f As frm499R2cW2c = Pick(CreatePicker(), "rbl499W2", AnaSSN)
        Enter(f, "SurnameCorr", "", "WagesFlag", True, "WagesCorr", "1200")
        Save(f)
        SurnameMessage = OnUi(Function() f.CEGError.GetError(f.SurnameCorr))
        OpenAfterEmptySurname = Not f.IsDisposed AndAlso Stored("tblF499R2cW2c1").Count = 0
        Enter(f, "SurnameCorr", "RIVERA SOTO")
        Save(f)
        SaveMessages.AddRange(Messages)
    End Sub

    ' Ana's second correction, from her first one (as the form starts on it): tips corrected.
    Private Sub SecondCorrection()
        Dim f As frm499R2cW2c = Pick(CreatePicker(), "rbl499W2Corr", AnaSSN)
        SecondStart = New String() {Text(f.SurnameCorr), Text(f.Wages), Text(f.ControlNumber)}
        Enter(f, "TipsFlag", True, "TipsCorr", "150", "ReasonsChange", "propinas")
        Save(f)
    End Sub

    <Fact>
    Public Sub FirstCorrectionAsksForSurnameThenSavesWithNextW2cControlNumber()
        NewCompanyWithFiledW2s()
        Assert.Equal({LuisSSN, AnaSSN}, Listed(CreatePicker(), "rbl499W2"))
        FirstCorrection()
        Assert.Equal("Favor de incluir los apellidos.", SurnameMessage)
        Assert.True(OpenAfterEmptySurname)
        Assert.Contains("¿Desea Almacenar esta correción de W2?", SaveMessages)
        Assert.Empty(OpenForms(Of frm499R2cW2c)())
        Dim r As DataRow = Assert.Single(Stored("tblF499R2cW2c1"))
        Assert.Equal("B00000001", r("ControlNumberCorr"))
        Assert.Equal("A81234567", r("ControlNumber"))
        Assert.Equal("RIVERA SOTO", r("SurnameCorr"))
        Assert.Equal(New Object() {1000D, 1200D, 200D}, New Object() {r("Wages"), r("WagesCorr"), r("WagesDiff")})
        Assert.True(r("WagesFlag"))
        Assert.Equal(CLng(1), CLng(r("F499R2W2ID")))
        ' A W-2PR is corrected once at this level: only Luis's is left to pick.
        Assert.Equal({LuisSSN}, Listed(CreatePicker(), "rbl499W2"))
    End Sub

    <Fact>
    Public Sub SecondCorrectionStartsFromTheFirstAndSavesWithTheFollowingNumber()
        NewCompanyWithFiledW2s()
        FirstCorrection()
        SecondCorrection()
        Assert.Equal({"RIVERA SOTO", "1,200.00", "B00000001"}, SecondStart)
        Dim r As DataRow = Assert.Single(Stored("tblF499R2cW2c2"))
        Assert.Equal("B00000002", r("ControlNumberCorr"))
        Assert.Equal(CLng(1), CLng(r("F499R2cW2cID")))
        Assert.Equal(New Object() {1200D, 100D, 150D, 50D}, New Object() {r("Wages"), r("Tips"), r("TipsCorr"), r("TipsDiff")})
        Assert.Equal("PROPINAS", r("ReasonsChange"))
        Assert.Empty(Listed(CreatePicker(), "rbl499W2Corr"))
    End Sub

    <Fact>
    Public Sub BothCorrectionsOpenFromTheViewPickerWithTheirSavedValues()
        NewCompanyWithFiledW2s()
        FirstCorrection()
        SecondCorrection()
        Dim f As frm499R2cW2c = Pick(ViewPicker(), "rbl499W2", AnaSSN)
        Assert.Equal({"RIVERA SOTO", "1,200.00", "200.00", "B00000001"}, {Text(f.SurnameCorr), Text(f.WagesCorr), Text(f.WagesDiff), Text(f.ControlNumberCorr)})
        Assert.Equal({False, False, True}, OnUi(Function() New Boolean() {f.cmdSave.Visible, f.SurnameCorr.Enabled, f.cmdPrint.Visible}))
        Click(f.cmdClose)
        f = Pick(ViewPicker(), "rbl499W2Corr", AnaSSN)
        Assert.Equal({"1", "RIVERA SOTO", "150.00", "50.00", "B00000002"}, {Text(f.F499R2cW2cIDCorr), Text(f.SurnameCorr), Text(f.TipsCorr), Text(f.TipsDiff), Text(f.ControlNumberCorr)})
        Click(f.cmdClose)
    End Sub

    <Fact>
    Public Sub EachOfTheFourCopiesPrintsTheCorrection()
        NewCompanyWithFiledW2s()
        FirstCorrection()
        SecondCorrection()
        For Each level As String() In {New String() {"rbl499W2", "B00000001"}, New String() {"rbl499W2Corr", "B00000002"}}
            Dim f As frm499R2cW2c = Pick(ViewPicker(), level(0), AnaSSN)
            For Each copy As KeyValuePair(Of MenuItem, String) In New Dictionary(Of MenuItem, String) From {
                    {f.SpecificW2, "rpt499R_2cW2cCopyBC"}, {f.EmpCopyW2, "rpt499R_2cW2cCopyD"}, {f.SocSecCopyW2, "rpt499R_2cW2cOriginal"}, {f.DHCopy, "rpt499R_2cW2cCopyA"}}
                Dim before As List(Of String) = PrintFiles()
                OnUi(Sub() copy.Key.PerformClick())
                Dim printed As List(Of String) = PrintFiles()
                printed.RemoveAll(Function(p) before.Contains(p))
                Dim page As String = IO.File.ReadAllText(Assert.Single(printed))
                Assert.StartsWith("Report: " & copy.Value, page)
                Assert.Contains("[tblF499R2cW2c] 1 row(s)", page)
                Assert.Contains("ControlNumberCorr=" & level(1), page)
                Assert.Contains("CompanyName=" & SampleName, page)
            Next
            OnUi(Sub() f.Menu_Deshacer.PerformClick())
            Click(f.cmdClose)
        Next
    End Sub

    ' Column a takes the original only on a flagged line, the difference is corrected minus a, line
    ' 12 adds lines 7-11; a negative amount is refused and text that is no amount becomes 0.00.
    <Fact>
    Public Sub FlagsAmountsAndTotalsFollowTheCorrectionRules()
        NewCompanyWithFiledW2s()
        Dim f As frm499R2cW2c = Pick(CreatePicker(), "rbl499W2", LuisSSN)
        Assert.Equal({"0.00", "False"}, {Text(f.Wages1), OnUi(Function() CStr(f.WagesCorr.Enabled))})
        Enter(f, "WagesFlag", True, "WagesCorr", "2500", "NameIncorrFlag", True)
        Assert.Equal({"2,000.00", "2,500.00", "500.00", "2,600.00", "500.00", "LUIS  ORTIZ"},
                     {Text(f.Wages1), Text(f.WagesCorr), Text(f.WagesDiff), Text(f.TotalWagesCorr), Text(f.TotalWagesDiff), Text(f.CompleteName1)})
        Enter(f, "WagesCorr", "-5")
        Assert.Equal("Favor de entrar una cantidad numérica no-negativa en este campo. Si desea vaciar este campo favor de entrar 0", OnUi(Function() f.CEGError.GetError(f.WagesCorr)))
        Enter(f, "WagesCorr", "diez")
        Assert.Equal({"0.00", "-2,000.00"}, {Text(f.WagesCorr), Text(f.WagesDiff)})
        Enter(f, "WagesFlag", False)
        Assert.Equal({"0.00", "0.00", "0.00", "0.00", "False"}, {Text(f.Wages1), Text(f.WagesCorr), Text(f.WagesDiff), Text(f.TotalWagesCorr), OnUi(Function() CStr(f.WagesCorr.Enabled))})
    End Sub

    ' Cancel asks first; No to the save question and Cancel save nothing and use no control number.
    <Fact>
    Public Sub CancelOrNoSavesNothing()
        NewCompanyWithFiledW2s()
        Dim f As frm499R2cW2c = Pick(CreatePicker(), "rbl499W2", AnaSSN)
        Answer(MsgBoxResult.Cancel)
        Click(f.cmdCancel)
        Assert.False(f.IsDisposed)
        Save(f, MsgBoxResult.No)
        Assert.False(f.IsDisposed)
        Answer(MsgBoxResult.Ok)
        Click(f.cmdCancel)
        Assert.True(f.IsDisposed)
        Assert.Empty(Stored("tblF499R2cW2c1"))
        Assert.Equal(0, CInt(Stored("tblControlNumbers", "ControlFormID=99")(0)("ControlMax")))
    End Sub

    ' The closing-date link opens the calendar and its date is saved; the zip code takes digits only,
    ' the municipality no digits; File > Close leaves for the main menu.
    <Fact>
    Public Sub ClosingDateKeyChecksAndCloseMenuWork()
        NewCompanyWithFiledW2s()
        Dim f As frm499R2cW2c = Pick(CreatePicker(), "rbl499W2", AnaSSN)
        Dim rejected = Function(box As TextBox, key As Char) OnUi(Function()
                                                                      Dim e As New KeyPressEventArgs(key)
                                                                      Raise(box, "OnKeyPress", e)
                                                                      Return e.Handled
                                                                  End Function)
        Assert.Equal({True, False, True, False}, {rejected(f.ZipCodeCorr, "a"c), rejected(f.ZipCodeCorr, "7"c), rejected(f.CityCorr, "7"c), rejected(f.CityCorr, "a"c)})
        WhenShown(Of frmCalendar)(Sub(c)
                                      c.Calendar.SetDate(#6/30/2004#)
                                      c.cmdOK.PerformClick()
                                  End Sub)
        OnUi(Sub() Raise(f.lkbDate, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.lkbDate.Links(0))))
        Assert.Equal("6/30/2004", Text(f.OperationCloseDateCorrTMP))
        Save(f)
        Assert.Equal(#6/30/2004#, Assert.Single(Stored("tblF499R2cW2c1"))("OperationCloseDateCorr"))
        f = Pick(ViewPicker(), "rbl499W2", AnaSSN)
        OnUi(Sub() f.Menu_Cerrar.PerformClick())
        Assert.True(f.IsDisposed)
        Assert.NotEmpty(OpenForms(Of frmMainMenu)())
    End Sub

End Class
