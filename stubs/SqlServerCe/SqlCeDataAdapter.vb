' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeDataAdapter) over SQLite through Mono.Data.Sqlite.
' Fill and Update are those of DbDataAdapter, run with the SqlCe commands of this stand-in.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public Delegate Sub SqlCeRowUpdatedEventHandler(sender As Object, e As SqlCeRowUpdatedEventArgs)

    Public NotInheritable Class SqlCeRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command As SqlCeCommand
            Get
                Return CType(MyBase.Command, SqlCeCommand)
            End Get
        End Property

    End Class

    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter

        ''' <summary>
        ''' Only RowUpdated is declared here, while SQL Server Compact's adapter also raises
        ''' RowUpdating before each row is sent.
        ''' </summary>
        Public Event RowUpdated As SqlCeRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
            Me.SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New SqlCeRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, CType(value, SqlCeRowUpdatedEventArgs))
        End Sub

    End Class

End Namespace
