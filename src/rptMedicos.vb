''' <summary>
''' On load, reports doctors not marked Eliminado through cargarDGV, by surname and then by first
''' name for ties.
''' </summary>
Public Class rptMedicos
    Private Sub rptMedicos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos.Apellidos, Medicos.Nombre;"
        cargarDGV(sqlGrid, "Reporte de Medicos", dgvMedicos, bsMedicos)
    End Sub
End Class
