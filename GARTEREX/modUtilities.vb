Imports System.Data.OleDb
Imports Microsoft.Win32

Module modUtilities

    '******************************************************************************************************************************
    '*                                                Application Properties
    '******************************************************************************************************************************
    Public BuildNumber As String = "105" 'Last Build Number ***************************************************************************

    'Form Variables and Properties

    Public DLLName As String = "UserInfo.dll" 'Configuration file

    Public PayYear As String = "2004"                       'This variable is for the Calendar Year  *****************************
    Public DefaultDataPath As String = "C:\DH\INFORMATIVAS\Data\" & PayYear  'Data default path used during deployment  ************


    Public FileExtension As String = ".I04"      'File name extension
    Public TablesExtension As String = ".xml"    'Constant for all XML extensions
    Public MaxRecords As Integer = 249           'Max of records allowed in the DB

    'Authorizations
    Public UserAuth As Boolean = False          'Users with privileges  Not implemented in the system

    'Constant Strings
    Public EngLang As String = "ENG"                                ' English Language Constant
    Public SpaLang As String = "SPA"                                ' Spanish Language Constant
    Public CEGKey As String = "YOUR_APP_ENCRYPTION_KEY"             'Constant for the app key encryption ***************************
    Public RootName As String = "dataroot"                          'Constant for the DS RootName
    Public SystemName As String = "OBRORIOSystem.mdw"                   'Workgroup name
    Public SystemUser As String = "OBRORIO_User"                        'Workgroup User
    Public SystemPwd As String = "YOUR_WORKGROUP_PASSWORD"          'Workgroup Password
    Public DatabasePwd As String = "YOUR_DATABASE_PASSWORD"         'Constant for Database Encryption
    Public WSKey As String = "YOUR_WEBSERVICE_KEY"                  'WS Key for the posting to the server.
    '******************************************************************************************************************************

    'Database Variables and Properties
    Public Conn As OleDbConnection
    Public DA As OleDbDataAdapter
    Public DARpt As OleDbDataAdapter
    Public frmMain As New Main 'Reference of Form Main

    'Use the following fields names for better control
    Public PrimaryKeyName As String

    Public OpenFromExternal As Boolean = False 'Boolean to determine if we where called with a 3rd party app

    Public CalendarDay As String

