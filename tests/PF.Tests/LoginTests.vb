''' <summary>
''' Checks the login and logout flow through the shared form instances. Each scenario runs inside
''' probar, fills the login boxes or clicks menu items, and then asserts which windows end up
''' visible or disposed and which message texts responder collects from a button click.
''' </summary>
Public Class LoginTests
    <Fact>
    Sub ElParCorrectoMuestraElMenu()
        probar(Sub()
                   Forms.Login.Show()
                   Forms.Login.txtUsuario.Text = "admin"
                   Forms.Login.txtClave.Text = "admin"
                   Forms.Login.btnIngresar.PerformClick()
                   Assert.True(Forms.menuPrincipal.Visible)
                   Assert.False(Forms.Login.Visible)
                   ' After a successful login the password box must be empty; the user box is not
                   ' checked.
                   Assert.Equal("", Forms.Login.txtClave.Text)
               End Sub)
    End Sub

    <Fact>
    Sub UnParErroneoOUnaCajaVaciaNoEntran()
        probar(Sub()
                   Forms.Login.Show()
                   Forms.Login.txtUsuario.Text = "admin"
                   Forms.Login.txtClave.Text = "otra"
                   ' A wrong password and an empty password give different messages: the first
                   ' gives the mismatch message and the second the required-data message. Neither
                   ' opens the menu, and login stays visible.
                   Assert.Equal({"Usuario o clave incorrectos"}, responder(Sub() Forms.Login.btnIngresar.PerformClick()))
                   Forms.Login.txtClave.Text = ""
                   Assert.Equal({"Ingrese todos los datos requeridos"}, responder(Sub() Forms.Login.btnIngresar.PerformClick()))
                   Assert.False(Forms.menuPrincipal.Visible)
                   Assert.True(Forms.Login.Visible)
               End Sub)
    End Sub
End Class

Public Class CerrarSesionTests
    <Fact>
    Sub CerrarSesionMuestraLoginYCierraLasVentanas()
        probar(Sub()
                   Forms.menuPrincipal.Show()
                   Forms.menuPrincipal.PlantasToolStripMenuItem.PerformClick()
                   ' The plantas window is kept in a variable before logging out so that its
                   ' disposal can still be checked once the menu is gone.
                   Dim vPlantas = Forms.mantPlantas
                   Forms.menuPrincipal.CerrarSesionToolStripMenuItem.PerformClick()
                   Assert.True(Forms.Login.Visible)
                   Assert.False(Forms.menuPrincipal.Visible)
                   Assert.True(vPlantas.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub CerrarElMenuCierraLogin()
        probar(Sub()
                   Dim vLogin = Forms.Login
                   vLogin.Show()
                   Forms.menuPrincipal.Show()
                   ' Login is only hidden here, so the assertion shows that closing the menu
                   ' disposes even a hidden login window.
                   vLogin.Hide()
                   Forms.menuPrincipal.Close()
                   Assert.True(vLogin.IsDisposed)
               End Sub)
    End Sub
End Class
