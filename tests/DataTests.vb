' The company file through modUtilities and the saved queries of modQueryDefinitions.
Public Class DataTests

    ''' <summary>
    ''' Values come as column-name and value pairs, so NewRow(ds, "PayeeName", "X", "F4806Paid01",
    ''' 100D) sets two columns; columns left unset keep the table's defaults, and the row is added
    ''' to the first table so that UpdateDataset inserts it.
    ''' </summary>
    Private Shared Function NewRow(ByVal ds As DataSet, ByVal ParamArray values() As Object) As DataRow
        Dim row As DataRow = ds.Tables(0).NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ds.Tables(0).Rows.Add(row)
        Return row
    End Function

    <Fact>
    Public Sub NewFileHoldsTheEmployerTheRangesAndTheOneRowReturns()
        NewCompanyFile()
        Assert.Equal(SampleEIN, LookUpValue("CompanyIDNumber", "tblEntityInfo", "EntityID=1"))
        ' A new company file holds four control-number rows and exactly one row in each of the
        ' three report tables.
        Assert.Equal(4, CInt(RecordCount("ControlFormID", "tblControlNumbers")))
        For Each table As String In New String() {"tblF499R3", "tblF4806B1", "tblF48030"}
            Assert.Equal(1, CInt(RecordCount("EntityID", table)))
        Next
        Assert.Equal(0D, CDec(LookUpValue("TaxPaid01", "tblF4806B1")))
        ' Even with no W-2 rows, the summary query returns one row, and its TotalW2 is 0.
        Assert.Equal(0, CInt(PopulateDataset(Nothing, "SELECT * FROM qrySummary_F499R3").Tables(0).Rows(0)("TotalW2")))
    End Sub

    <Fact>
    Public Sub InsertedRowGetsItsKeyThroughOnRowUpdateAndTheNewRowDefaults()
        NewCompanyFile()
        Dim ds As DataSet = PopulateDataset(Create_tblF4806DS("B"c), GenerateSQLStatement("tblF4806B"))
        ' With OnRowUpdate on the adapter and PrimaryKeyName naming the key column, each inserted
        ' row gets its store key back after the update; the asserts below compare those keys with
        ' the keys looked up by name.
        AddHandler DA.RowUpdated, AddressOf OnRowUpdate
        PrimaryKeyName = "F4806ID"
        Dim first As DataRow = NewRow(ds, "PayeeName", "PRIMERO", "F4806Paid01", 100D)
        Dim second As DataRow = NewRow(ds, "PayeeName", "SEGUNDO")
        UpdateDataset(ds, "tblF4806B")
        Assert.Equal(LookUpValue("F4806ID", "tblF4806B", "PayeeName='PRIMERO'"), first("F4806ID"))
        Assert.Equal(LookUpValue("F4806ID", "tblF4806B", "PayeeName='SEGUNDO'"), second("F4806ID"))
        Assert.NotEqual(first("F4806ID"), second("F4806ID"))
        ' The second row set only PayeeName, so these values come from the stored table's defaults
        ' for a new row: TypeOfWithholding 3, F4806With10 0 and EFiled False.
        Dim stored As DataRow = PopulateDataset(Nothing, "SELECT * FROM tblF4806B WHERE F4806ID=" & second("F4806ID")).Tables(0).Rows(0)
        Assert.Equal(3, CInt(stored("TypeOfWithholding")))
        Assert.Equal(0D, CDec(stored("F4806With10")))
        Assert.False(CBool(stored("EFiled")))
    End Sub

    <Fact>
    Public Sub ExecuteSQLStatementCommitsAndRollsBackOnError()
        NewCompanyFile()
        ' The literal 00000005 is stored as the number 5.
        Assert.True(ExecuteSQLStatement("UPDATE tblControlNumbers SET ControlMax = 00000005 WHERE ControlFormID=98;"))
        Assert.Equal(5, CInt(LookUpValue("ControlMax", "tblControlNumbers", "ControlFormID=98")))
        ' Queues the reply for the message box that the failing batch shows.
        Answer()
        ' The second statement names a table the file lacks, so the batch fails and returns False;
        ' the first UPDATE is rolled back, so ControlMax stays 5 and only one message is shown.
        Assert.False(OnUi(Function() ExecuteSQLStatement("UPDATE tblControlNumbers SET ControlMax = 9 WHERE ControlFormID=98; INSERT INTO tblMissing VALUES (1);")))
        Assert.Single(Messages)
        Assert.Equal(5, CInt(LookUpValue("ControlMax", "tblControlNumbers", "ControlFormID=98")))
    End Sub

    <Fact>
    Public Sub UnionQueryHoldsOriginalsWithoutAmendmentAndTheAmendments()
        NewCompanyFile()
        Dim ds As DataSet = PopulateDataset(Create_tblF4806DS("B"c), GenerateSQLStatement("tblF4806B"))
        NewRow(ds, "PayeeName", "ORIGINAL", "F4806Paid01", 100D, "EFiled", True)
        NewRow(ds, "PayeeName", "ENMENDADO", "F4806Paid01", 200D, "EFiled", True)
        UpdateDataset(ds, "tblF4806B")
        Dim amended As DataSet = PopulateDataset(Create_tblF4806cDS("B"c), GenerateSQLStatement("tblF4806Bc"))
        ' The amendment row carries the F4806ID of the ENMENDADO payee, which links it to that
        ' filed original.
        NewRow(amended, "F4806ID", LookUpValue("F4806ID", "tblF4806B", "PayeeName='ENMENDADO'"), "PayeeName", "ENMENDADO", "F4806Paid01", 250D)
        UpdateDataset(amended, "tblF4806Bc")

        ' The amended payee appears once, with DuplicAmend "A" and its amended 250 in place of
        ' 200; ORIGINAL keeps DuplicAmend "". The summary then adds 100 and 250 to give 350.
        Dim union As DataTable = PopulateDataset(Nothing, "SELECT * FROM qryElectronicFiling_F4806B_Union ORDER BY PayeeName").Tables(0)
        Assert.Equal(2, union.Rows.Count)
        Assert.Equal("A", union.Rows(0)("DuplicAmend"))
        Assert.Equal(250D, CDec(union.Rows(0)("F4806Paid01")))
        Assert.Equal("", union.Rows(1)("DuplicAmend"))
        Assert.Equal(350D, CDec(PopulateDataset(Nothing, qrySummary_F4806B1()).Tables(0).Rows(0)("SumOfF4806Paid01")))
    End Sub

    ' The 499R-3 summary adds every level, also when a W-2 and a first correction hold the same amounts.
    <Fact>
    Public Sub ReconciliationSummaryCountsLevelsWithTheSameAmounts()
        NewCompanyFile()
        Dim w2 As DataSet = PopulateDataset(Create_tblF499R2W2DS(), GenerateSQLStatement("tblF499R2W2"))
        NewRow(w2, "Surname", "RIVERA", "Wages", 1000D)
        NewRow(w2, "Surname", "TORRES", "Wages", 1000D)
        UpdateDataset(w2, "tblF499R2W2")
        Dim corrected As DataSet = PopulateDataset(Create_tblF499R2W2cDS(1), GenerateSQLStatement("tblF499R2cW2c1"))
        ' This is a first-level correction for RIVERA, with the same 1000 in wages as the W-2.
        NewRow(corrected, "F499R2W2ID", LookUpValue("F499R2W2ID", "tblF499R2W2", "Surname='RIVERA'"), "Wages", 1000D)
        UpdateDataset(corrected, "tblF499R2cW2c1")

        Dim summary As DataRow = PopulateDataset(Nothing, "SELECT * FROM qrySummary_F499R3").Tables(0).Rows(0)
        Assert.Equal(2, CInt(summary("TotalW2")))
        Assert.Equal(2000D, CDec(summary("TotalWages")))
    End Sub

    <Fact>
    Public Sub ComboBoxNamesJoinAsJetDoesWithNullParts()
        NewCompanyFile()
        Dim ds As DataSet = PopulateDataset(Create_tblF499R2W2DS(), GenerateSQLStatement("tblF499R2W2"))
        NewRow(ds, "SocialSecurityNo", "581000001", "Surname", "DEL PUEBLO", "FirstName", "JUAN", "EFiled", True)
        NewRow(ds, "SocialSecurityNo", "581000002", "FirstName", "ANA", "MiddleName", "M", "EFiled", True)
        NewRow(ds, "SocialSecurityNo", "581000003", "Surname", "SIN RADICAR", "FirstName", "LUIS")
        UpdateDataset(ds, "tblF499R2W2")
        ' Only filed rows are listed, so LUIS is left out. Names join as "Surname, FirstName
        ' MiddleName": a null middle name leaves a trailing space, and a null surname drops the
        ' "Surname, " part, giving "ANA M".
        Dim names As DataTable = PopulateDataset(Nothing, qryF499R2W2_ComboBox()).Tables(0)
        Assert.Equal(2, names.Rows.Count)
        Assert.Equal("DEL PUEBLO, JUAN ", names.Rows(0)("NameW2"))
        Assert.Equal("ANA M", names.Rows(1)("NameW2"))

        Dim corr As DataSet = PopulateDataset(Create_tblF499R2W2cDS(1), GenerateSQLStatement("tblF499R2cW2c1"))
        ' The correction's name is built from its own Corr columns; with no first name it reads
        ' "RIVERA L".
        NewRow(corr, "F499R2W2ID", 1, "SocialSecurityNoCorr", "581000001", "SurnameCorr", "RIVERA", "MiddleNameCorr", "L")
        UpdateDataset(corr, "tblF499R2cW2c1")
        Assert.Equal("RIVERA L", PopulateDataset(Nothing, qryF499R2cW2c_ComboBox()).Tables(0).Rows(0)("NameW2"))
        ' Once the correction is saved, the W-2 list holds one row instead of two.
        Assert.Equal(1, PopulateDataset(Nothing, qryF499R2W2_ComboBox()).Tables(0).Rows.Count)
    End Sub

End Class
