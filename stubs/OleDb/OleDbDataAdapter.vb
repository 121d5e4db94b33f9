' Stands in for the Jet OLE DB provider's data adapter, command builder and RowUpdated event
' (System.Data.OleDb.OleDbDataAdapter, OleDbCommandBuilder, OleDbRowUpdatedEventArgs,
' OleDbRowUpdatedEventHandler): fills and updates DataSets from the SQLite company file through
' Mono.Data.Sqlite. Only the members the program calls.
Imports Mono.Data.Sqlite
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Delegate Sub OleDbRowUpdatedEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

    Public Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As New SqliteDataAdapter
        Private _select, _insert, _update, _delete As OleDbCommand

        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
            AddHandler Inner.RowUpdated, AddressOf InnerRowUpdated
        End Sub

        Private Sub InnerRowUpdated(ByVal sender As Object, ByVal e As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, New OleDbRowUpdatedEventArgs(e.Row, e.Command, e.StatementType, e.TableMapping))
        End Sub

        Public Property SelectCommand() As OleDbCommand
            Get
                Return _select
            End Get
            Set(ByVal value As OleDbCommand)
                _select = value
                Inner.SelectCommand = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Property InsertCommand() As OleDbCommand
            Get
                Return _insert
            End Get
            Set(ByVal value As OleDbCommand)
                _insert = value
                Inner.InsertCommand = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Property UpdateCommand() As OleDbCommand
            Get
                Return _update
            End Get
            Set(ByVal value As OleDbCommand)
                _update = value
                Inner.UpdateCommand = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Property DeleteCommand() As OleDbCommand
            Get
                Return _delete
            End Get
            Set(ByVal value As OleDbCommand)
                _delete = value
                Inner.DeleteCommand = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Fill = Inner.Fill(dataSet)
            For Each table As DataTable In dataSet.Tables
                AsCurrency(table)
            Next
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Fill = Inner.Fill(dataTable)
            AsCurrency(dataTable)
        End Function

        ' The amounts are Currency in Jet, whose arithmetic (a SUM of amounts) is exact to four places; SQLite gives
        ' such a result as a Double. A Double column here is such a result: it becomes Decimal, rounded to four places.
        Private Shared Sub AsCurrency(ByVal table As DataTable)
            For Each column As DataColumn In New ArrayList(table.Columns)
                If column.DataType IsNot GetType(Double) Then Continue For
                Dim exact As New DataColumn(Nothing, GetType(Decimal))
                table.Columns.Add(exact)
                For Each row As DataRow In table.Rows
                    Dim unchanged As Boolean = row.RowState = DataRowState.Unchanged
                    If Not row.IsNull(column) Then row(exact) = Math.Round(CDec(row(column)), 4)
                    If unchanged Then row.AcceptChanges()
                Next
                Dim name As String = column.ColumnName, ordinal As Integer = column.Ordinal
                table.Columns.Remove(column)
                exact.ColumnName = name
                exact.SetOrdinal(ordinal)
            Next
        End Sub

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Update(dataSet, srcTable)
        End Function

        Public Sub Dispose()
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Inner As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Inner = New SqliteCommandBuilder(adapter.Inner)
            ' Rows are found by their key: SQLite keeps decimals and dates in other forms than
            ' the DataSet does, so comparing every original value would miss the row.
            Inner.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Function GetInsertCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetInsertCommand())
        End Function

        Public Function GetUpdateCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetUpdateCommand())
        End Function

        Public Function GetDeleteCommand() As OleDbCommand
            Return New OleDbCommand(Inner.GetDeleteCommand())
        End Function
    End Class

End Namespace
