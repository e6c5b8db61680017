Partial Public Class NuevoProc
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Fills the lookup tables and looks up today's turno for the technologist named in Login. It
    ''' loads the equipment of the current site, then shows either the turno labels or the
    ''' manual-entry controls depending on whether a turno was found.
    ''' </summary>
    Private Sub NuevoProc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TecnicaTableAdapter.Fill(Me.GarrariaDataSet1.tecnica)
        Me.Codigos_cupsTableAdapter.Fill(Me.GarrariaDataSet1.codigos_cups)
        Me.GTableAdapter.Fill(Me.GarrariaDataSet1.g)
        Me.CmenorTableAdapter.Fill(Me.GarrariaDataSet1.cmenor)
        Me.CmayorTableAdapter.Fill(Me.GarrariaDataSet1.cmayor)
        Dim hoy As Date = Date.Today
        lbldia.Text = hoy.Day
        lblmes.Text = hoy.Month
        lblaño.Text = hoy.Year
        ' El turno de hoy del tecnólogo que inició sesión, como en NewTurno.
        Label69.Text = Login.Label8.Text + " " + Login.Label9.Text
        Label70.Text = Principal.BarSede.Caption
        Label72.Text = hoy.ToShortDateString
        ' Label72 and Label69 must be filled before this call because their texts are the date and
        ' technologist passed to the query. The date is in the current culture's short form.
        Me.TurnoTableAdapter.ConsultarTurno(Me.GarrariaDataSet1.turno, Label72.Text, Label69.Text)
        Me.EquipoTableAdapter.LlenarEquipo(Me.GarrariaDataSet1.equipo, Label70.Text)
        ' A current row in TurnoBindingSource means ConsultarTurno found a turno;
        ' GuardarProcedimiento uses the same test to choose sede and tecnologo.
        Dim conTurno As Boolean = TurnoBindingSource.Current IsNot Nothing
        For Each ctl As Control In New Control() {Label52, Label53, Label54, Label60, Label59, Label58}
            ctl.Visible = conTurno
        Next
        For Each ctl As Control In New Control() {Label69, Label70, Label72, ComboBox3, TextEdit1, TimeEdit1}
            ctl.Visible = Not conTurno
        Next
        ' La lista de equipos está oculta con turno: se elige su equipo y se recarga como al salir de ella.
        If conTurno Then
            ComboBox3.SelectedValue = Label54.Text
            ComboBox3_Leave(ComboBox3, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Matches the type text exactly, with or without the accent, so a different case or extra
    ''' spacing counts as neither type.
    ''' </summary>
    Private Function EsMamografo() As Boolean
        Return Label61.Text = "MAMOGRAFO" Or Label61.Text = "MAMÓGRAFO"
    End Function

    Private Function EsTomografo() As Boolean
        Return Label61.Text = "TOMOGRAFO" Or Label61.Text = "TOMÓGRAFO"
    End Function

    ''' <summary>
    ''' Shows the mammography inputs or the CT inputs for the equipment type in Label61, and shows
    ''' the FSD box only when it is neither. The visible fields therefore follow the branch
    ''' SimpleButton1_Click will take.
    ''' </summary>
    Private Sub AjustarFormulario()
        Dim mamo As Boolean = EsMamografo(), tac As Boolean = EsTomografo()
        For Each ctl As Control In New Control() {GroupBox2, TextBox8, Label31, Label37, ToggleSwitch2, Label36}
            ctl.Visible = mamo
        Next
        For Each ctl As Control In New Control() {TextBox6, Label34, Label35, TextBox7, Label33}
            ctl.Visible = tac
        Next
        TextBox2.Visible = Not (mamo Or tac)
        Label3.Visible = Not (mamo Or tac)
        EvaluarCUPS()
    End Sub

    ''' <summary>
    ''' SimpleButton1_Click checks the same switch, so the mAs box is shown exactly when it is read,
    ''' and the mA and time boxes otherwise.
    ''' </summary>
    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        Dim conMas As Boolean = ToggleSwitch1.IsOn
        TextBox5.Visible = conMas
        Label7.Visible = conMas
        For Each ctl As Control In New Control() {TextBox3, Label6, TextBox4, Label5, Label8}
            ctl.Visible = Not conMas
        Next
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Dim documento As String = InputBox("Digite el número de documento del paciente", "Consultar Paciente", "")
        If documento = "" Then Exit Sub
        Me.PacienteTableAdapter.ConsultarPaciente(Me.GarrariaDataSet.paciente, documento)
        If PacienteBindingSource.Current Is Nothing Then
            MsgBox("No se encontró ningún paciente con el documento " & documento, vbExclamation, "Consultar Paciente")
        Else
            ' Label77 gets the text of Label145, which EdadPaciente later parses as the birth
            ' date.
            Label77.Text = Label145.Text
            Label75.Visible = True
            Label76.Visible = True
            Label77.Visible = True
            Label146.Visible = True
        End If
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' NuevoPac escribe el paciente consultado en Label75, Label76, Label77 y Label146.
        Label75.Visible = True
        Label76.Visible = True
        Label77.Visible = True
        Label146.Visible = True
        NuevoPac.MdiParent = Me.MdiParent
        NuevoPac.Show()
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        NewTurno.MdiParent = Me.MdiParent
        NewTurno.Show()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Me.Close()
    End Sub

    ''' <summary>Lee un número con la cultura actual; si no lo es, avisa y devuelve False.</summary>
    Private Function Leer(texto As String, nombre As String, ByRef valor As Double) As Boolean
        ' Float style allows a sign, a decimal point and an exponent but no thousands separator.
        ' In a culture with a decimal comma, "1,5" reads as 1.5 while "1.5" fails. NaN and
        ' infinity texts are turned away too.
        If Double.TryParse(texto, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, valor) AndAlso Not (Double.IsNaN(valor) Or Double.IsInfinity(valor)) Then Return True
        MsgBox("Falta un valor numérico válido para " & nombre, vbExclamation, "Calcular")
        Return False
    End Function

    ''' <summary>Factor de la tabla (g, cmenor o cmayor) en la fila de la compresión y la columna del HVL.</summary>
    Private Function Factor(tabla As DataTable, ByRef valor As Double) As Boolean
        ' The HVL is rounded to two places and written as the table's column name: 0.347 becomes
        ' "0,35" and 0.3 becomes "0,3", matching [0,3]. Callers must set hvl and compresion before
        ' calling.
        Dim columna As String = Math.Round(hvl, 2).ToString("0.0#", Globalization.CultureInfo.InvariantCulture).Replace(".", ",")
        If tabla.Columns.Contains(columna) Then
            For Each fila As DataRow In tabla.Rows
                ' Val reads only a period as the decimal point, so a compresion cell holding "4,5"
                ' counts as 4. Empty factor cells are skipped, and the first matching row wins.
                If Val(fila("compresion").ToString) = compresion AndAlso fila(columna).ToString <> "" Then
                    valor = Double.Parse(fila(columna).ToString.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
                    Return True
                End If
            Next
        End If
        MsgBox("El HVL (" & columna & " mm Al) o la compresión (" & compresion & " cm) están fuera de la tabla " & tabla.TableName, vbExclamation, "Calcular")
        Return False
    End Function

    ''' <summary>
    ''' Whole years since the birth date in Label77: the year difference, minus one while this
    ''' year's birthday is still ahead. Someone born in June is 29, not 30, in March of the
    ''' thirtieth year after. CDate throws on a non-date, so callers test IsDate first.
    ''' </summary>
    Private Function EdadPaciente() As Integer
        Dim nacimiento As Date = CDate(Label77.Text)
        EdadPaciente = Date.Today.Year - nacimiento.Year
        If nacimiento.AddYears(EdadPaciente) > Date.Today Then EdadPaciente -= 1
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim mamo As Boolean = EsMamografo(), tac As Boolean = EsTomografo()
        ' GuardarProcedimiento saves these fields, but only some branches set them, so they are
        ' zeroed to keep a previous calculation's values out of the record.
        ma = 0 : t = 0 : fsd = 0 : hvl = 0 : ctdivol = 0 : compresion = 0 : dpfc = 0 : fdd = 0
        If Not Leer(TextBox1.Text, "KV", kv) Then Exit Sub
        If ToggleSwitch1.IsOn Then
            If Not Leer(TextBox5.Text, "mAs", mas) Then Exit Sub
        Else
            If Not (Leer(TextBox3.Text, "mA", ma) AndAlso Leer(TextBox4.Text, "Tiempo", t)) Then Exit Sub
            ' For example, 200 mA and a time of 0.1 give 20.
            mas = ma * t
        End If
        If tac Then
            If Not (Leer(TextBox6.Text, "CTDI VOL", ctdivol) AndAlso Leer(TextBox7.Text, "DLP", dlp)) Then Exit Sub
            ' For CT, the DLP entered is the dose itself; CTDI VOL is only stored.
            dosis = dlp : magnitud = "DLP" : unidades = "mGy·cm"
        ElseIf mamo Then
            Dim radios As RadioButton() = {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6}
            Dim i As Integer = Array.FindIndex(radios, Function(r) r.Checked)
            If i < 0 Then
                MsgBox("Seleccione el ánodo/filtro", vbExclamation, "Calcular")
                Exit Sub
            End If
            ' Row i holds the labels with variables A to E for the i-th radio button, in the same
            ' order as radios.
            Dim abcde As Label(,) = {{Label84, Label83, Label82, Label121, Label120}, {Label87, Label86, Label85, Label125, Label124},
                {Label94, Label93, Label92, Label129, Label128}, {Label101, Label100, Label99, Label133, Label132},
                {Label108, Label107, Label106, Label137, Label136}, {Label115, Label114, Label113, Label141, Label140}}
            Dim vard, vare, cm As Double
            If Not (Leer(abcde(i, 0).Text, "la variable A", vara) AndAlso Leer(abcde(i, 1).Text, "la variable B", varb) AndAlso
                    Leer(abcde(i, 2).Text, "la variable C", varc) AndAlso Leer(abcde(i, 3).Text, "la variable D", vard) AndAlso
                    Leer(abcde(i, 4).Text, "la variable E", vare) AndAlso Leer(Label23.Text, "FDD", fdd) AndAlso
                    Leer(Label41.Text, "SID", sid) AndAlso Leer(TextBox8.Text, "Compresión", cm)) Then Exit Sub
            If Not IsDate(Label77.Text) Then
                MsgBox("Consulte primero el paciente: la edad elige el factor C", vbExclamation, "Calcular")
                Exit Sub
            End If
            ' Compression is used in cm: with ToggleSwitch2 on, the entry is divided by 10, so 45
            ' becomes 4.5.
            compresion = CDec(cm) / If(ToggleSwitch2.IsOn, 10, 1)
            hvl = vard * kv + vare
            fs = {1.0, 1.017, 1.061, 1.044, 1.042, 1.042}(i)
            ' Must come after the lines setting compresion and hvl, which Factor reads. Patients
            ' under 50 use cmenor and others use cmayor, and c is looked up only if g was found.
            If Not (Factor(Me.GarrariaDataSet1.g, g) AndAlso Factor(If(EdadPaciente() < 50, CType(Me.GarrariaDataSet1.cmenor, DataTable), Me.GarrariaDataSet1.cmayor), c)) Then Exit Sub
            ' Output as a quadratic in kV: with A = 0.001, B = 0.01, C = 0 and 28 kV, it is 0.784
            ' + 0.28 = 1.064.
            rendimiento = vara * kv ^ 2 + varb * kv + varc
            distfocal = sid - compresion
            ' Inverse-square scaling from FDD to distfocal: with FDD 60, SID 65 and 5 cm
            ' compression, the distance is 60 and the factor is 1.
            dg = rendimiento * mas * (fdd / distfocal) ^ 2 * g * c * fs
            dosis = dg : magnitud = "DG" : unidades = "mGy"
        Else
            If Not (Leer(TextBox2.Text, "FSD", fsd) AndAlso Leer(Label20.Text, "la variable A", vara) AndAlso
                    Leer(Label21.Text, "la variable B", varb) AndAlso Leer(Label22.Text, "la variable C", varc) AndAlso
                    Leer(Label23.Text, "FDD", fdd) AndAlso Leer(Label24.Text, "DPFC", dpfc) AndAlso Leer(Label25.Text, "BSF", bsf)) Then Exit Sub
            distfocal = fsd + dpfc
            rendimiento = vara * kv ^ 2 + varb * kv + varc
            ' With output 0.05 and 20 mAs, the dose at FDD is 1. FDD 100 over a distance of 50
            ' multiplies it by 4, and a BSF of 1.3 gives 5.2.
            dosisfdd = rendimiento * mas
            dosisfsddpfc = dosisfdd * (fdd / distfocal) ^ 2
            bravatro = dosisfsddpfc * bsf
            dosis = bravatro : magnitud = "ESD" : unidades = "mGy"
        End If
        ' A zero distance divides by zero in Double arithmetic, giving infinity or NaN instead of
        ' an exception, so the check happens here.
        If Double.IsNaN(dosis) Or Double.IsInfinity(dosis) Then
            MsgBox("Con estos valores la dosis no se puede calcular (división por cero)", vbExclamation, "Calcular")
            Exit Sub
        End If
        If mamo Then
            Label43.Text = hvl : Label42.Text = fs : Label40.Text = g : Label39.Text = c : Label38.Text = dg
        ElseIf Not tac Then
            Label26.Text = distfocal : Label27.Text = rendimiento : Label28.Text = dosisfdd : Label29.Text = dosisfsddpfc : Label30.Text = bravatro
        End If
        ' Saving is enabled and calculating disabled until a save re-enables SimpleButton1, so the
        ' values saved are the ones just calculated.
        BarButtonItem1.Enabled = True
        BarButtonItem2.Enabled = True
        SimpleButton1.Enabled = False
    End Sub

    ''' <summary>Inserta el procedimiento; un error se muestra y devuelve False.</summary>
    Private Function GuardarProcedimiento() As Boolean
        ' Builds the record from labels and module fields; estado and motivo must already be set
        ' by the calling button.
        paciente = Label76.Text : doc_pac = Label75.Text : genero = Label146.Text
        edad = If(IsDate(Label77.Text), CStr(EdadPaciente()), Nothing)
        tubo = Label144.Text
        tecnica = ComboBox1.Text
        cups = If(Label73.Text = "", ComboBox2.Text, ComboBox4.Text)
        fecha = Date.Today.ToShortDateString
        hora = Date.Now.ToShortTimeString
        empresa = Principal.BarEmpresa.Caption
        ' Uses the turno's site and technologist when Load found a turno, and otherwise the labels
        ' Load filled from the session, matching the ones it made visible.
        If TurnoBindingSource.Current Is Nothing Then
            sede = Label70.Text : tecnologo = Label69.Text
        Else
            sede = Label53.Text : tecnologo = Label52.Text
        End If
        equipo = Label68.Text : tipo_equipo = Label61.Text
        Try
            ' Arguments follow AgregarProcedimiento's parameter order. Any field the chosen branch
            ' did not set goes in as the zero from SimpleButton1_Click.
            Me.ProcedimientoTableAdapter.AgregarProcedimiento(paciente, edad, tubo, tecnica, fecha, hora, dosis, compresion, ctdivol, hvl, kv, mas, ma, fsd, fdd, dpfc,
                empresa, sede, cups, unidades, magnitud, estado, motivo, doc_pac, tipo_equipo, equipo, tecnologo, genero, lbldia.Text, lblmes.Text, lblaño.Text)
            Return True
        Catch ex As Exception
            MsgBox("No se pudo guardar el procedimiento: " & ex.Message, vbCritical, "Guardar Procedimiento")
            Return False
        End Try
    End Function
End Class
