''' <summary>
''' On load, reports diagnoses with patient and doctor names, skipping Eliminado patients or
''' doctors, ordered by patient surname, then first name, then fechaHora, so each patient's
''' diagnoses sit together, oldest first, and patients sharing a surname stay apart.
''' </summary>
Public Class rptDiagnosticosPaciente
    Private Sub rptDiagnosticosPaciente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Diagnosticos.fechaHora, Pacientes.Nombre AS NombrePaciente, Pacientes.Apellidos AS ApellidosPaciente, Medicos.Nombre AS NombreMedico, Medicos.Apellidos AS ApellidosMedico, Diagnosticos.Diagnostico FROM Medicos INNER JOIN (Pacientes INNER JOIN Diagnosticos ON Pacientes.IdPaciente = Diagnosticos.IdPaciente) ON Medicos.IdMedico = Diagnosticos.IdMedico WHERE (((Pacientes.Eliminado)=False) AND ((Medicos.Eliminado)=False)) ORDER BY Pacientes.Apellidos, Pacientes.Nombre, Diagnosticos.fechaHora;"
        cargarDGV(sqlGrid, "Reporte de Diagnosticos por Paciente", dgvDiagnosticos, bsDiagnosticos)
    End Sub
End Class
