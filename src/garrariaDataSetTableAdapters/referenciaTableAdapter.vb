Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class referenciaTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Read-only: the single command loads every row of referencia, with año bracketed for
            ' its ñ; nothing here writes to the table.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, doc_paciente, paciente, empresa, sede, tipo_equipo, equipo, tubo, mes, [año], dosis, magnitud, "& _
                            "unidad, tecnica, cups FROM referencia")}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.referenciaDataTable) As Integer
            ' Returns the number of rows loaded.
            Return Me.Llenar(0, dataTable)
        End Function

    End Class

End Namespace
