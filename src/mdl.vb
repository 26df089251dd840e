Module mdl
    Public conexion As New libreriaIEACLA.clsAccesoADatos("dbValleDeDalranex")

    Public Sub mostrar(ByRef pnl As Panel, ByRef gb As GroupBox, ByRef txt As TextBox)
        pnl.Hide()
        gb.Location = New Point(12, 12)
        gb.Show()
        txt.Focus()
    End Sub

    Public Sub esconder(ByRef pnl As Panel, ByRef gb As GroupBox, ByRef txt As TextBox)
        gb.Hide()
        gb.Location = New Point(587, 12)
        pnl.Show()
        txt.Focus()
    End Sub

    Public Sub cargarDGV(instruccion As String, msg As String, ByRef dgv As DataGridView, ByRef bs As BindingSource)
        Dim dt As New DataTable

        conexion.ejecutarSELECT(instruccion)

        If conexion.dioError Then
            MsgBox(conexion.descripcionError, MsgBoxStyle.Critical, "Valle de Dalranex - " & msg)
        Else
            dt = conexion.devolverTabla

            ' When no table comes back, the grid and binding source keep their previous data.
            If dt IsNot Nothing Then
                ' Grid and binding source each get the same table directly, so the grid is not
                ' bound through bs.
                dgv.DataSource = dt
                bs.DataSource = dt
            End If
        End If
    End Sub
End Module
