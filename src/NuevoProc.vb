' Declares the controls and working fields of a DevExpress ribbon form: many WinForms labels, a
' group box, a toggle switch, two time editors, two combo boxes, and a DevExpress grid with its
' view and columns. Three BindingSource and typed table-adapter pairs are kept here, for the
' paciente, cups_equipos and cmayor tables of garrariaDataSet. In each pair, the adapter moves
' rows between the database and the dataset, and the BindingSource is what controls bind to. Every
' control field is Friend WithEvents, so a handler wired with a Handles clause follows whichever
' instance the field currently holds. The Private fields at the end hold numbers as Double, one
' value as Decimal, and text as String, and any member of the class can read or write them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NuevoProc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are Friend, other code in the same assembly can read or replace a
    ''' control directly. Replacing one moves its Handles-bound handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label36 As Label
    ''' <summary>
    ''' A DevExpress ToggleSwitch exposes its state as the Boolean IsOn, so code reading this switch
    ''' gets only on or off.
    ''' </summary>
    Friend WithEvents ToggleSwitch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Label68 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label69 As Label
    ''' <summary>
    ''' The adapter fills rows of the paciente table into the typed dataset. Controls bound through
    ''' PacienteBindingSource see those rows only after that fill has run.
    ''' </summary>
    Friend WithEvents PacienteBindingSource As BindingSource
    Friend WithEvents PacienteTableAdapter As garrariaDataSetTableAdapters.pacienteTableAdapter
    Friend WithEvents Label146 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents Label145 As Label
    ''' <summary>
    ''' TimeEdit1 is a DevExpress TimeEdit, so its value arrives through EditValue or Time rather
    ''' than as plain text.
    ''' </summary>
    Friend WithEvents TimeEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ComboBox3 As ComboBox
    ''' <summary>
    ''' Despite its name, TextEdit1 is declared as a TimeEdit, not a TextEdit, so code using it gets
    ''' TimeEdit members such as Time. Changing the type here also changes how every reader of this
    ''' field must get its value.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Label71 As Label
    ''' <summary>
    ''' ComboBox4 is a standard WinForms ComboBox, so its choice is read through SelectedItem,
    ''' SelectedValue or Text depending on how it is filled.
    ''' </summary>
    Friend WithEvents ComboBox4 As ComboBox
    ''' <summary>
    ''' This pair does for the cups_equipos table what the paciente pair does for patients. Bound
    ''' controls stay empty until the adapter has filled the table.
    ''' </summary>
    Friend WithEvents Cups_equiposBindingSource As BindingSource
    Friend WithEvents Cups_equiposTableAdapter As garrariaDataSetTableAdapters.cups_equiposTableAdapter
    Friend WithEvents Label73 As Label
    ''' <summary>
    ''' The identifier lblaño contains ñ, which Visual Basic accepts in names, so any code referring
    ''' to it must use the same character.
    ''' </summary>
    Friend WithEvents lbldia As Label
    Friend WithEvents lblmes As Label
    Friend WithEvents lblaño As Label
    ''' <summary>
    ''' GridControl3 shows its data through GridView3, and the columns declared below belong to that
    ''' view.
    ''' </summary>
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The cmayor pair supplies rows that the grid can show when it is bound through
    ''' CmayorBindingSource.
    ''' </summary>
    Friend WithEvents CmayorBindingSource As BindingSource
    Friend WithEvents CmayorTableAdapter As garrariaDataSetTableAdapters.cmayorTableAdapter
    ''' <summary>
    ''' A grid column shows the data field named in its FieldName, not the one its variable name
    ''' suggests. Renaming this field therefore changes nothing on screen.
    ''' </summary>
    Friend WithEvents colcompresion1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' GridColumn104 through GridColumn154 make 51 columns, which with colcompresion1 gives 52
    ''' columns declared for GridView3.
    ''' </summary>
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn109 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn111 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn112 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn113 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn114 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn115 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn116 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn117 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn131 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn132 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn133 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn134 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn135 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn136 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn137 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn138 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn139 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn140 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn141 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn142 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn143 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn144 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn145 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn146 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn147 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn148 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn149 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn150 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn151 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn152 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn153 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn154 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Each name in a comma list before As Double is typed Double and starts at 0.0. For example,
    ''' bsf is a Double just like kv, even though only the last name carries the type.
    ''' </summary>
    Private kv, ma, t, mas, fsd, dpfc, fdd, vara, varb, varc, bsf As Double
    Private distfocal, rendimiento, dosisfdd, dosisfsddpfc, bravatro As Double
    Private ctdivol, dlp, fs, hvl, sid, dg, g, c As Double
    ''' <summary>
    ''' dosis starts at 0.0 until assigned, so code that reads it before any assignment works with
    ''' zero.
    ''' </summary>
    Private dosis As Double
    ''' <summary>
    ''' compresion is Decimal, unlike the Double fields above. Decimal keeps exact base-10 digits.
    ''' Assigning a Double result to this field needs CDec when Option Strict is On, because Double
    ''' to Decimal is a narrowing conversion.
    ''' </summary>
    Private compresion As Decimal
    ''' <summary>
    ''' These String fields start as Nothing, not as an empty string, until something assigns them.
    ''' </summary>
    Private unidades, magnitud, motivo, tecnica, cups, paciente, doc_pac, edad, tubo As String
    ''' <summary>
    ''' fecha and hora hold dates and times as text. Comparing them or doing date arithmetic needs
    ''' parsing first, because string comparison orders them character by character.
    ''' </summary>
    Private fecha, hora As String
    ''' <summary>
    ''' Like the fields above, these strings stay Nothing until assigned, so each reader must allow
    ''' for a value that has never been set.
    ''' </summary>
    Private empresa, sede, equipo, tecnologo, tipo_equipo, estado, genero As String
End Class
