Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class equipoTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Index 0 reads every device, 1 updates one by Id, 2 inserts and 3 reads the devices
            ' of one sede. The update binds eight text values plus the integer Original_Id and
            ' leaves observaciones out. The insert takes nine text values including it. Each
            ' method's argument order must match its own column list.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre, serial, ubicacion, modelo, marca, tipo_equipo, sede, observaciones, empresa FROM equipo"), _
                Me.Comando("UPDATE equipo SET nombre = ?, serial = ?, ubicacion = ?, modelo = ?, marca = ?, tipo_equipo = ?, sede = ?, "& _
                            "empresa = ? WHERE (Id = ?)", _
                            Texto("nombre"), Texto("serial"), Texto("ubicacion"), Texto("modelo"), Texto("marca"), Texto("tipo_equipo"), _
                            Texto("sede"), Texto("empresa"), Entero("Original_Id")), _
                Me.Comando("INSERT INTO equipo (nombre, serial, ubicacion, modelo, marca, tipo_equipo, sede, observaciones, empresa)"& _
                            " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                            Texto("nombre"), Texto("serial"), Texto("ubicacion"), Texto("modelo"), Texto("marca"), Texto("tipo_equipo"), _
                            Texto("sede"), Texto("observaciones"), Texto("empresa")), _
                Me.Comando("SELECT Id, nombre, serial, ubicacion, modelo, marca, tipo_equipo, sede, observaciones, empresa FROM equipo"& _
                            " WHERE (sede = ?)", Texto("sede"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.equipoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function ActualizarEquipo(ByVal nombre As String, ByVal serial As String, ByVal ubicacion As String, ByVal modelo As String, ByVal marca As String, ByVal tipo_equipo As String, ByVal sede As String, ByVal empresa As String, ByVal Original_Id As Integer) As Integer
            ' Keyed on the row's Id, so every listed field, nombre and serial included, can change
            ' while observaciones keeps its stored value. Returns the number of rows with that Id
            ' that were changed.
            Return Me.Ejecutar(1, nombre, serial, ubicacion, modelo, marca, tipo_equipo, sede, empresa, Original_Id)
        End Function

        Public Overloads Overridable Function AgregarEquipo(ByVal nombre As String, ByVal serial As String, ByVal ubicacion As String, ByVal modelo As String, ByVal marca As String, ByVal tipo_equipo As String, ByVal sede As String, ByVal observaciones As String, ByVal empresa As String) As Integer
            Return Me.Ejecutar(2, nombre, serial, ubicacion, modelo, marca, tipo_equipo, sede, observaciones, empresa)
        End Function

        Public Overloads Overridable Function LlenarEquipo(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.equipoDataTable, ByVal sede As String) As Integer
            ' When ClearBeforeFill is True, this replaces the table's contents with the devices
            ' whose sede matches; otherwise it appends them.
            Return Me.Llenar(3, dataTable, sede)
        End Function

    End Class

End Namespace
