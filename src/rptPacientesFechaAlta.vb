''' <summary>
''' On load, reports patients that have a fechaAlta and are not marked Eliminado, earliest fechaAlta
''' first, showing their code, names and fechaAsig, through cargarDGV.
''' </summary>
Public Class rptPacientesFechaAlta
    Private Sub rptPacientesFechaAlta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Pacientes.fechaAlta, Pacientes.Codigo, Pacientes.Nombre, Pacientes.Apellidos, Pacientes.fechaAsig FROM Pacientes WHERE (((Pacientes.fechaAlta) Is Not Null) AND ((Pacientes.Eliminado)=False)) ORDER BY Pacientes.fechaAlta;"
        cargarDGV(sqlGrid, "Reporte de Pacientes por Fecha de Alta", dgvPacientes, bsPacientes)
    End Sub
End Class
