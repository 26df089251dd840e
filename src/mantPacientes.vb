' Keeps patient records tied to beds. One grid lists patients not marked deleted, joined with
' their bed and floor. A second grid lists beds that are neither occupied nor deleted. Typing in
' the bed box swaps the patient group for the bed panel, and pressing Enter on a bed stores its id
' in vIdCama and returns to the group. Insert, update and soft delete all go through the shared
' conexion object, which gets its conditions and data before the execute call. After a successful
' save the chosen bed is marked occupied, the bed the patient leaves is freed, and both grids
' reload.
Imports libreriaIEACLA
Public Class mantPacientes
    ''' <summary>
    ''' Zero means the form is entering a new patient. Editar sets it to the selected row's id, and
    ''' btnGuardar_Click then updates that patient instead of inserting one. limpiarDatos sets it
    ''' back to zero.
    ''' </summary>
    Dim vIdPaciente = 0
    ''' <summary>
    ''' The bed id that ocupar marks as occupied and that the insertion and the update send as IdCama.
    ''' </summary>
    Dim vIdCama = 0
    ''' <summary>
    ''' The bed that the patient held when Editar took them from the grid; the update frees it.
    ''' </summary>
    Dim vIdCamaActual = 0

    ''' <summary>
    ''' The inputs and ids are cleared first so that a later Ingresar or Editar starts from zero.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        limpiarDatos()
        ' This must come after limpiarDatos, because clearing txtCama can have shown the bed
        ' panel.
        pnlCamas.Hide()
        esconder(pnlPacientes, gbPaciente, txtDato)
    End Sub
    ''' <summary>
    ''' Resets every input and all three ids. Since vIdPaciente goes back to 0, the next save
    ''' inserts unless Editar runs again.
    ''' </summary>
    Sub limpiarDatos()
        txtCodigo.Clear()
        txtDPI.Clear()
        txtNombre.Clear()
        txtApellidos.Clear()
        ' Today is also the value that btnGuardar_Click treats as a birth date not yet entered.
        dtNac.Value = Today
        ' Clearing a box that holds text raises txtCama_TextChanged, which hides the patient group
        ' and shows the bed panel. Callers therefore arrange the panels after calling
        ' limpiarDatos.
        txtCama.Clear()
        dtAsignacion.Value = Today
        errPacientes.Clear()
        vIdPaciente = 0
        vIdCama = 0
        vIdCamaActual = 0
    End Sub

    Private Sub IngresarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresarToolStripMenuItem.Click
        ' Clearing first leaves vIdPaciente at 0, so the save inserts a new patient.
        limpiarDatos()
        mostrar(pnlPacientes, gbPaciente, txtCodigo)
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        If dgvPacientes.RowCount = 0 Then Exit Sub
        pnlPacientes.Hide()
        gbPaciente.Location = New Point(11, 11)
        gbPaciente.Show()

        ' Loading the row's ids turns the later save into an update of this patient. vIdCamaActual
        ' keeps the original bed so the update can free it. For example, moving a patient from bed
        ' 7 to bed 9 frees 7 and occupies 9.
        vIdPaciente = dgvPacientes.SelectedRows(0).Cells("IdPaciente").Value
        vIdCama = dgvPacientes.SelectedRows(0).Cells("IdCama").Value
        vIdCamaActual = vIdCama
        txtCodigo.Text = dgvPacientes.SelectedRows(0).Cells("Codigo").Value
        txtDPI.Text = dgvPacientes.SelectedRows(0).Cells("DPI").Value
        txtNombre.Text = dgvPacientes.SelectedRows(0).Cells("Nombre").Value
        txtApellidos.Text = dgvPacientes.SelectedRows(0).Cells("Apellidos").Value
        dtNac.Value = dgvPacientes.SelectedRows(0).Cells("fechaNac").Value
        ' Unless the box already held this text, setting it raises txtCama_TextChanged, which
        ' hides gbPaciente again and opens the bed list.
        txtCama.Text = dgvPacientes.SelectedRows(0).Cells("Cama").Value
        dtAsignacion.Value = dgvPacientes.SelectedRows(0).Cells("fechaAsig").Value
        txtCodigo.Focus()
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        If dgvPacientes.RowCount = 0 Then Exit Sub
        If MsgBox("¿Desea eliminar al paciente " & dgvPacientes.SelectedRows(0).Cells("Nombre").Value & " " & dgvPacientes.SelectedRows(0).Cells("Apellidos").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Clínica Ejemplo - Mantenimiento de Pacientes") = MsgBoxResult.Yes Then
            ' This is a soft delete: the row stays and Eliminado is set, and the patient's bed is
            ' freed. The list query leaves out deleted patients, so the row disappears on reload.
            Dim lCampoEliminado As New campoBaseDeDatos With {.nombreCampo = "Eliminado", .tipoCampo = tipoCampo.SiNo, .valorCampo = 1}
            ' The condition targets only the selected patient, by IdPaciente.
            Dim lCondicion As New condicionBaseDeDatos With {.nombreCampo = "IdPaciente", .tipoCampo = tipoCampo.Numero, .valorCampo = dgvPacientes.SelectedRows(0).Cells("IdPaciente").Value}
            ' conexion receives the conditions and the data before ejecutarModificacion, the same
            ' order used by every write in this form.
            conexion.asignarCondiciones({lCondicion})
            conexion.asignarDatos("Pacientes", {lCampoEliminado})
            conexion.ejecutarModificacion()
            ' The bed is freed only when the patient update reported no error. Its id is read from
            ' the row before the grid reloads. dioError is checked again afterwards, so the
            ' message shows whatever conexion reports at that point.
            If Not conexion.dioError Then marcarCama(dgvPacientes.SelectedRows(0).Cells("IdCama").Value, 0)
            If conexion.dioError Then
                MsgBox(conexion.descripcionError)
            Else
                limpiarDatos()
                cargarDGVPacientes()
                MsgBox("Dato eliminado correctamente", MsgBoxStyle.Information, "Clínica Ejemplo - Mantenimiento de Pacientes")
            End If
        End If
    End Sub
    Private Sub txtDato_TextChanged(sender As Object, e As EventArgs) Handles txtDato.TextChanged
        ' When the search box is blank or only spaces, the filter is removed and every loaded
        ' patient shows.
        If String.IsNullOrEmpty(txtDato.Text.Trim) Then
            bsPacientes.RemoveFilter()
        Else
            If radioNombre.Checked Then
                ' This is a prefix match on the column the checked radio names. Quotes are doubled
                ' so the filter expression stays valid; typing d'A gives Nombre like 'd''A*'.
                bsPacientes.Filter = $"Nombre like '{txtDato.Text.Trim.Replace("'", "''")}*'"
            ElseIf radioApellido.Checked Then
                bsPacientes.Filter = $"Apellidos like '{txtDato.Text.Trim.Replace("'", "''")}*'"
            ElseIf radioCodigo.Checked Then
                bsPacientes.Filter = $"Codigo like '{txtDato.Text.Trim.Replace("'", "''")}*'"
            ElseIf radioDPI.Checked Then
                bsPacientes.Filter = $"DPI like '{txtDato.Text.Trim.Replace("'", "''")}*'"
            End If
        End If
        ' The grid is bound to the binding source again after each filter change.
        dgvPacientes.DataSource = bsPacientes
    End Sub
    Private Sub mantPacientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargarDGVPacientes()
        cargarDGVCamas()
    End Sub
    ''' <summary>
    ''' Re-queries the list, ordered by the column the checked radio names, so the order matches the
    ''' field being searched. If no radio is checked, nothing loads.
    ''' </summary>
    Sub cargarDGVPacientes()

        If radioNombre.Checked Then
            cargarDGV("SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Nombre;", " Mantenimiento de Pacientes", dgvPacientes, bsPacientes)
        ElseIf radioApellido.Checked Then
            cargarDGV("SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Apellidos;", " Mantenimiento de Pacientes", dgvPacientes, bsPacientes)
        ElseIf radioCodigo.Checked Then
            cargarDGV("SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Codigo;", " Mantenimiento de Pacientes", dgvPacientes, bsPacientes)
        ElseIf radioDPI.Checked Then
            cargarDGV("SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.DPI;", " Mantenimiento de Pacientes", dgvPacientes, bsPacientes)
        End If

        ' Reloading also closes the bed panel and the patient group, leaving only the list.
        pnlCamas.Hide()
        gbPaciente.Hide()

    End Sub
    Sub cargarDGVCamas()
        ' Only free beds that are not deleted are listed. The bed a patient under edit already
        ' holds does not appear here.
        cargarDGV("SELECT Camas.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta FROM Plantas INNER JOIN Camas ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Camas.Ocupada)=False) AND ((Camas.Eliminado)=False));", " Mantenimiento de Camas", dgvCamas, bsCamas)
    End Sub

    ''' <summary>
    ''' Any change to the bed text swaps to the bed panel. That includes typing, the Clear in
    ''' limpiarDatos and the value Editar loads.
    ''' </summary>
    Private Sub txtCama_TextChanged(sender As Object, e As EventArgs) Handles txtCama.TextChanged
        gbPaciente.Hide()
        pnlCamas.Location = New Point(12, 12)
        pnlCamas.Show()
        txtDatoC.Focus()
    End Sub

    Private Sub txtDatoC_TextChanged(sender As Object, e As EventArgs) Handles txtDatoC.TextChanged
        ' Blank input removes the filter; otherwise the filter is a prefix match on the bed name,
        ' with quotes doubled as in the patient search.
        If String.IsNullOrEmpty(txtDatoC.Text.Trim) Then
            bsCamas.RemoveFilter()
        Else
            bsCamas.Filter = $"Cama like '{txtDatoC.Text.Trim.Replace("'", "''")}*'"
        End If
        dgvCamas.DataSource = bsCamas
    End Sub

    Private Sub dgvCamas_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvCamas.KeyDown
        ' With a filter that leaves no beds nothing is selected, and SelectedRows(0) would throw.
        If dgvCamas.SelectedRows.Count = 0 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            ' Only the id is kept here. The bed is not marked occupied until a save succeeds. The
            ' bed grid's columns are IdCamaC and CamaC, not the patient grid's IdCama and Cama.
            vIdCama = dgvCamas.SelectedRows(0).Cells("IdCamaC").Value
            ' Setting the text raises txtCama_TextChanged, which shows the bed panel again, so the
            ' Hide and Show below must come after it.
            txtCama.Text = dgvCamas.SelectedRows(0).Cells("CamaC").Value
            pnlCamas.Hide()
            gbPaciente.Show()
            dtAsignacion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four radios. A switch raises it for the radio unchecked and for the
    ''' radio checked, so the list reloads twice. Clearing txtDato raises its TextChanged, which
    ''' removes the filter.
    ''' </summary>
    Private Sub radioNombre_CheckedChanged(sender As Object, e As EventArgs) Handles radioNombre.CheckedChanged, radioDPI.CheckedChanged, radioCodigo.CheckedChanged, radioApellido.CheckedChanged
        cargarDGVPacientes()
        txtDato.Clear()
        txtDato.Focus()
    End Sub

    ''' <summary>
    ''' Marks vIdCama as occupied, so it needs vIdCama set and must run before limpiarDatos resets
    ''' it to 0. Errors are only shown; the caller goes on regardless.
    ''' </summary>
    Sub ocupar()
        Dim lCampoOcupada As New campoBaseDeDatos With {.nombreCampo = "Ocupada", .tipoCampo = tipoCampo.SiNo, .valorCampo = 1}
        Dim lCondicion As New condicionBaseDeDatos With {.nombreCampo = "IdCama", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdCama}
        conexion.asignarCondiciones({lCondicion})
        conexion.asignarDatos("Camas", {lCampoOcupada})
        conexion.ejecutarModificacion()
        If conexion.dioError Then
            MsgBox(conexion.descripcionError)
        Else

        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        errPacientes.Clear()
        ' All five boxes must hold text. A non-empty txtCama is how the form knows a bed was
        ' picked.
        If txtCodigo.Text <> "" And txtDPI.Text <> "" And txtNombre.Text <> "" And txtApellidos.Text <> "" And txtCama.Text <> "" Then
            ' Checks run in order and only the first failure is flagged.
            If dtNac.Value = Today Then
                errPacientes.SetError(dtNac, "Ingrese la fecha de nacimiento")
            ElseIf dtNac.Value.Date > Today.AddYears(-18) Then
                errPacientes.SetError(dtNac, "Debe ser mayor de edad")
            ElseIf txtDPI.Text.Length <> 13 Then
                errPacientes.SetError(txtDPI, "Ingrese el DPI correctamente")
            Else
                If vIdPaciente = 0 Then
                    Dim lCampoCodigo As New campoBaseDeDatos With {.nombreCampo = "Codigo", .tipoCampo = tipoCampo.Texto, .valorCampo = txtCodigo.Text.Trim}
                    Dim lCampoDPI As New campoBaseDeDatos With {.nombreCampo = "DPI", .tipoCampo = tipoCampo.Numero, .valorCampo = txtDPI.Text.Trim}
                    Dim lCampoNombre As New campoBaseDeDatos With {.nombreCampo = "Nombre", .tipoCampo = tipoCampo.Texto, .valorCampo = txtNombre.Text.Trim}
                    Dim lCampoApellido As New campoBaseDeDatos With {.nombreCampo = "Apellidos", .tipoCampo = tipoCampo.Texto, .valorCampo = txtApellidos.Text.Trim}
                    Dim lCampoFechaNac As New campoBaseDeDatos With {.nombreCampo = "fechaNac", .tipoCampo = tipoCampo.Fecha, .valorCampo = dtNac.Value}
                    ' vIdCama comes from the bed list, or from the grid row when editing without
                    ' choosing another bed.
                    Dim lCampoCama As New campoBaseDeDatos With {.nombreCampo = "IdCama", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdCama}
                    Dim lCampoAsig As New campoBaseDeDatos With {.nombreCampo = "fechaAsig", .tipoCampo = tipoCampo.Fecha, .valorCampo = dtAsignacion.Value}
                    conexion.asignarDatos("Pacientes", {lCampoCodigo, lCampoDPI, lCampoNombre, lCampoApellido, lCampoFechaNac, lCampoCama, lCampoAsig})
                    conexion.ejecutarInsercion()
                    If conexion.dioError Then
                        MsgBox(conexion.descripcionError)
                    Else
                        ' ocupar runs before limpiarDatos, because limpiarDatos clears vIdCama.
                        ocupar()
                        limpiarDatos()
                        cargarDGVPacientes()
                        cargarDGVCamas()
                        esconder(pnlPacientes, gbPaciente, txtDato)
                        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, "Clínica Ejemplo - Mantenimiento de Pacientes")
                    End If
                Else
                    Dim lCampoCodigo As New campoBaseDeDatos With {.nombreCampo = "Codigo", .tipoCampo = tipoCampo.Texto, .valorCampo = txtCodigo.Text.Trim}
                    Dim lCampoDPI As New campoBaseDeDatos With {.nombreCampo = "DPI", .tipoCampo = tipoCampo.Numero, .valorCampo = txtDPI.Text.Trim}
                    Dim lCampoNombre As New campoBaseDeDatos With {.nombreCampo = "Nombre", .tipoCampo = tipoCampo.Texto, .valorCampo = txtNombre.Text.Trim}
                    Dim lCampoApellido As New campoBaseDeDatos With {.nombreCampo = "Apellidos", .tipoCampo = tipoCampo.Texto, .valorCampo = txtApellidos.Text.Trim}
                    Dim lCampoFechaNac As New campoBaseDeDatos With {.nombreCampo = "fechaNac", .tipoCampo = tipoCampo.Fecha, .valorCampo = dtNac.Value}
                    Dim lCampoCama As New campoBaseDeDatos With {.nombreCampo = "IdCama", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdCama}
                    Dim lCampoAsig As New campoBaseDeDatos With {.nombreCampo = "fechaAsig", .tipoCampo = tipoCampo.Fecha, .valorCampo = dtAsignacion.Value}
                    conexion.asignarDatos("Pacientes", {lCampoCodigo, lCampoDPI, lCampoNombre, lCampoApellido, lCampoFechaNac, lCampoCama, lCampoAsig})
                    ' The update touches only the patient with the id that Editar loaded.
                    Dim lCondicion As New condicionBaseDeDatos With {.nombreCampo = "IdPaciente", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdPaciente}
                    conexion.asignarCondiciones({lCondicion})
                    conexion.ejecutarModificacion()
                    ' The bed the patient leaves is freed before ocupar marks the chosen one.
                    If Not conexion.dioError Then marcarCama(vIdCamaActual, 0)
                    If conexion.dioError Then
                        MsgBox(conexion.descripcionError)
                    Else
                        ocupar()
                        limpiarDatos()
                        cargarDGVPacientes()
                        cargarDGVCamas()
                        esconder(pnlPacientes, gbPaciente, txtDato)
                        MsgBox("Datos modificados correctamente", MsgBoxStyle.Information, "Clínica Ejemplo - Mantenimiento de Pacientes")
                    End If
                End If
            End If
        Else
            ' The message is shown when any of the five required boxes is empty.
            MsgBox("Ingrese todos los datos requeridos", MsgBoxStyle.Information, "Clínica Ejemplo - Mantenimiento de Pacientes")
        End If
    End Sub
End Class
