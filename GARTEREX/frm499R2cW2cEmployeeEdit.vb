''' <summary>
''' A selection screen for amended employee records: one of two radio buttons picks tblF499R2cW2c1
''' or tblF499R2cW2c2, and TypeOfWith loads that table's ID, social security number and combined
''' name into three combo boxes bound to the same DataTable. Continue fills the shared AmendedDS
''' from the chosen table and opens frm499R2cW2c with the table number (1 or 2) and the selected ID,
''' then closes this form. Cancel and the Close menu return to the main menu instead.
''' </summary>
Public Class frm499R2cW2cEmployeeEdit

    Private Sub frm4806cEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        ' The ID combo is shrunk to nothing rather than hidden, so it stays bound and its Text
        ' still follows the selected row; Continue reads that Text as the record ID.
        cbxF499R2W2ID.Height = 0
        cbxF499R2W2ID.Width = 0
    End Sub
    Public Sub OpenMainForm()
        Dim frm As New frmMainMenu
        OpenForm(frm)
    End Sub
    Private Function SetFormLanguage()
        If AppInfo.Language = EngLang Then
            Me.Text = "Select Employee to View Amended"
            lblTitle1.Text = "Select Employee to View Amended"
            lblSocSec.Text = "Soc.Sec. No."
            lblname.Text = "Name"
            cmdCancel.Text = "Cancel"
            cmdContinue.Text = "Continue"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
        End If
    End Function
    Public Sub TypeOfWith(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles rbl499W2.CheckedChanged, rbl499W2Corr.CheckedChanged
        Dim ds As DataSet
        If rbl499W2.Checked Then
            ds = PopulateDataset(ds, "SELECT tblF499R2cW2c1.F499R2cW2cID, tblF499R2cW2c1.SocialSecurityNoCorr AS SocialSecurityNo, [SurnameCorr] & ', ' + [FirstNameCorr] & ' ' & [MiddleNameCorr] AS NameW2 FROM tblF499R2cW2c1 ORDER BY SocialSecurityNoCorr")
            cbxF499R2W2ID.DataSource = ds.Tables(0)
            cbxF499R2W2ID.DisplayMember = ds.Tables(0).Columns("F499R2cW2cID").ToString
        End If

        If rbl499W2Corr.Checked Then
            Dim sql As String = "SELECT tblF499R2cW2c2.F499R2cW2cIDCorr, tblF499R2cW2c2.SocialSecurityNoCorr AS SocialSecurityNo, [SurnameCorr] & ', ' + [FirstNameCorr] & ' ' & [MiddleNameCorr] AS NameW2 FROM tblF499R2cW2c2 ORDER BY SocialSecurityNoCorr"
            ds = PopulateDataset(ds, sql)
            cbxF499R2W2ID.DataSource = ds.Tables(0)
            cbxF499R2W2ID.DisplayMember = ds.Tables(0).Columns("F499R2cW2cIDCorr").ToString
        End If
        ' The three combos share one DataTable and so one binding position, meaning a pick by SSN
        ' or by name moves the hidden ID combo to the same row.
        cbxProviderNameSearchCorr.DataSource = ds.Tables(0)
        cbxProviderNameSearchCorr.DisplayMember = ds.Tables(0).Columns("NameW2").ToString
        cbxProviderSSCorr.DataSource = ds.Tables(0)
        cbxProviderSSCorr.DisplayMember = ds.Tables(0).Columns("SocialSecurityNo").ToString
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles cmdContinue.Click

        ' SelectedIndex is -1 when no row is selected, for example on an empty table, so nothing
        ' opens.
        If cbxProviderSSCorr.SelectedIndex = -1 Then
            Exit Sub
        End If

        If rbl499W2.Checked Then
            ' The same number goes to the dataset builder and the form, matching the table suffix
            ' used in the query.
            AmendedDS = Create_tblF499R2W2cDS(1)
            AmendedDS = PopulateDataset(AmendedDS, GenerateSQLStatement("tblF499R2cW2c1", Nothing, New String() {}))
            Dim frm As New frm499R2cW2c(1, cbxF499R2W2ID.Text)
            OpenForm(frm)
            Me.Close()
        End If

        If rbl499W2Corr.Checked Then
            AmendedDS = Create_tblF499R2W2cDS(2)
            AmendedDS = PopulateDataset(AmendedDS, GenerateSQLStatement("tblF499R2cW2c2", Nothing, New String() {}))
            Dim frm As New frm499R2cW2c(2, cbxF499R2W2ID.Text)
            OpenForm(frm)
            Me.Close()
        End If
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        OpenMainForm()
        Me.Close()
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        OpenMainForm()
        Me.Close()
    End Sub

End Class
