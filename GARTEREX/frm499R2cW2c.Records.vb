Imports System.ComponentModel

Partial Public Class frm499R2cW2c
    Inherits System.Windows.Forms.Form

    ' Declare variables

#Region " Methods and Functions "

    Private Sub frm499R2W2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The table name carries CNum as a suffix, e.g. CNum 1 gives tblF499R2cW2c1.
        FormTable = "tblF499R2cW2c" & CNum
        FormLoad = True
        SetFormLanguage()

        ' A nonzero ID means an existing record is being viewed, so saving is not offered.
        If FilterF499R2W2ID <> 0 Then
            '***Read existing W2
            '***Hide navigation toolbar
            cmdSave.Visible = False
            cmdCancel.Visible = False

            '***Show closing toolbar
            cmdClose.Visible = True
            cmdPrint.Visible = True
        Else

            '***Show navigation toolbar
            cmdSave.Visible = True
            cmdCancel.Visible = True

            '***Hide closing toolbar
            cmdClose.Visible = False
            cmdPrint.Visible = False
            Menu_Imprimir.Visible = False

        End If

        EntityDS = Create_tblEntityInfoDS()
        EntityDS = PopulateDataset(EntityDS, GenerateSQLStatement("tblEntityInfo", Nothing, New String() {}))

        ' BindControls runs while FormLoad is True, and ComputeAmounts only runs after it is
        ' reset.
        BindControls()
        FormLoad = False

        ComputeAmounts()
        FormatFields()

        EntityDS = Nothing

        '*** Hide fields that only exist for debugging purposes (subformsheet checks this so it will work).
        '*** If this changes some order processing needs to be added, otherwise the Tab order will be screwed ***
        OperationCloseDateCorr.Height = 0 : OperationCloseDateCorr.Width = 0
        SocialSecurityNo.Height = 0 : SocialSecurityNo.Width = 0
        CompleteName.Height = 0 : CompleteName.Width = 0
        CostPensionAnnuity.Height = 0 : CostPensionAnnuity.Width = 0
        Wages.Height = 0 : Wages.Width = 0
        Commissions.Height = 0 : Commissions.Width = 0
        Allowances.Height = 0 : Allowances.Width = 0
        Tips.Height = 0 : Tips.Width = 0
        TotalWages.Height = 0 : TotalWages.Width = 0
        ReimbursedExpenses.Height = 0 : ReimbursedExpenses.Width = 0
        TaxWithheld.Height = 0 : TaxWithheld.Width = 0
        RetirementFund.Height = 0 : RetirementFund.Width = 0
        ContCODAPlans.Height = 0 : ContCODAPlans.Width = 0

        SocSecWages.Height = 0 : SocSecWages.Width = 0
        SocSecTaxWithheld.Height = 0 : SocSecTaxWithheld.Width = 0

        MedWagesTips.Height = 0 : MedWagesTips.Width = 0
        MedTaxWithheld.Height = 0 : MedTaxWithheld.Width = 0
        SocSecTips.Height = 0 : SocSecTips.Width = 0

        UncSocSecTaxTips.Height = 0 : UncSocSecTaxTips.Width = 0
        UncMedTaxTips.Height = 0 : UncMedTaxTips.Width = 0

        F499R2cW2cID.Height = 0 : F499R2cW2cID.Width = 0

        F499R2cW2cIDCorr.Height = 0 : F499R2cW2cIDCorr.Width = 0

        ' The stored close date is shown as M/d/yyyy in the TMP box. Text that is not a date makes
        ' Convert.ToDateTime throw here.
        If OperationCloseDateCorr.Text.Length = 0 Then
            OperationCloseDateCorrTMP.Text = ""
        Else
            OperationCloseDateCorrTMP.Text = Format(Convert.ToDateTime(OperationCloseDateCorr.Text), "M/d/yyyy")
        End If
    End Sub

    Private Sub frm499R2W2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing this form always opens a new main menu instance.
        Dim A As frmMainMenu = New frmMainMenu
        OpenForm(A)
    End Sub

    Private Sub SaveChanges()
        '***********************************************************************************
        'Desc: This function saves a new W-2c to the correction table.  A new Control
        '       Number is assigned to the new W-2c before it is saved.
        '***********************************************************************************
        Dim R As DataRow, C As DataColumn, fC As DataRow, DS As DataSet

        ' Nothing is written for an existing correction.
        If FilterF499R2W2ID = 0 Then
            ' The control number is set before EndCurrentEdit. Each binding then writes its box
            ' (the number included) into the row that is copied below.
            ControlNumberCorr.Text = GetNextControlNumber("W2c")

            ' Save changes
            For Each B As Binding In Me.BindingContext(AmendedDS, FormTable).Bindings
                B.WriteValue()
            Next
            Me.BindingContext(AmendedDS, FormTable).EndCurrentEdit()

            ' Re-read table to DS
            DS = Create_tblF499R2W2cDS(CNum)
            DS = PopulateDataset(DS, GenerateSQLStatement(FormTable, Nothing, New String() {}))

            R = DS.Tables(0).NewRow

            ' Only row 0 of AmendedDS is copied, so the correction being entered must be the first
            ' row there.
            fC = AmendedDS.Tables(0).Rows(0)
            ' The primary key column is skipped so the new row does not take the key of the edited
            ' row. It is F499R2cW2cID when CNum is 1 and F499R2cW2cIDCorr otherwise, matching the
            ' key chosen in BindControls.
            For Each C In AmendedDS.Tables(0).Columns
                '***Add data values to each field except for the primary key (W2ID and W2IDcorr)
                If C.ColumnName <> "F499R2cW2cID" & IIf(CNum = 1, "", "Corr") Then R(C.ColumnName) = fC(C.ColumnName)
            Next

            ' Add data record
            DS.Tables(FormTable).Rows.Add(R)

            ' Update table
            UpdateDataset(DS, FormTable)
            ' The new correction is stored, so AmendedDS is released. A saved correction that is only viewed keeps it.
            AmendedDS = Nothing
        End If
    End Sub

    Private Sub BindControls()
        Dim C As Control, I As Long

        ' Reads the table on load or refresh with existing data to be read or updated
        For Each C In Me.Controls
            ' Bind to "primary" data set
            If C.Tag = DataTag Or C.Tag = PrimaryTag Then
                ' A control whose name ends in FLAG binds to Checked and all others to Text.
                ' Control names must match column names in FormTable.
                If UCase(Microsoft.VisualBasic.Right(C.Name, 4)) = "FLAG" Then
                    C.DataBindings.Add(New Binding("Checked", AmendedDS, FormTable & "." & C.Name))
                Else
                    C.DataBindings.Add(New Binding("Text", AmendedDS, FormTable & "." & C.Name))
                End If

                ' An existing correction opens read-only, so every bound field is disabled.
                If FilterF499R2W2ID <> 0 Then C.Enabled = False

                ' Bind to ID
            ElseIf C.Tag = "EntityData" Then
                C.DataBindings.Add(New Binding("Text", EntityDS, "tblEntityInfo." & C.Name))
            ElseIf C.Tag = IDTag Then
                ' Only the key column for the current CNum is bound. The other ID box stays
                ' unbound.
                If (CNum = "1" And C.Name = "F499R2cW2cID") Or (CNum <> "1" And C.Name = "F499R2cW2cIDCorr") Then
                    C.DataBindings.Add(New Binding("Text", AmendedDS, FormTable & "." & C.Name))
                End If
            End If
        Next

        ' Set the location on the current record on the underlying table/dataset
        If FilterF499R2W2ID <> 0 Then
            I = 0
            Dim V As New DataView(AmendedDS.Tables(0))
            V.Sort = IIf(CNum = 1, "F499R2cW2cID", "F499R2cW2cIDCorr")
            ' Find depends on the Sort set just above and returns -1 when the ID is not in the
            ' table.
            I = V.Find(FilterF499R2W2ID)
            Me.BindingContext(AmendedDS, FormTable).Position = I
        End If
    End Sub

