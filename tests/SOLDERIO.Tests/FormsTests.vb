' Login's refusals and role matrix, Principal's navigation and the list forms (Equipos, Licencia,
' Informes, NewTurno), driven through their own buttons on the UI thread.
Public Class FormsTests

    ''' <summary>
    ''' Both spellings of the licence path are listed because on a non-Windows host Path.Combine
    ''' joins with "/", while the concatenated form keeps a literal backslash, so the two strings
    ''' name different files.
    ''' </summary>
    Private Shared ReadOnly LicenseFiles As String() = {
        Path.Combine(Application.StartupPath, "licencia.lic"), Application.StartupPath & "\licencia.lic"}

    ' Texts bound to lists with no rows show empty (as on .NET): the unknown company's name, its
    ' nit and the versions. Every step still refuses.
    <Fact>
    Public Sub Login_WithoutLicenceFile_AsksForActivationAndRefuses()
        FreshDatabase()
        ' The company and user are seeded under NIT "900", but later attempts type "900123456".
        ' The known user "ana" is therefore paired with a NIT that matches no company.
        DataLayerTests.Seed("INSERT INTO empresa (nombre, nit) VALUES (?, ?)", "Clinica Sur", "900")
        DataLayerTests.Seed("INSERT INTO usuario (usuario, [password], rol, empresa, sede, nombre, apellido) VALUES (?, ?, ?, ?, ?, ?, ?)",
                            "ana", "1", "TECNOLOGO", "Clinica Sur", "Norte", "Ana", "Ruiz")
        ' Precondition: neither licence path exists before Login opens, which is the situation the
        ' test name describes.
        Assert.DoesNotContain(LicenseFiles, AddressOf File.Exists)
        RunUi(Sub()
                  Dim l As New SOLDERIO.Login()
                  l.Show()
                  ' Pump runs after Show so the form's startup work has finished before any
                  ' control is read.
                  Pump()
                  Dim button1 = Ctl(Of Button)(l, "Button1")
                  Assert.Equal("ACTIVAR", button1.Text)
                  Assert.True(Ctl(Of GroupBox)(l, "GroupBox1").Visible)
                  ' The activation box is expected to hold the host's /etc/machine-id with
                  ' surrounding whitespace trimmed, so this assertion depends on the host having
                  ' that file.
                  Assert.Equal(File.ReadAllText("/etc/machine-id").Trim(), Ctl(Of TextBox)(l, "TextBox6").Text)

                  ' The array comparison also fails if any second message box is raised by the
                  ' same click.
                  Assert.Equal({"Debe diligenciar los datos de la empresa para realizar la activación"}, CloseMessages(AddressOf button1.PerformClick))

                  ' A NIT with no licencia row has no company name and no licences available.
                  Ctl(Of TextBox)(l, "TextBox4").Text = "900123456"
                  ' The Leave handler is called directly because setting Text in code never moves
                  ' focus, so the lookup that runs on leaving the field would otherwise not
                  ' happen.
                  CallMember(l, "TextBox4_Leave", l, EventArgs.Empty)
                  Assert.Equal("", Ctl(Of TextBox)(l, "TextBox5").Text)
                  ' A company name is typed by hand so the click gets past the "diligenciar" check
                  ' and reaches the licence check.
                  Ctl(Of TextBox)(l, "TextBox5").Text = "Clínica Prueba"
                  ' Single() also requires that the click raised exactly one message.
                  Assert.StartsWith("No posee licencias disponibles", CloseMessages(AddressOf button1.PerformClick).Single())
                  Assert.Equal("ACTIVAR", button1.Text)
                  Dim act As New SOLDERIO.garrariaDataSet.activacionesDataTable()
                  ' The activaciones table is read straight from the database to show that the
                  ' refused activation stored no row.
                  Call New SOLDERIO.garrariaDataSetTableAdapters.activacionesTableAdapter().Fill(act)
                  Assert.Equal(0, act.Rows.Count)

                  ' Sign-in mode (as after an activation), no versions listed so no update prompt: empty
                  ' fields get their messages, and a known user of an unknown company is refused.
                  button1.Text = "INGRESAR"
                  ' With every sign-in field still empty, the first check to refuse is the company
                  ' id.
                  Assert.Equal({"Debe digitar la identificación de la empresa"}, CloseMessages(AddressOf button1.PerformClick))
                  Ctl(Of TextBox)(l, "TextBox3").Text = "900123456"
                  ' Once the NIT is set and looked up, the next refusal concerns the credentials,
                  ' because user and password are still empty.
                  CallMember(l, "TextBox3_Leave", l, EventArgs.Empty)
                  Assert.Equal({"Nombre de usuario o contraseña incorrecto"}, CloseMessages(AddressOf button1.PerformClick))
                  Ctl(Of TextBox)(l, "TextBox1").Text = "ana"
                  ' TextBox1_Leave is run after the user name is set, as happens when the user
                  ' tabs out of the field.
                  CallMember(l, "TextBox1_Leave", l, EventArgs.Empty)
                  Ctl(Of TextBox)(l, "TextBox2").Text = "1"
                  ' User and password match the seeded row, but that row belongs to "Clinica Sur"
                  ' under NIT "900". The refusal therefore comes from the company id, not the
                  ' credentials.
                  Assert.Equal({"ID de la empresa incorrecto"}, CloseMessages(AddressOf button1.PerformClick))
                  ' Principal staying hidden confirms that none of the attempts opened the main
                  ' window.
                  Assert.False(DefaultForm(Of SOLDERIO.Principal)().Visible)
              End Sub)
        ' The check is repeated after the run to show that the refused activation left no licence
        ' file behind.
        Assert.DoesNotContain(LicenseFiles, AddressOf File.Exists)
    End Sub

    ' Login's role block runs after the credential check whatever its outcome, so a refused sign-in
    ' (user "nadie") still shows which NavBar items each role gets; Principal itself stays closed.
    <Theory>
    <InlineData("ASISTENTE", "9")>
    <InlineData("TECNOLOGO", "6")>
    <InlineData("COORDINADOR", "3,6,9")>
    <InlineData("SUPER COORDINADOR", "3,5,6,9,10,11,12,13")>
    <InlineData("ADMINISTRADOR", "2,3,4,5,6,8,9,10,11,12,13")>
    Public Sub Login_RoleBlock_SetsPrincipalItems(rol As String, visibles As String)
        FreshDatabase()
        RunUi(Sub()
                  Dim l As New SOLDERIO.Login()
                  ' Label6 is set directly to the role under test. No user row is seeded, so
                  ' "nadie" is always refused, and the item visibility depends only on the role.
                  Ctl(Of Label)(l, "Label6").Text = rol
                  Ctl(Of TextBox)(l, "TextBox1").Text = "nadie"
                  ' IniciarSesion is called directly rather than through a button, so the captured
                  ' list holds only its own refusal.
                  Assert.Equal({"Nombre de usuario o contraseña incorrecto"}, CloseMessages(Sub() CallMember(l, "IniciarSesion")))
                  Dim p = DefaultForm(Of SOLDERIO.Principal)()
                  ' Items are looked up by name from NavBarItem1 to NavBarItem13, and the visible
                  ' numbers are joined with commas. COORDINADOR, for example, gives "3,6,9", so
                  ' both a missing item and an extra item fail the comparison.
                  Dim shown = Enumerable.Range(1, 13).Where(Function(i) Ctl(Of DevExpress.XtraNavBar.NavBarItem)(p, "NavBarItem" & i).Visible)
                  Assert.Equal(visibles, String.Join(",", shown))
                  ' RibbonPageGroup5 is expected to be visible for every role in the data rows.
                  Assert.True(Ctl(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup)(p, "RibbonPageGroup5").Visible)
                  ' The role block sets Principal's items but does not show the form.
                  Assert.False(p.Visible)
              End Sub)
    End Sub

    <Fact>
    Public Sub Principal_NavItem_OpensFormAsMdiChild()
        FreshDatabase()
        RunUi(Sub()
                  Dim p As New SOLDERIO.Principal()
                  ' The status captions are filled before Show, so the form starts with an
                  ' administrator of "Clínica Prueba", site "Norte".
                  Ctl(Of DevExpress.XtraBars.BarItem)(p, "BarUsuario").Caption = "admin"
                  Ctl(Of DevExpress.XtraBars.BarItem)(p, "BarRol").Caption = "ADMINISTRADOR"
                  Ctl(Of DevExpress.XtraBars.BarItem)(p, "BarEmpresa").Caption = "Clínica Prueba"
                  Ctl(Of DevExpress.XtraBars.BarItem)(p, "BarSede").Caption = "Norte"
                  p.Show()
                  Pump()
                  Dim item = Ctl(Of DevExpress.XtraNavBar.NavBarItem)(p, "NavBarItem2")
                  ' Checking the caption first ties NavBarItem2 to Equipos, so a renamed item
                  ' fails here rather than at the child lookup.
                  Assert.Equal("Equipos", item.Caption)
                  ' The click goes through the item's link inside NavBarGroup1, the path a user
                  ' takes, instead of raising the item's event directly.
                  Ctl(Of DevExpress.XtraNavBar.NavBarGroup)(p, "NavBarGroup1").ItemLinks.First(Function(k) k.Item Is item).PerformClick()
                  Pump()
                  ' Single() requires exactly one Equipos among Principal's MDI children.
                  Dim child = p.MdiChildren.OfType(Of SOLDERIO.Equipos)().Single()
                  ' Assert.Same shows that the child is the object Equipos.Instance() returns, not
                  ' a second copy.
                  Assert.Same(SOLDERIO.Equipos.Instance(), child)
                  Assert.True(child.Visible)
              End Sub)
    End Sub

    ' Two companies with a site each; the unit is added for the second one.
    Private Shared Sub SeedCompanies()
        ' Each entry reads "company|nit|site". The site is stored under the company's nit, so
        ' "Sede Playa" belongs to "900".
        For Each row In {"Radiologia Norte|800|Sede Centro", "Clinica Sur|900|Sede Playa"}
            Dim v = row.Split("|"c)
            DataLayerTests.Seed("INSERT INTO empresa (nombre, nit) VALUES (?, ?)", v(0), v(1))
            DataLayerTests.Seed("INSERT INTO sede (nombre, nit) VALUES (?, ?)", v(2), v(1))
        Next
    End Sub

    ' Equipos → Nuevo, as the user opens NuevoEquipo.
    Private Shared Function OpenNuevoEquipo() As SOLDERIO.NuevoEquipo
        ' The shared Equipos instance is used, so callers can keep inspecting the same form after
        ' NuevoEquipo closes.
        Dim eq = SOLDERIO.Equipos.Instance()
        eq.Show()
        ClickItem(eq, "BarButtonItem2") ' Nuevo
        Pump()
        ' The form is fetched after the click instead of being created here, so the test drives
        ' the window that the Nuevo handler opened.
        Return DefaultForm(Of SOLDERIO.NuevoEquipo)()
    End Function

    <Fact>
    Public Sub Equipos_AddAndEditThroughNuevoEquipo_ShowInGrid()
        FreshDatabase()
        SeedCompanies()
        RunUi(Sub()
                  Dim ne = OpenNuevoEquipo()
                  Dim eq = SOLDERIO.Equipos.Instance()
                  Assert.Equal("Nuevo Equipo", ne.Text)
                  ' Company and site are the second seeded pair, not the first entries in their
                  ' lists.
                  Ctl(Of ComboBox)(ne, "ComboBox4").Text = "Clinica Sur"
                  Ctl(Of ComboBox)(ne, "ComboBox3").Text = "Sede Playa"
                  Ctl(Of ComboBox)(ne, "ComboBox2").Text = "RX"
                  Ctl(Of ComboBox)(ne, "ComboBox1").Text = "ACME"
                  Ctl(Of TextBox)(ne, "TextBox2").Text = "M1"
                  Ctl(Of TextBox)(ne, "TextBox1").Text = "S-100"
                  Ctl(Of TextBox)(ne, "TextBox3").Text = "Sala 1"
                  ' Exactly one message: Guardar y Cerrar saves and reports once.
                  Assert.Equal({"Equipo agregado correctamente"}, CloseMessages(Sub() ClickItem(ne, "BarButtonItem2"))) ' Guardar y Cerrar
                  Pump()
                  Dim grid = Ctl(Of Control)(eq, "GridControl1")
                  ' The grid shows the unit's combined name of type, brand, model and serial, e.g.
                  ' "RX ACME M1 S-100".
                  Assert.Contains("RX ACME M1 S-100", GridCells(grid))
                  Assert.Contains("Sala 1", GridCells(grid))

                  ClickItem(eq, "BarButtonItem3") ' Editar: the focused (only) row
                  ne = DefaultForm(Of SOLDERIO.NuevoEquipo)()
                  Pump()
                  Assert.Equal("Editar Equipo", ne.Text)
                  Assert.Equal("S-100", Ctl(Of TextBox)(ne, "TextBox1").Text)
                  ' In edit mode, type and brand come back in TextBox4 and TextBox5 rather than in
                  ' the combo boxes used when adding.
                  Assert.Equal("RX", Ctl(Of TextBox)(ne, "TextBox4").Text)
                  Assert.Equal("ACME", Ctl(Of TextBox)(ne, "TextBox5").Text)
                  Assert.Equal({"Clinica Sur", "Sede Playa"}, {Ctl(Of ComboBox)(ne, "ComboBox4").Text, Ctl(Of ComboBox)(ne, "ComboBox3").Text})
                  Ctl(Of TextBox)(ne, "TextBox2").Text = "M2"
                  Assert.Equal({"Equipo editado correctamente"}, CloseMessages(Sub() ClickItem(ne, "BarButtonItem2")))
                  Pump()
                  Assert.Contains("RX ACME M2 S-100", GridCells(grid))
                  ' "M1" is gone from every cell, which shows that the edit changed the row
                  ' instead of adding a second one.
                  Assert.DoesNotContain("M1", GridCells(grid))
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.equipoDataTable()
        Call New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter().Fill(t)
        ' Single() proves that exactly one unit is stored, and that it still carries the second
        ' company and its site.
        Assert.Equal("Clinica Sur|Sede Playa", t.Rows.Cast(Of DataRow)().Select(Function(r) r("empresa") & "|" & r("sede")).Single())
    End Sub

    ' The same CUPS code added to two units keeps its description both times.
    <Fact>
    Public Sub NuevoEquipo_AgregarCups_TwiceKeepsDescription()
        FreshDatabase()
        ' Only one CUPS code exists, so typing "871121" into ComboBox5 selects it.
        DataLayerTests.Seed("INSERT INTO codigos_cups (codigo, descripcion) VALUES (?, ?)", "871121", "RADIOGRAFIA DE TORAX")
        RunUi(Sub()
                  Dim ne = OpenNuevoEquipo()
                  ' Each serial is followed by adding the same code, which should give two
                  ' cups_equipos rows.
                  For Each serial In {"S-1", "S-2"}
                      Ctl(Of TextBox)(ne, "TextBox1").Text = serial
                      Ctl(Of ComboBox)(ne, "ComboBox5").Text = "871121"
                      Assert.Equal({"CUPS agregado correctamente al equipo actual"}, CloseMessages(AddressOf Ctl(Of Button)(ne, "SimpleButton1").PerformClick))
                  Next
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.cups_equiposDataTable()
        Call New SOLDERIO.garrariaDataSetTableAdapters.cups_equiposTableAdapter().Fill(t)
        ' Both rows must carry the description from codigos_cups, the second as well as the first.
        Assert.Equal({"871121 RADIOGRAFIA DE TORAX", "871121 RADIOGRAFIA DE TORAX"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("cod_cup") & " " & r("desc_cup")))
    End Sub

    ' Editing a tube's model keeps its brand and unit, which are not the first in their lists, and
    ' its stored calibration values.
    <Fact>
    Public Sub Tubos_Edit_KeepsBrandAndUnit()
        FreshDatabase()
        Dim marcas As New SOLDERIO.garrariaDataSetTableAdapters.marcaTableAdapter()
        ' Two brands and two units are created so that BETA and the second unit sit second in
        ' their lists. An edit that fell back to the first entry would show ACME instead.
        marcas.AgregarMarca("ACME") : marcas.AgregarMarca("BETA")
        Dim equipos As New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        equipos.AgregarEquipo("RX ACME M1 S-1", "S-1", "Sala 1", "M1", "ACME", "RX", "Norte", "", "Clinica Sur")
        equipos.AgregarEquipo("RX BETA M2 S-2", "S-2", "Sala 2", "M2", "BETA", "RX", "Norte", "", "Clinica Sur")
        Dim tubos As New SOLDERIO.garrariaDataSetTableAdapters.tuboTableAdapter()
        ' The arguments follow the adapter's parameter order. The non-Nothing decimals are the
        ' calibration values that are read back at the end.
        tubos.AgregarTubo("T-2", "MX1", 0.0001D, 0.001D, 0.01D, 0, 0, 0, 60D, 1.35D, 20D, "BETA", "RX BETA M2 S-2", 65D, "BETA MX1 T-2",
            Nothing, Nothing, Nothing, 0.0002D, 0.003D, 0.04D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, 0.01D, 0.1D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        RunUi(Sub()
                  Dim tb = SOLDERIO.Tubos.Instance()
                  tb.Show() : Pump()
                  ' With only one tube stored, Editar opens T-2.
                  ClickItem(tb, "BarButtonItem3") ' Editar
                  Dim nt = DefaultForm(Of SOLDERIO.NuevoTubo)()
                  Pump()
                  Assert.Equal({"BETA", "RX BETA M2 S-2"}, {Ctl(Of ComboBox)(nt, "ComboBox1").Text, Ctl(Of ComboBox)(nt, "ComboBox2").Text})
                  Ctl(Of TextBox)(nt, "TextBox2").Text = "MX2"
                  ' Saving an edit reports the same text as adding a tube.
                  Assert.Equal({"Tubo agregado correctamente"}, CloseMessages(Sub() ClickItem(nt, "BarButtonItem1")))
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.tuboDataTable()
        tubos.Fill(t)
        ' The name is rebuilt from brand, model and serial. Changing the model to MX2 gives "BETA
        ' MX2 T-2", while the brand and unit stay the same.
        Assert.Equal("BETA MX2 T-2|BETA|RX BETA M2 S-2", t.Rows.Cast(Of DataRow)().Select(Function(r) r("nombre") & "|" & r("marca") & "|" & r("equipo")).Single())
        Dim kept = t.Rows(0)
        ' The columns come back as Single, so the expected values are Single literals. For
        ' example, 0.0001D stored earlier is compared as 0.0001F.
        Assert.Equal({0.0001F, 60.0F, 1.35F, 20.0F, 65.0F, 0.0002F, 0.003F, 0.04F, 0.01F, 0.1F}, {kept("var_a"), kept("fdd"), kept("bsf"), kept("dpfc"), kept("sid"), kept("vara2"), kept("varb2"), kept("varc2"), kept("vard2"), kept("vare2")})
    End Sub

    ' A COORDINADOR of the company's second site gets that site fixed, and each notification is saved with it.
    <Fact>
    Public Sub NuevaNoti_Coordinador_SavesOwnSite()
        FreshDatabase()
        DataLayerTests.Seed("INSERT INTO empresa (nombre, nit) VALUES (?, ?)", "Clinica Sur", "900")
        ' Nit "900" gets two sites, and the coordinator's site is the second one, "Sede Norte".
        DataLayerTests.Seed("INSERT INTO sede (nombre, nit) VALUES (?, ?)", "Sede Centro", "900")
        DataLayerTests.Seed("INSERT INTO sede (nombre, nit) VALUES (?, ?)", "Sede Norte", "900")
        RunUi(Sub()
                  ' SetCaption fills the role, company and site captions before Notificaciones
                  ' opens, as a sign-in would.
                  SetCaption("BarRol", "COORDINADOR") : SetCaption("BarEmpresa", "Clinica Sur") : SetCaption("BarSede", "Sede Norte")
                  Dim notis = SOLDERIO.Notificaciones.Instance()
                  notis.Show()
                  ClickItem(notis, "BarButtonItem1") ' Nueva
                  Dim nn = DefaultForm(Of SOLDERIO.NuevaNoti)()
                  Pump()
                  ' Both combos show the coordinator's company and site, not the company's first
                  ' site.
                  Assert.Equal({"Clinica Sur", "Sede Norte"}, {Ctl(Of ComboBox)(nn, "ComboBox5").Text, Ctl(Of ComboBox)(nn, "ComboBox4").Text})
                  Ctl(Of TextBox)(nn, "TextBox1").Text = "Licencia de funcionamiento"
                  ' With an alert date that does not exist the insert fails, and Guardar y Cerrar keeps the form with what was typed.
                  CloseMessages(Sub() ClickItem(nn, "BarButtonItem5"), DialogResult.OK, "31/02/2025")
                  ' Exactly one message is raised: the failed insert is reported and the form
                  ' stays open.
                  Assert.Single(CloseMessages(Sub() ClickItem(nn, "BarButtonItem2")))
                  Assert.False(nn.IsDisposed)
                  ' CloseMessages answers the date prompt with OK and this text. Read as
                  ' day/month, "05/02/2025" is 5 February, which the check against New Date(2025,
                  ' 2, 5) below confirms.
                  CloseMessages(Sub() ClickItem(nn, "BarButtonItem5"), DialogResult.OK, "05/02/2025") ' dd/mm/yyyy, as the prompt asks
                  Assert.Empty(CloseMessages(Sub() ClickItem(nn, "BarButtonItem3"))) ' Guardar y Agregar clears the form, but not the fixed company and site
                  ' The alert is optional: with none set the notification is saved without one.
                  Ctl(Of TextBox)(nn, "TextBox1").Text = "Licencia de funcionamiento"
                  ' No message and a disposed form show that the save went through and the form
                  ' closed.
                  Assert.Empty(CloseMessages(Sub() ClickItem(nn, "BarButtonItem2")))
                  Assert.True(nn.IsDisposed)
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.notificacionDataTable()
        Call New SOLDERIO.garrariaDataSetTableAdapters.notificacionTableAdapter().Fill(t)
        ' Every stored row keeps the fixed company and site.
        For Each r As DataRow In t.Rows
            Assert.Equal({"Licencia de funcionamiento", "Clinica Sur", "Sede Norte"}, {r("nombre"), r("empresa"), r("sede")})
        Next
        Assert.Equal(2, t.Rows.Count)
        ' The first row carries the alert date, and the second row, saved without an alert, holds
        ' DBNull.
        Assert.Equal(New Date(2025, 2, 5), CDate(t.Rows(0)("fecha_alerta")))
        Assert.True(IsDBNull(t.Rows(1)("fecha_alerta")))
    End Sub

    ' "Abrir Documento" hands the focused notification's path to the desktop's opener (xdg-open,
    ' here a script on PATH that writes down what it is given).
    <Fact>
    Public Sub Notificaciones_AbrirDocumento_OpensFocusedPath()
        FreshDatabase()
        ' A fresh directory named with a GUID keeps opened.txt apart between runs.
        Dim dir = Path.Combine(Path.GetTempPath(), "solderio-open-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim opened = Path.Combine(dir, "opened.txt")
        ' printf '%s' writes the first argument with no trailing newline, so the file's content
        ' equals the path exactly.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > '" & opened & "'" & vbLf)
        ' The script needs its execute bit before it can be found and run from PATH.
        Diagnostics.Process.Start("chmod", "+x " & Path.Combine(dir, "xdg-open")).WaitForExit()
        Dim document = Path.Combine(dir, "licencia.pdf")
        ' Only the document's path is stored; the file itself is never created, and the test
        ' checks only the path handed to the opener.
        Call New SOLDERIO.garrariaDataSetTableAdapters.notificacionTableAdapter().AgregarNoti("LICENCIA", "Licencia", Date.Today, Date.Today, Date.Today, "Clinica Sur", "Sede Norte", "", document, "")
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' Prepending the directory with ":" puts this xdg-open ahead of any other on PATH.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & oldPath)
        Try
            RunUi(Sub()
                      Dim notis = SOLDERIO.Notificaciones.Instance()
                      notis.Show() : Pump()
                      ClickItem(notis, "BarButtonItem4") ' Abrir Documento
                  End Sub)
            ' The opener runs as a separate process after the click returns, so the test polls
            ' every 50 ms for up to 10 seconds.
            Dim until = Now.AddSeconds(10)
            While Not File.Exists(opened) AndAlso Now < until
                Threading.Thread.Sleep(50)
            End While
            Assert.Equal(document, File.ReadAllText(opened))
        Finally
            ' PATH is restored and the directory removed even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub NewTurno_Guardar_WritesTurnoRow()
        FreshDatabase()
        ' The unit is at site "Norte", the same site placed in BarSede next, so ComboBox1 should
        ' show it.
        Call New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter().AgregarEquipo("RX ACME M1 S-100", "S-100", "Sala 1", "M1", "ACME", "RX", "Norte", "", "Clínica Prueba")
        RunUi(Sub()
                  SetCaption("BarSede", "Norte")
                  Dim nt = DefaultForm(Of SOLDERIO.NewTurno)()
                  nt.Show()
                  Pump()
                  ' TextEdit1 is a TimeEdit despite its name and takes the start time, while
                  ' TimeEdit1 takes the end time.
                  Ctl(Of DevExpress.XtraEditors.TimeEdit)(nt, "TextEdit1").Time = #8:00:00 AM#
                  Ctl(Of DevExpress.XtraEditors.TimeEdit)(nt, "TimeEdit1").Time = #2:00:00 PM#
                  Assert.Equal("RX ACME M1 S-100", Ctl(Of ComboBox)(nt, "ComboBox1").Text)
                  Assert.Equal({"Turno agregado correctamente"}, CloseMessages(Sub() ClickItem(nt, "BarButtonItem1")))
                  Dim t As New SOLDERIO.garrariaDataSet.turnoDataTable()
                  Call New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter().Fill(t)
                  Dim r = t.Rows.Cast(Of DataRow)().Single()
                  ' The date is stored as short-date text, so it is compared with today's date
                  ' formatted the same way in the current culture.
                  Assert.Equal(Now.ToShortDateString(), r("fecha"))
                  ' Times are stored as short-time text, which depends on culture, so the expected
                  ' values are formatted the same way.
                  Assert.Equal(#8:00:00 AM#.ToShortTimeString(), r("hora_inicio"))
                  Assert.Equal(#2:00:00 PM#.ToShortTimeString(), r("hora_fin"))
                  ' The technician is whatever Label3 shows on the form.
                  Assert.Equal(Ctl(Of Label)(nt, "Label3").Text, r("tecnico"))
                  Assert.Equal("RX ACME M1 S-100", r("equipo"))
                  Assert.Equal("Norte", r("sede"))
              End Sub)
    End Sub

    ' The picked technologist has no shift that day, so saving adds one and leaves the shift that
    ' NuevoTur listed first (another technologist's) as it was.
    <Fact>
    Public Sub NuevoTur_Guardar_AddsShiftForPickedTechnologist()
        FreshDatabase()
        DataLayerTests.Seed("INSERT INTO usuario (usuario, [password], rol, empresa, sede, nombre, apellido) VALUES (?, ?, ?, ?, ?, ?, ?)",
                            "ana", "1", "TECNOLOGO", "Clínica Prueba", "Norte", "Ana", "Ruiz")
        Dim turnos As New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter()
        ' The existing shift belongs to another technologist, on a fixed date and at site "Sur".
        turnos.AgregarTurno("1/2/2026", "07:00", "13:00", "Luis Paz", "RX ACME M1 S-100", "Sur")
        RunUi(Sub()
                  Dim nt = DefaultForm(Of SOLDERIO.NuevoTur)()
                  nt.Show()
                  Pump()
                  ' GridView1_Click is called with no sender to pick the focused user row. Ana is
                  ' the only user, so she is picked.
                  CallMember(nt, "GridView1_Click", Nothing, EventArgs.Empty)
                  Ctl(Of DevExpress.XtraEditors.TimeEdit)(nt, "TextEdit1").Time = #8:00:00 AM#
                  Ctl(Of DevExpress.XtraEditors.TimeEdit)(nt, "TimeEdit1").Time = #4:00:00 PM#
                  Assert.Equal({"Turno agregado correctamente"}, CloseMessages(Sub() ClickItem(nt, "BarButtonItem1")))
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.turnoDataTable()
        turnos.Fill(t)
        ' Luis's shift keeps its literal "07:00"/"13:00", while Ana's times are stored as
        ' short-time text. The expected order assumes Fill returns rows in insertion order.
        Assert.Equal({"Luis Paz 07:00 13:00", "Ana Ruiz " & #8:00:00 AM#.ToShortTimeString() & " " & #4:00:00 PM#.ToShortTimeString()},
                     t.Rows.Cast(Of DataRow)().Select(Function(r) r("tecnico") & " " & r("hora_inicio") & " " & r("hora_fin")))
    End Sub

    ' Picking Luis Paz, who has a shift today, and then Ana Ruiz looks up Ana's shifts, so saving
    ' adds hers and leaves his as it was.
    <Fact>
    Public Sub NuevoTur_PickingAnotherTechnologist_KeepsTheFirstOnesShift()
        FreshDatabase()
        For Each nombre In {"Ana Ruiz", "Luis Paz"}
            ' Splitting on the space gives first and last name; the login is the lowercased first
            ' name, e.g. "ana".
            Dim partes = nombre.Split(" "c)
            DataLayerTests.Seed("INSERT INTO usuario (usuario, [password], rol, empresa, sede, nombre, apellido) VALUES (?, ?, ?, ?, ?, ?, ?)",
                                partes(0).ToLower(), "1", "TECNOLOGO", "Clínica Prueba", "Norte", partes(0), partes(1))
        Next
        Dim turnos As New SOLDERIO.garrariaDataSetTableAdapters.turnoTableAdapter()
        ' Luis's shift is dated today at site "Norte", so it is a real candidate for being
        ' overwritten.
        turnos.AgregarTurno(Now.ToShortDateString(), "07:00", "13:00", "Luis Paz", "RX ACME M1 S-100", "Norte")
        RunUi(Sub()
                  Dim nt = DefaultForm(Of SOLDERIO.NuevoTur)()
                  nt.Show()
                  Pump()
                  ' Moving the binding source to position 1 and then 0 picks Luis and then Ana,
                  ' the order the test name describes. GridView1_Click runs after each move.
                  For Each posicion In {1, 0}
                      Ctl(Of BindingSource)(nt, "UsuarioBindingSource").Position = posicion
                      CallMember(nt, "GridView1_Click", Nothing, EventArgs.Empty)
                  Next
                  Assert.Equal({"Turno agregado correctamente"}, CloseMessages(Sub() ClickItem(nt, "BarButtonItem1")))
              End Sub)
        Dim t As New SOLDERIO.garrariaDataSet.turnoDataTable()
        turnos.Fill(t)
        ' Two rows with Luis's first show that his shift was kept and Ana's was added.
        Assert.Equal({"Luis Paz", "Ana Ruiz"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("tecnico")))
    End Sub

    ' No licencia row may be made (the licence stays in force), so the fresh table is listed empty.
    <Fact>
    Public Sub Licencia_ListsLicenciaRows()
        FreshDatabase()
        RunUi(Sub()
                  Dim lic = DefaultForm(Of SOLDERIO.Licencia)()
                  lic.Show()
                  Pump()
                  ' The grid control holds a DataGridView child, and Single() requires exactly
                  ' one.
                  Dim dgv = Ctl(Of Control)(lic, "GridControl1").Controls.OfType(Of DataGridView)().Single()
                  Assert.Contains("NIT", dgv.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
                  Dim t As New SOLDERIO.garrariaDataSet.licenciaDataTable()
                  Call New SOLDERIO.garrariaDataSetTableAdapters.licenciaTableAdapter().Fill(t)
                  ' The row count is compared with the table itself rather than a fixed number.
                  Assert.Equal(t.Rows.Count, dgv.Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub Informes_VistaPrevia_OpensPreviewOfProcedimientos()
        FreshDatabase()
        Call New SOLDERIO.garrariaDataSetTableAdapters.procedimientoTableAdapter().AgregarProcedimiento(
            "Ana Pérez", 52, "T1", "CC", "01/02/2024", "08:00", 1.25, "45", "", "0.35", "28", "60", "", "", "", "",
            "Clínica Prueba", "Norte", "", "mGy", "DGM", "", "", "123", "MAMOGRAFO", "MAMOGRAFO ACME M1 S-1", "Luis", "F", "01", "02", "2024")
        RunUi(Sub()
                  Dim inf = DefaultForm(Of SOLDERIO.Informes)()
                  inf.Show()
                  Pump()
                  Assert.Contains("Ana Pérez", GridCells(Ctl(Of Control)(inf, "GridControl1")))
                  ' The open forms are captured before the click. The new form afterwards is the
                  ' preview, and Single() requires that exactly one window appeared.
                  Dim before = Application.OpenForms.Cast(Of Form)().ToList()
                  ClickItem(inf, "BarButtonItem2") ' Vista Previa
                  Pump()
                  Dim preview = Application.OpenForms.Cast(Of Form)().Except(before).Single()
                  Assert.True(preview.Visible)
              End Sub)
    End Sub

End Class
