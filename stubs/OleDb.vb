' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and
' which cannot be had here. The same class names over SQLite through Mono.Data.Sqlite, with only
' the members that DEMO calls. Like Jet, a connection opens only an existing database file, takes
' "?" parameters by position, enforces the database's relations and lets one connection write
' while another reads (SQLite's write-ahead log).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection
        Private _connectionString As String = ""

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim path As String = CStr(builder("Data Source"))
                Dim directory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                Return path.Replace("|DataDirectory|", directory).Replace("\", "/")
            End Get
        End Property

        Public Overrides Sub Open()
            ' A missing file throws FileNotFoundException here, where the Jet provider throws an
            ' OleDbException.
            If Not IO.File.Exists(DataSource) Then
                Throw New IO.FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            End If
            Inner = New SqliteConnection("Data Source=" & DataSource & ";Version=3;Journal Mode=WAL")
            Inner.Open()
            Using pragma As SqliteCommand = Inner.CreateCommand()
                pragma.CommandText = "PRAGMA foreign_keys = ON"
                pragma.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _inner As New SqliteCommand()
        Private _connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As SqliteParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _inner.Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter()
        End Function

        ' Jet binds parameters by their order alone; SQLite binds unnamed ones that way.
        Private Function Prepared() As SqliteCommand
            ' CommandType and CommandTimeout are never passed on to the SQLite command, unlike
            ' OleDbCommand, which honors both.
            _inner.Connection = _connection.Inner
            _inner.CommandText = CommandText
            For Each parameter As SqliteParameter In _inner.Parameters
                parameter.ParameterName = Nothing
            Next
            Return _inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        ''' <summary>
        ''' A Nothing result is turned into DBNull.Value, so callers never get Nothing, whereas
        ''' OleDbCommand returns Nothing when the query yields no row.
        ''' </summary>
        Public Overrides Function ExecuteScalar() As Object
            Dim value As Object = Prepared().ExecuteScalar()
            If value Is Nothing Then Return DBNull.Value
            Return value
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepared().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        Public Overrides Sub Cancel()
            _inner.Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    ''' <summary>
    ''' This reader offers only HasRows; unlike the real OleDbDataReader it is no DbDataReader and
    ''' has no Read or Close.
    ''' </summary>
    Public NotInheritable Class OleDbDataReader
        Private ReadOnly _inner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            _inner = inner
        End Sub

        Public ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        ''' <summary>
        ''' Handlers get the base RowUpdatedEventArgs, where the real adapter passes
        ''' OleDbRowUpdatedEventArgs.
        ''' </summary>
        Public Event RowUpdated(ByVal sender As Object, ByVal e As RowUpdatedEventArgs)

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, value)
        End Sub
    End Class
End Namespace
