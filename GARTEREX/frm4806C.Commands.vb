' Drives a data-entry window for 480.6C withholding records bound to the view DV, along with
' menu-driven printing of the 480.6A, 480.6B and 480.6C forms through Crystal Reports. Navigation
' and save handlers first validate and save the current record, then move the binding position and
' refresh the screen state. Batch printing loads each form's rows through Create_tblF4806DS and
' PopulateDatasetRpt and sends them to the printer together with the entity table. Single-record
' and copy printing go through the shared fields Spec4806Rec and DSComp, which must be filled
' before the report is bound. The 480.6C paths read the form's own DS rather than querying again.
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Partial Public Class frm4806C
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region


#Region " Form Manipulation"
    '***********************************************
    'SetFormLanguage This procedure assigns the appropiate english words
    '                to all the controls on the screen in case that the users
    '                chooses this language.
    '***********************************************
    Private Function SetFormLanguage()
        ' Only the English case is handled; for any other language the texts already on the
        ' controls stay as they are.
        If AppInfo.Language = EngLang Then
            Me.Text = "FORM 480.6C INFORMATIVE RETURN INCOME SUBJECT  TO WITHHOLDING - NONRESIDENTS"
            lblTitle1.Text = "PAYEE'S   INFORMATION"
            lblTitle2.Text = "       FORM 480.6C   INFORMATION"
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
            lbl1.Text = "1. Salaries, Wages or Compensations"
            lbl2.Text = "2. Partnerships Distributions"
            lbl3.Text = "3. Sale of Property"
            lbl4.Text = "4. Dividends"
            lbl5.Text = "5. Royalties"
            lbl6.Text = "6. Interest"
            lbl7.Text = "7. Rents"
            lbl8.Text = "8. Pension Plans Distributions"
            lbl9.Text = "9. Public Shows"
            lbl10.Text = " 10. Other "

            MenuFile.Text = "File"
            MenuCreateNew.Text = "Add"
            MenuDelete.Text = "Delete"
            MenuClose.Text = "Close"
            MenuPrint.Text = "Print"
            MenuUtilities.Text = "Utilities"
            MenuUndo.Text = "Undo"
            MenuCalc.Text = "Calculator"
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
            Menu_SaltarA.Text = "Go To..."

        End If
    End Function

    ''' <summary>
    ''' ABC picks the form: 1 is 480.6A, 2 is 480.6B and 3 is 480.6C. Nothing prints unless the
    ''' current record passes validation, and it is saved first so the printed data includes pending
    ''' edits.
    ''' </summary>
    Private Function PrintReport4806All(ByVal ABC As Byte)
        'Here we create a DS4806 with all the informaiton we need to print it.
        If ValidateInformation = True Then
            SaveChanges()
            cHourglass(True)
            ' Any value other than 1 to 3 matches no case, so only the hourglass is toggled.
            Select Case ABC
                Case 1
                    Dim F4806Rec As DataSet
                    F4806Rec = Create_tblF4806DS("A")
                    F4806Rec = PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806A", Nothing))
                    If TableEmpty(F4806Rec) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        Dim F4806ARep As New rpt4806A
                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo", Nothing))
                        F4806ARep.Database.Tables("tbl4806X").SetDataSource(F4806Rec.Tables(0))
                        F4806ARep.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        ' One copy, uncollated; start and end page 0 tell Crystal to print every
                        ' page.
                        F4806ARep.PrintToPrinter(1, False, 0, 0)
                        F4806ARep.Close()
                        F4806ARep.Dispose()
                    End If

                Case 2
                    Dim F4806Rec As DataSet
                    F4806Rec = Create_tblF4806DS("B")
                    F4806Rec = PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806B", Nothing))
                    If TableEmpty(F4806Rec) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        Dim F4806BRep As New rpt4806B
                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo", Nothing))
                        F4806BRep.Database.Tables("tbl4806X").SetDataSource(F4806Rec.Tables(0))
                        F4806BRep.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        F4806BRep.PrintToPrinter(1, False, 0, 0)
                        F4806BRep.Close()
                        F4806BRep.Dispose()
                    End If

                ' 480.6C uses the form's loaded DS as is, with no new query, so it prints exactly
                ' the rows the screen holds.
                Case 3
                    If TableEmpty(DS) = True Then
                        MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                    Else
                        Dim F4806CRep As New rpt4806C
                        DSComp = Create_tblEntityInfoDS()
                        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo", Nothing))
                        F4806CRep.Database.Tables("tbl4806X").SetDataSource(DS.Tables(0))
                        F4806CRep.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                        F4806CRep.PrintToPrinter(1, False, 0, 0)
                        F4806CRep.Close()
                        F4806CRep.Dispose()
                    End If
            End Select
            cHourglass(False)
        End If
    End Function

    ''' <summary>
    ''' Fills the shared DSComp first, because OpenReport later adds a copy of its entity table to
    ''' the report data.
    ''' </summary>
    Private Function PrintReport4806Agent(ByVal ABC As Byte)
        'Here we create a DS4806 with all the informaiton we need to print it.
        DSComp = Create_tblEntityInfoDS()
        DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo", Nothing))
        Dim F4806Rec As DataSet
        Select Case ABC
            Case 1
                F4806Rec = Create_tblF4806DS("A")
                ' The queried rows only decide whether to warn; OpenReport runs its own query for
                ' the report itself.
                PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806A", Nothing))
                If TableEmpty(F4806Rec) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("A")
                End If

            Case 2
                F4806Rec = Create_tblF4806DS("B")
                PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806B", Nothing))
                If TableEmpty(F4806Rec) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("B")
                End If

            Case 3
                If TableEmpty(DS) = True Then
                    MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
                Else
                    OpenReport("C")
                End If
        End Select
    End Function

    ''' <summary>
    ''' Prints the duplicate report for one record. It relies on Spec4806Rec being filled, for
    ''' example by FilteredRecordToPrint, and on DSComp already holding the entity information.
    ''' </summary>
    Private Sub PrintReport4806(ByVal ABC As Byte)

        Select Case ABC
            Case 1
                Dim F4806ADup As New rpt4806ADup
                F4806ADup.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                F4806ADup.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                F4806ADup.PrintToPrinter(1, False, 0, 0)
                F4806ADup.Close()
                F4806ADup.Dispose()

            Case 2
                Dim F4806BDup As New rpt4806BDup
                F4806BDup.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                F4806BDup.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                F4806BDup.PrintToPrinter(1, False, 0, 0)
                F4806BDup.Close()
                F4806BDup.Dispose()

            Case 3
                Dim F4806CDup As New rpt4806CDup
                F4806CDup.Database.Tables("tbl4806X").SetDataSource(Spec4806Rec.Tables(0))
                F4806CDup.Database.Tables("tblEntityInfo").SetDataSource(DSComp.Tables(0))
                F4806CDup.PrintToPrinter(1, False, 0, 0)
                F4806CDup.Close()
                F4806CDup.Dispose()
        End Select

    End Sub

    ''' <summary>
    ''' Builds a filter such as "ID=42" when PrimaryKey is "ID" and the field shows 42. CLng throws
    ''' if F4806ID holds text that isn't a number. The result is stored in Spec4806Rec for
    ''' PrintReport4806.
    ''' </summary>
    Public Sub FilteredRecordToPrint()
        Dim Filter As String
        Filter = PrimaryKey & "=" & CLng(F4806ID.Text)
        Spec4806Rec = Create_tblF4806DS("C")
        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, Filter))

    End Sub

    ''' <summary>
    ''' Only the first table is inspected, so the dataset must contain at least one table; zero rows
    ''' counts as empty.
    ''' </summary>
    Private Function TableEmpty(ByVal dataset As DataSet) As Boolean
        Dim total As Integer = dataset.Tables(0).Rows.Count
        If total < 1 Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' FormType must be "A", "B" or "C"; any other value leaves tblAnexDS unset, and the Copy call
    ''' below then fails.
    ''' </summary>
    Private Function OpenReport(ByVal FormType)
        Dim tblAnexDS As DataSet
        Select Case FormType
            Case "A"
                tblAnexDS = PopulateDatasetRpt(Create_tblF4806DS("A"), GenerateSQLStatement("tblF4806A", Nothing))
                frm.rpt = New rpt4806ADup
            Case "B"
                tblAnexDS = PopulateDatasetRpt(Create_tblF4806DS("B"), GenerateSQLStatement("tblF4806B", Nothing))
                frm.rpt = New rpt4806BDup
            Case "C"
                tblAnexDS = PopulateDatasetRpt(Create_tblF4806DS("C"), GenerateSQLStatement("tblF4806C", Nothing))
                frm.rpt = New rpt4806CDup
        End Select
        frm.MdiParent = frmMain
        ' Copying gives the print form its own data, so it stays independent of later changes to
        ' the source dataset.
        frm.DS4806xPrint = tblAnexDS.Copy
        ' A DataTable can belong to only one DataSet, so the entity table is copied before being
        ' added next to the form rows.
        frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
    End Function

    ''' <summary>
    ''' Asks for a 1-based record number. For input "3" with MaxRecords 10, the position becomes 2.
    ''' Text that isn't numeric, or a number outside 1..MaxRecords, leaves the position unchanged.
    ''' </summary>
    Private Sub GoToRecord()
        Dim intTemp As String

        If ValidateInformation() = False Then Exit Sub
        intTemp = InputBox(GetTextLanguage("Go to record number:", "Saltar a record número:"), GetTextLanguage("Go To", "Saltar"))
        If IsNumeric(intTemp) = False Then Exit Sub

        ' Conversion errors are swallowed here, such as "1e20", which passes IsNumeric but
        ' overflows CInt.
        Try
            If CInt(intTemp) >= 1 And CInt(intTemp) <= MaxRecords Then
                SaveChanges()
                Me.BindingContext.Item(DV).Position() = intTemp - 1
                SetCurrentPosition()
                FormatFields()
                ReadOnlyScreen()
            End If
        Catch
        End Try
    End Sub
