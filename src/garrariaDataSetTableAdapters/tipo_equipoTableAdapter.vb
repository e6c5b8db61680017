Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class tipo_equipoTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Fill passes 0 and the three methods below pass 1, 2 and 3, the positions of the SELECT,
        ''' UPDATE, INSERT and DELETE in this array, so inserting or reordering commands shifts
        ''' every call. OleDb fills the ? markers left to right.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre FROM tipo_equipo"), _
                Me.Comando("UPDATE tipo_equipo SET nombre = ? WHERE (nombre = ?)", Texto("nombre"), Texto("Original_nombre")), _
                Me.Comando("INSERT INTO tipo_equipo (nombre) VALUES (?)", Texto("nombre")), _
                Me.Comando("DELETE FROM tipo_equipo WHERE (nombre = ?)", Texto("nombre"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.tipo_equipoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' The WHERE uses the old name, so all rows sharing Original_nombre are renamed together;
        ''' the argument order, new name first, follows the order of the ? markers.
        ''' </summary>
        Public Overloads Overridable Function ActualizarTipoEquipo(ByVal nombre As String, ByVal Original_nombre As String) As Integer
            Return Me.Ejecutar(1, nombre, Original_nombre)
        End Function

        Public Overloads Overridable Function AgregarTipoEquipo(ByVal nombre As String) As Integer
            Return Me.Ejecutar(2, nombre)
        End Function

        Public Overloads Overridable Function BorrarTipoEquipo(ByVal nombre As String) As Integer
            Return Me.Ejecutar(3, nombre)
        End Function

    End Class

End Namespace
