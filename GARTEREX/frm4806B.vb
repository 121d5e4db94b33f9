' Declares a Windows form's text boxes for a payee's name, two address lines, city, state, ZIP
' code and extension, a bank account number and three SocCont fields, plus table, key and tag
' names and a report viewer instance.
Option Strict Off
Option Explicit On 

Partial Public Class frm4806B
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in every case, so the form's own resources are freed either way.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PayeeName As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCode As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents PayeeState As System.Windows.Forms.TextBox
    Friend WithEvents PayeeCity As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents BankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents SocCont1 As System.Windows.Forms.TextBox
    Friend WithEvents SocCont2 As System.Windows.Forms.TextBox
    Friend WithEvents SocCont3 As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
#End Region
    Dim FormTable As String = "tblF4806B"
    Dim PrimaryKey As String = "F4806ID"
    Dim DataTag As String = "480Data"
    Dim PrimaryTag As String = "PrimaryKey"
    Dim TableEntity As String = "tblEntityInfo"
    ''' <summary>
    ''' VB runs field initializers right after MyBase.New and before InitializeComponent, so each
    ''' form instance builds its own report viewer at construction.
    ''' </summary>
    Dim frm As New frmReportViewer
End Class
