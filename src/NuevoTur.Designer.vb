<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NuevoTur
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NuevoTur))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.EquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EquipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colapellido = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltelefono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcorreo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsede = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UsuarioTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.usuarioTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.AppointmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppointmentsTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.AppointmentsTableAdapter()
        Me.TableAdapterManager = New SOLDERIO.garrariaDataSetTableAdapters.TableAdapterManager()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TurnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TurnoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.SedeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet1 = New SOLDERIO.garrariaDataSet()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SedeTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.sedeTableAdapter()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet2 = New SOLDERIO.garrariaDataSet()
        Me.EmpresaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.empresaTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppointmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SedeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(707, 146)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Guardar"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Cancelar"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Cargar Equipos"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Nuevo Turno"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(95, 284)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(121, 21)
        Me.DateTimePicker1.TabIndex = 17
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.EquipoBindingSource
        Me.ComboBox1.DisplayMember = "nombre"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(372, 316)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(320, 21)
        Me.ComboBox1.TabIndex = 16
        Me.ComboBox1.ValueMember = "nombre"
        '
        'EquipoBindingSource
        '
        Me.EquipoBindingSource.DataMember = "equipo"
        Me.EquipoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GarrariaDataSet
        '
        Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 290)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Fecha"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(327, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Equipo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Hora Inicio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 354)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Hora Fin"
        '
        'EquipoTableAdapter
        '
        Me.EquipoTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.UsuarioBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(9, 152)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(683, 120)
        Me.GridControl1.TabIndex = 23
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView1
        '
        Me.GridView1.ActiveFilterString = "[rol] = 'TECNOLOGO'"
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colnombre, Me.colapellido, Me.coltelefono, Me.colcorreo, Me.colrol, Me.colempresa, Me.colsede})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.Caption = "ID"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colnombre
        '
        Me.colnombre.Caption = "NOMBRE"
        Me.colnombre.FieldName = "nombre"
        Me.colnombre.Name = "colnombre"
        Me.colnombre.Visible = True
        Me.colnombre.VisibleIndex = 1
        '
        'colapellido
        '
        Me.colapellido.Caption = "APELLIDO"
        Me.colapellido.FieldName = "apellido"
        Me.colapellido.Name = "colapellido"
        Me.colapellido.Visible = True
        Me.colapellido.VisibleIndex = 2
        '
        'coltelefono
        '
        Me.coltelefono.Caption = "TELEFONO"
        Me.coltelefono.FieldName = "telefono"
        Me.coltelefono.Name = "coltelefono"
        Me.coltelefono.Visible = True
        Me.coltelefono.VisibleIndex = 3
        '
        'colcorreo
        '
        Me.colcorreo.Caption = "CORREO"
        Me.colcorreo.FieldName = "correo"
        Me.colcorreo.Name = "colcorreo"
        Me.colcorreo.Visible = True
        Me.colcorreo.VisibleIndex = 4
        '
        'colrol
        '
        Me.colrol.Caption = "ROL"
        Me.colrol.FieldName = "rol"
        Me.colrol.Name = "colrol"
        '
        'colempresa
        '
        Me.colempresa.Caption = "EMPRESA"
        Me.colempresa.FieldName = "empresa"
        Me.colempresa.Name = "colempresa"
        Me.colempresa.Visible = True
        Me.colempresa.VisibleIndex = 5
        '
        'colsede
        '
        Me.colsede.Caption = "SEDE"
        Me.colsede.FieldName = "sede"
        Me.colsede.Name = "colsede"
        Me.colsede.Visible = True
        Me.colsede.VisibleIndex = 6
        '
        'UsuarioTableAdapter
        '
        Me.UsuarioTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(32, 584)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(2, 15)
        Me.Label4.TabIndex = 25
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(32, 602)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(2, 15)
        Me.Label7.TabIndex = 26
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(627, 509)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 121)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = Nothing
        Me.TextEdit1.Location = New System.Drawing.Point(95, 319)
        Me.TextEdit1.MenuManager = Me.RibbonControl
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.TextEdit1.Properties.Mask.EditMask = "t"
        Me.TextEdit1.Size = New System.Drawing.Size(121, 20)
        Me.TextEdit1.TabIndex = 28
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = Nothing
        Me.TimeEdit1.Location = New System.Drawing.Point(95, 351)
        Me.TimeEdit1.MenuManager = Me.RibbonControl
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.TimeEdit1.Properties.Mask.EditMask = "t"
        Me.TimeEdit1.Size = New System.Drawing.Size(121, 20)
        Me.TimeEdit1.TabIndex = 29
        '
        'AppointmentsBindingSource
        '
        Me.AppointmentsBindingSource.DataMember = "Appointments"
        Me.AppointmentsBindingSource.DataSource = Me.GarrariaDataSet
        '
        'AppointmentsTableAdapter
        '
        Me.AppointmentsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.activacionesTableAdapter = Nothing
        Me.TableAdapterManager.AppointmentsTableAdapter = Me.AppointmentsTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ciudadTableAdapter = Nothing
        Me.TableAdapterManager.cmayorTableAdapter = Nothing
        Me.TableAdapterManager.cmenorTableAdapter = Nothing
        Me.TableAdapterManager.codigos_cupsTableAdapter = Nothing
        Me.TableAdapterManager.correoTableAdapter = Nothing
        Me.TableAdapterManager.cups_equiposTableAdapter = Nothing
        Me.TableAdapterManager.documentoTableAdapter = Nothing
        Me.TableAdapterManager.empresaTableAdapter = Nothing
        Me.TableAdapterManager.equipoTableAdapter = Me.EquipoTableAdapter
        Me.TableAdapterManager.gTableAdapter = Nothing
        Me.TableAdapterManager.licenciaTableAdapter = Nothing
        Me.TableAdapterManager.marcaTableAdapter = Nothing
        Me.TableAdapterManager.notificacionTableAdapter = Nothing
        Me.TableAdapterManager.pacienteTableAdapter = Nothing
        Me.TableAdapterManager.procedimientoTableAdapter = Nothing
        Me.TableAdapterManager.referenciaTableAdapter = Nothing
        Me.TableAdapterManager.ResourcesTableAdapter = Nothing
        Me.TableAdapterManager.sedeTableAdapter = Nothing
        Me.TableAdapterManager.soporteTableAdapter = Nothing
        Me.TableAdapterManager.tecnicaTableAdapter = Nothing
        Me.TableAdapterManager.tipo_docTableAdapter = Nothing
        Me.TableAdapterManager.tipo_equipoTableAdapter = Nothing
        Me.TableAdapterManager.tuboTableAdapter = Nothing
        Me.TableAdapterManager.turnoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SOLDERIO.garrariaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuarioTableAdapter = Me.UsuarioTableAdapter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(29, 519)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(29, 532)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Label9"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "sede", True))
        Me.Label10.Location = New System.Drawing.Point(29, 545)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Label10"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.SedeBindingSource
        Me.ComboBox2.DisplayMember = "nombre"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(372, 281)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(320, 21)
        Me.ComboBox2.TabIndex = 37
        Me.ComboBox2.ValueMember = "nombre"
        '
        'SedeBindingSource
        '
        Me.SedeBindingSource.DataMember = "sede"
        Me.SedeBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'GarrariaDataSet1
        '
        Me.GarrariaDataSet1.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(335, 284)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Sede"
        '
        'SedeTableAdapter
        '
        Me.SedeTableAdapter.ClearBeforeFill = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuarioBindingSource, "empresa", True))
        Me.Label12.Location = New System.Drawing.Point(29, 558)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Label12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmpresaBindingSource, "nit", True))
        Me.Label13.Location = New System.Drawing.Point(29, 571)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Label13"
        '
        'EmpresaBindingSource
        '
        Me.EmpresaBindingSource.DataMember = "empresa"
        Me.EmpresaBindingSource.DataSource = Me.GarrariaDataSet2
        '
        'GarrariaDataSet2
        '
        Me.GarrariaDataSet2.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmpresaTableAdapter
        '
        Me.EmpresaTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(678, 72)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resumen"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(666, 45)
        Me.Label3.TabIndex = 0
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "Id", True))
        Me.Label14.Location = New System.Drawing.Point(29, 617)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 13)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Label14"
        '
        'NuevoTur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 469)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TimeEdit1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RibbonControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "NuevoTur"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Nuevo Turno"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppointmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SedeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GarrariaDataSet As SOLDERIO.garrariaDataSet
    Friend WithEvents EquipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EquipoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuarioTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.usuarioTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colapellido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltelefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcorreo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsede As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents AppointmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AppointmentsTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.AppointmentsTableAdapter
    Friend WithEvents TableAdapterManager As SOLDERIO.garrariaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TurnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TurnoTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GarrariaDataSet1 As SOLDERIO.garrariaDataSet
    Friend WithEvents SedeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SedeTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.sedeTableAdapter
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GarrariaDataSet2 As SOLDERIO.garrariaDataSet
    Friend WithEvents EmpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmpresaTableAdapter As SOLDERIO.garrariaDataSetTableAdapters.empresaTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
