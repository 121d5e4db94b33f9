' Form 499R-2/W-2PR entry (frm499R2W2), its specific print (frmW2SelectPrint) and the 499R-3
' reconciliation (frm499R3 with frmCalendar), driven through the screens on a new company file.
Public Class W2Tests
    Implements IDisposable

    ''' <summary>
    ''' The W-2 screen of the current test; OpenW2 and OpenR3 replace it, and helpers reach it
    ''' through OnUi because the form lives on the UI thread.
    ''' </summary>
    Private W2 As frm499R2W2

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own company file, and Answer()
    ''' drops messages, answers and handlers left by an earlier test.
    ''' </summary>
    Public Sub New()
        OnUi(Sub() NewCompanyFile())
        Answer()
    End Sub

    ''' <summary>
    ''' Runs after each test, so screens from one test never turn up in the next test's OpenForms or
    ''' Find calls.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeScreens()
    End Sub

    ' Opens the W-2 screen as the main menu does; on an empty file it starts on a new record.
    Private Sub OpenW2()
        ' The form is created and opened on the UI thread; only its reference comes back to the
        ' test thread.
        W2 = OnUi(Function()
                      Dim f As New frm499R2W2
                      OpenForm(f)
                      Return f
                  End Function)
    End Sub

    ' Types an employee into the screen, leaves the boxes as the user would, and saves it (Yes).
    Private Sub Enter(ByVal first As String, ByVal surname As String, ByVal ssn As String, ByVal wages As String, Optional ByVal tax As String = "100")
        ' A hidden cmdSave means a stored record is shown, so Archivo_Aniadir starts a new one
        ' first and a second call adds instead of overwriting.
        OnUi(Sub()
                 If Not W2.cmdSave.Visible Then W2.Archivo_Aniadir.PerformClick()
                 W2.FirstName.Text = first : W2.Surname.Text = surname
                 W2.Address1.Text = "CALLE SOL 12" : W2.City.Text = "SAN JUAN" : W2.State.Text = "PR" : W2.ZipCode.Text = "00901"
                 ' The SSN is split 3-2-rest, so 581000001 fills 581, 00 and 0001; fewer than five
                 ' digits would make Substring throw.
                 W2.SocCont1.Text = ssn.Substring(0, 3) : W2.SocCont2.Text = ssn.Substring(3, 2) : W2.SocCont3.Text = ssn.Substring(5)
                 ' A civil status is set because, as OtherCivilStatusShowsNoChoice shows, a record
                 ' with neither button gets an error on CivilStatusBox.
                 W2.rb1.Checked = True
                 W2.Wages.Text = wages : W2.TaxWithheld.Text = tax
                 ' ValidateChildren raises Validating on the boxes as leaving them would, so the
                 ' screen's checks and formatting run before the save.
                 W2.ValidateChildren()
                 W2.cmdSave.PerformClick()
             End Sub)
    End Sub

    ''' <summary>
    ''' Surname, record label and total wages joined by |, e.g. RIVERA|499R-2/W-2PR # 1|30,000.00
    ''' for the navigation test's first record.
    ''' </summary>
    Private Function Shown() As String
        Return OnUi(Function() W2.Surname.Text & "|" & W2.lblRecordNumber.Text & "|" & W2.TotalWages.Text)
    End Function

    ''' <summary>
    ''' Reads the company file directly, so assertions see what was written, not what the screen
    ''' still shows.
    ''' </summary>
    Private Function Stored(ByVal sql As String) As DataTable
        Return OnUi(Function() PopulateDatasetRpt(Nothing, sql).Tables(0))
    End Function

    Private Sub Choose(ByVal item As MenuItem)
        OnUi(Sub() item.PerformClick())
    End Sub

    <Fact>
    Public Sub EnteringTwoEmployeesSavesThemAfterTheSurnameMessage()
        OpenW2()
        ' An empty surname holds the save: the error provider marks Surname and the table stays
        ' empty.
        Enter("ANA", "", "581000001", "30000")
        ' The expected text comes from GetTextLanguage with both the English and the Spanish
        ' wording.
        Assert.Equal(GetTextLanguage("Please include the surnames.", "Favor de incluir los apellidos."), OnUi(Function() W2.CEGError.GetError(W2.Surname)))
        Assert.Equal(0, Stored("SELECT * FROM tblF499R2W2").Rows.Count)
        OnUi(Sub() W2.Surname.Text = "RIVERA")
        Click(W2.cmdSave)
        Enter("LUIS", "TORRES", "581000002", "20000")
        ' Ordered by SSN, so row 0 is 581000001, the RIVERA record completed after the error,
        ' whatever order the rows were written in.
        Dim rows As DataTable = Stored("SELECT * FROM tblF499R2W2 ORDER BY SocialSecurityNo")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("RIVERA", rows.Rows(0)("Surname"))
        Assert.Equal(30000D, CDec(rows.Rows(0)("Wages")))
        Assert.Equal("581000002", rows.Rows(1)("SocialSecurityNo"))
        Assert.False(OnUi(Function() W2.cmdSave.Visible))
    End Sub

    <Fact>
    Public Sub ChangingAnEmployeeIsStoredWhenMovingOn()
        OpenW2()
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        ' cmdFirst shows RIVERA; the edits below are never saved with cmdSave, only by leaving the
        ' record.
        Click(W2.cmdFirst)
        OnUi(Sub()
                 W2.Wages.Text = "31000" : W2.FirstName.Text = "ANITA"
                 ' SocCont3 0009 turns the SSN into 581000009; rb2 gives civil status 2, stored
                 ' with the spouse SSN joined as 585443321.
                 W2.SocCont3.Text = "0009" : W2.rb2.Checked = True
                 W2.SocCony1.Text = "585" : W2.SocCony2.Text = "44" : W2.SocCony3.Text = "3321"
                 W2.ValidateChildren()
             End Sub)
        Click(W2.cmdNext)
        Dim row As DataRow = Stored("SELECT * FROM tblF499R2W2 WHERE Surname='RIVERA'").Rows(0)
        Assert.Equal("31000|ANITA|581000009|2|585443321", CDec(row("Wages")).ToString("0") & "|" & row("FirstName") & "|" & row("SocialSecurityNo") & "|" & row("CivilStatus") & "|" & row("SpouseSocSecNo"))
        row = Stored("SELECT Wages, SocialSecurityNo FROM tblF499R2W2 WHERE Surname='TORRES'").Rows(0)
        Assert.Equal("20000|581000002", CDec(row(0)).ToString("0") & "|" & row(1))
    End Sub

    <Fact>
    Public Sub UndoBringsBackTheStoredValue()
        OpenW2()
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        ' cmdLast shows TORRES with 20000 stored; the 50000 is only typed and validated, not
        ' saved.
        Click(W2.cmdLast)
        OnUi(Sub()
                 W2.Wages.Text = "50000"
                 W2.ValidateChildren()
             End Sub)
        Choose(W2.Menu_Deshacer)
        ' Menu_Deshacer puts the stored 20000 back in the box, and moving to the first record
        ' afterwards does not write 50000.
        Assert.Equal(20000D, OnUi(Function() CDec(W2.Wages.Text)))
        Click(W2.cmdFirst)
        Assert.Equal(20000D, CDec(Stored("SELECT Wages FROM tblF499R2W2 WHERE Surname='TORRES'").Rows(0)(0)))
    End Sub

    ' The items that Archivo shows when opened in the main window's menu (under Mono a copy of the screen's).
    Private Function Offered() As String
        Return OnUi(Function()
                        Dim copy As MenuItem = W2.MergedMenu.MenuItems(0)
                        ' OnPopup is protected, so reflection invokes it to run the Popup handlers
                        ' that decide which items are visible before they are read.
                        GetType(MenuItem).GetMethod("OnPopup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(copy, {EventArgs.Empty})
                        Dim shown As New List(Of String)
                        For Each item As MenuItem In copy.MenuItems
                            If item.Visible Then shown.Add(item.Text.Replace("&", ""))
                        Next
                        Return String.Join("|", shown)
                    End Function)
    End Function

    <Fact>
    Public Sub ArchivoOffersAddAfterTheFirstSaveAndNoDeleteForAPendingRecord()
        OpenW2()
        ' Before anything is stored only Cerrar is offered; after a save Añadir and Eliminar
        ' appear, and Añadir's pending record hides them again.
        Assert.Equal("Cerrar", Offered())
        Enter("ANA", "RIVERA", "581000001", "30000")
        Assert.Equal("Añadir|Eliminar|Cerrar", Offered())
        Choose(W2.Archivo_Aniadir)
        Assert.Equal("Cerrar", Offered())
    End Sub

    <Fact>
    Public Sub DeletingRemovesTheEmployeeShown()
        OpenW2()
        ' TORRES is entered first yet shown last, so cmdLast follows the screen's record order,
        ' not entry order.
        Enter("LUIS", "TORRES", "581000002", "20000")
        Enter("ANA", "RIVERA", "581000001", "30000")
        Click(W2.cmdLast)
        Assert.StartsWith("TORRES|", Shown())
        ' Yes is queued for the delete question; afterwards the screen shows the remaining
        ' employee.
        Answer(MsgBoxResult.Yes)
        Choose(W2.Archivo_Eliminar)
        Dim rows As DataTable = Stored("SELECT Surname FROM tblF499R2W2")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("RIVERA", rows.Rows(0)(0))
        Assert.StartsWith("RIVERA|", Shown())
    End Sub

    <Fact>
    Public Sub NavigationAndGoToShowTheRightRecords()
        OpenW2()
        ' VEGA is entered first but numbered 3: record numbers follow the screen's order, not
        ' entry order.
        Enter("CARMEN", "VEGA", "581000003", "10000")
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        Click(W2.cmdFirst)
        Assert.Equal("RIVERA|499R-2/W-2PR # 1|30,000.00", Shown())
        Click(W2.cmdNext)
        Assert.Equal("TORRES|499R-2/W-2PR # 2|20,000.00", Shown())
        Click(W2.cmdLast)
        Assert.Equal("VEGA|499R-2/W-2PR # 3|10,000.00", Shown())
        Click(W2.cmdPrev)
        Assert.Equal("TORRES|499R-2/W-2PR # 2|20,000.00", Shown())
        ' WhenShown(Of Form) matches the next modal non-message-box form, the Saltar a dialog;
        ' every TextBox gets 1 and OK closes it.
        WhenShown(Of Form)(Sub(box)
                               For Each c As Control In box.Controls
                                   If TypeOf c Is TextBox Then c.Text = "1"
                               Next
                               box.DialogResult = DialogResult.OK
                           End Sub)
        Choose(W2.Menu_SaltarA)
        Assert.Equal("RIVERA|499R-2/W-2PR # 1|30,000.00", Shown())
        Assert.Equal("581", OnUi(Function() W2.SocCont1.Text))
    End Sub

    ' A stored civil status other than 1 or 2 shows neither button, so moving on asks for one and
    ' does not write the status of the employee shown before.
    <Fact>
    Public Sub OtherCivilStatusShowsNoChoice()
        OpenW2()
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        ' The status is changed behind the screen, which is then disposed and reopened so it reads
        ' the altered row.
        Assert.True(OnUi(Function() ExecuteSQLStatement("UPDATE tblF499R2W2 SET CivilStatus='3' WHERE Surname='TORRES'")))
        OnUi(Sub() W2.Dispose())
        OpenW2()
        Click(W2.cmdFirst)
        Click(W2.cmdNext)
        Assert.StartsWith("TORRES|", Shown())
        ' Leaving TORRES, whose record shows no civil status button set, is the step that raises
        ' the error.
        Click(W2.cmdPrev)
        Assert.Equal(GetTextLanguage("Please include the civil status.", "Favor de incluir el estado civil."), OnUi(Function() W2.CEGError.GetError(W2.CivilStatusBox)))
        Assert.Equal("3", Stored("SELECT CivilStatus FROM tblF499R2W2 WHERE Surname='TORRES'").Rows(0)(0))
    End Sub

    ' The one rendering of report printed since before was taken.
    Private Shared Function Printed(ByVal report As String, ByVal before As List(Of String)) As String
        ' Prints/ keeps files from earlier tests, so only paths missing from before count, and
        ' exactly one must be new.
        Dim found As List(Of String) = PrintFiles(report).FindAll(Function(p) Not before.Contains(p))
        Assert.Equal(1, found.Count)
        Return IO.File.ReadAllText(found(0))
    End Function

    <Fact>
    Public Sub AllW2PrintsAndTheCopiesOpenInThePreview()
        OpenW2()
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        Dim before As List(Of String) = PrintFiles("rptW_2BC")
        ' AllW2 renders rptW_2BC straight to a file; the rendering lists each table with its row
        ' count.
        Choose(W2.AllW2)
        Dim text As String = Printed("rptW_2BC", before)
        Assert.Contains("[tblF499R2W2] 2 row(s)", text)
        Assert.Contains("[tblEntityInfo] 1 row(s)", text)
        ' These copies open a visible frmReportViewer whose crvReport text holds the rendering;
        ' each is closed so Find picks the next one.
        For Each item As MenuItem In New MenuItem() {W2.CopyEmpl, W2.CopySocSec}
            Choose(item)
            Dim viewer As frmReportViewer = OpenForms(Of frmReportViewer)().Find(Function(f) f.Visible)
            text = OnUi(Function() viewer.crvReport.Text)
            Assert.Contains("Surname=RIVERA", text)
            Assert.Contains("Surname=TORRES", text)
            OnUi(Sub() viewer.Close())
        Next
    End Sub

    <Fact>
    Public Sub SpecificPrintGoesThroughTheSelectionScreen()
        OpenW2()
        Enter("ANA", "RIVERA", "581000001", "30000")
        Enter("LUIS", "TORRES", "581000002", "20000")
        Choose(W2.SpecificW2)
        Assert.False(OnUi(Function() W2.Visible))
        Dim sel As frmW2SelectPrint = OpenForms(Of frmW2SelectPrint)().Find(Function(f) f.Visible)
        Dim before As List(Of String) = PrintFiles("rptW_2A")
        ' No is queued for the first message box after Continue.
        Answer(MsgBoxResult.No)
        OnUi(Sub()
                 sel.rbCopySocSec.Checked = True
                 sel.cbxEmployeeName.SelectedIndex = 1
             End Sub)
        Click(sel.cmdContinue)
        Dim text As String = Printed("rptW_2A", before)
        Assert.Contains("[tblF499R2W2] 1 row(s)", text)
        Assert.Contains("Surname=TORRES", text)
        Assert.DoesNotContain("RIVERA", text)
        ' After printing the W-2 screen is visible again and the selection screen is closed or
        ' hidden.
        Assert.True(OnUi(Function() W2.Visible))
        Assert.True(OnUi(Function() sel.IsDisposed OrElse Not sel.Visible))
    End Sub

    ' Two employees entered on the W-2 screen, then the 499R-3 opened as the main menu does.
    Private Function OpenR3() As frm499R3
        OpenW2()
        ' Tax withheld 1500 and 800 give the 2,300.00 total the reconciliation test expects.
        Enter("ANA", "RIVERA", "581000001", "30000", "1500")
        Enter("LUIS", "TORRES", "581000002", "20000", "800")
        Return OnUi(Function()
                        W2.Dispose()
                        Dim f As New frm499R3
                        OpenForm(f)
                        Return f
                    End Function)
    End Function

    <Fact>
    Public Sub ReconciliationShowsTheEmployeesTotals()
        Dim r3 As frm499R3 = OpenR3()
        ' Worked totals: 2 forms, wages 30,000 + 20,000 = 50,000.00 in F499R301 and F499R305, tax
        ' 1,500 + 800 = 2,300.00 in F499R307.
        Assert.Equal("2|50,000.00|50,000.00|2,300.00", OnUi(Function() r3.TotalW2.Text & "|" & r3.F499R301.Text & "|" & r3.F499R305.Text & "|" & r3.F499R307.Text))
    End Sub

    <Fact>
    Public Sub ReconciliationTakesItsDateFromTheCalendarSavesAndPrintFiles()
        Dim r3 As frm499R3 = OpenR3()
        ' frmCalendar is modal, so the timer runs this handler, which sets the date and presses OK
        ' while the link click waits.
        WhenShown(Of frmCalendar)(Sub(cal)
                                      cal.Calendar.SetDate(New Date(2004, 3, 15))
                                      cal.cmdOK.PerformClick()
                                  End Sub)
        OnUi(Sub()
                 ' LinkLabel.OnLinkClicked is protected; invoking it by reflection raises
                 ' LinkClicked as a user click on the first link would.
                 GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r3.lblFirst, New Object() {New LinkLabelLinkClickedEventArgs(r3.lblFirst.Links(0))})
                 r3.BusinessAddress1.Text = "CALLE LUNA 5" : r3.BusinessMunicipality.Text = "PONCE"
                 r3.BusinessState.Text = "PR" : r3.BusinessZipCode.Text = "00731"
                 r3.ValidateChildren()
             End Sub)
        ' The date reads M/d/yyyy because TestSupport runs the UI thread in the en-US culture.
        Assert.Equal("3/15/2004", OnUi(Function() r3.OperStartingDateTMP.Text))
        ' Answer() clears Messages so Assert.Single below sees only the save confirmation.
        Answer()
        Click(r3.cmdSave)
        Assert.Equal(GetTextLanguage("Changes saved succesfully!!!", "¡Cambios guardados exitosamente!"), Assert.Single(Messages))
        Dim row As DataRow = Stored("SELECT * FROM tblF499R3").Rows(0)
        Assert.Equal(New Date(2004, 3, 15), CDate(row("OperStartingDate")))
        Assert.Equal("PONCE", row("BusinessMunicipality"))
        Dim before As List(Of String) = PrintFiles("rpt499R_3")
        Click(r3.cmdPrint)
        Dim text As String = Printed("rpt499R_3", before)
        ' The rendering lists fields as name=value, so TotalW2=2 shows the count reached the
        ' report.
        Assert.Contains("TotalW2=2", text)
        Assert.Contains("BusinessMunicipality=PONCE", text)
    End Sub

    ' Each press of Almacenar stops at the first wage rule broken, corrects that box and shows one
    ' message; the record is stored only when every rule passes.
    <Fact>
    Public Sub WageRulesCorrectTheAmountsAndHoldTheSave()
        OpenW2()
        ' Wages 0 with tax 40000: the first press stops at the wages rule with one message and no
        ' row.
        Enter("ANA", "RIVERA", "581000001", "0", "40000")
        Assert.Equal(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), Assert.Single(Messages))
        OnUi(Sub()
                 W2.Wages.Text = "30000" : W2.RetirementFund.Text = "500" : W2.ContCODAPlans.Text = "9000"
                 W2.SocSecWages.Text = "90000" : W2.SocSecTaxWithheld.Text = "6000"
                 W2.ValidateChildren()
             End Sub)
        ' Each pair is the box one press of cmdSave corrects and the text it must show afterwards,
        ' in the order the rules are checked.
        Dim steps(,) As String = {{"TaxWithheld", "0.00"}, {"TaxWithAnswer", "True"}, {"RetirementFund", "0.00"}, {"SocSecWages", "87,900.00"},
                                  {"SocSecTaxWithheld", "5,449.80"}, {"ContCODAPlans", "8,000.00"}, {"MedWagesTips", "87,900.00"}}
        For i As Integer = 0 To steps.GetUpperBound(0)
            ' Only the SocSecTaxWithheld step answers No; Answer also clears Messages, so
            ' Assert.Single counts only this press's message.
            Answer(If(steps(i, 0) = "SocSecTaxWithheld", MsgBoxResult.No, MsgBoxResult.Yes))
            Click(W2.cmdSave)
            Assert.Single(Messages)
            ' W2.Controls(name) searches only the form's direct children, so each named box sits
            ' on the form itself.
            Assert.Equal(steps(i, 1), OnUi(Function() W2.Controls(steps(i, 0)).Text))
            Assert.Equal(0, Stored("SELECT * FROM tblF499R2W2").Rows.Count)
        Next
        Click(W2.cmdSave)
        Dim row As DataRow = Stored("SELECT * FROM tblF499R2W2").Rows(0)
        ' Values are joined as Double, so 5,449.80 reads 5449.8 and 87,900.00 reads 87900;
        ' TaxWithAnswer shows as True.
        Assert.Equal("0|True|0|87900|5449.8|8000|87900", String.Join("|", New Object() {CDbl(row("TaxWithheld")), row("TaxWithAnswer"), CDbl(row("RetirementFund")), CDbl(row("SocSecWages")), CDbl(row("SocSecTaxWithheld")), CDbl(row("ContCODAPlans")), CDbl(row("MedWagesTips"))}))
    End Sub

End Class
