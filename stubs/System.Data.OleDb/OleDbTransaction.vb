' Stand-in for System.Data.OleDb.OleDbTransaction (the Access database engine is not available here):
' a transaction of the SQLite connection behind OleDbConnection.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' This stub has no Begin method, so it cannot start a nested transaction as the real
    ''' OleDbTransaction can.
    ''' </summary>
    Public NotInheritable Class OleDbTransaction
        Inherits Common.DbTransaction

        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteTransaction
        Private ReadOnly _connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection, inner As Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class
End Namespace
