' Stands in for the Jet OLE DB provider's connection and transaction (System.Data.OleDb over
' Microsoft.Jet.OLEDB.4.0, a Windows DLL): the company file is an SQLite database opened through
' Mono.Data.Sqlite. Only "Data Source" (the file) is taken from the connection string; the
' workgroup and password keys are ignored. Only the members the program calls.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim file As String = ""
            For Each part As String In connectionString.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso String.Compare(kv(0).Trim(), "Data Source", True) = 0 Then file = kv(1).Trim()
            Next
            ' The program joins paths with "\"; the native library gets the host's separator.
            If IO.Path.DirectorySeparatorChar = "/"c Then file = file.Replace("\"c, "/"c)
            ' Like Jet, opening a file that is not there fails instead of making a new one.
            Inner = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose()
            Inner.Dispose()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal trans As SqliteTransaction)
            Inner = trans
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

End Namespace
