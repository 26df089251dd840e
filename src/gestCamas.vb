Imports libreriaIEACLA

Public Class gestCamas
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

    End Sub

    Dim vIdPaciente = 0
    Dim vIdCama = 0
    Private Sub mantAfiliados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    End Sub

    Private Sub dgvCamas_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCamas.CellContentDoubleClick

    End Sub

    Private Sub AsignarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AsignarToolStripMenuItem.Click
        ' Leaves before SelectedRows is indexed, which would fail on an empty grid.
        If dgvPacientes.RowCount = 0 Then
            Exit Sub
        End If

        ' Style 36 is vbYesNo (4) plus vbQuestion (32), and the result 6 is vbYes, so only Yes
        ' proceeds. SelectedRows.Item(0) needs a selected row; the check above covers only an
        ' empty grid.
        If MsgBox("¿Desea asignar una cama al paciente " & dgvPacientes.SelectedRows.Item(0).Cells("Nombre").Value & " " & dgvPacientes.SelectedRows.Item(0).Cells("Apellidos").Value & "?", 36, "Valle de Dalranex - Gestion de camas") = 6 Then
            Dim campo(0) As campoBaseDeDatos
            campo(0) = New campoBaseDeDatos
            campo(0).nombreCampo = "Ocupada"
            campo(0).tipoCampo = tipoCampo.SiNo
            campo(0).valorCampo = 1

            Dim condicion(0) As condicionBaseDeDatos
            condicion(0) = New condicionBaseDeDatos
            condicion(0).nombreCampo = "IdCama"
            condicion(0).tipoCampo = tipoCampo.Numero
            condicion(0).valorCampo = vIdCama

            conexion.asignarCondiciones(condicion)
            conexion.asignarDatos("Camas", campo)
            conexion.ejecutarModificacion()

            If conexion.dioError = True Then
                MsgBox(conexion.descripcionError)
            Else
                cargarDGVPacientes()
                MsgBox("Dato eliminado correctamente", vbInformation + vbOKOnly, "Valle de Dalranex - Mantenimiento de Pacientes")
            End If
        End If
    End Sub

    Private Sub dgvCamas_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvCamas.KeyDown

    End Sub
End Class
