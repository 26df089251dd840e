''' <summary>
''' On form load, hands this query, a title, dgvPacientes and bsPacientes to cargarDGV.
''' </summary>
Public Class listPacientes
    Private Sub listPacientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        ' Lists only patients not flagged Eliminado, sorted by floor then bed; the inner joins
        ' drop any patient without a matching bed or floor.
        sqlGrid = "SELECT Pacientes.IdPaciente, Pacientes.Codigo, Pacientes.DPI, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaNac, Pacientes.IdCama, Camas.Cama, Camas.IdPlanta, Plantas.Planta, Pacientes.fechaAsig FROM Plantas INNER JOIN (Camas INNER JOIN Pacientes ON Camas.IdCama = Pacientes.IdCama) ON Plantas.IdPlanta = Camas.IdPlanta WHERE (((Pacientes.Eliminado)=False)) ORDER BY Plantas.Planta, Camas.Cama;"
        cargarDGV(sqlGrid, " Mantenimiento de Pacientes", dgvPacientes, bsPacientes)
    End Sub
End Class
