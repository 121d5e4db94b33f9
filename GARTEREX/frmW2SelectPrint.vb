''' <summary>
''' Prints one employee's 499R-2/W-2PR. CurFrm is the W-2 screen, which hides itself while this
''' form is open; Copy 2 preselects the Social Security copy, any other value the employer's copy.
''' </summary>
Public Class frmW2SelectPrint
    ''' <summary>
    ''' The employees of tblF499R2W2, with an added EmployeeName column. Both combos are bound to
    ''' this table.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' The company row. It is bound to the report's tblEntityInfo table for both preview and
    ''' printing.
    ''' </summary>
    Dim DSComp As DataSet
    ''' <summary>
    ''' The report table name that PrintReport binds the employee row to.
    ''' </summary>
    Dim FormTable As String = "tblF499R2W2"
    Dim CurForm As System.Windows.Forms.Form
    Dim CopyType As Byte

    ''' <summary>
    ''' Copy is only compared with 2, so 0 and every other value select the employer's copy.
    ''' </summary>
    Public Sub New(Optional ByVal CurFrm As System.Windows.Forms.Form = Nothing, Optional ByVal Copy As Byte = 0)
        MyBase.New()
        InitializeComponent()
        CurForm = CurFrm
        CopyType = Copy
    End Sub

    Private Sub frmW2SelectPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        rbCopySocSec.Checked = (CopyType = 2)
        rbCopyEmpl.Checked = Not rbCopySocSec.Checked
        ' The report adapter is used, so the global DA that the hidden W-2 screen saves through
        ' stays on its table.
        DSComp = PopulateDatasetRpt(Create_tblEntityInfoDS(), GenerateSQLStatement("tblEntityInfo"))
        ' Sorting by social security number orders both lists the same way.
        DS = PopulateDatasetRpt(Create_tblF499R2W2DS(), "SELECT * FROM tblF499R2W2 ORDER BY SocialSecurityNo")
        DS.Tables(0).Columns.Add("EmployeeName", GetType(String), "FirstName + ' ' + Surname")
        ' Both combos share the table, so choosing by number or by name moves the same row.
        cbxEmployeeSS.DataSource = DS.Tables(0)
        cbxEmployeeSS.DisplayMember = "SocialSecurityNo"
        cbxEmployeeName.DataSource = DS.Tables(0)
        cbxEmployeeName.DisplayMember = "EmployeeName"
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        If cbxEmployeeSS.SelectedIndex <> -1 Then
            ' SpecW2Rec is rebuilt on each Continue. ImportRow copies the selected row, so the
            ' combos' table is left unchanged.
            SpecW2Rec = Create_tblF499R2W2DS()
            ' The combos are bound to a DataTable, so SelectedItem is a DataRowView.
            SpecW2Rec.Tables(0).ImportRow(CType(cbxEmployeeSS.SelectedItem, DataRowView).Row)
            If MsgBox(GetTextLanguage("Would you like to see it on screen? ", "Desea ver en pantalla la impresión?"), CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                ' The viewer shows CurForm again when it closes.
                OpenReport()
            Else
                ' With no viewer open, nothing else will show the W-2 screen, so it is made
                ' visible here after printing.
                PrintReport()
                CurForm.Visible = True
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Cancel and File &gt; Close share this handler.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click, MenuClose.Click
        Me.Close()
        CurForm.Visible = True
    End Sub

    Private Sub SetFormLanguage()
        If AppInfo.Language = EngLang Then
            Me.Text = "Print Form 499R-2/W-2PR"
            lblTitle1.Text = "Please choose the employee and the copy to print"
            lblSocSec.Text = "Soc. Sec. No."
            lblname.Text = "Name"
            rbCopyEmpl.Text = "Copy for Employer"
            rbCopySocSec.Text = "Copy for Social Security Administration"
            cmdContinue.Text = "Continue"
            cmdCancel.Text = "Cancel"
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
        End If
    End Sub

    Private Sub OpenReport()
        Dim rptViewer As New frmReportViewer

        If rbCopyEmpl.Checked Then
            rptViewer.rpt = New rptW_2D
        Else
            ' For the Social Security copy, the preview uses rptW_2Orig while printing uses
            ' rptW_2A.
            rptViewer.rpt = New rptW_2Orig
        End If
        rptViewer.MdiParent = frmMain
        ' The tables are copied because a DataTable can belong to only one DataSet. Adding
        ' DSComp's own table to another DataSet would throw.
        rptViewer.DSW2Print = SpecW2Rec.Copy
        rptViewer.DSW2Print.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
        rptViewer.CurForm = CurForm
        cHourglass(True)
        rptViewer.Show()
        cHourglass(False)
    End Sub

    Private Sub PrintReport()
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument

        If rbCopyEmpl.Checked Then
            rpt = New rptW_2D
        Else
            rpt = New rptW_2A
        End If
        ' Printing binds the tables by name, while the viewer binds them by position.
        rpt.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
        rpt.Database.Tables(FormTable).SetDataSource(SpecW2Rec.Tables(0))
        ' This prints one copy, uncollated. A start and end page of 0 print every page.
        rpt.PrintToPrinter(1, False, 0, 0)
        rpt.Close()
        rpt.Dispose()
    End Sub

End Class
