Option Strict Off
Option Explicit On
Public Class frm4806cEmployeeEdit
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
    End Sub
#End Region

    Private Sub frm4806cEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Change caption to chosen language
        SetFormLanguage()
        'Make comboBox for 4806_EmployeeID not visible.
        cbxF4806ID.Height = 0
        ' The control is shrunk to zero size rather than removed, so it stays bound and
        ' cmdContinue_Click can still read the ID from its Text.
        cbxF4806ID.Width = 0
    End Sub

    Public Sub OpenMainForm()
        'Main menu form
        Dim objForm As New frmMainMenu
        OpenForm(objForm)
    End Sub
    'Change to selected language
    Private Function SetFormLanguage()
        ' Only English is overridden. Any other language keeps the Spanish designer text.
        If AppInfo.Language = EngLang Then
            ' English
            Me.Text = "Select Employee to View Amended"
            lblTitle1.Text = "Select Individual or Entity to View Amended"
            lblSocSec.Text = "Soc.Sec. No."
            lblname.Text = "Name"
            cmdCancel.Text = "Cancel"
            cmdContinue.Text = "View"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
        End If
    End Function
    'To view all the transactions under each category (A, B or C)
    Public Sub TypeOfWith(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rblF480A.CheckedChanged, rblF480B.CheckedChanged, rblF480C.CheckedChanged
        Dim ds As DataSet

        ' The radio buttons share one group box, so at most one of these queries runs.
        If rblF480A.Checked = True Then
            ds = PopulateDataset(ds, "SELECT * FROM tblF4806Ac ORDER BY PayeeSocialSecurity")
        End If

        If rblF480B.Checked = True Then
            ds = PopulateDataset(ds, "SELECT * FROM tblF4806Bc ORDER BY PayeeSocialSecurity")
        End If

        If rblF480C.Checked = True Then
            ds = PopulateDataset(ds, "SELECT * FROM tblF4806Cc ORDER BY PayeeSocialSecurity")
        End If

        'Extract all the information of 480.6A, 480.6B or 480.6C c because it has c on it.
        cbxProviderNameSearchCorr.DataSource = ds.Tables(0)
        cbxProviderNameSearchCorr.DisplayMember = ds.Tables(0).Columns("PayeeName").ToString
        cbxProviderSSCorr.DataSource = ds.Tables(0)
        cbxProviderSSCorr.DisplayMember = ds.Tables(0).Columns("PayeeSocialSecurity").ToString
        ' The hidden ID combo is bound to the same table as the SS and name combos, so all three
        ' share one position. Picking a payee in either visible list moves this one to the same
        ' row, and its Text becomes that row's F4806IDc.
        cbxF4806ID.DataSource = ds.Tables(0)
        cbxF4806ID.DisplayMember = ds.Tables(0).Columns("F4806IDc").ToString
    End Sub
    'Here AmendedDS is equal to: create the variables and columns for the dataset and prepopulate the dataset
    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        If cbxF4806ID.Text.Trim() = "" Then Exit Sub

        If rblF480A.Checked = True Then
            AmendedDS = Create_tblF4806cDS("A"c)
            AmendedDS = PopulateDataset(AmendedDS, GenerateSQLStatement("tblF4806Ac", Nothing))

            ' The ID text must convert to Integer. With an empty table the Text is blank, and the
            ' Sub exits before reaching here.
            Dim objFormA As New frm4806Ac(CType(cbxF4806ID.Text, Integer))

            OpenForm(objFormA)
            Me.Close()
        End If

        If rblF480B.Checked = True Then
            AmendedDS = Create_tblF4806cDS("B"c)
            AmendedDS = PopulateDataset(AmendedDS, GenerateSQLStatement("tblF4806Bc", Nothing))

            Dim objFormB As New frm4806Bc(CType(cbxF4806ID.Text, Integer))

            OpenForm(objFormB)
            Me.Close()
        End If

        If rblF480C.Checked = True Then
            AmendedDS = Create_tblF4806cDS("C"c)
            AmendedDS = PopulateDataset(AmendedDS, GenerateSQLStatement("tblF4806Cc", Nothing))

            Dim objFormC As New frm4806Cc(CType(cbxF4806ID.Text, Integer))

            OpenForm(objFormC)
            Me.Close()
        End If

    End Sub
    'Button cancel
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        OpenMainForm()
        Me.Close()
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        OpenMainForm()
        Me.Close()
    End Sub
End Class
