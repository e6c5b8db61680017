Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    ' What every garrariaDataSet table adapter (except the generated tubo one) has in common:
    ' the connection, the data adapter, the command collection, ClearBeforeFill and the
    ' fill / execute steps each generated query method repeats. Each adapter lists its SQL
    ' in InitCommandCollection; command 0 is its Fill.
    Public MustInherit Class garrariaTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use and shared by every fill; Llenar swaps its SelectCommand on each
        ''' call.
        ''' </summary>
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' One connection serves every command of this adapter, since Comando attaches it to each
        ''' command it builds.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Built once, on first access, and reused afterwards. Because the same command objects
        ''' persist, a parameter value set by one call stays until a later call overwrites it.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' True by default, so each fill replaces the table's rows instead of appending to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    ' The connection string is read from the application settings only when the
                    ' connection is first created. A later change to the setting does not reach an
                    ' adapter that already has its connection.
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                    Me._connection.ConnectionString = Global.SOLDERIO.My.MySettings.Default.garrariaConnectionString
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    ' The subclass override runs here, the first time any query or command method
                    ' asks for a command, not when the adapter is constructed.
                    Me._commandCollection = Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Protected MustOverride Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()

        Protected Function Comando(ByVal commandText As String, ByVal ParamArray parameters() As Global.System.Data.OleDb.OleDbParameter) As Global.System.Data.OleDb.OleDbCommand
            ' Builds a text command bound to the shared Connection and adds the parameters in the
            ' order given. OLE DB matches them to the ? marks by position, so that order must
            ' follow the SQL.
            Dim command As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand()
            command.Connection = Me.Connection
            command.CommandText = commandText
            command.CommandType = Global.System.Data.CommandType.Text
            For Each parameter As Global.System.Data.OleDb.OleDbParameter In parameters
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        Protected Shared Function Texto(ByVal name As String) As Global.System.Data.OleDb.OleDbParameter
            ' Text parameters use WChar with a size of 255, so a longer string is cut to 255
            ' characters when sent. The integer, date and double helpers pass size 0, which
            ' fixed-size types do not need.
            Return Parametro(name, Global.System.Data.OleDb.OleDbType.WChar, 255)
        End Function

        Protected Shared Function Entero(ByVal name As String) As Global.System.Data.OleDb.OleDbParameter
            Return Parametro(name, Global.System.Data.OleDb.OleDbType.[Integer], 0)
        End Function

        Protected Shared Function Fecha(ByVal name As String) As Global.System.Data.OleDb.OleDbParameter
            Return Parametro(name, Global.System.Data.OleDb.OleDbType.[Date], 0)
        End Function

        Protected Shared Function Real(ByVal name As String) As Global.System.Data.OleDb.OleDbParameter
            Return Parametro(name, Global.System.Data.OleDb.OleDbType.[Double], 0)
        End Function

        Protected Shared Function Logico(ByVal name As String) As Global.System.Data.OleDb.OleDbParameter
            Return Parametro(name, Global.System.Data.OleDb.OleDbType.[Boolean], 0)
        End Function

        ' A key parameter of an adapter UpdateCommand / DeleteCommand: the row's original value.
        Protected Shared Function Original(ByVal parameter As Global.System.Data.OleDb.OleDbParameter) As Global.System.Data.OleDb.OleDbParameter
            parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
            Return parameter
        End Function

        Private Shared Function Parametro(ByVal name As String, ByVal type As Global.System.Data.OleDb.OleDbType, ByVal size As Integer) As Global.System.Data.OleDb.OleDbParameter
            ' Every parameter is input-only, maps to the source column of the same name, reads the
            ' row's current version and is not marked nullable. Source column and version only
            ' matter when a data adapter's own update commands use the parameter.
            Return New Global.System.Data.OleDb.OleDbParameter(name, type, size, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), name, Global.System.Data.DataRowVersion.Current, false, Nothing)
        End Function

        ' Fills dataTable from command i with the given parameter values (a FillBy query).
        Protected Function Llenar(ByVal i As Integer, ByVal dataTable As Global.System.Data.DataTable, ByVal ParamArray values() As Object) As Integer
            ' Setting SelectCommand on each call is what lets one adapter serve several queries.
            ' Fill opens a closed connection itself and closes it again, so no explicit open is
            ' needed here, unlike in Ejecutar.
            Me.Adapter.SelectCommand = Me.CommandCollection(i)
            Me.SetValues(Me.Adapter.SelectCommand, values)
            If (Me.ClearBeforeFill = true) Then
                ' Clearing happens after the parameters are set and before Fill. With
                ' ClearBeforeFill False, the new rows are added to what the table already holds.
                dataTable.Clear
            End If
            ' Returns the number of rows added to dataTable.
            Return Me.Adapter.Fill(dataTable)
        End Function

        ' Runs command i (INSERT / UPDATE / DELETE), opening the connection only for the call.
        Protected Function Ejecutar(ByVal i As Integer, ByVal ParamArray values() As Object) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(i)
            Me.SetValues(command, values)
            ' Remembered so the Finally block closes the connection only if this call opened it; a
            ' connection the caller opened is left open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' State is a flag value, so the Open bit is tested rather than comparing the whole
            ' state.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try
                ' Returns the rows affected as reported by the provider. If the statement throws,
                ' the exception still passes through Finally, which closes a connection opened
                ' here.
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function

        Private Sub SetValues(ByVal command As Global.System.Data.OleDb.OleDbCommand, ByVal values() As Object)
            ' values(i) goes to Parameters(i), so the first argument after the command index fills
            ' the first ? mark. For example, ActualizarMarca("B", "A") sets nombre = "B" and
            ' Original_nombre = "A". More values than parameters throws; fewer leaves the
            ' remaining parameters with the previous call's values.
            For i As Integer = 0 To values.Length - 1
                ' Nothing, including an empty Nullable boxed into the ParamArray, is sent as
                ' DBNull, so the column stores NULL.
                If (values(i) Is Nothing) Then
                    command.Parameters(i).Value = Global.System.DBNull.Value
                Else
                    command.Parameters(i).Value = values(i)
                End If
            Next
        End Sub
    End Class

End Namespace