#Region "Data-Access Methods"

    'Function created to populate a Dataset (Definition of the Dataset is done outside). *******************************************
    Public Function PopulateDataset(ByVal DS As DataSet, ByVal sqlCmd As String) As DataSet
        If Not DA Is Nothing Then DA.Dispose()
        DA = New OleDbDataAdapter
        DA.SelectCommand = New OleDbCommand(sqlCmd, Conn)
        OpenConnection()
        If DS Is Nothing Then DS = New DataSet
        If DS.Tables.Count = 0 Then
            DA.Fill(DS)
        Else
            DA.Fill(DS.Tables(0))
        End If
        CloseConnection()
        Return DS
    End Function

    'First row of a summary query's Dataset; with no row, or a null sum, the summary reads as 0.
    Public Function SummaryRow(ByVal DS As DataSet) As DataRow
        If DS.Tables(0).Rows.Count = 0 Then DS.Tables(0).Rows.Add(DS.Tables(0).NewRow())
        For Each Column As DataColumn In DS.Tables(0).Columns
            DS.Tables(0).Rows(0)(Column) = IsNull(DS.Tables(0).Rows(0)(Column), 0)
        Next
        Return DS.Tables(0).Rows(0)
    End Function

    'Function created to populate a Dataset (Definition of the Dataset is done outside). *******************************************
    Public Function PopulateDatasetRpt(ByVal DS As DataSet, ByVal sqlCmd As String) As DataSet
        If Not DARpt Is Nothing Then DARpt.Dispose()
        DARpt = New OleDbDataAdapter
        DARpt.SelectCommand = New OleDbCommand(sqlCmd, Conn)
        OpenConnection()
        If DS Is Nothing Then DS = New DataSet
        If DS.Tables.Count = 0 Then
            DARpt.Fill(DS)
        Else
            DS.Tables(0).Rows.Clear()
            DARpt.Fill(DS.Tables(0))
        End If
        CloseConnection()
        Return DS
    End Function

    'Update a specified table ***********************************************************************************************************
    Public Sub UpdateDataset(ByRef ds As DataSet, ByVal tblName As String)
        Try
            Dim cb As New OleDbCommandBuilder(DA)
            OpenConnection()
            DA.UpdateCommand = cb.GetUpdateCommand
            DA.DeleteCommand = cb.GetDeleteCommand
            DA.InsertCommand = cb.GetInsertCommand
            DA.Update(ds, tblName)
            ds.AcceptChanges()
            CloseConnection()
        Catch ex As SystemException
            CloseConnection()
            MsgBox("Error trying to update source tables!!! Error Description: " & ex.Message, 16, "Warning")
        End Try
    End Sub

    'Execute an SQL statement that doesn`t return values. *******************************************************************************
    Public Function ExecuteSQLStatement(ByVal SQL As String) As Boolean

        Dim cmd As New OleDbCommand

        OpenConnection()

        'Start a local transaction
        Dim trans As OleDbTransaction = Conn.BeginTransaction
        'Assign transaction object for a pending 
        cmd.Connection = Conn
        cmd.Transaction = trans

        Try
            cmd.CommandText = SQL
            cmd.ExecuteNonQuery()

            'Attempt to commit the transaction
            trans.Commit()
            ExecuteSQLStatement = True
        Catch ex As Exception
            'Attempt to roll back the transaction
            MsgBox(ex.Message, 16, "SQL Execution Error")
            trans.Rollback()
            ExecuteSQLStatement = False
        End Try

        cmd = Nothing
        trans = Nothing

        CloseConnection()

        Application.DoEvents()

    End Function

    'Collect the identity ID that would be assigned to each table during its insertion This event should happend right after an insertion
    'to reflect the current active row ***************************************************************************************************
    Public Sub OnRowUpdate(ByVal sender As Object, ByVal args As OleDbRowUpdatedEventArgs)
        Dim cmd As New OleDbCommand("SELECT @@IDENTITY", Conn)
        If args.StatementType = StatementType.Insert Then
            Dim parentID As Long = CType(cmd.ExecuteScalar, Long)
            args.Row(PrimaryKeyName) = parentID
        End If
    End Sub

#End Region

#Region "Form Functions"

    'Open Forms and set their parent to Main ********************************************************************************************
    Public Sub OpenForm(ByVal frm As Form)
        frm.MdiParent = frmMain
        frm.Show()
        ' Under Mono the main window shows copies of the screen's menu items: they take the shown or hidden state
        ' of the screen's own items now and each time their menu opens.
        If frm.Menu IsNot Nothing AndAlso frm.MergedMenu IsNot Nothing AndAlso frm.MergedMenu IsNot frm.Menu Then FollowMenu(frm.Menu, frm.MergedMenu, True)
    End Sub

    Private Sub FollowMenu(ByVal Items As Menu, ByVal Copies As Menu, ByVal Attach As Boolean)
        For I As Integer = 0 To Math.Min(Items.MenuItems.Count, Copies.MenuItems.Count) - 1
            Dim Item As MenuItem = Items.MenuItems(I), Copy As MenuItem = Copies.MenuItems(I)
            Copy.Visible = Item.Visible
            If Attach Then
                AddHandler Copy.Popup, Sub() FollowMenu(Item, Copy, False)
                FollowMenu(Item, Copy, True)
            End If
        Next
    End Sub

    'Undo (Deshacer): drops the pending edit of the current row. Under Mono the bound boxes write into a stored row
    'with no edit begun, so the changes it has had since it was read or saved are rejected and the boxes read back.
    Public Sub UndoCurrentEdit(ByVal Manager As BindingManagerBase)
        Manager.CancelCurrentEdit()
        If Manager.Position < 0 Then Exit Sub
        Dim Row As DataRow = CType(Manager.Current, DataRowView).Row
        If Row.RowState = DataRowState.Modified Then
            Row.RejectChanges()
            For Each B As Binding In Manager.Bindings
                B.ReadValue()
            Next
        End If
    End Sub

    ' Get and Set the Path of the Directory where the program resides *******************************************************************
    Public Function GetApplicationPath() As String

        Dim RegPath As String
        Dim Reg As RegistryKey
        '
        'Collect application path from the local machine's registry key
        RegPath = "SOFTWARE\\Sample Labs Ltd. ®\\Programa W-2 e Informativas " & PayYear & " ©"
        Reg = Registry.LocalMachine.OpenSubKey(RegPath, False)
        If Reg Is Nothing Then
            GetApplicationPath = ""
        Else
            GetApplicationPath = Reg.GetValue("Program Directory")
            Reg.Close()
        End If

    End Function

    Public Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String

        Return IIf(AppInfo.Language = EngLang, parEnglishText, IIf(AppInfo.Language = SpaLang, parSpanishText, ""))

    End Function

