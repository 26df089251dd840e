''' <summary>
''' On form load, hands cargarDGV a query for floors not flagged Eliminado, with their bed counts,
''' to show in dgvPlantas through bsPlantas.
''' </summary>
Public Class listPlantas
    Private Sub listPlantas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Plantas.IdPlanta, Plantas.Planta, Plantas.NoCamas FROM Plantas WHERE (((Plantas.Eliminado)=False));"
        cargarDGV(sqlGrid, "Mantenimiento de Plantas", dgvPlantas, bsPlantas)
    End Sub
End Class
