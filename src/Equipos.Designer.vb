<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Equipos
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
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.EquipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.EquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colnombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_equipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colserial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsede = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colubicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BarButtonItem2.Caption = "Nuevo"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Editar"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Equipos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Tareas"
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
        'EquipoTableAdapter
        '
        Me.EquipoTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EquipoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 146)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(673, 434)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'EquipoBindingSource
        '
        Me.EquipoBindingSource.DataMember = "equipo"
        Me.EquipoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnombre, Me.coltipo_equipo, Me.colmarca, Me.colmodelo, Me.colserial, Me.colempresa, Me.colsede, Me.colubicacion})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        '
        'colnombre
        '
        Me.colnombre.Caption = "EQUIPO"
        Me.colnombre.FieldName = "nombre"
        Me.colnombre.Name = "colnombre"
        Me.colnombre.Visible = True
        Me.colnombre.VisibleIndex = 0
        '
        'coltipo_equipo
        '
        Me.coltipo_equipo.Caption = "TIPO"
        Me.coltipo_equipo.FieldName = "tipo_equipo"
        Me.coltipo_equipo.Name = "coltipo_equipo"
        Me.coltipo_equipo.Visible = True
        Me.coltipo_equipo.VisibleIndex = 1
        '
        'colmarca
        '
        Me.colmarca.Caption = "MARCA"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 2
        '
        'colmodelo
        '
        Me.colmodelo.Caption = "MODELO"
        Me.colmodelo.FieldName = "modelo"
        Me.colmodelo.Name = "colmodelo"
        Me.colmodelo.Visible = True
        Me.colmodelo.VisibleIndex = 3
        '
        'colserial
        '
        Me.colserial.Caption = "SERIAL"
        Me.colserial.FieldName = "serial"
        Me.colserial.Name = "colserial"
        Me.colserial.Visible = True
        Me.colserial.VisibleIndex = 4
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
        'colubicacion
        '
        Me.colubicacion.Caption = "UBICACIÓN"
        Me.colubicacion.FieldName = "ubicacion"
        Me.colubicacion.Name = "colubicacion"
        Me.colubicacion.Visible = True
        Me.colubicacion.VisibleIndex = 7
        '
        'Equipos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 580)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "Equipos"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Equipos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GarrariaDataSet As garrariaDataSet
    Friend WithEvents EquipoTableAdapter As garrariaDataSetTableAdapters.equipoTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents EquipoBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_equipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colserial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsede As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colubicacion As DevExpress.XtraGrid.Columns.GridColumn
End Class
