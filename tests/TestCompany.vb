' A new company file for a test, made the way the program makes one (CreateCompanyDatabase) and
' filled through the program's own data path (PopulateDataset + UpdateDataset).
Public Module TestCompany

    ' The sample employer: one of the employers the filing service stand-in knows.
    Public Const SampleEIN As String = "660000001"
    Public Const SamplePIN As String = "482915"
    Public Const SampleName As String = "COMERCIAL LA ESPERANZA INC"

    ' New data folder, AppInfo.DataPath/LastOpen set, the file created, tblEntityInfo row 1 with the
    ' sample employer, control-number ranges for 98/99/3/5, AppInfo.FormType set. Conn is on the file.
    Public Function NewCompanyFile(Optional ByVal FormType As Integer = 3) As String
        Install()
        AppInfo.DataPath = NewDataFolder()
        AppInfo.LastOpen = SampleEIN
        AppInfo.FormType = FormType
        If AppInfo.Language = "" Then AppInfo.Language = SpaLang
        Dim path As String = AppInfo.DataPath & "\" & AppInfo.LastOpen & FileExtension
        CreateCompanyDatabase(path)
        AddRow(Create_tblEntityInfoDS(), "EntityID", 1, "CompanyName", SampleName, "CompanyIDNumber", SampleEIN, "EmployerPIN", SamplePIN,
               "CompanyAddress1", "CALLE LUNA 100", "CompanyCity", "SAN JUAN", "CompanyState", "PR", "CompanyZipCode", "00901",
               "CompanyPhone", "7875551234", "CompanyTypeofBusiness", "3", "SpecialistNumber", "12345", "PINSocSec", "12345678",
               "EmployerCode", "R", "PreparerCode", "L", "ContactPerson", "JUAN DEL PUEBLO", "ContactPhone", "7875554321", "EditedFlag", "1", "ClosingBussInd", "0")
        AddRow(Create_tblControlNumbersDS(), "ControlFormID", 98, "ControlPrefix", "A", "ControlFrom", 1, "ControlTo", 1000, "ControlMax", 0)
        AddRow(Create_tblControlNumbersDS(), "ControlFormID", 99, "ControlPrefix", "B", "ControlFrom", 1, "ControlTo", 1000, "ControlMax", 0)
        AddRow(Create_tblControlNumbersDS(), "ControlFormID", 3, "ControlFrom", 10001, "ControlTo", 11000, "ControlMax", 0)
        AddRow(Create_tblControlNumbersDS(), "ControlFormID", 5, "ControlFrom", 20001, "ControlTo", 21000, "ControlMax", 0)
        Return path
    End Function

    ' Adds one row (column, value, column, value, ...) to the factory's table and saves it.
    Public Sub AddRow(ByVal ds As DataSet, ByVal ParamArray values() As Object)
        Dim table As String = ds.Tables(0).TableName
        ds = PopulateDataset(ds, "SELECT * FROM " & table)
        Dim row As DataRow = ds.Tables(0).NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ds.Tables(0).Rows.Add(row)
        UpdateDataset(ds, table)
    End Sub

End Module
