''' <summary>
''' On load, reports patients not marked Eliminado with the Planta and Cama they hold, sorted by
''' Planta then Cama; the inner joins leave out patients whose IdCama matches no bed.
''' </summary>
Public Class rptPacientesPlantas
    Private Sub rptPacientesPlantas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Plantas.Planta, Camas.Cama, Pacientes.Codigo, Pacientes.Nombre, Pacientes.Apellidos FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Plantas.Planta, Camas.Cama;"
        cargarDGV(sqlGrid, "Reporte de Pacientes por Planta", dgvPacientes, bsPacientes)
    End Sub
End Class
