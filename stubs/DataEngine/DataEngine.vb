' A plain stand-in for the desktop database engine that the program reaches through the OLE DB
' provider: a provider factory whose connection opens the file named by the connection string's
' Data Source as a SQLite database, and whose command hands the program's SQL on to Mono's own
' SQLite provider. Only the members the program calls do real work; the rest delegate.

Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace OleDbStubs

    ''' <summary>
    ''' Registered in the program's configuration (system.data/DbProviderFactories) under the
    ''' invariant name that the program's OLE DB lookup is told to use; the framework's provider
    ''' lookup reads the public static Instance field.
    ''' </summary>
    Public NotInheritable Class EngineFactory
        Inherits DbProviderFactory

        Public Shared ReadOnly Instance As New EngineFactory()

        Private Sub New()
        End Sub

        Public Overrides Function CreateConnection() As DbConnection
            Return New EngineConnection()
        End Function

        Public Overrides Function CreateCommand() As DbCommand
            Return New EngineCommand()
        End Function

        Public Overrides Function CreateDataAdapter() As DbDataAdapter
            Return New EngineDataAdapter()
        End Function
    End Class

    ''' <summary>
    ''' Takes an OLE DB connection string such as
    ''' Provider=...; Data Source = "C:\Obras\A\ccadx.mdb" and opens that file (backslashes read
    ''' as slashes) as a SQLite database. A missing file fails to open, as with the real engine.
    ''' </summary>
    Public NotInheritable Class EngineConnection
        Inherits DbConnection

        Private mConnectionString As String = String.Empty
        Private mInner As SqliteConnection

        Public Overrides Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(value As String)
                mConnectionString = If(value, String.Empty)
            End Set
        End Property

        ''' <summary>The file named by Data Source, with backslashes turned into slashes.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = mConnectionString
                Dim value As Object = Nothing
                If builder.TryGetValue("Data Source", value) Then Return CStr(value).Replace("\", "/")
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Path.GetFileNameWithoutExtension(DataSource)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If mInner Is Nothing Then Return ConnectionState.Closed
                Return mInner.State
            End Get
        End Property

        ''' <summary>The SQLite connection the commands run on; made at the first Open.</summary>
        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If mInner Is Nothing Then
                    Dim builder As New SqliteConnectionStringBuilder()
                    builder.DataSource = DataSource
                    builder.FailIfMissing = True
                    mInner = New SqliteConnection(builder.ConnectionString)
                End If
                Return mInner
            End Get
        End Property

        Protected Overrides ReadOnly Property DbProviderFactory As DbProviderFactory
            Get
                Return EngineFactory.Instance
            End Get
        End Property

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If mInner IsNot Nothing Then mInner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim cmd As New EngineCommand()
            cmd.Connection = Me
            Return cmd
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso mInner IsNot Nothing Then
                mInner.Dispose()
                mInner = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' Runs the program's SQL on the connection's SQLite database. SQLite takes the bracketed
    ''' names and double-quoted strings as they are; SELECT TOP n, which it lacks, becomes
    ''' SELECT ... LIMIT n.
    ''' </summary>
    Public NotInheritable Class EngineCommand
        Inherits DbCommand

        Private ReadOnly mInner As New SqliteCommand()
        Private mConnection As EngineConnection

        ' "SELECT TOP n rest" up to the closing parenthesis of its subquery (or the end).
        Private Shared ReadOnly SelectTop As New Regex("SELECT\s+TOP\s+(\d+)\s+([^()]*?)\s*(?=\)|$)", RegexOptions.IgnoreCase)

        ''' <summary>The program's SQL with SELECT TOP n rewritten as SELECT ... LIMIT n.</summary>
        Public Shared Function Adapt(sql As String) As String
            Return SelectTop.Replace(sql, "SELECT $2 LIMIT $1")
        End Function

        Public Overrides Property CommandText As String

        Public Overrides Property CommandTimeout As Integer
            Get
                Return mInner.CommandTimeout
            End Get
            Set(value As Integer)
                mInner.CommandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return mInner.CommandType
            End Get
            Set(value As CommandType)
                mInner.CommandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return mInner.UpdatedRowSource
            End Get
            Set(value As UpdateRowSource)
                mInner.UpdatedRowSource = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
            Set(value As DbConnection)
                mConnection = CType(value, EngineConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mInner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return mInner.Transaction
            End Get
            Set(value As DbTransaction)
                mInner.Transaction = CType(value, SqliteTransaction)
            End Set
        End Property

        ''' <summary>The SQLite command, on the current connection and with the adapted text.</summary>
        Private Function Ready() As SqliteCommand
            If mConnection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            mInner.Connection = mConnection.Inner
            mInner.CommandText = Adapt(If(CommandText, String.Empty))
            Return mInner
        End Function

        Public Overrides Sub Cancel()
            mInner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
            Ready().Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return mInner.CreateParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Ready().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Ready().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Ready().ExecuteScalar()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then mInner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' The framework's adapter already fills through any command's reader, so it fills through
    ''' EngineCommand, which runs on the SQLite provider.
    ''' </summary>
    Public NotInheritable Class EngineDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
