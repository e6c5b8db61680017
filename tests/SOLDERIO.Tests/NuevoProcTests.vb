' NuevoProc: the dose of each unit type worked by hand from the inputs below, the save that
' Reportes reads, and NuevoPac's copy of the patient into NuevoProc. Behind the licence: the forms
' are created directly and Principal/Login carry what Login would have put there.
Public Class NuevoProcTests

    ' Tube: A 0.0001, B 0.001, C 0.01 (RX and MO/RH), FDD 60, BSF 1.35, DPFC 20, SID 65; MO/RH: D 0.01, E 0.1.
    ' So at 70 kV rendimiento = 0.49 + 0.07 + 0.01 = 0.57 and at 30 kV = 0.13 with HVL = 0.3 + 0.1 = 0.40.
    ' Another unit of the site comes first in its list, so a shift's unit is not the first one.
    Private Shared Sub Preparar(tipo As String, nacimiento As Date, Optional conTurno As Boolean = True)
        ' FreshDatabase gives each Preparar call its own empty data folder, so the rows added
        ' below are the only ones the forms see, and Procedimientos().Single() can expect exactly
        ' one saved row.
        FreshDatabase()
        ' The decoy unit has the same site as the tested unit, so a site filter alone does not
        ' leave only the tested unit.
        Call New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter().AgregarEquipo("FLUOROSCOPIO ACME M0 S-1", "S-1", "SALA 2", "M0", "ACME", "FLUOROSCOPIO", "NORTE", "", "CLINICA")
        ' The unit's full name is built from tipo, and the assertions and Elegir calls repeat this
        ' exact string; tipo is also passed as the unit's type, and the tests show the form
        ' switching its inputs by that type.
        Dim equipo = tipo & " ACME M1 S-77"
        Call New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter().AgregarEquipo(equipo, "S-77", "SALA 1", "M1", "ACME", tipo, "NORTE", "", "CLINICA")
        ' The tube is tied to the unit by the unit's full name, which is how a shift or a chosen
        ' unit later reaches it. The numbers in the comment above fit rendimiento = A·kV² + B·kV +
        ' C and HVL = D·kV + E; for example, 30 kV gives 0.09 + 0.03 + 0.01 = 0.13.
        Call New SOLDERIO.garrariaDataSetTableAdapters.tuboTableAdapter().AgregarTubo("T-9", "MX", 0.0001D, 0.001D, 0.01D, 0, 0, 0, 60D, 1.35D, 20D, "ACME", equipo, 65D, "ACME MX T-9",
            Nothing, Nothing, Nothing, 0.0001D, 0.001D, 0.01D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, 0.01D, 0.1D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' The shift is dated today in the short date format and names the unit, so NuevoProc takes
        ' the unit and technologist from it; without it the form shows ComboBox3 instead.
        If conTurno Then Call New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter().AgregarTurno(Date.Today.ToShortDateString, "7:00", "13:00", "ANA PEREZ", equipo, "NORTE")
        ' Document "123" is what Abrir answers in the lookup input box, and the birth date is what
        ' the saved edad is computed from.
        Call New SOLDERIO.garrariaDataSetTableAdapters.pacienteTableAdapter().AgregarPaciente("CC", "123", "LUISA DIAZ", nacimiento, "F")
        Call New SOLDERIO.garrariaDataSetTableAdapters.tecnicaTableAdapter().AgregarTecnica("TORAX PA", equipo)
    End Sub

    ''' <summary>
    ''' Parses with the current culture. An empty result label would make Double.Parse throw, so the
    ''' checks for "no result" read Text directly.
    ''' </summary>
    Private Shared Function Num(f As Object, etiqueta As String) As Double
        Return Double.Parse(Ctl(Of Label)(f, etiqueta).Text)
    End Function

    ' Signs in as Login would, opens NuevoProc with today's shift and looks up patient 123.
    Private Shared Function Abrir() As Form
        ' These captions go on Principal's default instance, which NuevoProc reads; the saved
        ' row's empresa and sede come from here.
        SetCaption("BarUsuario", "ana") : SetCaption("BarRol", "TECNOLOGO") : SetCaption("BarEmpresa", "CLINICA") : SetCaption("BarSede", "NORTE")
        ' Label8 and Label9 together make the technologist name that Label52 shows and the saved
        ' row's tecnologo holds.
        Ctl(Of Label)(DefaultForm(Of SOLDERIO.Login)(), "Label8").Text = "ANA"
        Ctl(Of Label)(DefaultForm(Of SOLDERIO.Login)(), "Label9").Text = "PEREZ"
        ' A new instance rather than the default one; only the NuevoPac test needs the default
        ' instance.
        Dim f As New SOLDERIO.NuevoProc()
        ' Pump lets the form's Load finish before the lookup button is clicked.
        f.Show() : Pump()
        ' BarButtonItem3 asks for the document in an input box, which CloseMessages answers with
        ' "123".
        CloseMessages(Sub() ClickItem(f, "BarButtonItem3"), inputText:="123")
        Return f
    End Function

    ''' <summary>
    ''' entradas holds name/value pairs, so an odd count throws on entradas(i + 1). With no pairs it
    ''' just recalculates with the current inputs. An empty result means no warning was raised.
    ''' </summary>
    Private Shared Function Calcular(f As Form, ParamArray entradas As String()) As List(Of String)
        For i = 0 To entradas.Length - 1 Step 2
            ' "0,5" must read as 0.5 (200 mA gives 100 mAs), so the tests expect a culture with
            ' comma decimals.
            Ctl(Of Control)(f, entradas(i)).Text = entradas(i + 1)
        Next
        ' The click runs inside CloseMessages so any warning box is closed and its text returned.
        Return CloseMessages(Sub() Ctl(Of Button)(f, "SimpleButton1").PerformClick())
    End Function

    ' Without a shift the unit is picked in its list, and leaving the list loads the unit's tube.
    Private Shared Sub Elegir(f As Form, equipo As String)
        ' Setting SelectedValue moves no focus, so the Leave handler that loads the tube is
        ' invoked by name.
        Ctl(Of ComboBox)(f, "ComboBox3").SelectedValue = equipo
        CallMember(f, "ComboBox3_Leave", f, EventArgs.Empty)
    End Sub

    Private Shared Function Procedimientos() As SOLDERIO.garrariaDataSet.procedimientoDataTable
        ' A new table is filled on each call, so it shows what the form committed, not a cached
        ' copy.
        Dim t As New SOLDERIO.garrariaDataSet.procedimientoDataTable()
        Call New SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter().Fill(t)
        Return t
    End Function

    <Fact>
    Public Sub RayosXConMAyTiempoSeGuardaParaReportes()
        ' Exactly 30 years back, so the birthday falls today and edad is 30.
        Preparar("RAYOS X", Date.Today.AddYears(-30))
        RunUi(Sub()
                  Dim f = Abrir()
                  Assert.Equal("ANA PEREZ", Ctl(Of Control)(f, "Label52").Text)
                  ' The X-ray layout shows FSD (TextBox2) and hides the mammography group.
                  Assert.True(Ctl(Of Control)(f, "TextBox2").Visible)
                  Assert.False(Ctl(Of Control)(f, "GroupBox2").Visible)
                  ' FSD 100 + DPFC 20 = 120; mAs = 200 × 0.5 = 100; 0.57 × 100 = 57; 57 × (60/120)² = 14.25; × 1.35 = 19.2375.
                  Assert.Empty(Calcular(f, "TextBox1", "70", "TextBox3", "200", "TextBox4", "0,5", "TextBox2", "100"))
                  ' Rounding to 6 places removes floating-point noise from the expected products.
                  Assert.Equal({120, 0.57, 57, 14.25, 19.2375}, {"Label26", "Label27", "Label28", "Label29", "Label30"}.Select(Function(l) Math.Round(Num(f, l), 6)))
                  ' After a calculation, calculate stays off until the result is saved. Saving
                  ' turns it back on and turns save off, so one result cannot be saved twice.
                  Assert.False(Ctl(Of Control)(f, "SimpleButton1").Enabled)
                  Dim msgs = CloseMessages(Sub() ClickItem(f, "BarButtonItem1"))
                  Assert.Equal({"Procedimiento guardado correctamente"}, msgs)
                  Assert.True(Ctl(Of Control)(f, "SimpleButton1").Enabled)
                  Assert.False(Ctl(Of DevExpress.XtraBars.BarItem)(f, "BarButtonItem1").Enabled)
              End Sub)
        ' Single works because FreshDatabase started from no procedures.
        Dim r = Procedimientos().Single()
        Assert.Equal({"LUISA DIAZ", "123", "F", "T-9", "TORAX PA", "REALIZADO", "ESD", "mGy", "CLINICA", "NORTE", "RAYOS X ACME M1 S-77", "RAYOS X", "ANA PEREZ"},
                     {r("paciente"), r("documento_pac"), r("genero"), r("tubo"), r("tecnica"), r("estado"), r("magnitud"), r("unidades"), r("empresa"), r("sede"), r("equipo"), r("tipo_equipo"), r("tecnologo")})
        Assert.Equal(30, r("edad"))
        Assert.Equal(19.2375, CDbl(r("dosis")), 6)
        ' mas is stored as the product 200 × 0.5 = 100. fdd and dpfc come from the tube, not from
        ' the inputs.
        Assert.Equal({"70", "100", "200", "100", "60", "20"}, {r("kv"), r("mas"), r("ma"), r("fsd"), r("fdd"), r("dpfc")})
        ' The date is stored whole and also split into day, month and year.
        Assert.Equal({Date.Today.ToShortDateString, CStr(Date.Today.Day), CStr(Date.Today.Month), CStr(Date.Today.Year)}, {r("fecha"), r("dia"), r("mes"), r("año")})
        ' Reportes reads the same table.
        RunUi(Sub()
                  Dim rep = SOLDERIO.Reportes.Instance()
                  rep.Show() : Pump()
                  ' The dataset is a field of Reportes, so it is reached by name.
                  Dim ds = Ctl(Of DataSet)(rep, "GarrariaDataSet")
                  Assert.Equal("LUISA DIAZ", ds.Tables("procedimiento").Rows(0)("paciente"))
              End Sub)
    End Sub

    <Fact>
    Public Sub ConMAsIgualQueConMAyTiempoYKVVacioAvisa()
        Preparar("RAYOS X", Date.Today.AddYears(-30))
        RunUi(Sub()
                  Dim f = Abrir()
                  ' ToggleSwitch1 swaps mA and time for a single mAs input (TextBox5).
                  Ctl(Of DevExpress.XtraEditors.ToggleSwitch)(f, "ToggleSwitch1").IsOn = True
                  Assert.True(Ctl(Of Control)(f, "TextBox5").Visible)
                  Assert.False(Ctl(Of Control)(f, "TextBox3").Visible Or Ctl(Of Control)(f, "TextBox4").Visible)
                  ' An empty kV gives one warning and no dose, and save stays disabled.
                  Dim msgs = Calcular(f, "TextBox1", "", "TextBox5", "100", "TextBox2", "100")
                  Assert.Contains("KV", msgs.Single())
                  Assert.Equal("", Ctl(Of Control)(f, "Label30").Text)
                  Assert.False(Ctl(Of DevExpress.XtraBars.BarItem)(f, "BarButtonItem1").Enabled)
                  ' Only kV is re-entered; the other fields keep their values, and 100 mAs gives
                  ' the same 19.2375 as with mA and time.
                  Assert.Empty(Calcular(f, "TextBox1", "70"))
                  Assert.Equal(19.2375, Num(f, "Label30"), 6)
              End Sub)
    End Sub

    ' MO/RH at 30 kV: HVL 0.40, S 1.017; 50 mm = 5 cm; SID 65 − 5 = 60 = FDD, so K = 0.13 × 100 = 13.
    ' Dance et al. 2000 at 5 cm, 0.40 mm Al: g 0.209, c 1.005 (40-49 años), c 1.081 (50-64 años).
    <Theory>
    <InlineData(45, 1.005, 2.777004945)>
    <InlineData(55, 1.081, 2.987007309)>
    Public Sub MamografiaEligeCMenorOCMayorPorEdad(edad As Integer, c As Double, dg As Double)
        ' Three extra days make sure this year's birthday has passed, so edad equals the given
        ' number.
        Preparar("MAMÓGRAFO", Date.Today.AddYears(-edad).AddDays(-3))
        RunUi(Sub()
                  Dim f = Abrir()
                  ' Mammography shows the group and compression (TextBox8) and hides FSD.
                  Assert.True(Ctl(Of Control)(f, "GroupBox2").Visible And Ctl(Of Control)(f, "TextBox8").Visible)
                  Assert.False(Ctl(Of Control)(f, "TextBox2").Visible)
                  ' With no anode option chosen, the calculation stops with a warning that names
                  ' the anode.
                  Assert.Contains("ánodo", Calcular(f, "TextBox1", "30", "TextBox3", "100", "TextBox4", "1", "TextBox8", "50").Single())
                  Ctl(Of RadioButton)(f, "RadioButton2").Checked = True
                  Ctl(Of DevExpress.XtraEditors.ToggleSwitch)(f, "ToggleSwitch2").IsOn = True
                  ' No pairs are given, so the values entered above are reused.
                  Assert.Empty(Calcular(f))
                  ' DG is K × g × c × S: 13 × 0.209 × 1.005 × 1.017 = 2.777004945 at 45, and 13 ×
                  ' 0.209 × 1.081 × 1.017 = 2.987007309 at 55.
                  Assert.Equal({0.4, 1.017, 0.209, c, dg}, {"Label43", "Label42", "Label40", "Label39", "Label38"}.Select(Function(l) Math.Round(Num(f, l), 9)))
                  CloseMessages(Sub() ClickItem(f, "BarButtonItem1"))
              End Sub)
        Dim r = Procedimientos().Single()
        ' The 50 mm compression is saved in cm as "5".
        Assert.Equal({"DG", "mGy", CStr(edad), "5"}, {r("magnitud"), r("unidades"), CStr(r("edad")), r("compresion")})
        Assert.Equal(0.4, CDbl(r("hvl")), 9)
        Assert.Equal(dg, CDbl(r("dosis")), 9)
    End Sub

    <Fact>
    Public Sub MamografiaConHVLFueraDeLaTablaAvisa()
        ' Written without the accent, the type still gets the mammography layout and table check.
        Preparar("MAMOGRAFO", Date.Today.AddYears(-45))
        RunUi(Sub()
                  Dim f = Abrir()
                  Ctl(Of RadioButton)(f, "RadioButton2").Checked = True
                  ' 60 kV: HVL = 0.6 + 0.1 = 0.70 mm Al, beyond the tabulated 0.60.
                  Dim msgs = Calcular(f, "TextBox1", "60", "TextBox3", "100", "TextBox4", "1", "TextBox8", "5")
                  Assert.Contains("fuera de la tabla", msgs.Single())
                  ' No DG is shown for an HVL outside the table, and saving stays disabled.
                  Assert.Equal("", Ctl(Of Control)(f, "Label38").Text)
                  Assert.False(Ctl(Of DevExpress.XtraBars.BarItem)(f, "BarButtonItem1").Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub TomografiaGuardaDLPYRepetidoConMotivo()
        Preparar("TOMÓGRAFO", Date.Today.AddYears(-60))
        RunUi(Sub()
                  Dim f = Abrir()
                  ' CT shows CTDIvol (TextBox6) and DLP (TextBox7) and hides FSD and the
                  ' mammography group.
                  Assert.True(Ctl(Of Control)(f, "TextBox6").Visible And Ctl(Of Control)(f, "TextBox7").Visible)
                  Assert.False(Ctl(Of Control)(f, "TextBox2").Visible Or Ctl(Of Control)(f, "GroupBox2").Visible)
                  ' 200 mA × 2 s is saved as mas 400.
                  Assert.Empty(Calcular(f, "TextBox1", "120", "TextBox3", "200", "TextBox4", "2", "TextBox6", "12,5", "TextBox7", "450"))
                  ' Without a reason nothing is saved and both choices stay open.
                  Assert.Single(CloseMessages(Sub() ClickItem(f, "BarButtonItem2")))
                  Assert.True(Ctl(Of DevExpress.XtraBars.BarItem)(f, "BarButtonItem1").Enabled)
                  ' OK, with the reason typed in the input box, saves the repeat; other boxes may
                  ' come first, hence Last().
                  Dim msgs = CloseMessages(Sub() ClickItem(f, "BarButtonItem2"), DialogResult.OK, "Movimiento del paciente")
                  Assert.Equal("Repetición de procedimiento guardada correctamente", msgs.Last())
              End Sub)
        Dim r = Procedimientos().Single()
        Assert.Equal({"REPETIDO", "Movimiento del paciente", "DLP", "mGy·cm", "12,5", "400"}, {r("estado"), r("motivo"), r("magnitud"), r("unidades"), r("ctdivol"), r("mas")})
        ' For CT the saved dose is the DLP as entered.
        Assert.Equal(450.0, CDbl(r("dosis")))
    End Sub

    ' An X-ray row repeated with its reason, then a CT row saved on the other unit: the CT row
    ' carries neither the X-ray tube's FDD and DPFC nor the repeat's reason.
    <Fact>
    Public Sub SinTurnoLaFilaSiguienteNoLlevaValoresDeLaAnterior()
        Preparar("RAYOS X", Date.Today.AddYears(-30), conTurno:=False)
        ' The CT unit is added after Preparar and gets no tube of its own.
        Call New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter().AgregarEquipo("TOMÓGRAFO ACME M2 S-78", "S-78", "SALA 3", "M2", "ACME", "TOMÓGRAFO", "NORTE", "", "CLINICA")
        RunUi(Sub()
                  Dim f = Abrir()
                  ' With no shift for today, the unit has to be picked in ComboBox3.
                  Assert.True(Ctl(Of Control)(f, "ComboBox3").Visible)
                  Elegir(f, "RAYOS X ACME M1 S-77")
                  Assert.Empty(Calcular(f, "TextBox1", "70", "TextBox3", "200", "TextBox4", "0,5", "TextBox2", "100"))
                  CloseMessages(Sub() ClickItem(f, "BarButtonItem2"), DialogResult.OK, "Movimiento del paciente")
                  Elegir(f, "TOMÓGRAFO ACME M2 S-78")
                  ' Only the CT fields are entered; the X-ray inputs are still in the form.
                  Assert.Empty(Calcular(f, "TextBox6", "12,5", "TextBox7", "450"))
                  CloseMessages(Sub() ClickItem(f, "BarButtonItem1"))
              End Sub)
        ' The comparison follows the order in which Fill returns the rows. Without a shift,
        ' tecnologo still comes from Login's labels.
        Assert.Equal({"REPETIDO|Movimiento del paciente|60|20|ANA PEREZ", "REALIZADO||0|0|ANA PEREZ"},
                     Procedimientos().Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", {"estado", "motivo", "fdd", "dpfc", "tecnologo"}.Select(Function(c) Convert.ToString(r(c))))))
    End Sub

    <Fact>
    Public Sub NuevoPacCopiaElPacienteANuevoProc()
        ' A fixed birth date, so Label77 can be compared with it.
        Dim nacimiento = New Date(1980, 3, 15)
        Preparar("RAYOS X", nacimiento)
        RunUi(Sub()
                  SetCaption("BarSede", "NORTE")
                  ' The default NuevoProc is used because NuevoPac fills the program's default
                  ' instance.
                  Dim proc = DefaultForm(Of SOLDERIO.NuevoProc)()
                  proc.Show() : Pump()
                  ClickItem(proc, "BarButtonItem4") : Pump()
                  Dim pac = DefaultForm(Of SOLDERIO.NuevoPac)()
                  Assert.True(pac.Visible)
                  ' NuevoPac's own lookup finds document "123" and copies the patient into
                  ' NuevoProc.
                  CloseMessages(Sub() ClickItem(pac, "BarButtonItem4"), inputText:="123")
                  Assert.Equal({"123", "LUISA DIAZ"}, {Ctl(Of Control)(proc, "Label75").Text, Ctl(Of Control)(proc, "Label76").Text})
                  ' The label's text is parsed back and .Date drops any time part.
                  Assert.Equal(nacimiento, CDate(Ctl(Of Control)(proc, "Label77").Text).Date)
                  Assert.Equal("F", Ctl(Of Control)(proc, "Label146").Text)
                  Assert.True(Ctl(Of Control)(proc, "Label146").Visible)
                  ' The document itself can be corrected: the row is found by the one it was looked up with.
                  Ctl(Of TextBox)(pac, "TextBox1").Text = "1234"
                  ClickItem(pac, "BarButtonItem5")
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.pacienteDataTable()
        Call New SOLDERIO.garrariaDataSetTableAdapters.pacienteTableAdapter().Fill(t)
        ' One row with the new document: the update changed the row rather than adding a second
        ' one.
        Assert.Equal("1234 LUISA DIAZ", t.Rows.Cast(Of DataRow)().Select(Function(r) r("documento") & " " & r("nombre")).Single())
    End Sub

    ' A technologist sees only NuevoProc; its "Nuevo Turno" opens NewTurno inside the main window.
    <Fact>
    Public Sub NuevoTurnoAbreNewTurnoEnLaVentanaPrincipal()
        Preparar("RAYOS X", Date.Today.AddYears(-30))
        RunUi(Sub()
                  Dim p = DefaultForm(Of SOLDERIO.Principal)()
                  p.Show() : Pump()
                  ' The LinkClicked handler is called by name with no event data and opens
                  ' NuevoProc as an MDI child.
                  CallMember(p, "NavBarItem6_LinkClicked", p, Nothing) : Pump()
                  ' BarButtonItem7 is the "Nuevo Turno" item.
                  ClickItem(p.MdiChildren.OfType(Of SOLDERIO.NuevoProc)().Single(), "BarButtonItem7") : Pump()
                  Dim nt = DefaultForm(Of SOLDERIO.NewTurno)()
                  Assert.Same(p, nt.MdiParent)
                  Assert.True(nt.Visible)
              End Sub)
    End Sub

End Class
