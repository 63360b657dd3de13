' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeDataReader) over SQLite through Mono.Data.Sqlite.
' Hands every call to the SQLite reader; a value of a NUMERIC (Decimal) column comes back as Decimal.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As SqliteDataReader

        Friend Sub New(inner As SqliteDataReader)
            _inner = inner
        End Sub

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim value As Object = _inner.GetValue(ordinal)
            ' SQL Server Compact returns a numeric column as Decimal directly. Here, SQLite can
            ' return the stored text for a column whose field type is Decimal, and that text is
            ' parsed with the invariant culture: "12.50" gives 12.50D, and text that is not a
            ' number throws FormatException.
            If TypeOf value Is String AndAlso _inner.GetFieldType(ordinal) Is GetType(Decimal) Then
                Return Decimal.Parse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture)
            End If
            Return value
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides Sub Close()
            _inner.Close()
        End Sub

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return _inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return _inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return _inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return _inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return _inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return _inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return _inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return _inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return _inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return _inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _inner.GetSchemaTable()
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return _inner.GetString(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
