Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class procedimientoTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Index 0 reads every procedure and index 1 inserts one; nothing here updates or
            ' deletes. The insert binds 31 values by position. edad is an Integer and dosis a
            ' Double; every other value, fecha, hora, dia, mes and año included, is text. año is
            ' bracketed for its ñ. A new column must be added at the same place in the column
            ' list, the ? list, the parameter list and AgregarProcedimiento's arguments.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, paciente, edad, tubo, tecnica, fecha, hora, dosis, compresion, ctdivol, hvl, kv, mas, ma, fsd, "& _
                            "fdd, dpfc, empresa, sede, cups, unidades, magnitud, estado, motivo, documento_pac, tipo_equipo, equipo, "& _
                            "tecnologo, genero, dia, mes, [año] FROM procedimiento"), _
                Me.Comando("INSERT INTO procedimiento (paciente, edad, tubo, tecnica, fecha, hora, dosis, compresion, ctdivol, hvl, kv, "& _
                            "mas, ma, fsd, fdd, dpfc, empresa, sede, cups, unidades, magnitud, estado, motivo, documento_pac, tipo_equipo, "& _
                            "equipo, tecnologo, genero, dia, mes, [año]) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _
                            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                            Texto("paciente"), Entero("edad"), Texto("tubo"), Texto("tecnica"), Texto("fecha"), Texto("hora"), _
                            Real("dosis"), Texto("compresion"), Texto("ctdivol"), Texto("hvl"), Texto("kv"), Texto("mas"), _
                            Texto("ma"), Texto("fsd"), Texto("fdd"), Texto("dpfc"), Texto("empresa"), Texto("sede"), _
                            Texto("cups"), Texto("unidades"), Texto("magnitud"), Texto("estado"), Texto("motivo"), Texto("documento_pac"), _
                            Texto("tipo_equipo"), Texto("equipo"), Texto("tecnologo"), Texto("genero"), Texto("dia"), Texto("mes"), _
                            Texto("año"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.procedimientoDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function AgregarProcedimiento(ByVal paciente As String, ByVal edad As Integer, ByVal tubo As String, ByVal tecnica As String, ByVal fecha As String, ByVal hora As String, ByVal dosis As Double, ByVal compresion As String, ByVal ctdivol As String, ByVal hvl As String, ByVal kv As String, ByVal mas As String, ByVal ma As String, ByVal fsd As String, ByVal fdd As String, ByVal dpfc As String, ByVal empresa As String, ByVal sede As String, ByVal cups As String, ByVal unidades As String, ByVal magnitud As String, ByVal estado As String, ByVal motivo As String, ByVal documento_pac As String, ByVal tipo_equipo As String, ByVal equipo As String, ByVal tecnologo As String, ByVal genero As String, ByVal dia As String, ByVal mes As String, ByVal año As String) As Integer
            ' Arguments pass straight through in declaration order, so they must stay in the
            ' INSERT's column order. Swapping two String arguments would store each in the other's
            ' column without any error. A Nothing string is stored as NULL. Returns the number of
            ' rows inserted.
            Return Me.Ejecutar(1, paciente, edad, tubo, tecnica, fecha, hora, dosis, compresion, ctdivol, hvl, kv, mas, ma, fsd, fdd, dpfc, empresa, sede, cups, unidades, magnitud, estado, motivo, documento_pac, tipo_equipo, equipo, tecnologo, genero, dia, mes, año)
        End Function

    End Class

End Namespace
