Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class pacienteTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Patients are keyed by documento: the update matches on the original document, and
            ' index 3 reads one patient by it. Index 0 reads every patient and 2 inserts one;
            ' there is no delete.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, tipo_doc, documento, nombre, fecha_nacimiento, genero FROM paciente"), _
                Me.Comando("UPDATE paciente SET tipo_doc = ?, documento = ?, nombre = ?, fecha_nacimiento = ?, genero = ?"& _
                            " WHERE (documento = ?)", Texto("tipo_doc"), Texto("documento"), Texto("nombre"), Fecha("fecha_nacimiento"), Texto("genero"), Texto("Original_documento")), _
                Me.Comando("INSERT INTO paciente (tipo_doc, documento, nombre, fecha_nacimiento, genero) VALUES (?, ?, ?, ?, ?)", Texto("tipo_doc"), Texto("documento"), Texto("nombre"), Fecha("fecha_nacimiento"), Texto("genero")), _
                Me.Comando("SELECT Id, tipo_doc, documento, nombre, fecha_nacimiento, genero FROM paciente WHERE (documento = ?)", Texto("documento"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.pacienteDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function ActualizarPaciente(ByVal tipo_doc As String, ByVal documento As String, ByVal nombre As String, ByVal fecha_nacimiento As Date, ByVal genero As String, ByVal Original_documento As String) As Integer
            ' Passing a new documento together with the old one as Original_documento changes the
            ' document number itself. fecha_nacimiento is sent as a Date. Returns the rows
            ' changed, 0 when no patient has Original_documento.
            Return Me.Ejecutar(1, tipo_doc, documento, nombre, fecha_nacimiento, genero, Original_documento)
        End Function

        Public Overloads Overridable Function AgregarPaciente(ByVal tipo_doc As String, ByVal documento As String, ByVal nombre As String, ByVal fecha_nacimiento As Date, ByVal genero As String) As Integer
            ' This insert does not look for an existing documento, so a duplicate is stored unless
            ' the database itself refuses it.
            Return Me.Ejecutar(2, tipo_doc, documento, nombre, fecha_nacimiento, genero)
        End Function

        Public Overloads Overridable Function ConsultarPaciente(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.pacienteDataTable, ByVal documento As String) As Integer
            ' With ClearBeforeFill True, an empty table afterwards means no patient has that
            ' document.
            Return Me.Llenar(3, dataTable, documento)
        End Function

    End Class

End Namespace
