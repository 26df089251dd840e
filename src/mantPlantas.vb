' Maintains the Plantas table from one form: a grid lists rows not marked Eliminado, a search box
' filters it by name prefix, and the edit group box is shown or hidden through mdl helpers. The
' field vIdPlanta holds the mode: 0 means saving inserts a new row, and any other value means
' saving updates that row. limpiarDatos resets it and Editar loads it from the selected grid row.
' Every write goes through the shared conexion by assigning data and conditions, executing, then
' checking dioError before clearing and reloading the grid.
Imports libreriaIEACLA

Public Class mantPlantas
    ''' <summary>
    ''' Declared without a type. The comparison to 0 in btnGuardar_Click picks insert or update.
    ''' </summary>
    Dim vIdPlanta = 0
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Clearing before hiding means a cancelled edit leaves vIdPlanta at 0, so the next save
        ' cannot silently update the row that was being edited.
        limpiarDatos()
        mdl.esconder(pnlPlantas, gbPlanta, txtDato)
    End Sub
    ''Procedimiento que limpia los textbox del formulario
    Sub limpiarDatos()
        txtPlanta.Clear()
        txtNoCamas.Clear()
        vIdPlanta = 0
    End Sub

    Private Sub IngresarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresarToolStripMenuItem.Click
        limpiarDatos()
        mdl.mostrar(pnlPlantas, gbPlanta, txtPlanta)
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditarToolStripMenuItem.Click
        ' Stops SelectedRows(0) from being read when the grid has no rows.
        If dgvPlantas.RowCount = 0 Then Exit Sub
        pnlPlantas.Hide()
        gbPlanta.Location = New Point(11, 11)
        gbPlanta.Show()
        ' Setting the row's key here is what turns the next save into an update of this row.
        vIdPlanta = dgvPlantas.SelectedRows(0).Cells("IdPlanta").Value
        txtPlanta.Text = dgvPlantas.SelectedRows(0).Cells("Planta").Value
        txtNoCamas.Text = dgvPlantas.SelectedRows(0).Cells("NoCamas").Value
        txtPlanta.Focus()

    End Sub

    Private Sub EliminarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarToolStripMenuItem.Click
        If dgvPlantas.RowCount = 0 Then Exit Sub

        Dim vRes As MsgBoxResult = MsgBox("¿Desea eliminar el registro " & dgvPlantas.SelectedRows(0).Cells("Planta").Value & "?", vbQuestion + vbYesNo, " Mantenimiento de Plantas")
        If vRes = vbYes Then
            ' eliminar 
            Dim cbd As New campoBaseDeDatos
            cbd.nombreCampo = "Eliminado"
            cbd.tipoCampo = tipoCampo.SiNo
            ' Deletion only flags the row as Eliminado and keeps it in the table;
            ' cargarDGVPlanta's query then hides it.
            cbd.valorCampo = 1

            Dim cond As New condicionBaseDeDatos
            cond.nombreCampo = "IdPlanta"
            cond.tipoCampo = tipoCampo.Numero
            cond.valorCampo = dgvPlantas.SelectedRows(0).Cells("IdPlanta").Value

            ' Limits the update to the selected plant's IdPlanta, so only that one row is flagged.
            conexion.asignarCondiciones({cond})

            conexion.asignarDatos("Plantas", {cbd})

            conexion.ejecutarModificacion()

            If conexion.dioError Then
                MsgBox(conexion.descripcionError)
            Else
                ' Also resets vIdPlanta, in case the deleted row was open for editing.
                limpiarDatos()
                cargarDGVPlanta()
                MsgBox("Dato eliminado correctamente", MsgBoxStyle.Information, " Mantenimiento de Plantas")
            End If

        End If
    End Sub

    Private Sub txtDato_TextChanged(sender As Object, e As EventArgs) Handles txtDato.TextChanged
        If String.IsNullOrEmpty(txtDato.Text.Trim) Then
            bsPlantas.RemoveFilter()
        Else
            ' Single quotes are doubled so a name containing one does not break the filter
            ' expression. The trailing * makes a prefix match, so typing "Ma" keeps "Maternidad".
            bsPlantas.Filter = "Planta like '" & txtDato.Text.Trim.Replace("'", "''") & "*'"
        End If
        ' Rebinds the grid to the binding source after its filter changes.
        dgvPlantas.DataSource = bsPlantas

    End Sub

    Private Sub mantPlantas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargarDGVPlanta()
    End Sub

    Sub cargarDGVPlanta()
        ' Filtering on Eliminado=False is what makes soft-deleted plants disappear after each
        ' reload.
        Dim vSql As String = "SELECT Plantas.IdPlanta, Plantas.Planta, Plantas.NoCamas FROM Plantas WHERE (((Plantas.Eliminado)=False));"
        mdl.cargarDGV(vSql, "Mantenimiento de Plantas", dgvPlantas, bsPlantas)

    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtPlanta.Text <> "" And txtNoCamas.Text <> "" Then
            ' validaciones
            ' guardar
            If vIdPlanta = 0 Then
                ' insertar
                Dim vCbdPlanta As New campoBaseDeDatos
                vCbdPlanta.nombreCampo = "Planta"
                vCbdPlanta.tipoCampo = tipoCampo.Texto
                vCbdPlanta.valorCampo = txtPlanta.Text.Trim

                Dim vCbdNoCamas As New campoBaseDeDatos
                vCbdNoCamas.nombreCampo = "NoCamas"
                vCbdNoCamas.tipoCampo = tipoCampo.Numero
                ' Val reads only the leading number, so "12abc" stores 12 and "abc" stores 0
                ' instead of raising an error.
                vCbdNoCamas.valorCampo = Val(txtNoCamas.Text.Trim)

                ' insercion
                conexion.asignarDatos("Plantas", {vCbdPlanta, vCbdNoCamas})

                conexion.ejecutarInsercion()

                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    limpiarDatos()
                    cargarDGVPlanta()
                    mdl.esconder(pnlPlantas, gbPlanta, txtDato)
                    MsgBox("Datos almacenados correctamente", MsgBoxStyle.Information, " Mantenimiento de Plantas")
                End If
            Else
                'modificar 
                Dim vCbdPlanta As New campoBaseDeDatos
                vCbdPlanta.nombreCampo = "Planta"
                vCbdPlanta.tipoCampo = tipoCampo.Texto
                vCbdPlanta.valorCampo = txtPlanta.Text.Trim

                Dim vCbdNoCamas As New campoBaseDeDatos
                vCbdNoCamas.nombreCampo = "NoCamas"
                vCbdNoCamas.tipoCampo = tipoCampo.Numero
                vCbdNoCamas.valorCampo = Val(txtNoCamas.Text.Trim)

                conexion.asignarDatos("Plantas", {vCbdPlanta, vCbdNoCamas})

                Dim vCondId As New condicionBaseDeDatos
                vCondId.nombreCampo = "IdPlanta"
                vCondId.tipoCampo = tipoCampo.Numero
                vCondId.valorCampo = vIdPlanta

                ' The condition uses the key captured in Editar, so the update touches only that
                ' plant.
                conexion.asignarCondiciones({vCondId})

                conexion.ejecutarModificacion()

                If conexion.dioError Then
                    MsgBox(conexion.descripcionError)
                Else
                    ' Resets vIdPlanta to 0 so the form returns to insert mode.
                    limpiarDatos()
                    cargarDGVPlanta()
                    mdl.esconder(pnlPlantas, gbPlanta, txtDato)
                    MsgBox("Datos modificados correctamente", MsgBoxStyle.Information, " Mantenimiento de Plantas")
                End If
            End If
        Else
            ' falto datos
            MsgBox("Ingrese todos los datos requeridos", MsgBoxStyle.Information, " Mantenimiento de Plantas")
        End If

    End Sub

End Class
