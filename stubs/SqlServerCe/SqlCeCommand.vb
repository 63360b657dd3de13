' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeCommand) over SQLite through Mono.Data.Sqlite.
'
' How to write commands for this stand-in (TableAdapters, Common):
' - CommandText is SQLite SQL and goes to SQLite as it is. Quote column names that are keywords with [ ]
'   ([values], [year]). Several statements may stand in one CommandText, separated by ";".
' - Parameters are named: @name in the text, and New SqlCeParameter("@name", SqlDbType.X, 0,
'   ParameterDirection.Input, True, 0, 0, "column", DataRowVersion.Current, Nothing) (the generated shape),
'   or Parameters.Add / AddWithValue. The names pass through to SQLite.
' - Types: SqlDbType.Int/BigInt bind as integers, Bit as 0/1, Decimal/Money as exact numbers, Float/Real
'   as doubles, DateTime as ISO 8601 text, NVarChar/NText as text (a Date value given to an NVarChar
'   parameter becomes its ToString() text). Reading, the declared column types of money.sql decide:
'   INTEGER gives Long, NUMERIC gives Decimal, TEXT gives String, DATETIME gives Date; an expression
'   (COUNT, SUM, MAX ...) gives Long or Double. Fill converts them into the typed DataTable's column types.
' - New ids: "@@IDENTITY" in a CommandText is read as SQLite's last_insert_rowid() (same connection).
'   DbDataAdapter.Update refreshes a row from the first record its command returns when UpdatedRowSource
'   is Both (the default) or FirstReturnedRecord, so an InsertCommand of the form
'   "INSERT INTO t (a, b) VALUES (@a, @b); SELECT id, a, b FROM t WHERE (id = last_insert_rowid())"
'   gives the inserted row its id; an UpdateCommand may end with "; SELECT ... WHERE (id = @id)" the same way.
'   SqlCeDataAdapter.RowUpdated is raised after each row as well.
' - ExecuteNonQuery returns the rows changed; ExecuteScalar the first column of the first row, or Nothing.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _commandTimeout As Integer = 30

        Public Sub New()
        End Sub

        Public Sub New(commandText As String)
            _commandText = commandText
        End Sub

        Public Sub New(commandText As String, connection As SqlCeConnection)
            _commandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                _commandType = value
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _commandTimeout
            End Get
            Set(value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Shadows Function CreateParameter() As SqlCeParameter
            Return New SqlCeParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As SqlCeDataReader = ExecuteReader()
                If reader.Read() AndAlso reader.FieldCount > 0 Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlCeDataReader
            Return New SqlCeDataReader(ToSqlite().ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        ' このコマンドを SQLite のコマンドにする。
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("ExecuteReader: Connection property has not been initialized.")
            Dim command As SqliteCommand = _connection.Inner.CreateCommand()
            command.CommandText = Regex.Replace(_commandText, "@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
            command.CommandTimeout = _commandTimeout
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Inner
            For Each parameter As SqlCeParameter In _parameters
                command.Parameters.Add(parameter.ToSqlite())
            Next
            Return command
        End Function

    End Class

End Namespace
