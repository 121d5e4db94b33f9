' Stands in for the Jet OLE DB provider's command (System.Data.OleDb.OleDbCommand): runs the
' program's SQL on the SQLite company file through Mono.Data.Sqlite. Only the Jet SQL that the
' program sends is translated: DISTINCTROW, CREATE PROCEDURE x AS (a saved query, here a view),
' SELECT @@IDENTITY, and the & and + string joins (& takes Null as empty, + gives Null).
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Friend ReadOnly Inner As SqliteCommand
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction

        Public Sub New()
            Inner = New SqliteCommand()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.New()
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Sub New(ByVal cmd As SqliteCommand)
            Inner = cmd
        End Sub

        Public Property CommandText() As String
            Get
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = JetSql.Translate(value)
            End Set
        End Property

        Public Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                Inner.Connection = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
                Inner.Transaction = If(value Is Nothing, Nothing, value.Inner)
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function
    End Class

    ' Jet SQL to SQLite SQL, for the statements the program sends.
    Friend Module JetSql
        Private ReadOnly Tokens As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|[\w.@]+|\s+|.")
        Private ReadOnly Boundaries() As String = {",", "(", ")", "SELECT", "DISTINCT", "AS", "FROM", "WHERE", "AND", "OR", "ON", "ORDER", "GROUP", "BY", "HAVING", "UNION"}

        Friend Function Translate(ByVal sql As String) As String
            If sql Is Nothing Then Return sql
            sql = Regex.Replace(sql, "^\s*CREATE\s+PROCEDURE\s+(\w+)\s+AS\b", "CREATE VIEW $1 AS", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\bDISTINCTROW\b", "DISTINCT", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
            If sql.IndexOf("&"c) < 0 Then Return sql
            Dim result As New Text.StringBuilder
            Dim segment As New Collections.Generic.List(Of String)
            For Each m As Match In Tokens.Matches(sql)
                If Array.IndexOf(Boundaries, m.Value.ToUpperInvariant()) >= 0 Then
                    result.Append(Joins(segment)).Append(m.Value)
                    segment.Clear()
                Else
                    segment.Add(m.Value)
                End If
            Next
            Return result.Append(Joins(segment)).ToString()
        End Function

        ' One expression: a & b & c, each operand x + y + z. & binds looser than +; the result is
        ' Null only when every & operand is Null.
        Private Function Joins(ByVal segment As Collections.Generic.List(Of String)) As String
            If Not segment.Contains("&") Then Return String.Concat(segment)
            Dim operands As New Collections.Generic.List(Of String)
            Dim terms As New Collections.Generic.List(Of String)
            Dim all As New Collections.Generic.List(Of String)(segment)
            all.Add("&")
            For Each t As String In all
                If t = "&" Then
                    operands.Add("(" & String.Join(" || ", terms) & ")")
                    terms.Clear()
                ElseIf t <> "+" AndAlso t.Trim() <> "" Then
                    terms.Add(t)
                End If
            Next
            Dim parts As New Collections.Generic.List(Of String)
            For Each o As String In operands
                parts.Add("ifnull(" & o & ",'')")
            Next
            Return " (CASE WHEN coalesce(" & String.Join(", ", operands) & ") IS NULL THEN NULL ELSE " & String.Join(" || ", parts) & " END) "
        End Function
    End Module

End Namespace
