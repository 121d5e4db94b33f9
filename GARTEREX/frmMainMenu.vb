'The main menu of an open company file: one entry for each screen that nothing else opens. It
'closes itself when it opens one; the screens come back to a new menu when they close.
Public Class frmMainMenu

    ''' <summary>
    ''' Every entry except W-2PR Electronic Filing goes through here. The chosen screen is opened
    ''' first, and the menu closes after it.
    ''' </summary>
    Private Sub OpenScreen(ByVal Screen As Form)
        OpenForm(Screen)
        Me.Close()
    End Sub

    Private Sub MenuEntityInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEntityInfo.Click
        ' frmEntitiyInfoEdit asks the service whether the one allowed edit is still open. If it is
        ' not, the user stays on that screen, and its Cancel is what opens a new menu.
        OpenScreen(New frmEntitiyInfoEdit)
    End Sub

    Private Sub MenuSetPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSetPath.Click
        OpenScreen(New frmSetPath)
    End Sub

    Private Sub MenuCloseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCloseFile.Click
        ' Closing the file here only moves on to frmCopyRight. Nothing in this menu touches the
        ' connection.
        OpenScreen(New frmCopyRight)
    End Sub

    Private Sub Menu499R2W2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu499R2W2.Click
        ' The original 499R-2/W-2PR has one screen. Its corrections have separate New and Edit
        ' entries below.
        OpenScreen(New frm499R2W2)
    End Sub

    Private Sub Menu499R2cW2cNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu499R2cW2cNew.Click
        ' Corrections are kept apart from the originals, in tblF499R2cW2c1 or tblF499R2cW2c2
        ' according to the correction number.
        OpenScreen(New frm499R2cW2cEmployee)
    End Sub

    Private Sub Menu499R2cW2cEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu499R2cW2cEdit.Click
        OpenScreen(New frm499R2cW2cEmployeeEdit)
    End Sub

    Private Sub Menu499R3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu499R3.Click
        OpenScreen(New frm499R3)
    End Sub

    Private Sub Menu4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806A.Click
        ' Each 480.6 form has its own screen and its own table in the company file (tblF4806A,
        ' tblF4806B, tblF4806C).
        OpenScreen(New frm4806A)
    End Sub

    Private Sub Menu4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806B.Click
        OpenScreen(New frm4806B)
    End Sub

    Private Sub Menu4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806C.Click
        OpenScreen(New frm4806C)
    End Sub

    Private Sub Menu4806cNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806cNew.Click
        ' Amended 480.6 forms, like the 499R-2c corrections, have one entry to add records and
        ' another to edit them.
        OpenScreen(New frm4806cEmployee)
    End Sub

    Private Sub Menu4806cEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806cEdit.Click
        OpenScreen(New frm4806cEmployeeEdit)
    End Sub

    Private Sub Menu4806B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4806B1.Click
        OpenScreen(New frm4806B1)
    End Sub

    Private Sub Menu48030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu48030.Click
        OpenScreen(New frm48030)
    End Sub

    Private Sub Menu4805_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu4805.Click
        OpenScreen(New frm4805)
    End Sub

    Private Sub Menu480EF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu480EF.Click
        ' frmSelectEFMethod_480 decides between writing the 480.6 files to disk and sending them
        ' to the filing service. Both paths mark the filed rows, so the amendment screens list
        ' only those rows.
        OpenScreen(New frmSelectEFMethod_480)
    End Sub

    'The W-2PR file on disk; the menu stays open.
    Private Sub MenuW2EF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuW2EF.Click
        ' ElectronicFiling_W2 returns False in three cases: there are no W-2PR records, the folder
        ' dialog was cancelled, or control numbers could not be assigned. All three show the same
        ' cancelled message.
        If Not ElectronicFiling_W2() Then
            MsgBox(GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), _
                MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If
    End Sub

    Private Sub frmMainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer text is Spanish, so only English needs replacing here.
        If AppInfo.Language = EngLang Then
            ' Each menu item has to be renamed here one by one. An item added to the designer
            ' keeps its Spanish text until it is also listed here.
            Me.Text = "MAIN MENU"
            lblTitle.Text = "Select in the menu the form you wish to prepare."
            MenuFile.Text = "File"
            MenuW2.Text = "W-2"
            Menu480.Text = "Informative Returns"
            MenuEntityInfo.Text = "Edit Company Information"
            MenuSetPath.Text = "Data Path"
            MenuCloseFile.Text = "Close File"
            Menu499R2W2.Text = "Form 499R-2/W-2PR"
            Menu499R2cW2cNew.Text = "Form 499R-2c/W-2cPR (New)"
            Menu499R2cW2cEdit.Text = "Form 499R-2c/W-2cPR (Edit)"
            Menu499R3.Text = "Form 499R-3"
            Menu4806A.Text = "Form 480.6A"
            Menu4806B.Text = "Form 480.6B"
            Menu4806C.Text = "Form 480.6C"
            Menu4806cNew.Text = "Amended Forms 480.6 (New)"
            Menu4806cEdit.Text = "Amended Forms 480.6 (Edit)"
            Menu4806B1.Text = "Form 480.6B.1"
            Menu48030.Text = "Form 480.30"
            Menu4805.Text = "Form 480.5"
            Menu480EF.Text = "Electronic Filing"
            MenuW2EF.Text = "W-2PR Electronic Filing"
        End If
    End Sub

End Class
