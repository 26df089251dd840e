' Records a visit that links one patient and one doctor at a chosen date and time. Each side has
' its own search panel. The panel holds a grid loaded through cargarDGV, sorted by the column of
' the checked radio button, and a text box that narrows the grid by prefix through its binding
' source. Typing in txtPaciente or txtMedico opens the matching panel and clears its id. Pressing
' Enter on a grid row copies the name back, stores the id and shows gbVisita again. btnGuardar
' inserts a row into Visitas only once both ids are set.
Imports libreriaIEACLA

Public Class gestVisitas
    ''' <summary>
    ''' Both ids start at 0, take the row on which Enter is pressed in a grid, and go back to 0
    ''' whenever the text of their box changes.
    ''' </summary>
    Dim vIdPaciente = 0
    Dim vIdMedico = 0

    Private Sub gestVisitas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both grids are filled using whichever sort radio buttons are checked when the form
        ' loads.
        cargarDGVPacientes()
        cargarDGVMedicos()

    End Sub

    ''' <summary>
    ''' All four branches run the same joined query of non-deleted patients with their bed and
    ''' floor, and differ only in the ORDER BY column. With no radio button checked, nothing is
    ''' loaded and the grid keeps what it had.
    ''' </summary>
    Sub cargarDGVPacientes()
        If radioNombre.Checked Then
            Dim strSQLQueryPacientes As String = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Nombre;"
            Dim strTituloPacientes As String = " Mantenimiento de Pacientes"
            cargarDGV(strSQLQueryPacientes, strTituloPacientes, dgvPacientes, bsPacientes)
        ElseIf radioApellido.Checked Then
            Dim strSQLQueryPacientes As String = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Apellidos;"
            Dim strTituloPacientes As String = " Mantenimiento de Pacientes"
            cargarDGV(strSQLQueryPacientes, strTituloPacientes, dgvPacientes, bsPacientes)
        ElseIf radioCodigo.Checked Then
            Dim strSQLQueryPacientes As String = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.Codigo;"
            Dim strTituloPacientes As String = " Mantenimiento de Pacientes"
            cargarDGV(strSQLQueryPacientes, strTituloPacientes, dgvPacientes, bsPacientes)
        ElseIf radioDPI.Checked Then
            Dim strSQLQueryPacientes As String = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.DPI;"
            Dim strTituloPacientes As String = " Gestion de Visitas"
            cargarDGV(strSQLQueryPacientes, strTituloPacientes, dgvPacientes, bsPacientes)
        End If
    End Sub

    ''' <summary>
    ''' Lists non-deleted doctors, sorted by the column of the checked radio button; with none
    ''' checked, the grid is not reloaded.
    ''' </summary>
    Sub cargarDGVMedicos()
        If radioNombreM.Checked Then
            Dim strSQLQueryMedicos As String = "SELECT Medicos.IdMedico, Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos.Nombre;"
            Dim strTituloMedicos As String = " Gestion de Visitas"
            cargarDGV(strSQLQueryMedicos, strTituloMedicos, dgvMedicos, bsMedicos)
        ElseIf radioApellidoM.Checked Then
            Dim strSQLQueryMedicos As String = "SELECT Medicos.IdMedico, Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos.Apellidos;"
            Dim strTituloMedicos As String = " Gestion de Visitas"
            cargarDGV(strSQLQueryMedicos, strTituloMedicos, dgvMedicos, bsMedicos)
        ElseIf radioCodigoM.Checked Then
            Dim strSQLQueryMedicos As String = "SELECT Medicos.IdMedico, Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos.Codigo;"
            Dim strTituloMedicos As String = " Gestion de Visitas"
            cargarDGV(strSQLQueryMedicos, strTituloMedicos, dgvMedicos, bsMedicos)
        End If
    End Sub

    Private Sub txtDatoP_TextChanged(sender As Object, e As EventArgs) Handles txtDatoP.TextChanged
        ' Input that is blank or only spaces drops the filter, so every loaded row shows again.
        If String.IsNullOrEmpty(txtDatoP.Text.Trim) Then
            bsPacientes.RemoveFilter()
        Else
            ' If no radio button is checked, the previous filter stays in place.
            If radioNombre.Checked Then
                ' The filter is a prefix match. Single quotes are doubled so the text stays inside
                ' the literal, so O'Ne becomes Nombre like 'O''Ne*'.
                bsPacientes.Filter = "Nombre like '" & txtDatoP.Text.Trim.Replace("'", "''") & "*'"
            ElseIf radioApellido.Checked Then
                bsPacientes.Filter = "Apellidos like '" & txtDatoP.Text.Trim.Replace("'", "''") & "*'"
            ElseIf radioCodigo.Checked Then
                bsPacientes.Filter = "Codigo like '" & txtDatoP.Text.Trim.Replace("'", "''") & "*'"
            ElseIf radioDPI.Checked Then
                bsPacientes.Filter = "DPI like '" & txtDatoP.Text.Trim.Replace("'", "''") & "*'"
            End If
        End If
        dgvPacientes.DataSource = bsPacientes
    End Sub

    Private Sub txtDatoM_TextChanged(sender As Object, e As EventArgs) Handles txtDatoM.TextChanged
        ' Same rules as the patient search: blank text clears the filter, and any other text is a
        ' prefix match on the column of the checked radio button.
        If String.IsNullOrEmpty(txtDatoM.Text.Trim) Then
            bsMedicos.RemoveFilter()
        Else
            If radioNombreM.Checked Then
                bsMedicos.Filter = "Nombre like '" & txtDatoM.Text.Trim.Replace("'", "''") & "*'"
            ElseIf radioApellidoM.Checked Then
                bsMedicos.Filter = "Apellidos like '" & txtDatoM.Text.Trim.Replace("'", "''") & "*'"
            ElseIf radioCodigoM.Checked Then
                bsMedicos.Filter = "Codigo like '" & txtDatoM.Text.Trim.Replace("'", "''") & "*'"
            End If
        End If
        dgvMedicos.DataSource = bsMedicos
    End Sub

    ''' <summary>
    ''' One handler serves all four sort buttons. Switching buttons raises CheckedChanged on both
    ''' the old and the new one, so the grid reloads twice.
    ''' </summary>
    Private Sub radioNombre_CheckedChanged(sender As Object, e As EventArgs) Handles radioNombre.CheckedChanged, radioCodigo.CheckedChanged, radioDPI.CheckedChanged, radioApellido.CheckedChanged
        ' Clearing first raises txtDatoP_TextChanged, which removes the filter, so the reloaded
        ' grid is not left narrowed by text meant for the old column.
        txtDatoP.Clear()
        cargarDGVPacientes()
        txtDatoP.Focus()
    End Sub

    Private Sub radioNombreM_CheckedChanged(sender As Object, e As EventArgs) Handles radioNombreM.CheckedChanged, radioApellidoM.CheckedChanged, radioCodigoM.CheckedChanged
        txtDatoM.Clear()
        cargarDGVMedicos()
        txtDatoM.Focus()
    End Sub

    ''' <summary>
    ''' Runs on every change, including each typed character and the text set from the grid, so the
    ''' panel reopens and the id resets until a row is chosen again.
    ''' </summary>
    Private Sub txtPaciente_TextChanged(sender As Object, e As EventArgs) Handles txtPaciente.TextChanged
        gbVisita.Hide()
        ' Both search panels are moved to the same point, 12,12, while gbVisita is hidden.
        pnlPacientes.Location = New Point(12, 12)
        pnlPacientes.Show()
        txtDatoP.Focus()
        vIdPaciente = 0
    End Sub

    Private Sub txtMedico_TextChanged(sender As Object, e As EventArgs) Handles txtMedico.TextChanged
        gbVisita.Hide()
        pnlMedicos.Location = New Point(12, 12)
        pnlMedicos.Show()
        txtDatoM.Focus()
        vIdMedico = 0
    End Sub

    Private Sub dgvPacientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvPacientes.KeyDown
        ' With a filter that leaves no rows nothing is selected, and SelectedRows(0) would throw.
        If dgvPacientes.SelectedRows.Count = 0 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            ' Cells are looked up by grid column name (IdPaciente, NombreP, ApellidosP), not by
            ' the field names Nombre and Apellidos. Renaming a column in the designer breaks this
            ' lookup.
            ' Setting the text raises txtPaciente_TextChanged, which clears vIdPaciente, hides
            ' gbVisita and opens pnlPacientes again. The id and the Hide and Show below must stay
            ' after this line so the id is kept and the group box ends up visible.
            txtPaciente.Text = dgvPacientes.SelectedRows(0).Cells.Item("NombreP").Value + " " + dgvPacientes.SelectedRows(0).Cells.Item("ApellidosP").Value
            vIdPaciente = dgvPacientes.SelectedRows(0).Cells.Item("IdPaciente").Value
            pnlPacientes.Hide()
            gbVisita.Show()
            txtMedico.Focus()
        ElseIf dgvPacientes.SelectedRows(0).Index = 0 Then
            If e.KeyCode = Keys.Up Then
                txtDatoP.Focus()
            End If
        End If
    End Sub

    Private Sub dgvMedicos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvMedicos.KeyDown
        ' An empty selection, as after a filter that matches no doctor, leaves no row to read, so
        ' the handler returns early.
        If dgvMedicos.SelectedRows.Count = 0 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            ' Setting the text raises txtMedico_TextChanged, which clears vIdMedico and reopens
            ' pnlMedicos. The id and the Hide and Show below must come after it.
            txtMedico.Text = dgvMedicos.SelectedRows(0).Cells.Item("NombreM").Value + " " + dgvMedicos.SelectedRows(0).Cells.Item("ApellidosM").Value
            vIdMedico = dgvMedicos.SelectedRows(0).Cells.Item("IdMedico").Value
            pnlMedicos.Hide()
            gbVisita.Show()
            ' Focus moves to btnGuardar because the doctor is the last value picked before saving.
            btnGuardar.Focus()
        ElseIf dgvMedicos.SelectedRows(0).Index = 0 Then
            If e.KeyCode = Keys.Up Then
                txtDatoM.Focus()
            End If
        End If
    End Sub

    Private Sub txtDatoP_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDatoP.KeyDown
        ' Down moves from the search box into the grid, so a row can be picked without the mouse.
        If e.KeyCode = Keys.Down Then
            dgvPacientes.Focus()
        End If
    End Sub

    Private Sub txtDatoM_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDatoM.KeyDown
        If e.KeyCode = Keys.Down Then
            dgvMedicos.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Closing without choosing leaves the typed text in txtPaciente and vIdPaciente at 0.
    ''' </summary>
    Private Sub btnCerrarP_Click(sender As Object, e As EventArgs) Handles btnCerrarP.Click
        pnlPacientes.Hide()
        gbVisita.Show()
    End Sub

    ''' <summary>
    ''' As with the patient panel, closing without picking a row leaves vIdMedico at 0, so
    ''' btnGuardar will refuse to save.
    ''' </summary>
    Private Sub btnCerrarM_Click(sender As Object, e As EventArgs) Handles btnCerrarM.Click
        pnlMedicos.Hide()
        gbVisita.Show()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' Both boxes must hold a patient and a doctor chosen in the grids; typed text alone
        ' leaves the id at 0.
        If txtPaciente.Text <> "" And txtMedico.Text <> "" And vIdPaciente <> 0 And vIdMedico <> 0 Then

            ' Each field is described by column name, type and value. The three are handed to
            ' conexion with the table name, and asignarDatos must be called before
            ' ejecutarInsercion.
            Dim pNewFecha As New campoBaseDeDatos
            pNewFecha.nombreCampo = "fechaHora"
            pNewFecha.tipoCampo = tipoCampo.Fecha
            ' The picker's whole Value is stored as fechaHora.
            pNewFecha.valorCampo = dtVisita.Value

            Dim pNewIdPaciente As New campoBaseDeDatos
            pNewIdPaciente.nombreCampo = "IdPaciente"
            pNewIdPaciente.tipoCampo = tipoCampo.Numero
            pNewIdPaciente.valorCampo = vIdPaciente

            Dim pNewIdMedico As New campoBaseDeDatos
            pNewIdMedico.nombreCampo = "IdMedico"
            pNewIdMedico.tipoCampo = tipoCampo.Numero
            pNewIdMedico.valorCampo = vIdMedico

            conexion.asignarDatos("Visitas", {pNewFecha, pNewIdPaciente, pNewIdMedico})
            conexion.ejecutarInsercion()

            ' The outcome is read from conexion after the insert. Nothing is reset afterwards, so
            ' pressing save again with the same choices adds another visit.
            If (conexion.dioError) Then
                MsgBox(conexion.descripcionError)
            Else
                MsgBox("Visita almacenada correctamente", vbInformation + vbOKOnly, " Gestion de Visitas")
            End If
        Else
            MsgBox("Ingrese todos los datos requeridos", vbInformation + vbOKOnly, " Gestion de Visitas")
        End If
    End Sub
End Class
