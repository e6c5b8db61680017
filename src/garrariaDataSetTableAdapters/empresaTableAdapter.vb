Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class empresaTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Read-only adapter: index 0 reads all companies, 1 filters by nit and 2 by nombre. There
        ''' are no insert, update or delete commands.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre, nit FROM empresa"), _
                Me.Comando("SELECT Id, nombre, nit FROM empresa WHERE (nit = ?)", Texto("nit")), _
                Me.Comando("SELECT Id, nombre, nit FROM empresa WHERE (nombre = ?)", Texto("nombre"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.empresaDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function ConsultarEmpresa(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.empresaDataTable, ByVal nit As String) As Integer
            ' Finds the company rows whose nit matches, so the caller reads nombre from the filled
            ' table.
            Return Me.Llenar(1, dataTable, nit)
        End Function

        Public Overloads Overridable Function ConsultarNIT(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.empresaDataTable, ByVal nombre As String) As Integer
            ' Finds rows by nombre, so the caller reads nit from the result; duplicate names give
            ' several rows.
            Return Me.Llenar(2, dataTable, nombre)
        End Function

    End Class

End Namespace
