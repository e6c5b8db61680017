Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class tecnicaTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Keep this order: Fill, ActualizarTecnica, AgregarTecnica and BorrarTecnica pass 0, 1, 2
        ''' and 3, which are the positions of the SELECT, UPDATE, INSERT and DELETE here. OleDb
        ''' fills ? markers by position, not by parameter name, so each Texto list must follow the
        ''' order of its SQL.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre, equipo FROM tecnica"), _
                Me.Comando("UPDATE tecnica SET nombre = ?, equipo = ? WHERE (nombre = ?)", Texto("nombre"), Texto("equipo"), Texto("Original_nombre")), _
                Me.Comando("INSERT INTO tecnica (nombre, equipo) VALUES (?, ?)", Texto("nombre"), Texto("equipo")), _
                Me.Comando("DELETE FROM tecnica WHERE (nombre = ?)", Texto("nombre"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.tecnicaDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' Rows are found by name, not by Id: every row whose nombre equals Original_nombre takes
        ''' the new nombre and equipo, and an Original_nombre that is not stored changes nothing.
        ''' </summary>
        Public Overloads Overridable Function ActualizarTecnica(ByVal nombre As String, ByVal equipo As String, ByVal Original_nombre As String) As Integer
            Return Me.Ejecutar(1, nombre, equipo, Original_nombre)
        End Function

        Public Overloads Overridable Function AgregarTecnica(ByVal nombre As String, ByVal equipo As String) As Integer
            Return Me.Ejecutar(2, nombre, equipo)
        End Function

        Public Overloads Overridable Function BorrarTecnica(ByVal nombre As String) As Integer
            Return Me.Ejecutar(3, nombre)
        End Function

    End Class

End Namespace
