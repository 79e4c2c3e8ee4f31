' Stands in for System.Data.SqlServerCe.SqlCeConnection (Microsoft SQL Server Compact): opens the .sdf file named by
' "Data Source" as an SQLite database through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The file the connection string names: |DataDirectory| is the AppDomain's DataDirectory when set,
        ''' else its base folder; backslashes become the platform's separator.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder()
                b.ConnectionString = _connectionString
                Dim source As Object = Nothing
                If Not b.TryGetValue("Data Source", source) Then Return ""
                Dim file As String = CStr(source)
                Const Marker As String = "|DataDirectory|"
                If file.StartsWith(Marker, StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    file = dir.TrimEnd("\"c, "/"c) & "\" & file.Substring(Marker.Length).TrimStart("\"c, "/"c)
                End If
                Return file.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Me.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the version of the SQLite library, not a SQL Server Compact engine version
                ' as the SQL Server Compact class does.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = Me.DataSource
            b.FailIfMissing = True
            _inner = New SqliteConnection(b.ConnectionString)
            _inner.Open()
            Dim previous As ConnectionState = _state
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(previous, _state))
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
            If _state <> ConnectionState.Closed Then
                _state = ConnectionState.Closed
                OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Dim wasOpen As Boolean = (_state = ConnectionState.Open)
            Close()
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = _connectionString
            b("Data Source") = databaseName
            _connectionString = b.ConnectionString
            If wasOpen Then Open()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As SqlCeTransaction
            Return CType(BeginDbTransaction(isolationLevel), SqlCeTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' SQLite knows two levels; SQL Server Compact's default (ReadCommitted) is one of them.
            Dim level As IsolationLevel = If(isolationLevel = IsolationLevel.Serializable, IsolationLevel.Serializable, IsolationLevel.ReadCommitted)
            ' On a closed connection _inner is Nothing, so this throws NullReferenceException
            ' where the SQL Server Compact class throws InvalidOperationException.
            Return New SqlCeTransaction(Me, _inner.BeginTransaction(level), isolationLevel)
        End Function

        Public Shadows Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
