Public Class Main

    'The program starts here: the one Main instance, frmMain, is the MDI parent of every screen.
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(frmMain)
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AmountTextConverter.Register()
        GetDLLInfo()
        OpenForm(New frmCopyRight)
    End Sub

End Class
