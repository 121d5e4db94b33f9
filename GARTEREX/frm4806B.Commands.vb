' Runs the 480.6B data-entry screen: moving between records, adding a record, filtering and
' formatting typed input, setting English captions, and printing forms 480.6A, 480.6B and 480.6C
' through Crystal Reports. Most navigation and print handlers follow the same order:
' ValidateInformation, then SaveChanges, then act, so nothing is moved or printed while the
' current record is invalid or unsaved. After a move, the handlers refresh the screen with
' SetUnboundControls, SetCurrentPosition, FormatFields and ReadOnlyScreen. Printing either sends a
' whole table straight to the printer, or opens frm4806SelectPrint to pick one record and hides
' this form. A Byte code of 1, 2 or 3 selects form A, B or C throughout.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports GARTEREX.modFileStructure
Imports GARTEREX.modUtilities

Partial Public Class frm4806B
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The 480.6B records loaded for this form. The B print paths test and bind this dataset
    ''' directly, so they print the rows already in memory instead of running a new query as the A
    ''' and C paths do.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' The view whose BindingContext drives navigation and record adding; its Position runs from 0
    ''' to Count-1.
    ''' </summary>
    Dim DV As DataView
    ''' <summary>
    ''' Entity (company) information for report headers. It is reloaded before each print, and
    ''' PrintReport4806 reads it without reloading, so it must already be filled when that method
    ''' runs.
    ''' </summary>
    Dim DSComp As DataSet

#Region "Windows Form Designer generated code "
    Friend WithEvents lblSSN2 As System.Windows.Forms.Label
    Friend WithEvents lblBankAcctNum As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblMunicipality As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblSSN1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Copy4806B As System.Windows.Forms.MenuItem
    Friend WithEvents Copy4806C As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Menu item that opens the go-to-record prompt through Menu_SaltarA_Click.
    ''' </summary>
    Friend WithEvents Menu_SaltarA As System.Windows.Forms.MenuItem
