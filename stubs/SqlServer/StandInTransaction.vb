' A stand-in for SQL Server: a SQLite transaction whose Connection is the StandInConnection, as
' LINQ to SQL requires.
Imports System.Data.Common
Imports Mono.Data.Sqlite

''' <summary>
''' Forwards commit, rollback, isolation level and disposal to the wrapped SQLite transaction, so
''' SQLite's behaviour applies.
''' </summary>
Public Class StandInTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As StandInConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(connection As StandInConnection, inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
