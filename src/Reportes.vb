''' <summary>
''' A report window that loads six tables into GarrariaDataSet, shows one of six grids at a time,
''' and exports, previews or refreshes the grid that is showing. Label1.Text is the state the
''' handlers share. The selection buttons write a report title into it and make only the matching
''' grid visible. The export, preview and refresh handlers then switch on that same title string to
''' choose their grid. If the label holds none of the six titles, export and preview show a warning
''' instead. Coordinator roles get grids that are pre-filtered on load to their company or site.
''' </summary>
Public Class Reportes

    ''' <summary>
    ''' Holds the single window handed out by Instance. It is Nothing until the first call.
    ''' </summary>
    Private Shared frmInstance As Reportes = Nothing
    Public Shared Function Instance() As Reportes
        ' A new form is built the first time, and again after the previous one was disposed. A
        ' form shown modelessly is disposed when it closes, so closing the window makes the next
        ' call create a fresh instance that reloads its data.
        If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
            frmInstance = New Reportes
        End If
        ' The existing or new instance is brought forward and returned, but it is not shown here.
        ' Displaying it is left to the caller.
        frmInstance.BringToFront()
        Return frmInstance
    End Function

    Private Sub Reportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These Fill calls run once per form instance, when it loads. They are the only place the
        ' six tables get rows, so every grid, export and refresh works from this snapshot.
        Me.ReferenciaTableAdapter.Fill(Me.GarrariaDataSet.referencia)
        Me.ProcedimientoTableAdapter.Fill(Me.GarrariaDataSet.procedimiento)
        Me.PacienteTableAdapter.Fill(Me.GarrariaDataSet.paciente)
        Me.TurnoTableAdapter.Fill(Me.GarrariaDataSet.turno)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
        Me.UsuarioTableAdapter.Fill(Me.GarrariaDataSet.usuario)

        ' The role is read from the main window's status-bar caption text. Only these two exact
        ' captions get filtered grids; any other role sees every row loaded above.
        If Principal.BarRol.Caption = "SUPER COORDINADOR" Or Principal.BarRol.Caption = "COORDINADOR" Then

            ' Apostrophes in the caption are doubled so they stay inside the quoted filter value.
            ' For example, a caption A'B becomes [EMPRESA] = 'A''B'. Without this, the quote would
            ' end the literal early and break the filter expression.
            GridView1.ActiveFilterString = "[EMPRESA] = '" & Replace(Principal.BarEmpresa.Caption, "'", "''") & "'"
            GridView2.ActiveFilterString = "[EMPRESA] = '" & Replace(Principal.BarEmpresa.Caption, "'", "''") & "'"
            ' Unlike the other five grids, GridView3 is filtered by site, using the sede column
            ' and the BarSede caption, rather than by company.
            GridView3.ActiveFilterString = "[sede] = '" & Replace(Principal.BarSede.Caption, "'", "''") & "'"
            GridView4.ActiveFilterString = "[EMPRESA] = '" & Replace(Principal.BarEmpresa.Caption, "'", "''") & "'"
            GridView5.ActiveFilterString = "[EMPRESA] = '" & Replace(Principal.BarEmpresa.Caption, "'", "''") & "'"
            GridView6.ActiveFilterString = "[EMPRESA] = '" & Replace(Principal.BarEmpresa.Caption, "'", "''") & "'"

        End If

    End Sub

    ''' <summary>
    ''' Picks the grid by the current title and writes it to a fixed-name xlsx file. Process.Start
    ''' then opens that file with whatever program the system associates with the extension.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Select Case Label1.Text
            Case "REPORTE GLOBAL"
                Dim path As String
                ' The file sits in the application's startup folder under a fixed name. Each
                ' export of the same report replaces the previous file.
                path = Application.StartupPath & "\informe_global.xlsx"
                GridControl1.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE EQUIPOS Y TECNICAS"
                Dim path As String
                path = Application.StartupPath & "\informe_equipos_tecnicas.xlsx"
                GridControl2.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE COMPARATIVO DE TECNOLOGO"
                Dim path As String
                path = Application.StartupPath & "\informe_comparativo_tecnologo.xlsx"
                GridControl3.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE EQUIPOS"
                Dim path As String
                path = Application.StartupPath & "\informe_equipos.xlsx"
                GridControl4.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE DOSIS POR PACIENTE"
                Dim path As String
                path = Application.StartupPath & "\informe_dosis_paciente.xlsx"
                GridControl5.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE NIVELES DE REFERENCIA"
                Dim path As String
                path = Application.StartupPath & "\informe_niveles_referencia.xlsx"
                GridControl6.ExportToXlsx(path)
                System.Diagnostics.Process.Start(path)
            ' The label holds no known title, which means no report has been chosen yet, so
            ' nothing is exported.
            Case Else
                MsgBox("Debe seleccionar primero un reporte", MsgBoxStyle.Exclamation, "Advertencia")
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors the xlsx handler case for case, with pdf files under the same base names. A title
    ''' change must be made in both handlers.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Select Case Label1.Text
            Case "REPORTE GLOBAL"
                Dim path As String
                path = Application.StartupPath & "\informe_global.pdf"
                GridControl1.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE EQUIPOS Y TECNICAS"
                Dim path As String
                path = Application.StartupPath & "\informe_equipos_tecnicas.pdf"
                GridControl2.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE COMPARATIVO DE TECNOLOGO"
                Dim path As String
                path = Application.StartupPath & "\informe_comparativo_tecnologo.pdf"
                GridControl3.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE EQUIPOS"
                Dim path As String
                path = Application.StartupPath & "\informe_equipos.pdf"
                GridControl4.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE DOSIS POR PACIENTE"
                Dim path As String
                path = Application.StartupPath & "\informe_dosis_paciente.pdf"
                GridControl5.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case "REPORTE DE NIVELES DE REFERENCIA"
                Dim path As String
                path = Application.StartupPath & "\informe_niveles_referencia.pdf"
                GridControl6.ExportToPdf(path)
                System.Diagnostics.Process.Start(path)
            Case Else
                MsgBox("Debe seleccionar primero un reporte", MsgBoxStyle.Exclamation, "Advertencia")
        End Select
    End Sub

    ''' <summary>
    ''' Opens the DevExpress ribbon print preview for the grid that matches the current title,
    ''' without writing any file.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Select Case Label1.Text
            Case "REPORTE GLOBAL"
                GridControl1.ShowRibbonPrintPreview()
            Case "REPORTE DE EQUIPOS Y TECNICAS"
                GridControl2.ShowRibbonPrintPreview()
            Case "REPORTE COMPARATIVO DE TECNOLOGO"
                GridControl3.ShowRibbonPrintPreview()
            Case "REPORTE DE EQUIPOS"
                GridControl4.ShowRibbonPrintPreview()
            Case "REPORTE DE DOSIS POR PACIENTE"
                GridControl5.ShowRibbonPrintPreview()
            Case "REPORTE DE NIVELES DE REFERENCIA"
                GridControl6.ShowRibbonPrintPreview()
            Case Else
                MsgBox("Debe seleccionar primero un reporte", MsgBoxStyle.Exclamation, "Advertencia")
        End Select
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        ' Goes through the Visual Basic default instance of Informes, not through a factory like
        ' Instance in this class.
        Informes.Show()
    End Sub

    ''' <summary>
    ''' Each selection handler follows the same pattern: set the title, then show exactly one grid.
    ''' The title text must match the Case labels in the export, preview and refresh handlers
    ''' character for character. Otherwise those handlers fall through to Case Else even though a
    ''' grid is visible.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Label1.Text = "REPORTE GLOBAL"
        GridControl1.Visible = True
        GridControl2.Visible = False
        GridControl3.Visible = False
        GridControl4.Visible = False
        GridControl5.Visible = False
        GridControl6.Visible = False
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Label1.Text = "REPORTE DE EQUIPOS Y TECNICAS"
        GridControl1.Visible = False
        GridControl2.Visible = True
        GridControl3.Visible = False
        GridControl4.Visible = False
        GridControl5.Visible = False
        GridControl6.Visible = False
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Label1.Text = "REPORTE COMPARATIVO DE TECNOLOGO"
        GridControl1.Visible = False
        GridControl2.Visible = False
        GridControl3.Visible = True
        GridControl4.Visible = False
        GridControl5.Visible = False
        GridControl6.Visible = False
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Label1.Text = "REPORTE DE EQUIPOS"
        GridControl1.Visible = False
        GridControl2.Visible = False
        GridControl3.Visible = False
        GridControl4.Visible = True
        GridControl5.Visible = False
        GridControl6.Visible = False
    End Sub

    ''' <summary>
    ''' Button numbers do not follow report order: BarButtonItem10 selects the fifth report and
    ''' BarButtonItem11 the sixth.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Label1.Text = "REPORTE DE DOSIS POR PACIENTE"
        GridControl1.Visible = False
        GridControl2.Visible = False
        GridControl3.Visible = False
        GridControl4.Visible = False
        GridControl5.Visible = True
        GridControl6.Visible = False
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Label1.Text = "REPORTE DE NIVELES DE REFERENCIA"
        GridControl1.Visible = False
        GridControl2.Visible = False
        GridControl3.Visible = False
        GridControl4.Visible = False
        GridControl5.Visible = False
        GridControl6.Visible = True
    End Sub


    ''' <summary>
    ''' Closing disposes this window, so the Instance check sees IsDisposed and builds a new form
    ''' next time.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Me.Close()
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        ' RefreshData re-reads the rows already in GarrariaDataSet and does not query the database.
        ' Fresh rows come only from the Fill calls in Load.
        Select Case Label1.Text
            Case "REPORTE GLOBAL"
                GridView1.RefreshData()
            Case "REPORTE DE EQUIPOS Y TECNICAS"
                GridView2.RefreshData()
            Case "REPORTE COMPARATIVO DE TECNOLOGO"
                GridView3.RefreshData()
            Case "REPORTE DE EQUIPOS"
                GridView4.RefreshData()
            Case "REPORTE DE DOSIS POR PACIENTE"
                GridView5.RefreshData()
            Case "REPORTE DE NIVELES DE REFERENCIA"
                GridView6.RefreshData()
            ' When no report is selected, refresh does nothing and shows no warning, unlike the
            ' export and preview buttons.
            Case Else

        End Select
    End Sub

End Class
