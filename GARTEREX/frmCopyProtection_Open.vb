''' <summary>
''' Lets the user pick a data file once they accept the terms, either the last-opened file or one
''' chosen in a dialog, and stores its folder and name in AppInfo. It then opens the main menu if
''' AuthenticateFileOpen succeeds. Declining, cancelling or failed authentication all go back to
''' frmCopyRight through ReturnToCopyRight.
''' </summary>
Public Class frmCopyProtection_Open


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Open means the file dialog is shown. iouFile becomes True only when the user accepts the
        ' last-opened file, and it is passed to AuthenticateFileOpen.
        Dim Open As Boolean = False
        Dim buttonPressed As MsgBoxResult
        Dim fileName As String
        Dim iouFile As Boolean = False

        If AppInfo.LastOpen <> "" Then
            ' For example, LastOpen "abc" becomes DataPath & "\abc" & FileExtension.
            fileName = AppInfo.DataPath & "\" & AppInfo.LastOpen & FileExtension
            If System.IO.File.Exists(fileName) Then
                buttonPressed = MsgBox(GetTextLanguage _
                       ("Do you want to open " & fileName & " ?", "¿Desea usted abrir " & fileName & " ?"), _
                       MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario"))
                ' Answering No, or a last file that no longer exists, falls through to the dialog.
                If buttonPressed = MsgBoxResult.No Then
                    Open = True
                Else
                    iouFile = True
                End If
            Else
                Open = True
            End If
        Else
            buttonPressed = MsgBox(GetTextLanguage _
                   ("You must have created a new file. Have you created a file?", "Necesita tener un archivo creado. ¿Tiene usted un archivo creado?"), _
                   MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario"))
            If buttonPressed = MsgBoxResult.Yes Then
                Open = True
            Else
                ReturnToCopyRight()
                Exit Sub
            End If
        End If

        Dim title, patternFilter As String
        If Open Then
            title = GetTextLanguage("Open Existing File", "Abrir Archivo Existente")
            patternFilter = "PR Informativ" & GetTextLanguage("e", "a") & " 1.0 (*" & FileExtension & ")|*" & FileExtension
            fileName = OpenFileDialog(title, FileExtension, patternFilter)
        End If
        ' When no dialog was shown, fileName still holds the last-opened path, so only an empty
        ' dialog result returns here.
        If fileName = "" Then
            ReturnToCopyRight()
        Else
            ' AppInfo is updated before authentication, so it keeps the new file even if
            ' authentication fails.
            AppInfo.DataPath = GetFilePath(fileName)
            AppInfo.LastOpen = GetFileName(fileName)

            If AuthenticateFileOpen(iouFile) Then
                WriteDLLInfo()

                Dim frmOpen As New frmMainMenu
                OpenForm(frmOpen)
                Me.Close()
            Else
                ReturnToCopyRight()
            End If
        End If
    End Sub

    Public Sub ReturnToCopyRight()
        Dim CopyRightClass As New frmCopyRight
        OpenForm(CopyRightClass)
        Me.Close()
    End Sub

    Private Sub cmdNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNO.Click
        ReturnToCopyRight()
    End Sub

    Private Sub frmCopyProtection_Open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only English overrides the label texts; other languages keep the form's designed text.
        If AppInfo.Language = EngLang Then
            Me.Text = "USER INFORMATION"
            Me.lblInfo.Text = "        The Department of the Treasury, the Commonwealth of Puerto Rico, and its agents or employees are not responsible for claims related to the use of this Program."
            Me.lblQuestion.Text = "Do you agree to these terms?"
        End If
    End Sub
End Class
