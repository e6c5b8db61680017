Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class sedeTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Index 0 reads every site and index 1 only the sites whose nit matches; no write
            ' commands exist.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, nombre, nit FROM sede"), _
                Me.Comando("SELECT Id, nombre, nit FROM sede WHERE (nit = ?)", Texto("nit"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.sedeDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function LlenarSede(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.sedeDataTable, ByVal nit As String) As Integer
            ' Returns the rows added; with ClearBeforeFill True, the table then holds only that
            ' nit's sites.
            Return Me.Llenar(1, dataTable, nit)
        End Function

    End Class

End Namespace
