Imports System.Data.SqlClient
Imports System.Data.Common

''' <summary>
''' Form that inserts or updates one tube; it is in insert mode when its caption is exactly "Nuevo
''' Tubo" and in edit mode otherwise, with the row chosen through Label17.
''' </summary>
Public Class NuevoTubo
    ''' <summary>
    ''' Per-anode A to E values start at zero, or at the stored values of the tube being edited, and
    ''' change only when their anode/filter button is pressed before saving.
    ''' </summary>
    Dim vara As Decimal, varb As Decimal, varc As Decimal, fdd As Decimal, bsf As Decimal, dpfc As Decimal, sid As Decimal, vacio As Decimal, vara1 As Decimal, varb1 As Decimal, varc1 As Decimal
    ''' <summary>
    ''' Suffixes 1 to 6 follow Button1 to Button6, in this order: MO/MO, MO/RH, RH/RH, RH/AL, W/RH
    ''' and W/AG.
    ''' </summary>
    Dim vara2 As Decimal, varb2 As Decimal, varc2 As Decimal, vara3 As Decimal, varb3 As Decimal, varc3 As Decimal, vara4 As Decimal, varb4 As Decimal, varc4 As Decimal
    Dim vara5 As Decimal, varb5 As Decimal, varc5 As Decimal, vara6 As Decimal, varb6 As Decimal, varc6 As Decimal
    ''' <summary>
    ''' The D and E values are the ones the prompts ask for the HVL calculation, one pair for each
    ''' of the six anode/filter buttons.
    ''' </summary>
    Dim vard1 As Decimal, vare1 As Decimal, vard2 As Decimal, vare2 As Decimal, vard3 As Decimal, vare3 As Decimal, vard4 As Decimal, vare4 As Decimal
    Dim vard5 As Decimal, vare5 As Decimal, vard6 As Decimal, vare6 As Decimal
    ''' <summary>
    ''' Built at save time from ComboBox1, TextBox2 and TextBox1 joined by single spaces, and stored
    ''' with the row.
    ''' </summary>
    Dim nombre As String
    ''' <summary>
    ''' Set only by Editar; BarButtonItem1 reads it to decide whether the form may close after an
    ''' edit.
    ''' </summary>
    Dim guardado As Boolean

    ''' <summary>
    ''' Sede and empresa fill GarrariaDataSet1, while tubo, marca and equipo fill GarrariaDataSet, so the
    ''' two pairs of combos never share a table.
    ''' </summary>
    Private Sub NuevoTubo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Llamada de método para el llenado de combobox con Sedes.
        Me.SedeTableAdapter.Fill(Me.GarrariaDataSet1.sede)
        Me.EmpresaTableAdapter.Fill(Me.GarrariaDataSet1.empresa)
        Me.TuboTableAdapter.Fill(Me.GarrariaDataSet.tubo)
        Me.MarcaTableAdapter.Fill(Me.GarrariaDataSet.marca)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)

    End Sub
    Private Sub Agregar()
        vacio = 0
        ' Blank boxes are set to "0" on screen before conversion, so an empty field is saved as
        ' zero. Text that is not a number makes Convert.ToDecimal throw, and Agregar has no Try,
        ' so the exception reaches the calling button handler.
        If TextBox3.Text = "" Then TextBox3.Text = "0"
        If TextBox4.Text = "" Then TextBox4.Text = "0"
        If TextBox5.Text = "" Then TextBox5.Text = "0"
        If TextBox6.Text = "" Then TextBox6.Text = "0"
        If TextBox7.Text = "" Then TextBox7.Text = "0"
        If TextBox8.Text = "" Then TextBox8.Text = "0"
        If TextBox9.Text = "" Then TextBox9.Text = "0"
        'Asignación de valor textBox a cada variable
        vara = Convert.ToDecimal(TextBox6.Text)
        ' The box-to-value mapping is TextBox6 to A, TextBox4 to B, TextBox5 to C, TextBox8 to
        ' fdd, TextBox3 to dpfc, TextBox7 to bsf and TextBox9 to sid. Label17_TextChanged loads
        ' the boxes with the same mapping.
        varb = Convert.ToDecimal(TextBox4.Text)
        varc = Convert.ToDecimal(TextBox5.Text)
        fdd = Convert.ToDecimal(TextBox8.Text)
        dpfc = Convert.ToDecimal(TextBox3.Text)
        bsf = Convert.ToDecimal(TextBox7.Text)
        sid = Convert.ToDecimal(TextBox9.Text)
        ' Example: "X", "Y" and "Z" in ComboBox1, TextBox2 and TextBox1 give "X Y Z". Blank parts
        ' leave doubled spaces in the name.
        nombre = ComboBox1.Text & " " & TextBox2.Text & " " & TextBox1.Text
        ' The argument order must match the AgregarTubo query. Here fdd comes before bsf and dpfc,
        ' sid follows ComboBox2, and the per-anode values are grouped by anode (a1, b1, c1, a2 and
        ' so on) and then followed by the D/E pairs. The three vacio slots are always zero.
        TuboTableAdapter.AgregarTubo(TextBox1.Text, TextBox2.Text, vara, varb, varc, vacio, vacio, vacio, fdd, bsf, dpfc, ComboBox1.Text, ComboBox2.Text, sid, nombre, vara1, varb1, varc1, vara2, varb2, varc2, vara3, varb3, varc3, vara4, varb4, varc4, vara5, varb5, varc5, vara6, varb6, varc6, vard1, vare1, vard2, vare2, vard3, vare3, vard4, vare4, vard5, vare5, vard6, vare6)
        ' Shown only when AgregarTubo returns without throwing.
        MsgBox("Tubo agregado correctamente", MsgBoxStyle.Information, "Nuevo Tubo")
    End Sub
    ''' <summary>
    ''' Converts the boxes the same way as Agregar, but runs the update inside Try and records the
    ''' result in guardado.
    ''' </summary>
    Private Sub Editar()
        vacio = 0
        If TextBox3.Text = "" Then TextBox3.Text = "0"
        If TextBox4.Text = "" Then TextBox4.Text = "0"
        If TextBox5.Text = "" Then TextBox5.Text = "0"
        If TextBox6.Text = "" Then TextBox6.Text = "0"
        If TextBox7.Text = "" Then TextBox7.Text = "0"
        If TextBox8.Text = "" Then TextBox8.Text = "0"
        If TextBox9.Text = "" Then TextBox9.Text = "0"
        'Asignación de valor textBox a cada variable
        vara = Convert.ToDecimal(TextBox6.Text)
        varb = Convert.ToDecimal(TextBox4.Text)
        varc = Convert.ToDecimal(TextBox5.Text)
        fdd = Convert.ToDecimal(TextBox8.Text)
        dpfc = Convert.ToDecimal(TextBox3.Text)
        bsf = Convert.ToDecimal(TextBox7.Text)
        sid = Convert.ToDecimal(TextBox9.Text)
        nombre = ComboBox1.Text & " " & TextBox2.Text & " " & TextBox1.Text
        Try
            ' The order here differs from AgregarTubo. It is bsf, dpfc, both combos, fdd, sid,
            ' then the per-anode values grouped by letter (a1 to a6, b1 to b6, c1 to c6, d1 to d6,
            ' e1 to e6), and last the Id taken from Label17. A non-integer Label17 makes CInt
            ' throw inside the Try.
            TuboTableAdapter.ActualizarTubo(TextBox1.Text, TextBox2.Text, vara, varb, varc, vacio, vacio, vacio, bsf, dpfc, ComboBox1.Text, ComboBox2.Text, fdd, sid, nombre, vara1, vara2, vara3, vara4, vara5, vara6, varb1, varb2, varb3, varb4, varb5, varb6, varc1, varc2, varc3, varc4, varc5, varc6, vard1, vard2, vard3, vard4, vard5, vard6, vare1, vare2, vare3, vare4, vare5, vare6, CInt(Label17.Text))
            ' Set only after ActualizarTubo returns, so BarButtonItem1 closes the form only after
            ' a completed update.
            guardado = True
            MsgBox("Tubo agregado correctamente", MsgBoxStyle.Information, "Nuevo Tubo")
        Catch ex As Exception
            ' Keeps the form open after BarButtonItem1, so the user can correct the values and
            ' retry.
            guardado = False
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Tubos puts the Id of the tube to edit in Label17, after Load has filled the tubes. Its stored
    ''' values are loaded into the boxes and the per-anode values, so what the user does not change
    ''' is saved as it was and not as zero.
    ''' </summary>
    Private Sub Label17_TextChanged(sender As Object, e As EventArgs) Handles Label17.TextChanged
        ' Matches on the Id converted to string against the label text. If no row matches, for
        ' example a blank label, the method returns and leaves the boxes and fields as they were.
        Dim t = GarrariaDataSet.tubo.FirstOrDefault(Function(r) r("Id").ToString() = Label17.Text)
        If t Is Nothing Then Return
        ' A DBNull column reads as 0D and any other value goes through CDec, so missing values
        ' appear as 0.
        Dim v = Function(campo As String) If(IsDBNull(t(campo)), 0D, CDec(t(campo)))
        ' Decimal.ToString and the later Convert.ToDecimal both use the current culture, so a
        ' stored 1.5 round-trips through the box unchanged.
        TextBox6.Text = v("var_a").ToString()
        TextBox4.Text = v("var_b").ToString()
        TextBox5.Text = v("var_c").ToString()
        TextBox8.Text = v("fdd").ToString()
        TextBox3.Text = v("dpfc").ToString()
        TextBox7.Text = v("bsf").ToString()
        TextBox9.Text = v("sid").ToString()
        ' The per-anode columns are named vara1 to vare6, while the main values above come from
        ' var_a, var_b and var_c.
        vara1 = v("vara1")
        varb1 = v("varb1")
        varc1 = v("varc1")
        vard1 = v("vard1")
        vare1 = v("vare1")
        vara2 = v("vara2")
        varb2 = v("varb2")
        varc2 = v("varc2")
        vard2 = v("vard2")
        vare2 = v("vare2")
        vara3 = v("vara3")
        varb3 = v("varb3")
        varc3 = v("varc3")
        vard3 = v("vard3")
        vare3 = v("vare3")
        vara4 = v("vara4")
        varb4 = v("varb4")
        varc4 = v("varc4")
        vard4 = v("vard4")
        vare4 = v("vare4")
        vara5 = v("vara5")
        varb5 = v("varb5")
        varc5 = v("varc5")
        vard5 = v("vard5")
        vare5 = v("vare5")
        vara6 = v("vara6")
        varb6 = v("varb6")
        varc6 = v("varc6")
        vard6 = v("vard6")
        vare6 = v("vare6")
    End Sub

    ''' <summary>
    ''' Clears only the name, model, A/B/C boxes and both combos, then focuses TextBox1. The other
    ''' boxes and all per-anode fields keep their values for the next save.
    ''' </summary>
    Private Sub Limpiar()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' GroupBox2 shows only when Label16 is exactly "MAMOGRAFO" or "MAMÓGRAFO", with or without the
    ''' accent.
    ''' </summary>
    Private Sub MostrarOpciones()
        If Label16.Text = "MAMOGRAFO" Or Label16.Text = "MAMÓGRAFO" Then
            GroupBox2.Visible = True
        Else
            GroupBox2.Visible = False
        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The mode is chosen by the caption alone. This button saves and keeps the form open.
        If Me.Text = "Nuevo Tubo" Then
            Agregar()
        Else
            Editar()
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' In insert mode the form closes once Agregar returns. In edit mode it closes only when
        ' guardado is True.
        If Me.Text = "Nuevo Tubo" Then
            Agregar()
            Me.Close()
        Else
            Editar()
            If guardado Then Me.Close()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Always inserts, whatever the caption, and then clears part of the form for the next
        ' entry.
        Agregar()
        Limpiar()
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Limpiar()
    End Sub

    Private Sub ComboBox5_TextChanged(sender As Object, e As EventArgs) Handles ComboBox5.TextChanged
        ' The sede list is refilled using Label14's text, not ComboBox5's own text. This handler
        ' and the Leave and Click handlers below run the same fill.
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet1.sede, Label14.Text)
    End Sub

    Private Sub ComboBox5_Leave(sender As Object, e As EventArgs) Handles ComboBox5.Leave
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet1.sede, Label14.Text)
    End Sub

    Private Sub ComboBox5_Click(sender As Object, e As EventArgs) Handles ComboBox5.Click
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet1.sede, Label14.Text)
    End Sub

    Private Sub ComboBox4_TextChanged(sender As Object, e As EventArgs) Handles ComboBox4.TextChanged
        ' The equipo list is filtered by ComboBox4's own text, so it reloads on each text change,
        ' on leave and on click.
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox4.Text)
    End Sub

    Private Sub ComboBox4_Leave(sender As Object, e As EventArgs) Handles ComboBox4.Leave
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox4.Text)
    End Sub

    Private Sub ComboBox4_Click(sender As Object, e As EventArgs) Handles ComboBox4.Click
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet.equipo, ComboBox4.Text)
    End Sub

    Private Sub ComboBox2_Leave(sender As Object, e As EventArgs) Handles ComboBox2.Leave
        ' Keeps the first nine characters and trims trailing spaces. Example: "MAMOGRAFO DIGITAL"
        ' becomes "MAMOGRAFO", which shows GroupBox2. The same two steps run on Leave, Click,
        ' SelectedValueChanged and SelectedIndexChanged.
        Label16.Text = RTrim(Mid(ComboBox2.Text, 1, 9))
        Call MostrarOpciones()
    End Sub

    Private Sub ComboBox2_Click(sender As Object, e As EventArgs) Handles ComboBox2.Click
        Label16.Text = RTrim(Mid(ComboBox2.Text, 1, 9))
        Call MostrarOpciones()
    End Sub

    Private Sub ComboBox2_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedValueChanged
        Label16.Text = RTrim(Mid(ComboBox2.Text, 1, 9))
        Call MostrarOpciones()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Label16.Text = RTrim(Mid(ComboBox2.Text, 1, 9))
        Call MostrarOpciones()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Prompts A, B, C, D and E in turn, passing each current value as the fallback. Example:
        ' with vara1 at 2.5 and the prompt cancelled, vara1 stays 2.5.
        vara1 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro MO/MO", "Variable A MO/MO", vara1)
        varb1 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro MO/MO", "Variable B MO/MO", varb1)
        varc1 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro MO/MO", "Variable C MO/MO", varc1)
        vard1 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL MO/MO", "Variable D MO/MO", vard1)
        vare1 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL MO/MO", "Variable E MO/MO", vare1)

    End Sub

    ' Used by all six anode/filter buttons. A cancelled, cleared or non-numeric answer keeps the
    ' variable's previous value; values already entered earlier in the same click are kept.
    Private Function PedirValor(ByVal mensaje As String, ByVal titulo As String, ByVal actual As Decimal) As Decimal
        Dim valor As Decimal
        ' InputBox offers "0" as its default, so accepting without typing sets the value to 0
        ' rather than keeping it. Cancel returns an empty string, which fails TryParse and keeps
        ' the current value. TryParse reads the text in the current culture.
        If Decimal.TryParse(InputBox(mensaje, titulo, "0"), valor) Then Return valor
        Return actual
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same five prompts as Button1, for the MO/RH set (suffix 2).
        vara2 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro MO/RH", "Variable A MO/RH", vara2)
        varb2 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro MO/RH", "Variable B MO/RH", varb2)
        varc2 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro MO/RH", "Variable C MO/RH", varc2)
        vard2 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL MO/RH", "Variable D MO/RH", vard2)
        vare2 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL MO/RH", "Variable E MO/RH", vare2)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Same pattern for RH/RH, writing the suffix-3 fields.
        vara3 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro RH/RH", "Variable A RH/RH", vara3)
        varb3 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro RH/RH", "Variable B RH/RH", varb3)
        varc3 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro RH/RH", "Variable C RH/RH", varc3)
        vard3 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL RH/RH", "Variable D RH/RH", vard3)
        vare3 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL RH/RH", "Variable E RH/RH", vare3)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Same pattern for RH/AL, writing the suffix-4 fields.
        vara4 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro RH/AL", "Variable A RH/AL", vara4)
        varb4 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro RH/AL", "Variable B RH/AL", varb4)
        varc4 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro RH/AL", "Variable C RH/AL", varc4)
        vard4 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL RH/AL", "Variable D RH/AL", vard4)
        vare4 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL RH/AL", "Variable E RH/AL", vare4)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Same pattern for W/RH, writing the suffix-5 fields.
        vara5 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro W/RH", "Variable A W/RH", vara5)
        varb5 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro W/RH", "Variable B W/RH", varb5)
        varc5 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro W/RH", "Variable C W/RH", varc5)
        vard5 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL W/RH", "Variable D W/RH", vard5)
        vare5 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL W/RH", "Variable E W/RH", vare5)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Same pattern for W/AG, writing the suffix-6 fields.
        vara6 = PedirValor("Introduzca el valor de la variable A para el Anodo Filtro W/AG", "Variable A W/AG", vara6)
        varb6 = PedirValor("Introduzca el valor de la variable B para el Anodo Filtro W/AG", "Variable B W/AG", varb6)
        varc6 = PedirValor("Introduzca el valor de la variable C para el Anodo Filtro W/AG", "Variable C W/AG", varc6)
        vard6 = PedirValor("Introduzca el valor de la variable D para el cálculo HVL W/AG", "Variable D W/AG", vard6)
        vare6 = PedirValor("Introduzca el valor de la variable E para el cálculo HVL W/AG", "Variable E W/AG", vare6)

    End Sub

    Private Sub NuevoTubo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, saved or not, and shows the Tubos instance returned by
        ' Tubos.Instance() as an MDI child of Principal.
        Dim frm As Tubos = Tubos.Instance()
        frm.MdiParent = My.Forms.Principal
        frm.Show()
    End Sub
End Class
