' Defines a Windows Forms data-entry form with text boxes for a person's name, address, city and
' state, two three-part numeric text groups, two radio buttons, a status label, a main menu, a
' context menu, a tooltip and an error provider. Alongside the controls it holds a DataSet, a
' DataView and string names for a table, a key column and two tags. Construction runs the base
' Form constructor and then InitializeComponent to build the controls. Disposal frees the
' designer's component container before the base form releases its own resources.
Partial Public Class frm499R2W2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these controls WithEvents lets handler methods attach to their events through
    ''' Handles clauses, and Friend makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents FirstName As System.Windows.Forms.TextBox
    Friend WithEvents MiddleName As System.Windows.Forms.TextBox
    Friend WithEvents Surname As System.Windows.Forms.TextBox
    Friend WithEvents Address1 As System.Windows.Forms.TextBox
    Friend WithEvents Address2 As System.Windows.Forms.TextBox
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of these two groups is split across three text boxes numbered 1 to 3; the declaration
    ''' order here has no effect on tab order or layout.
    ''' </summary>
    Friend WithEvents SocCony3 As System.Windows.Forms.TextBox
    Friend WithEvents SocCony2 As System.Windows.Forms.TextBox
    Friend WithEvents SocCony1 As System.Windows.Forms.TextBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents SocCont3 As System.Windows.Forms.TextBox
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents SocCont2 As System.Windows.Forms.TextBox
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents SocCont1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSSN1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblMunicipality As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblSSN2 As System.Windows.Forms.Label
    Friend WithEvents Menu_Imprimir As System.Windows.Forms.MenuItem
    Friend WithEvents Archivo_Aniadir As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Calculadora As System.Windows.Forms.MenuItem
    Friend WithEvents Archivo_Eliminar As System.Windows.Forms.MenuItem
    Friend WithEvents PrintW2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpecificW2 As System.Windows.Forms.MenuItem
    Friend WithEvents CopyEmpl As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Deshacer As System.Windows.Forms.MenuItem
    Friend WithEvents AllW2 As System.Windows.Forms.MenuItem
    Friend WithEvents CopySocSec As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Utilidades As System.Windows.Forms.MenuItem
    Friend WithEvents TaxWithAnswer As System.Windows.Forms.TextBox
    Friend WithEvents Menu_Cerrar As System.Windows.Forms.MenuItem
    Friend WithEvents SocSecTaxWithAnswer As System.Windows.Forms.TextBox
    Friend WithEvents Menu_Archivo As System.Windows.Forms.MenuItem
    Friend WithEvents lblInitial As System.Windows.Forms.Label
    Friend WithEvents Menu_SaltarA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuF49R2W2_SPA As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' The tooltip, context menu and error provider are form-wide components that are attached to
    ''' individual controls.
    ''' </summary>
    Friend WithEvents VALRENOToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents VALRENOContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DS and DV hold Nothing until assigned, so they must be set before any member is used.
    ''' </summary>
    Private DS As DataSet
    Private DV As DataView
    ''' <summary>
    ''' At class level Dim declares private fields, so these names are visible only inside this
    ''' form.
    ''' </summary>
    Dim FormTable As String = "tblF499R2W2"
    Dim PrimaryKey As String = "F499R2W2ID"
    Dim DataTag As String = "W2Data"
    Dim PrimaryTag As String = "PrimaryKey"
    Dim TableEntity As String = "tblEntityInfo"
    Private CurForm As Form

    ''' <summary>
    ''' InitializeComponent must run after MyBase.New so the controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call; during finalization
        ' disposing is False and they are skipped.
        If disposing Then
            ' The container can be Nothing when no component was added to it, so this check avoids
            ' a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases so the form's window handle and child controls are
        ' still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
