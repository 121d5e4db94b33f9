Public Class frmSetPath

    Private Sub frmSetPath_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()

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
