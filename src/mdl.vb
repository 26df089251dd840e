' Shared data-access helpers for forms: one connection object serves a grid loader and a
' bed-status update, alongside two routines that swap a panel with a group box. Callers check the
' connection's error state after a call, since none of these routines returns a result.
Imports libreriaIEACLA

Module mdl
    ''' <summary>
    ''' A single connection is reused by every routine here, so its error flag reflects only the
    ''' latest call.
    ''' </summary>
    Public conexion As New libreriaIEACLA.clsAccesoADatos("dbValleDeDalranex")

    Public Sub mostrar(ByRef pnl As Panel, ByRef gb As GroupBox, ByRef txt As TextBox)
        pnl.Hide()
        gb.Location = New Point(12, 12)
        gb.Show()
        txt.Focus()
    End Sub

    Public Sub esconder(ByRef pnl As Panel, ByRef gb As GroupBox, ByRef txt As TextBox)
        gb.Hide()
        ' Moves the group box back to x 587, undoing mostrar's placement at 12,12.
        gb.Location = New Point(587, 12)
        pnl.Show()
        txt.Focus()
    End Sub

    Public Sub cargarDGV(instruccion As String, msg As String, ByRef dgv As DataGridView, ByRef bs As BindingSource)
        Dim dt As DataTable

        conexion.ejecutarSELECT(instruccion)

        If conexion.dioError Then
            MsgBox(conexion.descripcionError, MsgBoxStyle.Critical, "Valle de Dalranex - " & msg)
        Else
            dt = conexion.devolverTabla

            ' If no table comes back, the grid and binding source stay bound to their previous
            ' data.
            If dt IsNot Nothing Then
                dgv.DataSource = dt
                bs.DataSource = dt
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the bed vId as occupied (1) or free (0); the caller reads conexion.dioError.
    ''' </summary>
    Sub marcarCama(vId, vOcupada)
        Dim campo(0) As campoBaseDeDatos
        campo(0) = New campoBaseDeDatos
        campo(0).nombreCampo = "Ocupada"
        campo(0).tipoCampo = tipoCampo.SiNo
        campo(0).valorCampo = vOcupada

        Dim condicion(0) As condicionBaseDeDatos
        condicion(0) = New condicionBaseDeDatos
        condicion(0).nombreCampo = "IdCama"
        condicion(0).tipoCampo = tipoCampo.Numero
        condicion(0).valorCampo = vId

        ' The IdCama condition is assigned before the data and the update runs last, so the change
        ' is limited by vId.
        conexion.asignarCondiciones(condicion)
        conexion.asignarDatos("Camas", campo)
        conexion.ejecutarModificacion()
    End Sub
End Module
