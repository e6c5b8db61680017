Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class codigos_cupsTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Commands are positional: index 0 is the full Fill, 1 the update, 2 the insert and 3 the
        ''' delete. Each method below passes that index to Llenar or Ejecutar, so reordering this
        ''' array breaks the methods. Parameters bind to the ? marks by position, not by name.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, codigo, descripcion, observaciones FROM codigos_cups"), _
                Me.Comando("UPDATE codigos_cups SET codigo = ?, descripcion = ?, observaciones = ? WHERE (codigo = ?)", Texto("codigo"), Texto("descripcion"), Texto("observaciones"), Texto("Original_codigo")), _
                Me.Comando("INSERT INTO codigos_cups (codigo, descripcion, observaciones) VALUES (?, ?, ?)", Texto("codigo"), Texto("descripcion"), Texto("observaciones")), _
                Me.Comando("DELETE FROM codigos_cups WHERE (codigo = ?)", Texto("codigo"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.codigos_cupsDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' The WHERE clause matches Original_codigo, so a code can be renamed by passing the new
        ''' one as codigo. Returns the number of rows changed, 0 when no row has that code.
        ''' </summary>
        Public Overloads Overridable Function ActualizarCodCups(ByVal codigo As String, ByVal descripcion As String, ByVal observaciones As String, ByVal Original_codigo As String) As Integer
            Return Me.Ejecutar(1, codigo, descripcion, observaciones, Original_codigo)
        End Function

        Public Overloads Overridable Function AgregarCodCups(ByVal codigo As String, ByVal descripcion As String, ByVal observaciones As String) As Integer
            Return Me.Ejecutar(2, codigo, descripcion, observaciones)
        End Function

        ''' <summary>
        ''' Deletes every row whose codigo matches and returns how many were removed.
        ''' </summary>
        Public Overloads Overridable Function BorrarCodCups(ByVal codigo As String) As Integer
            Return Me.Ejecutar(3, codigo)
        End Function

    End Class

End Namespace
