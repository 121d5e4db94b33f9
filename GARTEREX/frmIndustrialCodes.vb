Public Class frmIndustrialCodes

    ''' <summary>
    ''' The code of the line picked, read by frm48030 when the dialog closes with OK.
    ''' </summary>
    Public SelectedCode As String = ""

    Private Sub frmIndustrialCodes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Codes As New DataTable
        Dim Parts() As String
        If AppInfo.Language = EngLang Then
            Me.Text = "Industrial Codes"
            cmdOK.Text = "OK"
            cmdCancel.Text = "Cancel"
        End If
        ' IndustrialCodes.txt, beside the program: one "code;Spanish description;English description" a line.
        Codes.Columns.Add("Code", GetType(String))
        Codes.Columns.Add("Description", GetType(String))
        For Each Line As String In IO.File.ReadAllLines(GetApplicationPath() & "\IndustrialCodes.txt")
            Parts = Split(Line, ";")
            If Parts.Length = 3 Then Codes.Rows.Add(Parts(0), Parts(0) & " - " & GetTextLanguage(Parts(2), Parts(1)))
        Next
        lstCodes.DataSource = Codes
        lstCodes.DisplayMember = "Description"
        lstCodes.ValueMember = "Code"
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If lstCodes.SelectedIndex >= 0 Then SelectedCode = lstCodes.SelectedValue
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
