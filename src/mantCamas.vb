' Maintains hospital beds: one grid lists the beds not flagged as deleted, each joined to its
' floor, and a second grid holds the floors that fill the floor dropdown. Load fills the beds
' grid, then the floors grid, then the dropdown, which is built from the floors grid rows and so
' needs that grid filled first. Ingresar and Editar open the entry box, leaving vIdCama at zero
' for a new bed or setting it from the selected row for an edit, and Guardar inserts or updates
' according to that field. Deleting only sets a flag, and every successful save or delete reloads
' the beds grid.
Imports libreriaIEACLA

Public Class mantCamas
    ''' <summary>
    ''' Zero means the entry box is adding a new bed; Editar sets it to the selected bed's id so
    ''' that Guardar updates that row instead.
    ''' </summary>
    Private vIdCama = 0
    Private vIdPlanta = 0

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        limpiarDatos()
        esconder(pnlCamas, gbCama, txtDato)
    End Sub

    ''' <summary>
    ''' Clearing both ids here is what sends the next Guardar down the insert path.
    ''' </summary>
    Public Sub limpiarDatos()
        txtCama.Clear()
        cmbPlantas.SelectedIndex = -1
        vIdCama = 0
        vIdPlanta = 0
    End Sub

    Private Sub IngresarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresarToolStripMenuItem.Click
        limpiarDatos()
        mostrar(pnlCamas, gbCama, txtCama)
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        ' Leaves when the grid has no rows, since the lines below read the first selected row.
        If dgvCamas.RowCount = 0 Then Exit Sub
        Me.pnlCamas.Hide()
        Me.gbCama.Location = New Point(11, 11)
        Me.gbCama.Show()
        ' The bed id stays in vIdCama until limpiarDatos clears it, whether Guardar succeeds or
        ' Cerrar is pressed.
        vIdCama = Me.dgvCamas.SelectedRows(0).Cells("IdCama").Value
        vIdPlanta = Me.dgvCamas.SelectedRows(0).Cells("IdPlanta").Value + 1
        txtCama.Text = Me.dgvCamas.SelectedRows(0).Cells("Cama").Value
        ' The floor list holds the rows of dgvPlantas in order, so the bed's floor is selected by
        ' the position of its row there.
        For Each vFila As DataGridViewRow In Me.dgvPlantas.Rows
            If vFila.Cells("IdPlantaP").Value = Me.dgvCamas.SelectedRows(0).Cells("IdPlanta").Value Then cmbPlantas.SelectedIndex = vFila.Index
        Next
        txtCama.Focus()
    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        If dgvCamas.RowCount = 0 Then Exit Sub
        ' The row changes only when the user answers Yes; any other answer leaves the data
        ' untouched.
        If MsgBox("¿Desea eliminar la cama " & dgvCamas.SelectedRows(0).Cells("Cama").Value & " de la planta " & dgvCamas.SelectedRows(0).Cells("Planta").Value & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Hospital Modelo - Mantenimiento de Camas") = vbYes Then
            Dim vCampoEliminado As New campoBaseDeDatos
            Dim vCondicionCama As New condicionBaseDeDatos

            ' The bed row is kept and only flagged: Eliminado is set to 1 where IdCama matches,
            ' and the query in cargarDGVCamas leaves out rows whose flag is not False.
            With vCampoEliminado
                .nombreCampo = "Eliminado"
                .tipoCampo = tipoCampo.SiNo
                .valorCampo = 1
            End With
            With vCondicionCama
                .nombreCampo = "IdCama"
                .tipoCampo = tipoCampo.Numero
                .valorCampo = Me.dgvCamas.SelectedRows(0).Cells("IdCama").Value
            End With

            conexion.asignarCondiciones(vCondicionCama)
            conexion.asignarDatos("Camas", vCampoEliminado)
            conexion.ejecutarModificacion()

            ' On error the message is shown and the form keeps its state; otherwise the ids are
            ' cleared and the grid is reloaded without the flagged bed.
            If conexion.dioError Then
                MsgBox(conexion.descripcionError)
            Else
                limpiarDatos()
                cargarDGVCamas()
                MsgBox("Dato eliminado correctamente", MsgBoxStyle.Information, "Hospital Modelo - Mantenimiento de Camas")
            End If
        End If
    End Sub

    Private Sub txtDato_TextChanged(sender As Object, e As EventArgs) Handles txtDato.TextChanged
        ' Text that is empty or only spaces removes the filter and shows every loaded bed.
        If String.IsNullOrEmpty(Me.txtDato.Text.Trim) Then
            Me.bsCamas.RemoveFilter()
        Else
            ' A prefix match on Cama, with single quotes doubled so they stay inside the filter
            ' literal; for example, typing 1' gives Cama like '1''*'.
            Me.bsCamas.Filter = "Cama like '" & Me.txtDato.Text.Trim.Replace("'", "''") & "*'"
        End If
        Me.dgvCamas.DataSource = bsCamas
    End Sub

    Private Sub mantCamas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Floors must be loaded before cargarCmbPlantas, because the dropdown items are read from
        ' the dgvPlantas rows.
        cargarDGVCamas()
        cargarDGVPlantas()
        cargarCmbPlantas()
    End Sub

    Public Sub cargarDGVCamas()
        ' The inner join means a bed whose IdPlanta has no Plantas row is not listed.
        Dim vConsultaSQL As String = "SELECT Camas.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta FROM Plantas INNER JOIN Camas ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Camas.Eliminado)=False));"
        Dim vMensajeError As String = " Mantenimiento de Camas"
        cargarDGV(vConsultaSQL, vMensajeError, dgvCamas, bsCamas)
    End Sub

    Public Sub cargarDGVPlantas()
        Dim vConsultaSQL As String = "SELECT Plantas.IdPlanta, Plantas.Planta, Plantas.NoCamas FROM Plantas WHERE (((Plantas.Eliminado)=False));"
        Dim vMensajeError As String = " Mantenimiento de Camas"
        cargarDGV(vConsultaSQL, vMensajeError, dgvPlantas, bsPlantas)
    End Sub


    Public Sub cargarCmbPlantas()
        Dim vCelda As DataGridViewRow
        ' Items are appended without clearing, so running this again would list every floor twice.
        ' Item order follows the grid rows, and saving and Editar rely on that order.
        For Each vCelda In Me.dgvPlantas.Rows
            Dim vTexto As String = vCelda.Cells("PlantaP").Value
            cmbPlantas.Items.Add(vTexto)
        Next
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' Both the bed text and a chosen floor are required; otherwise only the message at the end
        ' is shown.
        If txtCama.Text.Trim <> "" And cmbPlantas.SelectedIndex <> -1 Then
            If vIdCama = 0 Then
                ' The floor id is taken from the dgvPlantas row at the selected position, since the
                ' list holds those rows in order.
                vIdPlanta = Me.dgvPlantas.Rows(cmbPlantas.SelectedIndex).Cells("IdPlantaP").Value
                Dim vCampoCama As New campoBaseDeDatos
                Dim vCampoIdPlanta As New campoBaseDeDatos

                With vCampoCama
                    .nombreCampo = "Cama"
                    .tipoCampo = tipoCampo.Numero
                    ' Val reads only the leading number, so 12B is saved as 12 and B12 as 0.
                    .valorCampo = Val(txtCama.Text.Trim)
                End With

                With vCampoIdPlanta
                    .nombreCampo = "IdPlanta"
                    .tipoCampo = tipoCampo.Numero
                    .valorCampo = vIdPlanta
                End With

                conexion.asignarDatos("Camas", vCampoCama, vCampoIdPlanta)
                conexion.ejecutarInsercion()

                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    limpiarDatos()
                    cargarDGVCamas()
                    esconder(pnlCamas, gbCama, txtDato)
                    MsgBox("Datos almacenados correctamente", MsgBoxStyle.Information, "Hospital Modelo - Mantenimiento de Camas")
                End If

            Else
                ' Same position-based floor lookup as the insert path, so the saved floor always
                ' follows the current dropdown choice.
                vIdPlanta = Me.dgvPlantas.Rows(cmbPlantas.SelectedIndex).Cells("IdPlantaP").Value
                Dim vCampoCama As New campoBaseDeDatos
                Dim vCampoIdPlanta As New campoBaseDeDatos
                With vCampoCama
                    .nombreCampo = "Cama"
                    .tipoCampo = tipoCampo.Numero
                    .valorCampo = Val(txtCama.Text.Trim)
                End With

                With vCampoIdPlanta
                    .nombreCampo = "IdPlanta"
                    .tipoCampo = tipoCampo.Numero
                    .valorCampo = vIdPlanta
                End With

                ' The update sends the same two fields as an insert, limited by the condition
                ' below to the row whose IdCama equals vIdCama.
                conexion.asignarDatos("Camas", vCampoCama, vCampoIdPlanta)

                Dim vCondicionCama As New condicionBaseDeDatos
                With vCondicionCama
                    .nombreCampo = "IdCama"
                    .tipoCampo = tipoCampo.Numero
                    .valorCampo = vIdCama
                End With

                conexion.asignarCondiciones(vCondicionCama)
                conexion.ejecutarModificacion()

                ' As with insert, a failed update keeps vIdCama, so pressing Guardar again retries
                ' the same bed.
                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    limpiarDatos()
                    cargarDGVCamas()
                    esconder(pnlCamas, gbCama, txtDato)
                    MsgBox("Datos modificados correctamente", MsgBoxStyle.Information, "Hospital Modelo - Mantenimiento de Camas")
                End If
            End If

        Else
            MsgBox("Ingrese todos los datos requeridos", MsgBoxStyle.Information, "Hospital Modelo - Mantenimiento de Camas")
        End If
    End Sub

End Class
