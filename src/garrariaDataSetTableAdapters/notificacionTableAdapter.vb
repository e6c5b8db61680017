Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    Partial Public Class notificacionTableAdapter
        Inherits garrariaTableAdapter

        Protected Overrides Function InitCommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            ' Index 0 reads every notification and index 1 inserts one; there is no update or
            ' delete here. The three date columns use Date parameters and the rest are text. The
            ' insert arguments must follow the column order.
            Return New Global.System.Data.OleDb.OleDbCommand() { _
                Me.Comando("SELECT Id, documento, nombre, fecha_emision, fecha_caducidad, fecha_alerta, empresa, sede, tubo, ruta, estado"& _
                            " FROM notificacion"), _
                Me.Comando("INSERT INTO notificacion (documento, nombre, fecha_emision, fecha_caducidad, fecha_alerta, empresa, sede, "& _
                            "tubo, ruta, estado) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                            Texto("documento"), Texto("nombre"), Fecha("fecha_emision"), Fecha("fecha_caducidad"), Fecha("fecha_alerta"), Texto("empresa"), _
                            Texto("sede"), Texto("tubo"), Texto("ruta"), Texto("estado"))}
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.SOLDERIO.garrariaDataSet.notificacionDataTable) As Integer
            Return Me.Llenar(0, dataTable)
        End Function

        Public Overloads Overridable Function AgregarNoti(ByVal documento As String, ByVal nombre As String, ByVal fecha_emision As Date, ByVal fecha_caducidad As Date, ByVal fecha_alerta As Global.System.Nullable(Of Date), ByVal empresa As String, ByVal sede As String, ByVal tubo As String, ByVal ruta As String, ByVal estado As String) As Integer
            ' fecha_alerta may have no value. An empty Nullable boxed into the ParamArray becomes
            ' Nothing, which SetValues sends as DBNull, so the row is stored without an alert
            ' date. The other two dates always carry a value. Returns the number of rows inserted.
            Return Me.Ejecutar(1, documento, nombre, fecha_emision, fecha_caducidad, fecha_alerta, empresa, sede, tubo, ruta, estado)
        End Function

    End Class

End Namespace
