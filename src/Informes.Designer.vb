<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Informes
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.ProcedimientoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ProcedimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpaciente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldocumento_pac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsede = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_equipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colequipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltecnica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldosis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmagnitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltecnologo = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(673, 146)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Salir"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Vista Previa"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Informes"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Informes"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Salir"
        '
        'GarrariaDataSet
        '
        Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProcedimientoTableAdapter
        '
        Me.ProcedimientoTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProcedimientoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 146)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(673, 434)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ProcedimientoBindingSource
        '
        Me.ProcedimientoBindingSource.DataMember = "procedimiento"
        Me.ProcedimientoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfecha, Me.colpaciente, Me.coldocumento_pac, Me.colempresa, Me.colsede, Me.coltipo_equipo, Me.colequipo, Me.coltecnica, Me.coldosis, Me.colmagnitud, Me.colunidades, Me.coltecnologo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        '
        'colfecha
        '
        Me.colfecha.Caption = "FECHA"
        Me.colfecha.FieldName = "fecha"
        Me.colfecha.Name = "colfecha"
        Me.colfecha.Visible = True
        Me.colfecha.VisibleIndex = 0
        '
        'colpaciente
        '
        Me.colpaciente.Caption = "PACIENTE"
        Me.colpaciente.FieldName = "paciente"
        Me.colpaciente.Name = "colpaciente"
        Me.colpaciente.Visible = True
        Me.colpaciente.VisibleIndex = 1
        '
        'coldocumento_pac
        '
        Me.coldocumento_pac.Caption = "DOCUMENTO"
        Me.coldocumento_pac.FieldName = "documento_pac"
        Me.coldocumento_pac.Name = "coldocumento_pac"
        Me.coldocumento_pac.Visible = True
        Me.coldocumento_pac.VisibleIndex = 2
        '
        'colempresa
        '
        Me.colempresa.Caption = "EMPRESA"
        Me.colempresa.FieldName = "empresa"
        Me.colempresa.Name = "colempresa"
        Me.colempresa.Visible = True
        Me.colempresa.VisibleIndex = 3
        '
        'colsede
        '
        Me.colsede.Caption = "SEDE"
        Me.colsede.FieldName = "sede"
        Me.colsede.Name = "colsede"
        Me.colsede.Visible = True
        Me.colsede.VisibleIndex = 4
        '
        'coltipo_equipo
        '
        Me.coltipo_equipo.Caption = "TIPO EQUIPO"
        Me.coltipo_equipo.FieldName = "tipo_equipo"
        Me.coltipo_equipo.Name = "coltipo_equipo"
        Me.coltipo_equipo.Visible = True
        Me.coltipo_equipo.VisibleIndex = 5
        '
        'colequipo
        '
        Me.colequipo.Caption = "EQUIPO"
        Me.colequipo.FieldName = "equipo"
        Me.colequipo.Name = "colequipo"
        Me.colequipo.Visible = True
        Me.colequipo.VisibleIndex = 6
        '
        'coltecnica
        '
        Me.coltecnica.Caption = "TÉCNICA"
        Me.coltecnica.FieldName = "tecnica"
        Me.coltecnica.Name = "coltecnica"
        Me.coltecnica.Visible = True
        Me.coltecnica.VisibleIndex = 7
        '
        'coldosis
        '
        Me.coldosis.Caption = "DOSIS"
        Me.coldosis.FieldName = "dosis"
        Me.coldosis.Name = "coldosis"
        Me.coldosis.Visible = True
        Me.coldosis.VisibleIndex = 8
        '
        'colmagnitud
        '
        Me.colmagnitud.Caption = "MAGNITUD"
        Me.colmagnitud.FieldName = "magnitud"
        Me.colmagnitud.Name = "colmagnitud"
        Me.colmagnitud.Visible = True
        Me.colmagnitud.VisibleIndex = 9
        '
        'colunidades
        '
        Me.colunidades.Caption = "UNIDADES"
        Me.colunidades.FieldName = "unidades"
        Me.colunidades.Name = "colunidades"
        Me.colunidades.Visible = True
        Me.colunidades.VisibleIndex = 10
        '
        'coltecnologo
        '
        Me.coltecnologo.Caption = "TECNÓLOGO"
        Me.coltecnologo.FieldName = "tecnologo"
        Me.coltecnologo.Name = "coltecnologo"
        Me.coltecnologo.Visible = True
        Me.coltecnologo.VisibleIndex = 11
        '
        'Informes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 580)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "Informes"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Informes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GarrariaDataSet As garrariaDataSet
    Friend WithEvents ProcedimientoTableAdapter As garrariaDataSetTableAdapters.procedimientoTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ProcedimientoBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colfecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpaciente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldocumento_pac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsede As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_equipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colequipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltecnica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldosis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmagnitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidades As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltecnologo As DevExpress.XtraGrid.Columns.GridColumn
End Class
