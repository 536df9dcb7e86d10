' Stand-in for the VistaDB embedded database provider, which no package registry serves.
' It holds the members that the program's table adapter calls and hands the work to SQLite
' through Mono.Data.Sqlite: the connection string names the database file ("Data Source=..."),
' commands take named parameters, and the data adapter fills tables and writes their changes back
' through its insert, update and delete commands, as any ADO.NET adapter does.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace VistaDB.Provider

Public Class VistaDBConnection
    Inherits DbConnection

    Friend ReadOnly Inner As SqliteConnection

    Public Sub New(ByVal connectionString As String)
        Inner = New SqliteConnection(connectionString)
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return Inner.ConnectionString
        End Get
        Set(ByVal value As String)
            Inner.ConnectionString = value
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return Inner.DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub Open()
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
        Return New VistaDBTransaction(Me, Inner.BeginTransaction(isolationLevel))
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New VistaDBCommand(Nothing, Me)
    End Function
End Class

Public Class VistaDBTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As VistaDBConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(ByVal connection As VistaDBConnection, ByVal inner As SqliteTransaction)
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
End Class

Public Class VistaDBCommand
    Inherits DbCommand

    ''' <summary>
    ''' Every command runs through this SQLite command, so its text is parsed as SQLite SQL and the
    ''' file must be a SQLite database, unlike the real VistaDB provider, which has its own engine
    ''' and file format.
    ''' </summary>
    Private ReadOnly _inner As New SqliteCommand
    Private _connection As VistaDBConnection
    Private _transaction As VistaDBTransaction

    Public Sub New(ByVal commandText As String, ByVal connection As VistaDBConnection)
        _inner.CommandText = commandText
        DbConnection = connection
    End Sub

    Public Overrides Property CommandText As String
        Get
            Return _inner.CommandText
        End Get
        Set(ByVal value As String)
            _inner.CommandText = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return _inner.CommandTimeout
        End Get
        Set(ByVal value As Integer)
            _inner.CommandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return _inner.CommandType
        End Get
        Set(ByVal value As CommandType)
            _inner.CommandType = value
        End Set
    End Property

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return _inner.UpdatedRowSource
        End Get
        Set(ByVal value As UpdateRowSource)
            _inner.UpdatedRowSource = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
        Get
            Return _inner.DesignTimeVisible
        End Get
        Set(ByVal value As Boolean)
            _inner.DesignTimeVisible = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As DbConnection)
            _connection = CType(value, VistaDBConnection)
            _inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As DbTransaction)
            _transaction = CType(value, VistaDBTransaction)
            _inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _inner.Parameters
        End Get
    End Property

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return _inner.CreateParameter()
    End Function

    Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
        Return _inner.ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Return _inner.ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return _inner.ExecuteScalar()
    End Function

    Public Overrides Sub Prepare()
        _inner.Prepare()
    End Sub

    Public Overrides Sub Cancel()
        _inner.Cancel()
    End Sub
End Class

Public Class VistaDBDataAdapter
    Inherits DbDataAdapter
End Class

End Namespace
