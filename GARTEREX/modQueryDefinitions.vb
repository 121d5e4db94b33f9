''' <summary>
''' Builds Access-style SQL text (DISTINCTROW, iif, True) for the W-2 and 480.6 filing tables and
''' returns it to the caller, which runs it. Some functions return plain SELECTs; others return
''' CREATE PROCEDURE statements that save a named query, and later queries read those saved names as
''' if they were tables. That fixes an order of creation. The 480.6 chain runs from the base and
''' correction procedures to the _Union, and only then to the 480.5 totals and the B/C summaries.
''' The W-2 chain runs from qryF499R2cW2c(1) and (2), through the three summaries and
''' qryF499R2W2Summary_Union, to qrySummary_F499R3. qryLastInternetEF must exist before
''' qryInternetEFConfirmation runs.
''' </summary>
Module modQueryDefinitions

    ''' <summary>
    ''' Lists e-filed W-2 rows that have no first-correction row yet, using the LEFT JOIN / Is Null
    ''' anti-join, ordered by SSN. The + and &amp; operators differ here: + yields Null when either
    ''' side is Null, while &amp; treats Null as empty. So Surname "A", FirstName Null and
    ''' MiddleName "B" gives "A, B", because the first name and its trailing space both drop out.
    ''' </summary>
    Public Function qryF499R2W2_ComboBox() As String
        Dim SQLString As String

        SQLString = "SELECT DISTINCTROW tblF499R2W2.F499R2W2ID, tblF499R2W2.SocialSecurityNo, [Surname] + ', ' & [FirstName] + ' ' & [MiddleName] AS NameW2 " & _
                    "FROM tblF499R2W2 LEFT JOIN tblF499R2cW2c1 ON tblF499R2W2.F499R2W2ID = tblF499R2cW2c1.F499R2W2ID " & _
                    "WHERE(((tblF499R2W2.EFiled) = True) And ((tblF499R2cW2c1.F499R2W2ID) Is Null)) ORDER BY tblF499R2W2.SocialSecurityNo;"

        Return SQLString
    End Function

    ''' <summary>
    ''' Lists first corrections that have no second correction yet. The corrected SSN is aliased as
    ''' SocialSecurityNo so the columns line up with the W-2 combo query. Here the comma is joined
    ''' to the first name by +, so a Null FirstNameCorr drops the comma, and SurnameCorr "A" gives
    ''' "A B" when MiddleNameCorr is "B".
    ''' </summary>
    Public Function qryF499R2cW2c_ComboBox() As String
        Dim SQLString As String

        SQLString = "SELECT DISTINCTROW tblF499R2cW2c1.F499R2cW2cID, tblF499R2cW2c1.SocialSecurityNoCorr AS SocialSecurityNo, tblF499R2cW2c1.SurnameCorr & ', ' + tblF499R2cW2c1.FirstNameCorr & ' ' & tblF499R2cW2c1.MiddleNameCorr AS NameW2 " & _
                    "FROM tblF499R2cW2c1 LEFT JOIN tblF499R2cW2c2 ON tblF499R2cW2c1.F499R2cW2cID = tblF499R2cW2c2.F499R2cW2cID WHERE ((tblF499R2cW2c2.F499R2cW2cID) Is Null) ORDER BY tblF499R2cW2c1.SocialSecurityNoCorr;"

        Return SQLString
    End Function

    ''' <summary>
    ''' FormType is pasted straight into the table names. "B" reads tblF4806B and tests its
    ''' correction table tblF4806Bc. Only e-filed rows with no correction row are returned.
    ''' </summary>
    Public Function qryF4806_ComboBox(ByVal FormType As Char) As String
        Dim SQLString As String

        SQLString = "SELECT DISTINCTROW tblF4806" & FormType & ".F4806ID, tblF4806" & FormType & _
                    ".PayeeSocialSecurity, tblF4806" & FormType & ".PayeeName FROM tblF4806" & FormType & " LEFT JOIN tblF4806" & FormType & _
                    "c ON tblF4806" & FormType & ".F4806ID = tblF4806" & FormType & "c.F4806ID WHERE(((tblF4806" & FormType & ".EFiled) = True) And ((tblF4806" & FormType & "c.F4806ID) Is Null)) ORDER BY tblF4806" & FormType & _
                    ".PayeeSocialSecurity;"

        Return SQLString
    End Function

    ''' <summary>
    ''' Saves qryElectronicFiling_F4806{FormType} holding the original rows with no correction, with
    ''' DuplicAmend set to an empty string. Its column list and order must match
    ''' qryElectronicFiling_F4806c exactly, because the _Union query combines the two by position.
    ''' </summary>
    Public Function qryElectronicFiling_F4806(ByVal FormType As Char) As String
        Dim SQLString As String

        SQLString = "CREATE PROCEDURE qryElectronicFiling_F4806" & FormType & " AS SELECT tblF4806" & FormType & ".F4806ID, tblF4806" & FormType & _
                                ".EntityID, tblF4806" & FormType & ".TypeOfWithholding, tblF4806" & FormType & ".PayeeSocialSecurity, tblF4806" & FormType & ".PayeeName, tblF4806" & FormType & _
                                ".PayeeAddress1, tblF4806" & FormType & ".PayeeAddress2, tblF4806" & FormType & ".PayeeCity, tblF4806" & FormType & ".PayeeState, tblF4806" & FormType & _
                                ".PayeeZipCode, tblF4806" & FormType & ".PayeeZipCodeExt, tblF4806" & FormType & ".BankAccountNumber, tblF4806" & FormType & ".ControlNumber, '' AS DuplicAmend, tblF4806" & FormType & _
                                ".F4806Paid01, tblF4806" & FormType & ".F4806Paid02, tblF4806" & FormType & ".F4806Paid03, tblF4806" & FormType & ".F4806Paid04, tblF4806" & FormType & _
                                ".F4806Paid05, tblF4806" & FormType & ".F4806Paid06, tblF4806" & FormType & ".F4806Paid07, tblF4806" & FormType & ".F4806Paid08, tblF4806" & FormType & _
                                ".F4806Paid09, tblF4806" & FormType & ".F4806Paid10, tblF4806" & FormType & ".F4806With01, tblF4806" & FormType & ".F4806With02, tblF4806" & FormType & _
                                ".F4806With03, tblF4806" & FormType & ".F4806With04, tblF4806" & FormType & ".F4806With05, tblF4806" & FormType & ".F4806With06, tblF4806" & FormType & _
                                ".F4806With07, tblF4806" & FormType & ".F4806With08, tblF4806" & FormType & ".F4806With09, tblF4806" & FormType & _
                                ".F4806With10 FROM tblF4806" & FormType & " LEFT JOIN tblF4806" & FormType & "c ON tblF4806" & _
                                FormType & ".F4806ID = tblF4806" & FormType & "c.F4806ID WHERE tblF4806" & FormType & "c.F4806ID Is Null"

        Return SQLString
    End Function

    ''' <summary>
    ''' Saves the correction side. Because the LEFT JOIN starts from the base table and keeps only
    ''' rows where the correction ID is Not Null, a correction row appears only when its base row
    ''' exists. Its values come from the c table, and DuplicAmend is 'A'.
    ''' </summary>
    Public Function qryElectronicFiling_F4806c(ByVal FormType As Char) As String
        Dim SQLString As String

        SQLString = "CREATE PROCEDURE qryElectronicFiling_F4806" & FormType & _
                    "c AS SELECT tblF4806" & FormType & _
                    "c.F4806ID, tblF4806" & FormType & _
                    "c.EntityID, tblF4806" & FormType & _
                    "c.TypeOfWithholding, tblF4806" & FormType & _
                    "c.PayeeSocialSecurity, tblF4806" & FormType & _
                    "c.PayeeName, tblF4806" & FormType & _
                    "c.PayeeAddress1, tblF4806" & FormType & _
                    "c.PayeeAddress2, tblF4806" & FormType & _
                    "c.PayeeCity, tblF4806" & FormType & _
                    "c.PayeeState, tblF4806" & FormType & _
                    "c.PayeeZipCode, tblF4806" & FormType & _
                    "c.PayeeZipCodeExt, tblF4806" & FormType & _
                    "c.BankAccountNumber, tblF4806" & FormType & _
                    "c.ControlNumber, 'A' AS DuplicAmend, tblF4806" & FormType & _
                    "c.F4806Paid01, tblF4806" & FormType & _
                    "c.F4806Paid02, tblF4806" & FormType & _
                    "c.F4806Paid03, tblF4806" & FormType & _
                    "c.F4806Paid04, tblF4806" & FormType & _
                    "c.F4806Paid05, tblF4806" & FormType & _
                    "c.F4806Paid06, tblF4806" & FormType & _
                    "c.F4806Paid07, tblF4806" & FormType & _
                    "c.F4806Paid08, tblF4806" & FormType & _
                    "c.F4806Paid09, tblF4806" & FormType & _
                    "c.F4806Paid10, tblF4806" & FormType & _
                    "c.F4806With01, tblF4806" & FormType & _
                    "c.F4806With02, tblF4806" & FormType & _
                    "c.F4806With03, tblF4806" & FormType & _
                    "c.F4806With04, tblF4806" & FormType & _
                    "c.F4806With05, tblF4806" & FormType & _
                    "c.F4806With06, tblF4806" & FormType & _
                    "c.F4806With07, tblF4806" & FormType & _
                    "c.F4806With08, tblF4806" & FormType & _
                    "c.F4806With09, tblF4806" & FormType & _
                    "c.F4806With10 FROM tblF4806" & FormType & _
                    " LEFT JOIN tblF4806" & FormType & "c ON tblF4806" & FormType & ".F4806ID = tblF4806" & FormType & "c.F4806ID WHERE tblF4806" & FormType & "c.F4806ID Is Not Null"

        Return SQLString
    End Function

    ''' <summary>
    ''' Requires both procedures above to exist for the same FormType. UNION removes rows that are
    ''' identical in every column. DuplicAmend ('' versus 'A') keeps an original and a correction
    ''' from merging with each other.
    ''' </summary>
    Public Function qryElectronicFiling_F4806_Union(ByVal FormType As Char) As String
        Dim SQLString As String

        SQLString = "CREATE PROCEDURE qryElectronicFiling_F4806" & FormType & "_Union AS SELECT qryElectronicFiling_F4806" & FormType & _
                    ".* FROM qryElectronicFiling_F4806" & FormType & " UNION  SELECT qryElectronicFiling_F4806" & _
                            FormType & "c.* FROM qryElectronicFiling_F4806" & FormType & "c"

        Return SQLString
    End Function

    ''' <summary>
    ''' Reads the _Union procedure, so qryElectronicFiling_F4806_Union must have been created for
    ''' this FormType. For each EntityID and TypeOfWithholding it sums each of the ten columns, then
    ''' adds those sums. Example: two rows with Paid01 of 100 and 50 and every other Paid column 0
    ''' give TotalAmountPaid 150 and TotalRecords 2. A column that is all Null in a group sums to
    ''' Null, which makes the whole total Null. Count skips Null SSNs.
    ''' </summary>
    Public Function qryElectronicFiling_F4805(ByVal FormType As Char) As String
        Dim SQLString As String

        SQLString = "SELECT EntityID, TypeOfWithholding, (Sum([F4806Paid01])+Sum([F4806Paid02])+Sum([F4806Paid03])+Sum([F4806Paid04])+Sum([F4806Paid05])+Sum([F4806Paid06])+Sum([F4806Paid07])+Sum([F4806Paid08])+Sum([F4806Paid09])+Sum([F4806Paid10]))AS TotalAmountPaid, " & _
                    "(Sum([F4806With01])+Sum([F4806With02])+Sum([F4806With03])+Sum([F4806With04])+Sum([F4806With05])+Sum([F4806With06])+Sum([F4806With07])+Sum([F4806With08])+Sum([F4806With09])+Sum([F4806With10])) AS TotalAmountWith, " & _
                    "Count(PayeeSocialSecurity) AS TotalRecords FROM qryElectronicFiling_F4806" & FormType & _
                    "_Union GROUP BY EntityID, TypeOfWithholding"

        Return SQLString
    End Function

    ''' <summary>
    ''' Totals the whole W-2 table in one row, with no filter on EFiled or on corrections. On an
    ''' empty table, NumberOfRecords is 0 and every Sum is Null.
    ''' </summary>
    Public Function qryElectronicFiling_W2() As String
        Dim SQLString As String

        SQLString = "SELECT Count(tblF499R2W2.F499R2W2ID) AS NumberOfRecords, Sum(tblF499R2W2.CostPensionAnnuity) AS CostPensionAnnuity, Sum(tblF499R2W2.Wages) AS Wages, " & _
                    "Sum(tblF499R2W2.Commissions) AS Commissions, Sum(tblF499R2W2.Allowances) AS Allowances, Sum(tblF499R2W2.Tips) AS Tips, " & _
                    "Sum(tblF499R2W2.ReimbursedExpenses) AS ReimbursedExpenses, Sum(tblF499R2W2.TaxWithheld) AS TaxWithheld, Sum(tblF499R2W2.RetirementFund) AS RetirementFund, " & _
                    "Sum(tblF499R2W2.ContCODAPlans) AS ContCODAPlans, Sum(tblF499R2W2.SocSecWages) AS SocSecWages, Sum(tblF499R2W2.SocSecTaxWithheld) AS SocSecTaxWithheld, " & _
                    "Sum(tblF499R2W2.MedWagesTips) AS MedWagesTips, Sum(tblF499R2W2.MedTaxWithheld) AS MedTaxWithheld, Sum(tblF499R2W2.SocSecTips) AS SocSecTips, " & _
                    "Sum(tblF499R2W2.UncSocSecTaxTips) AS UncSocSecTaxTips, Sum(tblF499R2W2.UncMedTaxTips) AS UncMedTaxTips " & _
                    "FROM tblF499R2W2;"

        Return SQLString
    End Function

    ''' <summary>
    ''' Always reads the B union. qryElectronicFiling_F4806_Union must already have been run with
    ''' "B"c. Rows are summed per EntityID, column by column, without combining the ten columns.
    ''' </summary>
    Public Function qrySummary_F4806B1() As String
        Return "SELECT EntityID,Sum(F4806Paid01) AS SumOfF4806Paid01, Sum(F4806Paid02) AS SumOfF4806Paid02, Sum(F4806Paid03) AS SumOfF4806Paid03, " & _
               "Sum(F4806Paid04) AS SumOfF4806Paid04, Sum(F4806Paid05) AS SumOfF4806Paid05, Sum(F4806Paid06) AS SumOfF4806Paid06, " & _
               "Sum(F4806Paid07) AS SumOfF4806Paid07, Sum(F4806Paid08) AS SumOfF4806Paid08, Sum(F4806Paid09) AS SumOfF4806Paid09, " & _
               "Sum(F4806Paid10) AS SumOfF4806Paid10, Sum(F4806With01) AS SumOfF4806With01, Sum(F4806With02) AS SumOfF4806With02, " & _
               "Sum(F4806With03) AS SumOfF4806With03, Sum(F4806With04) AS SumOfF4806With04, Sum(F4806With05) AS SumOfF4806With05, " & _
               "Sum(F4806With06) AS SumOfF4806With06, Sum(F4806With07) AS SumOfF4806With07, Sum(F4806With08) AS SumOfF4806With08, " & _
               "Sum(F4806With09) AS SumOfF4806With09, Sum(F4806With10) AS SumOfF4806With10 FROM qryElectronicFiling_F4806B_Union " & _
               "GROUP BY EntityID;"
    End Function

    ''' <summary>
    ''' Same shape as the B summary, but always reads qryElectronicFiling_F4806C_Union, so the union
    ''' must exist for "C"c.
    ''' </summary>
    Public Function qrySummary_F48030() As String
        Return "SELECT EntityID,Sum(F4806Paid01) AS SumOfF4806Paid01, Sum(F4806Paid02) AS SumOfF4806Paid02, Sum(F4806Paid03) AS SumOfF4806Paid03, " & _
               "Sum(F4806Paid04) AS SumOfF4806Paid04, Sum(F4806Paid05) AS SumOfF4806Paid05, Sum(F4806Paid06) AS SumOfF4806Paid06, " & _
               "Sum(F4806Paid07) AS SumOfF4806Paid07, Sum(F4806Paid08) AS SumOfF4806Paid08, Sum(F4806Paid09) AS SumOfF4806Paid09, " & _
               "Sum(F4806Paid10) AS SumOfF4806Paid10, Sum(F4806With01) AS SumOfF4806With01, Sum(F4806With02) AS SumOfF4806With02, " & _
               "Sum(F4806With03) AS SumOfF4806With03, Sum(F4806With04) AS SumOfF4806With04, Sum(F4806With05) AS SumOfF4806With05, " & _
               "Sum(F4806With06) AS SumOfF4806With06, Sum(F4806With07) AS SumOfF4806With07, Sum(F4806With08) AS SumOfF4806With08, " & _
               "Sum(F4806With09) AS SumOfF4806With09, Sum(F4806With10) AS SumOfF4806With10 FROM qryElectronicFiling_F4806C_Union " & _
               "GROUP BY EntityID;"
    End Function

    ''' <summary>
    ''' First stage of the W-2 summary chain. It counts and totals only W-2 rows with no
    ''' first-correction row, so a corrected W-2 is counted in a later stage instead. The column
    ''' order here must match the two correction summaries for the union.
    ''' </summary>
    Public Function qryF499R2W2Summary_NoCorr() As String
        Return "CREATE PROCEDURE qryF499R2W2Summary_NoCorr AS SELECT Count(tblF499R2W2.F499R2W2ID) AS TotalW2, " & _
               "Sum(tblF499R2W2.Wages) AS Wages, Sum(tblF499R2W2.Commissions) AS Commissions, " & _
               "Sum(tblF499R2W2.Allowances) AS Allowances, Sum(tblF499R2W2.Tips) AS Tips, Sum(tblF499R2W2.ReimbursedExpenses) AS ReimbursedExpenses , " & _
               "Sum(tblF499R2W2.TaxWithheld) AS TaxWithheld, Sum(tblF499R2W2.RetirementFund) AS RetirementFund, Sum(tblF499R2W2.ContCODAPlans) AS ContCODAPlans " & _
               "FROM tblF499R2W2 LEFT JOIN tblF499R2cW2c1 ON tblF499R2W2.F499R2W2ID = tblF499R2cW2c1.F499R2W2ID " & _
               "WHERE (((tblF499R2cW2c1.F499R2W2ID) Is Null));"
    End Function

    ''' <summary>
    ''' Saves qryF499R2cW2c1 or qryF499R2cW2c2. String.Format fills every {0} with CorrNum, so any
    ''' literal brace added to this text would need escaping. The ID column depends on CorrNum: 1
    ''' selects F499R2cW2cID, while any other value selects F499R2cW2cIDCorr. Each amount takes the
    ''' corrected value only when its flag is True; for example, WagesFlag True, Wages 1000 and
    ''' WagesCorr 1200 give Wages 1200.
    ''' </summary>
    Public Function qryF499R2cW2c(ByVal CorrNum As Integer) As String
        Return String.Format("CREATE PROCEDURE qryF499R2cW2c{0} AS SELECT tblF499R2cW2c{0}." & _
                                                IIf(CorrNum = 1, "F499R2cW2cID", "F496M1bZ3dASWdcg") & _
                                               ",  iif(tblF499R2cW2c{0}.WagesFlag=True,tblF499R2cW2c{0}.WagesCorr,tblF499R2cW2c{0}.Wages) AS Wages, " & _
                                               "iif(tblF499R2cW2c{0}.CommissionsFlag=True,tblF499R2cW2c{0}.CommissionsCorr,tblF499R2cW2c{0}.Commissions) AS Commissions, " & _
                                               "iif(tblF499R2cW2c{0}.AllowancesFlag=True,tblF499R2cW2c{0}.AllowancesCorr,tblF499R2cW2c{0}.Allowances) AS Allowances, " & _
                                               "iif(tblF499R2cW2c{0}.TipsFlag=True,tblF499R2cW2c{0}.TipsCorr,tblF499R2cW2c{0}.Tips) AS Tips, " & _
                                               "iif(tblF499R2cW2c{0}.ReimbursedExpensesFlag=True,tblF499R2cW2c{0}.ReimbursedExpensesCorr,tblF499R2cW2c{0}.ReimbursedExpenses) AS ReimbursedExpenses, " & _
                                               "iif(tblF499R2cW2c{0}.TaxWithheldFlag=True,tblF499R2cW2c{0}.TaxWithheldCorr,tblF499R2cW2c{0}.TaxWithheld) AS TaxWithheld, " & _
                                               "iif(tblF499R2cW2c{0}.RetirementFundFlag=True,tblF499R2cW2c{0}.RetirementFundCorr,tblF499R2cW2c{0}.RetirementFund) AS RetirementFund, " & _
                                               "iif(tblF499R2cW2c{0}.ContCODAPlansFlag=True,tblF499R2cW2c{0}.ContCODAPlansCorr,tblF499R2cW2c{0}.ContCODAPlans) AS ContCODAPlans " & _
                                               "FROM tblF499R2cW2c{0};", CorrNum)
    End Function

    ''' <summary>
    ''' Reads the saved qryF499R2cW2c1, so qryF499R2cW2c(1) must run first. It keeps first
    ''' corrections that have no second-correction row, so a W-2 corrected twice is counted only in
    ''' the second-correction stage.
    ''' </summary>
    Public Function qryF499R2W2Summary_FirstCorr() As String
        Return "CREATE PROCEDURE qryF499R2W2Summary_FirstCorr AS SELECT Count(qryF499R2cW2c1.F499R2cW2cID) AS TotalW2, " & _
                    "Sum(qryF499R2cW2c1.Wages) AS Wages, Sum(qryF499R2cW2c1.Commissions) AS Commissions, Sum(qryF499R2cW2c1.Allowances) AS Allowances, " & _
                    "Sum(qryF499R2cW2c1.Tips) AS Tips, Sum(qryF499R2cW2c1.ReimbursedExpenses) AS ReimbursedExpenses, Sum(qryF499R2cW2c1.TaxWithheld) AS TaxWithheld, " & _
                    "Sum(qryF499R2cW2c1.RetirementFund) AS RetirementFund, Sum(qryF499R2cW2c1.ContCODAPlans) AS ContCODAPlans " & _
                    "FROM qryF499R2cW2c1 LEFT JOIN tblF499R2cW2c2 ON qryF499R2cW2c1.F499R2cW2cID = tblF499R2cW2c2.F499R2cW2cID " & _
                    "WHERE (((tblF499R2cW2c2.F499R2cW2cID) Is Null));"
    End Function

    ''' <summary>
    ''' Reads qryF499R2cW2c2, created by qryF499R2cW2c(2). It counts on F499R2cW2cIDCorr because
    ''' that is the ID column exposed for CorrNum values other than 1.
    ''' </summary>
    Public Function qryF499R2W2Summary_SecondCorr() As String
        Return "CREATE PROCEDURE qryF499R2W2Summary_SecondCorr AS SELECT Count(qryF499R2cW2c2.F496M1bZ3dASWdcg) AS TotalW2, " & _
                    "Sum(qryF499R2cW2c2.Wages) AS Wages, Sum(qryF499R2cW2c2.Commissions) AS Commissions, Sum(qryF499R2cW2c2.Allowances) AS Allowances, " & _
                    "Sum(qryF499R2cW2c2.Tips) AS Tips, Sum(qryF499R2cW2c2.ReimbursedExpenses) AS ReimbursedExpenses, Sum(qryF499R2cW2c2.TaxWithheld) AS TaxWithheld, " & _
                    "Sum(qryF499R2cW2c2.RetirementFund) AS RetirementFund, Sum(qryF499R2cW2c2.ContCODAPlans) AS ContCODAPlans " & _
                    "FROM qryF499R2cW2c2"
    End Function

    ''' <summary>
    ''' UNION ALL keeps all three summary rows. Plain UNION would merge two stages that happened to
    ''' produce identical rows, for example two stages each with a count of 0 and Null sums. That
    ''' would drop a stage from the later total.
    ''' </summary>
    Public Function qryF499R2W2Summary_Union() As String
        Return "CREATE PROCEDURE qryF499R2W2Summary_Union AS SELECT * FROM qryF499R2W2Summary_NoCorr UNION ALL " & _
               "SELECT * FROM qryF499R2W2Summary_FirstCorr UNION ALL SELECT * FROM qryF499R2W2Summary_SecondCorr"
    End Function

    ''' <summary>
    ''' Adds the three stage rows, so each W-2 is counted once under its latest stage as the joins
    ''' select it. Sum skips Null, so an empty stage adds nothing. For example, stage counts of 10,
    ''' 3 and 1 give TotalW2 14.
    ''' </summary>
    Public Function qrySummary_F499R3() As String
        Return "CREATE PROCEDURE qrySummary_F499R3 AS SELECT Sum(qryF499R2W2Summary_Union.TotalW2) AS TotalW2, " & _
               "Sum(qryF499R2W2Summary_Union.Wages) AS TotalWages, Sum(qryF499R2W2Summary_Union.Commissions) AS TotalCommissions, " & _
               "Sum(qryF499R2W2Summary_Union.Allowances) AS TotalAllowances, Sum(qryF499R2W2Summary_Union.Tips) AS TotalTips, " & _
               "Sum(qryF499R2W2Summary_Union.ReimbursedExpenses) AS TotalReimbursedExpenses, Sum(qryF499R2W2Summary_Union.TaxWithheld) AS TotalTaxWithheld, " & _
               "Sum(qryF499R2W2Summary_Union.RetirementFund) AS TotalRetirementFund, Sum(qryF499R2W2Summary_Union.ContCODAPlans) AS TotalContCODAPlans " & _
               "FROM qryF499R2W2Summary_Union"
    End Function

    ''' <summary>
    ''' Keeps the highest ConfirmationID for each FormType.
    ''' </summary>
    Public Function qryLastInternetEF() As String
        Return "CREATE PROCEDURE qryLastInternetEF AS SELECT Max(tblEFConfirmation.ConfirmationID) AS ConfirmationID, tblEFConfirmation.FormType FROM(tblEFConfirmation) GROUP BY tblEFConfirmation.FormType;"
    End Function

    ''' <summary>
    ''' Joins on ConfirmationID alone and then filters by FormType, returning the full row of the
    ''' latest confirmation for that form type. qryLastInternetEF must already be saved. Doubling
    ''' each single quote keeps a quote inside FormType within the string literal.
    ''' </summary>
    Public Function qryInternetEFConfirmation(ByVal FormType As String) As String
        Return "SELECT tblEFConfirmation.* FROM tblEFConfirmation INNER JOIN qryLastInternetEF ON tblEFConfirmation.ConfirmationID=qryLastInternetEF.ConfirmationID WHERE tblEFConfirmation.FormType='" & Replace(FormType, "'", "''") & "'"
    End Function
End Module
