Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class cups_equiposTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Index 0 reads all rows, 1 inserts one and 2 reads the rows of one equipo. The insert
        ''' sets neither Id nor codigo, so their stored values are left to the database.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, equipo, cod_cup, desc_cup, codigo FROM cups_equipos"), _
                Me.Comando("INSERT INTO cups_equipos (equipo, cod_cup, desc_cup) VALUES (?, ?, ?)", Texto("equipo"), Texto("cod_cup"), Texto("desc_cup")), _
                Me.Comando("SELECT Id, equipo, cod_cup, desc_cup, codigo FROM cups_equipos WHERE (equipo = ?)", Texto("equipo"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.cups_equiposDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function AgregarCupEqp(ByVal equipo As String, ByVal cod_cup As String, ByVal desc_cup As String) As Integer
            ' Returns the number of rows inserted.
            Return Me.Ejecutar(1, equipo, cod_cup, desc_cup)
        End Function

        Public Overloads Overridable Function LlenarCupEqp(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.cups_equiposDataTable, ByVal equipo As String) As Integer
            ' Fills with just the rows for equipo. When ClearBeforeFill is True, a name with no
            ' rows leaves the table empty.
            Return Me.Llenar(2, dataTable, equipo)
        End Function

    End Class

End Namespace
