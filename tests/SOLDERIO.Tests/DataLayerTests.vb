' garrariaDataSet adapters against a database the Access stand-in creates from garraria.sql:
' each family's insert / filter / update / delete path as the forms call it.
Public Class DataLayerTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for every Fact, so FreshDatabase runs before each
    ''' test; the row counts asserted below assume a test sees only the rows it adds itself.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    ' Rows the program never inserts itself (sede, empresa, licencia, usuario) go in through the
    ' stand-in's own connection, reached as DbConnection (its type name also exists in System.Data).
    Friend Shared Sub Seed(sql As String, ParamArray values() As Object)
        ' The type is looked up by name in the assembly that holds garrariaDataSet and is created
        ' through its public parameterless constructor.
        Dim type = GetType(garrariaDataSet).Assembly.GetType("System.Data.OleDb.OleDbConnection")
        Using cn = CType(Activator.CreateInstance(type), Common.DbConnection)
            cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\garraria.accdb"
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                ' The SQL uses positional ? markers, so values bind in order, not by name: in
                ' Seed(sql, "CLINICA A", "900") the first ? gets "CLINICA A".
                For Each v In values
                    Dim p = cmd.CreateParameter()
                    p.Value = v
                    cmd.Parameters.Add(p)
                Next
                ' Leaving the Using blocks disposes the command and then the connection, which
                ' closes the SQLite file before the adapters under test open it again.
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reads one column of every row as text and sorts it, so assertions do not depend on the order
    ''' the query returns rows: rows B, A give {"A", "B"}. A DBNull cell makes CStr throw, so only
    ''' columns filled in every row can be read this way.
    ''' </summary>
    Private Shared Function Col(table As DataTable, name As String) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(name))).OrderBy(Function(s) s).ToArray()
    End Function

    ' Parametros: Agregar, Actualizar(new, old), Borrar on a one-column list, refilled after each step.
    Private Shared Sub CheckList(table As DataTable, fill As Action, agregar As Action(Of String), actualizar As Action(Of String, String), borrar As Action(Of String))
        ' Each fill reloads the whole table because ClearBeforeFill defaults to on, so each
        ' assertion sees the table as it is now, with no rows left over from the step before.
        agregar("A") : agregar("B") : fill()
        Assert.Equal({"A", "B"}, Col(table, "nombre"))
        ' Actualizar takes the new name first and the old one second: renaming A to C leaves {B,
        ' C} after sorting, and deleting B then leaves {C}.
        actualizar("C", "A") : fill()
        Assert.Equal({"B", "C"}, Col(table, "nombre"))
        borrar("B") : fill()
        Assert.Equal({"C"}, Col(table, "nombre"))
    End Sub

    <Fact>
    Public Sub ParametrosListsAddRenameDelete()
        ' The five lists share one DataSet, but each CheckList fills and reads only its own table,
        ' so rows from one list never reach another list's assertions.
        Dim ds As New garrariaDataSet()
        Dim marca As New garrariaDataSetTableAdapters.marcaTableAdapter()
        CheckList(ds.marca, Sub() marca.Fill(ds.marca), Sub(v) marca.AgregarMarca(v), Sub(n, o) marca.ActualizarMarca(n, o), Sub(v) marca.BorrarMarca(v))
        Dim tipoEquipo As New garrariaDataSetTableAdapters.tipo_equipoTableAdapter()
        CheckList(ds.tipo_equipo, Sub() tipoEquipo.Fill(ds.tipo_equipo), Sub(v) tipoEquipo.AgregarTipoEquipo(v), Sub(n, o) tipoEquipo.ActualizarTipoEquipo(n, o), Sub(v) tipoEquipo.BorrarTipoEquipo(v))
        Dim tipoDoc As New garrariaDataSetTableAdapters.tipo_docTableAdapter()
        CheckList(ds.tipo_doc, Sub() tipoDoc.Fill(ds.tipo_doc), Sub(v) tipoDoc.AgregarTipoDoc(v), Sub(n, o) tipoDoc.ActualizarTipoDoc(n, o), Sub(v) tipoDoc.BorrarTipoDoc(v))
        Dim ciudad As New garrariaDataSetTableAdapters.ciudadTableAdapter()
        CheckList(ds.ciudad, Sub() ciudad.Fill(ds.ciudad), Sub(v) ciudad.AgregarCiudad(v), Sub(n, o) ciudad.ActualizarCiudad(n, o), Sub(v) ciudad.BorrarCiudad(v))
        Dim documento As New garrariaDataSetTableAdapters.documentoTableAdapter()
        CheckList(ds.documento, Sub() documento.Fill(ds.documento), Sub(v) documento.AgregarDocumento(v), Sub(n, o) documento.ActualizarDocumento(n, o), Sub(v) documento.BorrarDocumento(v))
    End Sub

    <Fact>
    Public Sub TecnicaAndCodigosCupsAddEditDelete()
        Dim ds As New garrariaDataSet()
        Dim tecnica As New garrariaDataSetTableAdapters.tecnicaTableAdapter()
        tecnica.AgregarTecnica("PA", "RX 1")
        ' The new nombre and equipo come first and the old nombre last, as the key: PA becomes AP
        ' and RX 1 becomes RX 2 in the same row.
        tecnica.ActualizarTecnica("AP", "RX 2", "PA")
        tecnica.Fill(ds.tecnica)
        Assert.Equal("AP", ds.tecnica.Rows(0)("nombre"))
        Assert.Equal("RX 2", ds.tecnica.Rows(0)("equipo"))
        tecnica.BorrarTecnica("AP")
        tecnica.Fill(ds.tecnica)
        Assert.Equal(0, ds.tecnica.Rows.Count)

        Dim cups As New garrariaDataSetTableAdapters.codigos_cupsTableAdapter()
        cups.AgregarCodCups("870101", "RX CRANEO", "")
        ' The key itself changes here: 870101, given last, is the old code and 870102, given
        ' first, is the new one, so the fill shows only 870102 and no copy of 870101.
        cups.ActualizarCodCups("870102", "RX CRANEO AP", "", "870101")
        cups.Fill(ds.codigos_cups)
        Assert.Equal({"870102"}, Col(ds.codigos_cups, "codigo"))
        Assert.Equal("RX CRANEO AP", ds.codigos_cups.Rows(0)("descripcion"))
        cups.BorrarCodCups("870102")
        cups.Fill(ds.codigos_cups)
        Assert.Equal(0, ds.codigos_cups.Rows.Count)
    End Sub

    <Fact>
    Public Sub CorreoIsKeptPerCompanyName()
        Dim ds As New garrariaDataSet()
        Dim correo As New garrariaDataSetTableAdapters.correoTableAdapter()
        ' Adding takes the company name first, while the update below takes it last, as the key.
        correo.AgregarCorreo("CLINICA A", "smtp.a", "25", "a@a", "x")
        correo.AgregarCorreo("CLINICA B", "smtp.b", "25", "b@b", "y")
        ' Parametros passes (smtp, usuario, puerto, contraseña, empresa) to the update.
        correo.ActualizarCorreo("smtp.a2", "a2@a", "587", "z", "CLINICA A")
        ' The filter by company keeps CLINICA B's row out, so exactly one row comes back.
        correo.LlenarCorreo(ds.correo, "CLINICA A")
        Assert.Equal(1, ds.correo.Rows.Count)
        Dim r = ds.correo.Rows(0)
        Assert.Equal({"smtp.a2", "a2@a", "587", "z"}, {r("smtp"), r("usuario"), r("puerto"), r("contraseña")})
        ' Deleting by company name removes only that company's row; the unfiltered Fill afterwards
        ' lists CLINICA B alone.
        correo.BorrarCorreo("CLINICA A")
        correo.Fill(ds.correo)
        Assert.Equal({"CLINICA B"}, Col(ds.correo, "empresa"))
    End Sub

    <Fact>
    Public Sub EquipoIsAddedEditedAndListedBySite()
        Dim ds As New garrariaDataSet()
        Dim equipo As New garrariaDataSetTableAdapters.equipoTableAdapter()
        ' The seventh argument is the site that LlenarEquipo filters by, NORTE here and SUR for
        ' the second unit.
        equipo.AgregarEquipo("RX GE XR 11", "11", "SALA 1", "XR", "GE", "RX", "NORTE", "", "CLINICA A")
        equipo.AgregarEquipo("RX GE XR 22", "22", "SALA 2", "XR", "GE", "RX", "SUR", "", "CLINICA A")
        equipo.LlenarEquipo(ds.equipo, "NORTE")
        Assert.Equal({"RX GE XR 11"}, Col(ds.equipo, "nombre"))
        ' Rows(0) is unit 11, the only one at NORTE, and its Id is the key. The update drops the
        ' empty eighth value that AgregarEquipo takes and moves the unit to SUR, so SUR then lists
        ' both units and NORTE none.
        equipo.ActualizarEquipo("MAMOGRAFO HOLOGIC S 11", "11", "SALA 3", "S", "HOLOGIC", "MAMOGRAFO", "SUR", "CLINICA A", CInt(ds.equipo.Rows(0)("Id")))
        equipo.LlenarEquipo(ds.equipo, "SUR")
        Assert.Equal({"MAMOGRAFO HOLOGIC S 11", "RX GE XR 22"}, Col(ds.equipo, "nombre"))
        equipo.LlenarEquipo(ds.equipo, "NORTE")
        Assert.Equal(0, ds.equipo.Rows.Count)

        Dim cupsEquipo As New garrariaDataSetTableAdapters.cups_equiposTableAdapter()
        ' The filter by equipment name keeps only the row for RX GE XR 22, so the row added for
        ' OTRO is left out.
        cupsEquipo.AgregarCupEqp("RX GE XR 22", "870101", "RX CRANEO")
        cupsEquipo.AgregarCupEqp("OTRO", "870201", "RX TORAX")
        cupsEquipo.LlenarCupEqp(ds.cups_equipos, "RX GE XR 22")
        Assert.Equal({"870101"}, Col(ds.cups_equipos, "cod_cup"))
        Assert.Equal("RX CRANEO", ds.cups_equipos.Rows(0)("desc_cup"))
    End Sub

    <Fact>
    Public Sub SedeFollowsCompanyNitAndEmpresaIsFoundByNameOrNit()
        ' Companies and sites are linked only through the nit text; CENTRO carries 800, a nit that
        ' no empresa row has.
        Seed("INSERT INTO empresa (nombre, nit) VALUES (?, ?)", "CLINICA A", "900")
        Seed("INSERT INTO sede (nombre, nit) VALUES (?, ?)", "NORTE", "900")
        Seed("INSERT INTO sede (nombre, nit) VALUES (?, ?)", "CENTRO", "800")
        Dim ds As New garrariaDataSet()
        Dim empresa As New garrariaDataSetTableAdapters.empresaTableAdapter()
        empresa.ConsultarNIT(ds.empresa, "CLINICA A")
        Assert.Equal({"900"}, Col(ds.empresa, "nit"))
        ' 800 exists only as a site's nit, and ConsultarEmpresa returns nothing for it, so a
        ' site's nit alone does not make a company match.
        empresa.ConsultarEmpresa(ds.empresa, "800")
        Assert.Equal(0, ds.empresa.Rows.Count)
        Dim sede As New garrariaDataSetTableAdapters.sedeTableAdapter()
        ' Sites are listed by company nit: NORTE (900) is kept and CENTRO (800) is left out.
        sede.LlenarSede(ds.sede, "900")
        Assert.Equal({"NORTE"}, Col(ds.sede, "nombre"))
    End Sub

    <Fact>
    Public Sub LoginReadsUserLicenceAndActivations()
        Seed("INSERT INTO usuario (usuario, [password], rol, empresa, sede, nombre, apellido) VALUES (?, ?, ?, ?, ?, ?, ?)", "ana", "1", "ADMINISTRADOR", "CLINICA A", "NORTE", "ANA", "PEREZ")
        ' fecha_fin goes in as dd/MM/yyyy text and disponible as the integer 5; the checks below
        ' read both back.
        Seed("INSERT INTO licencia (tipo, estado, fecha_fin, empresa, nit, cantidad, disponible) VALUES (?, ?, ?, ?, ?, ?, ?)", "FULL", "ACTIVO", "31/12/2099", "CLINICA A", "900", 5, 5)
        Dim ds As New garrariaDataSet()
        Dim usuario As New garrariaDataSetTableAdapters.usuarioTableAdapter()
        usuario.BuscarUsuario(ds.usuario, "ana")
        Assert.Equal("ADMINISTRADOR", ds.usuario.Rows(0)("rol"))
        ' An unknown user name fills an empty table instead of failing.
        usuario.BuscarUsuario(ds.usuario, "otro")
        Assert.Equal(0, ds.usuario.Rows.Count)

        ' Login: nueva = CInt(lblDisp.Text) - 1, passed as text, then read back through ConsultarLicencia.
        Dim licencia As New garrariaDataSetTableAdapters.licenciaTableAdapter()
        licencia.ConsultarLicencia(ds.licencia, "900")
        ' ToString followed by CInt reads the count whether the column comes back as text or as a
        ' number; 5 − 1 gives 4, which is passed on as the text "4".
        Dim nueva As Integer = CInt(ds.licencia.Rows(0)("disponible").ToString()) - 1
        licencia.CambiarDisponible(nueva.ToString(), "900")
        licencia.ConsultarLicencia(ds.licencia, "900")
        Assert.Equal(4, CInt(ds.licencia.Rows(0)("disponible").ToString()))
        ' The assertion compares with a string, so the column returns the date as the same text it
        ' was given, not as a DateTime.
        Assert.Equal("31/12/2099", ds.licencia.Rows(0)("fecha_fin"))

        Dim activaciones As New garrariaDataSetTableAdapters.activacionesTableAdapter()
        ' Each activation has a nit, a company, an equipment id and a version; the two rows use
        ' different values so each lookup below can show that it filters.
        activaciones.ActivarEquipo("900", "CLINICA A", "DISCO-1", "1.0")
        activaciones.ActivarEquipo("800", "CLINICA B", "DISCO-2", "1.0")
        ' ConsultarVersion looks up by equipment id and ConsultarActivaciones by nit; each returns
        ' only the row that matches.
        activaciones.ConsultarVersion(ds.activaciones, "DISCO-2")
        Assert.Equal({"800"}, Col(ds.activaciones, "nit"))
        activaciones.ConsultarActivaciones(ds.activaciones, "900")
        Assert.Equal({"DISCO-1"}, Col(ds.activaciones, "equipo"))
    End Sub

    <Fact>
    Public Sub ClearBeforeFillDecidesWhetherRowsAreReplaced()
        Dim ds As New garrariaDataSet()
        Dim marca As New garrariaDataSetTableAdapters.marcaTableAdapter()
        marca.AgregarMarca("GE")
        marca.Fill(ds.marca)
        ' With the default ClearBeforeFill = True, the second Fill empties the table before
        ' loading, so one row remains.
        marca.Fill(ds.marca)
        Assert.Equal(1, ds.marca.Rows.Count)
        marca.ClearBeforeFill = False
        ' With clearing off, Fill appends the same database row a second time, giving 2.
        marca.Fill(ds.marca)
        Assert.Equal(2, ds.marca.Rows.Count)
    End Sub

    <Fact>
    Public Sub PacienteIsAddedFoundAndEdited()
        Dim ds As New garrariaDataSet()
        Dim paciente As New garrariaDataSetTableAdapters.pacienteTableAdapter()
        paciente.AgregarPaciente("CC", "123", "ANA PEREZ", New Date(1970, 5, 17), "F")
        paciente.AgregarPaciente("CC", "456", "LUIS GOMEZ", New Date(1980, 1, 2), "M")
        ' NuevoPac passes the documento both as the new value and as the key.
        paciente.ActualizarPaciente("TI", "123", "ANA MARIA PEREZ", New Date(1971, 6, 18), "F", "123")
        paciente.ConsultarPaciente(ds.paciente, "123")
        Assert.Equal(1, ds.paciente.Rows.Count)
        Assert.Equal("ANA MARIA PEREZ", ds.paciente.Rows(0)("nombre"))
        ' The value compares equal to a Date, so the column returns a DateTime carrying exactly
        ' the day that was stored.
        Assert.Equal(New Date(1971, 6, 18), ds.paciente.Rows(0)("fecha_nacimiento"))
    End Sub

    <Fact>
    Public Sub NotificacionKeepsItsDates()
        Dim ds As New garrariaDataSet()
        Dim noti As New garrariaDataSetTableAdapters.notificacionTableAdapter()
        noti.AgregarNoti("LICENCIA", "L-1", New Date(2024, 1, 10), New Date(2025, 1, 10), New Date(2024, 12, 10), "CLINICA A", "NORTE", "GE XR 11", "/tmp/l.pdf", "")
        noti.Fill(ds.notificacion)
        Dim r = ds.notificacion.Rows(0)
        ' Each of the three Date arguments comes back as an equal DateTime in its own column, in
        ' argument order: emision, caducidad, alerta. The eighth argument lands in the tubo
        ' column.
        Assert.Equal({New Date(2024, 1, 10), New Date(2025, 1, 10), New Date(2024, 12, 10)}, {r("fecha_emision"), r("fecha_caducidad"), r("fecha_alerta")})
        Assert.Equal("GE XR 11", r("tubo"))
    End Sub

    <Fact>
    Public Sub TurnoIsFoundByDateAndTechnologistAndEdited()
        Dim ds As New garrariaDataSet()
        Dim turno As New garrariaDataSetTableAdapters.turnoTableAdapter()
        ' The date is stored and searched as the current culture's short date text; the same
        ' string is used on both sides, so matching does not depend on that culture's format.
        Dim hoy = Date.Today.ToShortDateString
        turno.AgregarTurno(hoy, "7:00", "13:00", "ANA PEREZ", "RX 1", "NORTE")
        turno.AgregarTurno(hoy, "13:00", "19:00", "LUIS GOMEZ", "RX 1", "NORTE")
        turno.AgregarTurno(Date.Today.AddDays(1).ToShortDateString, "7:00", "13:00", "ANA PEREZ", "RX 1", "NORTE")
        ' The three rows differ by day or by technologist, so only ANA PEREZ today at 7:00 matches
        ' both filters.
        turno.ConsultarTurno(ds.turno, hoy, "ANA PEREZ")
        Assert.Equal({"7:00"}, Col(ds.turno, "hora_inicio"))
        ' NuevoTur passes the Id as the text of its label.
        turno.ActualizarTurno(hoy, "8:00", "14:00", "ANA PEREZ", "RX 2", "NORTE", ds.turno.Rows(0)("Id").ToString())
        ' The same lookup shows the new start time and equipment in the row that had the Id given
        ' as text.
        turno.ConsultarTurno(ds.turno, hoy, "ANA PEREZ")
        Assert.Equal({"8:00", "RX 2"}, {ds.turno.Rows(0)("hora_inicio"), ds.turno.Rows(0)("equipo")})
        ' The unfiltered Fill still counts 3, so the update changed the row rather than adding a
        ' new one.
        turno.Fill(ds.turno)
        Assert.Equal(3, ds.turno.Rows.Count)
    End Sub

    <Fact>
    Public Sub TuboIsAddedListedPerUnitEditedAndDeleted()
        Dim ds As New garrariaDataSet()
        Dim tubo As New garrariaDataSetTableAdapters.tuboTableAdapter()
        Dim cero As Decimal = 0
        ' NuevoTubo: (serial, modelo, A, B, C, 0, 0, 0, fdd, bsf, dpfc, marca, equipo, sid, nombre, then A/B/C per anode-filter, D/E per pair)
        tubo.AgregarTubo("S1", "M1", 1.5D, 2.5D, 3.5D, cero, cero, cero, 100D, 1.3D, 20D, "GE", "RX 1", 65D, "GE M1 S1",
                         11D, 12D, 13D, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero,
                         0.1D, 0.2D, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero)
        tubo.Fill(ds.tubo)
        Dim r = ds.tubo.Rows(0)
        ' The expected values are Single, so these columns must come back as Single; 0.1D and 0.2D
        ' match 0.1F and 0.2F only after narrowing to the nearest Single.
        Assert.Equal({1.5F, 100.0F, 1.3F, 20.0F, 65.0F, 11.0F, 12.0F, 13.0F, 0.1F, 0.2F}, {r("var_a"), r("fdd"), r("bsf"), r("dpfc"), r("sid"), r("vara1"), r("varb1"), r("varc1"), r("vard1"), r("vare1")})
        Dim id = CInt(r("Id"))

        ' NuevoProc and NuevaNoti fill the typed table with column subsets (no Id in the query).
        tubo.ConsultarTubo(ds.tubo, "RX 1")
        Assert.Equal({"S1"}, Col(ds.tubo, "serial"))
        tubo.LlenarTubo(ds.tubo, "RX 1")
        Assert.Equal({"GE M1 S1"}, Col(ds.tubo, "nombre"))
        ' Both queries filter by equipment, and RX 2 has no tube yet, so this fill leaves the
        ' table empty.
        tubo.LlenarTubo(ds.tubo, "RX 2")
        Assert.Equal(0, ds.tubo.Rows.Count)

        ' The update takes its values in a different order from the insert: fdd (100) moves from
        ' ninth place to after the equipment, just before sid (65), and the Id comes last as the
        ' key.
        tubo.ActualizarTubo("S1", "M2", 1.5D, 2.5D, 3.5D, cero, cero, cero, 1.3D, 20D, "GE", "RX 2", 100D, 65D, "GE M2 S1",
                            cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero,
                            cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, cero, id)
        ' After the update the tube is found under RX 2 and has the new model M2.
        tubo.ConsultarTubo(ds.tubo, "RX 2")
        Assert.Equal({"M2"}, Col(ds.tubo, "modelo"))
        ' Deletion uses the Integer Id read before the update; the update did not change the Id,
        ' so the unfiltered Fill comes back empty.
        tubo.BorrarTubo(id)
        tubo.Fill(ds.tubo)
        Assert.Equal(0, ds.tubo.Rows.Count)
    End Sub

    <Fact>
    Public Sub ProcedimientoIsRecordedForReports()
        Dim ds As New garrariaDataSet()
        Dim proc As New garrariaDataSetTableAdapters.procedimientoTableAdapter()
        proc.AgregarProcedimiento("ANA PEREZ", "54", "S1", "CC", "01/02/2024", "10:30", 1.234, "4,5", "", "0,45", "28", "60", "", "", "65", "20",
                                  "CLINICA A", "NORTE", "876802", "mGy", "DG", "REALIZADO", "", "123", "MAMOGRAFO", "MAMO 1", "LUIS GOMEZ", "F", "1", "2", "2024")
        proc.Fill(ds.procedimiento)
        Dim r = ds.procedimiento.Rows(0)
        Assert.Equal({"ANA PEREZ", "S1", "876802", "2024"}, {r("paciente"), r("tubo"), r("cups"), r("año")})
        ' Edad went in as the text "54" but reads back as the Integer 54, and dosis stays the
        ' Double 1.234, so these columns hold numbers.
        Assert.Equal(54, r("edad"))
        Assert.Equal(1.234, r("dosis"))
    End Sub

    <Fact>
    Public Sub CitasWritesSchedulerChangesBack()
        Dim ds As New garrariaDataSet()
        Dim citas As New garrariaDataSetTableAdapters.AppointmentsTableAdapter()
        citas.Fill(ds.Appointments)
        Dim r = ds.Appointments.NewRow()
        r("Subject") = "ANA PEREZ" : r("StartDate") = New Date(2024, 3, 1, 9, 0, 0) : r("EndDate") = New Date(2024, 3, 1, 9, 30, 0) : r("AllDay") = False
        ds.Appointments.Rows.Add(r)
        ' Update sends the Added row through the insert command and then accepts it, which leaves
        ' it Unchanged; changing Subject marks it Modified, so the next Update runs the update
        ' command.
        citas.Update(ds.Appointments)
        r("Subject") = "ANA MARIA PEREZ"
        citas.Update(ds.Appointments)
        ' A second DataSet reads straight from the database, so the checks see what was written
        ' rather than the row still held in ds.
        Dim leido As New garrariaDataSet()
        citas.Fill(leido.Appointments)
        Assert.Equal({"ANA MARIA PEREZ"}, Col(leido.Appointments, "Subject"))
        ' EndDate keeps its minutes, so the column stores the time of day as well as the date.
        Assert.Equal(New Date(2024, 3, 1, 9, 30, 0), leido.Appointments.Rows(0)("EndDate"))
        ' Delete marks the row Deleted, and the third Update sends it through the delete command;
        ' the later Fill clears the table first and finds nothing.
        r.Delete()
        citas.Update(ds.Appointments)
        citas.Fill(leido.Appointments)
        Assert.Equal(0, leido.Appointments.Rows.Count)
    End Sub

    <Fact>
    Public Sub EveryFillMatchesTheFreshSchemaAndNoLicenceShips()
        Dim ds As New garrariaDataSet()
        Dim a As New garrariaDataSetTableAdapters.AppointmentsTableAdapter()
        ' Each Fill runs its adapter's query against the freshly created schema; a table or column
        ' that the query names but the schema lacks makes the Fill throw and fails the test.
        a.Fill(ds.Appointments)
        Call New garrariaDataSetTableAdapters.ResourcesTableAdapter().Fill(ds.Resources)
        Call New garrariaDataSetTableAdapters.actualizacionTableAdapter().Fill(ds.actualizacion)
        Call New garrariaDataSetTableAdapters.referenciaTableAdapter().Fill(ds.referencia)
        Call New garrariaDataSetTableAdapters.soporteTableAdapter().Fill(ds.soporte)
        Call New garrariaDataSetTableAdapters.gTableAdapter().Fill(ds.g)
        Call New garrariaDataSetTableAdapters.cmenorTableAdapter().Fill(ds.cmenor)
        Call New garrariaDataSetTableAdapters.cmayorTableAdapter().Fill(ds.cmayor)
        Call New garrariaDataSetTableAdapters.empresaTableAdapter().Fill(ds.empresa)
        Call New garrariaDataSetTableAdapters.licenciaTableAdapter().Fill(ds.licencia)
        Call New garrariaDataSetTableAdapters.usuarioTableAdapter().Fill(ds.usuario)
        Call New garrariaDataSetTableAdapters.activacionesTableAdapter().Fill(ds.activaciones)
        ' The licence stays in force: no user, company, licence or activation ships.
        Assert.Equal(0, ds.usuario.Rows.Count + ds.empresa.Rows.Count + ds.licencia.Rows.Count + ds.activaciones.Rows.Count)
    End Sub

End Class
