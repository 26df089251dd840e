''' <summary>
''' Checks the typed user name and password against the rows of Usuarios; on a match it clears both
''' boxes, shows menuPrincipal and hides itself, while empty boxes or a failed query stop it with a
''' message.
''' </summary>
Public Class Login
    Private Sub btnIngresar_Click(sender As Object, e As EventArgs) Handles btnIngresar.Click
        If txtUsuario.Text <> "" And txtClave.Text <> "" Then
            ' The users are read whole and compared here, so no typed value goes into the SQL.
            conexion.ejecutarSELECT("SELECT Usuarios.Usuario, Usuarios.Clave FROM Usuarios;")
            If conexion.dioError Then
                MsgBox(conexion.descripcionError)
                Exit Sub
            End If

            Dim vValido As Boolean = False
            For Each vFila As DataRow In conexion.devolverTabla.Rows
                ' Only the user name is trimmed; the loop never stops early, so any one matching
                ' row is enough.
                If vFila("Usuario") = txtUsuario.Text.Trim And vFila("Clave") = txtClave.Text Then vValido = True
            Next

            If vValido Then
                txtUsuario.Clear()
                txtClave.Clear()
                menuPrincipal.Show()
                Me.Hide()
            Else
                MsgBox("Usuario o clave incorrectos", MsgBoxStyle.Critical, "Valle de Dalranex - Inicio de sesion")
            End If
        Else
            MsgBox("Ingrese todos los datos requeridos", MsgBoxStyle.Information, "Valle de Dalranex - Inicio de sesion")
        End If
    End Sub
End Class
