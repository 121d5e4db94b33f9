' Printing and previews: frm4806SelectPrint's own print and preview code on a payee stored in a
' new company file; the print is the rendering file in Prints/, the preview is frmReportViewer.
Public Class PrintTests

    Private Const Payee As String = "CARMEN VEGA"

    ' A new company file with one 480.6A payee, saved through the program's own data code. The row
    ' is e-filed, so frm4806A saves it without checking the payee's address.
    Private Shared Sub NewCompanyWithPayee()
        NewCompanyFile()
        OnUi(Sub()
                 Dim ds As DataSet = PopulateDataset(Create_tblF4806DS("A"), GenerateSQLStatement("tblF4806A"))
                 Dim row As DataRow = ds.Tables(0).NewRow()
                 row("PayeeName") = Payee
                 row("PayeeSocialSecurity") = "584567890"
                 row("EFiled") = True
                 ds.Tables(0).Rows.Add(row)
                 UpdateDataset(ds, "tblF4806A")
             End Sub)
    End Sub

    ' Picks the payee on the selection screen and presses Continue; the answer says whether to preview.
    Private Shared Sub ContinueWith(ByVal sel As frm4806SelectPrint, ByVal preview As MsgBoxResult)
        Answer(preview)
        OnUi(Sub() sel.cbxProviderSSCorr.SelectedIndex = 0)
        Click(sel.cmdContinue)
    End Sub

    <Fact>
    Public Sub PrintWritesTheReportWithItsParameterAndRows()
        NewCompanyWithPayee()
        Dim before As List(Of String) = PrintFiles("rpt4806A")
        Dim sel As frm4806SelectPrint = OnUi(Function()
                                                 Dim f As New frm4806SelectPrint(Nothing, 1, 1)
                                                 OpenForm(f)
                                                 Return f
                                             End Function)
        ContinueWith(sel, MsgBoxResult.No)

        Dim printed As List(Of String) = PrintFiles("rpt4806A").FindAll(Function(p) Not before.Contains(p))
        Assert.Equal(1, printed.Count)
        Dim text As String = IO.File.ReadAllText(printed(0))
        Assert.Contains("Report: rpt4806A", text)
        Assert.Contains("Amended: False", text)
        Assert.Contains("[tbl4806X] 1 row(s)", text)
        Assert.Contains("PayeeName=" & Payee, text)
        Assert.Contains("[tblEntityInfo] 1 row(s)", text)
    End Sub

    <Fact>
    Public Sub PreviewShowsTheReportAndBringsBackTheHiddenScreen()
        NewCompanyWithPayee()
        Dim screen As frm4806A = OnUi(Function()
                                          Dim f As New frm4806A
                                          OpenForm(f)
                                          Return f
                                      End Function)
        Answer()
        OnUi(Sub() screen.Specific4806A.PerformClick())
        Assert.False(OnUi(Function() screen.Visible))
        ContinueWith(OpenForms(Of frm4806SelectPrint)().Find(Function(f) f.Visible), MsgBoxResult.Yes)

        Dim viewer As frmReportViewer = OpenForms(Of frmReportViewer)().Find(Function(f) f.Visible)
        Dim text As String = OnUi(Function() viewer.crvReport.Text)
        Assert.Contains("Report: rpt4806A", text)
        Assert.Contains("Amended: False", text)
        Assert.Contains("PayeeName=" & Payee, text)
        Assert.False(OnUi(Function() screen.Visible))
        OnUi(Sub() viewer.Close())
        Assert.True(OnUi(Function() screen.Visible))
    End Sub

End Class
