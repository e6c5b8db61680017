' Stand-in for System.Data.OleDb.OleDbDataAdapter (the Access database engine is not available here):
' Fill and Update come from DbDataAdapter, running the OleDbCommands of this stand-in.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' This stub has only the parameterless constructor; the real adapter also takes a select
    ''' command, or query text with a connection.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
