' A stand-in for SQL Server: a SQLite command that takes the T-SQL text LINQ to SQL sends and
' changes it only where SQLite's SQL differs.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class StandInCommand
    Inherits DbCommand

    Private ReadOnly _connection As StandInConnection
    Private ReadOnly _inner As SqliteCommand
    Private _transaction As StandInTransaction

    Friend Sub New(connection As StandInConnection)
        _connection = connection
        _inner = connection.Inner.CreateCommand()
    End Sub

    ''' <summary>
    ''' Statements separated by a blank line get a ";" between them; SCOPE_IDENTITY and @@ROWCOUNT
    ''' become their SQLite functions; SELECT TOP (n) becomes a LIMIT.
    ''' </summary>
    Private Shared Function ToSqlite(text As String) As String
        Dim statements As String() = Regex.Split(text, "\r?\n[ \t]*\r?\n")
        For i As Integer = 0 To statements.Length - 1
            Dim statement As String = statements(i).Replace("CONVERT(Int,SCOPE_IDENTITY())", "last_insert_rowid()") _
                .Replace("SCOPE_IDENTITY()", "last_insert_rowid()").Replace("@@ROWCOUNT", "changes()")
            statements(i) = Regex.Replace(statement, "^SELECT TOP \(([^)]+)\) (.*)$", "SELECT $2 LIMIT $1", RegexOptions.Singleline)
        Next
        Return String.Join(";" & vbLf, statements)
    End Function

    Public Overrides Property CommandText As String
        Get
            ' This getter returns the text after the SQLite rewrite, not the text that was
            ' assigned. SqlCommand returns CommandText exactly as it was set.
            Return _inner.CommandText
        End Get
        Set(value As String)
            _inner.CommandText = ToSqlite(value)
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return _inner.CommandTimeout
        End Get
        Set(value As Integer)
            _inner.CommandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return _inner.CommandType
        End Get
        Set(value As CommandType)
            _inner.CommandType = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            ' Assigning any other connection throws here. SqlCommand lets Connection be reassigned
            ' to a different connection.
            If value IsNot _connection Then Throw New NotSupportedException()
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = CType(value, StandInTransaction)
            _inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _inner.Parameters
        End Get
    End Property

    Public Overrides Property DesignTimeVisible As Boolean

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return _inner.UpdatedRowSource
        End Get
        Set(value As UpdateRowSource)
            _inner.UpdatedRowSource = value
        End Set
    End Property

    Public Overrides Sub Cancel()
        _inner.Cancel()
    End Sub

    Public Overrides Sub Prepare()
        _inner.Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return _inner.CreateParameter()
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return _inner.ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Return _inner.ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return _inner.ExecuteScalar()
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then _inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
