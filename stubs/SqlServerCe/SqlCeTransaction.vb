' Stands in for System.Data.SqlServerCe.SqlCeTransaction (Microsoft SQL Server Compact): an SQLite transaction
' through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Private ReadOnly _inner As SqliteTransaction
        Private ReadOnly _level As IsolationLevel

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction, ByVal level As IsolationLevel)
            _connection = connection
            _inner = inner
            _level = level
        End Sub

        Friend ReadOnly Property Inner As SqliteTransaction
            Get
                Return _inner
            End Get
        End Property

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
                Return _level
            End Get
        End Property

        Public Overrides Sub Commit()
            _inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _inner.Rollback()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
