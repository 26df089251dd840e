Imports libreriaIEACLA

''' <summary>
''' Controls come from the designer partial; only this part declares Public.
''' </summary>
Public Class gestDiagnosticos
    ''' <summary>
    ''' Both ids start at 0, take the row on which Enter is pressed in a grid, and go back to 0
    ''' whenever the text of their box changes.
    ''' </summary>
    Dim vIdPaciente = 0
    ''' <summary>
    ''' A zero in either id is what btnGuardar_Click reads as no selection, so text typed into the
    ''' patient or doctor box without then pressing Enter on a grid row cannot be saved.
    ''' </summary>
    Dim vIdMedico = 0

    ''' <summary>
    ''' Both grids are filled at load and sorted by the field of whichever search option starts
    ''' checked, before anything has been typed.
    ''' </summary>
    Private Sub gestDiagnosticos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargarDGVPacientes()
        cargarDGVMedicos()
    End Sub

    ''' <summary>
    ''' The field of the chosen search option: the list is ordered by it and Dato filters on it.
    ''' </summary>
    Function campoPacientes() As String
        If radioApellido.Checked Then Return "Apellidos"
        If radioCodigo.Checked Then Return "Codigo"
        If radioDPI.Checked Then Return "DPI"
        Return "Nombre"
    End Function

    ''' <summary>
    ''' Doctors have no DPI option, so any state other than Apellidos or Codigo sorts and filters by
    ''' Nombre.
    ''' </summary>
    Function campoMedicos() As String
        If radioApellidoM.Checked Then Return "Apellidos"
        If radioCodigoM.Checked Then Return "Codigo"
        Return "Nombre"
    End Function

    Sub cargarDGVPacientes()
        ' The inner joins mean a patient whose bed or floor row is missing never appears, and
        ' deleted patients are left out too. Only the fixed names returned by campoPacientes are
        ' joined into the ORDER BY text.
        cargarDGV("SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes." & campoPacientes() & ";", " Gestion de Diagnosticos", dgvPacientes, bsPacientes)
    End Sub

    Sub cargarDGVMedicos()
        ' Only doctors not marked Eliminado are listed, sorted by the field campoMedicos returns.
        cargarDGV("SELECT Medicos.IdMedico, Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos." & campoMedicos() & ";", " Gestion de Diagnosticos", dgvMedicos, bsMedicos)
    End Sub

    Private Sub txtDatoP_TextChanged(sender As Object, e As EventArgs) Handles txtDatoP.TextChanged
        If String.IsNullOrEmpty(txtDatoP.Text.Trim) Then
            bsPacientes.RemoveFilter()
        Else
            ' The trailing * makes this a prefix match, and single quotes are doubled so that an
            ' apostrophe cannot end the literal. For example, Ma with the Nombre option gives
            ' Nombre like 'Ma*'.
            bsPacientes.Filter = campoPacientes() & " like '" & txtDatoP.Text.Trim.Replace("'", "''") & "*'"
        End If
        dgvPacientes.DataSource = bsPacientes
    End Sub

    Private Sub txtDatoM_TextChanged(sender As Object, e As EventArgs) Handles txtDatoM.TextChanged
        If String.IsNullOrEmpty(txtDatoM.Text.Trim) Then
            bsMedicos.RemoveFilter()
        Else
            ' Same prefix filter as for patients, on the doctor field chosen by campoMedicos.
            bsMedicos.Filter = campoMedicos() & " like '" & txtDatoM.Text.Trim.Replace("'", "''") & "*'"
        End If
        dgvMedicos.DataSource = bsMedicos
    End Sub

    ''' <summary>
    ''' In a group, the radio being unchecked and the one being checked both raise CheckedChanged,
    ''' so this runs twice per change. Clearing first removes a filter still naming the old field
    ''' before the grid is reloaded in the new order.
    ''' </summary>
    Private Sub radioNombre_CheckedChanged(sender As Object, e As EventArgs) Handles radioNombre.CheckedChanged, radioCodigo.CheckedChanged, radioDPI.CheckedChanged, radioApellido.CheckedChanged
        txtDatoP.Clear()
        cargarDGVPacientes()
        txtDatoP.Focus()
    End Sub

    ''' <summary>
    ''' Same clear-then-reload order as the patient options, so a filter on the old doctor field is
    ''' dropped before the reload.
    ''' </summary>
    Private Sub radioNombreM_CheckedChanged(sender As Object, e As EventArgs) Handles radioNombreM.CheckedChanged, radioApellidoM.CheckedChanged, radioCodigoM.CheckedChanged
        txtDatoM.Clear()
        cargarDGVMedicos()
        txtDatoM.Focus()
    End Sub

    ''' <summary>
    ''' Editing the patient name opens the search panel over the visit group and forgets the chosen
    ''' id, so a fresh grid pick is needed before saving.
    ''' </summary>
    Private Sub txtPaciente_TextChanged(sender As Object, e As EventArgs) Handles txtPaciente.TextChanged
        gbVisita.Hide()
        pnlPacientes.Location = New Point(12, 12)
        pnlPacientes.Show()
        txtDatoP.Focus()
        vIdPaciente = 0
    End Sub

    ''' <summary>
    ''' Same as for patients: editing the doctor name reopens the doctor search and drops the chosen
    ''' doctor id.
    ''' </summary>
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
            ' Setting the text clears vIdPaciente and reopens pnlPacientes, so the id and the Hide
            ' and Show below come after it.
            txtPaciente.Text = dgvPacientes.SelectedRows(0).Cells.Item("NombreP").Value + " " + dgvPacientes.SelectedRows(0).Cells.Item("ApellidosP").Value
            vIdPaciente = dgvPacientes.SelectedRows(0).Cells.Item("IdPaciente").Value
            pnlPacientes.Hide()
            gbVisita.Show()
            ' After a patient is picked, focus moves on to the doctor box, the next field to fill.
            txtMedico.Focus()
        ElseIf dgvPacientes.SelectedRows(0).Index = 0 Then
            If e.KeyCode = Keys.Up Then
                txtDatoP.Focus()
            End If
        End If
    End Sub

    Private Sub dgvMedicos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvMedicos.KeyDown
        If dgvMedicos.SelectedRows.Count = 0 Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            ' As in the patient grid, this text assignment resets vIdMedico and reopens
            ' pnlMedicos, so the id and the panel changes must follow it.
            txtMedico.Text = dgvMedicos.SelectedRows(0).Cells.Item("NombreM").Value + " " + dgvMedicos.SelectedRows(0).Cells.Item("ApellidosM").Value
            vIdMedico = dgvMedicos.SelectedRows(0).Cells.Item("IdMedico").Value
            pnlMedicos.Hide()
            gbVisita.Show()
            txtDiagnostico.Focus()
        ElseIf dgvMedicos.SelectedRows(0).Index = 0 Then
            If e.KeyCode = Keys.Up Then
                txtDatoM.Focus()
            End If
        End If
    End Sub

    Private Sub txtDatoP_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDatoP.KeyDown
        ' Down is the only key that leaves the search box for the grid.
        If e.KeyCode = Keys.Down Then
            dgvPacientes.Focus()
        End If
    End Sub

    Private Sub txtDatoM_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDatoM.KeyDown
        If e.KeyCode = Keys.Down Then
            dgvMedicos.Focus()
        End If
    End Sub

    Private Sub btnCerrarP_Click(sender As Object, e As EventArgs) Handles btnCerrarP.Click
        ' Closing keeps the current id, which is still 0 if the name was edited after the last
        ' pick.
        pnlPacientes.Hide()
        gbVisita.Show()
    End Sub

    Private Sub btnCerrarM_Click(sender As Object, e As EventArgs) Handles btnCerrarM.Click
        pnlMedicos.Hide()
        gbVisita.Show()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' Both ids must be non-zero as well as the boxes filled, so a typed name alone is
        ' rejected.
        If txtPaciente.Text <> "" And txtMedico.Text <> "" And txtDiagnostico.Text <> "" And vIdPaciente <> 0 And vIdMedico <> 0 Then
            Dim pNewFecha As New campoBaseDeDatos With {.nombreCampo = "fechaHora", .tipoCampo = tipoCampo.Fecha, .valorCampo = dtVisita.Value}
            Dim pNewIdPaciente As New campoBaseDeDatos With {.nombreCampo = "IdPaciente", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdPaciente}
            Dim pNewIdMedico As New campoBaseDeDatos With {.nombreCampo = "IdMedico", .tipoCampo = tipoCampo.Numero, .valorCampo = vIdMedico}
            Dim pNewDiagnostico As New campoBaseDeDatos With {.nombreCampo = "Diagnostico", .tipoCampo = tipoCampo.Texto, .valorCampo = txtDiagnostico.Text.Trim}

            ' The table name and the four field values are handed over first, and only then is the
            ' insert run.
            conexion.asignarDatos("Diagnosticos", {pNewFecha, pNewIdPaciente, pNewIdMedico, pNewDiagnostico})
            conexion.ejecutarInsercion()

            ' The outcome is read from the connection's error flag after the insert, not from an
            ' exception.
            If (conexion.dioError) Then
                MsgBox(conexion.descripcionError)
            Else
                MsgBox("Diagnostico almacenado correctamente", vbInformation + vbOKOnly, " Gestion de Diagnosticos")
            End If
        Else
            ' Any empty box or missing grid pick gives this same message, without saying which
            ' field is at fault.
            MsgBox("Ingrese todos los datos requeridos", vbInformation + vbOKOnly, " Gestion de Diagnosticos")
        End If
    End Sub
End Class
