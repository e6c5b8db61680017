<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parametros
  Inherits DevExpress.XtraBars.Ribbon.RibbonForm

  'Form reemplaza a Dispose para limpiar la lista de componentes.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Requerido por el Diseñador de Windows Forms
  Private components As System.ComponentModel.IContainer

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parametros))
    Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
    Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
    Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
    Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
    Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
    Me.TecnicaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.ComboBox1 = New System.Windows.Forms.ComboBox()
    Me.EquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
    Me.MarcaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.MarcaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.marcaTableAdapter()
    Me.TipoequipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Tipo_equipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tipo_equipoTableAdapter()
    Me.TipodocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Tipo_docTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tipo_docTableAdapter()
    Me.CiudadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.CiudadTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.ciudadTableAdapter()
    Me.TecnicaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tecnicaTableAdapter()
    Me.EquipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
    Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
    Me.CodigoscupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.Codigos_cupsTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.codigos_cupsTableAdapter()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.DocumentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DocumentoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.documentoTableAdapter()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.CorreoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.CorreoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.correoTableAdapter()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.TextBox3 = New System.Windows.Forms.TextBox()
    Me.TextBox4 = New System.Windows.Forms.TextBox()
    Me.TextBox5 = New System.Windows.Forms.TextBox()
    Me.TextBox6 = New System.Windows.Forms.TextBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TecnicaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TipoequipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TipodocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CiudadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CodigoscupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DocumentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CorreoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'RibbonControl
    '
    Me.RibbonControl.ExpandCollapseItem.Id = 0
    Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
    Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
    Me.RibbonControl.MaxItemId = 11
    Me.RibbonControl.Name = "RibbonControl"
    Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
    Me.RibbonControl.Size = New System.Drawing.Size(627, 146)
    '
    'BarButtonItem1
    '
    Me.BarButtonItem1.Caption = "Marca"
    Me.BarButtonItem1.Id = 1
    Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem1.Name = "BarButtonItem1"
    '
    'BarButtonItem2
    '
    Me.BarButtonItem2.Caption = "Tipo de Equipo"
    Me.BarButtonItem2.Id = 2
    Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem2.Name = "BarButtonItem2"
    '
    'BarButtonItem3
    '
    Me.BarButtonItem3.Caption = "Tipo de Documento"
    Me.BarButtonItem3.Id = 3
    Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem3.Name = "BarButtonItem3"
    '
    'BarButtonItem4
    '
    Me.BarButtonItem4.Caption = "Ciudad"
    Me.BarButtonItem4.Id = 4
    Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem4.Name = "BarButtonItem4"
    '
    'BarButtonItem5
    '
    Me.BarButtonItem5.Caption = "Técnica"
    Me.BarButtonItem5.Id = 5
    Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem5.Name = "BarButtonItem5"
    '
    'BarButtonItem6
    '
    Me.BarButtonItem6.Caption = "Licencia"
    Me.BarButtonItem6.Id = 6
    Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem6.Name = "BarButtonItem6"
    '
    'BarButtonItem8
    '
    Me.BarButtonItem8.Caption = "Códigos CUPS"
    Me.BarButtonItem8.Id = 8
    Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem8.Name = "BarButtonItem8"
    '
    'BarButtonItem9
    '
    Me.BarButtonItem9.Caption = "Documentos"
    Me.BarButtonItem9.Id = 9
    Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem9.Name = "BarButtonItem9"
    '
    'BarButtonItem10
    '
    Me.BarButtonItem10.Caption = "Correo Electrónico"
    Me.BarButtonItem10.Id = 10
    Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
    Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
    Me.BarButtonItem10.Name = "BarButtonItem10"
    '
    'RibbonPage1
    '
    Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
    Me.RibbonPage1.Name = "RibbonPage1"
    Me.RibbonPage1.Text = "Parámetros"
    '
    'RibbonPageGroup1
    '
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
    Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
    Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
    Me.RibbonPageGroup1.Text = "Configuración"
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.SimpleButton3)
    Me.GroupBox1.Controls.Add(Me.SimpleButton2)
    Me.GroupBox1.Controls.Add(Me.SimpleButton1)
    Me.GroupBox1.Location = New System.Drawing.Point(495, 152)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(89, 107)
    Me.GroupBox1.TabIndex = 2
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Acciones"
    '
    'SimpleButton3
    '
    Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
    Me.SimpleButton3.Location = New System.Drawing.Point(6, 78)
    Me.SimpleButton3.Name = "SimpleButton3"
    Me.SimpleButton3.Size = New System.Drawing.Size(75, 23)
    Me.SimpleButton3.TabIndex = 3
    Me.SimpleButton3.Text = "Borrar"
    '
    'SimpleButton2
    '
    Me.SimpleButton2.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"), System.Drawing.Image)
    Me.SimpleButton2.Location = New System.Drawing.Point(6, 49)
    Me.SimpleButton2.Name = "SimpleButton2"
    Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
    Me.SimpleButton2.TabIndex = 2
    Me.SimpleButton2.Text = "Editar"
    '
    'SimpleButton1
    '
    Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
    Me.SimpleButton1.Location = New System.Drawing.Point(6, 20)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
    Me.SimpleButton1.TabIndex = 1
    Me.SimpleButton1.Text = "Nuevo"
    '
    'GridControl2
    '
    Me.GridControl2.DataSource = Me.TecnicaBindingSource
    Me.GridControl2.Location = New System.Drawing.Point(15, 273)
    Me.GridControl2.MainView = Me.GridView2
    Me.GridControl2.MenuManager = Me.RibbonControl
    Me.GridControl2.Name = "GridControl2"
    Me.GridControl2.Size = New System.Drawing.Size(569, 172)
    Me.GridControl2.TabIndex = 10
    Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
    Me.GridControl2.Visible = False
    '
    'TecnicaBindingSource
    '
    Me.TecnicaBindingSource.DataMember = "tecnica"
    Me.TecnicaBindingSource.DataSource = Me.GarrariaDataSet
    '
    'GarrariaDataSet
    '
    Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
    Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GridView2
    '
    Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
    Me.GridView2.GridControl = Me.GridControl2
    Me.GridView2.Name = "GridView2"
    Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView2.OptionsBehavior.Editable = False
    Me.GridView2.OptionsView.ShowGroupPanel = False
    '
    'GridColumn1
    '
    Me.GridColumn1.FieldName = "nombre"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 0
    '
    'GridColumn2
    '
    Me.GridColumn2.FieldName = "equipo"
    Me.GridColumn2.Name = "GridColumn2"
    Me.GridColumn2.Visible = True
    Me.GridColumn2.VisibleIndex = 1
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(12, 162)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(44, 13)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "Nombre"
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(92, 159)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(220, 21)
    Me.TextBox1.TabIndex = 0
    '
    'ComboBox1
    '
    Me.ComboBox1.DataSource = Me.EquipoBindingSource
    Me.ComboBox1.DisplayMember = "nombre"
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.Location = New System.Drawing.Point(92, 189)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(220, 21)
    Me.ComboBox1.TabIndex = 5
    Me.ComboBox1.ValueMember = "nombre"
    Me.ComboBox1.Visible = False
    '
    'EquipoBindingSource
    '
    Me.EquipoBindingSource.DataMember = "equipo"
    Me.EquipoBindingSource.DataSource = Me.GarrariaDataSet
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(12, 192)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(39, 13)
    Me.Label2.TabIndex = 6
    Me.Label2.Text = "Equipo"
    Me.Label2.Visible = False
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(12, 246)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(36, 13)
    Me.Label3.TabIndex = 7
    Me.Label3.Text = "marca"
    Me.Label3.Visible = False
    '
    'GridControl1
    '
    Me.GridControl1.DataSource = Me.MarcaBindingSource
    Me.GridControl1.Location = New System.Drawing.Point(15, 273)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.MenuManager = Me.RibbonControl
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.Size = New System.Drawing.Size(569, 172)
    Me.GridControl1.TabIndex = 8
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'MarcaBindingSource
    '
    Me.MarcaBindingSource.DataMember = "marca"
    Me.MarcaBindingSource.DataSource = Me.GarrariaDataSet
    '
    'GridView1
    '
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnombre})
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView1.OptionsBehavior.Editable = False
    Me.GridView1.OptionsView.ShowGroupPanel = False
    '
    'colnombre
    '
    Me.colnombre.FieldName = "nombre"
    Me.colnombre.Name = "colnombre"
    Me.colnombre.Visible = True
    Me.colnombre.VisibleIndex = 0
    '
    'MarcaTableAdapter
    '
    Me.MarcaTableAdapter.ClearBeforeFill = True
    '
    'TipoequipoBindingSource
    '
    Me.TipoequipoBindingSource.DataMember = "tipo_equipo"
    Me.TipoequipoBindingSource.DataSource = Me.GarrariaDataSet
    '
    'Tipo_equipoTableAdapter
    '
    Me.Tipo_equipoTableAdapter.ClearBeforeFill = True
    '
    'TipodocBindingSource
    '
    Me.TipodocBindingSource.DataMember = "tipo_doc"
    Me.TipodocBindingSource.DataSource = Me.GarrariaDataSet
    '
    'Tipo_docTableAdapter
    '
    Me.Tipo_docTableAdapter.ClearBeforeFill = True
    '
    'CiudadBindingSource
    '
    Me.CiudadBindingSource.DataMember = "ciudad"
    Me.CiudadBindingSource.DataSource = Me.GarrariaDataSet
    '
    'CiudadTableAdapter
    '
    Me.CiudadTableAdapter.ClearBeforeFill = True
    '
    'TecnicaTableAdapter
    '
    Me.TecnicaTableAdapter.ClearBeforeFill = True
    '
    'EquipoTableAdapter
    '
    Me.EquipoTableAdapter.ClearBeforeFill = True
    '
    'GridControl3
    '
    Me.GridControl3.DataSource = Me.CodigoscupsBindingSource
    Me.GridControl3.Location = New System.Drawing.Point(15, 273)
    Me.GridControl3.MainView = Me.GridView3
    Me.GridControl3.MenuManager = Me.RibbonControl
    Me.GridControl3.Name = "GridControl3"
    Me.GridControl3.Size = New System.Drawing.Size(569, 172)
    Me.GridControl3.TabIndex = 12
    Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
    Me.GridControl3.Visible = False
    '
    'CodigoscupsBindingSource
    '
    Me.CodigoscupsBindingSource.DataMember = "codigos_cups"
    Me.CodigoscupsBindingSource.DataSource = Me.GarrariaDataSet
    '
    'GridView3
    '
    Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4})
    Me.GridView3.GridControl = Me.GridControl3
    Me.GridView3.Name = "GridView3"
    Me.GridView3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
    Me.GridView3.OptionsBehavior.Editable = False
    Me.GridView3.OptionsView.ShowGroupPanel = False
    '
    'GridColumn3
    '
    Me.GridColumn3.Caption = "código"
    Me.GridColumn3.FieldName = "codigo"
    Me.GridColumn3.Name = "GridColumn3"
    Me.GridColumn3.Visible = True
    Me.GridColumn3.VisibleIndex = 0
    Me.GridColumn3.Width = 87
    '
    'GridColumn4
    '
    Me.GridColumn4.Caption = "procedimiento"
    Me.GridColumn4.FieldName = "descripcion"
    Me.GridColumn4.Name = "GridColumn4"
    Me.GridColumn4.Visible = True
    Me.GridColumn4.VisibleIndex = 1
    Me.GridColumn4.Width = 314
    '
    'Codigos_cupsTableAdapter
    '
    Me.Codigos_cupsTableAdapter.ClearBeforeFill = True
    '
    'TextBox2
    '
    Me.TextBox2.Location = New System.Drawing.Point(92, 189)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(220, 21)
    Me.TextBox2.TabIndex = 14
    Me.TextBox2.Visible = False
    '
    'DocumentoBindingSource
    '
    Me.DocumentoBindingSource.DataMember = "documento"
    Me.DocumentoBindingSource.DataSource = Me.GarrariaDataSet
    '
    'DocumentoTableAdapter
    '
    Me.DocumentoTableAdapter.ClearBeforeFill = True
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CorreoBindingSource, "smtp", True))
    Me.Label11.Location = New System.Drawing.Point(22, 480)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(44, 13)
    Me.Label11.TabIndex = 21
    Me.Label11.Text = "Label11"
    '
    'CorreoBindingSource
    '
    Me.CorreoBindingSource.DataMember = "correo"
    Me.CorreoBindingSource.DataSource = Me.GarrariaDataSet
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CorreoBindingSource, "puerto", True))
    Me.Label12.Location = New System.Drawing.Point(22, 493)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(44, 13)
    Me.Label12.TabIndex = 22
    Me.Label12.Text = "Label12"
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CorreoBindingSource, "contraseña", True))
    Me.Label13.Location = New System.Drawing.Point(218, 493)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(44, 13)
    Me.Label13.TabIndex = 24
    Me.Label13.Text = "Label13"
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CorreoBindingSource, "usuario", True))
    Me.Label14.Location = New System.Drawing.Point(218, 480)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(44, 13)
    Me.Label14.TabIndex = 23
    Me.Label14.Text = "Label14"
    '
    'CorreoTableAdapter
    '
    Me.CorreoTableAdapter.ClearBeforeFill = True
    '
    'PictureBox1
    '
    Me.PictureBox1.Location = New System.Drawing.Point(15, 465)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(443, 50)
    Me.PictureBox1.TabIndex = 26
    Me.PictureBox1.TabStop = False
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(6, 23)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(48, 13)
    Me.Label5.TabIndex = 0
    Me.Label5.Text = "Empresa"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(6, 49)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(76, 13)
    Me.Label6.TabIndex = 1
    Me.Label6.Text = "Servidor SMTP"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(305, 49)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(39, 13)
    Me.Label7.TabIndex = 2
    Me.Label7.Text = "Puerto"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(39, 83)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(43, 13)
    Me.Label8.TabIndex = 3
    Me.Label8.Text = "Usuario"
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(19, 116)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(63, 13)
    Me.Label9.TabIndex = 4
    Me.Label9.Text = "Contraseña"
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(60, 23)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(56, 13)
    Me.Label10.TabIndex = 5
    Me.Label10.Text = "Empresa"
    '
    'TextBox3
    '
    Me.TextBox3.Location = New System.Drawing.Point(88, 46)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New System.Drawing.Size(190, 21)
    Me.TextBox3.TabIndex = 6
    '
    'TextBox4
    '
    Me.TextBox4.Location = New System.Drawing.Point(350, 46)
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Size = New System.Drawing.Size(70, 21)
    Me.TextBox4.TabIndex = 7
    '
    'TextBox5
    '
    Me.TextBox5.Location = New System.Drawing.Point(88, 80)
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Size = New System.Drawing.Size(190, 21)
    Me.TextBox5.TabIndex = 8
    '
    'TextBox6
    '
    Me.TextBox6.Location = New System.Drawing.Point(88, 113)
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.Size = New System.Drawing.Size(190, 21)
    Me.TextBox6.TabIndex = 9
    Me.TextBox6.UseSystemPasswordChar = True
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.TextBox6)
    Me.GroupBox2.Controls.Add(Me.TextBox5)
    Me.GroupBox2.Controls.Add(Me.TextBox4)
    Me.GroupBox2.Controls.Add(Me.TextBox3)
    Me.GroupBox2.Controls.Add(Me.Label10)
    Me.GroupBox2.Controls.Add(Me.Label9)
    Me.GroupBox2.Controls.Add(Me.Label8)
    Me.GroupBox2.Controls.Add(Me.Label7)
    Me.GroupBox2.Controls.Add(Me.Label6)
    Me.GroupBox2.Controls.Add(Me.Label5)
    Me.GroupBox2.Location = New System.Drawing.Point(12, 152)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(446, 153)
    Me.GroupBox2.TabIndex = 19
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "Configuración de correo electrónico"
    Me.GroupBox2.Visible = False
    '
    'Parametros
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(627, 474)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Label13)
    Me.Controls.Add(Me.Label14)
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.Label11)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.GridControl3)
    Me.Controls.Add(Me.GridControl2)
    Me.Controls.Add(Me.GridControl1)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.ComboBox1)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.GroupBox1)
    Me.Controls.Add(Me.RibbonControl)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "Parametros"
    Me.Ribbon = Me.RibbonControl
    Me.Text = "Parámetros"
    CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TecnicaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MarcaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TipoequipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TipodocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CiudadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CodigoscupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DocumentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CorreoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
  Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
  Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
  Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GarrariaDataSet As SOLDERIO.garrariaDataSet
  Friend WithEvents MarcaBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents MarcaTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.marcaTableAdapter
  Friend WithEvents colnombre As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents TipoequipoBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Tipo_equipoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.tipo_equipoTableAdapter
  Friend WithEvents TipodocBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Tipo_docTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.tipo_docTableAdapter
  Friend WithEvents CiudadBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents CiudadTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.ciudadTableAdapter
  Friend WithEvents TecnicaBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents TecnicaTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.tecnicaTableAdapter
  Friend WithEvents EquipoBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents EquipoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter
  Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents CodigoscupsBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Codigos_cupsTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.codigos_cupsTableAdapter
  Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
  Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents DocumentoBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DocumentoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.documentoTableAdapter
  Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
  Friend WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents CorreoBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents CorreoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.correoTableAdapter
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
