''' <summary>
''' On load, reports each visit's fechaHora with patient and doctor names, oldest first, leaving out
''' visits whose patient or doctor is marked Eliminado; repeated visits each get their own row.
''' </summary>
Public Class rptVisitas
    Private Sub rptVisitas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Visitas.fechaHora, Pacientes.Nombre AS NombrePaciente, Pacientes.Apellidos AS ApellidosPaciente, Medicos.Nombre AS NombreMedico, Medicos.Apellidos AS ApellidosMedico FROM Medicos INNER JOIN (Pacientes INNER JOIN Visitas ON Pacientes.IdPaciente = Visitas.IdPaciente) ON Medicos.IdMedico = Visitas.IdMedico WHERE (((Pacientes.Eliminado)=False) AND ((Medicos.Eliminado)=False)) ORDER BY Visitas.fechaHora;"
        cargarDGV(sqlGrid, "Reporte de Visitas", dgvVisitas, bsVisitas)
    End Sub
End Class
