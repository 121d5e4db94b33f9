Imports System.Reflection

' Sign-in, the company file and the main menu: a new file through the forms, opening it
' again after a restart, wrong PINs, the one edit of the company information, the data folder.
Public Class SignInTests

    ' Each test starts with no screens open, the service's store as shipped and a new data folder.
    Public Sub New()
        ' Screens close first so that no screen from an earlier test stays open.
        CloseScreens()
        OnUi(Sub()
                 IO.File.Delete(WSGARTEREX.WSGARTEREX.StorePath)
                 AppInfo.Language = SpaLang
                 ' A new folder means the File.Exists checks see only this test's company file.
                 AppInfo.DataPath = NewDataFolder()
             End Sub)
        Answer()
    End Sub

    ' What Main does when the program starts: the configuration file is read, frmCopyRight opens.
    Private Shared Function Restart() As frmCopyRight
        ' Screens close before the restart, so only the screens the start opens are present.
        CloseScreens()
        Return OnUi(Function()
                        ' A fresh UserInfoDLL throws away the settings held in memory. After
                        ' GetDLLInfo, only what was written to the configuration file is left,
                        ' which the restart tests depend on.
                        AppInfo = New UserInfoDLL
                        GetDLLInfo()
                        Dim Landing As New frmCopyRight
                        OpenForm(Landing)
                        Return Landing
                    End Function)
    End Function

    ' Closes the open screens, and the menus that their closing opens.
    Private Shared Sub CloseScreens()
        ' A screen's closing can open a menu, and the next pass closes that menu. MdiChildren is
        ' read again on each pass.
        For Pass As Integer = 1 To 3
            OnUi(Sub()
                     For Each f As Form In frmMain.MdiChildren
                         f.Close()
                     Next
                 End Sub)
        Next
    End Sub

    ' The next login dialog of type T gets this EIN and PIN, then OK; when refused, Cancel. The
    ' clicks run after the timer's handler, so that the timer answers the message they show.
    Private Shared Sub SignIn(Of T As Form)(ByVal SSN As String, ByVal PIN As String)
        ' The controls are found by name, so one helper serves both frmLogin_New and
        ' frmLogin_Open.
        WhenShown(Of T)(Sub(f) f.BeginInvoke(New MethodInvoker(
                            Sub()
                                CType(f.Controls("txtSSN"), TextBox).Text = SSN
                                CType(f.Controls("txtPIN"), TextBox).Text = PIN
                                CType(f.Controls("cmdOK"), Button).PerformClick()
                                ' If the dialog is still visible after OK, the sign-in was
                                ' refused, and Cancel closes the dialog.
                                If f.Visible Then CType(f.Controls("cmdCancel"), Button).PerformClick()
                            End Sub)))
    End Sub

    Private Shared Function OnlyOne(Of T As Form)() As T
        ' This fails unless exactly one screen of type T is open.
        Return Assert.Single(OpenForms(Of T)())
    End Function

    Private Shared Function Value(ByVal Field As String, ByVal Table As String) As Object
        ' tblEntityInfo is read at EntityID=1, and any other table at its ControlFormID=98 row.
        Return OnUi(Function() LookUpValue(Field, Table, IIf(Table = "tblEntityInfo", "EntityID=1", "ControlFormID=98")))
    End Function

    <Fact>
    Public Sub NewFileIsCreatedWithItsRangesAndOpensTheMenu()
        ' The sign-in answer is armed before cmdNew shows the login dialog.
        SignIn(Of frmLogin_New)(SampleEIN, SamplePIN)
        Click(Restart().cmdNew)
        Dim Info As frmEntityInfoNew = OnlyOne(Of frmEntityInfoNew)()
        OnUi(Sub()
                 Info.CompanyAddress1.Text = "CALLE SOL 200"
                 Info.CompanyCity.Text = "PONCE"
                 Info.CompanyState.Text = "PR"
                 Info.CompanyZipCode.Text = "00731"
                 Info.CompanyPhoneTMP.Text = "7875550000"
                 Info.ContactPhoneTMP.Text = "7875551111"
                 Info.EmployerCodeTMP.SelectedIndex = 2
                 Info.PreparerCodeTMP.SelectedIndex = 1
             End Sub)
        Click(Info.cmdContinue)
        ' The first Continue is refused because ContactPerson is empty, and the box is marked.
        Assert.NotEqual("", OnUi(Function() Info.CEGError.GetError(Info.ContactPerson)))
        OnUi(Sub() Info.ContactPerson.Text = "ANA LOPEZ")
        Click(Info.cmdContinue)
        Dim Confirm As frmEntityInfoConfirm = OnlyOne(Of frmEntityInfoConfirm)()
        OnUi(Sub() Confirm.optBoth.Checked = True)
        Click(Confirm.cmdCreate)

        ' The company file is named by the EIN plus FileExtension, inside DataPath.
        Assert.True(IO.File.Exists(AppInfo.DataPath & "\" & SampleEIN & FileExtension))
        Assert.Single(OpenForms(Of frmMainMenu)())
        Assert.Equal(SampleName, Value("CompanyName", "tblEntityInfo"))
        Assert.Equal("ANA LOPEZ", Value("ContactPerson", "tblEntityInfo"))
        Dim Ranges As DataTable = OnUi(Function() PopulateDataset(Nothing, "SELECT * FROM tblControlNumbers ORDER BY ControlFormID").Tables(0))
        Dim IDs As New List(Of Integer)
        For Each Range As DataRow In Ranges.Rows
            IDs.Add(Range("ControlFormID"))
            Assert.True(CInt(Range("ControlTo")) > CInt(Range("ControlFrom")))
        Next
        ' The ORDER BY gives IDs 3, 5, 98, 99, and the loop checked each range's To is above its
        ' From.
        Assert.Equal(New Integer() {3, 5, 98, 99}, IDs.ToArray())
        ' Rows(2) is ID 98, whose prefix "A" is the one W-2PR control numbers start with.
        Assert.Equal("A", Ranges.Rows(2)("ControlPrefix"))
        Assert.NotEqual(Ranges.Rows(0)("ControlFrom"), Ranges.Rows(2)("ControlFrom"))
        Assert.Equal(FilingType.W2_NEC, CType(AppInfo.FormType, FilingType))
    End Sub

    <Fact>
    Public Sub ConfirmRefusesNoChoiceAndFormsTheServiceAlreadyCreated()
        OnUi(Sub()
                 ' MarkFilesCreated records that W-2 files were already created for this EIN and
                 ' PIN, so the confirm screen refuses optBoth.
                 MarkFilesCreated(SampleEIN, SamplePIN, FilingType.W2, "ANA LOPEZ", "7875551111")
                 ' NewCompanyDS is built here with only the EIN and PIN, so the confirm screen can
                 ' open without frmEntityInfoNew.
                 NewCompanyDS = Create_tblEntityInfoDS()
                 NewCompanyDS.Tables(0).Rows.Add(NewCompanyDS.Tables(0).NewRow())
                 NewCompanyDS.Tables(0).Rows(0)("CompanyIDNumber") = SampleEIN
                 NewCompanyDS.Tables(0).Rows(0)("EmployerPIN") = SamplePIN
             End Sub)
        Dim Confirm As frmEntityInfoConfirm = OnUi(Function()
                                                       Dim f As New frmEntityInfoConfirm
                                                       OpenForm(f)
                                                       Return f
                                                   End Function)
        ' The first click has no option chosen and gives "seleccionar el formulario". The second,
        ' with optBoth, gives "ya fueron creados".
        Click(Confirm.cmdCreate)
        OnUi(Sub() Confirm.optBoth.Checked = True)
        Click(Confirm.cmdCreate)

        Assert.Contains("seleccionar el formulario", Messages(0))
        Assert.Contains("ya fueron creados", Messages(1))
        Assert.False(IO.File.Exists(AppInfo.DataPath & "\" & SampleEIN & FileExtension))
        Assert.Empty(OpenForms(Of frmMainMenu)())
    End Sub

    <Fact>
    Public Sub FileIsOpenedAgainAfterARestart()
        Dim Path As String = OnUi(Function()
                                      Dim p As String = NewCompanyFile()
                                      ' WriteDLLInfo saves the settings that Restart reads back.
                                      ' Conn is cleared so the open path makes its own connection.
                                      WriteDLLInfo()
                                      Conn = Nothing
                                      Return p
                                  End Function)
        Dim Prefilled As String = Nothing
        Dim Dialog As Form = Nothing
        ' The dialog's txtSSN is recorded before the PIN is typed, to show the EIN was filled in
        ' already.
        WhenShown(Of frmLogin_Open)(Sub(f)
                                        Dialog = f
                                        Prefilled = f.txtSSN.Text
                                        f.txtPIN.Text = SamplePIN
                                        f.cmdOK.PerformClick()
                                    End Sub)
        Click(Restart().cmdOpen)
        Click(OnlyOne(Of frmCopyProtection_Open)().cmdOK)

        Assert.Equal(SampleEIN, Prefilled)
        Assert.True(OnUi(Function() Dialog.IsDisposed))
        Assert.Single(OpenForms(Of frmMainMenu)())
        ' LastOpen joined with DataPath resolves to the file NewCompanyFile created.
        Assert.Equal(IO.Path.GetFullPath(Path), IO.Path.GetFullPath(AppInfo.DataPath & "\" & AppInfo.LastOpen & FileExtension))
        Assert.Equal(SampleEIN, Value("CompanyIDNumber", "tblEntityInfo"))
    End Sub

    <Fact>
    Public Sub WrongPinOrAnotherEmployersFileIsRefused()
        Assert.False(OnUi(Function()
                              ' PIN "000000" is refused for a new file. With the two refusals
                              ' below, three "no es válido" messages follow.
                              SignIn(Of frmLogin_New)(SampleEIN, "000000")
                              Return AuthenticateFileNew()
                          End Function))
        OnUi(Sub() NewCompanyFile())
        Assert.False(OnUi(Function()
                              ' The EIN matches the file but the PIN does not.
                              SignIn(Of frmLogin_Open)(SampleEIN, "000000")
                              Return AuthenticateFileOpen(False)
                          End Function))
        Assert.False(OnUi(Function()
                              ' This EIN and PIN belong to another employer, not the open file.
                              SignIn(Of frmLogin_Open)("660000002", "731046")
                              Return AuthenticateFileOpen(False)
                          End Function))
        Assert.Equal(3, Messages.FindAll(Function(m) m.Contains("no es válido")).Count)
    End Sub

    <Fact>
    Public Sub CompanyInformationIsEditedOnceOnly()
        OnUi(Sub()
                 NewCompanyFile()
                 Dim Menu As New frmMainMenu
                 OpenForm(Menu)
                 Menu.MenuEntityInfo.PerformClick()
             End Sub)
        Click(OnlyOne(Of frmEntitiyInfoEdit)().cmdEdit)
        Dim Info As frmEntityInfoNew = OnlyOne(Of frmEntityInfoNew)()
        ' Opening through cmdEdit sets EditInfoFlag, so Continue saves the edit instead of
        ' creating a file.
        Assert.True(Info.EditInfoFlag)
        OnUi(Sub()
                 Info.CompanyCity.Text = "MAYAGUEZ"
                 ' ValidateChildren runs the boxes' Validating handlers for the new city before
                 ' Continue.
                 Info.ValidateChildren()
             End Sub)
        Click(Info.cmdContinue)
        Assert.Equal("MAYAGUEZ", Value("CompanyCity", "tblEntityInfo"))
        Assert.Empty(OpenForms(Of frmEntityInfoNew)())

        OnUi(Sub() OnlyOne(Of frmMainMenu)().MenuEntityInfo.PerformClick())
        Answer()
        Click(OnlyOne(Of frmEntitiyInfoEdit)().cmdEdit)
        ' A second edit is refused with "ya fue editada", and no information screen opens.
        Assert.Contains("ya fue editada", Assert.Single(Messages))
        Assert.Empty(OpenForms(Of frmEntityInfoNew)())
    End Sub

    <Fact>
    Public Sub DataFolderIsChangedAndKeptAfterARestart()
        Dim Folder As String = NewDataFolder()
        OnUi(Sub()
                 Dim Menu As New frmMainMenu
                 OpenForm(Menu)
                 Menu.MenuSetPath.PerformClick()
             End Sub)
        ' The picker is armed after frmSetPath opens and before cmdSearch shows it.
        WhenShown(Of Form)(Sub(d)
                               CType(d.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), FolderBrowserDialog).SelectedPath = Folder
                               d.DialogResult = DialogResult.OK
                           End Sub)
        Dim SetPath As frmSetPath = OnlyOne(Of frmSetPath)()
        Click(SetPath.cmdSearch)
        Assert.Equal(Folder, OnUi(Function() SetPath.Path.Text))

        ' After the restart, DataPath still equals Folder, so the change reached the configuration
        ' file.
        Restart()
        Assert.Equal(Folder, AppInfo.DataPath)
    End Sub

End Class
