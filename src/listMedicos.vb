''' <summary>
''' On load, lists the code and names of doctors not marked Eliminado, by surname only, through
''' cargarDGV.
''' </summary>
Public Class listMedicos
    Private Sub listMedicos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlGrid As String
        sqlGrid = "SELECT Medicos.Codigo, Medicos.Nombre, Medicos.Apellidos FROM Medicos WHERE (((Medicos.Eliminado)=False)) ORDER BY Medicos.Apellidos;"
        cargarDGV(sqlGrid, "Listado de Medicos", dgvMedicos, bsMedicos)
    End Sub
End Class