#End Region

#Region " Command Buttons"
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        MoveNext()
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        MovePrev()
    End Sub

    ''' <summary>
    ''' Each navigation button validates, then saves, before moving, so an invalid record blocks
    ''' leaving it.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        If ValidateInformation() = False Then Exit Sub
        SaveChanges()
        Me.BindingContext(DV).Position() = Me.BindingContext(DV).Count - 1
        SetCurrentPosition()
        FormatFields()
        ReadOnlyScreen()
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        If ValidateInformation() = False Then Exit Sub
        SaveChanges()
        Me.BindingContext(DV).Position() = 0
        SetCurrentPosition()
        FormatFields()
        ReadOnlyScreen()
    End Sub

    ''' <summary>
    ''' Appends a new row to DV from the entry controls after the user confirms.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If ValidateInformation() = False Then Exit Sub
        If MsgBox(GetTextLanguage("Save this 480.6C?", "¿Desea Almacenar esta 480.6C?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
            PrimaryKeyName = Me.PrimaryKey
            ' These two fields are filled before the copy loop so their values land in the new row
            ' along with the user's entries.
            EFiled.Text = "False"
            EntityID.Text = "1"
            Dim DR As DataRowView
            DR = DV.AddNew()
            Dim Ctl As Control
            ' A control is copied only when its Tag equals DataTag and is not PrimaryTag; its Name
            ' must match a column of DV.
            For Each Ctl In Me.Controls
                If Ctl.Tag = Me.DataTag And Ctl.Tag <> Me.PrimaryTag Then
                    DR(Ctl.Name) = Ctl.Text
                End If
            Next Ctl

            ' Integer.MaxValue fills the key column so the row can be committed before the
            ' database saves it.
            DR(PrimaryKey) = 2147483647
            DR.EndEdit()

            ' The RowUpdated handler must be attached before SaveChanges so it sees the insert
            ' this save performs.
            AddHandler DA.RowUpdated, New OleDb.OleDbRowUpdatedEventHandler(AddressOf OnRowUpdate)

            SaveChanges()

            FinishSaving()
        End If
    End Sub

    ''' <summary>
    ''' With no records there is nothing to return to, so the window closes; otherwise the normal
    ''' browsing state is restored.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If DV.Count = 0 Then
            Me.Close()
        Else
            FinishSaving()
        End If
    End Sub

    ''' <summary>
    ''' Switches the screen from entry mode back to browsing. If DV has no rows, the screen goes
    ''' straight back to a new blank entry instead.
    ''' </summary>
    Public Sub FinishSaving()
        If DV.Count = 0 Then
            CreateNew()
            Exit Sub
        End If

        BindingContext(DV).ResumeBinding()
        BindControls()

        ' A position far past the end is clamped by the currency manager to the last row, which
        ' selects the most recently added record.
        Me.BindingContext.Item(DV).Position() = 2147483646

        cmdCancel.Visible = False
        cmdSave.Visible = False

        cmdFirst.Visible = True
        cmdLast.Visible = True
        cmdNext.Visible = True
        cmdPrev.Visible = True

        MenuDelete.Visible = True
        MenuCreateNew.Visible = True

        ' The order matters: the position is set first so that validation, formatting and the
        ' read-only state apply to the record now shown.
        SetCurrentPosition()
        ValidateInformation()
        FormatFields()
        ReadOnlyScreen()
    End Sub

    ''' <summary>
    ''' Converts each listed payee field to upper case when focus leaves it. The sender must be a
    ''' TextBox, or the cast fails.
    ''' </summary>
    Private Sub UpperCaseText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayeeSocialSecurity.Leave, _
                                                                                            PayeeName.Leave, PayeeAddress1.Leave, _
                                                                                            PayeeAddress2.Leave, PayeeCity.Leave, _
                                                                                            PayeeState.Leave, PayeeZipCode.Leave, _
                                                                                            PayeeZipCodeExt.Leave
        Dim txt As TextBox
        txt = CType(sender, TextBox)
        txt.Text = UCase(txt.Text)
    End Sub

    ''' <summary>
    ''' The event args are passed on so the currency check can act on the validation; fields are
    ''' reformatted afterwards so amounts display consistently.
    ''' </summary>
    Private Sub CurrencyControl_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles F4806Paid10.Validating, F4806Paid09.Validating, F4806Paid08.Validating, F4806Paid07.Validating, F4806Paid06.Validating, F4806Paid05.Validating, F4806Paid04.Validating, F4806Paid03.Validating, F4806Paid02.Validating, F4806Paid01.Validating, F4806With10.Validating, F4806With09.Validating, F4806With08.Validating, F4806With07.Validating, F4806With06.Validating, F4806With05.Validating, F4806With04.Validating, F4806With03.Validating, F4806With02.Validating, F4806With01.Validating
        ValidateCurrency(sender, e)
        FormatFields()
    End Sub

