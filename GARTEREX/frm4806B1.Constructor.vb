Option Strict Off
Option Explicit On
Partial Public Class frm4806B1
	Inherits System.Windows.Forms.Form
	
	Dim FormTable As String = "tblF4806B1"
	Dim DataTag As String = "F4806B1Data"
	
	''' <summary>
	''' This field initializer runs right after MyBase.New and before InitializeComponent, so each
	''' form instance creates its own viewer at construction, even if the return is never printed.
	''' </summary>
	Dim Rpt As New frmReportViewer
	
#Region "Windows Form Designer generated code "
    Public Sub New()
        ' MyBase.New has to stay the first statement, because Visual Basic allows the base
        ' constructor call only there.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from a finalizer, and other managed objects must not be
        ' touched then, so components is released only on an explicit Dispose.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form releases its own handle and controls here, so this call must stay last and
        ' run on both paths.
        MyBase.Dispose(Disposing)
    End Sub
#End Region
End Class