#End Region

    ''' <summary>
    ''' Replaces captions only when the language is English. In any other language, every label and
    ''' menu keeps the text set by the designer.
    ''' </summary>
    Private Sub SetFormLanguage()

        If AppInfo.Language = EngLang Then
            Me.Text = "FORM 480.6B INFORMATIVE RETURN INCOME  SUBJECT  TO WITHHOLDING"
            lblTitle1.Text = "PAYEE'S   INFORMATION"
            lblTitle2.Text = "       FORM 480.6B   INFORMATION"
            lblTitle3.Text = "TYPE OF INCOME"
            lblTitle4.Text = "AMOUNT WITHHELD"
            lblTitle5.Text = "AMOUNT PAID"
            lblName.Text = "Name and Last Name or Entity Name"
            lblAddress.Text = "Postal Address"
            lblMunicipality.Text = "Municipality"
            lblState.Text = "Country"
            lblZipCode.Text = "Zip Code"
            lblSSN1.Text = "Social Security No."
            lblSSN2.Text = "or Employer's Ident. No."
            lblBankAcctNum.Text = "Bank Account Number"
            lblControl.Text = "Control Number"
            lbl1.Text = "1. Payments for Services Rendered by Individuals"
            lbl2.Text = "2. Payments for Services Rendered by Corporations"
            lbl2A.Text = "and Partnerships"
            lbl3.Text = "3. Payments for Judicial or Extrajudicial Indemnification"
            lbl4.Text = "4. Dividends"
            lbl5.Text = "5. Partnerships Distributions"
            lbl6.Text = "6. Interest (except IRA)"
            lbl7.Text = "7. Dividends from Industrial Development Income"
            lbl7A.Text = "(Act 26 of June 2, 1978)"
            lbl8.Text = "8. Dividends from Industrial Development Income"
            lbl8A.Text = "(Act 8 of January 24, 1987)"
            lbl9.Text = "9. Pension Plans Distributions"
            lbl10.Text = " 10. Other Payments"

            '*** Menus ***'
            MenuFile.Text = "File"
            MenuCreateNew.Text = "Add"
            MenuDelete.Text = "Delete"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
            MenuCalc.Text = "Calculator"

            ' The print submenus for A, B and C use the same captions for Specific, All and Copy,
            ' so their parent menus are what tell them apart.
            Print4806A.Text = "Form 480.6A"
            Print4806B.Text = "Form 480.6B"
            Print4806C.Text = "Form 480.6C"

            Specific4806A.Text = "Specific"
            Specific4806B.Text = "Specific"
            Specific4806C.Text = "Specific"

            All4806A.Text = "All 480.6A"
            All4806B.Text = "All 480.6B"
            All4806C.Text = "All 480.6C"

            Copy4806A.Text = "Copy of Withholding Agent"
            Copy4806B.Text = "Copy of Withholding Agent"
            Copy4806C.Text = "Copy of Withholding Agent"

            '***** Tool Strip *****'
            Menu_SaltarA.Text = "Go To..."
        End If

    End Sub

    '***** FORM PRINTING PROCEDURES *****'
    Private Function PrintReport4806All(ByVal ABC As Byte)
        ' Prints every record of the chosen form type. Nothing happens if validation fails,
        ' including no hourglass change. With Option Strict Off, the Byte ABC is compared with the
        ' strings "1", "2" and "3" by conversion, so All4806B_Click passing 2 matches Case "2".
        If ValidateInformation() = True Then
            ' Writes pending edits on the current record before any report data is read or bound.
            SaveChanges()
            ' Turns the wait cursor on; it is turned back off at the end of the validated block.
            cHourglass(True)

            Select Case ABC
                Case "1"
                    '**** FORM 480.6A ****'
                    Dim DS3 As DataSet = Create_tblF4806DS("A")
                    DS3 = PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806A"))
                    '***************************************************************
                    '   Validate that each Form has a record, if not do not print  *
                    '***************************************************************
                    If TableEmpty(DS3) = True Then
                        ' When there are no rows, the user gets a warning and nothing is sent to
                        ' the printer.
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        '******************************************************
                        '       Printing the information
                        '******************************************************
                        Dim ReportViewer As New rpt4806A
                        ' Entity information is rebuilt and requeried on every print, so the
                        ' report header shows the current company data.
                        DSComp = Create_tblEntityInfoDS()
                        '******************************************************
                        '   Update information is available
                        '******************************************************
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
                        '******************************************************
                        '   Printing the information
                        '******************************************************
                        ReportViewer.Database.Tables("tbl4806X").SetDataSource(DS3.Tables(0))
                        ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        ' Arguments are one copy, not collated, and start and end page 0, which
                        ' makes Crystal Reports print all pages.
                        ReportViewer.PrintToPrinter(1, False, 0, 0)
                        ' The report document is closed and disposed right after printing, because
                        ' each print creates a new one.
                        ReportViewer.Close()
                        ReportViewer.Dispose()
                    End If
                Case "2"
                    '**** FORM 480.6B ****'
                    If TableEmpty(DS) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        '******************************************************
                        '       Printing the information
                        '******************************************************
                        Dim ReportViewer As New rpt4806B
                        DSComp = Create_tblEntityInfoDS()
                        '******************************************************
                        '   Update information is available
                        '******************************************************
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
                        ReportViewer.Database.Tables("tbl4806X").SetDataSource(DS.Tables(0))
                        ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        ReportViewer.PrintToPrinter(1, False, 0, 0)
                        ReportViewer.Close()
                        ReportViewer.Dispose()
                    End If
                Case "3"
                    '**** FORM 480.6C ****'
                    Dim DS3 As DataSet = Create_tblF4806DS("C")
                    DS3 = PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806C"))
                    '***************************************************************
                    '   Validate that each Form has a record, if not do not print  *
                    '***************************************************************
                    If TableEmpty(DS3) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        '******************************************************
                        '       Printing the information
                        '******************************************************
                        Dim ReportViewer As New rpt4806C
                        DSComp = Create_tblEntityInfoDS()
                        '******************************************************
                        '   Update information is available
                        '******************************************************
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
                        '******************************************************
                        '   Printing the information
                        '******************************************************
                        ReportViewer.Database.Tables("tbl4806X").SetDataSource(DS3.Tables(0))
                        ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        ReportViewer.PrintToPrinter(1, False, 0, 0)
                        ReportViewer.Close()
                        ReportViewer.Dispose()
                    End If
            End Select

            cHourglass(False)
        End If
    End Function

    '************************************************************************************
    '       Printing a specific employee form or a copy for the withholding agent
    '************************************************************************************
    Private Function PrintReport4806Agent(ByVal ABC As Byte)
        ' Loads entity information first, because OpenReport copies DSComp.Tables("tblEntityInfo")
        ' and later calls to PrintReport4806 read DSComp.
        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
        Select Case ABC
            Case "1"
                '******************************************************************
                '           Printing the information for the form 480.6A
                '******************************************************************
                Dim DS3 As DataSet = Create_tblF4806DS("A")
                ' This dataset only decides whether the report opens. OpenReport runs its own
                ' query for the data that is actually printed.
                PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806A"))
                '***************************************************************
                '   Validate that each Form has a record, if not do not print  *
                '***************************************************************
                If TableEmpty(DS3) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    ' Sets up the duplicate 480.6A report and its print data on the frm report
                    ' holder.
                    OpenReport("A")
                End If
            Case "2"
                '******************************************************************
                '           Printing the information for the form 480.6B
                '******************************************************************
                If TableEmpty(DS) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("B")
                End If
            Case "3"
                '******************************************************************
                '           Printing the information for the form 480.6C
                '******************************************************************
                Dim DS3 As DataSet = Create_tblF4806DS("C")
                PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806C"))
                '***************************************************************
                '   Validate that each Form has a record, if not do not print  *
                '***************************************************************
                If TableEmpty(DS3) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("C")
                End If
        End Select
    End Function

    ''' <summary>
    ''' Prints the duplicate (Dup) report for the single record held in Spec4806Rec. For form B,
    ''' FilteredRecordToPrint must have filled Spec4806Rec, and DSComp must already hold entity
    ''' information, because neither is loaded here.
    ''' </summary>
    Private Sub PrintReport4806(ByVal ABC As Byte)
        Select Case ABC
            Case "1"
                Dim ReportViewer As New rpt4806ADup
                ' Binds the one filtered record to the same "tbl4806X" table name used by the full
                ' reports.
                ReportViewer.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                ReportViewer.PrintToPrinter(1, False, 0, 0)
                ReportViewer.Close()
                ReportViewer.Dispose()
            Case "2"
                Dim ReportViewer As New rpt4806BDup
                ReportViewer.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                ReportViewer.PrintToPrinter(1, False, 0, 0)
                ReportViewer.Close()
                ReportViewer.Dispose()
            Case "3"
                Dim ReportViewer As New rpt4806CDup
                ReportViewer.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                ReportViewer.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                ReportViewer.PrintToPrinter(1, False, 0, 0)
                ReportViewer.Close()
                ReportViewer.Dispose()
        End Select
    End Sub

    Public Sub FilteredRecordToPrint()
        ' Builds a filter of the key column name, then "=", then the record id. For a key field
        ' showing "15", the criteria ends in "=15". CLng turns the text into a whole number and
        ' raises an exception if the text is not numeric.
        Dim SQLCriteria As String = PrimaryKey + "=" + CStr(CLng(F4806ID.Text))
        ' The B schema is used because this form only filters its own table (FormTable).
        Spec4806Rec = Create_tblF4806DS("B")
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, SQLCriteria))

    End Sub
    ''' <summary>
    ''' Looks only at the first table of the dataset. It returns True for zero rows and False for
    ''' one or more.
    ''' </summary>
    Private Function TableEmpty(ByVal dataset As DataSet) As Boolean
        Dim NumberRows As Integer
        NumberRows = dataset.Tables(0).Rows.Count
        If NumberRows >= 1 Then
            TableEmpty = False
        Else
            TableEmpty = True
        End If
    End Function

    ''' <summary>
    ''' Chooses the table and duplicate report for FormType "A", "B" or "C". It stores the report,
    ''' MDI parent and a print dataset on frm. Any other FormType leaves DS2 as Nothing, so the
    ''' later DS2.Copy() raises an exception.
    ''' </summary>
    Private Function OpenReport(ByVal FormType)
        Dim DS2 As DataSet
        '****************************************************
        '   Determine wich form 480.6 will be printed
        '****************************************************
        Select Case FormType
            Case "A"
                ' Each case queries the whole table for that form, not just one record.
                DS2 = PopulateDatasetRpt(Create_tblF4806DS("A"), GenerateSQLStatement("tblF4806A"))
                frm.rpt = New rpt4806ADup
            Case "B"
                DS2 = PopulateDatasetRpt(Create_tblF4806DS("B"), GenerateSQLStatement("tblF4806B"))
                frm.rpt = New rpt4806BDup
            Case "C"
                DS2 = PopulateDatasetRpt(Create_tblF4806DS("C"), GenerateSQLStatement("tblF4806C"))
                frm.rpt = New rpt4806CDup
        End Select

        ' Makes the report holder a child window of the main MDI form.
        frm.MdiParent = frmMain

        ' The data is copied so the print dataset does not share rows with DS2. The entity table
        ' is copied too, because an ADO.NET DataTable can belong to only one DataSet, and DSComp
        ' already owns it.
        frm.DS4806xPrint = DS2.Copy()
        frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy())

    End Function
    ''' <summary>
    ''' Moves to a record number the user types, counted from 1. Nothing happens unless the current
    ''' record passes validation.
    ''' </summary>
    Private Sub GoToRecord()
        Dim AnswerString As String


        If ValidateInformation() = True Then
            ' InputBox returns an empty string on Cancel, and IsNumeric fails for it, so
            ' cancelling does nothing.
            AnswerString = InputBox(GetTextLanguage("Go to record number:", "Saltar a record número:"), GetTextLanguage("Go To", "Saltar"))
            If IsNumeric(AnswerString) Then
                ' The Try silently ignores conversion errors, such as a numeric entry too large
                ' for CInt.
                Try
                    ' Accepts 1 through MaxRecords. Entering 3 sets Position to 2 (AnswerString -
                    ' 1, converted under Option Strict Off). CInt rounds fractional input, so
                    ' "2.5" becomes 2.
                    If CInt(AnswerString) >= 1 And CInt(AnswerString) <= MaxRecords Then
                        ' The current record is saved only after the number passes the range
                        ' check, so an out-of-range entry saves nothing.
                        SaveChanges()
                        Me.BindingContext(DV).Position() = AnswerString - 1
                        SetUnboundControls()
                        SetCurrentPosition()
                        FormatFields()
                        ReadOnlyScreen()
                    End If
                Catch
                End Try
            End If
        End If
    End Sub
    '***** AN EVENT OCCURRED IN THE FORM: Click a Button *****'
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Next and Previous hand off to shared move routines, while First and Last repeat the
        ' validate, save, move and refresh steps inline.
        MoveNext()
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrev()
    End Sub

    Private Sub cmdLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        If ValidateInformation() = True Then
            SaveChanges()
            ' The last record is at Count - 1 because Position is zero-based.
            Me.BindingContext(DV).Position() = Me.BindingContext(DV).Count - 1
            SetUnboundControls()
            SetCurrentPosition()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        If ValidateInformation() = True Then
            SaveChanges()
            ' The first record is at Position 0.
            Me.BindingContext(DV).Position() = 0
            SetUnboundControls()
            SetCurrentPosition()
            FormatFields()
            ReadOnlyScreen()
        End If
    End Sub

    ''' <summary>
    ''' Adds a new 480.6B row built from the screen's controls, after validation and a Yes answer to
    ''' the confirmation.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim ctl As Control
        Dim rView As DataRowView

        If ValidateInformation() = True Then

            If MsgBox(GetTextLanguage("Save this 480.6B?", "¿Desea Almacenar esta 480.6B?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Records which column is the key before the row is added and saved.
            PrimaryKeyName = PrimaryKey

            ' These two values are written into their controls before the copy loop, so every new
            ' row is saved as not e-filed with EntityID 1.
            EFiled.Text = "False"
            EntityID.Text = "1"

            ' AddNew returns a row view that stays pending until EndEdit commits it to the view.
            rView = DV.AddNew()

            For Each ctl In Me.Controls
                ' Only direct children of the form are visited, because Me.Controls does not
                ' include controls nested in containers. Every control tagged DataTag must share
                ' its name with a column, or the assignment fails.
                If ctl.Tag = DataTag And ctl.Tag <> PrimaryTag Then
                    rView(ctl.Name) = ctl.Text
                End If
            Next
            ' A temporary key of Int32.MaxValue keeps the new row from colliding with existing
            ' keys before the database assigns the real one.
            rView(PrimaryKey) = Int32.MaxValue 'Make sure never repeat the same Key
            rView.EndEdit()

            ' OnRowUpdate is attached before SaveChanges so it runs while the adapter writes the
            ' new row.
            AddHandler DA.RowUpdated, New OleDb.OleDbRowUpdatedEventHandler(AddressOf OnRowUpdate)
            SaveChanges()
            ' Returns the screen to browse mode on the newly saved record.
            FinishSaving()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancelling with no records at all closes the form. Otherwise the screen goes back to
        ' browse mode.
        If DV.Count = 0 Then
            Close()
        Else
            FinishSaving()
        End If
    End Sub

    ''' <summary>
    ''' Restores browse mode after a save or cancel. With no records, it starts a new entry instead,
    ''' because there is nothing to bind to.
    ''' </summary>
    Public Sub FinishSaving()

        If DV.Count = 0 Then
            CreateNew()
            Exit Sub
        End If
        ' Binding is resumed and the controls are rebound, so the screen shows the view's rows
        ' again instead of the entry fields.
        Me.BindingContext(DV).ResumeBinding()
        BindControls()

        ' A position past the end is clamped by the binding manager to the last row, which is
        ' where the just-added row sits.
        Me.BindingContext(DV).Position = Int32.MaxValue - 1
        SetUnboundControls()

        ' Save and Cancel are hidden and navigation plus Add and Delete are shown, which switches
        ' the screen from entry mode to browse mode.
        cmdCancel.Visible = False
        cmdSave.Visible = False

        cmdFirst.Visible = True
        cmdLast.Visible = True
        cmdNext.Visible = True
        cmdPrev.Visible = True

        MenuDelete.Visible = True
        MenuCreateNew.Visible = True

        SetCurrentPosition()
        ' The result is not used here; it runs after the move along with the other refresh steps.
        ValidateInformation()
        FormatFields()
        ReadOnlyScreen()

    End Sub
    '*** Upper Case ***'
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayeeState.Leave, PayeeCity.Leave, PayeeAddress2.Leave, PayeeAddress1.Leave, PayeeName.Leave
        ' On leaving a payee name, address, city or state box, its text is changed to upper case.
        Dim txt As TextBox

        txt = CType(sender, TextBox)

        txt.Text = UCase(txt.Text)

    End Sub
    '*** Validating ***'

    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806Paid10.Validating, F4806Paid09.Validating, F4806Paid08.Validating, F4806Paid07.Validating, F4806Paid06.Validating, F4806Paid05.Validating, F4806Paid04.Validating, F4806Paid03.Validating, F4806Paid02.Validating, F4806Paid01.Validating, F4806With10.Validating, F4806With09.Validating, F4806With08.Validating, F4806With07.Validating, F4806With06.Validating, F4806With05.Validating, F4806With04.Validating, F4806With03.Validating, F4806With02.Validating, F4806With01.Validating
        ' Checks the amount first, then reformats every field so the entered value is shown in
        ' currency format.
        ValidateCurrency(sender, e)
        FormatFields()
    End Sub
    ''Script to allows numbers only for Control Number'''
    Private Sub VerifyNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SocCont1.KeyPress, SocCont2.KeyPress, SocCont3.KeyPress, PayeeZipCodeExt.KeyPress, PayeeZipCode.KeyPress
        ' Digits pass and so does backspace (Chr(8)); every other typed character is dropped. For
        ' example, '5' is kept and 'a' is blocked. Pasted text does not raise KeyPress, so it is
        ' not filtered.
        If IsNumeric(e.KeyChar) Then
            e.Handled = False
        Else
            If e.KeyChar = Chr(8) Then 'allow backspace
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub
    '' Script to allows letters only for City

    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PayeeCity.KeyPress, PayeeState.KeyPress
        ' Blocks digits and lets every other character through, including punctuation and spaces.
        If Not IsNumeric(e.KeyChar) Then
            e.Handled = False
        Else
            If e.KeyChar = Chr(8) Then 'allow backspace
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub


    '* Menu File *'
    Private Sub MenuCreateNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCreateNew.Click
        ' A new record is started only when the current one is valid, so invalid edits are not
        ' left behind.
        If ValidateInformation() = True Then
            CreateNew()
        End If

    End Sub

    Private Sub MenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDelete.Click
        ' Deletes without validating first.
        DeleteCurrent()

    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub
    '* Menu Edit *'
    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        '*****************************************************************
        '   If the value doesn't change we don't give the option
        '   because the cancel method call the UpdateButtonBar method
        '   in the frmBase to enable the menu options and if we cancel
        '   and we are in the same record the edit options will be
        '   enabled
        '*****************************************************************
        UndoCurrentEdit(Me.BindingContext(DV))
    End Sub

    '* Menu Print *'
    Private Sub Specific4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806A.Click
        ' Does not open the record picker when there are no 480.6A rows to choose from.
        Dim DS3 As DataSet = Create_tblF4806DS("A")
        PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806A"))
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        If TableEmpty(DS3) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If

        ' The picker takes this form, the form code (1 for A) and a mode: Specific menus pass 1
        ' and Copy menus pass 2.
        Dim frm As New frm4806SelectPrint(Me, 1, 1)

        OpenForm(frm)
        ' This form is hidden while the picker is open.
        Me.Visible = False

    End Sub

    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub


    Private Sub Specific4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806C.Click
        Dim DS3 As DataSet = Create_tblF4806DS("C")
        PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806C"))
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        If TableEmpty(DS3) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If
        Dim frm As New frm4806SelectPrint(Me, 3, 1)

        OpenForm(frm)
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' The All menus pass form codes 1, 2 and 3 to PrintReport4806All.
    ''' </summary>
    Private Sub All4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806A.Click
        PrintReport4806All(1)
    End Sub

    Private Sub All4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806B.Click
        PrintReport4806All(2)
    End Sub

    Private Sub All4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806C.Click
        PrintReport4806All(3)
    End Sub

    Private Sub Copy4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806A.Click
        Dim DS3 As DataSet = Create_tblF4806DS("A")
        PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806A"))
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        If TableEmpty(DS3) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If
        Dim frm As New frm4806SelectPrint(Me, 1, 2)

        OpenForm(frm)
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' If there are no 480.6B rows, it warns and stops. Otherwise it validates and saves, then
    ''' either opens the picker for one employee or prints the withholding agent copy of all rows.
    ''' </summary>
    Private Sub Copy4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806B.Click
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        Dim DS3 As DataSet

        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If

        If ValidateInformation() = True Then

            SaveChanges()

            ' A Yes answer opens the picker in copy mode (2, 2). A No answer prints every row.
            If MsgBox(GetTextLanguage("Would you like to see an specific Employee? ", "Desea ver a un empleado en específico?"), MsgBoxStyle.YesNo + MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                Dim frm As New frm4806SelectPrint(Me, 2, 2)
                OpenForm(frm)
                Me.Visible = False
            Else
                '******************************************************************
                '           Printing the information for the form 480.6B
                '******************************************************************
                Dim ReportViewer As New rpt4806BDup

                '******************************************************
                '   Update information is available
                '******************************************************
                DS3 = PopulateDatasetRpt(DS3, GenerateSQLStatement("tblEntityInfo"))

                ' Report tables are bound by position here, not by name, so table 0 gets the
                ' 480.6B rows and table 1 gets the entity information.
                ReportViewer.Database.Tables(0).SetDataSource(DS.Tables(0))
                ReportViewer.Database.Tables(1).SetDataSource(DS3.Tables(0))
                ' Prints one copy of all pages.
                ReportViewer.PrintToPrinter(1, False, 0, 0)
                ReportViewer.Close()
                ReportViewer.Dispose()

            End If

        End If
    End Sub

    Private Sub Copy4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806C.Click
        Dim DS3 As DataSet = Create_tblF4806DS("C")
        PopulateDatasetRpt(DS3, GenerateSQLStatement("tblF4806C"))
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        If TableEmpty(DS3) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If
        Dim frm As New frm4806SelectPrint(Me, 3, 2)

        OpenForm(frm)
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' Unlike the A and C Specific menus, this path validates and saves the current record before
    ''' opening the picker.
    ''' </summary>
    Private Sub Specific4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806B.Click
        '***************************************************************
        '   Validate that each Form has a record, if not do not print  *
        '***************************************************************
        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al usuario"))
            Exit Sub
        End If

        If ValidateInformation() = True Then

            SaveChanges()
            Dim frm As New frm4806SelectPrint(Me, 2, 1)

            OpenForm(frm)
            Me.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Closes this form first, then opens the 480.6C screen.
    ''' </summary>
    Private Sub ViewF4806C_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frm4806C
        Me.Close()
        OpenForm(frm)
    End Sub

    ''' <summary>
    ''' Closes this form first, then opens the 480.6A screen.
    ''' </summary>
    Private Sub ViewF4806A_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frm4806A
        Me.Close()
        OpenForm(frm)
    End Sub

    ''' <summary>
    ''' Runs the go-to-record prompt and the checks described in GoToRecord.
    ''' </summary>
    Private Sub Menu_SaltarA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SaltarA.Click
        GoToRecord()
    End Sub
End Class
