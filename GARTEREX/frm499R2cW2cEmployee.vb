''' <summary>
''' Lets the user pick one record, either from the original table or from the correction table, and
''' builds a single amended row from it before passing control to frm499R2cW2c. Choosing a radio
''' button runs TypeOfWith, which binds all three combo boxes to one shared table so the ID, name
''' and social security number stay on the same record. Continue creates the shared AmendedDS with
''' mode 1 or 2 and appends one row through AppendW2Record or AppendW2cRecord. It then opens
''' frm499R2cW2c with that same mode and closes this form. AmendedDS must be created before either
''' append method runs, because both add to its first table.
''' </summary>
Public Class frm499R2cW2cEmployee

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' On load, the form sets its English captions and shrinks the ID combo to zero size. The combo
    ''' stays bound, and its Text still supplies the key that the append methods query by.
    ''' </summary>
    Private Sub frm4806cEmployee_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetFormLanguage()

        cbxF499R2W2ID.Height = 0
        cbxF499R2W2ID.Width = 0

    End Sub

    ''' <summary>
    ''' Cancel and the Close menu both call this before closing the form. It opens a new main menu
    ''' instance each time.
    ''' </summary>
    Sub OpenMainForm()

        Dim MainMenuForm As New frmMainMenu()

        OpenForm(MainMenuForm)

    End Sub

    ''' <summary>
    ''' Captions are set only when the language is EngLang. For any other language the designer text
    ''' stays as it is.
    ''' </summary>
    Private Function SetFormLanguage()

        If AppInfo.Language = EngLang Then

            Me.Text = "Select Employee to Create Amended"
            lblTitle1.Text = "Select Employee to Create Amended"
            lblSocSec.Text = "Soc.Sec. No."
            lblname.Text = "Name"
            cmdCancel.Text = "Cancel"
            cmdContinue.Text = "Continue"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"

        End If

    End Function

    ''' <summary>
    ''' Loads the selected row from tblF499R2W2 by the hidden combo's ID and copies it into a new
    ''' row of AmendedDS table 0. Val takes the leading number of the text, so "123abc" gives 123
    ''' and empty text gives 0. If the query returns no rows, Rows(0) throws.
    ''' </summary>
    Public Sub AppendW2Record()

        Dim W2DS As DataSet
        Dim W2master As DataRow
        Dim W2change As DataRow

        W2DS = PopulateDataset(W2DS, GenerateSQLStatement("tblF499R2W2", "F499R2W2ID=" & Val(cbxF499R2W2ID.Text), New String() {}))

        W2master = W2DS.Tables(0).Rows(0)

        W2change = AmendedDS.Tables(0).NewRow

        ' Each Corr column starts as a copy of the original value, so the amended row begins
        ' identical to its source record.
        W2change("F499R2W2ID") = W2master("F499R2W2ID")
        W2change("SocialSecurityNoCorr") = W2master("SocialSecurityNo")
        W2change("FirstNameCorr") = W2master("FirstName")
        W2change("MiddleNameCorr") = W2master("MiddleName")
        W2change("SurnameCorr") = W2master("Surname")
        W2change("Address1Corr") = W2master("Address1")
        W2change("Address2Corr") = W2master("Address2")
        W2change("CityCorr") = W2master("City")
        W2change("StateCorr") = W2master("State")
        W2change("ZipCodeCorr") = W2master("ZipCode")
        W2change("ZipCodeExtCorr") = W2master("ZipCodeExt")
        W2change("SocialSecurityNo") = W2master("SocialSecurityNo")
        W2change("SpouseSocSecNo") = W2master("SpouseSocSecNo")
        ' The three name parts are joined with single spaces. An empty middle name therefore
        ' leaves two spaces, as in "Ana" & " " & "" & " " & "Ruiz" giving "Ana  Ruiz".
        W2change("CompleteName") = W2master("FirstName") & " " & W2master("MiddleName") & " " & W2master("Surname")
        W2change("ControlNumber") = W2master("ControlNumber")
        W2change("CostPensionAnnuity") = W2master("CostPensionAnnuity")
        W2change("Wages") = W2master("Wages")
        W2change("Commissions") = W2master("Commissions")
        W2change("Allowances") = W2master("Allowances")
        W2change("Tips") = W2master("Tips")
        W2change("ReimbursedExpenses") = W2master("ReimbursedExpenses")
        W2change("TaxWithheld") = W2master("TaxWithheld")
        W2change("RetirementFund") = W2master("RetirementFund")
        W2change("ContCODAPlans") = W2master("ContCODAPlans")
        W2change("SocSecWages") = W2master("SocSecWages")
        W2change("SocSecTaxWithheld") = W2master("SocSecTaxWithheld")
        W2change("MedWagesTips") = W2master("MedWagesTips")
        W2change("MedTaxWithheld") = W2master("MedTaxWithheld")
        W2change("SocSecTips") = W2master("SocSecTips")
        W2change("UncSocSecTaxTips") = W2master("UncSocSecTaxTips")
        W2change("UncMedTaxTips") = W2master("UncMedTaxTips")
        ' The pay year comes from the shared PayYear value, not from the source row.
        W2change("PayYearCorr") = PayYear

        If IsNull(LookUpValue("OperClosingDate", "tblEntityInfo", "EntityID=1"), #1/1/1900#) = #1/1/1900# Then
            W2change("OperationCloseDateCorr") = DBNull.Value
        Else
            W2change("OperationCloseDateCorr") = Format(LookUpValue("OperClosingDate", "tblEntityInfo", "EntityID=1"), "M/d/yyyy")
        End If

        ' The row is only added to the in-memory table. Nothing is written to the database here.
        AmendedDS.Tables(0).Rows.Add(W2change)

    End Sub

    ''' <summary>
    ''' Works like AppendW2Record, but reads tblF499R2cW2c1 by F499R2cW2cID. It carries the earlier
    ''' correction's Corr values forward as the starting point.
    ''' </summary>
    Public Sub AppendW2cRecord()

        Dim W2cDS As DataSet
        Dim W2cmaster As DataRow
        Dim W2cchange As DataRow

        W2cDS = PopulateDataset(W2cDS, GenerateSQLStatement("tblF499R2cW2c1", "F499R2cW2cID=" & Val(cbxF499R2W2ID.Text), New String() {}))

        W2cmaster = W2cDS.Tables(0).Rows(0)

        Dim dtW2PR As New DataTable

        W2cchange = AmendedDS.Tables(0).NewRow

        W2cchange("F499R2cW2cID") = W2cmaster("F499R2cW2cID")
        W2cchange("SocialSecurityNoCorr") = W2cmaster("SocialSecurityNoCorr")
        W2cchange("FirstNameCorr") = W2cmaster("FirstNameCorr")
        W2cchange("MiddleNameCorr") = W2cmaster("MiddleNameCorr")
        W2cchange("SurnameCorr") = W2cmaster("SurnameCorr")
        W2cchange("Address1Corr") = W2cmaster("Address1Corr")
        W2cchange("Address2Corr") = W2cmaster("Address2Corr")
        W2cchange("CityCorr") = W2cmaster("CityCorr")
        W2cchange("StateCorr") = W2cmaster("StateCorr")
        W2cchange("ZipCodeCorr") = W2cmaster("ZipCodeCorr")
        W2cchange("ZipCodeExtCorr") = W2cmaster("ZipCodeExtCorr")
        W2cchange("SocialSecurityNo") = W2cmaster("SocialSecurityNo")
        W2cchange("SpouseSocSecNo") = W2cmaster("SpouseSocSecNo")
        W2cchange("CompleteName") = W2cmaster("FirstNameCorr") & " " & W2cmaster("MiddleNameCorr") & " " & W2cmaster("SurnameCorr")
        ' ControlNumber is taken from the prior correction's ControlNumberCorr rather than its
        ' original control number.
        W2cchange("ControlNumber") = W2cmaster("ControlNumberCorr")

        ' Each amount's flag chooses between the two values. For example, with WagesFlag True,
        ' Wages 1000 and WagesCorr 1200, the new row gets 1200; with the flag False it gets 1000.
        ' IIf evaluates both branches, so both columns are read either way.
        W2cchange("CostPensionAnnuity") = IIf(W2cmaster("CostPensionAnnuityFlag") = True, W2cmaster("CostPensionAnnuityCorr"), W2cmaster("CostPensionAnnuity"))
        W2cchange("Wages") = IIf(W2cmaster("WagesFlag") = True, W2cmaster("WagesCorr"), W2cmaster("Wages"))
        W2cchange("Commissions") = IIf(W2cmaster("CommissionsFlag") = True, W2cmaster("CommissionsCorr"), W2cmaster("Commissions"))
        W2cchange("Allowances") = IIf(W2cmaster("AllowancesFlag") = True, W2cmaster("AllowancesCorr"), W2cmaster("Allowances"))
        W2cchange("Tips") = IIf(W2cmaster("TipsFlag") = True, W2cmaster("TipsCorr"), W2cmaster("Tips"))
        W2cchange("ReimbursedExpenses") = IIf(W2cmaster("ReimbursedExpensesFlag") = True, W2cmaster("ReimbursedExpensesCorr"), W2cmaster("ReimbursedExpenses"))
        W2cchange("TaxWithheld") = IIf(W2cmaster("TaxWithheldFlag") = True, W2cmaster("TaxWithheldCorr"), W2cmaster("TaxWithheld"))
        W2cchange("RetirementFund") = IIf(W2cmaster("RetirementFundFlag") = True, W2cmaster("RetirementFundCorr"), W2cmaster("RetirementFund"))
        W2cchange("ContCODAPlans") = IIf(W2cmaster("ContCODAPlansFlag") = True, W2cmaster("ContCODAPlansCorr"), W2cmaster("ContCODAPlans"))
        W2cchange("SocSecWages") = IIf(W2cmaster("SocSecWagesFlag") = True, W2cmaster("SocSecWagesCorr"), W2cmaster("SocSecWages"))
        W2cchange("SocSecTaxWithheld") = IIf(W2cmaster("SocSecTaxWithheldFlag") = True, W2cmaster("SocSecTaxWithheldCorr"), W2cmaster("SocSecTaxWithheld"))
        W2cchange("MedWagesTips") = IIf(W2cmaster("MedWagesTipsFlag") = True, W2cmaster("MedWagesTipsCorr"), W2cmaster("MedWagesTips"))
        W2cchange("MedTaxWithheld") = IIf(W2cmaster("MedTaxWithheldFlag") = True, W2cmaster("MedTaxWithheldCorr"), W2cmaster("MedTaxWithheld"))
        W2cchange("SocSecTips") = IIf(W2cmaster("SocSecTipsFlag") = True, W2cmaster("SocSecTipsCorr"), W2cmaster("SocSecTips"))
        W2cchange("UncSocSecTaxTips") = IIf(W2cmaster("UncSocSecTaxTipsFlag") = True, W2cmaster("UncSocSecTaxTipsCorr"), W2cmaster("UncSocSecTaxTips"))
        W2cchange("UncMedTaxTips") = IIf(W2cmaster("UncMedTaxTipsFlag") = True, W2cmaster("UncMedTaxTipsCorr"), W2cmaster("UncMedTaxTips"))
        W2cchange("PayYearCorr") = W2cmaster("PayYearCorr")

        ' The closing date comes from the correction row itself, not from tblEntityInfo. The
        ' 1/1/1900 test works the same way as in AppendW2Record.
        If IsNull(W2cmaster("OperationCloseDateCorr"), #1/1/1900#) = #1/1/1900# Then
            W2cchange("OperationCloseDateCorr") = DBNull.Value
        Else
            W2cchange("OperationCloseDateCorr") = Format(W2cmaster("OperationCloseDateCorr"), "M/d/yyyy")
        End If

        AmendedDS.Tables(0).Rows.Add(W2cchange)

    End Sub

    ''' <summary>
    ''' This handler runs on CheckedChanged of both radio buttons, so switching from one to the
    ''' other fires it twice. Whichever button is checked picks the query and the ID display column.
    ''' Binding all three combos to the same DataTable gives them one shared position, so picking a
    ''' name moves the ID and social security number with it.
    ''' </summary>
    Public Sub TypeOfWith(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbl499W2Corr.CheckedChanged, rbl499W2.CheckedChanged

        Dim F499R2W2DS As DataSet

        If rbl499W2.Checked = True Then

            F499R2W2DS = PopulateDataset(F499R2W2DS, qryF499R2W2_ComboBox)
            cbxF499R2W2ID.DataSource = F499R2W2DS.Tables(0)
            cbxF499R2W2ID.DisplayMember = F499R2W2DS.Tables(0).Columns("F499R2W2ID").ToString()

        End If

        If rbl499W2Corr.Checked = True Then
            F499R2W2DS = PopulateDataset(F499R2W2DS, qryF499R2cW2c_ComboBox)
            cbxF499R2W2ID.DataSource = F499R2W2DS.Tables(0)
            cbxF499R2W2ID.DisplayMember = F499R2W2DS.Tables(0).Columns("F499R2cW2cID").ToString()

        End If

        cbxProviderNameSearchCorr.DataSource = F499R2W2DS.Tables(0)
        cbxProviderNameSearchCorr.DisplayMember = F499R2W2DS.Tables(0).Columns("NameW2").ToString()

        cbxProviderSSCorr.DataSource = F499R2W2DS.Tables(0)
        cbxProviderSSCorr.DisplayMember = F499R2W2DS.Tables(0).Columns("SocialSecurityNo").ToString()

    End Sub

    Private Sub cmdContinue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdContinue.Click

        ' Nothing happens unless a social security number is selected; SelectedIndex -1 means no
        ' selection.
        If cbxProviderSSCorr.SelectedIndex <> -1 Then

            If rbl499W2.Checked = True Then

                ' Mode 1 replaces any previous AmendedDS before the row is appended. The same mode
                ' number is then passed to frm499R2cW2c.
                AmendedDS = Create_tblF499R2W2cDS(1)
                AppendW2Record()

                Dim frmamend As New frm499R2cW2c(1, 0)
                OpenForm(frmamend)
                Me.Close()

            End If

            If rbl499W2Corr.Checked = True Then

                ' Mode 2 follows the same order for a record chosen from the correction table.
                AmendedDS = Create_tblF499R2W2cDS(2)
                AppendW2cRecord()

                Dim frmamend As New frm499R2cW2c(2, 0)
                OpenForm(frmamend)
                Me.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns to a fresh main menu before this form closes.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        OpenMainForm()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does the same as Cancel, from the File menu.
    ''' </summary>
    Private Sub MenuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuClose.Click

        OpenMainForm()
        Me.Close()

    End Sub
End Class
