Imports System.Reflection

' Electronic filing: the 480.6 disk files and Internet send, the W-2PR file, and the
' fixed-width field rules these files rest on.
Public Class FilingTests

    ' A company file with payees in 480.6A, B and C and W-2PR records.
    Public Sub New()
        ' Language is set to SpaLang before any screen opens, so the tests can match Spanish
        ' message text such as "al menos un Formulario" and "cancelada".
        OnUi(Sub()
                 NewCompanyFile()
                 AppInfo.Language = SpaLang
                 AddPayee("A", "581000001", "Ana Ruiz", 100D, 10D)
                 ' The comma and accents are there to test name cleaning: the disk test expects
                 ' this payee's name in the file as "PENA  JOSE".
                 AddPayee("B", "582000002", "Peña, José", 1234.56D, 123.45D)
                 ' Sorted by PayeeSocialSecurity, 581000009 comes before 582000002. So this payee
                 ' is record 0 of F4806B.txt and Peña is record 1.
                 AddPayee("B", "581000009", "Luis Vega", 50D, 0D)
                 ' The 480.6C payee number has 12 digits, not 9. The C schema gives
                 ' PayeeSocialSecurity width 12, which moves the later fields 3 places right: paid
                 ' starts at 157 instead of 154.
                 AddPayee("C", "123456789012", "Carlos Ortiz", 200D, 20D)
                 ' The one W-2PR row has EFiled False, so it is written to W2PR.txt. Its wages of
                 ' 25000 come out as "00002500000".
                 AddRow("tblF499R2W2", "EntityID", 1, "FirstName", "Luis", "Surname", "Rivera", "SocialSecurityNo", "583000003", "Address1", "CALLE 2", "City", "PONCE", "State", "PR", "ZipCode", "00716", "CivilStatus", 1, "Wages", 25000D, "EFiled", False, "TaxWithAnswer", False, "SocSecTaxWithAnswer", False)
             End Sub)
    End Sub

    Private Shared Sub AddPayee(ByVal Form As String, ByVal SSN As String, ByVal Name As String, ByVal Paid As Decimal, ByVal Withheld As Decimal)
        AddRow("tblF4806" & Form, "EntityID", 1, "TypeOfWithholding", 1, "PayeeSocialSecurity", SSN, "PayeeName", Name, "PayeeAddress1", "CALLE 1", "PayeeCity", "SAN JUAN", "PayeeState", "PR", "PayeeZipCode", "00901", "F4806Paid01", Paid, "F4806With01", Withheld, "EFiled", False)
    End Sub

    ''' <summary>
    ''' NamesValues must alternate column name and value. An odd count would read past the end at I
    ''' + 1.
    ''' </summary>
    Private Shared Sub AddRow(ByVal Table As String, ByVal ParamArray NamesValues() As Object)
        ' Loading the whole table gives the DataTable its columns, so NewRow has every named
        ' field.
        Dim DS As DataSet = PopulateDataset(Nothing, "SELECT * FROM " & Table)
        Dim Row As DataRow = DS.Tables(0).NewRow
        For I As Integer = 0 To NamesValues.Length - 1 Step 2
            Row(NamesValues(I)) = NamesValues(I + 1)
        Next
        DS.Tables(0).Rows.Add(Row)
        UpdateDataset(DS, DS.Tables(0).TableName)
    End Sub

    Private Shared Function Query(ByVal SQL As String) As DataTable
        ' Only the first table of the result is returned.
        Return OnUi(Function() PopulateDataset(Nothing, SQL).Tables(0))
    End Function

    ' The screen that chooses the forms, open with the given boxes ticked.
    Private Shared Function EFMethod(ByVal A As Boolean, ByVal B As Boolean, ByVal C As Boolean) As frmSelectEFMethod_480
        ' The ticks are set after OpenForm, so they are the state cmdFloppy and cmdInternet read
        ' when clicked.
        Return OnUi(Function()
                        Dim f As New frmSelectEFMethod_480
                        OpenForm(f)
                        f.ChkA.Checked = A
                        f.ChkB.Checked = B
                        f.ChkC.Checked = C
                        Return f
                    End Function)
    End Function

    ' Answers the next folder picker with a new folder.
    Private Shared Function PickFolder() As String
        ' Each call arms one answer. The disk test calls this three times and expects the folders
        ' in A, B, C order.
        Dim Folder As String = NewDataFolder()
        WhenShown(Of Form)(Sub(d)
                               ' The shown dialog's non-public "owner" field is read by reflection
                               ' and cast to FolderBrowserDialog. SelectedPath is set on it before
                               ' the dialog closes with OK.
                               CType(d.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), FolderBrowserDialog).SelectedPath = Folder
                               d.DialogResult = DialogResult.OK
                           End Sub)
        Return Folder
    End Function

    <Fact>
    Public Sub NoFormTickedShowsTheMessage()
        Answer()
        Dim f As frmSelectEFMethod_480 = EFMethod(False, False, False)
        Click(f.cmdFloppy)
        Click(f.cmdInternet)
        ' Both buttons refuse when no box is ticked, so the message appears twice, once for each
        ' button.
        Assert.Equal(2, Messages.FindAll(Function(m) m.Contains("al menos un Formulario")).Count)
    End Sub

    <Fact>
    Public Sub DiskWritesOneFixedWidthRecordPerPayeeBesideItsSchema()
        Answer()
        Dim f As frmSelectEFMethod_480 = EFMethod(True, True, True)
        ' Three pickers are armed before the click, one for each ticked form.
        Dim FolderA As String = PickFolder(), FolderB As String = PickFolder(), FolderC As String = PickFolder()
        Click(f.cmdFloppy)

        Dim B() As String = IO.File.ReadAllLines(IO.Path.Combine(FolderB, "F4806B.txt"))
        Dim Numbers As DataTable = Query("SELECT ControlNumber FROM tblF4806B ORDER BY PayeeSocialSecurity")
        Assert.Equal(2, B.Length)
        ' The first 10 characters are the type of withholding "1" followed by the 9-digit SSN. The
        ' lowest SSN, 581000009, comes first.
        Assert.Equal("1581000009", B(0).Substring(0, 10))
        ' The name field starts at 10 and is 30 wide.
        Assert.Equal("PENA  JOSE".PadRight(30), B(1).Substring(10, 30))
        ' 1234.56 is written as 12 digits with no decimal point: 123456 padded with zeros gives
        ' "000000123456".
        Assert.Equal("000000123456", B(1).Substring(154, 12))
        ' Withheld 123.45 gives "000000012345" at 274.
        Assert.Equal("000000012345", B(1).Substring(274, 12))
        ' Numbers is ordered by SSN like the file, so row 1 is Peña's. The filing gave it a
        ' control number, which fills the last 9 characters from 394.
        Assert.NotEqual("", Numbers.Rows(1)(0))
        Assert.Equal(Numbers.Rows(1)(0).ToString.PadRight(9), B(1).Substring(394))
        Assert.Contains("[F4806B.txt]", IO.File.ReadAllText(IO.Path.Combine(FolderB, "schema.ini")))

        Dim A() As String = IO.File.ReadAllLines(IO.Path.Combine(FolderA, "F4806A.txt"))
        Assert.Equal(1, A.Length)
        Assert.Equal("000000010000", A(0).Substring(154, 12))
        ' The 480.6A record ends in nine blanks where the B record carries its control number.
        Assert.Equal(Space(9), A(0).Substring(394))

        Dim C() As String = IO.File.ReadAllLines(IO.Path.Combine(FolderC, "F4806C.txt"))
        ' In the C file the 12-digit payee number starts right after the one-character type.
        Assert.Equal("123456789012", C(0).Substring(1, 12))
        Assert.Equal("000000020000", C(0).Substring(157, 12))
        Assert.Contains("Col2=PayeeSocialSecurity Char Width 12", IO.File.ReadAllText(IO.Path.Combine(FolderC, "schema.ini")))

        ' After the disk filing, no 480.6B row is left with EFiled False.
        Assert.Equal(0, Query("SELECT F4806ID FROM tblF4806B WHERE EFiled=False").Rows.Count)
    End Sub

    <Fact>
    Public Sub CancelledFolderPickFilesNothing()
        Answer()
        ' Every dialog is answered with Cancel, so the folder picker is cancelled.
        WhenShown(Of Form)(Sub(d) d.DialogResult = DialogResult.Cancel)
        Click(EFMethod(False, True, False).cmdFloppy)
        Assert.Contains(Messages, Function(m) m.Contains("cancelada"))
        ' Both 480.6B rows stay unfiled and without a control number after the cancel.
        Assert.Equal(2, Query("SELECT F4806ID FROM tblF4806B WHERE EFiled=False AND (ControlNumber Is Null OR ControlNumber='')").Rows.Count)
    End Sub

    <Fact>
    Public Sub InternetSendOf4806BIsConfirmedKeptAndListedForAmendment()
        Answer()
        ' The count is taken first because the send ends with one more main menu open.
        Dim Menus As Integer = OpenForms(Of frmMainMenu)().Count
        Click(EFMethod(False, True, False).cmdInternet)

        Dim Kept As DataTable = Query(qryInternetEFConfirmation("4806B"))
        Assert.Equal(1, Kept.Rows.Count)
        ' The message carries the kept ConfirmationID and the ConfirmationDate in MM/dd/yyyy form.
        Assert.Contains(Messages, Function(m) m.Contains("Número de confirmación: " & Kept.Rows(0)("ConfirmationID")) AndAlso m.Contains(Format(CDate(Kept.Rows(0)("ConfirmationDate")), "MM/dd/yyyy")))
        ' The two 480.6B payees are listed for amendment.
        Assert.Equal(2, Query(qryF4806_ComboBox("B"c)).Rows.Count)
        Assert.Equal(Menus + 1, OpenForms(Of frmMainMenu)().Count)
    End Sub

    <Fact>
    Public Sub InternetSendOf4806AGivesTheServiceTheExactTotal()
        Answer()
        ' The boxes of lines 2-10 are 0.00 as the screen saves them, so the total is no Null.
        OnUi(Sub()
                 AddPayee("A", "581000002", "Rosa Diaz", 4750D, 0D)
                 AddPayee("A", "581000003", "Juan Perez", 250D, 0D)
                 AddPayee("A", "581000004", "Eva Soto", 1234.56D, 0D)
                 ' Enumerable.Range(2, 9) gives 2 to 10, which sets F4806Paid02 through
                 ' F4806Paid10 to 0.
                 ExecuteSQLStatement("UPDATE tblF4806A SET " & String.Join(", ", Enumerable.Range(2, 9).Select(Function(I) "F4806Paid" & I.ToString("00") & "=0")))
             End Sub)
        Click(EFMethod(True, False, False).cmdInternet)
        Dim Store As New DataSet
        Store.ReadXml(WSGARTEREX.WSGARTEREX.StorePath)
        ' The last row of Filings holds the Master of the send just made.
        Dim Master As String = Store.Tables("Filings").Rows(Store.Tables("Filings").Rows.Count - 1)("Master")
        ' 100 + 4750 + 250 + 1234.56 = 6334.56, written with two decimals.
        Assert.Contains("<TotalAmountPaid>6334.56</TotalAmountPaid>", Master)
    End Sub

    <Fact>
    Public Sub W2FileIsWrittenWithControlNumbersFromTheMenu()
        Answer()
        ' The picker is armed before the menu click that asks for the folder.
        Dim Folder As String = PickFolder()
        OnUi(Sub()
                 Dim Menu As New frmMainMenu
                 OpenForm(Menu)
                 Menu.MenuW2EF.PerformClick()
             End Sub)

        Dim W2() As String = IO.File.ReadAllLines(IO.Path.Combine(Folder, "W2PR.txt"))
        Dim Number As String = Query("SELECT ControlNumber FROM tblF499R2W2").Rows(0)(0)
        Assert.Equal(1, W2.Length)
        ' The first 59 characters are the first name (30 wide), the surname (20 wide) and the
        ' 9-digit SSN.
        Assert.Equal("LUIS".PadRight(30) & "RIVERA".PadRight(20) & "583000003", W2(0).Substring(0, 59))
        ' 25000.00 with no decimal point in 11 digits starts at 157.
        Assert.Equal("00002500000", W2(0).Substring(157, 11))
        ' The prefix "A" is the ControlPrefix of range 98 that a new file is given.
        Assert.StartsWith("A", Number)
        ' The control number is padded to 9 and is the last field, from 322.
        Assert.Equal(Number.PadRight(9), W2(0).Substring(322))
        Assert.Equal(0, Query("SELECT F499R2W2ID FROM tblF499R2W2 WHERE EFiled=False").Rows.Count)
    End Sub

    <Fact>
    Public Sub FixedWidthFieldsArePaddedCutAndCleaned()
        OnUi(Sub()
                 ' "Peña, José" comes out as "PENA  JOSE" plus two blanks to fill width 12.
                 Assert.Equal("PENA  JOSE  ", CleanString(FillBlanks("Peña, José", 12)))
                 ' Text longer than the width is cut to it.
                 Assert.Equal("CALLE", FillBlanks("Calle Luna", 5))
                 ' DBNull gives blanks of the full width.
                 Assert.Equal("   ", FillBlanks(DBNull.Value, 3))
                 Assert.Equal("000000123450", FillCurrency(1234.5D, 12))
                 ' The minus sign takes the first place, leaving 10 digits: -12.5 gives
                 ' "-0000001250".
                 Assert.Equal("-0000001250", FillCurrency(-12.5D, 11))
                 Assert.Equal("00000000000", FillCurrency(0D, 11))
             End Sub)
    End Sub

End Class
