Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class marcaTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Brands are matched by nombre in both update and delete, so all rows sharing a name
            ' are changed or removed together; Id plays no part in writes.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre FROM marca"), _
                Me.Comando("UPDATE marca SET nombre = ? WHERE (nombre = ?)", Texto("nombre"), Texto("Original_nombre")), _
                Me.Comando("INSERT INTO marca (nombre) VALUES (?)", Texto("nombre")), _
                Me.Comando("DELETE FROM marca WHERE (nombre = ?)", Texto("nombre"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.marcaDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function ActualizarMarca(ByVal nombre As String, ByVal Original_nombre As String) As Integer
            ' For example, ActualizarMarca("B", "A") renames every brand named "A" to "B" and
            ' returns how many rows changed.
            Return Me.Ejecutar(1, nombre, Original_nombre)
        End Function

        Public Overloads Overridable Function AgregarMarca(ByVal nombre As String) As Integer
            Return Me.Ejecutar(2, nombre)
        End Function

        Public Overloads Overridable Function BorrarMarca(ByVal nombre As String) As Integer
            ' Returns 0 when no brand has that name.
            Return Me.Ejecutar(3, nombre)
        End Function

    End Class

End Namespace
