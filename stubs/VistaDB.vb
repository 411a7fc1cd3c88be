' Stand-in for the VistaDB.Provider ADO.NET classes, which no package registry serves. Each class
' wraps its Mono.Data.Sqlite counterpart (those are sealed), so the database is an SQLite file.
' Only the members the fuel log calls.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace VistaDB.Provider
    Public Class VistaDBConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private _connectionString As String
        Private _dataSource As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Data Source is a Windows path that may start with |DataDirectory|; it is
        ''' mapped onto this file system before SQLite opens it.</summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Dim dataDirectory As String = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
                _dataSource = Path.GetFullPath(CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory & "\").Replace("\"c, Path.DirectorySeparatorChar))
                Inner.ConnectionString = "Data Source=" & _dataSource
            End Set
        End Property

        ''' <summary>The full path of the database file.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _dataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This reports the SQLite engine's version, whereas the VistaDB provider reports
                ' its own engine's version.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        ''' <summary>Compacts the database file (SQLite's VACUUM).</summary>
        Public Sub PackDatabase()
            Dim wasClosed As Boolean = (State = ConnectionState.Closed)
            If wasClosed Then Open()
            Try
                Using command As New SqliteCommand("VACUUM", Inner)
                    command.ExecuteNonQuery()
                End Using
            Finally
                If wasClosed Then Close()
            End Try
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return New VistaDBTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New VistaDBCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class VistaDBTransaction
        Inherits DbTransaction

        Friend ReadOnly Inner As SqliteTransaction
        Private ReadOnly _connection As VistaDBConnection

        Friend Sub New(connection As VistaDBConnection, inner As SqliteTransaction)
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

        Friend ReadOnly Inner As New SqliteCommand()
        Private _connection As VistaDBConnection
        Private _transaction As VistaDBTransaction

        Public Overrides Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return Inner.CommandTimeout
            End Get
            Set(value As Integer)
                Inner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return Inner.CommandType
            End Get
            Set(value As CommandType)
                Inner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return Inner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                Inner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, VistaDBConnection)
                Inner.Connection = If(_connection Is Nothing, Nothing, _connection.Inner)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, VistaDBTransaction)
                Inner.Transaction = If(_transaction Is Nothing, Nothing, _transaction.Inner)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        ''' <summary>
        ''' Unlike the provider's collection, which is a full DbParameterCollection, this stub
        ''' returns a new wrapper on each call, offering only an indexer and Add.
        ''' </summary>
        Public Shadows ReadOnly Property Parameters As VistaDBParameterCollection
            Get
                Return New VistaDBParameterCollection(Inner.Parameters)
            End Get
        End Property

        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Inner.ExecuteScalar()
        End Function

        Public Overrides Sub Prepare()
            Inner.Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Inner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Inner.ExecuteReader(behavior)
        End Function
    End Class

    Public Class VistaDBParameterCollection
        Private ReadOnly _inner As SqliteParameterCollection

        Friend Sub New(inner As SqliteParameterCollection)
            _inner = inner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As DbParameter
            Get
                Return _inner(index)
            End Get
        End Property

        ''' <summary>Adds a parameter that DbDataAdapter.Update fills from the row's sourceColumn.</summary>
        Public Sub Add(parameterName As String, dbType As DbType, sourceColumn As String, Optional sourceVersion As DataRowVersion = DataRowVersion.Current)
            _inner.Add(New SqliteParameter(parameterName, dbType, sourceColumn, sourceVersion))
        End Sub
    End Class

    Public Class VistaDBDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property InsertCommand As VistaDBCommand
            Get
                Return CType(MyBase.InsertCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As VistaDBCommand
            Get
                Return CType(MyBase.UpdateCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As VistaDBCommand
            Get
                Return CType(MyBase.DeleteCommand, VistaDBCommand)
            End Get
            Set(value As VistaDBCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
