Imports libreriaIEACLA

Public Class gestCamas
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        limpiarDatos()
        ' limpiarDatos clears txtCama, which shows the bed panel again, so the Hide comes after it.
        pnlCamas.Hide()
        gbAsignacion.Hide()
    End Sub

    ''' <summary>
    ''' vIdPaciente and vIdCamaActual are the patient and the bed that Asignar took from the grid;
    ''' vIdCama is the free bed chosen for that patient, back to 0 whenever the Cama text changes.
    ''' </summary>
    Dim vIdPaciente = 0
    Dim vIdCama = 0
    Dim vIdCamaActual = 0

    Sub limpiarDatos()
        txtPaciente.Clear()
        txtCama.Clear()
        dtAsignacion.Value = Today
        vIdPaciente = 0
        vIdCama = 0
        vIdCamaActual = 0
    End Sub

    Private Sub gestCamas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargarDGVPacientes()
        cargarDGVCamas()
    End Sub

    Sub cargarDGVPacientes()
        Dim vQuery As String
        ' The inner joins list only patients whose IdCama matches a bed that belongs to a floor.
        vQuery = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Apellidos;"
        Dim vTitulo As String
        vTitulo = " Mantenimiento de Pacientes"
        Call cargarDGV(vQuery, vTitulo, dgvPacientes, bsPacientes)
        ' Each reload of patients also closes the bed panel and the assignment box.
        pnlCamas.Hide()
        gbAsignacion.Hide()
    End Sub

    Sub cargarDGVCamas()
        Dim vQuery As String
        ' Lists only free, non-deleted beds, so a bed set to Ocupada drops out on the next load.
        vQuery = "SELECT Camas.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta FROM Plantas INNER JOIN Camas ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Camas.Ocupada)=False) AND ((Camas.Eliminado)=False));"
        Dim vTitulo As String
        vTitulo = " Mantenimiento de Camas"
        Call cargarDGV(vQuery, vTitulo, dgvCamas, bsCamas)
    End Sub

    Private Sub txtCama_TextChanged(sender As Object, e As EventArgs) Handles txtCama.TextChanged
        pnlCamas.Show()
        txtDatoC.Focus()
        vIdCama = 0
    End Sub

    Private Sub dgvCamas_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCamas.CellContentDoubleClick
        elegirCama()
    End Sub

    Sub elegirCama()
        ' With a filter that leaves no beds nothing is selected, and SelectedRows(0) would throw.
        If dgvCamas.SelectedRows.Count = 0 Then Exit Sub
        ' Setting the text raises txtCama_TextChanged, which clears vIdCama and shows the bed
        ' panel, so the id and the Hide come after it.
        txtCama.Text = dgvCamas.SelectedRows(0).Cells("CamaC").Value
        vIdCama = dgvCamas.SelectedRows(0).Cells("IdCamaC").Value
        pnlCamas.Hide()
        btnGuardar.Focus()
    End Sub

    Private Sub txtDato_TextChanged(sender As Object, e As EventArgs) Handles txtDato.TextChanged
        ' The patients are listed by Apellidos, so the filter keeps those whose Apellidos start with
        ' the text.
        If String.IsNullOrEmpty(txtDato.Text.Trim) Then
            bsPacientes.RemoveFilter()
        Else
            bsPacientes.Filter = "Apellidos like '" & txtDato.Text.Trim.Replace("'", "''") & "*'"
        End If
        dgvPacientes.DataSource = bsPacientes
    End Sub

    Private Sub txtDatoC_TextChanged(sender As Object, e As EventArgs) Handles txtDatoC.TextChanged
        If String.IsNullOrEmpty(txtDatoC.Text.Trim) Then
            bsCamas.RemoveFilter()
        Else
            bsCamas.Filter = "Cama like '" & txtDatoC.Text.Trim.Replace("'", "''") & "*'"
        End If
        dgvCamas.DataSource = bsCamas
    End Sub

    Private Sub AsignarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AsignarToolStripMenuItem.Click
        ' Leaves before SelectedRows is indexed, which would fail on an empty grid.
        If dgvPacientes.RowCount = 0 Then
            Exit Sub
        End If

        ' Only Yes proceeds. SelectedRows.Item(0) needs a selected row; the check above covers
        ' only an empty grid.
        If MsgBox("¿Desea asignar una cama al paciente " & dgvPacientes.SelectedRows.Item(0).Cells("Nombre").Value & " " & dgvPacientes.SelectedRows.Item(0).Cells("Apellidos").Value & "?", vbQuestion + vbYesNo, "Valle de Dalranex - Gestion de camas") = vbYes Then
            limpiarDatos()
            vIdPaciente = dgvPacientes.SelectedRows.Item(0).Cells("IdPaciente").Value
            vIdCamaActual = dgvPacientes.SelectedRows.Item(0).Cells("IdCama").Value
            txtPaciente.Text = dgvPacientes.SelectedRows.Item(0).Cells("Nombre").Value & " " & dgvPacientes.SelectedRows.Item(0).Cells("Apellidos").Value
            pnlCamas.Hide()
            gbAsignacion.Show()
            txtCama.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets the patient's IdCama and the date field, frees the bed that the patient had and marks
    ''' the new one as occupied. A discharge passes bed 0, which no row holds.
    ''' </summary>
    Sub moverPaciente(vIdCamaNueva As Integer, vCampoFecha As campoBaseDeDatos, vMensaje As String)
        Dim campo(1) As campoBaseDeDatos
        campo(0) = New campoBaseDeDatos
        campo(0).nombreCampo = "IdCama"
        campo(0).tipoCampo = tipoCampo.Numero
        campo(0).valorCampo = vIdCamaNueva
        campo(1) = vCampoFecha

        Dim condicion(0) As condicionBaseDeDatos
        condicion(0) = New condicionBaseDeDatos
        condicion(0).nombreCampo = "IdPaciente"
        condicion(0).tipoCampo = tipoCampo.Numero
        condicion(0).valorCampo = vIdPaciente

        conexion.asignarCondiciones(condicion)
        conexion.asignarDatos("Pacientes", campo)
        conexion.ejecutarModificacion()

        If conexion.dioError = False Then marcarCama(vIdCamaActual, 0)
        If conexion.dioError = False Then marcarCama(vIdCamaNueva, 1)

        If conexion.dioError = True Then
            MsgBox(conexion.descripcionError)
        Else
            limpiarDatos()
            cargarDGVPacientes()
            cargarDGVCamas()
            MsgBox(vMensaje, vbInformation + vbOKOnly, "Valle de Dalranex - Gestion de camas")
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' The bed counts only once it is chosen from the free-bed panel, which sets vIdCama.
        If txtPaciente.Text <> "" And vIdCama <> 0 Then
            Dim vCampoFecha As New campoBaseDeDatos
            vCampoFecha.nombreCampo = "fechaAsig"
            vCampoFecha.tipoCampo = tipoCampo.Fecha
            vCampoFecha.valorCampo = dtAsignacion.Value
            moverPaciente(vIdCama, vCampoFecha, "Cama asignada correctamente")
        Else
            MsgBox("Ingrese todos los datos requeridos", vbInformation + vbOKOnly, "Valle de Dalranex - Gestion de camas")
        End If
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        If dgvPacientes.RowCount = 0 Then
            Exit Sub
        End If

        ' Eliminar gives the patient the "alta": the bed is freed, the patient keeps no bed and
        ' fechaAlta is set to today.
        If MsgBox("¿Desea dar de alta al paciente " & dgvPacientes.SelectedRows.Item(0).Cells("Nombre").Value & " " & dgvPacientes.SelectedRows.Item(0).Cells("Apellidos").Value & "?", vbQuestion + vbYesNo, "Valle de Dalranex - Gestion de camas") = vbYes Then
            limpiarDatos()
            vIdPaciente = dgvPacientes.SelectedRows.Item(0).Cells("IdPaciente").Value
            vIdCamaActual = dgvPacientes.SelectedRows.Item(0).Cells("IdCama").Value
            Dim vCampoFecha As New campoBaseDeDatos
            vCampoFecha.nombreCampo = "fechaAlta"
            vCampoFecha.tipoCampo = tipoCampo.Fecha
            vCampoFecha.valorCampo = Today
            moverPaciente(0, vCampoFecha, "Alta registrada correctamente")
        End If
    End Sub

    Private Sub dgvCamas_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvCamas.KeyDown
        If e.KeyCode = Keys.Enter Then
            elegirCama()
        End If
    End Sub
End Class
