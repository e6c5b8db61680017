' Reloads tube and CUPS-equipment rows whenever ComboBox3 is clicked, edited or left, then calls
' AjustarFormulario; it also swaps which CUPS selector is shown. Each of the three ComboBox3
' handlers fills GarrariaDataSet1.tubo and GarrariaDataSet.cups_equipos with the same key, in the
' same order.
Partial Public Class NuevoProc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ComboBox3_Leave(sender As Object, e As EventArgs) Handles ComboBox3.Leave
        ' Both queries filter on Label68's current text, not on ComboBox3's value.
        Me.TuboTableAdapter.ConsultarTubo(Me.GarrariaDataSet1.tubo, Label68.Text)
        Me.Cups_equiposTableAdapter.LlenarCupEqp(Me.GarrariaDataSet.cups_equipos, Label68.Text)
        AjustarFormulario()
    End Sub
    Private Sub ComboBox3_TextChanged(sender As Object, e As EventArgs) Handles ComboBox3.TextChanged
        ' TextChanged fires on every keystroke, so both queries rerun for each character typed.
        Me.TuboTableAdapter.ConsultarTubo(Me.GarrariaDataSet1.tubo, Label68.Text)
        Me.Cups_equiposTableAdapter.LlenarCupEqp(Me.GarrariaDataSet.cups_equipos, Label68.Text)
        AjustarFormulario()
    End Sub

    Private Sub ComboBox3_Click(sender As Object, e As EventArgs) Handles ComboBox3.Click
        Me.TuboTableAdapter.ConsultarTubo(Me.GarrariaDataSet1.tubo, Label68.Text)
        Me.Cups_equiposTableAdapter.LlenarCupEqp(Me.GarrariaDataSet.cups_equipos, Label68.Text)
        AjustarFormulario()
    End Sub
    Private Sub EvaluarCUPS()
        ' Exactly one pair stays visible: ComboBox2 and Label64 when Label73 is empty; ComboBox4
        ' and Label71 for any other text, even a single space.
        If Label73.Text = "" Then
            ComboBox2.Visible = True
            Label64.Visible = True
            ComboBox4.Visible = False
            Label71.Visible = False
        Else
            ComboBox2.Visible = False
            Label64.Visible = False
            ComboBox4.Visible = True
            Label71.Visible = True
        End If
    End Sub
End Class
