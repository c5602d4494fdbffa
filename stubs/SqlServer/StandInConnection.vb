' A stand-in for SQL Server: SQLite (Mono.Data.Sqlite) behind the DbConnection that LINQ to SQL
' is given. The database file is attached as dbo, so the mapped names [dbo].[Table] resolve.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Public Class StandInConnection
    Inherits DbConnection

    Private ReadOnly _databaseFile As String
    Friend ReadOnly Inner As New SqliteConnection("Data Source=:memory:")

    Public Sub New(databaseFile As String)
        _databaseFile = databaseFile
    End Sub

    Public Overrides Sub Open()
        Dim isNew As Boolean = Not File.Exists(_databaseFile)
        Inner.Open()
        Using attach As New SqliteCommand("ATTACH DATABASE @file AS dbo", Inner)
            attach.Parameters.AddWithValue("@file", _databaseFile)
            attach.ExecuteNonQuery()
        End Using
        If isNew Then
            Using reader As New StreamReader(GetType(StandInConnection).Assembly.GetManifestResourceStream("CyraRo.sql")),
                  schema As New SqliteCommand(reader.ReadToEnd(), Inner)
                schema.ExecuteNonQuery()
            End Using
        End If
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Property ConnectionString As String
        Get
            Return "Data Source=" & _databaseFile
        End Get
        Set(value As String)
            ' Setting a connection string always throws here. SqlConnection accepts a new
            ' connection string while it is closed.
            Throw New NotSupportedException()
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return "dbo"
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return _databaseFile
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        ' This always throws. SqlConnection.ChangeDatabase switches an open connection to the
        ' named database.
        Throw New NotSupportedException()
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New StandInTransaction(Me, Inner.BeginTransaction(isolationLevel))
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New StandInCommand(Me)
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
