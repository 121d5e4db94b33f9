''' <summary>
''' Offers three choices from a start screen. Open moves to the file-open form, New moves on to
''' entity setup only when AuthenticateFileNew returns True, and Exit closes frmMain rather than
''' this form. On load, English captions replace the designer texts.
''' </summary>
Public Class frmCopyRight

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        OpenForm(New frmCopyProtection_Open)
        Me.Close()
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' A False result keeps this form open and opens nothing.
        If AuthenticateFileNew() Then
            OpenForm(New frmEntityInfoNew)
            Me.Close()
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        frmMain.Close()
    End Sub

    Private Sub frmCopyRight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer text is Spanish, so only English needs replacing here.
        If AppInfo.Language = EngLang Then
            ' The caption ends with the current PayYear value.
            Me.Text = "W-2 AND INFORMATIVE RETURNS PROGRAM " & PayYear
            Me.cmdOpen.Text = "Open File"
            Me.cmdNew.Text = "New File"
            Me.cmdExit.Text = "Exit"
        End If
    End Sub
End Class
