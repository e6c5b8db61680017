Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class cmenorTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Same column layout as cmayor, so Factor's column lookup works on either table. Each row
        ''' is one compression value in the compresion column, matched with Val.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT compresion, [0,3], [0,31], [0,32], [0,33], [0,34], [0,35], [0,36], [0,37], [0,38], [0,39], [0,4], "& _
                            "[0,41], [0,42], [0,43], [0,44], [0,45], [0,46], [0,47], [0,48], [0,49], [0,5], [0,51], [0,52], [0,53], "& _
                            "[0,54], [0,55], [0,56], [0,57], [0,58], [0,59], [0,6], [0,61], [0,62], [0,63], [0,64], [0,65], [0,66], "& _
                            "[0,67], [0,68], [0,69], [0,7], [0,71], [0,72], [0,73], [0,74], [0,75], [0,76], [0,77], [0,78], [0,79], [0,8]"& _
                            " FROM cmenor")}
        End Function

        ''' <summary>
        ''' NuevoProc picks this table through Factor when EdadPaciente returns less than 50, so an
        ''' HVL or compression missing here fails only for those patients.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.cmenorDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

    End Class

End Namespace
