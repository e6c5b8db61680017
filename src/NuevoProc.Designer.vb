Partial Class NuevoProc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NuevoProc))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TecnicaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet1 = New SOLDERIO.garrariaDataSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ToggleSwitch2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TuboBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TipoequipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrariaDataSet = New SOLDERIO.garrariaDataSet()
        Me.Tipo_equipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tipo_equipoTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TuboTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tuboTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TurnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TimeEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.EquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit1 = New DevExpress.XtraEditors.TimeEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TurnoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.EquipoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        Me.TecnicaTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.tecnicaTableAdapter()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CodigoscupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codigos_cupsTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.codigos_cupsTableAdapter()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.ProcedimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcedimientoTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter()
        Me.TableAdapterManager = New SOLDERIO.garrariaDataSetTableAdapters.TableAdapterManager()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcompresion = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.gTableAdapter()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.CmenorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn88 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn89 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn91 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn92 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn93 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn94 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn95 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn96 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn97 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn98 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn99 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn101 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn102 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn103 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CmenorTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.cmenorTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.PacienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.PacienteTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.pacienteTableAdapter()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Cups_equiposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Cups_equiposTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.cups_equiposTableAdapter()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lbldia = New System.Windows.Forms.Label()
        Me.lblmes = New System.Windows.Forms.Label()
        Me.lblaño = New System.Windows.Forms.Label()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.CmayorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcompresion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn104 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn105 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn106 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn107 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn108 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn109 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn110 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn111 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn112 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn113 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn114 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn115 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn116 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn117 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn118 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn119 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn120 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn121 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn122 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn123 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn124 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn125 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn126 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn127 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn128 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn129 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn130 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn131 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn132 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn133 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn134 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn135 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn136 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn137 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn138 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn139 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn140 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn141 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn142 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn143 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn144 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn145 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn146 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn147 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn148 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn149 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn150 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn151 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn152 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn153 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn154 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CmayorTableAdapter = New SOLDERIO.garrariaDataSetTableAdapters.cmayorTableAdapter()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TecnicaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ToggleSwitch2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TuboBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoequipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoscupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmenorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PacienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cups_equiposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmayorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 8
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.Size = New System.Drawing.Size(585, 146)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Guardar Procedimiento"
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Repetir Procedimiento"
        Me.BarButtonItem2.Enabled = False
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Consultar Paciente"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Nuevo Paciente"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Reportar Caso"
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Salir"
        Me.BarButtonItem6.Id = 6
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Nuevo Turno"
        Me.BarButtonItem7.Id = 7
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Nuevo Procedimiento"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Opciones"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 271)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Técnica"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.TecnicaBindingSource
        Me.ComboBox1.DisplayMember = "nombre"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(70, 267)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(248, 21)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.ValueMember = "nombre"
        '
        'TecnicaBindingSource
        '
        Me.TecnicaBindingSource.DataMember = "tecnica"
        Me.TecnicaBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'GarrariaDataSet1
        '
        Me.GarrariaDataSet1.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.ToggleSwitch2)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ToggleSwitch1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 478)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(315, 160)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Variables Cálculo de Dosis"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(246, 49)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 15)
        Me.Label37.TabIndex = 51
        Me.Label37.Text = "centímetros"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label37.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(170, 60)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(109, 13)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Seleccione la variable"
        Me.Label36.Visible = False
        '
        'ToggleSwitch2
        '
        Me.ToggleSwitch2.Location = New System.Drawing.Point(183, 79)
        Me.ToggleSwitch2.MenuManager = Me.RibbonControl
        Me.ToggleSwitch2.Name = "ToggleSwitch2"
        Me.ToggleSwitch2.Properties.OffText = "cm"
        Me.ToggleSwitch2.Properties.OnText = "mm"
        Me.ToggleSwitch2.Size = New System.Drawing.Size(95, 24)
        Me.ToggleSwitch2.TabIndex = 50
        Me.ToggleSwitch2.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(177, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 13)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "Compresión"
        Me.Label31.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(223, 41)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 10)
        Me.Label35.TabIndex = 48
        Me.Label35.Text = "VOL"
        Me.Label35.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(175, 74)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "Ingrese DLP"
        Me.Label33.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(193, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "segundos"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(246, 27)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(45, 21)
        Me.TextBox8.TabIndex = 45
        Me.TextBox8.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(169, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 13)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "Ingrese CTDI"
        Me.Label34.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Seleccione la variable"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(246, 27)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(52, 21)
        Me.TextBox6.TabIndex = 44
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(246, 71)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(55, 21)
        Me.TextBox7.TabIndex = 45
        Me.TextBox7.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(58, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "mAs"
        Me.Label7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(165, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Ingrese el FSD"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(91, 115)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(45, 21)
        Me.TextBox5.TabIndex = 13
        Me.TextBox5.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Ingrese KV"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(148, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Tiempo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(91, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 21)
        Me.TextBox1.TabIndex = 5
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Location = New System.Drawing.Point(41, 79)
        Me.ToggleSwitch1.MenuManager = Me.RibbonControl
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.OffText = "mA"
        Me.ToggleSwitch1.Properties.OnText = "mAs"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(95, 24)
        Me.ToggleSwitch1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "mA"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(249, 27)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 21)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(195, 115)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(45, 21)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(91, 115)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(45, 21)
        Me.TextBox3.TabIndex = 9
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(467, 615)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(81, 23)
        Me.SimpleButton1.TabIndex = 16
        Me.SimpleButton1.Text = "CALCULAR"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(629, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Variable A"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(629, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Variable B"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(629, 179)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Variable C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(659, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "BSF"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(650, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "DPFC"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(657, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "FDD"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(900, 204)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "BRAVATRO"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(793, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(139, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Dosis @ FSD + DPFC (mGy)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(754, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(178, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Dosis @ FDD (80cm) del punto focal"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(810, 166)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 13)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Rendimiento (mGy/mAs)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(854, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(78, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Distancia Focal"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "var_a", True))
        Me.Label20.Location = New System.Drawing.Point(690, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 14)
        Me.Label20.TabIndex = 29
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TuboBindingSource
        '
        Me.TuboBindingSource.DataMember = "tubo"
        Me.TuboBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "var_b", True))
        Me.Label21.Location = New System.Drawing.Point(690, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 14)
        Me.Label21.TabIndex = 30
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "var_c", True))
        Me.Label22.Location = New System.Drawing.Point(690, 178)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 14)
        Me.Label22.TabIndex = 31
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "fdd", True))
        Me.Label23.Location = New System.Drawing.Point(690, 190)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 14)
        Me.Label23.TabIndex = 32
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "dpfc", True))
        Me.Label24.Location = New System.Drawing.Point(690, 203)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 14)
        Me.Label24.TabIndex = 33
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "bsf", True))
        Me.Label25.Location = New System.Drawing.Point(690, 216)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 14)
        Me.Label25.TabIndex = 34
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(938, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 14)
        Me.Label26.TabIndex = 35
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(938, 166)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 14)
        Me.Label27.TabIndex = 36
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(938, 177)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 14)
        Me.Label28.TabIndex = 37
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(938, 189)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 14)
        Me.Label29.TabIndex = 38
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(938, 202)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 14)
        Me.Label30.TabIndex = 39
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TipoequipoBindingSource
        '
        Me.TipoequipoBindingSource.DataMember = "tipo_equipo"
        Me.TipoequipoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'GarrariaDataSet
        '
        Me.GarrariaDataSet.DataSetName = "garrariaDataSet"
        Me.GarrariaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tipo_equipoTableAdapter
        '
        Me.Tipo_equipoTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(357, 478)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(87, 160)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Anodo Filtro"
        Me.GroupBox2.Visible = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(15, 132)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton6.TabIndex = 50
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "W/AG"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(15, 110)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(53, 17)
        Me.RadioButton5.TabIndex = 49
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "W/RH"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(15, 88)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton4.TabIndex = 48
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RH/AL"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(15, 66)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton3.TabIndex = 47
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RH/RH"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(15, 44)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton2.TabIndex = 46
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "MO/RH"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton1.TabIndex = 45
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "MO/MO"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(1056, 213)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(58, 14)
        Me.Label38.TabIndex = 57
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(1056, 200)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 14)
        Me.Label39.TabIndex = 56
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(1056, 187)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 14)
        Me.Label40.TabIndex = 55
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "sid", True))
        Me.Label41.Location = New System.Drawing.Point(1056, 175)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 14)
        Me.Label41.TabIndex = 54
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(1056, 162)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(58, 14)
        Me.Label42.TabIndex = 53
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(1056, 149)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(58, 14)
        Me.Label43.TabIndex = 52
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1028, 214)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 13)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "DG"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(1036, 201)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(14, 13)
        Me.Label45.TabIndex = 50
        Me.Label45.Text = "C"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(1036, 189)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(14, 13)
        Me.Label46.TabIndex = 49
        Me.Label46.Text = "G"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(1026, 175)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 48
        Me.Label47.Text = "SID"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(1002, 163)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 13)
        Me.Label48.TabIndex = 47
        Me.Label48.Text = "Factor S"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(1025, 149)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(25, 13)
        Me.Label49.TabIndex = 46
        Me.Label49.Text = "HVL"
        '
        'TuboTableAdapter
        '
        Me.TuboTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.TimeEdit1)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.TextEdit1)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(524, 100)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Turno"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "hora_fin", True))
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(434, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(0, 13)
        Me.Label58.TabIndex = 11
        '
        'TurnoBindingSource
        '
        Me.TurnoBindingSource.DataMember = "turno"
        Me.TurnoBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "hora_inicio", True))
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(434, 46)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 13)
        Me.Label59.TabIndex = 10
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "fecha", True))
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(434, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(0, 13)
        Me.Label60.TabIndex = 9
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(390, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 13)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Hasta:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(388, 46)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 13)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "Desde:"
        '
        'TimeEdit1
        '
        Me.TimeEdit1.EditValue = Nothing
        Me.TimeEdit1.Location = New System.Drawing.Point(437, 67)
        Me.TimeEdit1.MenuManager = Me.RibbonControl
        Me.TimeEdit1.Name = "TimeEdit1"
        Me.TimeEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.TimeEdit1.Properties.Mask.EditMask = "t"
        Me.TimeEdit1.Size = New System.Drawing.Size(80, 20)
        Me.TimeEdit1.TabIndex = 156
        Me.TimeEdit1.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(388, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 13)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "Fecha:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.EquipoBindingSource
        Me.ComboBox3.DisplayMember = "nombre"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(71, 66)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(275, 21)
        Me.ComboBox3.TabIndex = 154
        Me.ComboBox3.ValueMember = "nombre"
        Me.ComboBox3.Visible = False
        '
        'EquipoBindingSource
        '
        Me.EquipoBindingSource.DataMember = "equipo"
        Me.EquipoBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = Nothing
        Me.TextEdit1.Location = New System.Drawing.Point(437, 43)
        Me.TextEdit1.MenuManager = Me.RibbonControl
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TextEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.TextEdit1.Properties.Mask.EditMask = "t"
        Me.TextEdit1.Size = New System.Drawing.Size(80, 20)
        Me.TextEdit1.TabIndex = 155
        Me.TextEdit1.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "equipo", True))
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(72, 72)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(0, 13)
        Me.Label54.TabIndex = 5
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(434, 22)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(44, 13)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "Label72"
        Me.Label72.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "sede", True))
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(72, 46)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(0, 13)
        Me.Label53.TabIndex = 4
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(72, 46)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(44, 13)
        Me.Label70.TabIndex = 13
        Me.Label70.Text = "Label70"
        Me.Label70.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TurnoBindingSource, "tecnico", True))
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(72, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(0, 13)
        Me.Label52.TabIndex = 3
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(72, 22)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(44, 13)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "Label69"
        Me.Label69.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(43, 13)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Equipo:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 46)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Sede:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Tecnólogo:"
        '
        'TurnoTableAdapter
        '
        Me.TurnoTableAdapter.ClearBeforeFill = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipoBindingSource, "tipo_equipo", True))
        Me.Label61.Location = New System.Drawing.Point(878, 632)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 13)
        Me.Label61.TabIndex = 61
        Me.Label61.Text = "Label61"
        '
        'EquipoTableAdapter
        '
        Me.EquipoTableAdapter.ClearBeforeFill = True
        '
        'TecnicaTableAdapter
        '
        Me.TecnicaTableAdapter.ClearBeforeFill = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(31, 298)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(33, 13)
        Me.Label62.TabIndex = 63
        Me.Label62.Text = "CUPS"
        Me.Label62.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.DataSource = Me.CodigoscupsBindingSource
        Me.ComboBox2.DisplayMember = "codigo"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(70, 294)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox2.TabIndex = 64
        Me.ComboBox2.ValueMember = "codigo"
        Me.ComboBox2.Visible = False
        '
        'CodigoscupsBindingSource
        '
        Me.CodigoscupsBindingSource.DataMember = "codigos_cups"
        Me.CodigoscupsBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'Codigos_cupsTableAdapter
        '
        Me.Codigos_cupsTableAdapter.ClearBeforeFill = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CodigoscupsBindingSource, "codigo", True))
        Me.Label63.Location = New System.Drawing.Point(1070, 632)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 13)
        Me.Label63.TabIndex = 65
        Me.Label63.Text = "Label63"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(430, 267)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton7.TabIndex = 67
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Técnica"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(497, 267)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton8.TabIndex = 68
        Me.RadioButton8.Text = "CUPS"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'ProcedimientoBindingSource
        '
        Me.ProcedimientoBindingSource.DataMember = "procedimiento"
        Me.ProcedimientoBindingSource.DataSource = Me.GarrariaDataSet
        '
        'ProcedimientoTableAdapter
        '
        Me.ProcedimientoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.activacionesTableAdapter = Nothing
        Me.TableAdapterManager.actualizacionTableAdapter = Nothing
        Me.TableAdapterManager.AppointmentsTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ciudadTableAdapter = Nothing
        Me.TableAdapterManager.cmayorTableAdapter = Nothing
        Me.TableAdapterManager.cmenorTableAdapter = Nothing
        Me.TableAdapterManager.codigos_cupsTableAdapter = Me.Codigos_cupsTableAdapter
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
        Me.TableAdapterManager.procedimientoTableAdapter = Me.ProcedimientoTableAdapter
        Me.TableAdapterManager.referenciaTableAdapter = Nothing
        Me.TableAdapterManager.ResourcesTableAdapter = Nothing
        Me.TableAdapterManager.sedeTableAdapter = Nothing
        Me.TableAdapterManager.soporteTableAdapter = Nothing
        Me.TableAdapterManager.tecnicaTableAdapter = Me.TecnicaTableAdapter
        Me.TableAdapterManager.tipo_docTableAdapter = Nothing
        Me.TableAdapterManager.tipo_equipoTableAdapter = Me.Tipo_equipoTableAdapter
        Me.TableAdapterManager.tuboTableAdapter = Me.TuboTableAdapter
        Me.TableAdapterManager.turnoTableAdapter = Me.TurnoTableAdapter
        Me.TableAdapterManager.UpdateOrder = SOLDERIO.garrariaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuarioTableAdapter = Nothing
        '
        'Label64
        '
        Me.Label64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CodigoscupsBindingSource, "descripcion", True))
        Me.Label64.Location = New System.Drawing.Point(169, 298)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(238, 39)
        Me.Label64.TabIndex = 71
        Me.Label64.Text = "Label64"
        Me.Label64.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.GBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(618, 248)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(257, 397)
        Me.GridControl1.TabIndex = 73
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GBindingSource
        '
        Me.GBindingSource.DataMember = "g"
        Me.GBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcompresion, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colcompresion
        '
        Me.colcompresion.FieldName = "compresion"
        Me.colcompresion.Name = "colcompresion"
        Me.colcompresion.Visible = True
        Me.colcompresion.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "0,3"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "0,31"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "0,32"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "0,33"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "0,34"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "0,35"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "0,36"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "0,37"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "0,38"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "0,39"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "0,4"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 11
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "0,41"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        '
        'GridColumn13
        '
        Me.GridColumn13.FieldName = "0,42"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        '
        'GridColumn14
        '
        Me.GridColumn14.FieldName = "0,43"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 14
        '
        'GridColumn15
        '
        Me.GridColumn15.FieldName = "0,44"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 15
        '
        'GridColumn16
        '
        Me.GridColumn16.FieldName = "0,45"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 16
        '
        'GridColumn17
        '
        Me.GridColumn17.FieldName = "0,46"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 17
        '
        'GridColumn18
        '
        Me.GridColumn18.FieldName = "0,47"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 18
        '
        'GridColumn19
        '
        Me.GridColumn19.FieldName = "0,48"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 19
        '
        'GridColumn20
        '
        Me.GridColumn20.FieldName = "0,49"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 20
        '
        'GridColumn21
        '
        Me.GridColumn21.FieldName = "0,5"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 21
        '
        'GridColumn22
        '
        Me.GridColumn22.FieldName = "0,51"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 22
        '
        'GridColumn23
        '
        Me.GridColumn23.FieldName = "0,52"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 23
        '
        'GridColumn24
        '
        Me.GridColumn24.FieldName = "0,53"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 24
        '
        'GridColumn25
        '
        Me.GridColumn25.FieldName = "0,54"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 25
        '
        'GridColumn26
        '
        Me.GridColumn26.FieldName = "0,55"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 26
        '
        'GridColumn27
        '
        Me.GridColumn27.FieldName = "0,56"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 27
        '
        'GridColumn28
        '
        Me.GridColumn28.FieldName = "0,57"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 28
        '
        'GridColumn29
        '
        Me.GridColumn29.FieldName = "0,58"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 29
        '
        'GridColumn30
        '
        Me.GridColumn30.FieldName = "0,59"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 30
        '
        'GridColumn31
        '
        Me.GridColumn31.FieldName = "0,6"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 31
        '
        'GridColumn32
        '
        Me.GridColumn32.FieldName = "0,61"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 32
        '
        'GridColumn33
        '
        Me.GridColumn33.FieldName = "0,62"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 33
        '
        'GridColumn34
        '
        Me.GridColumn34.FieldName = "0,63"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 34
        '
        'GridColumn35
        '
        Me.GridColumn35.FieldName = "0,64"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 35
        '
        'GridColumn36
        '
        Me.GridColumn36.FieldName = "0,65"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 36
        '
        'GridColumn37
        '
        Me.GridColumn37.FieldName = "0,66"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 37
        '
        'GridColumn38
        '
        Me.GridColumn38.FieldName = "0,67"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 38
        '
        'GridColumn39
        '
        Me.GridColumn39.FieldName = "0,68"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 39
        '
        'GridColumn40
        '
        Me.GridColumn40.FieldName = "0,69"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 40
        '
        'GridColumn41
        '
        Me.GridColumn41.FieldName = "0,7"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 41
        '
        'GridColumn42
        '
        Me.GridColumn42.FieldName = "0,71"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 42
        '
        'GridColumn43
        '
        Me.GridColumn43.FieldName = "0,72"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 43
        '
        'GridColumn44
        '
        Me.GridColumn44.FieldName = "0,73"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 44
        '
        'GridColumn45
        '
        Me.GridColumn45.FieldName = "0,74"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 45
        '
        'GridColumn46
        '
        Me.GridColumn46.FieldName = "0,75"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 46
        '
        'GridColumn47
        '
        Me.GridColumn47.FieldName = "0,76"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 47
        '
        'GridColumn48
        '
        Me.GridColumn48.FieldName = "0,77"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 48
        '
        'GridColumn49
        '
        Me.GridColumn49.FieldName = "0,78"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 49
        '
        'GridColumn50
        '
        Me.GridColumn50.FieldName = "0,79"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 50
        '
        'GridColumn51
        '
        Me.GridColumn51.FieldName = "0,8"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 51
        '
        'GTableAdapter
        '
        Me.GTableAdapter.ClearBeforeFill = True
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CmenorBindingSource
        Me.GridControl2.Location = New System.Drawing.Point(881, 248)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.RibbonControl
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(233, 397)
        Me.GridControl2.TabIndex = 74
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'CmenorBindingSource
        '
        Me.CmenorBindingSource.DataMember = "cmenor"
        Me.CmenorBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn85, Me.GridColumn86, Me.GridColumn87, Me.GridColumn88, Me.GridColumn89, Me.GridColumn90, Me.GridColumn91, Me.GridColumn92, Me.GridColumn93, Me.GridColumn94, Me.GridColumn95, Me.GridColumn96, Me.GridColumn97, Me.GridColumn98, Me.GridColumn99, Me.GridColumn100, Me.GridColumn101, Me.GridColumn102, Me.GridColumn103})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn52
        '
        Me.GridColumn52.FieldName = "compresion"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 0
        '
        'GridColumn53
        '
        Me.GridColumn53.FieldName = "0,3"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 1
        '
        'GridColumn54
        '
        Me.GridColumn54.FieldName = "0,31"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 2
        '
        'GridColumn55
        '
        Me.GridColumn55.FieldName = "0,32"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 3
        '
        'GridColumn56
        '
        Me.GridColumn56.FieldName = "0,33"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 4
        '
        'GridColumn57
        '
        Me.GridColumn57.FieldName = "0,34"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 5
        '
        'GridColumn58
        '
        Me.GridColumn58.FieldName = "0,35"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 6
        '
        'GridColumn59
        '
        Me.GridColumn59.FieldName = "0,36"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 7
        '
        'GridColumn60
        '
        Me.GridColumn60.FieldName = "0,37"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 8
        '
        'GridColumn61
        '
        Me.GridColumn61.FieldName = "0,38"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 9
        '
        'GridColumn62
        '
        Me.GridColumn62.FieldName = "0,39"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 10
        '
        'GridColumn63
        '
        Me.GridColumn63.FieldName = "0,4"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 11
        '
        'GridColumn64
        '
        Me.GridColumn64.FieldName = "0,41"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 12
        '
        'GridColumn65
        '
        Me.GridColumn65.FieldName = "0,42"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 13
        '
        'GridColumn66
        '
        Me.GridColumn66.FieldName = "0,43"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 14
        '
        'GridColumn67
        '
        Me.GridColumn67.FieldName = "0,44"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 15
        '
        'GridColumn68
        '
        Me.GridColumn68.FieldName = "0,45"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 16
        '
        'GridColumn69
        '
        Me.GridColumn69.FieldName = "0,46"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 17
        '
        'GridColumn70
        '
        Me.GridColumn70.FieldName = "0,47"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 18
        '
        'GridColumn71
        '
        Me.GridColumn71.FieldName = "0,48"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 19
        '
        'GridColumn72
        '
        Me.GridColumn72.FieldName = "0,49"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 20
        '
        'GridColumn73
        '
        Me.GridColumn73.FieldName = "0,5"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 21
        '
        'GridColumn74
        '
        Me.GridColumn74.FieldName = "0,51"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 22
        '
        'GridColumn75
        '
        Me.GridColumn75.FieldName = "0,52"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 23
        '
        'GridColumn76
        '
        Me.GridColumn76.FieldName = "0,53"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 24
        '
        'GridColumn77
        '
        Me.GridColumn77.FieldName = "0,54"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 25
        '
        'GridColumn78
        '
        Me.GridColumn78.FieldName = "0,55"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 26
        '
        'GridColumn79
        '
        Me.GridColumn79.FieldName = "0,56"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 27
        '
        'GridColumn80
        '
        Me.GridColumn80.FieldName = "0,57"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.Visible = True
        Me.GridColumn80.VisibleIndex = 28
        '
        'GridColumn81
        '
        Me.GridColumn81.FieldName = "0,58"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 29
        '
        'GridColumn82
        '
        Me.GridColumn82.FieldName = "0,59"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 30
        '
        'GridColumn83
        '
        Me.GridColumn83.FieldName = "0,6"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.Visible = True
        Me.GridColumn83.VisibleIndex = 31
        '
        'GridColumn84
        '
        Me.GridColumn84.FieldName = "0,61"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.Visible = True
        Me.GridColumn84.VisibleIndex = 32
        '
        'GridColumn85
        '
        Me.GridColumn85.FieldName = "0,62"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.Visible = True
        Me.GridColumn85.VisibleIndex = 33
        '
        'GridColumn86
        '
        Me.GridColumn86.FieldName = "0,63"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.Visible = True
        Me.GridColumn86.VisibleIndex = 34
        '
        'GridColumn87
        '
        Me.GridColumn87.FieldName = "0,64"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.Visible = True
        Me.GridColumn87.VisibleIndex = 35
        '
        'GridColumn88
        '
        Me.GridColumn88.FieldName = "0,65"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.Visible = True
        Me.GridColumn88.VisibleIndex = 36
        '
        'GridColumn89
        '
        Me.GridColumn89.FieldName = "0,66"
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.Visible = True
        Me.GridColumn89.VisibleIndex = 37
        '
        'GridColumn90
        '
        Me.GridColumn90.FieldName = "0,67"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.Visible = True
        Me.GridColumn90.VisibleIndex = 38
        '
        'GridColumn91
        '
        Me.GridColumn91.FieldName = "0,68"
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.Visible = True
        Me.GridColumn91.VisibleIndex = 39
        '
        'GridColumn92
        '
        Me.GridColumn92.FieldName = "0,69"
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.Visible = True
        Me.GridColumn92.VisibleIndex = 40
        '
        'GridColumn93
        '
        Me.GridColumn93.FieldName = "0,7"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.Visible = True
        Me.GridColumn93.VisibleIndex = 41
        '
        'GridColumn94
        '
        Me.GridColumn94.FieldName = "0,71"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.Visible = True
        Me.GridColumn94.VisibleIndex = 42
        '
        'GridColumn95
        '
        Me.GridColumn95.FieldName = "0,72"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.Visible = True
        Me.GridColumn95.VisibleIndex = 43
        '
        'GridColumn96
        '
        Me.GridColumn96.FieldName = "0,73"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.Visible = True
        Me.GridColumn96.VisibleIndex = 44
        '
        'GridColumn97
        '
        Me.GridColumn97.FieldName = "0,74"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.Visible = True
        Me.GridColumn97.VisibleIndex = 45
        '
        'GridColumn98
        '
        Me.GridColumn98.FieldName = "0,75"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.Visible = True
        Me.GridColumn98.VisibleIndex = 46
        '
        'GridColumn99
        '
        Me.GridColumn99.FieldName = "0,76"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.Visible = True
        Me.GridColumn99.VisibleIndex = 47
        '
        'GridColumn100
        '
        Me.GridColumn100.FieldName = "0,77"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.Visible = True
        Me.GridColumn100.VisibleIndex = 48
        '
        'GridColumn101
        '
        Me.GridColumn101.FieldName = "0,78"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.Visible = True
        Me.GridColumn101.VisibleIndex = 49
        '
        'GridColumn102
        '
        Me.GridColumn102.FieldName = "0,79"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.Visible = True
        Me.GridColumn102.VisibleIndex = 50
        '
        'GridColumn103
        '
        Me.GridColumn103.FieldName = "0,8"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.Visible = True
        Me.GridColumn103.VisibleIndex = 51
        '
        'CmenorTableAdapter
        '
        Me.CmenorTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(609, 149)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(709, 505)
        Me.PictureBox1.TabIndex = 76
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label146)
        Me.GroupBox4.Controls.Add(Me.Label147)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Location = New System.Drawing.Point(24, 331)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(524, 73)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Paciente"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacienteBindingSource, "genero", True))
        Me.Label146.Location = New System.Drawing.Point(429, 22)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(0, 13)
        Me.Label146.TabIndex = 15
        Me.Label146.Visible = False
        '
        'PacienteBindingSource
        '
        Me.PacienteBindingSource.DataMember = "paciente"
        Me.PacienteBindingSource.DataSource = Me.GarrariaDataSet
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(377, 22)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(46, 13)
        Me.Label147.TabIndex = 14
        Me.Label147.Text = "Genero:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(430, 46)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(0, 13)
        Me.Label77.TabIndex = 13
        Me.Label77.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacienteBindingSource, "nombre", True))
        Me.Label76.Location = New System.Drawing.Point(97, 46)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(0, 13)
        Me.Label76.TabIndex = 12
        Me.Label76.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacienteBindingSource, "documento", True))
        Me.Label75.Location = New System.Drawing.Point(97, 22)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(0, 13)
        Me.Label75.TabIndex = 11
        Me.Label75.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(388, 46)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(35, 13)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "Edad:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 46)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(48, 13)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "Nombre:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 22)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(85, 13)
        Me.Label67.TabIndex = 8
        Me.Label67.Text = "No. Documento:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EquipoBindingSource, "nombre", True))
        Me.Label68.Location = New System.Drawing.Point(810, 614)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(44, 13)
        Me.Label68.TabIndex = 80
        Me.Label68.Text = "Label68"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(1135, 188)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 13)
        Me.Label78.TabIndex = 84
        Me.Label78.Text = "Variable C"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(1135, 175)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(54, 13)
        Me.Label79.TabIndex = 83
        Me.Label79.Text = "Variable B"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(1135, 162)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(55, 13)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = "Variable A"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(1135, 150)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 13)
        Me.Label81.TabIndex = 85
        Me.Label81.Text = "MO/MO"
        '
        'Label82
        '
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc1", True))
        Me.Label82.Location = New System.Drawing.Point(1196, 188)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(106, 14)
        Me.Label82.TabIndex = 88
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb1", True))
        Me.Label83.Location = New System.Drawing.Point(1196, 175)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(106, 14)
        Me.Label83.TabIndex = 87
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara1", True))
        Me.Label84.Location = New System.Drawing.Point(1196, 162)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(106, 14)
        Me.Label84.TabIndex = 86
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc2", True))
        Me.Label85.Location = New System.Drawing.Point(1196, 274)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(106, 14)
        Me.Label85.TabIndex = 95
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label86
        '
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb2", True))
        Me.Label86.Location = New System.Drawing.Point(1196, 261)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(106, 14)
        Me.Label86.TabIndex = 94
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara2", True))
        Me.Label87.Location = New System.Drawing.Point(1196, 248)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(106, 14)
        Me.Label87.TabIndex = 93
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(1135, 236)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(47, 13)
        Me.Label88.TabIndex = 92
        Me.Label88.Text = "MO/RH"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(1135, 274)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 13)
        Me.Label89.TabIndex = 91
        Me.Label89.Text = "Variable C"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(1135, 261)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(54, 13)
        Me.Label90.TabIndex = 90
        Me.Label90.Text = "Variable B"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(1135, 248)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(55, 13)
        Me.Label91.TabIndex = 89
        Me.Label91.Text = "Variable A"
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc3", True))
        Me.Label92.Location = New System.Drawing.Point(1196, 357)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(106, 14)
        Me.Label92.TabIndex = 102
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label93
        '
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb3", True))
        Me.Label93.Location = New System.Drawing.Point(1196, 344)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(106, 14)
        Me.Label93.TabIndex = 101
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara3", True))
        Me.Label94.Location = New System.Drawing.Point(1196, 331)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(106, 14)
        Me.Label94.TabIndex = 100
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(1135, 319)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(45, 13)
        Me.Label95.TabIndex = 99
        Me.Label95.Text = "RH/RH"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(1135, 357)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(55, 13)
        Me.Label96.TabIndex = 98
        Me.Label96.Text = "Variable C"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(1135, 344)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 13)
        Me.Label97.TabIndex = 97
        Me.Label97.Text = "Variable B"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(1135, 331)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(55, 13)
        Me.Label98.TabIndex = 96
        Me.Label98.Text = "Variable A"
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc4", True))
        Me.Label99.Location = New System.Drawing.Point(1196, 440)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(106, 14)
        Me.Label99.TabIndex = 109
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb4", True))
        Me.Label100.Location = New System.Drawing.Point(1196, 427)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(106, 14)
        Me.Label100.TabIndex = 108
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara4", True))
        Me.Label101.Location = New System.Drawing.Point(1196, 414)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(106, 14)
        Me.Label101.TabIndex = 107
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(1135, 402)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(43, 13)
        Me.Label102.TabIndex = 106
        Me.Label102.Text = "RH/AL"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(1135, 440)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(55, 13)
        Me.Label103.TabIndex = 105
        Me.Label103.Text = "Variable C"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(1135, 427)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(54, 13)
        Me.Label104.TabIndex = 104
        Me.Label104.Text = "Variable B"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(1135, 414)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(55, 13)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "Variable A"
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc5", True))
        Me.Label106.Location = New System.Drawing.Point(1196, 526)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(106, 14)
        Me.Label106.TabIndex = 116
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb5", True))
        Me.Label107.Location = New System.Drawing.Point(1196, 513)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(106, 14)
        Me.Label107.TabIndex = 115
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara5", True))
        Me.Label108.Location = New System.Drawing.Point(1196, 500)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(106, 14)
        Me.Label108.TabIndex = 114
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(1135, 488)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(40, 13)
        Me.Label109.TabIndex = 113
        Me.Label109.Text = "W/RH"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(1135, 526)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(55, 13)
        Me.Label110.TabIndex = 112
        Me.Label110.Text = "Variable C"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(1135, 513)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(54, 13)
        Me.Label111.TabIndex = 111
        Me.Label111.Text = "Variable B"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(1135, 500)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(55, 13)
        Me.Label112.TabIndex = 110
        Me.Label112.Text = "Variable A"
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varc6", True))
        Me.Label113.Location = New System.Drawing.Point(1196, 614)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(106, 14)
        Me.Label113.TabIndex = 123
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "varb6", True))
        Me.Label114.Location = New System.Drawing.Point(1196, 601)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(106, 14)
        Me.Label114.TabIndex = 122
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vara6", True))
        Me.Label115.Location = New System.Drawing.Point(1196, 588)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(106, 14)
        Me.Label115.TabIndex = 121
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(1135, 576)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(40, 13)
        Me.Label116.TabIndex = 120
        Me.Label116.Text = "W/AG"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(1135, 614)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(55, 13)
        Me.Label117.TabIndex = 119
        Me.Label117.Text = "Variable C"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(1135, 601)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(54, 13)
        Me.Label118.TabIndex = 118
        Me.Label118.Text = "Variable B"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(1135, 588)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(55, 13)
        Me.Label119.TabIndex = 117
        Me.Label119.Text = "Variable A"
        '
        'Label120
        '
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare1", True))
        Me.Label120.Location = New System.Drawing.Point(1196, 214)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(106, 14)
        Me.Label120.TabIndex = 128
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label121
        '
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard1", True))
        Me.Label121.Location = New System.Drawing.Point(1196, 201)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(106, 14)
        Me.Label121.TabIndex = 127
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(1135, 214)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(54, 13)
        Me.Label122.TabIndex = 126
        Me.Label122.Text = "Variable E"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(1135, 201)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(55, 13)
        Me.Label123.TabIndex = 125
        Me.Label123.Text = "Variable D"
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare2", True))
        Me.Label124.Location = New System.Drawing.Point(1196, 300)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(106, 14)
        Me.Label124.TabIndex = 132
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label125
        '
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard2", True))
        Me.Label125.Location = New System.Drawing.Point(1196, 287)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(106, 14)
        Me.Label125.TabIndex = 131
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(1135, 300)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(54, 13)
        Me.Label126.TabIndex = 130
        Me.Label126.Text = "Variable E"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(1135, 287)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(55, 13)
        Me.Label127.TabIndex = 129
        Me.Label127.Text = "Variable D"
        '
        'Label128
        '
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare3", True))
        Me.Label128.Location = New System.Drawing.Point(1196, 383)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(106, 14)
        Me.Label128.TabIndex = 136
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label129
        '
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard3", True))
        Me.Label129.Location = New System.Drawing.Point(1196, 370)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(106, 14)
        Me.Label129.TabIndex = 135
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(1135, 383)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(54, 13)
        Me.Label130.TabIndex = 134
        Me.Label130.Text = "Variable E"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(1135, 370)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(55, 13)
        Me.Label131.TabIndex = 133
        Me.Label131.Text = "Variable D"
        '
        'Label132
        '
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare4", True))
        Me.Label132.Location = New System.Drawing.Point(1196, 466)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(106, 14)
        Me.Label132.TabIndex = 140
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label133
        '
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard4", True))
        Me.Label133.Location = New System.Drawing.Point(1196, 453)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(106, 14)
        Me.Label133.TabIndex = 139
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(1135, 466)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(54, 13)
        Me.Label134.TabIndex = 138
        Me.Label134.Text = "Variable E"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(1135, 453)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(55, 13)
        Me.Label135.TabIndex = 137
        Me.Label135.Text = "Variable D"
        '
        'Label136
        '
        Me.Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label136.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare5", True))
        Me.Label136.Location = New System.Drawing.Point(1196, 550)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(106, 14)
        Me.Label136.TabIndex = 144
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label137
        '
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard5", True))
        Me.Label137.Location = New System.Drawing.Point(1196, 537)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(106, 14)
        Me.Label137.TabIndex = 143
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(1135, 550)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(54, 13)
        Me.Label138.TabIndex = 142
        Me.Label138.Text = "Variable E"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(1135, 537)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(55, 13)
        Me.Label139.TabIndex = 141
        Me.Label139.Text = "Variable D"
        '
        'Label140
        '
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vare6", True))
        Me.Label140.Location = New System.Drawing.Point(1196, 640)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(106, 14)
        Me.Label140.TabIndex = 148
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label141
        '
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "vard6", True))
        Me.Label141.Location = New System.Drawing.Point(1196, 627)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(106, 14)
        Me.Label141.TabIndex = 147
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(1135, 640)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(54, 13)
        Me.Label142.TabIndex = 146
        Me.Label142.Text = "Variable E"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(1135, 627)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(55, 13)
        Me.Label143.TabIndex = 145
        Me.Label143.Text = "Variable D"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TuboBindingSource, "serial", True))
        Me.Label144.Location = New System.Drawing.Point(960, 632)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(50, 13)
        Me.Label144.TabIndex = 150
        Me.Label144.Text = "Label144"
        '
        'PacienteTableAdapter
        '
        Me.PacienteTableAdapter.ClearBeforeFill = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PacienteBindingSource, "fecha_nacimiento", True))
        Me.Label145.Location = New System.Drawing.Point(1016, 632)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(50, 13)
        Me.Label145.TabIndex = 152
        Me.Label145.Text = "Label145"
        '
        'Label71
        '
        Me.Label71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cups_equiposBindingSource, "desc_cup", True))
        Me.Label71.Location = New System.Drawing.Point(169, 298)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(238, 39)
        Me.Label71.TabIndex = 159
        Me.Label71.Text = "Label71"
        Me.Label71.Visible = False
        '
        'Cups_equiposBindingSource
        '
        Me.Cups_equiposBindingSource.DataMember = "cups_equipos"
        Me.Cups_equiposBindingSource.DataSource = Me.GarrariaDataSet
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.DataSource = Me.Cups_equiposBindingSource
        Me.ComboBox4.DisplayMember = "cod_cup"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(70, 294)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox4.TabIndex = 158
        Me.ComboBox4.ValueMember = "cod_cup"
        Me.ComboBox4.Visible = False
        '
        'Cups_equiposTableAdapter
        '
        Me.Cups_equiposTableAdapter.ClearBeforeFill = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cups_equiposBindingSource, "cod_cup", True))
        Me.Label73.Location = New System.Drawing.Point(810, 632)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(44, 13)
        Me.Label73.TabIndex = 161
        Me.Label73.Text = "Label73"
        '
        'lbldia
        '
        Me.lbldia.AutoSize = True
        Me.lbldia.Location = New System.Drawing.Point(615, 633)
        Me.lbldia.Name = "lbldia"
        Me.lbldia.Size = New System.Drawing.Size(21, 13)
        Me.lbldia.TabIndex = 163
        Me.lbldia.Text = "dia"
        '
        'lblmes
        '
        Me.lblmes.AutoSize = True
        Me.lblmes.Location = New System.Drawing.Point(665, 633)
        Me.lblmes.Name = "lblmes"
        Me.lblmes.Size = New System.Drawing.Size(26, 13)
        Me.lblmes.TabIndex = 164
        Me.lblmes.Text = "mes"
        '
        'lblaño
        '
        Me.lblaño.AutoSize = True
        Me.lblaño.Location = New System.Drawing.Point(721, 633)
        Me.lblaño.Name = "lblaño"
        Me.lblaño.Size = New System.Drawing.Size(25, 13)
        Me.lblaño.TabIndex = 165
        Me.lblaño.Text = "año"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CmayorBindingSource
        Me.GridControl3.Location = New System.Drawing.Point(881, 248)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.MenuManager = Me.RibbonControl
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(233, 390)
        Me.GridControl3.TabIndex = 167
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'CmayorBindingSource
        '
        Me.CmayorBindingSource.DataMember = "cmayor"
        Me.CmayorBindingSource.DataSource = Me.GarrariaDataSet1
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcompresion1, Me.GridColumn104, Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn108, Me.GridColumn109, Me.GridColumn110, Me.GridColumn111, Me.GridColumn112, Me.GridColumn113, Me.GridColumn114, Me.GridColumn115, Me.GridColumn116, Me.GridColumn117, Me.GridColumn118, Me.GridColumn119, Me.GridColumn120, Me.GridColumn121, Me.GridColumn122, Me.GridColumn123, Me.GridColumn124, Me.GridColumn125, Me.GridColumn126, Me.GridColumn127, Me.GridColumn128, Me.GridColumn129, Me.GridColumn130, Me.GridColumn131, Me.GridColumn132, Me.GridColumn133, Me.GridColumn134, Me.GridColumn135, Me.GridColumn136, Me.GridColumn137, Me.GridColumn138, Me.GridColumn139, Me.GridColumn140, Me.GridColumn141, Me.GridColumn142, Me.GridColumn143, Me.GridColumn144, Me.GridColumn145, Me.GridColumn146, Me.GridColumn147, Me.GridColumn148, Me.GridColumn149, Me.GridColumn150, Me.GridColumn151, Me.GridColumn152, Me.GridColumn153, Me.GridColumn154})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowFilter = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsCustomization.AllowMergedGrouping = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView3.OptionsCustomization.AllowSort = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colcompresion1
        '
        Me.colcompresion1.FieldName = "compresion"
        Me.colcompresion1.Name = "colcompresion1"
        Me.colcompresion1.Visible = True
        Me.colcompresion1.VisibleIndex = 0
        '
        'GridColumn104
        '
        Me.GridColumn104.FieldName = "0,3"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.Visible = True
        Me.GridColumn104.VisibleIndex = 1
        '
        'GridColumn105
        '
        Me.GridColumn105.FieldName = "0,31"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.Visible = True
        Me.GridColumn105.VisibleIndex = 2
        '
        'GridColumn106
        '
        Me.GridColumn106.FieldName = "0,32"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.Visible = True
        Me.GridColumn106.VisibleIndex = 3
        '
        'GridColumn107
        '
        Me.GridColumn107.FieldName = "0,33"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.Visible = True
        Me.GridColumn107.VisibleIndex = 4
        '
        'GridColumn108
        '
        Me.GridColumn108.FieldName = "0,34"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.Visible = True
        Me.GridColumn108.VisibleIndex = 5
        '
        'GridColumn109
        '
        Me.GridColumn109.FieldName = "0,35"
        Me.GridColumn109.Name = "GridColumn109"
        Me.GridColumn109.Visible = True
        Me.GridColumn109.VisibleIndex = 6
        '
        'GridColumn110
        '
        Me.GridColumn110.FieldName = "0,36"
        Me.GridColumn110.Name = "GridColumn110"
        Me.GridColumn110.Visible = True
        Me.GridColumn110.VisibleIndex = 7
        '
        'GridColumn111
        '
        Me.GridColumn111.FieldName = "0,37"
        Me.GridColumn111.Name = "GridColumn111"
        Me.GridColumn111.Visible = True
        Me.GridColumn111.VisibleIndex = 8
        '
        'GridColumn112
        '
        Me.GridColumn112.FieldName = "0,38"
        Me.GridColumn112.Name = "GridColumn112"
        Me.GridColumn112.Visible = True
        Me.GridColumn112.VisibleIndex = 9
        '
        'GridColumn113
        '
        Me.GridColumn113.FieldName = "0,39"
        Me.GridColumn113.Name = "GridColumn113"
        Me.GridColumn113.Visible = True
        Me.GridColumn113.VisibleIndex = 10
        '
        'GridColumn114
        '
        Me.GridColumn114.FieldName = "0,4"
        Me.GridColumn114.Name = "GridColumn114"
        Me.GridColumn114.Visible = True
        Me.GridColumn114.VisibleIndex = 11
        '
        'GridColumn115
        '
        Me.GridColumn115.FieldName = "0,41"
        Me.GridColumn115.Name = "GridColumn115"
        Me.GridColumn115.Visible = True
        Me.GridColumn115.VisibleIndex = 12
        '
        'GridColumn116
        '
        Me.GridColumn116.FieldName = "0,42"
        Me.GridColumn116.Name = "GridColumn116"
        Me.GridColumn116.Visible = True
        Me.GridColumn116.VisibleIndex = 13
        '
        'GridColumn117
        '
        Me.GridColumn117.FieldName = "0,43"
        Me.GridColumn117.Name = "GridColumn117"
        Me.GridColumn117.Visible = True
        Me.GridColumn117.VisibleIndex = 14
        '
        'GridColumn118
        '
        Me.GridColumn118.FieldName = "0,44"
        Me.GridColumn118.Name = "GridColumn118"
        Me.GridColumn118.Visible = True
        Me.GridColumn118.VisibleIndex = 15
        '
        'GridColumn119
        '
        Me.GridColumn119.FieldName = "0,45"
        Me.GridColumn119.Name = "GridColumn119"
        Me.GridColumn119.Visible = True
        Me.GridColumn119.VisibleIndex = 16
        '
        'GridColumn120
        '
        Me.GridColumn120.FieldName = "0,46"
        Me.GridColumn120.Name = "GridColumn120"
        Me.GridColumn120.Visible = True
        Me.GridColumn120.VisibleIndex = 17
        '
        'GridColumn121
        '
        Me.GridColumn121.FieldName = "0,47"
        Me.GridColumn121.Name = "GridColumn121"
        Me.GridColumn121.Visible = True
        Me.GridColumn121.VisibleIndex = 18
        '
        'GridColumn122
        '
        Me.GridColumn122.FieldName = "0,48"
        Me.GridColumn122.Name = "GridColumn122"
        Me.GridColumn122.Visible = True
        Me.GridColumn122.VisibleIndex = 19
        '
        'GridColumn123
        '
        Me.GridColumn123.FieldName = "0,49"
        Me.GridColumn123.Name = "GridColumn123"
        Me.GridColumn123.Visible = True
        Me.GridColumn123.VisibleIndex = 20
        '
        'GridColumn124
        '
        Me.GridColumn124.FieldName = "0,5"
        Me.GridColumn124.Name = "GridColumn124"
        Me.GridColumn124.Visible = True
        Me.GridColumn124.VisibleIndex = 21
        '
        'GridColumn125
        '
        Me.GridColumn125.FieldName = "0,51"
        Me.GridColumn125.Name = "GridColumn125"
        Me.GridColumn125.Visible = True
        Me.GridColumn125.VisibleIndex = 22
        '
        'GridColumn126
        '
        Me.GridColumn126.FieldName = "0,52"
        Me.GridColumn126.Name = "GridColumn126"
        Me.GridColumn126.Visible = True
        Me.GridColumn126.VisibleIndex = 23
        '
        'GridColumn127
        '
        Me.GridColumn127.FieldName = "0,53"
        Me.GridColumn127.Name = "GridColumn127"
        Me.GridColumn127.Visible = True
        Me.GridColumn127.VisibleIndex = 24
        '
        'GridColumn128
        '
        Me.GridColumn128.FieldName = "0,54"
        Me.GridColumn128.Name = "GridColumn128"
        Me.GridColumn128.Visible = True
        Me.GridColumn128.VisibleIndex = 25
        '
        'GridColumn129
        '
        Me.GridColumn129.FieldName = "0,55"
        Me.GridColumn129.Name = "GridColumn129"
        Me.GridColumn129.Visible = True
        Me.GridColumn129.VisibleIndex = 26
        '
        'GridColumn130
        '
        Me.GridColumn130.FieldName = "0,56"
        Me.GridColumn130.Name = "GridColumn130"
        Me.GridColumn130.Visible = True
        Me.GridColumn130.VisibleIndex = 27
        '
        'GridColumn131
        '
        Me.GridColumn131.FieldName = "0,57"
        Me.GridColumn131.Name = "GridColumn131"
        Me.GridColumn131.Visible = True
        Me.GridColumn131.VisibleIndex = 28
        '
        'GridColumn132
        '
        Me.GridColumn132.FieldName = "0,58"
        Me.GridColumn132.Name = "GridColumn132"
        Me.GridColumn132.Visible = True
        Me.GridColumn132.VisibleIndex = 29
        '
        'GridColumn133
        '
        Me.GridColumn133.FieldName = "0,59"
        Me.GridColumn133.Name = "GridColumn133"
        Me.GridColumn133.Visible = True
        Me.GridColumn133.VisibleIndex = 30
        '
        'GridColumn134
        '
        Me.GridColumn134.FieldName = "0,6"
        Me.GridColumn134.Name = "GridColumn134"
        Me.GridColumn134.Visible = True
        Me.GridColumn134.VisibleIndex = 31
        '
        'GridColumn135
        '
        Me.GridColumn135.FieldName = "0,61"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.Visible = True
        Me.GridColumn135.VisibleIndex = 32
        '
        'GridColumn136
        '
        Me.GridColumn136.FieldName = "0,62"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.Visible = True
        Me.GridColumn136.VisibleIndex = 33
        '
        'GridColumn137
        '
        Me.GridColumn137.FieldName = "0,63"
        Me.GridColumn137.Name = "GridColumn137"
        Me.GridColumn137.Visible = True
        Me.GridColumn137.VisibleIndex = 34
        '
        'GridColumn138
        '
        Me.GridColumn138.FieldName = "0,64"
        Me.GridColumn138.Name = "GridColumn138"
        Me.GridColumn138.Visible = True
        Me.GridColumn138.VisibleIndex = 35
        '
        'GridColumn139
        '
        Me.GridColumn139.FieldName = "0,65"
        Me.GridColumn139.Name = "GridColumn139"
        Me.GridColumn139.Visible = True
        Me.GridColumn139.VisibleIndex = 36
        '
        'GridColumn140
        '
        Me.GridColumn140.FieldName = "0,66"
        Me.GridColumn140.Name = "GridColumn140"
        Me.GridColumn140.Visible = True
        Me.GridColumn140.VisibleIndex = 37
        '
        'GridColumn141
        '
        Me.GridColumn141.FieldName = "0,67"
        Me.GridColumn141.Name = "GridColumn141"
        Me.GridColumn141.Visible = True
        Me.GridColumn141.VisibleIndex = 38
        '
        'GridColumn142
        '
        Me.GridColumn142.FieldName = "0,68"
        Me.GridColumn142.Name = "GridColumn142"
        Me.GridColumn142.Visible = True
        Me.GridColumn142.VisibleIndex = 39
        '
        'GridColumn143
        '
        Me.GridColumn143.FieldName = "0,69"
        Me.GridColumn143.Name = "GridColumn143"
        Me.GridColumn143.Visible = True
        Me.GridColumn143.VisibleIndex = 40
        '
        'GridColumn144
        '
        Me.GridColumn144.FieldName = "0,7"
        Me.GridColumn144.Name = "GridColumn144"
        Me.GridColumn144.Visible = True
        Me.GridColumn144.VisibleIndex = 41
        '
        'GridColumn145
        '
        Me.GridColumn145.FieldName = "0,71"
        Me.GridColumn145.Name = "GridColumn145"
        Me.GridColumn145.Visible = True
        Me.GridColumn145.VisibleIndex = 42
        '
        'GridColumn146
        '
        Me.GridColumn146.FieldName = "0,72"
        Me.GridColumn146.Name = "GridColumn146"
        Me.GridColumn146.Visible = True
        Me.GridColumn146.VisibleIndex = 43
        '
        'GridColumn147
        '
        Me.GridColumn147.FieldName = "0,73"
        Me.GridColumn147.Name = "GridColumn147"
        Me.GridColumn147.Visible = True
        Me.GridColumn147.VisibleIndex = 44
        '
        'GridColumn148
        '
        Me.GridColumn148.FieldName = "0,74"
        Me.GridColumn148.Name = "GridColumn148"
        Me.GridColumn148.Visible = True
        Me.GridColumn148.VisibleIndex = 45
        '
        'GridColumn149
        '
        Me.GridColumn149.FieldName = "0,75"
        Me.GridColumn149.Name = "GridColumn149"
        Me.GridColumn149.Visible = True
        Me.GridColumn149.VisibleIndex = 46
        '
        'GridColumn150
        '
        Me.GridColumn150.FieldName = "0,76"
        Me.GridColumn150.Name = "GridColumn150"
        Me.GridColumn150.Visible = True
        Me.GridColumn150.VisibleIndex = 47
        '
        'GridColumn151
        '
        Me.GridColumn151.FieldName = "0,77"
        Me.GridColumn151.Name = "GridColumn151"
        Me.GridColumn151.Visible = True
        Me.GridColumn151.VisibleIndex = 48
        '
        'GridColumn152
        '
        Me.GridColumn152.FieldName = "0,78"
        Me.GridColumn152.Name = "GridColumn152"
        Me.GridColumn152.Visible = True
        Me.GridColumn152.VisibleIndex = 49
        '
        'GridColumn153
        '
        Me.GridColumn153.FieldName = "0,79"
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.Visible = True
        Me.GridColumn153.VisibleIndex = 50
        '
        'GridColumn154
        '
        Me.GridColumn154.FieldName = "0,8"
        Me.GridColumn154.Name = "GridColumn154"
        Me.GridColumn154.Visible = True
        Me.GridColumn154.VisibleIndex = 51
        '
        'CmayorTableAdapter
        '
        Me.CmayorTableAdapter.ClearBeforeFill = True
        '
        'NuevoProc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 667)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.lblaño)
        Me.Controls.Add(Me.lblmes)
        Me.Controls.Add(Me.lbldia)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.RibbonControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "NuevoProc"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Nuevo Procedimiento"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TecnicaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ToggleSwitch2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TuboBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoequipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrariaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TurnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoscupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcedimientoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmenorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PacienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cups_equiposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmayorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
