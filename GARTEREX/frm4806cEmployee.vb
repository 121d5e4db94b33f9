''' <summary>
''' Lets the user pick an existing withholding record of type A, B or C and starts an amendment from
''' it. Choosing a type radio button reloads three combo boxes from one shared table, so picking a
''' name or social security number also moves the hidden F4806ID combo to the same row. Continue
''' builds a fresh AmendedDS for that type and copies the chosen record into it as one new row. It
''' then opens the matching amended form and closes this one, while Cancel and Close return to the
''' main menu.
''' </summary>
Public Class frm4806cEmployee

    Private Sub frm4806cEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()

        ' The ID combo is shrunk to zero size so it stays invisible while still binding to the row
        ' selected in the visible combos, which supplies the ID that AppendF480Record reads.
        cbxF4806ID.Height = 0
        cbxF4806ID.Width = 0
    End Sub
#Region " Constructor "

    Public Sub OpenMainForm()

        Dim MainForm As New frmMainMenu

        OpenForm(MainForm)

    End Sub

    Private Function SetFormLanguage()
        ' Only the English branch is set here; for any other language the controls keep their
        ' designer text.
        If AppInfo.Language = EngLang Then
            Me.Text = "Select Employee to Create Amended"
            lblTitle1.Text = "Select Individual or Entity to Create Amended"
            lblSocSec.Text = "Soc.Sec. No."
            lblname.Text = "Name"
            cmdCancel.Text = "Cancel"
            cmdContinue.Text = "Continue"
            MenuFile.Text = "File"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
        End If
    End Function
