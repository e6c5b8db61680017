Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class turnoTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Positions 0 to 3 hold the full SELECT, the UPDATE, the INSERT and a SELECT filtered by
        ''' fecha and tecnico; Fill, ActualizarTurno, AgregarTurno and ConsultarTurno pass those
        ''' numbers. OleDb fills ? markers in order, so in the UPDATE the six column values come
        ''' first and Original_Id, which belongs to the WHERE, comes last.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, fecha, hora_inicio, hora_fin, tecnico, equipo, sede FROM turno"), _
                Me.Comando("UPDATE turno SET fecha = ?, hora_inicio = ?, hora_fin = ?, tecnico = ?, equipo = ?, sede = ? WHERE (Id = ?)", _
                            Texto("fecha"), Texto("hora_inicio"), Texto("hora_fin"), Texto("tecnico"), Texto("equipo"), Texto("sede"), _
                            Entero("Original_Id")), _
                Me.Comando("INSERT INTO turno (fecha, hora_inicio, hora_fin, tecnico, equipo, sede) VALUES (?, ?, ?, ?, ?, ?)", Texto("fecha"), Texto("hora_inicio"), Texto("hora_fin"), Texto("tecnico"), Texto("equipo"), Texto("sede")), _
                Me.Comando("SELECT Id, fecha, hora_inicio, hora_fin, tecnico, equipo, sede FROM turno WHERE (fecha = ? AND tecnico = ?)", Texto("fecha"), Texto("tecnico"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.turnoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' Unlike the updates that match on names, this one finds its row by Id, so only the row
        ''' with Original_Id changes even when other turns share date and technician; an Id not in
        ''' the table changes nothing.
        ''' </summary>
        Public Overloads Overridable Function ActualizarTurno(ByVal fecha As String, ByVal hora_inicio As String, ByVal hora_fin As String, ByVal tecnico As String, ByVal equipo As String, ByVal sede As String, ByVal Original_Id As Integer) As Integer
            Return Me.Ejecutar(1, fecha, hora_inicio, hora_fin, tecnico, equipo, sede, Original_Id)
        End Function

        Public Overloads Overridable Function AgregarTurno(ByVal fecha As String, ByVal hora_inicio As String, ByVal hora_fin As String, ByVal tecnico As String, ByVal equipo As String, ByVal sede As String) As Integer
            Return Me.Ejecutar(2, fecha, hora_inicio, hora_fin, tecnico, equipo, sede)
        End Function

        ''' <summary>
        ''' Both filters must match: only rows whose fecha and tecnico equal the arguments are
        ''' loaded, and fecha goes first because it is the first marker.
        ''' </summary>
        Public Overloads Overridable Function ConsultarTurno(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.turnoDataTable, ByVal fecha As String, ByVal tecnico As String) As Integer
            Return Me.Llenar(3, dataTable, fecha, tecnico)
        End Function

    End Class

End Namespace
