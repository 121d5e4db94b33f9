Partial Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    Friend WithEvents Calendar As System.Windows.Forms.MonthCalendar
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Calendar = New System.Windows.Forms.MonthCalendar()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Calendar
        '
        Me.Calendar.Location = New System.Drawing.Point(8, 8)
        Me.Calendar.MaxSelectionCount = 1
        Me.Calendar.Name = "Calendar"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(24, 176)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 26)
        Me.cmdOK.Text = "Aceptar"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(120, 176)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 26)
        Me.cmdCancel.Text = "Cancelar"
        '
        'frmCalendar
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(224, 212)
        Me.Controls.Add(Me.Calendar)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalendar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calendario"
        Me.ResumeLayout(False)

    End Sub
End Class
