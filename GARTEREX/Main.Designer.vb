<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        '
        'Main
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.IsMdiContainer = True
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programa W-2 e Informativas " & PayYear
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
