' Stand-in for System.Data.OleDb.OleDbConnection (the Access database engine, ACE OLEDB, is not available here):
' the Access file named by "Data Source" is kept as a SQLite file through Mono.Data.Sqlite. |DataDirectory| is the
' AppDomain's "DataDirectory" when set, else the program folder. A missing file is created by running the script
' garraria.sql that ships beside the program.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' ServerVersion before the first Open reads a null Inner and throws NullReferenceException in
    ''' this stub, unlike OleDbConnection, which throws InvalidOperationException while closed.
    ''' </summary>
    Public NotInheritable Class OleDbConnection
        Inherits Common.DbConnection

        Friend Inner As Mono.Data.Sqlite.SqliteConnection
        Private _connectionString As String = ""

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
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New Common.DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim dir = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                Return CStr(b("Data Source")).Replace("|DataDirectory|", dir.TrimEnd("/"c, "\"c)).Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file = DataSource
            Dim script As String = Nothing
            If Not IO.File.Exists(file) Then script = IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), "garraria.sql"))
            Inner = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            Inner.Open()
            If script IsNot Nothing Then
                Using cmd = Inner.CreateCommand()
                    cmd.CommandText = script
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolationLevel argument is ignored in this stub, and the SQLite transaction starts
        ''' at its default level; the real OleDbConnection starts the transaction at the requested
        ''' level.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
