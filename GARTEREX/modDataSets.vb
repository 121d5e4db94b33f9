Imports System.Data.OleDb

Module modDataSets

    'DataSet factories: each DataSet holds one table named after the table of the company file ***********************************

    'A new empty table: the columns come from Fill
    Private Function NewDS(ByVal TableName As String) As DataSet
        Dim DS As New DataSet
        DS.Tables.Add(TableName)
        Return DS
    End Function

    'The table with the columns of the company file and the values of a new row (amounts 0, flags False, EntityID 1)
    Private Function FileTableDS(ByVal TableName As String, Optional ByVal TypeOfWithholding As Integer = 0) As DataSet
        Dim DS As New DataSet
        Dim daSchema As New OleDbDataAdapter
        daSchema.SelectCommand = New OleDbCommand("SELECT * FROM " & TableName & " WHERE 1=0", Conn)
        OpenConnection()
        daSchema.Fill(DS)
        CloseConnection()
        daSchema.Dispose()
        DS.Tables(0).TableName = TableName
        For Each col As DataColumn In DS.Tables(0).Columns
            If col.DataType Is GetType(Decimal) Then col.DefaultValue = 0D
            If col.DataType Is GetType(Boolean) Then col.DefaultValue = False
        Next
        DS.Tables(0).Columns("EntityID").DefaultValue = 1
        If TypeOfWithholding <> 0 Then DS.Tables(0).Columns("TypeOfWithholding").DefaultValue = TypeOfWithholding
        Return DS
    End Function

    'The withholding type of each 480.6 form: A 2, B 3, C 5
    Private Function WithholdingType(ByVal FormType As String) As Integer
        Return Choose(InStr("ABC", UCase(FormType)), 2, 3, 5)
    End Function

    'Built before the company file exists (new company), so the columns are declared here
    Public Function Create_tblEntityInfoDS() As DataSet
        Dim DS As DataSet = NewDS("tblEntityInfo")
        Dim colName As String
        DS.Tables(0).Columns.Add("EntityID", GetType(Long))
        For Each colName In New String() {"CompanyName", "CompanyIDNumber", "CompanyAddress1", "CompanyAddress2", "CompanyCity", "CompanyState", _
                                          "CompanyZipCode", "CompanyZipCodeExt", "CompanyPhone", "CompanyTypeofBusiness", "SpecialistNumber", "PINSocSec"}
            DS.Tables(0).Columns.Add(colName, GetType(String))
        Next
        DS.Tables(0).Columns.Add("OperClosingDate", GetType(Date))
        For Each colName In New String() {"ClosingBussInd", "EditedFlag", "EmployerCode", "PreparerCode", "ContactPerson", "ContactPhone", "EmployerPIN"}
            DS.Tables(0).Columns.Add(colName, GetType(String))
        Next
        Return DS
    End Function

    Public Function Create_tblF4806DS(ByVal FormType As String) As DataSet
        Return FileTableDS("tblF4806" & FormType, WithholdingType(FormType))
    End Function

    Public Function Create_tblF4806cDS(ByVal FormType As String) As DataSet
        Return FileTableDS("tblF4806" & FormType & "c", WithholdingType(FormType))
    End Function

    Public Function Create_tblF499R2W2DS() As DataSet
        Return FileTableDS("tblF499R2W2")
    End Function

    'CorrNum 1: first correction (tblF499R2cW2c1), 2: second correction (tblF499R2cW2c2)
    Public Function Create_tblF499R2W2cDS(ByVal CorrNum As Integer) As DataSet
        Return FileTableDS("tblF499R2cW2c" & CorrNum)
    End Function

    Public Function Create_tblF499R3DS() As DataSet
        Return NewDS("tblF499R3")
    End Function

    Public Function Create_tblF4806B1DS() As DataSet
        Return NewDS("tblF4806B1")
    End Function

    Public Function Create_tblF48030DS() As DataSet
        Return NewDS("tblF48030")
    End Function

    Public Function Create_tblControlNumbersDS() As DataSet
        Return NewDS("tblControlNumbers")
    End Function

    'Kept in ProxySettings.xml, not in the company file
    Public Function Create_tblProxySettingsDS() As DataSet
        Dim DS As DataSet = NewDS("tblProxySettings")
        DS.Tables(0).Columns.Add("ProxyActive", GetType(Boolean))
        For Each colName As String In New String() {"ProxyServer", "ProxyDomain", "ProxyUser", "ProxyPass"}
            DS.Tables(0).Columns.Add(colName, GetType(String))
        Next
        Return DS
    End Function

    'The table of DataArray
    Public Function CreateTable() As DataTable
        Dim tbl As New DataTable
        tbl.Columns.Add("PayeeSocialSecurity", GetType(String))
        tbl.Columns.Add("PayeeName", GetType(String))
        tbl.Columns.Add("F4806ID", GetType(Long))
        Return tbl
    End Function

    'Creates the company file from Schema.sql (beside the program), then the saved queries of modQueryDefinitions, each after
    'the ones it reads. Conn is left on the new file.
    Public Sub CreateCompanyDatabase(ByVal FilePath As String)
        Dim SQL As String
        Dim FormType As Char

        'An empty file is an empty database
        IO.File.Create(FilePath).Close()
        InitializeConnection(GetConnectionString(FilePath))
        ExecuteSQLStatement(IO.File.ReadAllText(GetApplicationPath() & "\Schema.sql"))

        For Each FormType In "ABC"
            ExecuteSQLStatement(qryElectronicFiling_F4806(FormType))
            ExecuteSQLStatement(qryElectronicFiling_F4806c(FormType))
            ExecuteSQLStatement(qryElectronicFiling_F4806_Union(FormType))
        Next
        For Each SQL In New String() {qryF499R2cW2c(1), qryF499R2cW2c(2), qryF499R2W2Summary_NoCorr(), qryF499R2W2Summary_FirstCorr(), _
                                      qryF499R2W2Summary_SecondCorr(), qryF499R2W2Summary_Union(), qrySummary_F499R3(), qryLastInternetEF()}
            ExecuteSQLStatement(SQL)
        Next
    End Sub

End Module
