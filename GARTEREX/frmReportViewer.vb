' The print preview window. A screen hands it the report (rpt), the DataSet to show (DS4806xPrint
' or DSW2Print: the screen's table first, tblEntityInfo second, bound to the report's tables in
' that order) and the screen that hid itself for the preview (CurForm), shown again on close.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmReportViewer
    Inherits System.Windows.Forms.Form

    Friend WithEvents crvReport As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Public rpt As ReportDocument
    Public DS4806xPrint As DataSet
    Public DSW2Print As DataSet
    Public CurForm As Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.crvReport = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        Me.crvReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvReport.Name = "crvReport"
        Me.crvReport.TabIndex = 0
        Me.ClientSize = New System.Drawing.Size(760, 540)
        Me.Controls.Add(Me.crvReport)
        Me.Name = "frmReportViewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmReportViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DS As DataSet = DS4806xPrint
        Dim i As Integer

        Me.Text = GetTextLanguage("Print Preview", "Vista Preliminar")
        If DS Is Nothing Then DS = DSW2Print
        If Not DS Is Nothing Then
            For i = 0 To Math.Min(DS.Tables.Count, rpt.Database.Tables.Count) - 1
                rpt.Database.Tables(i).SetDataSource(DS.Tables(i))
            Next
        End If
        crvReport.ReportSource = rpt
    End Sub

    Private Sub frmReportViewer_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Not CurForm Is Nothing Then CurForm.Visible = True
    End Sub

End Class