#End Region

#Region "Validations and Controls Functions"

    'Validations *************************************************************************************************
    Public Function ValidSocialSecurity(ByVal SSN As String) As Boolean
        Select Case SSN
            Case "000000000", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "123456789"
                Return False
            Case Else
                Return True
        End Select
    End Function

    'Verify if a certain value exists in a column ****************************************************************
    Public Function LookIfExists(ByVal parValue As Object, ByVal ColumnName As String, ByVal dt As DataTable) As Boolean
        Dim dv As DataView = New DataView(dt)
        'Find in column
        dv.Sort = ColumnName
        Return IIf(dv.Find(parValue) = -1, False, True)
    End Function

#End Region

#Region "Dialogs Functions"

    'Open a Dialog Box of type OpenFileDialog
    Public Function OpenFileDialog(ByVal TitleBarDesc As String, ByVal DefaultExtension As String, ByVal OptionalFilters As String) As String

        Dim DialogFile As OpenFileDialog

        DialogFile = New OpenFileDialog
        With DialogFile
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = DefaultExtension
            .DereferenceLinks = True
            .Filter = OptionalFilters
            .Multiselect = False
            .RestoreDirectory = True
            .ShowHelp = True
            .ShowReadOnly = True
            .Title = TitleBarDesc
            .ValidateNames = True
            .InitialDirectory = AppInfo.DataPath

            'Shows the dialog and get the result
            If .ShowDialog = DialogResult.OK Then
                Return .FileName
            Else
                Return ""
            End If

        End With

    End Function

    'Open a Dialog Box of type SaveFileDialog
    Public Function SaveFileDialog(ByVal TitleBarDesc As String, ByVal DefaultExtension As String, ByVal OptionalFilters As String) As String

        Dim DialogFile As SaveFileDialog

        DialogFile = New SaveFileDialog
        With DialogFile
            .CheckPathExists = True
            .DefaultExt = DefaultExtension
            .Filter = OptionalFilters
            .ShowHelp = True
            .Title = TitleBarDesc
            .ValidateNames = True
            .InitialDirectory = AppInfo.DataPath
            .AddExtension = True
            .OverwritePrompt = True

            'Shows the dialog and get the result
            If .ShowDialog = DialogResult.OK Then
                Return .FileName
            Else
                Return ""
            End If

        End With


    End Function

    'Open a Dialog Box of type FolderBrowserDialog
    Public Function OpenFolderDialog() As String

        Dim DialogFile As FolderBrowserDialog

        DialogFile = New FolderBrowserDialog
        With DialogFile
            .RootFolder = Environment.SpecialFolder.MyComputer
            .ShowNewFolderButton = True

            'Shows the dialog and get the result
            If .ShowDialog = DialogResult.OK Then
                Return .SelectedPath
            Else
                Return ""
            End If

        End With


    End Function

    'Verify if file exists
    Public Function VerifyIfFileExist(ByVal FilePath As String) As Boolean
        Return System.IO.File.Exists(FilePath)
    End Function

    'Verify if Directory exists
    Public Function VerifyIfDirectoryExist(ByVal DirPath As String) As Boolean
        Return System.IO.Directory.Exists(DirPath)
    End Function

    'Get file name without extension
    Public Function GetFileName(ByVal FilePath As String) As String
        Return System.IO.Path.GetFileNameWithoutExtension(FilePath)
    End Function

    'Get file name with extension
    Public Function GetFileNameWithExt(ByVal FilePath As String) As String
        Return System.IO.Path.GetFileName(FilePath)
    End Function

    'Get file actual path
    Public Function GetFilePath(ByVal FilePath As String) As String

        Dim FinalPath As String

        FinalPath = System.IO.Path.GetDirectoryName(FilePath)
        Return FinalPath

    End Function

    'Get file actual path
    Public Function GetFilePathText(ByVal FilePath As String) As String

        GetFilePathText = System.IO.Path.GetDirectoryName(FilePath)

    End Function

