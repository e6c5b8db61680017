<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Reportes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reportes))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.UsuarioTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.usuarioTableAdapter()
        Me.EquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EquipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        Me.TurnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TurnoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter()
        Me.PacienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PacienteTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.pacienteTableAdapter()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ProcedimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldocumento_pac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpaciente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgenero1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltecnologo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colhora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltecnica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcups = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_equipo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colequipo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltubo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsede3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmagnitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldosis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colctdivol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcompresion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProcedimientoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.ReferenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldoc_paciente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpaciente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsede = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_equipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colequipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltubo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaño = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldosis1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmagnitud1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltecnica1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcups1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReferenciaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.referenciaTableAdapter()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 13
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1264, 143)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Reporte global"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Reporte de equipos y técnicas"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Reporte comparativo de tecnólogo"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Reporte de equipos"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Salir"
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Exportar a Excel"
        Me.BarButtonItem6.Id = 6
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Exportar a PDF"
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Vista Previa"
        Me.BarButtonItem8.Id = 8
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Asistente de Informes"
        Me.BarButtonItem9.Id = 9
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Reporte de dosis por paciente"
        Me.BarButtonItem10.Id = 10
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Reporte de niveles de referencia"
        Me.BarButtonItem11.Id = 11
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reportes"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Reportes"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Ver"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Salir"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1264, 39)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "SELECCIONE EL TIPO DE REPORTE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GarrariaDataSet
        '
        Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuarioTableAdapter
        '
        Me.UsuarioTableAdapter.ClearBeforeFill = True
        '
        'EquipoBindingSource
        '
        Me.EquipoBindingSource.DataMember = "equipo"
        Me.EquipoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'EquipoTableAdapter
        '
        Me.EquipoTableAdapter.ClearBeforeFill = True
        '
        'TurnoBindingSource
        '
        Me.TurnoBindingSource.DataMember = "turno"
        Me.TurnoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'TurnoTableAdapter
        '
        Me.TurnoTableAdapter.ClearBeforeFill = True
        '
        'PacienteBindingSource
        '
        Me.PacienteBindingSource.DataMember = "paciente"
        Me.PacienteBindingSource.DataSource = Me.GarrariaDataSet
        '
        'PacienteTableAdapter
        '
        Me.PacienteTableAdapter.ClearBeforeFill = True
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.ProcedimientoBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 182)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.MenuManager = Me.RibbonControl1
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl5.TabIndex = 12
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridControl5.Visible = False
        '
        'ProcedimientoBindingSource
        '
        Me.ProcedimientoBindingSource.DataMember = "procedimiento"
        Me.ProcedimientoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldocumento_pac, Me.colpaciente, Me.coledad, Me.colgenero1, Me.coltecnologo, Me.colfecha1, Me.colhora, Me.coltecnica, Me.colcups, Me.coltipo_equipo1, Me.colequipo1, Me.coltubo, Me.colsede3, Me.colmagnitud, Me.coldosis, Me.colunidades, Me.colkv, Me.colmas, Me.colctdivol, Me.colcompresion, Me.colempresa2})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.GroupCount = 2
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsFind.AlwaysVisible = True
        Me.GridView5.OptionsPrint.RtfPageHeader = resources.GetString("GridView5.OptionsPrint.RtfPageHeader")
        Me.GridView5.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coldocumento_pac, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpaciente, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'coldocumento_pac
        '
        Me.coldocumento_pac.Caption = "DOCUMENTO"
        Me.coldocumento_pac.FieldName = "documento_pac"
        Me.coldocumento_pac.Name = "coldocumento_pac"
        Me.coldocumento_pac.OptionsColumn.AllowEdit = False
        Me.coldocumento_pac.Visible = True
        Me.coldocumento_pac.VisibleIndex = 0
        '
        'colpaciente
        '
        Me.colpaciente.Caption = "PACIENTE"
        Me.colpaciente.FieldName = "paciente"
        Me.colpaciente.Name = "colpaciente"
        Me.colpaciente.OptionsColumn.AllowEdit = False
        Me.colpaciente.Visible = True
        Me.colpaciente.VisibleIndex = 0
        '
        'coledad
        '
        Me.coledad.Caption = "EDAD"
        Me.coledad.FieldName = "edad"
        Me.coledad.Name = "coledad"
        Me.coledad.OptionsColumn.AllowEdit = False
        Me.coledad.Visible = True
        Me.coledad.VisibleIndex = 0
        Me.coledad.Width = 82
        '
        'colgenero1
        '
        Me.colgenero1.Caption = "GENERO"
        Me.colgenero1.FieldName = "genero"
        Me.colgenero1.Name = "colgenero1"
        Me.colgenero1.OptionsColumn.AllowEdit = False
        Me.colgenero1.Visible = True
        Me.colgenero1.VisibleIndex = 1
        '
        'coltecnologo
        '
        Me.coltecnologo.Caption = "TECNOLOGO"
        Me.coltecnologo.FieldName = "tecnologo"
        Me.coltecnologo.Name = "coltecnologo"
        Me.coltecnologo.OptionsColumn.AllowEdit = False
        Me.coltecnologo.Visible = True
        Me.coltecnologo.VisibleIndex = 2
        '
        'colfecha1
        '
        Me.colfecha1.Caption = "FECHA"
        Me.colfecha1.FieldName = "fecha"
        Me.colfecha1.Name = "colfecha1"
        Me.colfecha1.OptionsColumn.AllowEdit = False
        Me.colfecha1.Visible = True
        Me.colfecha1.VisibleIndex = 3
        '
        'colhora
        '
        Me.colhora.Caption = "HORA"
        Me.colhora.FieldName = "hora"
        Me.colhora.Name = "colhora"
        Me.colhora.OptionsColumn.AllowEdit = False
        Me.colhora.Visible = True
        Me.colhora.VisibleIndex = 4
        '
        'coltecnica
        '
        Me.coltecnica.Caption = "TECNICA"
        Me.coltecnica.FieldName = "tecnica"
        Me.coltecnica.Name = "coltecnica"
        Me.coltecnica.OptionsColumn.AllowEdit = False
        Me.coltecnica.Visible = True
        Me.coltecnica.VisibleIndex = 5
        '
        'colcups
        '
        Me.colcups.Caption = "CUPS"
        Me.colcups.FieldName = "cups"
        Me.colcups.Name = "colcups"
        Me.colcups.OptionsColumn.AllowEdit = False
        Me.colcups.Visible = True
        Me.colcups.VisibleIndex = 6
        '
        'coltipo_equipo1
        '
        Me.coltipo_equipo1.Caption = "TIPO DE EQUIPO"
        Me.coltipo_equipo1.FieldName = "tipo_equipo"
        Me.coltipo_equipo1.Name = "coltipo_equipo1"
        Me.coltipo_equipo1.OptionsColumn.AllowEdit = False
        Me.coltipo_equipo1.Visible = True
        Me.coltipo_equipo1.VisibleIndex = 7
        '
        'colequipo1
        '
        Me.colequipo1.Caption = "EQUIPO"
        Me.colequipo1.FieldName = "equipo"
        Me.colequipo1.Name = "colequipo1"
        Me.colequipo1.OptionsColumn.AllowEdit = False
        Me.colequipo1.Visible = True
        Me.colequipo1.VisibleIndex = 8
        '
        'coltubo
        '
        Me.coltubo.Caption = "SERIAL TUBO"
        Me.coltubo.FieldName = "tubo"
        Me.coltubo.Name = "coltubo"
        Me.coltubo.OptionsColumn.AllowEdit = False
        Me.coltubo.Visible = True
        Me.coltubo.VisibleIndex = 9
        '
        'colsede3
        '
        Me.colsede3.Caption = "SEDE"
        Me.colsede3.FieldName = "sede"
        Me.colsede3.Name = "colsede3"
        Me.colsede3.OptionsColumn.AllowEdit = False
        Me.colsede3.Visible = True
        Me.colsede3.VisibleIndex = 10
        '
        'colmagnitud
        '
        Me.colmagnitud.Caption = "MAGNITUD"
        Me.colmagnitud.FieldName = "magnitud"
        Me.colmagnitud.Name = "colmagnitud"
        Me.colmagnitud.OptionsColumn.AllowEdit = False
        Me.colmagnitud.Visible = True
        Me.colmagnitud.VisibleIndex = 11
        '
        'coldosis
        '
        Me.coldosis.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldosis.AppearanceCell.Options.UseFont = True
        Me.coldosis.Caption = "DOSIS"
        Me.coldosis.DisplayFormat.FormatString = "f2"
        Me.coldosis.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coldosis.FieldName = "dosis"
        Me.coldosis.Name = "coldosis"
        Me.coldosis.OptionsColumn.AllowEdit = False
        Me.coldosis.Visible = True
        Me.coldosis.VisibleIndex = 12
        '
        'colunidades
        '
        Me.colunidades.Caption = "UNIDADES"
        Me.colunidades.FieldName = "unidades"
        Me.colunidades.Name = "colunidades"
        Me.colunidades.OptionsColumn.AllowEdit = False
        Me.colunidades.Visible = True
        Me.colunidades.VisibleIndex = 13
        '
        'colkv
        '
        Me.colkv.Caption = "KV"
        Me.colkv.FieldName = "kv"
        Me.colkv.Name = "colkv"
        Me.colkv.OptionsColumn.AllowEdit = False
        Me.colkv.Visible = True
        Me.colkv.VisibleIndex = 14
        '
        'colmas
        '
        Me.colmas.Caption = "MAs"
        Me.colmas.FieldName = "mas"
        Me.colmas.Name = "colmas"
        Me.colmas.OptionsColumn.AllowEdit = False
        Me.colmas.Visible = True
        Me.colmas.VisibleIndex = 15
        '
        'colctdivol
        '
        Me.colctdivol.Caption = "CTDIvol"
        Me.colctdivol.FieldName = "ctdivol"
        Me.colctdivol.Name = "colctdivol"
        Me.colctdivol.OptionsColumn.AllowEdit = False
        Me.colctdivol.Visible = True
        Me.colctdivol.VisibleIndex = 16
        '
        'colcompresion
        '
        Me.colcompresion.Caption = "COMPRESION"
        Me.colcompresion.FieldName = "compresion"
        Me.colcompresion.Name = "colcompresion"
        Me.colcompresion.OptionsColumn.AllowEdit = False
        Me.colcompresion.Visible = True
        Me.colcompresion.VisibleIndex = 17
        '
        'colempresa2
        '
        Me.colempresa2.FieldName = "empresa"
        Me.colempresa2.Name = "colempresa2"
        '
        'ProcedimientoTableAdapter
        '
        Me.ProcedimientoTableAdapter.ClearBeforeFill = True
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ProcedimientoBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 182)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.RibbonControl1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl3.TabIndex = 14
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Visible = False
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupCount = 5
        Me.GridView3.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Average, "dosis", Nothing, "(PROMEDIO = {0:0.##})")})
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsFind.AlwaysVisible = True
        Me.GridView3.OptionsPrint.RtfPageHeader = resources.GetString("GridView3.OptionsPrint.RtfPageHeader")
        Me.GridView3.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn13, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn10, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn12, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn9, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn5, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn15, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "DOCUMENTO"
        Me.GridColumn1.FieldName = "documento_pac"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 145
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "PACIENTE"
        Me.GridColumn2.FieldName = "paciente"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "EDAD"
        Me.GridColumn3.FieldName = "edad"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GENERO"
        Me.GridColumn4.FieldName = "genero"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "TECNOLOGO"
        Me.GridColumn5.FieldName = "tecnologo"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "FECHA"
        Me.GridColumn6.FieldName = "fecha"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "HORA"
        Me.GridColumn7.FieldName = "hora"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "TECNICA"
        Me.GridColumn8.FieldName = "tecnica"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 6
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "CUPS"
        Me.GridColumn9.FieldName = "cups"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "TIPO DE EQUIPO"
        Me.GridColumn10.FieldName = "tipo_equipo"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "EQUIPO"
        Me.GridColumn11.FieldName = "equipo"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "SERIAL TUBO"
        Me.GridColumn12.FieldName = "tubo"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 10
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "SEDE"
        Me.GridColumn13.FieldName = "sede"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "MAGNITUD"
        Me.GridColumn14.FieldName = "magnitud"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 8
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn15.AppearanceCell.Options.UseFont = True
        Me.GridColumn15.Caption = "DOSIS"
        Me.GridColumn15.DisplayFormat.FormatString = "f2"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "dosis"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "dosis", "PROMEDIO = {0:f2}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 9
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "UNIDADES"
        Me.GridColumn16.FieldName = "unidades"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 10
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "KV"
        Me.GridColumn17.FieldName = "kv"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 11
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "MAs"
        Me.GridColumn18.FieldName = "mas"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 12
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "COMPRESION"
        Me.GridColumn19.FieldName = "compresion"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 13
        '
        'GridColumn20
        '
        Me.GridColumn20.FieldName = "empresa"
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ProcedimientoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 182)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl2.TabIndex = 15
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Visible = False
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn40})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(1102, 573, 202, 176)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 4
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "cups", Nothing, "(Cantidad = {0})")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsFind.AlwaysVisible = True
        Me.GridView2.OptionsPrint.RtfPageHeader = resources.GetString("GridView2.OptionsPrint.RtfPageHeader")
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn33, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn30, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn31, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn29, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "FECHA"
        Me.GridColumn26.FieldName = "fecha"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        Me.GridColumn26.Width = 502
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "TECNICA"
        Me.GridColumn28.FieldName = "tecnica"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 659
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "CUPS"
        Me.GridColumn29.FieldName = "cups"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cups", "TOTAL = {0}")})
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 74
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "TIPO DE EQUIPO"
        Me.GridColumn30.FieldName = "tipo_equipo"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 9
        Me.GridColumn30.Width = 115
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "EQUIPO"
        Me.GridColumn31.FieldName = "equipo"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 3
        Me.GridColumn31.Width = 76
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "SERIAL TUBO"
        Me.GridColumn32.FieldName = "tubo"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "SEDE"
        Me.GridColumn33.FieldName = "sede"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 12
        Me.GridColumn33.Width = 76
        '
        'GridColumn40
        '
        Me.GridColumn40.FieldName = "empresa"
        Me.GridColumn40.Name = "GridColumn40"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProcedimientoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 182)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl1.TabIndex = 17
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Visible = False
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn55, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn27, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsPrint.RtfPageHeader = resources.GetString("GridView1.OptionsPrint.RtfPageHeader")
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "FSD"
        Me.GridColumn55.FieldName = "fsd"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 16
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "DOCUMENTO"
        Me.GridColumn21.FieldName = "documento_pac"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "PACIENTE"
        Me.GridColumn22.FieldName = "paciente"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 1
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "EDAD"
        Me.GridColumn23.FieldName = "edad"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "GENERO"
        Me.GridColumn24.FieldName = "genero"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "TECNOLOGO"
        Me.GridColumn25.FieldName = "tecnologo"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "FECHA"
        Me.GridColumn27.FieldName = "fecha"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 5
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "HORA"
        Me.GridColumn34.FieldName = "hora"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 6
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "TECNICA"
        Me.GridColumn35.FieldName = "tecnica"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 7
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "CUPS"
        Me.GridColumn36.FieldName = "cups"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 8
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "TIPO DE EQUIPO"
        Me.GridColumn37.FieldName = "tipo_equipo"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 9
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "EQUIPO"
        Me.GridColumn38.FieldName = "equipo"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 10
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "SERIAL TUBO"
        Me.GridColumn39.FieldName = "tubo"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 11
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "SEDE"
        Me.GridColumn41.FieldName = "sede"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 12
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "MAGNITUD"
        Me.GridColumn42.FieldName = "magnitud"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 13
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn43.AppearanceCell.Options.UseFont = True
        Me.GridColumn43.Caption = "DOSIS"
        Me.GridColumn43.DisplayFormat.FormatString = "f2"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn43.FieldName = "dosis"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 14
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "UNIDADES"
        Me.GridColumn44.FieldName = "unidades"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 15
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "KV"
        Me.GridColumn45.FieldName = "kv"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 17
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "MAs"
        Me.GridColumn46.FieldName = "mas"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 18
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "CTDIvol"
        Me.GridColumn47.FieldName = "ctdivol"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 19
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "COMPRESION"
        Me.GridColumn48.FieldName = "compresion"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 20
        '
        'GridColumn49
        '
        Me.GridColumn49.FieldName = "empresa"
        Me.GridColumn49.Name = "GridColumn49"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.EquipoBindingSource
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 182)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.MenuManager = Me.RibbonControl1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl4.TabIndex = 19
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl4.Visible = False
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn54, Me.GridColumn53, Me.GridColumn52, Me.GridColumn51, Me.GridColumn50})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.GroupCount = 3
        Me.GridView4.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "tipo_equipo", Nothing, "(TOTAL = {0})")})
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsFind.AlwaysVisible = True
        Me.GridView4.OptionsPrint.RtfPageHeader = resources.GetString("GridView4.OptionsPrint.RtfPageHeader")
        Me.GridView4.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn52, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn51, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn50, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "UBICACION"
        Me.GridColumn54.FieldName = "ubicacion"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 0
        Me.GridColumn54.Width = 83
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "EMPRESA"
        Me.GridColumn53.FieldName = "empresa"
        Me.GridColumn53.Name = "GridColumn53"
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "SEDE"
        Me.GridColumn52.FieldName = "sede"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 1
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "TIPO DE EQUIPO"
        Me.GridColumn51.FieldName = "tipo_equipo"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 1
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "EQUIPO"
        Me.GridColumn50.FieldName = "nombre"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 1
        '
        'GridControl6
        '
        Me.GridControl6.DataSource = Me.ReferenciaBindingSource
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Location = New System.Drawing.Point(0, 182)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.MenuManager = Me.RibbonControl1
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.Size = New System.Drawing.Size(1264, 450)
        Me.GridControl6.TabIndex = 21
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'ReferenciaBindingSource
        '
        Me.ReferenciaBindingSource.DataMember = "referencia"
        Me.ReferenciaBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldoc_paciente, Me.colpaciente1, Me.colempresa, Me.colsede, Me.coltipo_equipo, Me.colequipo, Me.coltubo1, Me.colmes, Me.colaño, Me.coldosis1, Me.colmagnitud1, Me.colunidad, Me.coltecnica1, Me.colcups1})
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsFind.AlwaysVisible = True
        Me.GridView6.OptionsPrint.RtfPageHeader = resources.GetString("GridView6.OptionsPrint.RtfPageHeader")
        Me.GridView6.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        '
        'coldoc_paciente
        '
        Me.coldoc_paciente.Caption = "DOCUMENTO"
        Me.coldoc_paciente.FieldName = "doc_paciente"
        Me.coldoc_paciente.Name = "coldoc_paciente"
        Me.coldoc_paciente.Visible = True
        Me.coldoc_paciente.VisibleIndex = 0
        '
        'colpaciente1
        '
        Me.colpaciente1.Caption = "NOMBRE"
        Me.colpaciente1.FieldName = "paciente"
        Me.colpaciente1.Name = "colpaciente1"
        Me.colpaciente1.Visible = True
        Me.colpaciente1.VisibleIndex = 1
        '
        'colempresa
        '
        Me.colempresa.Caption = "EMPRESA"
        Me.colempresa.FieldName = "empresa"
        Me.colempresa.Name = "colempresa"
        Me.colempresa.Visible = True
        Me.colempresa.VisibleIndex = 2
        '
        'colsede
        '
        Me.colsede.Caption = "SEDE"
        Me.colsede.FieldName = "sede"
        Me.colsede.Name = "colsede"
        Me.colsede.Visible = True
        Me.colsede.VisibleIndex = 3
        '
        'coltipo_equipo
        '
        Me.coltipo_equipo.Caption = "TIPO DE EQUIPO"
        Me.coltipo_equipo.FieldName = "tipo_equipo"
        Me.coltipo_equipo.Name = "coltipo_equipo"
        Me.coltipo_equipo.Visible = True
        Me.coltipo_equipo.VisibleIndex = 6
        '
        'colequipo
        '
        Me.colequipo.Caption = "EQUIPO"
        Me.colequipo.FieldName = "equipo"
        Me.colequipo.Name = "colequipo"
        Me.colequipo.Visible = True
        Me.colequipo.VisibleIndex = 7
        '
        'coltubo1
        '
        Me.coltubo1.Caption = "TUBO"
        Me.coltubo1.FieldName = "tubo"
        Me.coltubo1.Name = "coltubo1"
        Me.coltubo1.Visible = True
        Me.coltubo1.VisibleIndex = 8
        '
        'colmes
        '
        Me.colmes.Caption = "MES"
        Me.colmes.FieldName = "mes"
        Me.colmes.Name = "colmes"
        Me.colmes.Visible = True
        Me.colmes.VisibleIndex = 4
        '
        'colaño
        '
        Me.colaño.Caption = "AÑO"
        Me.colaño.FieldName = "año"
        Me.colaño.Name = "colaño"
        Me.colaño.Visible = True
        Me.colaño.VisibleIndex = 5
        '
        'coldosis1
        '
        Me.coldosis1.Caption = "DOSIS"
        Me.coldosis1.FieldName = "dosis"
        Me.coldosis1.Name = "coldosis1"
        Me.coldosis1.Visible = True
        Me.coldosis1.VisibleIndex = 9
        '
        'colmagnitud1
        '
        Me.colmagnitud1.Caption = "MAGNITUD"
        Me.colmagnitud1.FieldName = "magnitud"
        Me.colmagnitud1.Name = "colmagnitud1"
        Me.colmagnitud1.Visible = True
        Me.colmagnitud1.VisibleIndex = 10
        '
        'colunidad
        '
        Me.colunidad.Caption = "UNIDAD"
        Me.colunidad.FieldName = "unidad"
        Me.colunidad.Name = "colunidad"
        Me.colunidad.Visible = True
        Me.colunidad.VisibleIndex = 11
        '
        'coltecnica1
        '
        Me.coltecnica1.Caption = "TECNICA"
        Me.coltecnica1.FieldName = "tecnica"
        Me.coltecnica1.Name = "coltecnica1"
        Me.coltecnica1.Visible = True
        Me.coltecnica1.VisibleIndex = 12
        '
        'colcups1
        '
        Me.colcups1.Caption = "CUPS"
        Me.colcups1.FieldName = "cups"
        Me.colcups1.Name = "colcups1"
        Me.colcups1.Visible = True
        Me.colcups1.VisibleIndex = 13
        '
        'ReferenciaTableAdapter
        '
        Me.ReferenciaTableAdapter.ClearBeforeFill = True
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Referescar"
        Me.BarButtonItem12.Id = 12
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'Reportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 632)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl5)
        Me.Controls.Add(Me.GridControl6)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Reportes"
        Me.Ribbon = Me.RibbonControl1
        Me.Text = "Reportes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GarrariaDataSet As SOLDERIO.garrariaDataSet
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuarioTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.usuarioTableAdapter
    Friend WithEvents EquipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter
    Friend WithEvents TurnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TurnoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter
    Friend WithEvents PacienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PacienteTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.pacienteTableAdapter
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProcedimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcedimientoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter
    Friend WithEvents colpaciente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltubo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltecnica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colempresa2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsede3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcups As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidades As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmagnitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldosis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcompresion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldocumento_pac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_equipo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colequipo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltecnologo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgenero1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colctdivol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ReferenciaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenciaTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.referenciaTableAdapter
    Friend WithEvents coldoc_paciente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpaciente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsede As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_equipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colequipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltubo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaño As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldosis1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmagnitud1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltecnica1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcups1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
End Class
