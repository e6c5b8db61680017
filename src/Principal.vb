''' <summary>
''' Hosts the program's child windows as an MDI parent: each navigation link hands one form to
''' Abrir, which makes this window its parent and shows it. Some links pass a form's default
''' instance directly, and others go through a shared Instance function on the form. Closing this
''' window or pressing the exit button ends the whole application.
''' </summary>
Public Class Principal

    ' Login stays hidden as the main form, so leaving this window ends the program.
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Closing this window by any route also ends the application, not only the exit button.
    ''' </summary>
    Private Sub Principal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' MdiParent must be set before Show so the form first appears inside this window rather than
    ''' as a separate top-level window.
    ''' </summary>
    Private Sub Abrir(f As Form)
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        ' A form class name used as a value is its default instance, so this link and later clicks
        ' reuse one NuevoTur object instead of creating new ones.
        Abrir(NuevoTur)
    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        ' Instance brings the default Equipos form to the front before Abrir shows it.
        Abrir(Equipos.Instance())
    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        Abrir(Notificaciones.Instance())
    End Sub

    Private Sub NavBarItem4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        Abrir(Tubos.Instance())
    End Sub

    Private Sub NavBarItem5_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        Abrir(Reportes.Instance())
    End Sub

    ' NuevoPac writes the chosen patient into this same instance.
    Private Sub NavBarItem6_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        Abrir(My.Forms.NuevoProc)
    End Sub

    Private Sub NavBarItem7_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        Abrir(NuevaNoti)
    End Sub

    Private Sub NavBarItem8_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem8.LinkClicked
        Abrir(Tecnologos.Instance())
    End Sub

    Private Sub NavBarItem9_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        Abrir(NuevoPac)
    End Sub

    Private Sub NavBarItem10_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem10.LinkClicked
        Abrir(Citas.Instance())
    End Sub

    Private Sub NavBarItem11_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem11.LinkClicked
        Abrir(Turnos)
    End Sub

    Private Sub NavBarItem12_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem12.LinkClicked
        Abrir(NewTurno)
    End Sub

    Private Sub NavBarItem13_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem13.LinkClicked
        Abrir(Parametros.Instance())
    End Sub
End Class
