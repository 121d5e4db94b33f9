''' <summary>
''' Shows the Form 480.5 totals (documents, amount paid, amount withheld) for the return type picked
''' with the radio buttons, and prints them as a report. Loading the form and each radio button
''' change call SetSummaryValues, but only once FType.RBLValue holds a choice. SetSummaryValues and
''' cmdPrint_Click both turn the choice 1, 2 or 3 into the letter A, B or C that selects the query
''' and tables. Closing the form by any route opens a new main menu.
''' </summary>
Public Class frm4805

#Region "   ** Form Events **"
    Private Sub frm4805_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        ' No return type is chosen when the form opens; the totals show once the user picks one.
        If FType.RBLValue <> Nothing Then SetSummaryValues()
    End Sub

    ''' <summary>
    ''' cmdClose and MenuClose both call Me.Close, so they also reach this handler and open the main
    ''' menu.
    ''' </summary>
    Private Sub frm4805_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim frmMain As New frmMainMenu
        OpenForm(frmMain)
    End Sub
#End Region
#Region "   ** Function SetFormLanguage **"
    Private Function SetFormLanguage()

        ' Only English captions are set here. For any other language the designer's captions stay
        ' in place.
        If AppInfo.Language = EngLang Then
            'Form Title
            Me.Text = "480.5 SUMMARY OF THE INFORMATIVE DECLARATION"

            lblTitle2.Text = "FORM 480.5   INFORMATION"
            lblAmountTotalPaid.Text = "Total Amount Paid"
            lblAmountWithheld.Text = "Amount Withheld"
            lblDocNum.Text = "Number of Documents"

            cmdPrint.Text = "Print"
            cmdClose.Text = "Close"

            'Menu Objects
            MenuFile.Text = "File"
            MenuClose.Text = "Close"
            MenuUtilities.Text = "Utilities"
            MenuCalc.Text = "Calculator"
        End If

    End Function
#End Region
#Region "   ** Sub SetSummaryValues **"
    Private Sub SetSummaryValues()
        Dim ds As DataSet  'Dataset and datarow
        Dim dr As DataRow
        Dim strF480F As Char

        ' Keep this mapping in step with the radio button Tags 1, 2, 3 and the same mapping in
        ' cmdPrint_Click. With no type chosen no case matches and strF480F keeps its default Char
        ' value.
        Select Case FType.RBLValue
            Case 1
                strF480F = "A"
            Case 2
                strF480F = "B"
            Case 3
                strF480F = "C"
        End Select

        ' The letter picks the query variant. For example, Tag 2 gives "B".
        ds = PopulateDataset(ds, qryElectronicFiling_F4805(strF480F))

        'check to see if table is empty; set fields to zero if true
        If ds.Tables(0).Rows.Count = 0 Then
            txtAmountPaid.Text = "0"
            txtAmountWithheld.Text = "0"
            txtNumberDocuments.Text = "0"
        Else

            'populate fields with table values
            dr = ds.Tables(0).Rows(0)
            ' The record count is shown as returned, while both amounts go through FormatCurrency
            ' and so follow the current culture's currency format.
            txtNumberDocuments.Text = dr.Item("TotalRecords")
            txtAmountWithheld.Text = FormatCurrency(dr.Item("TotalAmountWith"))
            txtAmountPaid.Text = FormatCurrency(dr.Item("TotalAmountPaid"))
            dr = Nothing
        End If
    End Sub
#End Region
#Region "   ** Function TableEmpty **"
    ''' <summary>
    ''' Returns True when the first table of the dataset has no rows. Only cmdPrint_Click uses this
    ''' check.
    ''' </summary>
    Private Function TableEmpty(ByVal dataset As DataSet) As Boolean
        Dim lTableCount As Integer
        lTableCount = dataset.Tables(0).Rows.Count
        If lTableCount < 1 Then
            TableEmpty = True
        Else
            TableEmpty = False
        End If
    End Function
#End Region
#Region "   ** Radio Button **"
    ''' <summary>
    ''' One handler serves all three buttons, and CheckedChanged fires for both the unchecked and
    ''' the newly checked button. Switching type can therefore rerun the query.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If FType.RBLValue <> Nothing Then SetSummaryValues()
    End Sub
#End Region

#Region "   ** Sub cmdPrint_Click **"
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim cnt As Integer
        Dim dc As DataColumn
        Dim Filed As Boolean
        Dim ds As DataSet, dsEntInfo As DataSet
        Dim strF480F As Char
        Dim rpt4805 As rpt4805

        ' The hourglass is turned off again at the end of the sub, after either branch.
        cHourglass(True)

        Select Case FType.RBLValue
            Case 1
                strF480F = "A"
            Case 2
                strF480F = "B"
            Case 3
                strF480F = "C"
        End Select

        ds = PopulateDatasetRpt(ds, qryElectronicFiling_F4805(strF480F))

        ' Table names are built from the letter. For "B" it counts rows with EFiled=False in
        ' tblF4806Bc (key F4806IDc) and in tblF4806B (key F4806ID).
        cnt = RecordCount("F4806IDc", "tblF4806" & strF480F & "c", "EFiled=False") + RecordCount("F4806ID", "tblF4806" & strF480F, "EFiled=False")

        ' For example, counts of 0 and 3 give cnt 3, so Filed is False.
        Filed = IIf(cnt = 0, True, False) 'If no record is left un-filed, then E-Filed = True.

        ' These two columns let the report read the chosen type and the filed flag from the query
        ' table itself.
        dc = New DataColumn
        dc.ColumnName = "InfSelected"
        dc.DataType = GetType(Short)
        ds.Tables(0).Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiled"
        dc.DataType = GetType(Boolean)
        ds.Tables(0).Columns.Add(dc)

        If TableEmpty(ds) Then
            MsgBox(GetTextLanguage("You don't have information to print this Form", "Usted no tiene información para imprimir este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            ' Only the first row gets these values.
            ds.Tables(0).Rows(0).Item("InfSelected") = FType.RBLValue
            ds.Tables(0).Rows(0).Item("EFiled") = Filed

            rpt4805 = New rpt4805

            dsEntInfo = Create_tblEntityInfoDS()
            dsEntInfo = PopulateDatasetRpt(dsEntInfo, GenerateSQLStatement("tblEntityInfo", Nothing))

            ' The names "qryF4805" and "tblEntityInfo" must match the tables defined in rpt4805.
            rpt4805.Database.Tables("qryF4805").SetDataSource(ds.Tables(0))
            rpt4805.Database.Tables("tblEntityInfo").SetDataSource(dsEntInfo.Tables(0))

            ' Sends one uncollated copy to the printer. In Crystal Reports, start and end pages of
            ' 0 print every page.
            rpt4805.PrintToPrinter(1, False, 0, 0)
            rpt4805.Close()
            rpt4805.Dispose()
        End If

        cHourglass(False)

    End Sub
#End Region
#Region "   ** cmdClose_Click **"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
#End Region
#Region "   ** MenuClose_Click **"
    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub
#End Region
#Region "   ** MenuCalc_Click **"
    Private Sub MenuCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub
#End Region

End Class