#End Region

    ''' <summary>
    ''' AmendedDS must already exist before this runs, because the new row is built from its first
    ''' table's schema.
    ''' </summary>
    Public Sub AppendF480Record()
        'This Function Appends to the Amended Dataset a new record with current F480ID
        Dim dsCurrentF4806 As DataSet
        Dim TypeOfWith As Char
        Dim ICurrentF4806 As Integer
        Dim rowF4806 As DataRow
        Dim rowAmendment As DataRow

        ' The checked radio picks both the table suffix and the stored type code (A gives 2, B
        ' gives 3, C gives 5). For example, with B checked and ID text "17", this queries
        ' tblF4806B for F4806ID=17 and stores 3.
        If rblF480A.Checked = True Then
            TypeOfWith = "A"c
            ICurrentF4806 = 2
        End If
        If rblF480B.Checked = True Then
            TypeOfWith = "B"c
            ICurrentF4806 = 3
        End If
        If rblF480C.Checked = True Then
            TypeOfWith = "C"c
            ICurrentF4806 = 5
        End If

        ' Val turns non-numeric text into 0, so an empty ID combo queries for F4806ID=0.
        dsCurrentF4806 = PopulateDataset(dsCurrentF4806, GenerateSQLStatement("tblF4806" & TypeOfWith, "F4806ID=" & CLng(Val(cbxF4806ID.Text))))
        ' Only the first returned row is used, so if no row matches, indexing Rows(0) throws.
        rowF4806 = dsCurrentF4806.Tables(0).Rows(0)

        rowAmendment = AmendedDS.Tables(0).NewRow

        'Coverage fields-----------------
        rowAmendment("PayeeName") = rowF4806("PayeeName").ToString
        rowAmendment("F4806ID") = rowF4806("F4806ID")
        rowAmendment("EntityID") = rowF4806("EntityID")
        ' Each new row is flagged with DuplicAmend set to 1.
        rowAmendment("DuplicAmend") = 1
        '------------------

        'Fixed fields--------------------------
        rowAmendment("TypeOfWithholding") = ICurrentF4806
        rowAmendment("PayeeSocialSecurity") = rowF4806("PayeeSocialSecurity").ToString
        rowAmendment("PayeeName") = rowF4806("PayeeName").ToString
        rowAmendment("PayeeAddress1") = rowF4806("PayeeAddress1").ToString
        rowAmendment("PayeeAddress2") = rowF4806("PayeeAddress2").ToString
        rowAmendment("PayeeCity") = rowF4806("PayeeCity").ToString
        rowAmendment("PayeeState") = rowF4806("PayeeState").ToString
        rowAmendment("PayeeZipCode") = rowF4806("PayeeZipCode").ToString
        rowAmendment("PayeeZipCodeExt") = rowF4806("PayeeZipCodeExt").ToString
        rowAmendment("BankAccountNumber") = rowF4806("BankAccountNumber").ToString
        rowAmendment("ControlNumber") = rowF4806("ControlNumber").ToString
        '----------------------------

        'Variable fields------------------------
        rowAmendment("F4806Paid01") = rowF4806("F4806Paid01")
        rowAmendment("F4806Paid02") = rowF4806("F4806Paid02")
        rowAmendment("F4806Paid03") = rowF4806("F4806Paid03")
        rowAmendment("F4806Paid04") = rowF4806("F4806Paid04")
        rowAmendment("F4806Paid05") = rowF4806("F4806Paid05")
        rowAmendment("F4806Paid06") = rowF4806("F4806Paid06")
        rowAmendment("F4806Paid07") = rowF4806("F4806Paid07")
        rowAmendment("F4806Paid08") = rowF4806("F4806Paid08")
        rowAmendment("F4806Paid09") = rowF4806("F4806Paid09")
        rowAmendment("F4806Paid10") = rowF4806("F4806Paid10")

        rowAmendment("F4806With01") = rowF4806("F4806With01")
        rowAmendment("F4806With02") = rowF4806("F4806With02")
        rowAmendment("F4806With03") = rowF4806("F4806With03")
        rowAmendment("F4806With04") = rowF4806("F4806With04")
        rowAmendment("F4806With05") = rowF4806("F4806With05")
        rowAmendment("F4806With06") = rowF4806("F4806With06")
        rowAmendment("F4806With07") = rowF4806("F4806With07")
        rowAmendment("F4806With08") = rowF4806("F4806With08")
        rowAmendment("F4806With09") = rowF4806("F4806With09")
        rowAmendment("F4806With10") = rowF4806("F4806With10")
        '--------------------------------

        AmendedDS.Tables(0).Rows.Add(rowAmendment)

    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both the button being unchecked and the one being checked. Whichever
    ''' button is checked at that moment decides the list that gets loaded.
    ''' </summary>
    Public Sub TypeOfWith(ByVal sender As Object, ByVal e As System.EventArgs) Handles rblF480A.CheckedChanged, rblF480B.CheckedChanged, rblF480C.CheckedChanged
        Dim dsProvider As DataSet

        If rblF480A.Checked = True Then dsProvider = PopulateDataset(dsProvider, qryF4806_ComboBox("A"c))
        If rblF480B.Checked = True Then dsProvider = PopulateDataset(dsProvider, qryF4806_ComboBox("B"c))
        If rblF480C.Checked = True Then dsProvider = PopulateDataset(dsProvider, qryF4806_ComboBox("C"c))

        ' All three combos bind to the same DataTable, so they share one position and stay aligned
        ' on the same payee row.
        cbxProviderNameSearchCorr.DataSource = dsProvider.Tables(0)
        cbxProviderNameSearchCorr.DisplayMember = dsProvider.Tables(0).Columns("PayeeName").ToString

        cbxProviderSSCorr.DataSource = dsProvider.Tables(0)
        cbxProviderSSCorr.DisplayMember = dsProvider.Tables(0).Columns("PayeeSocialSecurity").ToString

        cbxF4806ID.DataSource = dsProvider.Tables(0)
        cbxF4806ID.DisplayMember = dsProvider.Tables(0).Columns("F4806ID").ToString
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' A SelectedIndex of -1 means no payee is chosen, and in that case Continue does nothing.
        If cbxProviderSSCorr.SelectedIndex <> -1 Then
            If rblF480A.Checked = True Then
                ' AmendedDS is rebuilt for the chosen type before the record is appended, so any
                ' earlier amended data is replaced. The form opened next receives this dataset
                ' through AmendedDS.
                AmendedDS = Create_tblF4806cDS("A"c)

                Call AppendF480Record()

                Dim frmF480Ac As New frm4806Ac(0)
                OpenForm(frmF480Ac)
                Me.Close()
            End If

            If rblF480B.Checked = True Then
                AmendedDS = Create_tblF4806cDS("B"c)

                Call AppendF480Record()

                Dim frmF480Bc As New frm4806Bc(0)
                OpenForm(frmF480Bc)
                Me.Close()
            End If

            If rblF480C.Checked = True Then
                AmendedDS = Create_tblF4806cDS("C"c)

                Call AppendF480Record()

                Dim FrmF480Cc As New frm4806Cc(0)
                OpenForm(FrmF480Cc)
                Me.Close()
            End If
        End If
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The main menu is opened before this form closes; the Close menu item does the same.
        Call OpenMainForm()
        Me.Close()
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        OpenMainForm()

        Me.Close()
    End Sub
End Class
