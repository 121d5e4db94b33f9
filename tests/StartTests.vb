''' <summary>
''' Starting the program shows frmMain as MDI container holding frmCopyRight.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainWithCopyRightInside()
        OnUi(Sub() Assert.True(frmMain.Visible AndAlso frmMain.IsMdiContainer))
        Assert.Contains(GetType(frmCopyRight), StartChildren)
    End Sub

End Class
