Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class documentoTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Rows are identified by nombre, not Id: update and delete both match on the name, so
        ''' duplicate names are changed or removed together.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre FROM documento"), _
                Me.Comando("UPDATE documento SET nombre = ? WHERE (nombre = ?)", Texto("nombre"), Texto("Original_nombre")), _
                Me.Comando("INSERT INTO documento (nombre) VALUES (?)", Texto("nombre")), _
                Me.Comando("DELETE FROM documento WHERE (nombre = ?)", Texto("nombre"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.documentoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function ActualizarDocumento(ByVal nombre As String, ByVal Original_nombre As String) As Integer
            ' Renames each row named Original_nombre to nombre and returns how many changed.
            Return Me.Ejecutar(1, nombre, Original_nombre)
        End Function

        Public Overloads Overridable Function AgregarDocumento(ByVal nombre As String) As Integer
            Return Me.Ejecutar(2, nombre)
        End Function

        Public Overloads Overridable Function BorrarDocumento(ByVal nombre As String) As Integer
            ' Returns 0 when no row has that name, without raising an error.
            Return Me.Ejecutar(3, nombre)
        End Function

    End Class

End Namespace
