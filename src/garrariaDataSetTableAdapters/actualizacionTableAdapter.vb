Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class actualizacionTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' A single SELECT of every Id and version in actualizacion; the table gets no write
        ''' commands here.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, version FROM actualizacion")}
        End Function

        ''' <summary>
        ''' Fill runs index 0, that SELECT, and returns the count from Llenar.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.actualizacionDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

    End Class

End Namespace
