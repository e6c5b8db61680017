' Stand-in for System.Data.OleDb.OleDbCommand (the Access database engine is not available here):
' runs the command text on the SQLite connection behind OleDbConnection, binding the parameters to the ? marks by position.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return Connection
            End Get
            Set(value As Common.DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As Common.DbTransaction)
                Transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Private Function ToSqlite() As Mono.Data.Sqlite.SqliteCommand
            ' CommandType and CommandTimeout are ignored: the text always runs as plain SQL on the
            ' SQLite connection, whereas OleDbCommand honours the stored-procedure and
            ' table-direct types and its timeout.
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Inner)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            For Each p As OleDbParameter In _parameters
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = p.BoundValue()})
            Next
            Return cmd
        End Function
    End Class
End Namespace
