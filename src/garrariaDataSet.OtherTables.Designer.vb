Option Strict Off
Option Explicit On

' garrariaDataSet: the typed tables beyond the conversion-factor tables (cmayor, cmenor, g).
' No form reads typed rows, so each table holds its columns and each row only its constructor.
Partial Public Class garrariaDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class activacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of activacionesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "activaciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nit", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("version", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New activacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(activacionesRow)
        End Function
    End Class

    Partial Public Class activacionesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class actualizacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of actualizacionRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "actualizacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("version", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New actualizacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(actualizacionRow)
        End Function
    End Class

    Partial Public Class actualizacionRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class AppointmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AppointmentsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Appointments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
            ' New appointments go to the database with this key (AppointmentsTableAdapter.Update).
            MyBase.Columns("ID").AutoIncrementSeed = 1
            MyBase.Columns.Add("Type", GetType(Integer))
            MyBase.Columns.Add("StartDate", GetType(Date))
            MyBase.Columns.Add("EndDate", GetType(Date))
            MyBase.Columns.Add("AllDay", GetType(Boolean))
            MyBase.Columns.Add("Subject", GetType(String))
            MyBase.Columns.Add("Location", GetType(String))
            MyBase.Columns.Add("Description", GetType(String))
            MyBase.Columns.Add("Status", GetType(Integer))
            MyBase.Columns.Add("Label", GetType(Integer))
            MyBase.Columns.Add("ResourceIDs", GetType(Integer))
            MyBase.Columns.Add("RecurrenceInfo", GetType(String))
            MyBase.Columns.Add("ReminderInfo", GetType(String))
            MyBase.Columns.Add("TimeZoneId", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AppointmentsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AppointmentsRow)
        End Function
    End Class

    Partial Public Class AppointmentsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class ciudadDataTable
        Inherits Global.System.Data.TypedTableBase(Of ciudadRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ciudad"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ciudadRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ciudadRow)
        End Function
    End Class

    Partial Public Class ciudadRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class codigos_cupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of codigos_cupsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "codigos_cups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("codigo", GetType(String))
            MyBase.Columns.Add("descripcion", GetType(String))
            MyBase.Columns.Add("observaciones", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New codigos_cupsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(codigos_cupsRow)
        End Function
    End Class

    Partial Public Class codigos_cupsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class correoDataTable
        Inherits Global.System.Data.TypedTableBase(Of correoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "correo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("smtp", GetType(String))
            MyBase.Columns.Add("puerto", GetType(String))
            MyBase.Columns.Add("usuario", GetType(String))
            MyBase.Columns.Add("contraseña", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New correoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(correoRow)
        End Function
    End Class

    Partial Public Class correoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class cups_equiposDataTable
        Inherits Global.System.Data.TypedTableBase(Of cups_equiposRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "cups_equipos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("cod_cup", GetType(String))
            MyBase.Columns.Add("desc_cup", GetType(String))
            MyBase.Columns.Add("codigo", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cups_equiposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cups_equiposRow)
        End Function
    End Class

    Partial Public Class cups_equiposRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class documentoDataTable
        Inherits Global.System.Data.TypedTableBase(Of documentoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "documento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New documentoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(documentoRow)
        End Function
    End Class

    Partial Public Class documentoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class empresaDataTable
        Inherits Global.System.Data.TypedTableBase(Of empresaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "empresa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("nit", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New empresaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(empresaRow)
        End Function
    End Class

    Partial Public Class empresaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class equipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of equipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "equipo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("serial", GetType(String))
            MyBase.Columns.Add("ubicacion", GetType(String))
            MyBase.Columns.Add("modelo", GetType(String))
            MyBase.Columns.Add("marca", GetType(String))
            MyBase.Columns.Add("tipo_equipo", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
            MyBase.Columns.Add("observaciones", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New equipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(equipoRow)
        End Function
    End Class

    Partial Public Class equipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class licenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of licenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "licencia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("tipo", GetType(String))
            MyBase.Columns.Add("estado", GetType(String))
            MyBase.Columns.Add("fecha_inicio", GetType(String))
            MyBase.Columns.Add("fecha_fin", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("nit", GetType(String))
            MyBase.Columns.Add("cantidad", GetType(Integer))
            MyBase.Columns.Add("disponible", GetType(Integer))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New licenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(licenciaRow)
        End Function
    End Class

    Partial Public Class licenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class marcaDataTable
        Inherits Global.System.Data.TypedTableBase(Of marcaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "marca"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New marcaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(marcaRow)
        End Function
    End Class

    Partial Public Class marcaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class notificacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of notificacionRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "notificacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("documento", GetType(String))
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("fecha_emision", GetType(Date))
            MyBase.Columns.Add("fecha_caducidad", GetType(Date))
            MyBase.Columns.Add("fecha_alerta", GetType(Date))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
            MyBase.Columns.Add("tubo", GetType(String))
            MyBase.Columns.Add("ruta", GetType(String))
            MyBase.Columns.Add("estado", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New notificacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(notificacionRow)
        End Function
    End Class

    Partial Public Class notificacionRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class pacienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of pacienteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "paciente"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("tipo_doc", GetType(String))
            MyBase.Columns.Add("documento", GetType(String))
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("fecha_nacimiento", GetType(Date))
            MyBase.Columns.Add("genero", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pacienteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pacienteRow)
        End Function
    End Class

    Partial Public Class pacienteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class procedimientoDataTable
        Inherits Global.System.Data.TypedTableBase(Of procedimientoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "procedimiento"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("paciente", GetType(String))
            MyBase.Columns.Add("edad", GetType(Integer))
            MyBase.Columns.Add("tubo", GetType(String))
            MyBase.Columns.Add("tecnica", GetType(String))
            MyBase.Columns.Add("fecha", GetType(String))
            MyBase.Columns.Add("hora", GetType(String))
            MyBase.Columns.Add("dosis", GetType(Double))
            MyBase.Columns.Add("compresion", GetType(String))
            MyBase.Columns.Add("ctdivol", GetType(String))
            MyBase.Columns.Add("hvl", GetType(String))
            MyBase.Columns.Add("kv", GetType(String))
            MyBase.Columns.Add("mas", GetType(String))
            MyBase.Columns.Add("ma", GetType(String))
            MyBase.Columns.Add("fsd", GetType(String))
            MyBase.Columns.Add("fdd", GetType(String))
            MyBase.Columns.Add("dpfc", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
            MyBase.Columns.Add("cups", GetType(String))
            MyBase.Columns.Add("unidades", GetType(String))
            MyBase.Columns.Add("magnitud", GetType(String))
            MyBase.Columns.Add("estado", GetType(String))
            MyBase.Columns.Add("motivo", GetType(String))
            MyBase.Columns.Add("documento_pac", GetType(String))
            MyBase.Columns.Add("tipo_equipo", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("tecnologo", GetType(String))
            MyBase.Columns.Add("genero", GetType(String))
            MyBase.Columns.Add("dia", GetType(String))
            MyBase.Columns.Add("mes", GetType(String))
            MyBase.Columns.Add("año", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New procedimientoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(procedimientoRow)
        End Function
    End Class

    Partial Public Class procedimientoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class referenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of referenciaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "referencia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("doc_paciente", GetType(String))
            MyBase.Columns.Add("paciente", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
            MyBase.Columns.Add("tipo_equipo", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("tubo", GetType(String))
            MyBase.Columns.Add("mes", GetType(String))
            MyBase.Columns.Add("año", GetType(String))
            MyBase.Columns.Add("dosis", GetType(Double))
            MyBase.Columns.Add("magnitud", GetType(String))
            MyBase.Columns.Add("unidad", GetType(String))
            MyBase.Columns.Add("tecnica", GetType(String))
            MyBase.Columns.Add("cups", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New referenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(referenciaRow)
        End Function
    End Class

    Partial Public Class referenciaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class ResourcesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResourcesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Resources"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("ID", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("ResourceID", GetType(Integer))
            MyBase.Columns.Add("ResourceName", GetType(String))
            MyBase.Columns.Add("Color", GetType(Integer))
            MyBase.Columns.Add("Picture", GetType(Byte()))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResourcesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResourcesRow)
        End Function
    End Class

    Partial Public Class ResourcesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class sedeDataTable
        Inherits Global.System.Data.TypedTableBase(Of sedeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "sede"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("nit", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sedeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sedeRow)
        End Function
    End Class

    Partial Public Class sedeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class soporteDataTable
        Inherits Global.System.Data.TypedTableBase(Of soporteRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "soporte"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New soporteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(soporteRow)
        End Function
    End Class

    Partial Public Class soporteRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class tecnicaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tecnicaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tecnica"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tecnicaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tecnicaRow)
        End Function
    End Class

    Partial Public Class tecnicaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class tipo_docDataTable
        Inherits Global.System.Data.TypedTableBase(Of tipo_docRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tipo_doc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tipo_docRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tipo_docRow)
        End Function
    End Class

    Partial Public Class tipo_docRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class tipo_equipoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tipo_equipoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tipo_equipo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("nombre", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tipo_equipoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tipo_equipoRow)
        End Function
    End Class

    Partial Public Class tipo_equipoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class tuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of tuboRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tubo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("serial", GetType(String))
            MyBase.Columns.Add("modelo", GetType(String))
            MyBase.Columns.Add("var_a", GetType(Single))
            MyBase.Columns.Add("var_b", GetType(Single))
            MyBase.Columns.Add("var_c", GetType(Single))
            MyBase.Columns.Add("kv", GetType(Single))
            MyBase.Columns.Add("mas", GetType(Single))
            MyBase.Columns.Add("ma", GetType(Single))
            MyBase.Columns.Add("bsf", GetType(Single))
            MyBase.Columns.Add("dpfc", GetType(Single))
            MyBase.Columns.Add("marca", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("fdd", GetType(Single))
            MyBase.Columns.Add("sid", GetType(Single))
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("vara1", GetType(Single))
            MyBase.Columns.Add("vara2", GetType(Single))
            MyBase.Columns.Add("vara3", GetType(Single))
            MyBase.Columns.Add("vara4", GetType(Single))
            MyBase.Columns.Add("vara5", GetType(Single))
            MyBase.Columns.Add("vara6", GetType(Single))
            MyBase.Columns.Add("varb1", GetType(Single))
            MyBase.Columns.Add("varb2", GetType(Single))
            MyBase.Columns.Add("varb3", GetType(Single))
            MyBase.Columns.Add("varb4", GetType(Single))
            MyBase.Columns.Add("varb5", GetType(Single))
            MyBase.Columns.Add("varb6", GetType(Single))
            MyBase.Columns.Add("varc1", GetType(Single))
            MyBase.Columns.Add("varc2", GetType(Single))
            MyBase.Columns.Add("varc3", GetType(Single))
            MyBase.Columns.Add("varc4", GetType(Single))
            MyBase.Columns.Add("varc5", GetType(Single))
            MyBase.Columns.Add("varc6", GetType(Single))
            MyBase.Columns.Add("vard1", GetType(Single))
            MyBase.Columns.Add("vard2", GetType(Single))
            MyBase.Columns.Add("vard3", GetType(Single))
            MyBase.Columns.Add("vard4", GetType(Single))
            MyBase.Columns.Add("vard5", GetType(Single))
            MyBase.Columns.Add("vard6", GetType(Single))
            MyBase.Columns.Add("vare1", GetType(Single))
            MyBase.Columns.Add("vare2", GetType(Single))
            MyBase.Columns.Add("vare3", GetType(Single))
            MyBase.Columns.Add("vare4", GetType(Single))
            MyBase.Columns.Add("vare5", GetType(Single))
            MyBase.Columns.Add("vare6", GetType(Single))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tuboRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tuboRow)
        End Function
    End Class

    Partial Public Class tuboRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class turnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of turnoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "turno"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("Id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("fecha", GetType(String))
            MyBase.Columns.Add("hora_inicio", GetType(String))
            MyBase.Columns.Add("hora_fin", GetType(String))
            MyBase.Columns.Add("tecnico", GetType(String))
            MyBase.Columns.Add("equipo", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New turnoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(turnoRow)
        End Function
    End Class

    Partial Public Class turnoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class usuarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of usuarioRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "usuario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("id", GetType(Integer)).AutoIncrement = True
            MyBase.Columns.Add("usuario", GetType(String))
            MyBase.Columns.Add("password", GetType(String))
            MyBase.Columns.Add("rol", GetType(String))
            MyBase.Columns.Add("empresa", GetType(String))
            MyBase.Columns.Add("sede", GetType(String))
            MyBase.Columns.Add("nombre", GetType(String))
            MyBase.Columns.Add("apellido", GetType(String))
            MyBase.Columns.Add("telefono", GetType(String))
            MyBase.Columns.Add("correo", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usuarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usuarioRow)
        End Function
    End Class

    Partial Public Class usuarioRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
