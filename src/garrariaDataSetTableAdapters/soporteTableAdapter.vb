Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class soporteTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' The single command reads only the Id column of soporte.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id FROM soporte")}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.soporteDataTable) As Integer
            ' Returns the number of rows loaded, each carrying just its Id.
            Return Me.Llenar(0, dataTable)
        End Function

    End Class

End Namespace