#End Region

#Region " Validate Information "

    Private Function ValidateInformation() As Boolean
        Dim X As Integer, S As String

        With New ValidateInfo.BasicInfo
            Dim W2Info As New ValidateInfo.W2WagesInfo

            '***Validate all fields on screen and place the results in the CEGError Control
            X = 0 : S = ""

            If Not .ValidFirstName(FirstNameCorr.Text, S) Then X = X + 1
            CEGError.SetError(FirstNameCorr, S) : S = ""

            If Not .ValidSurname(SurnameCorr.Text, S) Then X = X + 1
            CEGError.SetError(SurnameCorr, S) : S = ""

            If Not .ValidAddress(Address1Corr.Text, S) Then X = X + 1
            CEGError.SetError(Address1Corr, S) : S = ""

            If Not .ValidCity(CityCorr.Text, S) Then X = X + 1
            CEGError.SetError(CityCorr, S) : S = ""

            If Not .ValidState(StateCorr.Text, S) Then X = X + 1
            CEGError.SetError(StateCorr, S) : S = ""

            If Not .ValidZipCode(ZipCodeCorr.Text, S) Then X = X + 1
            CEGError.SetError(ZipCodeCorr, S) : S = ""

            If Not .ValidZipCodeExt(ZipCodeExtCorr.Text, S) Then X = X + 1
            CEGError.SetError(ZipCodeExtCorr, S) : S = ""

            If Not .ValidSocialSecurityNo(SocialSecurityNoCorr.Text, S, Nothing, Nothing) Then X = X + 1
            CEGError.SetError(SocialSecurityNoCorr, S) : S = ""

            ' The spouse number is optional and is validated only when something was entered.
            If SpouseSocSecNo.Text.Length > 0 Then
                If Not .ValidSocialSecurityNo(SpouseSocSecNo.Text, S, Nothing, Nothing) Then X = X + 1
                CEGError.SetError(SpouseSocSecNo, S) : S = ""
            End If

            If X = 0 Then
                ' The edited close date is copied back to the bound field only when every check
                ' passed, so a failed validation leaves the stored value untouched.
                OperationCloseDateCorr.Text = OperationCloseDateCorrTMP.Text
            End If  '***Operation close date must be set

            Return IIf(X = 0, True, False)
        End With
    End Function

    Private Sub ValidateCurrency(ByRef sender As Object, ByRef e As CancelEventArgs)
        On Error GoTo ErrHand

        Dim S As String = ""

        ' Text that cannot convert to Decimal, including an empty box, raises error 13. ErrHand
        ' then sets the box to 0.00 and accepts it.
        If CType(CType(sender, TextBox).Text, Decimal) < 0 Then
            S = GetTextLanguage("Please enter a numeric non-negative amount." & _
                " To delete this field please enter 0.", "Favor de entrar una cantidad numérica no-negativa" & _
                " en este campo. Si desea vaciar este campo favor de entrar 0")
            ' Cancelling the Validating event keeps focus on the negative amount until it is
            ' corrected.
            e.Cancel = True
        Else
            ' Valid amounts are rewritten with two decimals, e.g. 12.5 becomes 12.50.
            CType(sender, TextBox).Text = FormatNumber(CType(CType(sender, TextBox).Text, Decimal), 2)
        End If

        CEGError.SetError(CType(sender, Control), S)
        Exit Sub

ErrHand:
        Select Case Err.Number
            Case 13  '***Type mismatch
                CType(sender, TextBox).Text = "0.00"
                e.Cancel = False
            Case Else
                ' Any other error is only shown to the user, and validation is not cancelled.
                MsgBox(Err.Number & "-->" & Err.Description)
        End Select
    End Sub
#End Region

End Class
