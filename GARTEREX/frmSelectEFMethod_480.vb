''' <summary>
''' Lets the user pick one or more of three forms (boxes A, B and C) and send them to disk or to a
''' remote server. Both buttons refuse to go on when no box is ticked. Otherwise they show the
''' hourglass and pass the three check states to the filing routine, which returns whether it
''' finished. A False result brings up a cancellation notice. The disk path always reopens the main
''' menu afterwards, while the server path reopens it only after a failure.
''' </summary>
Public Class frmSelectEFMethod_480

#Region "Prepare Electronic File"

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ExitForm()

    End Sub

    Private Sub ExitForm()

        ' This window closes first, then a new main menu instance is built and shown through
        ' OpenForm.
        Me.Close()

        Dim MainMenuForm As New frmMainMenu

        Call OpenForm(MainMenuForm)

    End Sub

    Private Sub cmdFloppy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFloppy.Click

        If ChkA.Checked = False And ChkB.Checked = False And ChkC.Checked = False Then
            MsgBox(GetTextLanguage("You must select at least one form.", "Usted debe seleccionar al menos un Formulario."), _
                   MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If

        Call cHourglass(True)

        ' The flags go in A, B, C order; the hourglass is cleared whether or not preparation
        ' finished.
        If Not (ElectronicFiling_F4806(ChkA.Checked, ChkB.Checked, ChkC.Checked)) Then
            MsgBox(GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), _
                MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
        End If

        Call cHourglass(False)

        ExitForm()

    End Sub

#End Region

    Private Sub frmSelectEFMethod_480_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are replaced only for English; otherwise the design-time text stays.
        If AppInfo.Language = EngLang Then
            Me.Text = "ELECTRONIC FILE METHOD"
            lblTitle.Text = "Please select the forms you wish to transfer:"
            cmdCancel.Text = "Cancel"
            cmdFloppy.Text = "Disk"
        End If
    End Sub

    Private Sub cmdInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternet.Click
        If ChkA.Checked = False And ChkB.Checked = False And ChkC.Checked = False Then
            MsgBox(GetTextLanguage("You must select at least one form.", "Usted debe seleccionar al menos un Formulario."), _
            MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If

        Call cHourglass(True)

        If Not SendToRemoteServer_480(ChkA.Checked, ChkB.Checked, ChkC.Checked) Then
            MsgBox(GetTextLanguage("Electronic file preparation was cancelled.", "La preparación del archivo electrónico ha sido cancelada."), _
                MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Call cHourglass(False)
            ExitForm()
        Else
            Call cHourglass(False)
            ' On success the form closes without reopening the main menu.
            Me.Close()
        End If
    End Sub

End Class
