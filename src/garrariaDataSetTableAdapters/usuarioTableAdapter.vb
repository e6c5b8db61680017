Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class usuarioTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Position 0 reads every user, and position 1 reads only those whose usuario equals its
        ''' one parameter; the brackets keep password read as a column name rather than as an SQL
        ''' keyword.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT id, usuario, [password], rol, empresa, sede, nombre, apellido, telefono, correo FROM usuario"), _
                Me.Comando("SELECT id, usuario, [password], rol, empresa, sede, nombre, apellido, telefono, correo FROM usuario"& _
                            " WHERE (usuario = ?)", Texto("usuario"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.usuarioDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' Passes 1 to run the filtered SELECT, with usuario as its only marker; a name with no
        ''' matching row yields no rows from the query.
        ''' </summary>
        Public Overloads Overridable Function BuscarUsuario(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.usuarioDataTable, ByVal usuario As String) As Integer
            Return Me.Llenar(1, dataTable, usuario)
        End Function

    End Class

End Namespace
