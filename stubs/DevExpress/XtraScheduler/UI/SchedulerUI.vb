' Stand-in for DevExpress XtraScheduler.UI (not available here): the scheduler's ribbon pages, groups
' and bar items, with Spanish captions, and the bar controller that links them to a SchedulerControl.
' The view switches change the control's active view; the other commands have no counterpart in
' the stand-in and stay disabled.
Namespace Global.DevExpress.XtraScheduler.UI

    Public Class SchedulerBarController
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize
        Private _control As SchedulerControl
        ''' <summary>
        ''' Month and agenda switches have no entry. UpdateItems therefore disables them and their
        ''' clicks do nothing, whereas in DevExpress they switch to the month and agenda views.
        ''' </summary>
        Private Shared ReadOnly Switches As New Dictionary(Of Type, SchedulerViewType) From {
            {GetType(SwitchToDayViewItem), SchedulerViewType.Day}, {GetType(SwitchToWorkWeekViewItem), SchedulerViewType.WorkWeek},
            {GetType(SwitchToWeekViewItem), SchedulerViewType.Week}, {GetType(SwitchToFullWeekViewItem), SchedulerViewType.FullWeek},
            {GetType(SwitchToTimelineViewItem), SchedulerViewType.Timeline}, {GetType(SwitchToGanttViewItem), SchedulerViewType.Gantt}}
        Public ReadOnly Property BarItems As New List(Of XtraBars.BarItem)

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Control As SchedulerControl
            Get
                Return _control
            End Get
            Set(value As SchedulerControl)
                _control = value
                value.Controllers.Add(Me)
                For Each i In BarItems
                    AddHandler i.ItemClick, AddressOf ItemClick
                Next
                UpdateItems()
            End Set
        End Property

        Private Sub ItemClick(sender As Object, e As XtraBars.ItemClickEventArgs)
            If Switches.ContainsKey(sender.GetType()) Then _control.ActiveViewType = Switches(sender.GetType())
        End Sub

        Friend Sub UpdateItems()
            For Each i In BarItems
                Dim t As SchedulerViewType, switch = Switches.TryGetValue(i.GetType(), t)
                i.Enabled = switch AndAlso _control.Views.Item(t).Enabled
                If switch Then CType(i, XtraBars.BarCheckItem).Checked = _control.ActiveViewType = t
            Next
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' No duration choices are filled in and the added properties are only stored, unlike
    ''' DevExpress, whose duration editor lists preset durations.
    ''' </summary>
    Public Class RepositoryItemDuration
        Inherits XtraEditors.Repository.RepositoryItemComboBox
        Public Property DisabledStateText As String
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowEmptyItem As Boolean
        Public Property ValidateOnEnterKey As Boolean
    End Class

    ' Pages, category and groups.
    Public Class FileRibbonPage
        Inherits XtraBars.Ribbon.RibbonPage
        ''' <summary>
        ''' Captions here are fixed Spanish strings; DevExpress takes page, group and item captions
        ''' from its localizer, which gives English by default.
        ''' </summary>
        Public Sub New()
            Text = "Archivo"
        End Sub
    End Class

    Public Class ViewRibbonPage
        Inherits XtraBars.Ribbon.RibbonPage
        Public Sub New()
            Text = "Vista"
        End Sub
    End Class

    Public Class AppointmentRibbonPage
        Inherits XtraBars.Ribbon.RibbonPage
        Public Sub New()
            Text = "Cita"
        End Sub
    End Class

    Public Class CalendarToolsRibbonPageCategory
        Inherits XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As SchedulerControl
        Public Sub New()
            Text = "Herramientas de calendario"
        End Sub
    End Class

    Public Class CommonRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Común"
        End Sub
    End Class

    Public Class PrintRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Imprimir"
        End Sub
    End Class

    Public Class ActiveViewRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Vista activa"
        End Sub
    End Class

    Public Class TimeScaleRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Escala de tiempo"
        End Sub
    End Class

    Public Class LayoutRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Diseño"
        End Sub
    End Class

    Public Class ActionsRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Acciones"
        End Sub
    End Class

    Public Class OptionsRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            Text = "Opciones"
        End Sub
    End Class

    ' View switches.
    Public Class SwitchToDayViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Día"
        End Sub
    End Class

    Public Class SwitchToWorkWeekViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Semana laboral"
        End Sub
    End Class

    Public Class SwitchToWeekViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Semana"
        End Sub
    End Class

    Public Class SwitchToFullWeekViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Semana completa"
        End Sub
    End Class

    Public Class SwitchToTimelineViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Línea de tiempo"
        End Sub
    End Class

    Public Class SwitchToGanttViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Gantt"
        End Sub
    End Class

    Public Class SwitchToMonthViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Mes"
        End Sub
    End Class

    Public Class SwitchToAgendaViewItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Agenda"
        End Sub
    End Class

    ' Commands.
    Public Class OpenScheduleItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Abrir"
        End Sub
    End Class

    Public Class SaveScheduleItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Guardar"
        End Sub
    End Class

    Public Class PrintPreviewItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Vista previa"
        End Sub
    End Class

    Public Class PrintItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Imprimir"
        End Sub
    End Class

    Public Class PrintPageSetupItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Configurar página"
        End Sub
    End Class

    Public Class SwitchTimeScalesItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Escalas de tiempo"
        End Sub
    End Class

    Public Class ChangeScaleWidthItem
        Inherits XtraBars.BarEditItem
        Public Property UseCommandCaption As Boolean
        Public Sub New()
            Caption = "Ancho de escala"
        End Sub
    End Class

    Public Class SwitchTimeScalesCaptionItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Títulos de escala"
        End Sub
    End Class

    Public Class SwitchCompressWeekendItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Comprimir fin de semana"
        End Sub
    End Class

    Public Class SwitchShowWorkTimeOnlyItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Solo horario laboral"
        End Sub
    End Class

    Public Class SwitchCellsAutoHeightItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Alto automático"
        End Sub
    End Class

    Public Class ChangeSnapToCellsUIItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Ajustar a celdas"
        End Sub
    End Class

    Public Class EditAppointmentQueryItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Abrir"
        End Sub
    End Class

    Public Class EditOccurrenceUICommandItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Abrir repetición"
        End Sub
    End Class

    Public Class EditSeriesUICommandItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Abrir serie"
        End Sub
    End Class

    Public Class DeleteAppointmentsItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Eliminar"
        End Sub
    End Class

    Public Class DeleteOccurrenceItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Eliminar repetición"
        End Sub
    End Class

    Public Class DeleteSeriesItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Eliminar serie"
        End Sub
    End Class

    Public Class SplitAppointmentItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Dividir"
        End Sub
    End Class

    Public Class ChangeAppointmentStatusItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Estado"
        End Sub
    End Class

    Public Class ChangeAppointmentLabelItem
        Inherits XtraBars.BarButtonItem
        Public Sub New()
            Caption = "Etiqueta"
        End Sub
    End Class

    Public Class ToggleRecurrenceItem
        Inherits XtraBars.BarCheckItem
        Public Sub New()
            Caption = "Periodicidad"
        End Sub
    End Class

    Public Class ChangeAppointmentReminderItem
        Inherits XtraBars.BarEditItem
        Public Sub New()
            Caption = "Recordatorio"
        End Sub
    End Class

End Namespace