#End Region

#Region "HourGlass Function"
    'Function to show the user the clock ************************************************************************************************
    Public Sub cHourglass(ByVal Active As Boolean)
        If Active = True Then
            frmMain.Cursor = Cursors.WaitCursor
        Else
            frmMain.Cursor = Cursors.Default
        End If
    End Sub
#End Region

#Region "Filtering Functions"
    'Function used to create a dataset based on a filtering criteria by column and sort behavior. Only use for the Spec 4806 ****************
    Public Function DataArray(ByVal filterExp As String, ByVal sortExp As String, ByVal DSc As DataSet) As DataSet
        Dim DSud As New DataSet
        Dim tblud As DataTable
        Dim drud() As DataRow
        Dim drnew As DataRow
        Dim i As Integer

        'Filter the original dataset and bring a new dataset array
        drud = DSc.Tables(0).Select(filterExp, sortExp, DataViewRowState.CurrentRows)
        tblud = CreateTable()
        For i = 0 To drud.Length - 1
            drnew = tblud.NewRow()
            drnew("PayeeSocialSecurity") = drud(i)("PayeeSocialSecurity").ToString
            drnew("PayeeName") = drud(i)("PayeeName").ToString
            drnew("F4806ID") = drud(i)("F4806ID")
            'Add the transactions to the table
            tblud.Rows.Add(drnew)
        Next

        DSud.Tables.Add(tblud)

        Return DSud

    End Function
#End Region

#Region "File Creation Functions"
    'Function to create the schema.ini file **************************************************************
    Public Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String, ByVal DataSet As DataSet, ByVal FormType As String)

        Dim fileNum As Integer
        Dim i As Integer = 0

        Try
            fileNum = FreeFile()
            FileOpen(fileNum, Path & "\schema.ini", OpenMode.Output, OpenAccess.Write)

            Print(fileNum, "[" & FileName & "]")
            Print(fileNum, ControlChars.CrLf)
            Print(fileNum, "ColNameHeader = " & IIf(ColHeader, "True", "False"))
            Print(fileNum, ControlChars.CrLf)
            Print(fileNum, "CharacterSet = ANSI")
            Print(fileNum, ControlChars.CrLf)
            Print(fileNum, "Format = FixedLength")
            Print(fileNum, ControlChars.CrLf)

            If FormType = "W2" Then
                Print(fileNum, "Col1=EmpName Char Width 15")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col2=EmpMiddle Char Width 15")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col3=EmpLastName Char Width 20")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col4=SocialSecurityNo Char Width 9")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col5=Address1 Char Width 22")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col6=Address2 Char Width 22")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col7=City Char Width 22")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col8=State Char Width 2")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col9=ZipCode Char Width 5")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col10=ZipCodeExt Char Width 4")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col11=CivilStatus Integer Width 1")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col12=SpouseSocSecNo Char Width 9")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col13=CostPensionAnnuity Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col14=Wages Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col15=Commissions Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col16=Allowances Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col17=Tips Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col18=ReimbursedExpenses Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col19=TaxWithheld Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col20=RetirementFund Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col21=ContCODAPlans Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col22=SocSecWages Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col23=SocSecTaxWithheld Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col24=MedWagesTips Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col25=MedTaxWithheld Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col26=SocSecTips Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col27=UncSocSecTaxTips Currency Width 11")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col28=UncMedTaxTips Currency Width 11")
            Else
                Print(fileNum, "Col1=TypeOfWithholding Char Width 1")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, String.Format("Col2=PayeeSocialSecurity Char Width {0}", IIf(FormType = "C", 12, 9)))
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col3=PayeeName Char Width 30")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col4=PayeeAddress1 Char Width 35")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col5=PayeeAddress2 Char Width 35")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col6=PayeeCity Char Width 13")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col7=PayeeState Char Width 2")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col8=PayeeZipCode Char Width 5")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col9=PayeeZipCodeExt Char Width 4")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col10=BankAccountNumber Char Width 20")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col11=F4806Paid01 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col12=F4806Paid02 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col13=F4806Paid03 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col14=F4806Paid04 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col15=F4806Paid05 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col16=F4806Paid06 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col17=F4806Paid07 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col18=F4806Paid08 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col19=F4806Paid09 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col20=F4806Paid10 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col21=F4806With01 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col22=F4806With02 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col23=F4806With03 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col24=F4806With04 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col25=F4806With05 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col26=F4806With06 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col27=F4806With07 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col28=F4806With08 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col29=F4806With09 Currency Width 12")
                Print(fileNum, ControlChars.CrLf)
                Print(fileNum, "Col30=F4806With10 Currency Width 12")
            End If

            FileClose(fileNum)

        Catch ex As Exception
            MsgBox("There's was error creating the schema.ini file. Error Description: " & Err.Description & " Error Number: " & Err.Number, 16, "ERROR")
            Exit Function
        End Try


    End Function
