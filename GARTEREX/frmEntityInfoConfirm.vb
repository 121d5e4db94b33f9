'Last step of a new company file: the forms the employer will file are chosen, the service records
'them and hands out the control-number ranges, and the company file is created with the company row.
Public Class frmEntityInfoConfirm

    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click
        Dim ErrorString As String = ""
        Dim intForm As Integer
        Dim I As Integer

        If Not New ValidateInfo.EntityInfoConfirm().ValidChoosedForm(optW2.Checked, opt480.Checked, optBoth.Checked, ErrorString) Then Exit Sub
        If optW2.Checked Then
            intForm = FilingType.W2
        ElseIf opt480.Checked Then
            intForm = FilingType.NEC
        Else
            intForm = FilingType.W2_NEC
        End If

        Dim Company As DataRow = NewCompanyDS.Tables(0).Rows(0)
        Dim SSN As String = Company("CompanyIDNumber")
        Dim PIN As String = Company("EmployerPIN")
        If CheckFormsCreated(SSN, PIN, intForm) Then
            MsgBox(GetTextLanguage("These forms were already created for this employer.", "Estos formularios ya fueron creados para este patrono."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If

        cHourglass(True)
        CreateCompanyDatabase(AppInfo.DataPath & "\" & SSN & FileExtension)

        ' The company row is the file's EntityID 1; the SELECT is the last one run, so
        ' UpdateDataset inserts into tblEntityInfo.
        Company("EntityID") = 1
        PopulateDataset(Create_tblEntityInfoDS(), GenerateSQLStatement("tblEntityInfo"))
        UpdateDataset(NewCompanyDS, "tblEntityInfo")

        Dim Ranges() As UserControlNumbers = MarkFilesCreated(SSN, PIN, intForm, Company("ContactPerson"), Company("ContactPhone"))
        Dim DSControlNumbers As DataSet = PopulateDataset(Create_tblControlNumbersDS(), GenerateSQLStatement("tblControlNumbers"))
        ' The last element of the ranges is left empty by MarkFilesCreated.
        For I = 0 To UBound(Ranges) - 1
            Dim Range As DataRow = DSControlNumbers.Tables(0).NewRow
            Range("ControlFormID") = Ranges(I).ControlFormID
            If Ranges(I).ControlPrefix <> Nothing Then Range("ControlPrefix") = Ranges(I).ControlPrefix
            Range("ControlFrom") = Ranges(I).ControlFrom
            Range("ControlTo") = Ranges(I).ControlTo
            DSControlNumbers.Tables(0).Rows.Add(Range)
        Next
        UpdateDataset(DSControlNumbers, "tblControlNumbers")

        AppInfo.LastOpen = SSN
        AppInfo.FormType = intForm
        WriteDLLInfo()
        cHourglass(False)

        OpenForm(New frmMainMenu)
        Me.Close()
    End Sub

    'Back to the company details, which NewCompanyDS still holds.
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        OpenForm(New frmEntityInfoNew)
        Me.Close()
    End Sub

    Private Sub frmEntityInfoConfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer text is Spanish, so only English needs replacing here.
        If AppInfo.Language = EngLang Then
            Me.Text = "FORMS TO CREATE"
            lblTitle.Text = "Select the forms you will prepare:"
            optW2.Text = "Withholding Statements (499R-2/W-2PR)"
            opt480.Text = "Informative Returns (480.6A, 480.6B, 480.6C)"
            optBoth.Text = "Both"
            cmdCancel.Text = "<< Back"
            cmdCreate.Text = "Create File"
        End If
    End Sub

End Class
