Module modControlNumbers


#Region " CONTROL NUMBERS GENERATION "

    'Get a range of control numbers for a particular form type, insert them into the
    'corresponding form table as a record, and update the control numbers table as well.
    Public Function AssignControlNumbers(ByVal FormType As String) As Boolean


        'Make sure there are no errors on control numbers assigned to user
        If Not ValidateControlNumbers() Then Exit Function

        'Create all variables
        Dim DRControlNumbers As DataRow

        Dim DSControlNumbers As DataSet
        Dim DSRecords As DataSet
        Dim Table As String
        Dim I As Integer
        Dim ControlFormID As Integer

        'Get the control numbers record set from server
        Select Case FormType
            Case "W2"
                Table = "tblF499R2W2"
                ControlFormID = 98
            Case "4806A"
                Table = "tblF4806A"
                ControlFormID = 2
            Case "4806B"
                Table = "tblF4806B"
                ControlFormID = 3
            Case "4806C"
                Table = "tblF4806C"
                ControlFormID = 5
        End Select

        ' Only the first row found for this ControlFormID supplies the range.
        DSControlNumbers = PopulateDataset(DSControlNumbers, GenerateSQLStatement("tblControlNumbers", "ControlFormID=" & ControlFormID))

        'Get the set of ALL records with the blank fields
        DSRecords = PopulateDataset(DSRecords, _
            String.Format("SELECT * FROM {0} WHERE ControlNumber='' OR ControlNumber=Null OR ControlNumber Is Null ORDER BY {1}", Table, IIf(FormType = "W2", "SocialSecurityNo", "PayeeSocialSecurity")))
        'Make sure the records get the appropriate table name
        DSRecords.Tables(0).TableName = Table

        'If there are no control numbers assigned to the user then show an error message

        If DSControlNumbers.Tables(0).Rows.Count = 0 Then
            MsgBox(GetTextLanguage("There has been an error creating the control numbers for " & Table & ".", "Ha habido un error tratando de crear los números de control para " & Table), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        'Get the smallest and biggest number assigned to the client
        DRControlNumbers = DSControlNumbers.Tables(0).Rows(0)

        Dim ControlMax As Integer = CType(IsNull(DRControlNumbers.Item("ControlMax"), 0), Integer)

        ' ControlMax of 0 means no number has been used yet, so the count starts one below
        ' ControlFrom. With ControlFrom 1001, ControlMax becomes 1000 and the first number
        ' assigned is 1001.
        If ControlMax = 0 Then ControlMax = CType(DRControlNumbers.Item("ControlFrom"), Integer) - 1

        ' This is how many numbers are left in the range. With ControlTo 2000 and ControlMax 1500,
        ' 500 numbers remain.
        Dim ControlRange As Integer = CType(DRControlNumbers.Item("ControlTo"), Integer) - ControlMax
        Dim RecordCount As Integer = DSRecords.Tables(0).Rows.Count 'Number of records without control numbers

        Dim ControlPrefix As Char = CType(IsNull(DRControlNumbers.Item("ControlPrefix"), ""), Char) 'Prefix of control numbers
        Dim ControlNumber As String 'Control Number created

        'If the number of available control numbers is smaller than the range of control numbers assigned
        'then throw an error message and end sub
        If RecordCount > ControlRange Then
            ' Nothing has been written yet, so a shortage leaves all form records and ControlMax
            ' unchanged.
            MsgBox(GetTextLanguage("You don't have suficient control numbers available for the amount of forms " & FormType & " you have created.", "Usted no tiene suficientes números de control para la cantidad de formularios " & FormType & " que ha creado."), MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Return False
        End If

        'Assign the range of control numbers available to Fields in the record window
        Dim DRRecord As DataRow

        ' Records come ordered by social security number, so numbers ascend in that order with no
        ' gaps.
        For I = 0 To RecordCount - 1
            ControlMax += 1

            DRRecord = DSRecords.Tables(0).Rows(I)
            ' A Char of Nothing is ChrW(0), which adds no prefix. The number is padded to eight
            ' digits, so prefix "A" with ControlMax 1001 gives "A00001001".
            ControlNumber = IIf(ControlPrefix = Nothing, "", ControlPrefix) & _
                Format(ControlMax, "00000000")
            DRRecord("ControlNumber") = ControlNumber
            DRRecord = Nothing
        Next I

        ' The form records are saved first, and ControlMax is advanced only after them.
        UpdateDataset(DSRecords, Table)

        'Update the ControlMax field to the last control number used
        Dim Statement As String
        Statement = "UPDATE tblControlNumbers SET ControlMax = " & Format(ControlMax, "00000000") & " WHERE " & _
              "ControlFormID=" & ControlFormID & ";"
        ExecuteSQLStatement(Statement)

        Return True

    End Function

    ''' <summary>
    ''' Only "W2c" maps to a ControlFormID (99). Any other FormType leaves it at 0.
    ''' </summary>
    Public Function GetNextControlNumber(ByVal FormType As String) As String

        'Create all variables
        Dim DSControlNumbers As DataSet
        Dim DRControlNumbers As DataRow
        Dim ControlFormID As Integer

        'Get the control numbers record set from server
        Select Case FormType
            Case "W2c"
                ControlFormID = 99
        End Select

        DSControlNumbers = PopulateDataset(DSControlNumbers, GenerateSQLStatement("tblControlNumbers", "ControlFormID=" & ControlFormID))

        If DSControlNumbers.Tables(0).Rows.Count = 0 Then
            MsgBox(GetTextLanguage("There has been an error creating the control numbers for W2c.", _
         "Ha habido un error tratando de crear los números de control para W2c"), MsgBoxStyle.Critical, _
         GetTextLanguage("Warning", "Aviso al Usuario"))
            ' An empty string tells the caller that no number could be produced.
            Return ""
        End If


        DRControlNumbers = DSControlNumbers.Tables(0).Rows(0)
        Dim ControlMax As Integer = CType(IsNull(DRControlNumbers.Item("ControlMax"), 0), Integer)

        If ControlMax = 0 Then ControlMax = CType(DRControlNumbers.Item("ControlFrom"), Integer) - 1
        ' Each call uses up one number and stores it at once, even if the caller never uses the
        ' result.
        ControlMax += 1

        'Build the next control number available
        Dim ControlNumber As String = DRControlNumbers.Item("ControlPrefix") & Format(ControlMax, "00000000")

        'Update the ControlMax field to the last control number used
        Dim Statement As String
        Statement = "UPDATE tblControlNumbers SET ControlMax = " & ControlMax & " WHERE " & _
              "ControlFormID=" & ControlFormID & ";"
        ExecuteSQLStatement(Statement)

        Return ControlNumber

    End Function

    'Validates that there are no numbers incorrectly assigned on table tblControlNumbers
    Private Function ValidateControlNumbers() As Boolean

        Dim ControlFormCriteria As String

        'Get all the available control numbers for the customer
        Select Case AppInfo.FormType
            Case FilingType.W2
                ControlFormCriteria = "ControlFormID=98 Or ControlFormID=99"
            Case FilingType.NEC
                ControlFormCriteria = "ControlFormID=3 Or ControlFormID=5"
            Case FilingType.W2_NEC
                ControlFormCriteria = "ControlFormID=98 Or ControlFormID=99 Or ControlFormID=3 Or ControlFormID=5"
        End Select

        'Create dataview and dataset
        Dim Statement As String = String.Format("SELECT * FROM tblControlNumbers WHERE (((ControlFrom) Is Null) AND ({0})) OR (((ControlTo) Is Null) AND ({0}));", ControlFormCriteria)
        Dim DSControlNumbers As DataSet = Create_tblControlNumbersDS()
        DSControlNumbers = PopulateDataset(DSControlNumbers, Statement)
        Dim VControlNumbers As New DataView(DSControlNumbers.Tables(0))

        ' These are rows for the current filing type whose ControlFrom or ControlTo is missing.
        If VControlNumbers.Count > 0 Then

            If MsgBox(GetTextLanguage("The application has detected errors on your control numbers. In order to continue with the Electronic Filing this problem must be repaired. Do you wish to repair it now?", _
            "La aplicación ha detectado errores en sus números de control. Para poder continuar con la Radicación Electrónica este problema debe ser reparado. ¿Desea repararlo ahora?"), MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = vbYes Then

                If Not CheckInternetConnection() Then
                    MsgBox(GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OKOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
                    Return False
                End If

                'Declare all variables
                Dim UCN() As UserControlNumbers
                Dim CompanyID As String, Pin As String
                Dim K As Long, J As Long
                Dim DRV As DataRowView

                Try

                    CompanyID = LookUpValue("CompanyIDNumber", "tblEntityInfo", "EntityID=1")
                    Pin = LookUpValue("EmployerPIN", "tblEntityInfo", "EntityID=1")

                    'Get records from remote server
                    UCN = GetControlNumbers(CompanyID, Pin, AppInfo.FormType)

                    'Update the system's control numbers with the ones received.
                    For K = 0 To VControlNumbers.Count - 1
                        DRV = VControlNumbers.Item(K)
                        For J = 0 To UBound(UCN) - 1
                            ' Rows are matched by ControlFormID. A local row with no match in the
                            ' received data stays unchanged.
                            If DRV("ControlFormID") = UCN(J).ControlFormID Then
                                DRV.BeginEdit()
                                DRV("ControlPrefix") = UCN(J).ControlPrefix
                                DRV("ControlFrom") = UCN(J).ControlFrom
                                DRV("ControlTo") = UCN(J).ControlTo
                                ' The repaired range starts as unused, so the next number assigned
                                ' is ControlFrom.
                                DRV("ControlMax") = CType(UCN(J).ControlFrom, Integer) - 1
                                DRV.EndEdit()
                            End If
                        Next
                    Next
                    'Update the table tblControlNumbers
                    UpdateDataset(DSControlNumbers, "tblControlNumbers")
                    ' After a repair, AssignControlNumbers goes on to assign numbers in the same
                    ' call.
                    Return True

                Catch ex As SystemException
                    MsgBox(ex.Message)
                    Return False
                End Try

            Else
                ' If the user declines the repair, AssignControlNumbers exits and returns False,
                ' the Boolean default.
                Return False
            End If

        Else
            ' Every range for this filing type has both bounds, so no repair is needed.
            Return True

        End If

    End Function

#End Region

End Module
