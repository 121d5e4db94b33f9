Module modElectronicFiling

    'Prepares the 480.6 files on disk (frmSelectEFMethod_480, Disk). Each chosen form goes to a folder the user picks,
    'its file beside its schema.ini. False means cancelled.
    Public Function ElectronicFiling_F4806(ByVal A As Boolean, ByVal B As Boolean, ByVal C As Boolean) As Boolean
        Dim Folder As String
        Dim DS As DataSet

        For Each FormType As String In ChosenForms(A, B, C)
            Folder = OpenFolderDialog()
            If Folder = "" Then Return False

            DS = FilingRows(FormType)
            If DS Is Nothing Then Return False

            WriteFixedWidthFile(Folder, "F4806" & FormType & ".txt", DS, FormType)
            MarkFiled("tblF4806" & FormType, "tblF4806" & FormType & "c")
        Next

        Return True
    End Function

    'Prepares the W-2PR file on disk the same way (main menu); with no W-2PR record (qryElectronicFiling_W2) there is
    'nothing to write. False means cancelled.
    Public Function ElectronicFiling_W2() As Boolean
        Dim Folder As String

        If PopulateDataset(Nothing, qryElectronicFiling_W2()).Tables(0).Rows(0)("NumberOfRecords") = 0 Then Return False

        Folder = OpenFolderDialog()
        If Folder = "" OrElse Not AssignControlNumbers("W2") Then Return False

        WriteFixedWidthFile(Folder, "W2PR.txt", PopulateDataset(Nothing, "SELECT FirstName AS EmpName, MiddleName AS EmpMiddle, Surname AS EmpLastName, tblF499R2W2.* FROM tblF499R2W2 ORDER BY SocialSecurityNo"), "W2")
        MarkFiled("tblF499R2W2")

        Return True
    End Function

    'Sends each chosen form to the filing service (frmSelectEFMethod_480, Internet): the totals as the master, the rows
    'as the detail, then the count is validated and the filing confirmed. The confirmation is kept and shown, and the
    'user comes back to the main menu. False means cancelled.
    Public Function SendToRemoteServer_480(ByVal A As Boolean, ByVal B As Boolean, ByVal C As Boolean) As Boolean
        Dim SSN As String = LookUpValue("CompanyIDNumber", "tblEntityInfo", "EntityID=1")
        Dim PIN As String = LookUpValue("EmployerPIN", "tblEntityInfo", "EntityID=1")
        Dim DS As DataSet
        Dim ConfirmationNumber As Integer
        Dim Status As Short
        Dim ConfirmationDate As Date

        For Each FormType As String In ChosenForms(A, B, C)
            If Not CheckInternetConnection() Then
                MsgBox(GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OKOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
                Return False
            End If

            DS = FilingRows(FormType)
            If DS Is Nothing Then Return False

            ConfirmationNumber = ElectronicFilingMaster(SSN, PIN, PopulateDataset(Nothing, qryElectronicFiling_F4805(FormType)).GetXml())
            If ConfirmationNumber = 0 Then Return False

            'Each detail row carries the confirmation number of its master.
            DS.Tables(0).Columns.Add("ConfirmationNumber", GetType(Integer))
            For Each Row As DataRow In DS.Tables(0).Rows
                Row("ConfirmationNumber") = ConfirmationNumber
            Next
            If ElectronicFilingDetail(SSN, PIN, DS.GetXml()) = 0 Then Return False

            Status = ElectronicFilingValidation(SSN, PIN, ConfirmationNumber, "4806" & FormType, DS.Tables(0).Rows.Count)
            ConfirmationDate = ElectronicFilingConfirmation(SSN, PIN, ConfirmationNumber, Status)
            If Status = 0 Or ConfirmationDate = #1/1/1800# Then Return False

            KeepConfirmation("4806" & FormType, ConfirmationNumber, ConfirmationDate, DS.Tables(0).Rows.Count)
            MarkFiled("tblF4806" & FormType, "tblF4806" & FormType & "c")
        Next

        Call OpenForm(New frmMainMenu)

        Return True
    End Function

    Private Function ChosenForms(ByVal A As Boolean, ByVal B As Boolean, ByVal C As Boolean) As List(Of String)
        Dim Forms As New List(Of String)

        If A Then Forms.Add("A")
        If B Then Forms.Add("B")
        If C Then Forms.Add("C")

        Return Forms
    End Function

    'Control numbers are assigned first where the form has a range (none is handed out for 480.6A), then the rows of
    'its _Union query are read. Nothing when the numbers could not be assigned.
    Private Function FilingRows(ByVal FormType As String) As DataSet
        If FormType <> "A" AndAlso Not AssignControlNumbers("4806" & FormType) Then Return Nothing

        Return PopulateDataset(Nothing, "SELECT * FROM qryElectronicFiling_F4806" & FormType & "_Union ORDER BY PayeeSocialSecurity")
    End Function

    'Writes one record a row in the fixed-width layout that CreateSchemaFile puts in schema.ini. The layout has no
    'column for the control number, so it is added at the end of the layout and of each record.
    Private Sub WriteFixedWidthFile(ByVal Folder As String, ByVal FileName As String, ByVal DS As DataSet, ByVal FormType As String)
        Dim Layout As New List(Of String())
        Dim Record As String
        Dim fileNum As Integer

        CreateSchemaFile(False, Folder, FileName, DS, FormType)
        For Each Line As String In IO.File.ReadAllLines(Folder & "\schema.ini")
            If Line Like "Col#*" Then Layout.Add(Split(Mid(Line, InStr(Line, "=") + 1))) 'Name, Type, "Width", Width
        Next
        IO.File.AppendAllText(Folder & "\schema.ini", ControlChars.CrLf & "Col" & (Layout.Count + 1) & "=ControlNumber Char Width 9" & ControlChars.CrLf)
        Layout.Add(Split("ControlNumber Char Width 9"))

        fileNum = FreeFile()
        FileOpen(fileNum, Folder & "\" & FileName, OpenMode.Output, OpenAccess.Write)
        For Each Row As DataRow In DS.Tables(0).Rows
            Record = ""
            For Each Col() As String In Layout
                If Col(1) = "Currency" Then
                    Record &= FillCurrency(IsNull(Row(Col(0)), 0), Col(3))
                Else
                    Record &= CleanString(FillBlanks(Row(Col(0)), Col(3)))
                End If
            Next
            Print(fileNum, Record & ControlChars.CrLf)
        Next
        FileClose(fileNum)
    End Sub

    'The rows written or sent are marked as filed; the correction and amendment pickers list only these.
    Private Sub MarkFiled(ByVal ParamArray Tables() As String)
        For Each Table As String In Tables
            ExecuteSQLStatement("UPDATE " & Table & " SET EFiled=True")
        Next
    End Sub

    'Keeps the confirmation in tblEFConfirmation, then shows the last one of the form to the user.
    Private Sub KeepConfirmation(ByVal FormType As String, ByVal ConfirmationNumber As Integer, ByVal ConfirmationDate As Date, ByVal TotalRecords As Integer)
        Dim DS As DataSet = PopulateDataset(Nothing, GenerateSQLStatement("tblEFConfirmation"))
        Dim Row As DataRow

        DS.Tables(0).TableName = "tblEFConfirmation"
        Row = DS.Tables(0).NewRow
        Row("ConfirmationID") = ConfirmationNumber
        Row("FormType") = FormType
        Row("ConfirmationDate") = ConfirmationDate
        Row("TotalRecords") = TotalRecords
        DS.Tables(0).Rows.Add(Row)
        UpdateDataset(DS, "tblEFConfirmation")

        Row = PopulateDataset(Nothing, qryInternetEFConfirmation(FormType)).Tables(0).Rows(0)
        MsgBox(GetTextLanguage("The electronic filing of form 480.6" & Right(FormType, 1) & " was received." & vbCrLf & "Confirmation number: " & Row("ConfirmationID") & vbCrLf & "Date: " & Format(CDate(Row("ConfirmationDate")), "MM/dd/yyyy"), _
            "La radicación electrónica del formulario 480.6" & Right(FormType, 1) & " fue recibida." & vbCrLf & "Número de confirmación: " & Row("ConfirmationID") & vbCrLf & "Fecha: " & Format(CDate(Row("ConfirmationDate")), "MM/dd/yyyy")), _
            MsgBoxStyle.Information, GetTextLanguage("Electronic Filing", "Radicación Electrónica"))
    End Sub

End Module
