''' <summary>
''' On load, reports each bed not marked Eliminado with its Planta and Ocupada flag, sorted by
''' Planta then Cama, through cargarDGV.
''' </summary>
Public Class rptCamas
    Private Sub rptCamas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Plantas.Planta, Camas.Cama, Camas.Ocupada FROM Plantas INNER JOIN Camas ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Camas.Eliminado)=False)) ORDER BY Plantas.Planta, Camas.Cama;"
        cargarDGV(sqlGrid, "Reporte de Camas", dgvCamas, bsCamas)
    End Sub
End Class
