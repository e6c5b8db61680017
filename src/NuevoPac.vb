''' <summary>
''' Adds, looks up and updates patient rows through the paciente table adapter. The add buttons send
''' the inputs to AgregarPaciente. A lookup fills the table for one document, copies label texts
''' into the inputs and into NuevoProc's labels, and disables the add buttons. Update reads that
''' Enabled flag to tell lookup mode apart, then re-enables the buttons.
''' </summary>
Public Class NuevoPac
    ''' <summary>
    ''' Both tables are filled once when the form opens, before any button can query or write them.
    ''' </summary>
    Private Sub NuevoPac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PacienteTableAdapter.Fill(Me.GarrariaDataSet.paciente)
        Me.Tipo_docTableAdapter.Fill(Me.GarrariaDataSet.tipo_doc)

    End Sub

    ''' <summary>
    ''' All three add buttons use this; the argument order must match the parameters of the
    ''' adapter's AgregarPaciente query.
    ''' </summary>
    Private Sub Agregar()
        Me.PacienteTableAdapter.AgregarPaciente(ComboBox1.Text, TextBox1.Text, TextBox2.Text, DateEdit1.DateTime, ComboBox2.Text)
    End Sub
    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Close()
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        BarButtonItem1.Enabled = False
        BarButtonItem2.Enabled = False
        BarButtonItem3.Enabled = False
        ' InputBox returns an empty string both for blank input and for Cancel, so either one
        ' leaves lookup mode.
        Dim documento As String = InputBox("Digite el número de documento que quiere consultar", "Consultar Documento", "")
        If documento = "" Then
            BarButtonItem1.Enabled = True
            BarButtonItem2.Enabled = True
            BarButtonItem3.Enabled = True

        Else
            ' After the fill, Label6's text goes into TextBox1; update later uses Label6 as the
            ' original key.
            Me.PacienteTableAdapter.ConsultarPaciente(Me.GarrariaDataSet.paciente, documento)
            ComboBox1.Text = Label5.Text
            NuevoProc.Label75.Text = Label6.Text
            TextBox1.Text = Label6.Text
            NuevoProc.Label76.Text = Label7.Text
            TextBox2.Text = Label7.Text
            ComboBox2.Text = Label10.Text
            NuevoProc.Label146.Text = Label10.Text


            ' A blank date label leaves the date editor holding its previous value.
            If Label8.Text <> "" Then
                DateEdit1.DateTime = CDate(Label8.Text)
                NuevoProc.Label77.Text = Label8.Text
            End If
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Call Agregar()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Call Agregar()
        Close()
    End Sub

    ''' <summary>
    ''' The combo boxes keep their text for the next entry, while the text boxes and date are reset.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Call Agregar()
        TextBox1.Text = ""
        TextBox2.Text = ""
        DateEdit1.DateTime = Date.Now
        ComboBox1.Focus()
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            ' After a lookup (the add buttons are then disabled) the row is found by the document
            ' it was loaded with, so the document itself can be changed.
            Me.PacienteTableAdapter.ActualizarPaciente(ComboBox1.Text, TextBox1.Text, TextBox2.Text, DateEdit1.DateTime, ComboBox2.Text, If(BarButtonItem1.Enabled, TextBox1.Text, Label6.Text))
        Catch ex As Exception
            MsgBox(ex.ToString(), MsgBoxStyle.Critical, "Error")
        End Try
        ' This runs even when the update throws, so an update attempt always ends lookup mode.
        BarButtonItem1.Enabled = True
        BarButtonItem2.Enabled = True
        BarButtonItem3.Enabled = True
    End Sub


End Class
