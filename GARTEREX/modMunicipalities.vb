Module modMunicipalities

    ''' <summary>
    ''' The municipal codes of Puerto Rico for frm48030's municipality list: a table with MunCode
    ''' and MunName, read from Municipalities.txt beside the program (one "code,name" a line).
    ''' </summary>
    Public Function GetMunicipalityCodesDS() As DataSet
        Dim DS As New DataSet
        Dim Tbl As DataTable = DS.Tables.Add("tblMunicipalities")
        Tbl.Columns.Add("MunCode", GetType(String))
        Tbl.Columns.Add("MunName", GetType(String))
        For Each Line As String In IO.File.ReadAllLines(GetApplicationPath() & "\Municipalities.txt")
            If Line.Length > 0 Then Tbl.Rows.Add(Split(Line, ",", 2))
        Next
        Return DS
    End Function

End Module
