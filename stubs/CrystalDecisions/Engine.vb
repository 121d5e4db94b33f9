' Stands in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine), a
' renderer that no package registry serves. A report keeps the tables and parameter values it is
' given; PrintToPrinter writes a plain-text rendering of them (report name, each parameter with
' its value, each table's rows with their columns) to a new file in the Prints folder under the
' program's folder, and the viewer control (Viewer.vb) shows the same text.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Implements CrystalDecisions.ReportSource.IReportSource

        Private ReadOnly ReportDatabase As New Database
        Private ReadOnly ReportDefinition As New DataDefinition

        Public ReadOnly Property Database() As Database
            Get
                Return ReportDatabase
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return ReportDefinition
            End Get
        End Property

        ' A designed report names its tables (in their order) and its parameters with their defaults.
        Protected Sub DefineTables(ByVal ParamArray names() As String)
            For Each name As String In names
                ReportDatabase.Tables.Items.Add(New Table(name))
            Next
        End Sub

        Protected Sub DefineParameter(ByVal name As String, ByVal defaultValue As Object)
            Dim field As New ParameterFieldDefinition(name)
            Dim values As New ParameterValues
            Dim value As New ParameterDiscreteValue
            value.Value = defaultValue
            values.Add(value)
            field.ApplyCurrentValues(values)
            ReportDefinition.ParameterFields.Items.Add(field)
        End Sub

        ' Writes the rendering to Prints/<report>_<time>.txt under the program's folder.
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            ' Unlike Crystal Reports, which sends the report to a printer, this writes one text
            ' file and ignores nCopies, collated, startPageN and endPageN. If the file named by
            ' the timestamp already exists, the loop tries _2, then _3, and so on, so a second
            ' print in the same millisecond gets its own file.
            Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Prints")
            Directory.CreateDirectory(folder)
            Dim baseName As String = Path.Combine(folder, Me.GetType().Name & "_" & DateTime.Now.ToString("yyyyMMdd_HHmmss_fff"))
            Dim fileName As String = baseName & ".txt"
            Dim n As Integer = 1
            While File.Exists(fileName)
                n += 1
                fileName = baseName & "_" & n & ".txt"
            End While
            File.WriteAllText(fileName, Render())
        End Sub

        ' Lets go of the data the report was given; Dispose comes from Component.
        Public Sub Close()
            ' Close here only drops each table's data. The parameter values stay, so a later
            ' Render still runs and shows "no data" for every table.
            For Each table As Table In ReportDatabase.Tables.Items
                table.Data = Nothing
            Next
        End Sub

        Public Function Render() As String Implements CrystalDecisions.ReportSource.IReportSource.Render
            Dim text As New StringBuilder
            text.Append("Report: ").Append(Me.GetType().Name).Append(vbCrLf)
            For Each field As ParameterFieldDefinition In ReportDefinition.ParameterFields.Items
                Dim values As New List(Of String)
                For Each value As ParameterDiscreteValue In field.CurrentValues
                    values.Add(Convert.ToString(value.Value))
                Next
                text.Append(field.Name).Append(": ").Append(String.Join(", ", values.ToArray())).Append(vbCrLf)
            Next
            For Each table As Table In ReportDatabase.Tables.Items
                If table.Data Is Nothing Then
                    text.Append("[").Append(table.Name).Append("] no data").Append(vbCrLf)
                    Continue For
                End If
                text.Append("[").Append(table.Name).Append("] ").Append(table.Data.Rows.Count).Append(" row(s)").Append(vbCrLf)
                For Each row As DataRow In table.Data.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    Dim cells As New List(Of String)
                    For Each column As DataColumn In table.Data.Columns
                        cells.Add(column.ColumnName & "=" & Convert.ToString(row(column)))
                    Next
                    text.Append("  ").Append(String.Join(" | ", cells.ToArray())).Append(vbCrLf)
                Next
            Next
            Return text.ToString()
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class Database
        Private ReadOnly ReportTables As New Tables

        Public ReadOnly Property Tables() As Tables
            Get
                Return ReportTables
            End Get
        End Property
    End Class

    Public Class Tables
        Friend ReadOnly Items As New List(Of Table)

        Public ReadOnly Property Count() As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Table
            Get
                Return Items(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Table
            Get
                For Each table As Table In Items
                    If String.Equals(table.Name, name, StringComparison.OrdinalIgnoreCase) Then Return table
                Next
                Throw New ArgumentException("The report has no table named " & name & ".")
            End Get
        End Property
    End Class

    Public Class Table
        Public ReadOnly Name As String
        Friend Data As DataTable

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Data = dataTable
        End Sub
    End Class

    Public Class DataDefinition
        Private ReadOnly Fields As New ParameterFieldDefinitions

        Public ReadOnly Property ParameterFields() As ParameterFieldDefinitions
            Get
                Return Fields
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinitions
        Friend ReadOnly Items As New List(Of ParameterFieldDefinition)

        Default Public ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                For Each field As ParameterFieldDefinition In Items
                    If String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase) Then Return field
                Next
                Throw New ArgumentException("The report has no parameter named " & name & ".")
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Public ReadOnly Name As String
        Friend CurrentValues As New ParameterValues

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ' The report keeps its own copy of the values, as they are when applied.
        Public Sub ApplyCurrentValues(ByVal values As ParameterValues)
            CurrentValues = New ParameterValues
            For Each value As ParameterDiscreteValue In values
                Dim copy As New ParameterDiscreteValue
                copy.Value = value.Value
                CurrentValues.Add(copy)
            Next
        End Sub
    End Class

End Namespace