#End Region

    'This procedure checks that a value passed is not NULL. If it is, then a specified value is returned instead! ************************
    Public Function IsNull(ByVal Value, ByVal ReturnValue)
        If IsDBNull(Value) Then
            IsNull = ReturnValue
        Else
            IsNull = Value
        End If
    End Function

    'Function that will open the I03 file and read the two first two lines.  * To get the XML Key and the Form Type. ********************
    Public Function ReadI03Keys(ByVal FilePath As String, ByRef XMLKey As String, ByRef FormType As String)

        Dim strXMLKey, strFormType As String

        FileOpen(1, FilePath, OpenMode.Input, OpenAccess.Read)
        Try
            Dim objEncrypt As New EncryptString(modUtilities.CEGKey)

            'Collect the XMLKey from the PRINT statement and the FormType
            strXMLKey = LineInput(1)
            strFormType = LineInput(1)

            strFormType = objEncrypt.DecryptData(strFormType)
        Finally
            FileClose(1)
        End Try

        XMLKey = strXMLKey
        FormType = strFormType

    End Function

    'Function created to generate a new dataset based on the filtering criteria and the original dataset getting a new dataset with the records only (Obsolete)
    Public Function FilteredDataSet(ByVal filterExp As String, ByVal sortExp As String, ByVal DSc As DataSet) As DataSet
        Dim DSud As New DataSet
        Dim drud() As DataRow
        Dim i As Integer

        DSud = DSc.Clone

        'Filter the original dataset and bring a new dataset array
        drud = DSc.Tables(0).Select(filterExp, sortExp, DataViewRowState.CurrentRows)
        For i = 0 To drud.Length - 1
            DSud.Tables(0).ImportRow(drud(i))
        Next

        Return DSud

    End Function

    'Overload for the callers that give only the table name.
    Public Function GenerateSQLStatement(ByVal TableName As String) As String
        Return GenerateSQLStatement(TableName, Nothing)
    End Function

    'Function created to generate a SQL statement at runtime. You can specify the return columns, uses a wildcard when omitted. It must to have a table and the rest are optional.  
    Public Function GenerateSQLStatement(ByVal TableName As String, ByVal WhereClause As String, ByVal ParamArray ColNames() As String) As String
        Dim sqlstmt As String
        Dim i As Long

        If ColNames.Length = 0 Then
            Return Trim(("SELECT * FROM " & TableName & " ") & IIf(WhereClause = Nothing, "", "WHERE " & WhereClause))
        Else
            sqlstmt = "SELECT " & ColNames(0)
            If ColNames.Length > 1 Then
                For i = 1 To ColNames.Length - 1
                    sqlstmt &= ", " & ColNames(i)
                Next i
            End If
            sqlstmt = (sqlstmt & " FROM " & TableName & " ") & IIf(WhereClause = Nothing, "", "WHERE " & WhereClause)
            Return Trim(sqlstmt)
        End If
    End Function

    'Function used to fill the blank spaces in the file with white spaces or zeros for padding purposes. ******************************
    Public Function FillBlanks(ByVal Value As Object, ByVal FixLength As Integer, Optional ByVal Filler As String = " ") As String
        Dim i As Integer
        Dim Var As String

        Var = UCase(IsNull(Value, ""))

        If Var.Length >= FixLength Then
            Return Left(UCase(Var), FixLength)
        End If

        For i = 1 To FixLength - Var.Length
            Var &= Filler
        Next

        Return Var
    End Function

    'Function used to fill the blank spaces with zeros on the left.  
    Public Function FillCurrency(ByVal Value As Decimal, ByVal FixLength As Integer, Optional ByVal Filler As String = "0", Optional ByVal IncludeDecPos As Boolean = False) As String
        Dim i As Integer
        Dim Var As String
        Dim Padding As String
        Dim IsNegative As Boolean = False
        Dim realLength As Integer

        IsNegative = (Value < 0)

        Value = FormatNumber(Math.Abs(Value), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        If IncludeDecPos = False Then
            Var = CLng(Value * 100).ToString
        Else
            Var = Value.ToString
        End If

        realLength = Var.Length + IIf(IsNegative, 1, 0)

        If realLength >= FixLength Then
            Var = IIf(IsNegative, "-", "") & Var
            Return Left(Var, FixLength)
        End If

        For i = 1 To FixLength - realLength
            Padding &= Filler
        Next

        Var = IIf(IsNegative, "-", "") & Padding & Var

        Return Var
    End Function

    'Function to open the calculator App ************************************************************************************************
    Public Sub OpenCalculator()
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

    'Function used to query a custom value from a table in the database. It can receive a WhereClause or not.
    Public Function LookUpValue(ByVal FieldName As String, ByVal TableName As String, Optional ByVal WHEREClause As String = Nothing)
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand
        Dim sqlCmd As String = "SELECT " & TableName & "." & FieldName & " FROM " & TableName & IIf(WHEREClause = Nothing, "", " WHERE " & WHEREClause)

        OpenConnection()

        da.SelectCommand = New OleDbCommand(sqlCmd, Conn)
        Try
            da.Fill(ds)
        Catch
            CloseConnection()
            Return Nothing
        End Try

        CloseConnection()

        If ds.Tables(0).Rows.Count = 0 Then Return Nothing
        Return ds.Tables(0).Rows(0).Item(FieldName)
    End Function

    'Function used to count the records of a table in the database. It can receive a WhereClause or not.
    Public Function RecordCount(ByVal FieldName As String, ByVal TableName As String, Optional ByVal WHEREClause As String = Nothing)
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim sqlCmd As String = "SELECT Count(" & TableName & "." & FieldName & ") AS " & FieldName & " FROM " & TableName & IIf(WHEREClause = Nothing, "", " WHERE " & WHEREClause)

        OpenConnection()

        da.SelectCommand = New OleDbCommand(sqlCmd, Conn)
        Try
            da.Fill(ds)
        Catch
            CloseConnection()
            Return Nothing
        End Try

        CloseConnection()

        Return ds.Tables(0).Rows(0).Item(FieldName)
    End Function

    'Function that will return the WebServices Key for the owner of this WebService - **********************************************
    Public Function GetWSKey(ByVal strSSN As String, ByVal strpin As String) As String

        Dim objEncrypt As New EncryptString(strSSN & strpin & Right(PayYear, 2))
        Dim key As String

        key = objEncrypt.EncryptData(WSKey)

        GetWSKey = key

    End Function

    'Function to clean the string from unwanted characters
    Public Function CleanString(ByVal parString As String) As String
        Dim strRet As String
        Dim myChar As Char
        For Each myChar In parString
            Select Case myChar
                Case Chr(13), "!", """", "$", "%", "&", "(", ")", "*", "+", ",", "/", ":", ";", "<", "=", ">", "?", "@", "[", "\", "]", "^", "_", "`", "{", "|", "}", "~", "¡", "¿"
                    myChar = " "
                Case "Ñ", "ñ"
                    myChar = "N"
                Case "Á", "á"
                    myChar = "A"
                Case "É", "é"
                    myChar = "E"
                Case "Í", "í"
                    myChar = "I"
                Case "Ó", "ó"
                    myChar = "O"
                Case "Ú", "ü", "ú", "Ü"
                    myChar = "U"
            End Select
            strRet = strRet & UCase(myChar)
        Next

        Return strRet

    End Function

    'Function to record the number of rows in a dataset ***********************************************************************************
    Public Function RecAmount(ByVal dataset As DataSet) As Int16

        Dim count As Integer

        count = dataset.Tables(0).Rows.Count
        RecAmount = count

    End Function

    'Return the identifier of the current language
    Public Function LanguageID() As String
        If AppInfo.Language = EngLang Then
            Return 0
        Else
            Return 1
        End If
    End Function

#Region "DLL Configuration"

    'UserInfo Structure
    Public Structure UserInfoDLL
        Public DataPath As String
        Public Language As String
        Public LastOpen As String
        Public LastKey As String
        Public FormType As Integer
    End Structure

    'Initialize an Instance from the Structure Above
    Public AppInfo As UserInfoDLL

    'Read the configuration file, it doesn`t return values
    Public Sub GetDLLInfo()
        Try
            FileOpen(1, GetApplicationPath() & "\" & DLLName, OpenMode.Input, OpenAccess.Read)
        Catch
            CreateDefaultDLL()
            FileOpen(1, GetApplicationPath() & "\" & DLLName, OpenMode.Input, OpenAccess.Read)
        End Try
        AppInfo.DataPath = LineInput(1)
        'Check for a Blank Datapath, then set it with DefaultPath
        If AppInfo.DataPath = "" Then AppInfo.DataPath = DefaultDataPath
        AppInfo.Language = LineInput(1)
        'Check for Invalid Language , then set it with SpaLang
        If Not AppInfo.Language = SpaLang And Not AppInfo.Language = EngLang Then AppInfo.Language = SpaLang
        AppInfo.LastOpen = Trim(LineInput(1))
        FileClose(1)
    End Sub

    'Write Info to Controls from a DLL using Print Function
    Public Sub WriteDLLInfo()
        FileOpen(1, GetApplicationPath() & "\" & DLLName, OpenMode.Output, OpenAccess.Write)
        Print(1, AppInfo.DataPath)
        Print(1, vbCrLf)
        Print(1, AppInfo.Language)
        Print(1, vbCrLf)
        Print(1, AppInfo.LastOpen)
        FileClose(1)
    End Sub

    'Lets Create a Default DB in case that the GetDLLInfo method does not found the file
    Public Sub CreateDefaultDLL()
        Dim creatorFs As IO.FileStream
        Dim FilePath As String = GetApplicationPath() & "\" & DLLName

        creatorFs = IO.File.Create(FilePath)
        creatorFs.Close()

        FileOpen(1, FilePath, OpenMode.Output, OpenAccess.Write)

        Print(1, DefaultDataPath)
        Print(1, vbCrLf)
        Print(1, SpaLang)
        Print(1, vbCrLf)
        Print(1, "000000000")
        Print(1, vbCrLf)

        FileClose(1)

    End Sub
#End Region

#Region "Connection Functions"

    Public Function GetConnectionString(ByVal dbFilePath As String) As String
        'Data Provider
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFilePath & ";Jet OLEDB:System database=" & GetApplicationPath() & SystemName & ";User ID =" & SystemUser & ";Password=" & SystemPwd & ";Jet OLEDB:Database Password=" & DatabasePwd
    End Function

    ' initialize instance of global Connection object with connection string ****************************************************
    Public Sub InitializeConnection(ByVal ConnString As String)
        'Dispose the current Connection if there is one
        If Not Conn Is Nothing Then Conn.Dispose()
        Conn = New OleDbConnection(ConnString)
    End Sub

    ' open the connection with the current database *************************************************************************************
    Public Sub OpenConnection()
        If Conn.State <> ConnectionState.Open Then
            Try
                Conn.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
                frmMain.Close()
            End Try
        End If
    End Sub

    'close the connection with the current database **************************************************************************************
    Public Sub CloseConnection()
        Try
            If Conn.State <> ConnectionState.Closed Then
                Conn.Close()
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Various"

    'This structure will hold the control numbers, each form design has its own record ************************************
    Public Structure UserControlNumbers
        Public ControlFormID As Integer
        Public ControlPrefix As Char
        Public ControlFrom As String
        Public ControlTo As String
        Public ControlMax As String
    End Structure
    'The following array will be used to save the users control numbers to reduce the amount of connections and save the state into an array.
    Public ControlNumbers() As UserControlNumbers

    Public NewCompanyDS As DataSet
    Public AmendedDS As DataSet
    Public Spec4806Rec As DataSet 'One Dataset will be recycled over and over with the information from the Spec 4806 group
    Public SpecW2Rec As DataSet   'One Dataset will be recycled over and over with the information from the Spec W2  group

#End Region

End Module
