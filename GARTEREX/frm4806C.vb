' Declares the state and controls of a Windows Forms data-entry form: two DataSets and a DataView,
' string fields naming tables, a key and two tags, a report viewer form, and text boxes, labels,
' buttons and menu items. Field initializers run before the constructor body, so the strings and
' the viewer already exist when InitializeComponent is called. Because the controls are declared
' WithEvents, any Handles clause on them attaches when a control is assigned to its field. Dispose
' releases the component container first and then always hands off to the base Form.
Partial Public Class frm4806C
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer-created components. Dispose releases it only on an explicit dispose and only
    ''' when it was actually created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Data shared by the form's methods. It stays Nothing until something assigns it.
    ''' </summary>
    Private DS As DataSet
    Private DV As DataView

    ''' <summary>
    ''' Set at declaration, so it holds this value from construction onward unless reassigned.
    ''' </summary>
    Private FormTable As String = "tblF4806C"
    Private PrimaryKey As String = "F4806ID"
    Private DataTag As String = "480Data"
    Private PrimaryTag As String = "PrimaryKey"
    ''' <summary>
    ''' A second DataSet, kept apart from DS, so loading one does not replace the other.
    ''' </summary>
    Private DSComp As DataSet
    Private TableEntity As String = "tblEntityInfo"
    ''' <summary>
    ''' Dim at class level means Private. The New initializer creates one viewer for each instance
    ''' of this form during construction.
    ''' </summary>
    Dim frm As New frmReportViewer

    ''' <summary>
    ''' The controls exist only after InitializeComponent returns, so any setup that touches them
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Overloads Overrides replaces Form's Dispose(Boolean). disposing is True on an explicit
    ''' Dispose call and False from the finalizer, where managed objects must not be touched.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container may never have been created, so it is checked for Nothing first.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether disposing is True or False, so the base Form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' event handlers to that control.
    ''' </summary>
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents EntityID As System.Windows.Forms.TextBox
    Friend WithEvents MenuUtilities As System.Windows.Forms.MenuItem
    Friend WithEvents MenuUndo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCalc As System.Windows.Forms.MenuItem
    Friend WithEvents F4806ID As System.Windows.Forms.TextBox
    Friend WithEvents EFiled As System.Windows.Forms.TextBox
    Friend WithEvents MenuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents TypeOfWithholding As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Ten Paid boxes, numbered 10 down to 01, are declared together with ten With boxes that use
    ''' the same suffixes.
    ''' </summary>
    Friend WithEvents F4806Paid10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid05 As System.Windows.Forms.TextBox
    Friend WithEvents MenuCreateNew As System.Windows.Forms.MenuItem
    Friend WithEvents F4806Paid04 As System.Windows.Forms.TextBox
    Friend WithEvents MenuClose As System.Windows.Forms.MenuItem
    Friend WithEvents F4806Paid03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806Paid01 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With10 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With09 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With08 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With07 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With06 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With05 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With04 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With03 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With02 As System.Windows.Forms.TextBox
    Friend WithEvents F4806With01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Ten numbered labels, lbl1 to lbl10, match the count of the numbered Paid and With box pairs.
    ''' </summary>
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents ControlNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblControl As System.Windows.Forms.Label
    ''' <summary>
    ''' Save and Cancel buttons, followed by four buttons for moving to the first, previous, next
    ''' and last record. lblRecordNumber is declared with them.
    ''' </summary>
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdFirst As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdLast As System.Windows.Forms.Button
    Friend WithEvents lblRecordNumber As System.Windows.Forms.Label
    ''' <summary>
    ''' The Copy, All, Specific and Print items appear as one set for each of the suffixes 4806A,
    ''' 4806B and 4806C.
    ''' </summary>
    Friend WithEvents Menu_SaltarA As System.Windows.Forms.MenuItem
    Friend WithEvents Copy4806C As System.Windows.Forms.MenuItem
    Friend WithEvents All4806C As System.Windows.Forms.MenuItem
    Friend WithEvents Specific4806C As System.Windows.Forms.MenuItem
    Friend WithEvents Print4806C As System.Windows.Forms.MenuItem
    Friend WithEvents Copy4806B As System.Windows.Forms.MenuItem
    Friend WithEvents All4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Specific4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Print4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Copy4806A As System.Windows.Forms.MenuItem
    Friend WithEvents All4806A As System.Windows.Forms.MenuItem
    Friend WithEvents Specific4806A As System.Windows.Forms.MenuItem
    Friend WithEvents Print4806A As System.Windows.Forms.MenuItem
    Friend WithEvents Ammended As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents PayeeSocialSecurity As System.Windows.Forms.TextBox
    Friend WithEvents PayeeName As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents PayeeAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents PayeeCity As System.Windows.Forms.TextBox
    Friend WithEvents PayeeState As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCode As System.Windows.Forms.TextBox
    Friend WithEvents PayeeZipCodeExt As System.Windows.Forms.TextBox
    Friend WithEvents BankAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblBankAcctNum As System.Windows.Forms.Label
    Friend WithEvents MenuDelete As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The form's MainMenu. It and the MenuItem fields use the classic menu classes rather than
    ''' MenuStrip.
    ''' </summary>
    Friend WithEvents MenuF480A_SPA As System.Windows.Forms.MainMenu
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents lblSSN1 As System.Windows.Forms.Label
    Friend WithEvents lblSSN2 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblMunicipality As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
#End Region

End Class
