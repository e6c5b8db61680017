Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class licenciaTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Index 0 reads all licences, 1 changes disponible for a nit and 2 reads the licences
            ' of one nit.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, tipo, estado, fecha_inicio, fecha_fin, empresa, nit, cantidad, disponible FROM licencia"), _
                Me.Comando("UPDATE licencia SET disponible = ? WHERE (nit = ?)", Entero("disponible"), Texto("Original_nit")), _
                Me.Comando("SELECT Id, tipo, estado, fecha_inicio, fecha_fin, empresa, nit, cantidad, disponible FROM licencia"& _
                            " WHERE (nit = ?)", Texto("nit"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.licenciaDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function CambiarDisponible(ByVal disponible As Integer, ByVal Original_nit As String) As Integer
            ' Only disponible changes, and every row with Original_nit gets the same value.
            ' Returns the count of rows changed, 0 when the nit has no licence.
            Return Me.Ejecutar(1, disponible, Original_nit)
        End Function

        Public Overloads Overridable Function ConsultarLicencia(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.licenciaDataTable, ByVal nit As String) As Integer
            ' With ClearBeforeFill True, the table afterwards holds only that nit's licences.
            Return Me.Llenar(2, dataTable, nit)
        End Function

    End Class

End Namespace
