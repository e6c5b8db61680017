Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class correoTableAdapter
        Inherits garrariaTableAdapter

        ''' <summary>
        ''' Index 0 reads every row and index 4 only the rows of one empresa; 1 to 3 are update,
        ''' insert and delete, all keyed on empresa. The password column is bracketed because its
        ''' name contains ñ.
        ''' </summary>
        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, empresa, smtp, puerto, usuario, [contraseña] FROM correo"), _
                Me.Comando("UPDATE correo SET smtp = ?, usuario = ?, puerto = ?, [contraseña] = ? WHERE (empresa = ?)", Texto("smtp"), Texto("usuario"), Texto("puerto"), Texto("contraseña"), Texto("Original_empresa")), _
                Me.Comando("INSERT INTO correo (empresa, smtp, puerto, usuario, [contraseña]) VALUES (?, ?, ?, ?, ?)", Texto("empresa"), Texto("smtp"), Texto("puerto"), Texto("usuario"), Texto("contraseña")), _
                Me.Comando("DELETE FROM correo WHERE (empresa = ?)", Texto("empresa")), _
                Me.Comando("SELECT Id, empresa, smtp, puerto, usuario, [contraseña] FROM correo WHERE (empresa = ?)", Texto("empresa"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.correoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        ''' <summary>
        ''' The argument order here (smtp, usuario, puerto, contraseña) differs from AgregarCorreo's
        ''' (smtp, puerto, usuario, contraseña). It must follow this SET list, since values bind by
        ''' position. empresa itself cannot change: every row with Original_empresa is updated and
        ''' the count returned.
        ''' </summary>
        Public Overloads Overridable Function ActualizarCorreo(ByVal smtp As String, ByVal usuario As String, ByVal puerto As String, ByVal contraseña As String, ByVal Original_empresa As String) As Integer
            Return Me.Ejecutar(1, smtp, usuario, puerto, contraseña, Original_empresa)
        End Function

        Public Overloads Overridable Function AgregarCorreo(ByVal empresa As String, ByVal smtp As String, ByVal puerto As String, ByVal usuario As String, ByVal contraseña As String) As Integer
            Return Me.Ejecutar(2, empresa, smtp, puerto, usuario, contraseña)
        End Function

        ''' <summary>
        ''' Removes all rows of that empresa.
        ''' </summary>
        Public Overloads Overridable Function BorrarCorreo(ByVal empresa As String) As Integer
            Return Me.Ejecutar(3, empresa)
        End Function

        ''' <summary>
        ''' With ClearBeforeFill left True, the table afterwards holds only that empresa's rows.
        ''' Returns the number of rows added.
        ''' </summary>
        Public Overloads Overridable Function LlenarCorreo(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.correoDataTable, ByVal empresa As String) As Integer
            Return Me.Llenar(4, dataTable, empresa)
        End Function

    End Class

End Namespace