#End Region

#Region " Menu Options "
    Private Sub MenuCreateNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCreateNew.Click
        If ValidateInformation() = True Then CreateNew()
    End Sub

    Private Sub MenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDelete.Click
        DeleteCurrent()
    End Sub

    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
    End Sub

    Private Sub MenuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUndo.Click
        UndoCurrentEdit(Me.BindingContext(DV))
    End Sub

    ''' <summary>
    ''' The form shows a record picker for 480.6A in mode 1 (specific) only if that table has rows.
    ''' This window is hidden while the picker is open.
    ''' </summary>
    Private Sub Specific4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806A.Click
        Dim F4806Rec As DataSet
        F4806Rec = Create_tblF4806DS("A")
        PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806A", Nothing))
        If TableEmpty(F4806Rec) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            Dim frm As New frm4806SelectPrint(Me, 1, 1)
            OpenForm(frm)
            Me.Visible = False
        End If
    End Sub

    Private Sub Specific4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806B.Click
        Dim F4806Rec As DataSet
        F4806Rec = Create_tblF4806DS("B")
        PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806B", Nothing))
        If TableEmpty(F4806Rec) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            Dim frm As New frm4806SelectPrint(Me, 2, 1)
            OpenForm(frm)
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' For 480.6C the check uses the in-memory DS, and pending edits are saved before the picker
    ''' opens, so it sees current data.
    ''' </summary>
    Private Sub Specific4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Specific4806C.Click
        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            If ValidateInformation() = True Then
                SaveChanges()
                Dim frm As New frm4806SelectPrint(Me, 3, 1)
                OpenForm(frm)
                Me.Visible = False
            End If
        End If
    End Sub

    Private Sub All4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806A.Click
        PrintReport4806All(1)
    End Sub

    Private Sub All4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806B.Click
        PrintReport4806All(2)
    End Sub

    Private Sub All4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All4806C.Click
        PrintReport4806All(3)
    End Sub

    ''' <summary>
    ''' Mode 2 of the picker is the withholding agent's copy, matching the menu text set in
    ''' SetFormLanguage.
    ''' </summary>
    Private Sub Copy4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806A.Click
        Dim F4806Rec As DataSet
        F4806Rec = Create_tblF4806DS("A")
        PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806A", Nothing))
        If TableEmpty(F4806Rec) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            Dim frm As New frm4806SelectPrint(Me, 1, 2)
            OpenForm(frm)
            Me.Visible = False
        End If
    End Sub

    Private Sub Copy4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806B.Click
        Dim F4806Rec As DataSet
        F4806Rec = Create_tblF4806DS("B")
        PopulateDatasetRpt(F4806Rec, GenerateSQLStatement("tblF4806B", Nothing))
        If TableEmpty(F4806Rec) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            Dim frm As New frm4806SelectPrint(Me, 2, 2)
            OpenForm(frm)
            Me.Visible = False
        End If
    End Sub

    Private Sub Copy4806C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy4806C.Click
        If TableEmpty(DS) = True Then
            MsgBox(GetTextLanguage("You don't have employees for this Form", "Usted no tiene empleados para este formulario."), , GetTextLanguage("Warning", "Aviso al usuario"))
        Else
            If ValidateInformation() = True Then
                SaveChanges()
                ' Style 68 combines Yes/No buttons with the information icon. Yes picks one payee;
                ' No prints every 480.6C record at once.
                If MsgBox(GetTextLanguage("Would you like to see an specific Employee? ", "Desea ver a un empleado en específico?"), 68, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                    Dim frm As New frm4806SelectPrint(Me, 3, 2)
                    OpenForm(frm)
                    Me.Visible = False
                Else
                    Dim F4806CRep As New rpt4806CDup
                    Dim EntityDS As DataSet
                    EntityDS = PopulateDatasetRpt(EntityDS, GenerateSQLStatement("tblEntityInfo", Nothing))
                    ' The report tables are bound by index here, not by name: the first gets the
                    ' form rows and the second gets the entity information.
                    F4806CRep.Database.Tables(0).SetDataSource(DS.Tables(0))
                    F4806CRep.Database.Tables(1).SetDataSource(EntityDS.Tables(0))
                    F4806CRep.PrintToPrinter(1, False, 0, 0)
                    F4806CRep.Close()
                    F4806CRep.Dispose()
                End If
            End If
        End If
    End Sub

    Private Sub Menu_Calculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalc.Click
        OpenCalculator()
    End Sub

    ''' <summary>
    ''' Closes this window before opening the 480.6A form; no Handles clause connects this routine
    ''' to a control in this code.
    ''' </summary>
    Private Sub ViewF4806A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm4806 As New frm4806A
        Me.Close()
        OpenForm(frm4806)
    End Sub

    Private Sub ViewF4806B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm4806 As New frm4806B
        Close()
        OpenForm(frm4806)
    End Sub

    ''' <summary>
    ''' Hooked to the "Go To..." menu item.
    ''' </summary>
    Private Sub Menu_SaltarA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SaltarA.Click
        GoToRecord()
    End Sub

#End Region

End Class
