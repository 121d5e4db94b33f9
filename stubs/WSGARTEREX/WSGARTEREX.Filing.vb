' Stands in for the electronic-filing members of the remote filing web service WSGARTEREX.WSGARTEREX
' (the rest of the stand-in and its store are in WSGARTEREX.vb). Each filing is a row of the store's
' table Filings: the master opens it under a new confirmation number, the detail rows are kept with
' it, validation compares their count with the count the sender gives, and confirmation records the
' status and the date.
Imports System.IO

Namespace WSGARTEREX
    Partial Public Class WSGARTEREX

        'Keeps the totals under a new confirmation number, which it returns.
        Public Function ElectronicFilingMaster(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String) As Integer
            Dim ds As DataSet = LoadStore()
            Dim t As DataTable = Filings(ds)
            Dim Number As Integer = 1

            Employer(ds, SSN, PIN)
            If t.Rows.Count > 0 Then Number = CInt(t.Compute("Max(ConfirmationNumber)", "")) + 1
            t.Rows.Add(New Object() {Number, SSN, strXML})
            SaveStore(ds)
            Return Number
        End Function

        'Keeps the rows under the confirmation number they carry; returns how many it received.
        Public Function ElectronicFilingDetail(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String) As Integer
            Dim ds As DataSet = LoadStore()
            Dim Detail As New DataSet
            Dim f As DataRow

            Detail.ReadXml(New StringReader(strXML))
            If Detail.Tables.Count = 0 Then Return 0
            f = Filing(ds, SSN, PIN, CInt(Detail.Tables(0).Rows(0)("ConfirmationNumber")))
            f("Detail") = strXML
            f("RowsReceived") = Detail.Tables(0).Rows.Count
            SaveStore(ds)
            Return Detail.Tables(0).Rows.Count
        End Function

        '1 when the rows received are as many as the sender counted, 0 otherwise.
        Public Function ElectronicFilingValidation(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal FormType As String, ByVal TotalRecords As Integer) As Short
            Dim ds As DataSet = LoadStore()
            Dim f As DataRow = Filing(ds, SSN, PIN, ConfirmationNumber)

            f("FormType") = FormType
            SaveStore(ds)
            If Not f.IsNull("RowsReceived") AndAlso CInt(f("RowsReceived")) = TotalRecords Then Return 1
            Return 0
        End Function

        Public Function ElectronicFilingConfirmation(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal EFStatus As Short) As Date
            Dim ds As DataSet = LoadStore()
            Dim f As DataRow = Filing(ds, SSN, PIN, ConfirmationNumber)

            f("EFStatus") = EFStatus
            f("ConfirmationDate") = Now
            SaveStore(ds)
            Return f("ConfirmationDate")
        End Function

        Private Shared Function Filings(ByVal ds As DataSet) As DataTable
            If ds.Tables.Contains("Filings") Then Return ds.Tables("Filings")
            Dim t As DataTable = ds.Tables.Add("Filings")
            t.Columns.Add("ConfirmationNumber", GetType(Integer))
            For Each c As String In New String() {"EIN", "Master", "Detail", "FormType"}
                t.Columns.Add(c, GetType(String))
            Next
            t.Columns.Add("RowsReceived", GetType(Integer))
            t.Columns.Add("EFStatus", GetType(Short))
            t.Columns.Add("ConfirmationDate", GetType(Date))
            Return t
        End Function

        'The employer's filing with that number; an unknown one is refused.
        Private Shared Function Filing(ByVal ds As DataSet, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer) As DataRow
            Employer(ds, SSN, PIN)
            For Each f As DataRow In Filings(ds).Rows
                If CInt(f("ConfirmationNumber")) = ConfirmationNumber AndAlso CStr(f("EIN")) = SSN Then Return f
            Next
            Throw New ArgumentException("Confirmation number " & ConfirmationNumber & " was not received.")
        End Function

    End Class
End Namespace
