Public Class frmSetPath

    Private Sub frmSetPath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        Path.Text = AppInfo.DataPath

    End Sub

    'The chosen folder becomes the data folder and is kept in the configuration file.
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim Folder As String = OpenFolderDialog()
        If Folder <> "" Then
            Path.Text = Folder
            AppInfo.DataPath = Folder
            WriteDLLInfo()
        End If
    End Sub

    'The menu closed itself to open this screen.
    Private Sub frmSetPath_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        OpenForm(New frmMainMenu)
    End Sub

    Private Function SetFormLanguage()

        ' Spanish captions are the designer defaults; only English replaces them.
        If AppInfo.Language = EngLang Then
            Me.Text = "SEARCH FILE"
            lblTitle1.Text = "Data Path"
            cmdSearch.Text = "From"
        End If
    End Function
End Class
