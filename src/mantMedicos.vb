' Maintains doctor records in a grid-backed form. Rows of Medicos whose Eliminado is False load
' into dgvMedicos through bsMedicos, and a text box filters them by name prefix. An editor group
' box inserts, updates or soft-deletes rows through conexion. vIdMedico links the menu actions to
' the save button: zero makes the next save insert, and any other value is the IdMedico that the
' save updates. Each successful write clears the editor and reloads the grid so the list matches
' the table.
Imports libreriaIEACLA

Public Class mantMedicos
    ''' <summary>
    ''' Declared without a type, so it holds an Object. Zero means insert mode;
    ''' EditarToolStripMenuItem_Click sets it to a row's IdMedico and limpiarDatos puts it back to
    ''' zero.
    ''' </summary>
    Private vIdMedico = 0

    ''' <summary>
    ''' Clearing before hiding also resets vIdMedico, so reopening the editor through Ingresar
    ''' cannot save over the row that was being edited.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        limpiarDatos()
        esconder(pnlMedicos, gbMedico, txtDato)
    End Sub

    ''' <summary>
    ''' Resetting vIdMedico to zero is what returns the form to insert mode, and every successful
    ''' write or cancel goes through here.
    ''' </summary>
    Sub limpiarDatos()
        txtCodigo.Clear()
        txtNombre.Clear()
        txtApellidos.Clear()
        vIdMedico = 0
    End Sub

    ''' <summary>
    ''' Clears first so a new entry starts empty and in insert mode even if an edit was left
    ''' pending.
    ''' </summary>
    Private Sub IngresarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresarToolStripMenuItem.Click
        limpiarDatos()
        mostrar(pnlMedicos, gbMedico, txtCodigo)
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        ' Empty grid check, because SelectedRows(0) is read below.
        If dgvMedicos.RowCount = 0 Then
            Exit Sub
        End If
        pnlMedicos.Hide()
        ' Places the editor at the top-left corner while the list panel is hidden.
        gbMedico.Location = New Point(11, 11)
        gbMedico.Show()
        With dgvMedicos
            ' Capturing the id switches btnGuardar to its update path: selecting a row with
            ' IdMedico 7 makes the next save update the row where IdMedico equals 7.
            vIdMedico = .SelectedRows(0).Cells("IdMedico").Value
            txtCodigo.Text = .SelectedRows(0).Cells("Codigo").Value
            txtNombre.Text = .SelectedRows(0).Cells("Nombre").Value
            txtApellidos.Text = .SelectedRows(0).Cells("Apellidos").Value
        End With
        txtCodigo.Focus()
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        If dgvMedicos.RowCount = 0 Then
            Exit Sub
        End If
        ' Deletion only marks the row: Eliminado is set to 1 for the selected IdMedico, and the
        ' WHERE clause in cargarDGVMedicos then leaves it out of the reload.
        If MsgBox("¿Desea eliminar al doctor " & dgvMedicos.SelectedRows(0).Cells("Nombre").Value & " " & dgvMedicos.SelectedRows(0).Cells("Apellidos").Value & "?", vbQuestion + vbYesNo, "Clinica Los Pinos - Mantenimiento de Medicos") = MsgBoxResult.Yes Then
            Dim vCampoEliminado As campoBaseDeDatos = New campoBaseDeDatos
            vCampoEliminado.nombreCampo = "Eliminado"
            vCampoEliminado.tipoCampo = tipoCampo.SiNo
            vCampoEliminado.valorCampo = 1
            Dim vCondMedicos As condicionBaseDeDatos = New condicionBaseDeDatos
            vCondMedicos.nombreCampo = "IdMedico"
            vCondMedicos.tipoCampo = tipoCampo.Numero
            vCondMedicos.valorCampo = dgvMedicos.SelectedRows(0).Cells("IdMedico").Value
            conexion.asignarCondiciones(vCondMedicos)
            conexion.asignarDatos("Medicos", vCampoEliminado)
            conexion.ejecutarModificacion()
            ' On error the grid is not reloaded and the row stays listed.
            If conexion.dioError Then
                MsgBox(conexion.descripcionError)
            Else
                limpiarDatos()
                cargarDGVMedicos()
                MsgBox("Dato eliminado correctamente", vbInformation, "Clinica Los Pinos - Mantenimiento de Medicos")
            End If
        End If
    End Sub

    Private Sub txtDato_TextChanged(sender As Object, e As EventArgs) Handles txtDato.TextChanged
        ' Blank or whitespace-only input removes the filter and shows every loaded row.
        If String.IsNullOrEmpty(txtDato.Text.Trim) Then
            bsMedicos.RemoveFilter()
        Else
            ' Apostrophes are doubled so the quoted literal stays intact: typing O'Br gives Nombre
            ' like 'O''Br*', a prefix match.
            bsMedicos.Filter = "Nombre like '" & txtDato.Text.Trim.Replace("'", "''") & "*'"
        End If
        dgvMedicos.DataSource = bsMedicos
    End Sub

    Private Sub mantMedicos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargarDGVMedicos()
    End Sub

    Sub cargarDGVMedicos()
        ' The selected column names must match the Cells names read by the edit and delete
        ' handlers.
        Dim sql As String = "SELECT Medicos.IdMedico, Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos " & _
                            "FROM Medicos " & _
                            "WHERE (((Medicos.Eliminado)=False));"

        cargarDGV(sql, " Mantenimiento de Medicos", dgvMedicos, bsMedicos)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' All three boxes must be non-empty; the values are trimmed only when stored.
        If txtCodigo.Text <> "" And txtNombre.Text <> "" And txtApellidos.Text <> "" Then
            ' Zero means no row was picked for editing, so a new record is inserted.
            If vIdMedico = 0 Then
                Dim vCampoCodigo As campoBaseDeDatos = New campoBaseDeDatos
                vCampoCodigo.nombreCampo = "Codigo"
                vCampoCodigo.tipoCampo = tipoCampo.Texto
                vCampoCodigo.valorCampo = txtCodigo.Text.Trim
                Dim vCampoNombre As campoBaseDeDatos = New campoBaseDeDatos
                vCampoNombre.nombreCampo = "Nombre"
                vCampoNombre.tipoCampo = tipoCampo.Texto
                vCampoNombre.valorCampo = txtNombre.Text.Trim
                Dim vCampoApellido As campoBaseDeDatos = New campoBaseDeDatos
                vCampoApellido.nombreCampo = "Apellidos"
                vCampoApellido.tipoCampo = tipoCampo.Texto
                vCampoApellido.valorCampo = txtApellidos.Text.Trim

                conexion.asignarDatos("Medicos", vCampoCodigo, vCampoNombre, vCampoApellido)
                conexion.ejecutarInsercion()
                ' On error the editor stays open with its contents, so the user can correct and
                ' save again.
                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    limpiarDatos()
                    cargarDGVMedicos()
                    esconder(pnlMedicos, gbMedico, txtDato)
                    MsgBox("Datos almacenados correctamente", vbInformation, "Clinica Los Pinos - Mantenimiento de Medicos")
                End If
            Else
                ' Update path: the same three fields are written, limited by a condition on
                ' IdMedico equal to the captured vIdMedico.
                Dim vCampoCodigo As campoBaseDeDatos = New campoBaseDeDatos
                vCampoCodigo.nombreCampo = "Codigo"
                vCampoCodigo.tipoCampo = tipoCampo.Texto
                vCampoCodigo.valorCampo = txtCodigo.Text.Trim
                Dim vCampoNombre As campoBaseDeDatos = New campoBaseDeDatos
                vCampoNombre.nombreCampo = "Nombre"
                vCampoNombre.tipoCampo = tipoCampo.Texto
                vCampoNombre.valorCampo = txtNombre.Text.Trim
                Dim vCampoApellidos As campoBaseDeDatos = New campoBaseDeDatos
                vCampoApellidos.nombreCampo = "Apellidos"
                vCampoApellidos.tipoCampo = tipoCampo.Texto
                vCampoApellidos.valorCampo = txtApellidos.Text.Trim

                conexion.asignarDatos("Medicos", vCampoCodigo, vCampoNombre, vCampoApellidos)
                Dim vCondMedicos As condicionBaseDeDatos = New condicionBaseDeDatos
                vCondMedicos.nombreCampo = "IdMedico"
                vCondMedicos.tipoCampo = tipoCampo.Numero
                vCondMedicos.valorCampo = vIdMedico
                conexion.asignarCondiciones(vCondMedicos)
                conexion.ejecutarModificacion()
                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    limpiarDatos()
                    cargarDGVMedicos()
                    esconder(pnlMedicos, gbMedico, txtDato)
                    MsgBox("Datos modificados correctamente", vbInformation, "Clinica Los Pinos - Mantenimiento de Medicos")
                End If
            End If
        Else
            MsgBox("Ingrese todos los datos requeridos", vbInformation, "Clinica Los Pinos - Mantenimiento de Medicos")
        End If
    End Sub
End Class
