Option Strict Off
Option Explicit On

Namespace garrariaDataSetTableAdapters

    ' The forms' designers create a manager and set these properties; nothing calls UpdateAll.
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' An auto-property with no checks; left unset, it holds 0, which is InsertUpdateDelete.
        ''' Outside this class the enum is written TableAdapterManager.UpdateOrderOption.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption

        ''' <summary>
        ''' Defaults to False until a designer sets it.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean

        ''' <summary>
        ''' Each adapter property below is an auto-property that stays Nothing until assigned; the
        ''' manager creates none of them itself.
        ''' </summary>
        Public Property activacionesTableAdapter As activacionesTableAdapter

        Public Property actualizacionTableAdapter As actualizacionTableAdapter

        Public Property AppointmentsTableAdapter As AppointmentsTableAdapter

        Public Property ciudadTableAdapter As ciudadTableAdapter

        Public Property cmayorTableAdapter As cmayorTableAdapter

        Public Property cmenorTableAdapter As cmenorTableAdapter

        Public Property codigos_cupsTableAdapter As codigos_cupsTableAdapter

        Public Property correoTableAdapter As correoTableAdapter

        Public Property cups_equiposTableAdapter As cups_equiposTableAdapter

        Public Property documentoTableAdapter As documentoTableAdapter

        Public Property empresaTableAdapter As empresaTableAdapter

        Public Property equipoTableAdapter As equipoTableAdapter

        Public Property gTableAdapter As gTableAdapter

        Public Property licenciaTableAdapter As licenciaTableAdapter

        Public Property marcaTableAdapter As marcaTableAdapter

        Public Property notificacionTableAdapter As notificacionTableAdapter

        Public Property pacienteTableAdapter As pacienteTableAdapter

        Public Property procedimientoTableAdapter As procedimientoTableAdapter

        Public Property referenciaTableAdapter As referenciaTableAdapter

        Public Property ResourcesTableAdapter As ResourcesTableAdapter

        Public Property sedeTableAdapter As sedeTableAdapter

        Public Property soporteTableAdapter As soporteTableAdapter

        Public Property tecnicaTableAdapter As tecnicaTableAdapter

        Public Property tipo_docTableAdapter As tipo_docTableAdapter

        Public Property tipo_equipoTableAdapter As tipo_equipoTableAdapter

        Public Property tuboTableAdapter As tuboTableAdapter

        Public Property turnoTableAdapter As turnoTableAdapter

        Public Property usuarioTableAdapter As usuarioTableAdapter

        ''' <summary>
        ''' The members are numbered 0 and 1 explicitly, so a value stored as an integer keeps its
        ''' meaning if the members are reordered in source.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class

End Namespace
