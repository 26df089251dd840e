''' <summary>
''' On load, reports patients not marked Eliminado with their Planta and Cama, earliest fechaAsig
''' first; the inner joins drop any patient whose IdCama matches no bed, such as 0.
''' </summary>
Public Class rptPacientesFechaIngreso
    Private Sub rptPacientesFechaIngreso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Pacientes.fechaAsig, Pacientes.Codigo, Pacientes.Nombre, Pacientes.Apellidos, Plantas.Planta, Camas.Cama FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Pacientes.fechaAsig;"
        cargarDGV(sqlGrid, "Reporte de Pacientes por Fecha de Ingreso", dgvPacientes, bsPacientes)
    End Sub
End Class
