' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeConnection) over SQLite through Mono.Data.Sqlite.
' The .sdf file named by "Data Source=" is an SQLite database; Password and Persist Security Info are accepted
' and ignored.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FilePath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives the SQLite library version, not a SQL Server Compact version as the real
                ' class does, so checks against a SQL Server Compact version number will not
                ' match.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = FilePath(_connectionString)
            b.Version = 3
            b.FailIfMissing = True
            Inner.ConnectionString = b.ConnectionString
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function CreateCommand() As SqlCeCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(), IsolationLevel.ReadCommitted)
        End Function

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As SqlCeTransaction
            ' The level is only stored on the returned wrapper, because SQLite's BeginTransaction
            ' is called without it; SQL Server Compact runs the transaction at the level asked
            ' for.
            Return New SqlCeTransaction(Me, Inner.BeginTransaction(), isolationLevel)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ' "Data Source=<path>" の <path>: |DataDirectory| と \ をこのマシンのパスにする。
        Private Shared Function FilePath(connectionString As String) As String
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            Dim source As Object = Nothing
            If Not b.TryGetValue("Data Source", source) Then Return ""
            Dim path As String = CStr(source)
            Const dataDirectory As String = "|DataDirectory|"
            If path.StartsWith(dataDirectory, StringComparison.OrdinalIgnoreCase) Then
                Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                path = dir.TrimEnd("\"c, "/"c) & "\" & path.Substring(dataDirectory.Length).TrimStart("\"c, "/"c)
            End If
            Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

    End Class

End Namespace
