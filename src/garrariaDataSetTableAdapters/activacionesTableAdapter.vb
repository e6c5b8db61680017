Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class activacionesTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Commands are reached by position: Fill uses index 0, ActivarEquipo 1,
        ''' ConsultarActivaciones 2 and ConsultarVersion 3. Inserting or reordering entries here
        ''' shifts every caller.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nit, empresa, equipo, version FROM activaciones"), _
                Me.Comando("INSERT INTO activaciones (nit, empresa, equipo, version) VALUES (?, ?, ?, ?)", Texto("nit"), Texto("empresa"), Texto("equipo"), Texto("version")), _
                Me.Comando("SELECT Id, nit, empresa, equipo, version FROM activaciones WHERE (nit = ?)", Texto("nit")), _
                Me.Comando("SELECT Id, nit, empresa, equipo, version FROM activaciones WHERE (equipo = ?)", Texto("equipo"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.activacionesDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' Returns the count Ejecutar reports for the INSERT. Each call adds a row, with no check
        ''' here for an existing activation of the same equipo.
        ''' </summary>
        Public Overloads Overridable Function ActivarEquipo(ByVal nit As String, ByVal empresa As String, ByVal equipo As String, ByVal version As String) As Integer
            Return Me.Ejecutar(1, nit, empresa, equipo, version)
        End Function

        Public Overloads Overridable Function ConsultarActivaciones(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.activacionesDataTable, ByVal nit As String) As Integer
            Return Me.Llenar(2, dataTable, nit)
        End Function

        ''' <summary>
        ''' Fills rows whose equipo matches, each with nit, empresa and version, rather than
        ''' returning a single version value.
        ''' </summary>
        Public Overloads Overridable Function ConsultarVersion(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.activacionesDataTable, ByVal equipo As String) As Integer
            Return Me.Llenar(3, dataTable, equipo)
        End Function

    End Class

End Namespace
