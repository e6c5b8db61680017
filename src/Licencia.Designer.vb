<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licencia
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
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.LicenciaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.licenciaTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.LicenciaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colestado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_inicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfecha_fin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldisponible = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicenciaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 2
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
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Licencia"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Salir"
        '
        'GarrariaDataSet
        '
        Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LicenciaTableAdapter
        '
        Me.LicenciaTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LicenciaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 146)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(673, 434)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LicenciaBindingSource
        '
        Me.LicenciaBindingSource.DataMember = "licencia"
        Me.LicenciaBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colempresa, Me.colnit, Me.coltipo, Me.colestado, Me.colfecha_inicio, Me.colfecha_fin, Me.colcantidad, Me.coldisponible})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsFind.AlwaysVisible = True
        '
        'colempresa
        '
        Me.colempresa.Caption = "EMPRESA"
        Me.colempresa.FieldName = "empresa"
        Me.colempresa.Name = "colempresa"
        Me.colempresa.Visible = True
        Me.colempresa.VisibleIndex = 0
        '
        'colnit
        '
        Me.colnit.Caption = "NIT"
        Me.colnit.FieldName = "nit"
        Me.colnit.Name = "colnit"
        Me.colnit.Visible = True
        Me.colnit.VisibleIndex = 1
        '
        'coltipo
        '
        Me.coltipo.Caption = "TIPO"
        Me.coltipo.FieldName = "tipo"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 2
        '
        'colestado
        '
        Me.colestado.Caption = "ESTADO"
        Me.colestado.FieldName = "estado"
        Me.colestado.Name = "colestado"
        Me.colestado.Visible = True
        Me.colestado.VisibleIndex = 3
        '
        'colfecha_inicio
        '
        Me.colfecha_inicio.Caption = "FECHA INICIO"
        Me.colfecha_inicio.FieldName = "fecha_inicio"
        Me.colfecha_inicio.Name = "colfecha_inicio"
        Me.colfecha_inicio.Visible = True
        Me.colfecha_inicio.VisibleIndex = 4
        '
        'colfecha_fin
        '
        Me.colfecha_fin.Caption = "FECHA FIN"
        Me.colfecha_fin.FieldName = "fecha_fin"
        Me.colfecha_fin.Name = "colfecha_fin"
        Me.colfecha_fin.Visible = True
        Me.colfecha_fin.VisibleIndex = 5
        '
        'colcantidad
        '
        Me.colcantidad.Caption = "CANTIDAD"
        Me.colcantidad.FieldName = "cantidad"
        Me.colcantidad.Name = "colcantidad"
        Me.colcantidad.Visible = True
        Me.colcantidad.VisibleIndex = 6
        '
        'coldisponible
        '
        Me.coldisponible.Caption = "DISPONIBLES"
        Me.coldisponible.FieldName = "disponible"
        Me.coldisponible.Name = "coldisponible"
        Me.coldisponible.Visible = True
        Me.coldisponible.VisibleIndex = 7
        '
        'Licencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 580)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "Licencia"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Licencia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicenciaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GarrariaDataSet As garrariaDataSet
    Friend WithEvents LicenciaTableAdapter As garrariaDataSetTableAdapters.licenciaTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LicenciaBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colestado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_inicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfecha_fin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldisponible As DevExpress.XtraGrid.Columns.GridColumn
End Class
