''' <summary>
''' Runs a login screen that also activates the machine and enforces a per-machine license. On load
''' it reads the serial number of the first physical disk through WMI. If the license file exists,
''' the form reads it in login mode; if not, it switches to activation mode and the button caption
''' becomes ACTIVAR. Leaving the company ID box runs the company, license and activation queries,
''' evaluates the license state and filters the grid to that company and disk. The button then
''' either activates the machine, or checks credentials, license match and role before showing
''' Principal.
''' </summary>
Public Class Login

    ''' <summary>
    ''' Locks the credential fields. The button and status message change only when the activation
    ''' group is hidden, which Login_Load does once a license file exists. Focus returns to TextBox3
    ''' so another company ID can be tried.
    ''' </summary>
    Private Sub Inactivar()
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        CheckBox1.Enabled = False

        If GroupBox1.Visible = False Then
            Button1.Enabled = False
            If lblTipo.Text = "DEMO" Then
                Label11.Text = "DEMO INACTIVO"
                TextBox3.Focus()
            Else
                Label11.Text = "SOFTWARE INACTIVO"
                TextBox3.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables the credential fields and the button, and moves focus to the user name box.
    ''' </summary>
    Private Sub Activar()

        TextBox1.Enabled = True
        TextBox2.Enabled = True
        CheckBox1.Enabled = True
        Button1.Enabled = True
        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: credentials first, then a non-empty company NIT, then the
    ''' three-way hardware match. Only when all of them pass is Principal shown.
    ''' </summary>
    Private Sub IniciarSesion()

        ' Credentials are matched by plain text equality against whatever Label4 and Label5 show
        ' at this moment.
        If TextBox1.Text = Label4.Text And TextBox2.Text = Label5.Text Then

            ' An empty lblNit means the company query found nothing for the ID in TextBox3.
            If lblNit.Text = "" Then

                MsgBox("ID de la empresa incorrecto", MsgBoxStyle.Critical, "Error")
                TextBox3.Focus()
                TextBox3.SelectAll()

            Else
                'CONSUMO DEL SERVICIO WEB, POR AHORA POR BDS LOCALES

                Try
                    ' Reads the device from the focused row of the grid, which TextBox3_Leave
                    ' filters to this company and disk. If no row is focused the lookup throws,
                    ' and the catch leaves lblEquipo empty.
                    lblEquipo.Text = GridView1.Columns.View.GetFocusedRowCellValue("equipo").ToString()
                Catch ex As Exception
                    lblEquipo.Text = ""
                End Try

                ' All three must agree: the live disk serial, the serial read from the license
                ' file, and the serial in the activation row. For example, if the license file was
                ' copied from another machine, Label13 differs from lblHardware and login is
                ' refused.
                If lblHardware.Text = Label13.Text And Label13.Text = lblEquipo.Text Then

                    ' With the remember box unchecked, the fields are cleared so they are empty if
                    ' this hidden form is shown again.
                    If CheckBox1.Checked = False Then

                        TextBox1.Text = ""
                        TextBox2.Text = ""
                        TextBox3.Text = ""
                        TextBox3.Focus()

                    End If

                    Principal.BarUsuario.Caption = Label4.Text
                    Principal.BarRol.Caption = Label6.Text
                    Principal.BarEmpresa.Caption = Label3.Text
                    Principal.BarSede.Caption = Label7.Text
                    Principal.Show()
                    ' Hide rather than Close keeps this form instance and its loaded data sets
                    ' alive while Principal is open.
                    Me.Hide()

                Else
                    MsgBox("La licencia de activación no coincide para este equipo", MsgBoxStyle.Critical, "Error")
                    TextBox3.Focus()
                    TextBox3.SelectAll()
                End If

            End If

        Else
            MsgBox("Nombre de usuario o contraseña incorrecto", MsgBoxStyle.Critical, "Error")
            TextBox1.Focus()

        End If

        ' Sets which Principal navigation items are visible from the role text in Label6. A role
        ' not listed here leaves the items as they are.
        Select Case Label6.Text

            ' This role sees only item 9.
            Case "ASISTENTE"
                Principal.NavBarItem1.Visible = False
                Principal.NavBarItem2.Visible = False
                Principal.NavBarItem3.Visible = False
                Principal.NavBarItem4.Visible = False
                Principal.NavBarItem5.Visible = False
                Principal.NavBarItem6.Visible = False
                Principal.NavBarItem7.Visible = False
                Principal.NavBarItem8.Visible = False
                Principal.NavBarItem9.Visible = True
                Principal.NavBarItem10.Visible = False
                Principal.NavBarItem11.Visible = False
                Principal.NavBarItem12.Visible = False
                Principal.NavBarItem13.Visible = False
                Principal.RibbonPageGroup5.Visible = True

            ' This role sees only item 6.
            Case "TECNOLOGO"
                Principal.NavBarItem1.Visible = False
                Principal.NavBarItem2.Visible = False
                Principal.NavBarItem3.Visible = False
                Principal.NavBarItem4.Visible = False
                Principal.NavBarItem5.Visible = False
                Principal.NavBarItem6.Visible = True
                Principal.NavBarItem7.Visible = False
                Principal.NavBarItem8.Visible = False
                Principal.NavBarItem9.Visible = False
                Principal.NavBarItem10.Visible = False
                Principal.NavBarItem11.Visible = False
                Principal.NavBarItem12.Visible = False
                Principal.NavBarItem13.Visible = False
                Principal.RibbonPageGroup5.Visible = True

            ' This role sees items 3, 6 and 9.
            Case "COORDINADOR"
                Principal.NavBarItem1.Visible = False
                Principal.NavBarItem2.Visible = False
                Principal.NavBarItem3.Visible = True
                Principal.NavBarItem4.Visible = False
                Principal.NavBarItem5.Visible = False
                Principal.NavBarItem6.Visible = True
                Principal.NavBarItem7.Visible = False
                Principal.NavBarItem8.Visible = False
                Principal.NavBarItem9.Visible = True
                Principal.NavBarItem10.Visible = False
                Principal.NavBarItem11.Visible = False
                Principal.NavBarItem12.Visible = False
                Principal.NavBarItem13.Visible = False
                Principal.RibbonPageGroup5.Visible = True

            ' This role sees items 3, 5, 6 and 9 through 12.
            Case "SUPER COORDINADOR"
                Principal.NavBarItem1.Visible = False
                Principal.NavBarItem2.Visible = False
                Principal.NavBarItem3.Visible = True
                Principal.NavBarItem4.Visible = False
                Principal.NavBarItem5.Visible = True
                Principal.NavBarItem6.Visible = True
                Principal.NavBarItem7.Visible = False
                Principal.NavBarItem8.Visible = False
                Principal.NavBarItem9.Visible = True
                Principal.NavBarItem10.Visible = True
                Principal.NavBarItem11.Visible = True
                Principal.NavBarItem12.Visible = True
                Principal.RibbonPageGroup5.Visible = True

            ' This role sees every item it sets except items 1 and 7.
            Case "ADMINISTRADOR"
                Principal.NavBarItem1.Visible = False
                Principal.NavBarItem2.Visible = True
                Principal.NavBarItem3.Visible = True
                Principal.NavBarItem4.Visible = True
                Principal.NavBarItem5.Visible = True
                Principal.NavBarItem6.Visible = True
                Principal.NavBarItem7.Visible = False
                Principal.NavBarItem8.Visible = True
                Principal.NavBarItem9.Visible = True
                Principal.NavBarItem10.Visible = True
                Principal.NavBarItem11.Visible = True
                Principal.NavBarItem12.Visible = True
                Principal.RibbonPageGroup5.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' The license must be ACTIVE. Then FULL always activates, DEMO activates until its end date,
    ''' and any other type inactivates.
    ''' </summary>
    Private Sub EvaluarLicencia()

        If lblEstado.Text = "ACTIVO" Then

            Select Case lblTipo.Text
                Case "DEMO"
                    ' Compares dates as text. For example, the demo locks when Label10 (today's
                    ' short date) shows the same string as lblFechaFin.
                    If Label10.Text = lblFechaFin.Text Then
                        Inactivar()
                    Else
                        Label11.Text = "DEMO ACTIVO"
                        Activar()
                    End If

                Case "FULL"
                    Activar()
                Case Else
                    Inactivar()
            End Select

        Else
            Inactivar()
        End If


    End Sub

    ''' <summary>
    ''' The button caption selects the mode: INGRESAR logs in, any other caption performs
    ''' activation.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Button1.Text = "INGRESAR" Then

            ' Differing version labels trigger an update prompt. Answering No continues to login.
            If Label22.Text <> Label24.Text Then
                Dim pregunta As MsgBoxResult = MsgBox("Hay una nueva actualización disponible, ¿Desea instalarla?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Actualizar PDC")
                If pregunta = MsgBoxResult.Yes Then

                Else
                    IniciarSesion()
                End If
            Else

                If TextBox3.Text = "" Then
                    MsgBox("Debe digitar la identificación de la empresa", MsgBoxStyle.Critical, "Error")
                Else
                    If TextBox1.Text = "" Or TextBox2.Text = "" Then
                        MsgBox("Nombre de usuario o contraseña incorrecto", MsgBoxStyle.Critical, "Error")
                    Else
                        IniciarSesion()
                    End If
                End If

            End If

        Else
            ' Blocks activation only when both company fields are empty.
            If TextBox4.Text = "" And TextBox5.Text = "" Then
                MsgBox("Debe diligenciar los datos de la empresa para realizar la activación", MsgBoxStyle.Critical, "Error")
            Else
                ' A count of "0", or an empty one, means no licenses remain.
                If lblDisp.Text = "0" Or lblDisp.Text = "" Then
                    MsgBox("No posee licencias disponibles, por favor comuníquese con el distribuidor de esta aplicación para solicitar licencias disponibles", MsgBoxStyle.Exclamation, "Advertencia")
                Else

                    ' Opens the license file in the startup folder. Its presence is what
                    ' Login_Load uses later to choose login mode.
                    Dim escribir As New System.IO.StreamWriter(System.Windows.Forms.Application.StartupPath + "\licencia.lic")

                    ' For example, if lblDisp shows "3", the company is left with 2 available
                    ' licenses.
                    Dim nueva As Integer = CInt(lblDisp.Text) - 1

                    ' Records this machine's disk serial from TextBox6 against the company, then
                    ' stores the reduced count.
                    ActivacionesTableAdapter.ActivarEquipo(TextBox4.Text, TextBox5.Text, TextBox6.Text, "1.0")
                    LicenciaTableAdapter.CambiarDisponible(nueva.ToString(), TextBox4.Text)

                    ' The file holds only the disk serial. Login_Load reads it back into Label13
                    ' for the hardware match.
                    escribir.WriteLine(TextBox6.Text)
                    escribir.Close()
                    MsgBox("Este equipo fue activado correctamente", MsgBoxStyle.Information, "Activar Equipo")
                    Button1.Text = "INGRESAR"

                    GridView1.RefreshData()

                    ' Reloading now finds the license file, so the form switches into login mode.
                    Login_Load(Nothing, e)

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Enter acts as Tab. Suppressing the key stops the default beep or newline.
    ''' </summary>
    Private Sub TextBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox3.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{Tab}")
        End If
    End Sub

    Private Sub TextBox4_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox4.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{Tab}")
            ' Preselects TextBox5 so the next typing replaces its prefilled value.
            TextBox5.SelectAll()
        End If
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter in the password box submits the form, just like clicking the button.
            Button1_Click(Nothing, e)
        End If

    End Sub

    Private Sub TextBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox5.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Button1_Click(Nothing, e)
        End If

    End Sub

    ''' <summary>
    ''' Builds the form state. It reads the disk serial, chooses login or activation mode from the
    ''' license file, and fills the data sets. Button1_Click calls it again after activation.
    ''' </summary>
    Private Sub Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ActualizacionTableAdapter.Fill(GarrariaDataSet.actualizacion)

        Dim rutaLicencia As String = Application.StartupPath + "\licencia.lic"

        ' Queries WMI for the serial of physical drive 0. The value is trimmed because it can
        ' carry padding spaces.
        Dim wmi As New System.Management.ManagementObject("Win32_PhysicalMedia='\\.\PHYSICALDRIVE0'") 'PhysicalDrive0
        lblHardware.Text = Trim(wmi.Properties("SerialNumber").Value.ToString())

        If My.Computer.FileSystem.FileExists(rutaLicencia) Then

            GroupBox1.Visible = False
            CheckBox1.Visible = True

            Try

                Dim archivoLicencia As New System.IO.StreamReader(rutaLicencia)

                ' Every non-empty line overwrites Label13, so the last non-empty line wins. For
                ' example, a file with the serial followed by a blank line still yields the
                ' serial.
                Do While archivoLicencia.Peek() <> -1

                    Dim linea As String = archivoLicencia.ReadLine()

                    If (String.IsNullOrEmpty(linea)) Then

                    Else
                        Label13.Text = linea

                    End If

                Loop
                TextBox3.Focus()

            Catch ex As Exception
                MsgBox("Se presentó un problema al cargar la licencia", MsgBoxStyle.Critical, "Error de licencia")
            End Try

        Else
            ' With no license file, the serial is shown in TextBox6 for Button1_Click to write and
            ' register.
            TextBox6.Text = Trim(wmi.Properties("SerialNumber").Value.ToString())
            GroupBox1.Visible = True
            CheckBox1.Visible = False
            Button1.Text = "ACTIVAR"
        End If

        EmpresaTableAdapter.Fill(GarrariaDataSet.empresa)
        ActivacionesTableAdapter.Fill(GarrariaDataSet2.activaciones)

        'login
        Label10.Text = DateTime.Now.ToShortDateString
        LicenciaTableAdapter.Fill(GarrariaDataSet1.licencia)
        UsuarioTableAdapter.Fill(GarrariaDataSet.usuario)
        DevExpress.XtraBars.Ribbon.RibbonForm.BlankWhenEmpty(Me)

    End Sub

    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave
        ' Loads the user's data as soon as the name field loses focus, before the credential
        ' check.
        UsuarioTableAdapter.BuscarUsuario(GarrariaDataSet.usuario, TextBox1.Text)
    End Sub

    Private Sub TextBox4_Leave(sender As Object, e As EventArgs) Handles TextBox4.Leave

        Try
            ' Loads the company's license data when its ID is entered, then shows the count labels
            ' and copies Label21 into TextBox5.
            LicenciaTableAdapter.ConsultarLicencia(GarrariaDataSet1.licencia, TextBox4.Text)
            lblCant.Visible = True
            lblDisp.Visible = True
            TextBox5.Text = Label21.Text

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Runs the version, activation, company and license queries for the entered ID.
    ''' EvaluarLicencia runs after all four have finished.
    ''' </summary>
    Private Sub TextBox3_Leave(sender As Object, e As EventArgs) Handles TextBox3.Leave

        Try

            ActivacionesTableAdapter.ConsultarVersion(GarrariaDataSet2.activaciones, Label13.Text)

            ActivacionesTableAdapter.ConsultarActivaciones(GarrariaDataSet2.activaciones, TextBox3.Text)

            EmpresaTableAdapter.ConsultarEmpresa(GarrariaDataSet.empresa, TextBox3.Text)

            LicenciaTableAdapter.ConsultarLicencia(GarrariaDataSet1.licencia, TextBox3.Text)

            EvaluarLicencia()

            ' Single quotes are doubled so the values stay inside the filter's string literals.
            ' For example, an ID of 90'1 becomes '90''1'.
            GridView1.ActiveFilterString = "[NIT] = '" & TextBox3.Text.Replace("'", "''") & "' And [EQUIPO] = '" & lblHardware.Text.Replace("'", "''") & "'"

        Catch ex As Exception
            ' Shows the full exception text for any failing query.
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub
End Class
