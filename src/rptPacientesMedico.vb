''' <summary>
''' On load, reports which patients each doctor has visited, skipping Eliminado patients or doctors;
''' grouping by both ids shows a patient once per doctor however many Visitas rows they share,
''' ordered by doctor names then patient names.
''' </summary>
Public Class rptPacientesMedico
    Private Sub rptPacientesMedico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Medicos.Apellidos AS ApellidosMedico, Medicos.Nombre AS NombreMedico, Pacientes.Codigo, Pacientes.Nombre AS NombrePaciente, Pacientes.Apellidos AS ApellidosPaciente FROM Medicos INNER JOIN (Pacientes INNER JOIN Visitas ON Pacientes.IdPaciente = Visitas.IdPaciente) ON Medicos.IdMedico = Visitas.IdMedico WHERE (((Pacientes.Eliminado)=False) AND ((Medicos.Eliminado)=False)) GROUP BY Medicos.IdMedico, Pacientes.IdPaciente ORDER BY Medicos.Apellidos, Medicos.Nombre, Pacientes.Apellidos, Pacientes.Nombre;"
        cargarDGV(sqlGrid, "Reporte de Pacientes por Medico", dgvPacientes, bsPacientes)
    End Sub
End Class
