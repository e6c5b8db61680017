''' <summary>
''' Maintains the lookup tables marca, tipo_equipo, tipo_doc, ciudad, tecnica, codigos_cups and
''' documento, plus one correo account per company, each through its table adapter. A ribbon item
''' picks the table: it writes a mode key into Label3, shows the matching grid or the email group
''' box, and resets the inputs. The Save, Edit and Delete buttons then branch on that key to call
''' the adapter's add, update or delete query, and refill the table afterwards. Clicking a grid row
''' copies its values into the text boxes, and the edit and delete branches use those values to pick
''' the row. Load fills every table first; for any role other than the administrator it hides the
''' table items and opens the email mode directly.
''' </summary>
Public Class Parametros
  ''' <summary>
  ''' Shared, so one form is tracked for the whole application; Instance replaces it once the form
  ''' has been closed and disposed.
  ''' </summary>
  Private Shared frmInstance As Parametros = Nothing

  ''' <summary>
  ''' Returns the tracked form, building a new one when none exists or the old one is disposed,
  ''' because a closed form cannot be shown again. It raises the form to the front but does not call
  ''' Show.
  ''' </summary>
  Public Shared Function Instance() As Parametros
    If frmInstance Is Nothing OrElse frmInstance.IsDisposed Then
      frmInstance = New Parametros
    End If
    frmInstance.BringToFront()
    Return frmInstance
  End Function

  ''' <summary>
  ''' Switches to marca mode. Each single-name item clears the entry and shows GridControl1 with
  ''' only the name field. It sets the Label3 key and binds the grid. It also re-enables Edit and
  ''' Delete, which email mode may have turned off.
  ''' </summary>
  Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = True
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Visible = False
    ComboBox1.Visible = False
    TextBox2.Visible = False
    ' This key must match the Case labels in the Save, Edit and Delete handlers exactly. Otherwise
    ' those buttons skip every branch and only clear the fields.
    Label3.Text = "marca"
    ' GridControl1 and its GridView1 serve every single-name table, so GridView1_Click reads the
    ' "nombre" column whichever source is bound here.
    GridControl1.DataSource = MarcaBindingSource
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Same steps as marca mode, bound to the tipo_equipo table under the key "tipo equipo".
  ''' </summary>
  Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = True
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Visible = False
    ComboBox1.Visible = False
    TextBox2.Visible = False
    Label3.Text = "tipo equipo"
    GridControl1.DataSource = TipoequipoBindingSource
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Same steps as marca mode, bound to the tipo_doc table under the key "tipo documento".
  ''' </summary>
  Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = True
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Visible = False
    ComboBox1.Visible = False
    TextBox2.Visible = False
    Label3.Text = "tipo documento"
    GridControl1.DataSource = TipodocBindingSource
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Same steps as marca mode, bound to the ciudad table under the key "ciudad".
  ''' </summary>
  Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = True
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Visible = False
    ComboBox1.Visible = False
    TextBox2.Visible = False
    Label3.Text = "ciudad"
    GridControl1.DataSource = CiudadBindingSource
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Tecnica mode uses GridControl2 and shows ComboBox1 for the related equipo value. No DataSource
  ''' is assigned here, so the grid keeps whatever binding it already has.
  ''' </summary>
  Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = False
    GridControl2.Visible = True
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Text = "Equipo"
    Label2.Visible = True
    ComboBox1.Visible = True
    TextBox2.Visible = False
    Label3.Text = "tecnica"
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' In codigos cups mode, TextBox1 holds the code and TextBox2 the procedure text. Both are
  ''' cleared, and GridControl3 shows the table.
  ''' </summary>
  Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    TextBox1.Text = ""
    TextBox2.Text = ""
    GridControl1.Visible = False
    GridControl2.Visible = False
    GridControl3.Visible = True
    Label1.Text = "Código"
    Label2.Text = "Procedimiento"
    Label2.Visible = True
    ComboBox1.Visible = False
    TextBox2.Visible = True
    Label3.Text = "codigos cups"
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Same steps as marca mode, bound to the documento table under the key "documento".
  ''' </summary>
  Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
    TextBox1.Text = ""
    GridControl1.Visible = True
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label1.Text = "Nombre"
    Label2.Visible = False
    ComboBox1.Visible = False
    TextBox2.Visible = False
    Label3.Text = "documento"
    GridControl1.DataSource = DocumentoBindingSource
    GroupBox2.Visible = False
    SimpleButton2.Enabled = True
    SimpleButton3.Enabled = True
  End Sub

  ''' <summary>
  ''' Email mode. Label10 takes the company caption from the main window. That value filters
  ''' LlenarCorreo and is passed to the add, update and delete calls for the account.
  ''' </summary>
  Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
    GridControl1.Visible = False
    GridControl2.Visible = False
    GridControl3.Visible = False
    Label3.Text = "correo"
    GroupBox2.Visible = True
    Label10.Text = Principal.BarEmpresa.Caption
    ' Reloads the correo table for this company only, before the label values are copied into the
    ' boxes.
    CorreoTableAdapter.LlenarCorreo(GarrariaDataSet.correo, Label10.Text)
    ' Copies the four labels into the editable boxes. Label14 feeds TextBox5 and Label13 feeds
    ' TextBox6, so the box order is not the label order.
    TextBox3.Text = Label11.Text
    TextBox4.Text = Label12.Text
    TextBox5.Text = Label14.Text
    TextBox6.Text = Label13.Text
    TextBox3.Focus()
    ' If all four boxes come back empty, Edit and Delete are turned off. Only the Nuevo/Guardar
    ' button can then create an account.
    If TextBox3.Text = "" And TextBox4.Text = "" And TextBox5.Text = "" And TextBox6.Text = "" Then
      SimpleButton2.Enabled = False
      SimpleButton3.Enabled = False
    Else
      SimpleButton2.Enabled = True
      SimpleButton3.Enabled = True
    End If
  End Sub

  ''' <summary>
  ''' All nine tables are filled before the role check, so the grids have data whichever mode the
  ''' user ends up in.
  ''' </summary>
  Private Sub Parametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.CorreoTableAdapter.Fill(Me.GarrariaDataSet.correo)
    Me.DocumentoTableAdapter.Fill(Me.GarrariaDataSet.documento)
    Me.Codigos_cupsTableAdapter.Fill(Me.GarrariaDataSet.codigos_cups)
    Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
    Me.TecnicaTableAdapter.Fill(Me.GarrariaDataSet.tecnica)
    Me.CiudadTableAdapter.Fill(Me.GarrariaDataSet.ciudad)
    Me.Tipo_docTableAdapter.Fill(Me.GarrariaDataSet.tipo_doc)
    Me.Tipo_equipoTableAdapter.Fill(Me.GarrariaDataSet.tipo_equipo)
    Me.MarcaTableAdapter.Fill(Me.GarrariaDataSet.marca)
    ' Compares the main window's role caption, exact and case-sensitive. Any other role loses the
    ' table items and is placed in email mode, repeating BarButtonItem10's steps except the focus
    ' call.
    If Principal.BarRol.Caption <> "ADMINISTRADOR" Then
      BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem8.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
      BarButtonItem9.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        GridControl1.Visible = False
        GridControl2.Visible = False
        GridControl3.Visible = False
        Label3.Text = "correo"
        GroupBox2.Visible = True
        Label10.Text = Principal.BarEmpresa.Caption
        CorreoTableAdapter.LlenarCorreo(GarrariaDataSet.correo, Label10.Text)
        TextBox3.Text = Label11.Text
        TextBox4.Text = Label12.Text
        TextBox5.Text = Label14.Text
        TextBox6.Text = Label13.Text
      If TextBox3.Text = "" And TextBox4.Text = "" And TextBox5.Text = "" And TextBox6.Text = "" Then
        SimpleButton2.Enabled = False
        SimpleButton3.Enabled = False
      Else
        SimpleButton2.Enabled = True
        SimpleButton3.Enabled = True
      End If
    End If
  End Sub

  ''' <summary>
  ''' Two-step button. With the text "Nuevo", a click clears every input and relabels it "Guardar".
  ''' The next click inserts a row into the table named by the Label3 key.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    If SimpleButton1.Text = "Nuevo" Then
      TextBox1.Text = ""
      TextBox2.Text = ""
      TextBox3.Text = ""
      TextBox4.Text = ""
      TextBox5.Text = ""
      TextBox6.Text = ""
      TextBox1.Focus()
      ' In email mode TextBox1 is not shown, so focus moves on to the first email box.
      If Label3.Text = "correo" Then
        TextBox3.Focus()
      End If
      SimpleButton1.Text = "Guardar"
    Else

      ' Each branch inserts, refills the table from the database and refreshes the view. An
      ' exception is shown in full but does not stop the reset that follows the Select.
      Select Case Label3.Text
        Case "marca"
          Try
            MarcaTableAdapter.AgregarMarca(TextBox1.Text)
            MarcaTableAdapter.Fill(GarrariaDataSet.marca)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo equipo"
          Try
            Tipo_equipoTableAdapter.AgregarTipoEquipo(TextBox1.Text)
            Tipo_equipoTableAdapter.Fill(GarrariaDataSet.tipo_equipo)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo documento"
          Try
            Tipo_docTableAdapter.AgregarTipoDoc(TextBox1.Text)
            Tipo_docTableAdapter.Fill(GarrariaDataSet.tipo_doc)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "ciudad"
          Try
            CiudadTableAdapter.AgregarCiudad(TextBox1.Text)
            CiudadTableAdapter.Fill(GarrariaDataSet.ciudad)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tecnica"
          Try
            ' A tecnica row stores the typed name plus the combo text as its equipo.
            TecnicaTableAdapter.AgregarTecnica(TextBox1.Text, ComboBox1.Text)
            TecnicaTableAdapter.Fill(GarrariaDataSet.tecnica)
            GridView2.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "codigos cups"
          Try
            ' The third column is always sent as an empty string, here and in ActualizarCodCups.
            Codigos_cupsTableAdapter.AgregarCodCups(TextBox1.Text, TextBox2.Text, "")
            Codigos_cupsTableAdapter.Fill(GarrariaDataSet.codigos_cups)
            GridView3.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "documento"
          Try
            DocumentoTableAdapter.AgregarDocumento(TextBox1.Text)
            DocumentoTableAdapter.Fill(GarrariaDataSet.documento)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "correo"
          Try
            ' After the insert, a full Fill is followed by LlenarCorreo for this company. This
            ' keeps the bound display on the current company's account.
            CorreoTableAdapter.AgregarCorreo(Label10.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text)
            CorreoTableAdapter.Fill(GarrariaDataSet.correo)
            CorreoTableAdapter.LlenarCorreo(GarrariaDataSet.correo, Label10.Text)
            MsgBox("Cuenta de correo agregada correctamente", MsgBoxStyle.Information, "Correo Electrónico")
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
      End Select
      ' Runs whether or not the insert succeeded, so after a failed save the typed values are gone
      ' and the button reads "Nuevo" again.
      TextBox1.Text = ""
      TextBox2.Text = ""
      TextBox3.Text = ""
      TextBox4.Text = ""
      TextBox5.Text = ""
      TextBox6.Text = ""
      SimpleButton1.Text = "Nuevo"
    End If
  End Sub

  ''' <summary>
  ''' Copies the focused row's nombre into TextBox1, which Edit and Delete then use as the old key.
  ''' If the cell value is Nothing, ToString throws, and the catch only moves focus to TextBox1.
  ''' </summary>
  Private Sub GridView1_Click(sender As Object, e As EventArgs) Handles GridView1.Click
    Try
      TextBox1.Text = GridView1.Columns.View.GetFocusedRowCellValue("nombre").ToString
    Catch ex As Exception
      TextBox1.Focus()
    End Try
  End Sub

  ''' <summary>
  ''' Reads the name first and then equipo. If the second read throws, TextBox1 already holds the
  ''' new name while ComboBox1 keeps its old text.
  ''' </summary>
  Private Sub GridView2_Click(sender As Object, e As EventArgs) Handles GridView2.Click
    Try
      TextBox1.Text = GridView2.Columns.View.GetFocusedRowCellValue("nombre").ToString
      ComboBox1.Text = GridView2.Columns.View.GetFocusedRowCellValue("equipo").ToString
    Catch ex As Exception
      TextBox1.Focus()
    End Try
  End Sub

  ''' <summary>
  ''' Handles the GridControl's Click rather than GridView3's. It fills TextBox1 with codigo and
  ''' TextBox2 with descripcion from the focused row.
  ''' </summary>
  Private Sub GridControl3_Click(sender As Object, e As EventArgs) Handles GridControl3.Click
    Try
      TextBox1.Text = GridView3.Columns.View.GetFocusedRowCellValue("codigo").ToString
      TextBox2.Text = GridView3.Columns.View.GetFocusedRowCellValue("descripcion").ToString
    Catch ex As Exception
      TextBox1.Focus()
    End Try
  End Sub

  ''' <summary>
  ''' Deletes after a Yes answer. The row is picked only by the current TextBox1 text, whether it
  ''' came from a grid click or was typed.
  ''' </summary>
  Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
    If MsgBox("¿Esta seguro que desea borrar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Borrar registro") = MsgBoxResult.Yes Then
      Select Case Label3.Text
        Case "marca"
          Try
            MarcaTableAdapter.BorrarMarca(TextBox1.Text)
            MarcaTableAdapter.Fill(GarrariaDataSet.marca)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo equipo"
          Try
            Tipo_equipoTableAdapter.BorrarTipoEquipo(TextBox1.Text)
            Tipo_equipoTableAdapter.Fill(GarrariaDataSet.tipo_equipo)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo documento"
          Try
            Tipo_docTableAdapter.BorrarTipoDoc(TextBox1.Text)
            Tipo_docTableAdapter.Fill(GarrariaDataSet.tipo_doc)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "ciudad"
          Try
            CiudadTableAdapter.BorrarCiudad(TextBox1.Text)
            CiudadTableAdapter.Fill(GarrariaDataSet.ciudad)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tecnica"
          Try
            TecnicaTableAdapter.BorrarTecnica(TextBox1.Text)
            TecnicaTableAdapter.Fill(GarrariaDataSet.tecnica)
            GridView2.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "codigos cups"
          Try
            Codigos_cupsTableAdapter.BorrarCodCups(TextBox1.Text)
            Codigos_cupsTableAdapter.Fill(GarrariaDataSet.codigos_cups)
            GridView3.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "documento"
          Try
            DocumentoTableAdapter.BorrarDocumento(TextBox1.Text)
            DocumentoTableAdapter.Fill(GarrariaDataSet.documento)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "correo"
          Try
            ' The email account is deleted by company. Edit and Delete are then turned off,
            ' matching the no-account state that email mode sets up.
            CorreoTableAdapter.BorrarCorreo(Label10.Text)
            CorreoTableAdapter.Fill(GarrariaDataSet.correo)
            CorreoTableAdapter.LlenarCorreo(GarrariaDataSet.correo, Label10.Text)
            MsgBox("Cuenta de correo eliminada correctamente", MsgBoxStyle.Information, "Correo Electrónico")
            SimpleButton2.Enabled = False
            SimpleButton3.Enabled = False
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
      End Select
      ' Clears the inputs after any outcome. Unlike Save, this handler leaves the Nuevo/Guardar
      ' caption alone, so a pending "Guardar" stays as it is.
      TextBox1.Text = ""
      TextBox2.Text = ""
      TextBox3.Text = ""
      TextBox4.Text = ""
      TextBox5.Text = ""
      TextBox6.Text = ""
    End If
  End Sub

  ''' <summary>
  ''' Enter moves to the next field for the mode: the combo for tecnica, TextBox2 for codigos cups,
  ''' otherwise the Save button. SuppressKeyPress keeps the key from reaching the single-line box,
  ''' so no beep is heard.
  ''' </summary>
  Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
    If Label3.Text = "tecnica" Then
      If e.KeyCode = Keys.Enter Then
        e.SuppressKeyPress = True
        ComboBox1.Focus()
      End If
    ElseIf Label3.Text = "codigos cups" Then
      If e.KeyCode = Keys.Enter Then
        e.SuppressKeyPress = True
        TextBox2.Focus()
      End If
    Else
      If e.KeyCode = Keys.Enter Then
        e.SuppressKeyPress = True
        SimpleButton1.Focus()
      End If
    End If
  End Sub
  ''' <summary>
  ''' The procedure field is the last one in codigos cups mode, so Enter goes to the Save button.
  ''' </summary>
  Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      SimpleButton1.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Edits after a Yes answer. Each table prompts with InputBox, which returns an empty string on
  ''' Cancel as well. An empty reply keeps the old value, and the update receives the new value and
  ''' then the old one from TextBox1.
  ''' </summary>
  Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
    If MsgBox("¿Esta seguro que desea editar este registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Editar registro") = MsgBoxResult.Yes Then

      Select Case Label3.Text
        Case "marca"
          ' For example, with TextBox1 "A", typing "B" calls ActualizarMarca("B", "A"). Leaving
          ' the reply blank calls ActualizarMarca("A", "A").
          Dim mar As String = InputBox("Digite el nuevo valor", "Editar Marca", "", -1, -1)
          If mar = "" Then
            mar = TextBox1.Text
          End If
          Try
            MarcaTableAdapter.ActualizarMarca(mar, TextBox1.Text)
            MarcaTableAdapter.Fill(GarrariaDataSet.marca)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo equipo"
          Dim equi As String = InputBox("Digite el nuevo valor", "Editar Tipo de Equipo", "", -1, -1)
          If equi = "" Then
            equi = TextBox1.Text
          End If
          Try
            Tipo_equipoTableAdapter.ActualizarTipoEquipo(equi, TextBox1.Text)
            Tipo_equipoTableAdapter.Fill(GarrariaDataSet.tipo_equipo)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tipo documento"
          Dim doc As String = InputBox("Digite el nuevo valor", "Editar Tipo de Documento", "", -1, -1)
          If doc = "" Then
            doc = TextBox1.Text
          End If
          Try
            Tipo_docTableAdapter.ActualizarTipoDoc(doc, TextBox1.Text)
            Tipo_docTableAdapter.Fill(GarrariaDataSet.tipo_doc)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "ciudad"
          Dim ciu As String = InputBox("Digite el nuevo valor", "Editar Ciudad", "", -1, -1)
          If ciu = "" Then
            ciu = TextBox1.Text
          End If
          Try
            ' The old name in TextBox1 picks the row, so TextBox1 must still hold the value
            ' clicked in the grid.
            CiudadTableAdapter.ActualizarCiudad(ciu, TextBox1.Text)
            CiudadTableAdapter.Fill(GarrariaDataSet.ciudad)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "tecnica"
          ' A blank reply keeps the name, so only the combo's equipo changes. With TextBox1 "X"
          ' and combo "Y", this calls ActualizarTecnica("X", "Y", "X").
          Dim tec As String = InputBox("Digite el nuevo valor, si desea cambiar solo el equipo deje este espacio vacío", "Editar Técnica", "", -1, -1)
          If tec = "" Then
            tec = TextBox1.Text
          End If
          Try
            TecnicaTableAdapter.ActualizarTecnica(tec, ComboBox1.Text, TextBox1.Text)
            TecnicaTableAdapter.Fill(GarrariaDataSet.tecnica)
            GridView2.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "codigos cups"
          ' Both prompts appear before either reply is checked. Each blank reply keeps the current
          ' code or description, and the old code in TextBox1 picks the row.
          Dim cod As String = InputBox("Digite el nuevo código, si desea usar el mismo deje este espacio vacío", "Editar código CUPS", "", -1, -1)
          Dim pro As String = InputBox("Digite el nuevo procedimiento, si desea usar el mismo deje este espacio vacío", "Editar procedimiento CUPS", "", -1, -1)
          If cod = "" Then
            cod = TextBox1.Text
          End If
          If pro = "" Then
            pro = TextBox2.Text
          End If
          Try
            Codigos_cupsTableAdapter.ActualizarCodCups(cod, pro, "", TextBox1.Text)
            Codigos_cupsTableAdapter.Fill(GarrariaDataSet.codigos_cups)
            GridView3.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "documento"
          Dim doc As String = InputBox("Digite el nuevo valor", "Editar Documento", "", -1, -1)
          If doc = "" Then
            doc = TextBox1.Text
          End If
          Try
            DocumentoTableAdapter.ActualizarDocumento(doc, TextBox1.Text)
            DocumentoTableAdapter.Fill(GarrariaDataSet.documento)
            GridView1.RefreshData()
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
        Case "correo"
          Try
            ' Updates the current company's account, named by Label10, from the four email boxes,
            ' then reloads and filters it as Save does.
            CorreoTableAdapter.ActualizarCorreo(TextBox3.Text, TextBox5.Text, TextBox4.Text, TextBox6.Text, Label10.Text)
            CorreoTableAdapter.Fill(GarrariaDataSet.correo)
            CorreoTableAdapter.LlenarCorreo(GarrariaDataSet.correo, Label10.Text)
            MsgBox("Cuenta de correo actualizada correctamente", MsgBoxStyle.Information, "Correo Electrónico")
          Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
          End Try
      End Select
      ' Clears the inputs after any outcome. The Nuevo/Guardar caption is left as it is.
      TextBox1.Text = ""
      TextBox2.Text = ""
      TextBox3.Text = ""
      TextBox4.Text = ""
      TextBox5.Text = ""
      TextBox6.Text = ""
    End If
  End Sub


  ''' <summary>
  ''' Selecting all the text on entry lets typing replace a loaded value instead of adding to it.
  ''' </summary>
  Private Sub TextBox3_Enter(sender As Object, e As EventArgs) Handles TextBox3.Enter
    TextBox3.SelectAll()
  End Sub
  Private Sub TextBox4_Enter(sender As Object, e As EventArgs) Handles TextBox4.Enter
    TextBox4.SelectAll()
  End Sub
  Private Sub TextBox5_Enter(sender As Object, e As EventArgs) Handles TextBox5.Enter
    TextBox5.SelectAll()
  End Sub
  Private Sub TextBox6_Enter(sender As Object, e As EventArgs) Handles TextBox6.Enter
    TextBox6.SelectAll()
  End Sub

  ''' <summary>
  ''' Enter acts like Tab. SendKeys puts a Tab key into the input queue, so the designer's tab order
  ''' decides which box gets focus next.
  ''' </summary>
  Private Sub TextBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox3.KeyDown
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      SendKeys.Send("{Tab}")
    End If
  End Sub
  Private Sub TextBox4_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox4.KeyDown
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      SendKeys.Send("{Tab}")
    End If
  End Sub
  Private Sub TextBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox5.KeyDown
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      SendKeys.Send("{Tab}")
    End If
  End Sub
  ''' <summary>
  ''' This is the last email field, so Enter goes to the Save button instead of sending a Tab.
  ''' </summary>
  Private Sub TextBox6_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox6.KeyDown
    If e.KeyCode = Keys.Enter Then
      e.SuppressKeyPress = True
      SimpleButton1.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Opens the Licencia form through its default instance. The mode state of this form is not
  ''' touched.
  ''' </summary>
  Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
    Licencia.Show()
  End Sub
End Class
