' Stands in for Crystal Reports' viewer control (CrystalDecisions.Windows.Forms) and its report
' source (CrystalDecisions.ReportSource): it shows the same plain-text rendering that printing
' writes (see Engine.vb).
Namespace CrystalDecisions.ReportSource

    Public Interface IReportSource
        Function Render() As String
    End Interface

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private Source As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            WordWrap = False
            ScrollBars = System.Windows.Forms.ScrollBars.Both
            Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                If value Is Nothing Then
                    Text = ""
                Else
                    Text = CType(value, CrystalDecisions.ReportSource.IReportSource).Render()
                End If
            End Set
        End Property
    End Class

End Namespace
