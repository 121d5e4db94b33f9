' Stands in for the remote filing web service WSGARTEREX.WSGARTEREX (a SOAP server that cannot be
' had here; it also signs the employers in). It works in-process on a small store kept in
' WSGARTEREX.Store.xml beside the program; its employers come from WSGARTEREX.Employers.txt, shipped
' beside it (EIN|PIN|company name, one a line). No address is called. The electronic-filing members
' are in WSGARTEREX.Filing.vb.
Imports System.IO
Imports System.Net

Namespace WSGARTEREX
    Partial Public Class WSGARTEREX

        'How many control numbers one range holds.
        Private Const RangeSize As Integer = 1000

        Public Property Proxy As IWebProxy

        Public Shared ReadOnly Property StorePath As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSGARTEREX.Store.xml")
            End Get
        End Property

        'The store; its table Employers has a row for each employer of the data file, with the forms
        'created (FType: 1 W-2, 2 480, 3 both), the ranges handed out, the flags and the edit lock.
        Public Shared Function LoadStore() As DataSet
            Dim ds As New DataSet("WSGARTEREX")
            If File.Exists(StorePath) Then
                ds.ReadXml(StorePath, XmlReadMode.ReadSchema)
            Else
                Dim t As DataTable = ds.Tables.Add("Employers")
                For Each c As String In New String() {"EIN", "PIN", "CompanyName", "ContactPerson", "ContactPhone", "BeginningControlNumber", "EndingControlNumber", "W2BeginningControlNumber", "W2EndingControlNumber"}
                    t.Columns.Add(c, GetType(String))
                Next
                t.Columns.Add("FType", GetType(Short)).DefaultValue = 0
                For Each c As String In New String() {"UnlockedFlagW2", "UnlockedFlag480", "EditInfoLocked"}
                    t.Columns.Add(c, GetType(Boolean)).DefaultValue = False
                Next
            End If
            For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WSGARTEREX.Employers.txt"))
                Dim f() As String = line.Split("|"c)
                If f.Length = 3 AndAlso ds.Tables("Employers").Select("EIN = '" & f(0).Replace("'", "''") & "'").Length = 0 Then
                    ds.Tables("Employers").Rows.Add(New Object() {f(0).Trim, f(1).Trim, f(2).Trim})
                End If
            Next
            Return ds
        End Function

        Public Shared Sub SaveStore(ByVal ds As DataSet)
            ds.WriteXml(StorePath, XmlWriteMode.WriteSchema)
        End Sub

        'The employer's row when EIN and PIN are those of the store; Nothing otherwise.
        Public Shared Function FindEmployer(ByVal ds As DataSet, ByVal SSN As String, ByVal PIN As String) As DataRow
            For Each r As DataRow In ds.Tables("Employers").Rows
                If CStr(r("EIN")) = SSN AndAlso CStr(r("PIN")) = PIN Then Return r
            Next
            Return Nothing
        End Function

        'As FindEmployer, but a caller the store does not know is refused as the service refuses it.
        Friend Shared Function Employer(ByVal ds As DataSet, ByVal SSN As String, ByVal PIN As String) As DataRow
            Dim r As DataRow = FindEmployer(ds, SSN, PIN)
            If r Is Nothing Then Throw New UnauthorizedAccessException("Employer " & SSN & ": EIN or PIN not valid.")
            Return r
        End Function

        Public Function CheckInternetConnection() As String
            Return "HOLA"
        End Function

        Public Function AuthenticateEmployer(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByRef CompanyName As String, ByRef FType As Short, ByRef UnlockedFlagW2 As Boolean, ByRef UnlockedFlag480 As Boolean) As Boolean
            Dim r As DataRow = FindEmployer(LoadStore(), SSN, PIN)
            If r Is Nothing Then Return False
            CompanyName = r("CompanyName")
            FType = r("FType")
            UnlockedFlagW2 = r("UnlockedFlagW2")
            UnlockedFlag480 = r("UnlockedFlag480")
            Return True
        End Function

        'True when any of the forms of intType was already created for the employer.
        Public Function VerifyFilesCreated(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal intType As Integer) As Boolean
            Return (Employer(LoadStore(), SSN, PIN)("FType") And intType) <> 0
        End Function

        'Records the forms as created and hands out a range for each kind that has none yet: W-2 in
        'Beginning/EndingControlNumber, 480 in W2Beginning/W2EndingControlNumber.
        Public Sub MarkFilesCreated(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal intForm As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String, ByRef W2BeginningControlNumber As String, ByRef W2EndingControlNumber As String, ByRef BeginningControlNumber As String, ByRef EndingControlNumber As String)
            Dim ds As DataSet = LoadStore()
            Dim r As DataRow = Employer(ds, SSN, PIN)
            r("FType") = r("FType") Or intForm
            r("ContactPerson") = ContactPerson
            r("ContactPhone") = ContactPhone
            If (intForm And 1) <> 0 AndAlso r.IsNull("BeginningControlNumber") Then HandOut(ds, r, "")
            If (intForm And 2) <> 0 AndAlso r.IsNull("W2BeginningControlNumber") Then HandOut(ds, r, "W2")
            SaveStore(ds)
            Ranges(r, W2BeginningControlNumber, W2EndingControlNumber, BeginningControlNumber, EndingControlNumber)
        End Sub

        Public Sub GetControlNumbers(ByVal key As String, ByVal SSN As String, ByVal PIN As String, ByVal intForm As Integer, ByRef W2BeginningControlNumber As String, ByRef W2EndingControlNumber As String, ByRef BeginningControlNumber As String, ByRef EndingControlNumber As String)
            Ranges(Employer(LoadStore(), SSN, PIN), W2BeginningControlNumber, W2EndingControlNumber, BeginningControlNumber, EndingControlNumber)
        End Sub

        'True while the company information may still be edited.
        Public Function GetEditInfoFlag(ByVal key As String, ByVal SSN As String, ByVal PIN As String) As Boolean
            Return Not Employer(LoadStore(), SSN, PIN)("EditInfoLocked")
        End Function

        Public Sub LockEditInfoFlag(ByVal key As String, ByVal SSN As String, ByVal PIN As String)
            Dim ds As DataSet = LoadStore()
            Employer(ds, SSN, PIN)("EditInfoLocked") = True
            SaveStore(ds)
        End Sub

        'The next free range: after the last number handed out to any employer.
        Private Shared Sub HandOut(ByVal ds As DataSet, ByVal r As DataRow, ByVal Kind As String)
            Dim Last As Integer = 0
            For Each e As DataRow In ds.Tables("Employers").Rows
                For Each c As String In New String() {"EndingControlNumber", "W2EndingControlNumber"}
                    If Not e.IsNull(c) Then Last = Math.Max(Last, CInt(e(c)))
                Next
            Next
            r(Kind & "BeginningControlNumber") = CStr(Last + 1)
            r(Kind & "EndingControlNumber") = CStr(Last + RangeSize)
        End Sub

        Private Shared Sub Ranges(ByVal r As DataRow, ByRef W2Beginning As String, ByRef W2Ending As String, ByRef Beginning As String, ByRef Ending As String)
            W2Beginning = TryCast(r("W2BeginningControlNumber"), String)
            W2Ending = TryCast(r("W2EndingControlNumber"), String)
            Beginning = TryCast(r("BeginningControlNumber"), String)
            Ending = TryCast(r("EndingControlNumber"), String)
        End Sub

    End Class
End Namespace
