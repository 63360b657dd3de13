' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeParameter) over SQLite through Mono.Data.Sqlite.
' The value is handed to SQLite when the command runs; SqlDbType becomes the nearest DbType.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeParameter
        Inherits DbParameter

        Private _parameterName As String = ""
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _typeSet As Boolean
        Private _value As Object
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, value As Object)
            _parameterName = parameterName
            _value = value
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType)
            _parameterName = parameterName
            Me.SqlDbType = dbType
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer)
            Me.New(parameterName, dbType)
            _size = size
        End Sub

        ' 生成された TableAdapter の形
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size)
            _direction = direction
            _isNullable = isNullable
            ' Precision and scale have no effect when the command runs, because ToSqlite passes
            ' only name, type and value. SQL Server Compact applies them to decimal values.
            Me.Precision = precision
            Me.Scale = scale
            _sourceColumn = sourceColumn
            _sourceVersion = sourceVersion
            _value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Bit : Return DbType.Boolean
                    ' Money reads back as DbType.Decimal, and the setter turns Currency into
                    ' SqlDbType.Decimal. SQL Server Compact pairs Money with DbType.Currency.
                    Case SqlDbType.Decimal, SqlDbType.Money : Return DbType.Decimal
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                    Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                _typeSet = True
                Select Case value
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int16 : _sqlDbType = SqlDbType.SmallInt
                    Case DbType.Byte : _sqlDbType = SqlDbType.TinyInt
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.Decimal, DbType.Currency, DbType.VarNumeric : _sqlDbType = SqlDbType.Decimal
                    Case DbType.Double : _sqlDbType = SqlDbType.Float
                    Case DbType.Single : _sqlDbType = SqlDbType.Real
                    Case DbType.DateTime, DbType.Date, DbType.Time : _sqlDbType = SqlDbType.DateTime
                    Case DbType.Binary : _sqlDbType = SqlDbType.VarBinary
                    Case DbType.Guid : _sqlDbType = SqlDbType.UniqueIdentifier
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
            _typeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _isNullable
            End Get
            Set(value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName As String
            Get
                Return _parameterName
            End Get
            Set(value As String)
                _parameterName = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property

        ' SQLite に渡す引数。名前は @ 付きのまま、型の無い値はその値の型で、Decimal は書式に依らない文字列で渡す。
        Friend Function ToSqlite() As SqliteParameter
            Dim name As String = _parameterName
            If name <> "" AndAlso "@:$".IndexOf(name(0)) < 0 Then name = "@" & name
            Dim v As Object = If(_value, DBNull.Value)
            Dim type As DbType = If(_typeSet, DbType, DbType.Object)
            If (type = DbType.Decimal OrElse (type = DbType.Object AndAlso TypeOf v Is Decimal)) AndAlso Not Convert.IsDBNull(v) Then
                ' SQL Server Compact stores a decimal as a number, but here it goes to SQLite as
                ' invariant text typed String: 1234.5D is sent as "1234.5". A string value is
                ' first read with the current culture, so "1234,5" becomes 1234.5 under a culture
                ' with a decimal comma.
                v = Convert.ToDecimal(v, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
                type = DbType.String
            End If
            Dim p As New SqliteParameter(name, type)
            p.Value = v
            Return p
        End Function

    End Class

End Namespace
