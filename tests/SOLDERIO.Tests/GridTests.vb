' The grid stand-in's rules (per-view filter over a shared BindingSource, focused row following the
' source, Nothing without a row, click focus) and Reportes' xlsx/PDF export of a filtered, grouped report.
Public Class GridTests

    Private Shared Function NewTable() As DataTable
        Dim t As New DataTable("procedimiento")
        t.Columns.Add("paciente") : t.Columns.Add("empresa") : t.Columns.Add("sede")
        ' "O'NEIL" contains an apostrophe so the filters below must escape quotes.
        t.Rows.Add("ANA", "ACME", "NORTE") : t.Rows.Add("LUIS", "O'NEIL", "SUR") : t.Rows.Add("EVA", "ACME", "SUR")
        Return t
    End Function

    ' A grid over bs with a visible paciente column and a hidden empresa column, as the designers build it.
    Private Shared Function NewGrid(f As Form, bs As BindingSource) As DevExpress.XtraGrid.GridControl
        ' Only paciente is visible; empresa is added without Visible, so filtering on a hidden
        ' column is exercised.
        Dim g As New DevExpress.XtraGrid.GridControl With {.Height = 150}, v As New DevExpress.XtraGrid.Views.Grid.GridView
        Dim cp As New DevExpress.XtraGrid.Columns.GridColumn With {.FieldName = "paciente", .Caption = "PACIENTE", .Visible = True, .VisibleIndex = 0}
        Dim ce As New DevExpress.XtraGrid.Columns.GridColumn With {.FieldName = "empresa"}
        ' BeginInit and EndInit bracket the setup as designer code does, so the grid applies its
        ' settings once at EndInit.
        CType(g, System.ComponentModel.ISupportInitialize).BeginInit()
        g.DataSource = bs : g.MainView = v : g.Dock = DockStyle.Top
        g.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {v})
        v.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {cp, ce})
        v.GridControl = g
        f.Controls.Add(g)
        CType(g, System.ComponentModel.ISupportInitialize).EndInit()
        Return g
    End Function

    Private Shared Function ViewOf(g As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(g.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    <Fact>
    Public Sub FilterIsPerViewAndSurvivesRefill()
        RunUi(Sub()
                  Dim t = NewTable(), bs As New BindingSource With {.DataSource = t}
                  Dim f As New Form
                  Dim v1 = ViewOf(NewGrid(f, bs)), v2 = ViewOf(NewGrid(f, bs))
                  f.Show() : Pump()
                  ' The field names differ in case from the columns ("EMPRESA", "Sede"), and the
                  ' doubled '' stands for one apostrophe. v1 matches only LUIS.
                  v1.ActiveFilterString = "[EMPRESA] = 'O''NEIL'"
                  ' v2 needs both SUR and ACME, which only EVA has.
                  v2.ActiveFilterString = "[Sede] = 'SUR' And [empresa] = 'ACME'"
                  ' The shared BindingSource has no filter and still counts all three rows, so
                  ' each view filters on its own.
                  Assert.Equal("", bs.Filter & "")
                  Assert.Equal(3, bs.Count)
                  Assert.Equal("LUIS", v1.GetFocusedRowCellValue("paciente"))
                  Assert.Equal("EVA", v2.GetFocusedRowCellValue("PACIENTE"))
                  ' A Fill with ClearBeforeFill replaces the rows; the filters stay on the views.
                  t.Clear()
                  t.Rows.Add("ZOE", "ACME", "SUR") : t.Rows.Add("RAUL", "O'NEIL", "NORTE")
                  ' RefreshData applies each view's filter to the new rows: v1 now finds RAUL and
                  ' v2 finds ZOE.
                  v1.RefreshData() : v2.RefreshData()
                  Assert.Equal("RAUL", v1.GetFocusedRowCellValue("paciente"))
                  Assert.Equal("ZOE", v2.GetFocusedRowCellValue("paciente"))
                  v1.ActiveFilterString = "[empresa] = 'NADIE'"
                  ' When no row passes the filter, the focused cell value is Nothing.
                  Assert.Null(v1.GetFocusedRowCellValue("paciente"))
              End Sub)
    End Sub

    <Fact>
    Public Sub FocusedRowFollowsSourceAndClick()
        RunUi(Sub()
                  Dim t = NewTable(), bs As New BindingSource With {.DataSource = t}
                  Dim f As New Form With {.Height = 400}
                  Dim g = NewGrid(f, bs), v = ViewOf(g)
                  Dim lbl As New Label
                  lbl.DataBindings.Add("Text", bs, "paciente")
                  f.Controls.Add(lbl)
                  f.Show() : Pump()
                  ' Moving the source to position 2 moves the view's focus to the third row, EVA.
                  bs.Position = 2
                  Assert.Equal("EVA", v.GetFocusedRowCellValue("paciente"))
                  ' A click focuses the clicked row (and the bound label follows) before Click and RowClick run.
                  Dim seen As New List(Of String)
                  AddHandler v.RowClick, Sub(s, e) seen.Add("row " & CStr(v.GetFocusedRowCellValue("paciente")))
                  AddHandler v.Click, Sub(s, e) seen.Add("view " & CStr(v.GetFocusedRowCellValue("paciente")))
                  ' The grid's Click reads the bound label, so "grid LUIS" shows that the
                  ' BindingSource position had already moved.
                  AddHandler g.Click, Sub(s, e) seen.Add("grid " & lbl.Text)
                  ' The grid's first child is the DataGridView that receives mouse input.
                  Dim dgv = CType(g.Controls(0), DataGridView)
                  Dim r = dgv.GetRowDisplayRectangle(1, False)
                  ' OnMouseClick is protected, so it is invoked through reflection at a point 5 px
                  ' in and halfway down row 1, which is LUIS.
                  GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(dgv, {New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + r.Height \ 2, 0)})
                  ' The order is RowClick, then the view's Click, then the grid's Click, and all
                  ' three see the clicked row.
                  Assert.Equal({"row LUIS", "view LUIS", "grid LUIS"}, seen)
                  Assert.Equal(1, bs.Position)
              End Sub)
    End Sub

    Private Shared Sub AddRow(t As DataTable, values As Dictionary(Of String, Object))
        Dim r = t.NewRow()
        For Each c As DataColumn In t.Columns
            If c.AutoIncrement Then Continue For
            ' Auto-increment columns are skipped. Other columns take the given value, otherwise ""
            ' for strings or 0 converted to the column's type, so every field gets a value.
            r(c) = If(values.ContainsKey(c.ColumnName), values(c.ColumnName), If(c.DataType Is GetType(String), CObj(""), Convert.ChangeType(0, c.DataType)))
        Next
        t.Rows.Add(r)
    End Sub

    Private Shared Function Proc(doc As String, pac As String, sede As String, dosis As Single) As Dictionary(Of String, Object)
        ' All rows share company, equipment type, tube, CUPS and technologist, so they fall into
        ' the same five groups and differ only in site and dose.
        Return New Dictionary(Of String, Object) From {{"documento_pac", doc}, {"paciente", pac}, {"sede", sede}, {"empresa", "ACME"},
            {"tipo_equipo", "MAMOGRAFO"}, {"tubo", 7}, {"cups", "876802"}, {"tecnologo", "PEDRO"}, {"dosis", dosis}}
    End Function

    <Fact>
    Public Sub ReportExportsFilteredGroupedXlsxAndPdf()
        ' FreshDatabase returns a directory, which is reused for the export files.
        Dim dir = FreshDatabase()
        Dim xlsx = Path.Combine(dir, "informe.xlsx"), pdf = Path.Combine(dir, "informe.pdf")
        Dim equipos As New SOLDERIO.garrariaDataSetTableAdapters.equipoTableAdapter()
        equipos.AgregarEquipo("RX ACME M1 S-1", "S-1", "SALA 1", "M1", "ACME", "RX", "NORTE", "", "ACME")
        ' The second unit belongs to O'NEIL, so it must not be listed for an ACME coordinator.
        equipos.AgregarEquipo("RX BETA M9 S-9", "S-9", "SALA 9", "M9", "BETA", "RX", "NORTE", "", "O'NEIL")
        RunUi(Sub()
                  SetCaption("BarRol", "COORDINADOR") : SetCaption("BarEmpresa", "ACME") : SetCaption("BarSede", "NORTE")
                  Dim rep = SOLDERIO.Reportes.Instance()
                  rep.Show() : Pump()
                  ' REPORTE DE EQUIPOS lists the coordinator's company only.
                  ClickItem(rep, "BarButtonItem4") : Pump()
                  Dim unidades = GridCells(Ctl(Of Control)(rep, "GridControl4"))
                  Assert.Contains("SALA 1", unidades)
                  Assert.DoesNotContain("SALA 9", unidades)
                  ' REPORTE COMPARATIVO DE TECNOLOGO: filtered by site, grouped by five columns, dosis "f2", average summaries.
                  Dim g3 = CType(rep.Controls.Find("GridControl3", True)(0), DevExpress.XtraGrid.GridControl)
                  ' Rows go straight into the dataset table behind GridControl3, without touching
                  ' the database.
                  Dim t = CType(CType(g3.DataSource, BindingSource).DataSource, DataSet).Tables("procedimiento")
                  ' EVA is at SUR and is filtered out. ANA's 1.5 and LUIS's 2.5 average to 2.
                  AddRow(t, Proc("100", "ANA", "NORTE", 1.5F)) : AddRow(t, Proc("101", "LUIS", "NORTE", 2.5F)) : AddRow(t, Proc("102", "EVA", "SUR", 9.0F))
                  CType(g3.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RefreshData()
                  g3.ExportToXlsx(xlsx)
                  g3.ExportToPdf(pdf)
              End Sub)
        ' The average is formatted with "f2" in the current culture, e.g. "2.00", to match the
        ' footer.
        Dim avg = 2.0.ToString("f2")
        Using p As New OfficeOpenXml.ExcelPackage(New FileInfo(xlsx))
            Dim ws = p.Workbook.Worksheets(1)
            ' cells(r) returns the displayed text of columns 1 to 14 in row r.
            Dim cells = Function(r As Integer) Enumerable.Range(1, 14).Select(Function(c) CStr(ws.Cells(r, c).Text)).ToArray()
            Assert.Equal({"DOCUMENTO", "PACIENTE", "EDAD", "GENERO", "FECHA", "HORA", "TECNICA", "EQUIPO", "MAGNITUD", "DOSIS", "UNIDADES", "KV", "MAs", "COMPRESION"}, cells(1))
            ' Rows 2 to 6 hold one group row per grouping level, each reporting the average of 2.
            Assert.Equal({"SEDE: NORTE (PROMEDIO = 2)", "TIPO DE EQUIPO: MAMOGRAFO (PROMEDIO = 2)", "SERIAL TUBO: 7 (PROMEDIO = 2)", "CUPS: 876802 (PROMEDIO = 2)", "TECNOLOGO: PEDRO (PROMEDIO = 2)"},
                         Enumerable.Range(2, 5).Select(Function(r) CStr(ws.Cells(r, 1).Value)))
            ' Rows in the view's order (dosis descending), the dosis a number shown with two decimals.
            Assert.Equal({"101", "LUIS"}, cells(7).Take(2))
            ' LUIS comes first because the view sorts by dose descending, and his 2.5 is stored as
            ' a number.
            Assert.Equal(2.5, CDbl(ws.Cells(7, 10).Value))
            Assert.Equal("0.00", ws.Cells(7, 10).Style.Numberformat.Format)
            Assert.Equal({"100", "ANA"}, cells(8).Take(2))
            Assert.Equal("PROMEDIO = " & avg, ws.Cells(9, 10).Text)
            ' Nine rows in all: header, five group rows, two data rows and the summary.
            Assert.Equal(9, ws.Dimension.End.Row)
        End Using
        ' pdftotext with -layout writes the PDF's text to standard output ("-"), which is
        ' redirected here.
        Dim psi As New System.Diagnostics.ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim text As String
        Using pr = System.Diagnostics.Process.Start(psi)
            text = pr.StandardOutput.ReadToEnd()
            pr.WaitForExit()
        End Using
        Assert.Contains("SEDE: NORTE (PROMEDIO = 2)", text)
        Assert.Contains("TECNOLOGO: PEDRO (PROMEDIO = 2)", text)
        Assert.Matches("101\s+LUIS", text)
        Assert.Contains("PROMEDIO = " & avg, text)
        Assert.DoesNotContain("EVA", text)
        ' LUIS appearing before ANA confirms that the PDF keeps the descending dose order.
        Assert.True(text.IndexOf("LUIS") < text.IndexOf("ANA"))
    End Sub

End Class
