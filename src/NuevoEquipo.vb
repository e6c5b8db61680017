' Gives one form for both adding and editing an equipment record, choosing the mode by comparing
' its caption with "Nuevo Equipo". On load it fills the dataset tables behind its combo boxes. In
' add mode it shows ComboBox1 and ComboBox2, and in edit mode it shows TextBox4 and TextBox5 in
' their place. The bar buttons call Agregar or Editar, which write through EquipoTableAdapter,
' reload the local equipo table and refresh the grid on the Equipos form. A separate button links
' a CUPS code to the current equipment by rebuilding the same combined name.
Imports DevExpress.XtraGrid.Views.Base

Public Class NuevoEquipo
    Dim nombre As String
    ''' <summary>
    ''' Set only by Editar: True once ActualizarEquipo returns, False if anything in its Try throws.
    ''' BarButtonItem2 reads it to decide whether to close.
    ''' </summary>
    Dim guardado As Boolean
    Private Sub NuevoEquipo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cups_equiposTableAdapter.Fill(Me.GarrariaDataSet.cups_equipos)
        Me.Codigos_cupsTableAdapter.Fill(Me.GarrariaDataSet.codigos_cups)
        Me.EmpresaTableAdapter.Fill(Me.GarrariaDataSet.empresa)
        Me.Tipo_equipoTableAdapter.Fill(Me.GarrariaDataSet.tipo_equipo)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)
        Me.MarcaTableAdapter.Fill(Me.GarrariaDataSet.marca)
        Me.SedeTableAdapter.Fill(Me.GarrariaDataSet.sede)
        ' Runs after the plain Fill of the same sede table and passes Label8's text; the ComboBox4
        ' handlers repeat this call with Label9's text instead.
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet.sede, Me.Label8.Text)
        ' Any caption other than exactly "Nuevo Equipo" puts the form in edit mode.
        If Me.Text = "Nuevo Equipo" Then
            Me.ComboBox1.Visible = True
            Me.ComboBox2.Visible = True
            Me.TextBox4.Visible = False
            Me.TextBox5.Visible = False
        Else
            Me.ComboBox1.Visible = False
            Me.ComboBox2.Visible = False
            Me.TextBox4.Visible = True
            Me.TextBox5.Visible = True
        End If
    End Sub

    Private Sub Agregar()
        Dim n As String
        ' Joins ComboBox2, ComboBox1, TextBox2 and TextBox1 with single spaces, so "P", "Q", "R",
        ' "S" give "P Q R S". An empty field still leaves its space, as in "P Q  S".
        n = Me.ComboBox2.Text + " " + Me.ComboBox1.Text + " " + Me.TextBox2.Text + " " + Me.TextBox1.Text
        ' There is no Try here, so a failing insert propagates to the calling handler and skips
        ' the refresh and message below.
        Me.EquipoTableAdapter.AgregarEquipo(n, Me.TextBox1.Text, Me.TextBox3.Text, Me.TextBox2.Text, Me.ComboBox1.Text, Me.ComboBox2.Text, Me.ComboBox3.Text, "", Me.ComboBox4.Text)
        Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)

        ' Reloads the Equipos form's own dataset so its grid shows the change.
        Equipos.EquipoTableAdapter.Fill(Equipos.GarrariaDataSet.equipo)
        Equipos.GridView1.RefreshData()
        MsgBox("Equipo agregado correctamente", vbInformation, "Nuevo Equipo")
    End Sub

    Private Sub Editar()
        Dim n As String
        n = Me.TextBox4.Text + " " + Me.TextBox5.Text + " " + Me.TextBox2.Text + " " + Me.TextBox1.Text
        Try
            ' TextBox5 and TextBox4 take the argument positions that Agregar gives to ComboBox1
            ' and ComboBox2. Label10 goes through CInt, so non-numeric text throws into the Catch.
            Me.EquipoTableAdapter.ActualizarEquipo(n, Me.TextBox1.Text, Me.TextBox3.Text, Me.TextBox2.Text, Me.TextBox5.Text, Me.TextBox4.Text, Me.ComboBox3.Text, Me.ComboBox4.Text, CInt(Me.Label10.Text))
            guardado = True
            Me.EquipoTableAdapter.Fill(Me.GarrariaDataSet.equipo)

            Equipos.EquipoTableAdapter.Fill(Equipos.GarrariaDataSet.equipo)
            Equipos.GridView1.RefreshData()
            MsgBox("Equipo editado correctamente", vbInformation, "Editar Equipo")
        Catch ex As Exception
            guardado = False
            MsgBox(ex.ToString, vbCritical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the fields used for a new record and moves focus to TextBox1; TextBox4, TextBox5 and
    ''' ComboBox4 keep their values.
    ''' </summary>
    Private Sub Limpiar()
        Me.TextBox1.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.ComboBox2.Text = ""
        Me.ComboBox1.Text = ""
        Me.ComboBox3.Text = ""
        Me.TextBox1.Focus()
    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If Me.Text = "Nuevo Equipo" Then
            Agregar()
        Else
            Editar()

        End If
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' In add mode, an insert that throws leaves before Me.Close runs, so the form stays open.
        If Me.Text = "Nuevo Equipo" Then
            Agregar()
            Me.Close()
        Else
            Editar()
            ' Editar catches its own errors, so the form only closes when the update succeeded.
            If guardado Then Me.Close()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Always inserts, whatever the caption, then clears the fields for the next entry.
        Agregar()
        Limpiar()
    End Sub

    ''' <summary>
    ''' The Click, TextChanged and Leave handlers all reload the sede table with Label9's text
    ''' whenever ComboBox4 is used.
    ''' </summary>
    Private Sub ComboBox4_Click(sender As Object, e As EventArgs) Handles ComboBox4.Click
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet.sede, Me.Label9.Text)
    End Sub

    Private Sub ComboBox4_TextChanged(sender As Object, e As EventArgs) Handles ComboBox4.TextChanged
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet.sede, Me.Label9.Text)
    End Sub

    Private Sub ComboBox4_Leave(sender As Object, e As EventArgs) Handles ComboBox4.Leave
        Me.SedeTableAdapter.LlenarSede(Me.GarrariaDataSet.sede, Me.Label9.Text)
    End Sub

    Private Sub NuevoEquipo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Builds the name the same way Agregar or Editar does for the current mode.
        If (Me.Text = "Nuevo Equipo") Then
            nombre = Me.ComboBox2.Text + " " + Me.ComboBox1.Text + " " + Me.TextBox2.Text + " " + Me.TextBox1.Text
        Else
            nombre = Me.TextBox4.Text + " " + Me.TextBox5.Text + " " + Me.TextBox2.Text + " " + Me.TextBox1.Text
        End If

        Try
            Cups_equiposTableAdapter.AgregarCupEqp(nombre, ComboBox5.Text, Label12.Text)
            MsgBox("CUPS agregado correctamente al equipo actual", vbInformation, "Agregar CUPS")
            ' ComboBox5 is cleared only after a successful insert, so a failed entry stays in
            ' place to retry.
            ComboBox5.Text = ""
        Catch ex As Exception
            MsgBox(ex.ToString, vbCritical, "Error")
        End Try
    End Sub
End Class
