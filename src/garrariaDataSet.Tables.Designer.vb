Option Strict Off
Option Explicit On

' garrariaDataSet: the table fields, the constructor that adds the 28 tables and the
' typed table properties the forms and adapters use.
Partial Public Class garrariaDataSet
    Inherits Global.System.Data.DataSet
    Private tableactivaciones As activacionesDataTable
    Private tableactualizacion As actualizacionDataTable
    Private tableAppointments As AppointmentsDataTable
    Private tableciudad As ciudadDataTable
    Private tablecmayor As cmayorDataTable
    Private tablecmenor As cmenorDataTable
    Private tablecodigos_cups As codigos_cupsDataTable
    Private tablecorreo As correoDataTable
    Private tablecups_equipos As cups_equiposDataTable
    Private tabledocumento As documentoDataTable
    Private tableempresa As empresaDataTable
    Private tableequipo As equipoDataTable
    Private tableg As gDataTable
    Private tablelicencia As licenciaDataTable
    Private tablemarca As marcaDataTable
    Private tablenotificacion As notificacionDataTable
    Private tablepaciente As pacienteDataTable
    Private tableprocedimiento As procedimientoDataTable
    Private tablereferencia As referenciaDataTable
    Private tableResources As ResourcesDataTable
    Private tablesede As sedeDataTable
    Private tablesoporte As soporteDataTable
    Private tabletecnica As tecnicaDataTable
    Private tabletipo_doc As tipo_docDataTable
    Private tabletipo_equipo As tipo_equipoDataTable
    Private tabletubo As tuboDataTable
    Private tableturno As turnoDataTable
    Private tableusuario As usuarioDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property activaciones() As activacionesDataTable
        Get
            Return Me.tableactivaciones
        End Get
    End Property

    Public ReadOnly Property actualizacion() As actualizacionDataTable
        Get
            Return Me.tableactualizacion
        End Get
    End Property

    Public ReadOnly Property Appointments() As AppointmentsDataTable
        Get
            Return Me.tableAppointments
        End Get
    End Property

    Public ReadOnly Property ciudad() As ciudadDataTable
        Get
            Return Me.tableciudad
        End Get
    End Property

    Public ReadOnly Property cmayor() As cmayorDataTable
        Get
            Return Me.tablecmayor
        End Get
    End Property

    Public ReadOnly Property cmenor() As cmenorDataTable
        Get
            Return Me.tablecmenor
        End Get
    End Property

    Public ReadOnly Property codigos_cups() As codigos_cupsDataTable
        Get
            Return Me.tablecodigos_cups
        End Get
    End Property

    Public ReadOnly Property correo() As correoDataTable
        Get
            Return Me.tablecorreo
        End Get
    End Property

    Public ReadOnly Property cups_equipos() As cups_equiposDataTable
        Get
            Return Me.tablecups_equipos
        End Get
    End Property

    Public ReadOnly Property documento() As documentoDataTable
        Get
            Return Me.tabledocumento
        End Get
    End Property

    Public ReadOnly Property empresa() As empresaDataTable
        Get
            Return Me.tableempresa
        End Get
    End Property

    Public ReadOnly Property equipo() As equipoDataTable
        Get
            Return Me.tableequipo
        End Get
    End Property

    Public ReadOnly Property g() As gDataTable
        Get
            Return Me.tableg
        End Get
    End Property

    Public ReadOnly Property licencia() As licenciaDataTable
        Get
            Return Me.tablelicencia
        End Get
    End Property

    Public ReadOnly Property marca() As marcaDataTable
        Get
            Return Me.tablemarca
        End Get
    End Property

    Public ReadOnly Property notificacion() As notificacionDataTable
        Get
            Return Me.tablenotificacion
        End Get
    End Property

    Public ReadOnly Property paciente() As pacienteDataTable
        Get
            Return Me.tablepaciente
        End Get
    End Property

    Public ReadOnly Property procedimiento() As procedimientoDataTable
        Get
            Return Me.tableprocedimiento
        End Get
    End Property

    Public ReadOnly Property referencia() As referenciaDataTable
        Get
            Return Me.tablereferencia
        End Get
    End Property

    Public ReadOnly Property Resources() As ResourcesDataTable
        Get
            Return Me.tableResources
        End Get
    End Property

    Public ReadOnly Property sede() As sedeDataTable
        Get
            Return Me.tablesede
        End Get
    End Property

    Public ReadOnly Property soporte() As soporteDataTable
        Get
            Return Me.tablesoporte
        End Get
    End Property

    Public ReadOnly Property tecnica() As tecnicaDataTable
        Get
            Return Me.tabletecnica
        End Get
    End Property

    Public ReadOnly Property tipo_doc() As tipo_docDataTable
        Get
            Return Me.tabletipo_doc
        End Get
    End Property

    Public ReadOnly Property tipo_equipo() As tipo_equipoDataTable
        Get
            Return Me.tabletipo_equipo
        End Get
    End Property

    Public ReadOnly Property tubo() As tuboDataTable
        Get
            Return Me.tabletubo
        End Get
    End Property

    Public ReadOnly Property turno() As turnoDataTable
        Get
            Return Me.tableturno
        End Get
    End Property

    Public ReadOnly Property usuario() As usuarioDataTable
        Get
            Return Me.tableusuario
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "garrariaDataSet"
        Me.tableactivaciones = New activacionesDataTable()
        MyBase.Tables.Add(Me.tableactivaciones)
        Me.tableactualizacion = New actualizacionDataTable()
        MyBase.Tables.Add(Me.tableactualizacion)
        Me.tableAppointments = New AppointmentsDataTable()
        MyBase.Tables.Add(Me.tableAppointments)
        Me.tableciudad = New ciudadDataTable()
        MyBase.Tables.Add(Me.tableciudad)
        Me.tablecmayor = New cmayorDataTable()
        MyBase.Tables.Add(Me.tablecmayor)
        Me.tablecmenor = New cmenorDataTable()
        MyBase.Tables.Add(Me.tablecmenor)
        Me.tablecodigos_cups = New codigos_cupsDataTable()
        MyBase.Tables.Add(Me.tablecodigos_cups)
        Me.tablecorreo = New correoDataTable()
        MyBase.Tables.Add(Me.tablecorreo)
        Me.tablecups_equipos = New cups_equiposDataTable()
        MyBase.Tables.Add(Me.tablecups_equipos)
        Me.tabledocumento = New documentoDataTable()
        MyBase.Tables.Add(Me.tabledocumento)
        Me.tableempresa = New empresaDataTable()
        MyBase.Tables.Add(Me.tableempresa)
        Me.tableequipo = New equipoDataTable()
        MyBase.Tables.Add(Me.tableequipo)
        Me.tableg = New gDataTable()
        MyBase.Tables.Add(Me.tableg)
        Me.tablelicencia = New licenciaDataTable()
        MyBase.Tables.Add(Me.tablelicencia)
        Me.tablemarca = New marcaDataTable()
        MyBase.Tables.Add(Me.tablemarca)
        Me.tablenotificacion = New notificacionDataTable()
        MyBase.Tables.Add(Me.tablenotificacion)
        Me.tablepaciente = New pacienteDataTable()
        MyBase.Tables.Add(Me.tablepaciente)
        Me.tableprocedimiento = New procedimientoDataTable()
        MyBase.Tables.Add(Me.tableprocedimiento)
        Me.tablereferencia = New referenciaDataTable()
        MyBase.Tables.Add(Me.tablereferencia)
        Me.tableResources = New ResourcesDataTable()
        MyBase.Tables.Add(Me.tableResources)
        Me.tablesede = New sedeDataTable()
        MyBase.Tables.Add(Me.tablesede)
        Me.tablesoporte = New soporteDataTable()
        MyBase.Tables.Add(Me.tablesoporte)
        Me.tabletecnica = New tecnicaDataTable()
        MyBase.Tables.Add(Me.tabletecnica)
        Me.tabletipo_doc = New tipo_docDataTable()
        MyBase.Tables.Add(Me.tabletipo_doc)
        Me.tabletipo_equipo = New tipo_equipoDataTable()
        MyBase.Tables.Add(Me.tabletipo_equipo)
        Me.tabletubo = New tuboDataTable()
        MyBase.Tables.Add(Me.tabletubo)
        Me.tableturno = New turnoDataTable()
        MyBase.Tables.Add(Me.tableturno)
        Me.tableusuario = New usuarioDataTable()
        MyBase.Tables.Add(Me.tableusuario)
    End Sub

End Class
