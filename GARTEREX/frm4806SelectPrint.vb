' Lets the user pick one payee from one of three variants (A, B or C) of Form 480.6, then previews
' that record in a report viewer or prints it directly. The constructor stores the calling form,
' the starting variant and an agent flag. On load, the matching radio button is checked, which
' runs TypeOfWith to fill DS and DSComp and bind the combo boxes. cmdContinue_Click calls
' FilteredRecordToPrint to fill the module-level Spec4806Rec with the chosen row. It then passes
' that row, together with a copy of the entity table, to OpenReport or PrintReport4806.
' ReportAgent decides between the regular and Dup report classes.
Option Strict Off
Option Explicit On

Public Class frm4806SelectPrint
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Payee rows of the currently selected variant, ordered by social security number; its first
    ''' table is the data source of all three combo boxes.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' Entity information loaded with each variant switch; its "tblEntityInfo" table is the second
    ''' data source of every report built here.
    ''' </summary>
    Dim DSComp As DataSet
    ''' <summary>
    ''' Overwritten by FilteredRecordToPrint with the variant table name, so its initial value is
    ''' only kept if that method gets an unmatched number.
    ''' </summary>
    Dim FormTable As String = "tblF4806"
    Dim TableEntity As String = "tblEntityInfo"
    Dim strXML As New modXMLUtilities.EncryptXMLDocument
    Dim sortExp As String = "PayeeSocialSecurity"
    ''' <summary>
    ''' 1, 2 or 3 selects variant A, B or C on load; the default Nothing arrives as 0, which checks
    ''' no radio button.
    ''' </summary>
    Dim fType As Byte
    Dim CurForm As System.Windows.Forms.Form
    ''' <summary>
    ''' A value of 1 picks rpt4806A/B/C; any other value, including the default 0, picks the Dup
    ''' report classes.
    ''' </summary>
    Dim ReportAgent As Byte
    ''' <summary>
    ''' One viewer instance per selection form; both Continue branches write its DS4806xPrint, but
    ''' only OpenReport shows it.
    ''' </summary>
    Dim frm As New frmReportViewer
    Dim PrimaryKey As String = "F4806ID"
    Public rpt As Object

    ''' <summary>
    ''' Optional Byte parameters defaulting to Nothing receive 0.
    ''' </summary>
    Public Sub New(Optional ByVal CurFrm As System.Windows.Forms.Form = Nothing,
    Optional ByVal FormType As Byte = Nothing, Optional ByVal AgentRPT As Byte = Nothing)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        fType = FormType
        CurForm = CurFrm
        ReportAgent = AgentRPT
    End Sub

    ' Redesigned 8/11/2015
    ' Meaning the subroutines are subdivided according to the type of print.
    Sub TypeOfWith(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rblF480C.CheckedChanged, rblF480A.CheckedChanged, rblF480B.CheckedChanged
        ' Each checked branch rebuilds both datasets, so entity info is reloaded from the database
        ' on every variant switch.
        If rblF480A.Checked = True Then
            DSComp = Create_tblEntityInfoDS()
            DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
            DS = Create_tblF4806DS("A"c)
            DS = PopulateDatasetRpt(DS, "SELECT * FROM tblF4806A ORDER BY PayeeSocialSecurity")
        End If
        If rblF480B.Checked = True Then
            DSComp = Create_tblEntityInfoDS()
            DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
            DS = Create_tblF4806DS("B"c)
            DS = PopulateDatasetRpt(DS, "SELECT * FROM tblF4806B ORDER BY PayeeSocialSecurity")
        End If
        If rblF480C.Checked = True Then
            DSComp = Create_tblEntityInfoDS()
            DSComp = PopulateDatasetRpt(DSComp, GenerateSQLStatement("tblEntityInfo"))
            DS = Create_tblF4806DS("C"c)
            DS = PopulateDatasetRpt(DS, "SELECT * FROM tblF4806C ORDER BY PayeeSocialSecurity")
        End If
        ' All three combos share one DataTable and thus one binding position, so choosing a name
        ' also moves the social security and hidden ID combos to the same row.
        cbxProviderNameSearchCorr.DataSource = DS.Tables(0)
        cbxProviderNameSearchCorr.DisplayMember = DS.Tables(0).Columns("PayeeName").ToString
        cbxProviderSSCorr.DataSource = DS.Tables(0)
        cbxProviderSSCorr.DisplayMember = DS.Tables(0).Columns("PayeeSocialSecurity").ToString
        cbxF4806ID.DataSource = DS.Tables(0)
        cbxF4806ID.DisplayMember = DS.Tables(0).Columns("F4806ID").ToString
    End Sub
    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' With no payee selected the click does nothing and the form stays open.
        If cbxProviderSSCorr.SelectedIndex <> -1 Then
            If rblF480A.Checked = True Then
                ' Yes previews through OpenReport; No prints at once. Only the preview path
                ' recreates Spec4806Rec with the variant schema before filtering.
                If MsgBox(GetTextLanguage("Would you like to see it on screen? ", "Desea ver en pantalla la impresión?"), CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), CStr(GetTextLanguage("Warning", "Aviso al Usuario"))) = MsgBoxResult.Yes Then
                    Spec4806Rec = Create_tblF4806DS("A"c)
                    FilteredRecordToPrint(1)
                    OpenReport("A")
                Else    ' Go directly to print.
                    FilteredRecordToPrint(1)
                    ' The viewer gets its own copy plus the entity table, while PrintReport4806
                    ' binds Spec4806Rec and DSComp directly.
                    frm.DS4806xPrint = Spec4806Rec.Copy
                    frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
                    PrintReport4806(1)
                End If
                Me.Close()
            End If
            If rblF480B.Checked = True Then
                If MsgBox(GetTextLanguage("Would you like to see it on screen? ", "Desea ver en pantalla la impresión?"), CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), CStr(GetTextLanguage("Warning", "Aviso al Usuario"))) = MsgBoxResult.Yes Then
                    Spec4806Rec = Create_tblF4806DS("B"c)
                    FilteredRecordToPrint(2)
                    OpenReport("B")
                Else    ' Go directly to print.
                    FilteredRecordToPrint(2)
                    frm.DS4806xPrint = Spec4806Rec.Copy
                    frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
                    PrintReport4806(2)
                End If
                Me.Close()
            End If
            If rblF480C.Checked = True Then
                If MsgBox(GetTextLanguage("Would you like to see it on screen? ", "Desea ver en pantalla la impresión?"), CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), CStr(GetTextLanguage("Warning", "Aviso al Usuario"))) = MsgBoxResult.Yes Then
                    Spec4806Rec = Create_tblF4806DS("C"c)
                    FilteredRecordToPrint(3)
                    OpenReport("C")
                Else    ' Go directly to print.
                    FilteredRecordToPrint(3)
                    frm.DS4806xPrint = Spec4806Rec.Copy
                    frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
                    PrintReport4806(3)
                End If
                Me.Close()
            End If
        End If
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        CurForm.Visible = True
    End Sub
    ''' <summary>
    ''' Only English texts are set here; for any other language the designer texts stay. Nothing is
    ''' returned.
    ''' </summary>
    Function SetFormLanguage()
        If AppInfo.Language = EngLang Then

            Me.Text = "Print Form 480.6"
            lblTitle1.Text = "Please choose the Individual or Entity to print"
            lblSocSec.Text = "Soc. Sec. No."
            lblname.Text = "Name"
            cmdContinue.Text = "Continue"
            cmdCancel.Text = "Cancel"
            MenuClose.Text = "Close"
            MenuFile.Text = "File"
        End If
    End Function

    ''' <summary>
    ''' FormType is compared as an Object to the strings "A", "B" and "C"; any other value leaves
    ''' frm.rpt unchanged.
    ''' </summary>
    Private Sub OpenReport(ByVal FormType As Object)

        Select Case FormType
            Case "A"    ' Open Form 
                If ReportAgent = 1 Then
                    frm.rpt = New rpt4806A
                Else
                    frm.rpt = New rpt4806ADup
                End If
            Case "B"    ' Open Form 
                If ReportAgent = 1 Then
                    frm.rpt = New rpt4806B
                Else
                    frm.rpt = New rpt4806BDup
                End If
            Case "C"    ' Open Form 
                If ReportAgent = 1 Then
                    frm.rpt = New rpt4806C
                Else
                    frm.rpt = New rpt4806CDup
                End If
        End Select
        frm.MdiParent = frmMain
        ' Copies are used because a DataTable already owned by one DataSet cannot be added to
        ' another; adding DSComp's table directly would throw.
        frm.DS4806xPrint = Spec4806Rec.Copy
        frm.DS4806xPrint.Tables.Add(DSComp.Tables("tblEntityInfo").Copy)
        frm.CurForm = CurForm
        ' The hourglass cursor covers only the time Show takes to load the viewer.
        cHourglass(True)
        frm.Show()
        cHourglass(False)
    End Sub
    ''' <summary>
    ''' Under Option Strict Off the Byte is compared to "1", "2" and "3" as numbers. Each branch
    ''' binds the payee record to report table 0 and entity info to table 1. It prints one
    ''' uncollated copy, with pages 0 to 0 meaning all pages. It then closes and disposes the report
    ''' and opens that variant's data entry form through OpenForm.
    ''' </summary>
    Private Sub PrintReport4806(ByVal ABC As Byte)
        ' Redesigned 8/11/2015
        ' Created a report document variable to send this as well to the printTo method. Otherwise is invalid statement. 
        Select Case ABC
            Case "1"
                If ReportAgent = 1 Then
                    Dim crReportA As New rpt4806A
                    crReportA.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportA.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportA.PrintToPrinter(1, False, 0, 0)
                    crReportA.Close()
                    crReportA.Dispose()
                    Dim frm4806A As New frm4806A
                    OpenForm(frm4806A)
                Else
                    Dim crReportADUP As New rpt4806ADup
                    crReportADUP.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportADUP.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportADUP.PrintToPrinter(1, False, 0, 0)
                    crReportADUP.Close()
                    crReportADUP.Dispose()
                    Dim frm4806A As New frm4806A
                    OpenForm(frm4806A)
                End If
            Case "2"
                If ReportAgent = 1 Then
                    Dim crReportB As New rpt4806B
                    crReportB.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportB.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportB.PrintToPrinter(1, False, 0, 0)
                    crReportB.Close()
                    crReportB.Dispose()
                    Dim frm4806B As New frm4806B
                    OpenForm(frm4806B)
                Else
                    Dim crReportBDUP As New rpt4806BDup
                    crReportBDUP.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportBDUP.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportBDUP.PrintToPrinter(1, False, 0, 0)
                    crReportBDUP.Close()
                    crReportBDUP.Dispose()
                    Dim frm4806B As New frm4806B
                    OpenForm(frm4806B)
                End If
            Case "3"
                If ReportAgent = 1 Then
                    Dim crReportC As New rpt4806C
                    crReportC.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportC.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportC.PrintToPrinter(1, False, 0, 0)
                    crReportC.Close()
                    crReportC.Dispose()
                    Dim frm4806C As New frm4806C
                    OpenForm(frm4806C)
                Else
                    Dim crReportCDUP As New rpt4806CDup
                    crReportCDUP.Database.Tables(0).SetDataSource(Spec4806Rec.Tables(0))
                    crReportCDUP.Database.Tables(1).SetDataSource(DSComp.Tables(0))
                    crReportCDUP.PrintToPrinter(1, False, 0, 0)
                    crReportCDUP.Close()
                    crReportCDUP.Dispose()
                    Dim frm4806C As New frm4806C
                    OpenForm(frm4806C)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Maps 1, 2 or 3 to tblF4806A, B or C, then refills Spec4806Rec with only the row whose
    ''' F4806ID matches the hidden combo.
    ''' </summary>
    Public Sub FilteredRecordToPrint(ByVal ABC As Byte)
        Dim strSQL As String
        Select Case ABC
            Case 1
                FormTable = "tblF4806A"
            Case 2
                FormTable = "tblF4806B"
            Case 3
                FormTable = "tblF4806C"
        End Select

        ' For example, text "15" gives the filter "F4806ID=15". Converting through CLng means only
        ' a whole number reaches the filter, and non-numeric text such as "" throws
        ' InvalidCastException.
        strSQL = PrimaryKey & "=" & CStr(CLng(cbxF4806ID.Text))

        Spec4806Rec = PopulateDatasetRpt(Spec4806Rec, GenerateSQLStatement(FormTable, strSQL))
    End Sub
    Private Sub frm4806SelectPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetFormLanguage()
        ' Checking a radio button raises CheckedChanged, so TypeOfWith loads and binds the data
        ' before the form is shown.
        If fType = 1 Then
            rblF480A.Checked = True
        End If
        If fType = 2 Then
            rblF480B.Checked = True
        End If
        If fType = 3 Then
            rblF480C.Checked = True
        End If
        ' The ID combo is hidden by zero size but stays bound, so its Text keeps following the
        ' selected payee and supplies the key for FilteredRecordToPrint.
        cbxF4806ID.Height = 0
        cbxF4806ID.Width = 0
    End Sub

    ''' <summary>
    ''' Same behaviour as Cancel: the form closes and the calling form is made visible again.
    ''' </summary>
    Private Sub MenuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClose.Click
        Me.Close()
        CurForm.Visible = True
    End Sub
End Class
