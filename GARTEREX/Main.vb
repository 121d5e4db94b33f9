Public Class Main

    'The program starts here: the one Main instance, frmMain, is the MDI parent of every screen.
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(frmMain)
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AmountTextConverter.Register()
        AddHandler Application.ThreadException, AddressOf ShowException
        GetDLLInfo()
        OpenForm(New frmCopyRight)
    End Sub

    'An exception in a screen's handler is shown and the program goes on, as .NET's own error dialog lets it.
    Private Shared Sub ShowException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        MsgBox(e.Exception.Message, MsgBoxStyle.Critical)
    End Sub

End Class
