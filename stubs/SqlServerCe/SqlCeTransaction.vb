' Stands in for SQL Server Compact (System.Data.SqlServerCe.SqlCeTransaction) over SQLite through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Private ReadOnly _isolationLevel As IsolationLevel
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction, isolationLevel As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _isolationLevel = isolationLevel
        End Sub

        Public Shadows ReadOnly Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                ' Reports the level requested at BeginTransaction, but the SQLite transaction
                ' underneath was begun without it.
                Return _isolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
