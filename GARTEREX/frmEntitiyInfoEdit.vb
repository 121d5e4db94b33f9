'Entry to the one edit of the company information: frmEntityInfoNew edits NewCompanyDS, filled from
'tblEntityInfo, while the service still allows it, then locks it and saves.
Public Class frmEntitiyInfoEdit

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ' This SELECT must stay the last PopulateDataset, so that UpdateDataset saves tblEntityInfo.
        NewCompanyDS = PopulateDataset(Create_tblEntityInfoDS(), GenerateSQLStatement("tblEntityInfo", "EntityID=1"))
        Dim Company As DataRow = NewCompanyDS.Tables(0).Rows(0)
        If Not GetEditInfoFlag(Company("CompanyIDNumber"), Company("EmployerPIN")) Then
            MsgBox(GetTextLanguage("The Company Information was already edited and cannot be changed again.", "La Información de la Compañía ya fue editada y no puede ser cambiada nuevamente."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If
        Dim EditForm As New frmEntityInfoNew
        EditForm.EditInfoFlag = True
        OpenForm(EditForm)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        OpenForm(New frmMainMenu)
        Me.Close()
    End Sub

    Private Sub frmEntitiyInfoEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer text is Spanish, so only English needs replacing here.
        If AppInfo.Language = EngLang Then
            Me.Text = "EDIT COMPANY INFORMATION"
            lblInfo.Text = "The Company Information can be edited only once."
            cmdEdit.Text = "Edit"
            cmdCancel.Text = "Cancel"
        End If
    End Sub

End Class
