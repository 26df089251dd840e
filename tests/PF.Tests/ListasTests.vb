''' <summary>
''' Seeds rows covering deleted plantas, beds, patients and doctors, discharged patients, repeated
''' visits and shared surnames, then opens each list or report from the main menu and compares one
''' grid column, joined with commas, with the expected order. item finds a menu entry at any depth,
''' and probar gives every case a fresh database.
''' </summary>
Public Class ListasTests
    ''' <summary>
    ''' Este is Eliminado but has no beds; bed 4 is Eliminado; P3 and doctor M3 are Eliminado; P4
    ''' and P5 are discharged with IdCama 0; doctors Luis and Ana share the surname Vera.
    ''' </summary>
    Private Const Datos As String =
        "INSERT INTO Plantas (Planta, NoCamas, Eliminado) VALUES ('Norte', 5, 0), ('Sur', 5, 0), ('Este', 5, 1);" &
        "INSERT INTO Camas (Cama, IdPlanta, Ocupada, Eliminado) VALUES ('2', 1, 1, 0), ('1', 2, 1, 0), ('1', 1, 1, 0), ('3', 1, 1, 0), ('4', 1, 0, 1), ('5', 2, 0, 0);" &
        "INSERT INTO Pacientes (Codigo, Nombre, Apellidos, IdCama, fechaAsig, fechaAlta, Eliminado) VALUES " &
        "('P1', 'Ana', 'Lopez', 1, '2026-02-01 00:00:00', NULL, 0), ('P2', 'Beto', 'Ruiz', 2, '2026-01-01 00:00:00', NULL, 0), ('P3', 'Ciro', 'Diaz', 4, '2025-12-01 00:00:00', '2026-01-05 00:00:00', 1)," &
        "('P4', 'Dora', 'Gil', 0, '2025-11-01 00:00:00', '2026-01-15 00:00:00', 0), ('P5', 'Eva', 'Sanz', 0, '2025-11-02 00:00:00', '2026-01-10 00:00:00', 0), ('P6', 'Fabio', 'Mena', 3, '2026-03-01 00:00:00', NULL, 0);" &
        "INSERT INTO Medicos (Codigo, Nombre, Apellidos, Eliminado) VALUES ('M1', 'Luis', 'Vera', 0), ('M2', 'Marta', 'Alba', 0), ('M3', 'Nora', 'Paz', 1), ('M4', 'Ana', 'Vera', 0);" &
        "INSERT INTO Visitas (fechaHora, IdPaciente, IdMedico) VALUES ('2026-03-02 10:00:00', 1, 1), ('2026-03-01 10:00:00', 2, 1), ('2026-03-03 10:00:00', 1, 1), ('2026-03-04 10:00:00', 1, 2), ('2026-03-05 10:00:00', 3, 1), ('2026-03-06 10:00:00', 2, 3);" &
        "INSERT INTO Diagnosticos (fechaHora, IdPaciente, IdMedico, Diagnostico) VALUES ('2026-04-02 10:00:00', 2, 1, 'Asma'), ('2026-04-01 10:00:00', 1, 2, 'Gripe'), ('2026-04-03 10:00:00', 1, 1, 'Tos')," &
        "('2026-04-04 10:00:00', 3, 1, 'Fiebre'), ('2026-04-05 10:00:00', 2, 3, 'Dolor'), ('2026-03-30 10:00:00', 2, 4, 'Alergia');"

    ''' <summary>
    ''' Depth-first search by Name through each entry's drop-down, returning Nothing when no entry
    ''' matches.
    ''' </summary>
    Private Function item(vItems As ToolStripItemCollection, vNombre As String) As ToolStripMenuItem
        For Each i As ToolStripMenuItem In vItems
            If i.Name = vNombre Then Return i
            Dim vHijo = item(i.DropDownItems, vNombre)
            If vHijo IsNot Nothing Then Return vHijo
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Worked cases: rptCamas gives 1,2,3 for Norte, bed 4 being Eliminado, then 1,5 for Sur;
    ''' rptPacientesMedico shows Ana's two visits to Luis once, giving Ana for Alba, then Ana and
    ''' Beto for Vera; rptDiagnosticosMedico gives Gripe for Alba, Alergia for Ana Vera, then Asma
    ''' and Tos for Luis Vera by date.
    ''' </summary>
    <Theory>
    <InlineData("PacientesToolStripMenuItem1", "listPacientes", "Nombre", "Fabio,Ana,Beto")>
    <InlineData("PlantasToolStripMenuItem1", "listPlantas", "Planta", "Norte,Sur")>
    <InlineData("DiagnosticosToolStripMenuItem", "listDiagnosticos", "Diagnostico", "Alergia,Gripe,Asma,Tos")>
    <InlineData("MedicosToolStripMenuItem1", "listMedicos", "Apellidos", "Alba,Vera,Vera")>
    <InlineData("PlantasToolStripMenuItem2", "rptPacientesPlantas", "Nombre", "Fabio,Ana,Beto")>
    <InlineData("AltaToolStripMenuItem", "rptPacientesFechaAlta", "Nombre", "Eva,Dora")>
    <InlineData("IngresoToolStripMenuItem", "rptPacientesFechaIngreso", "Nombre", "Beto,Ana,Fabio")>
    <InlineData("MedicoToolStripMenuItem", "rptPacientesMedico", "NombrePaciente", "Ana,Ana,Beto")>
    <InlineData("CamasToolStripMenuItem1", "rptCamas", "Cama", "1,2,3,1,5")>
    <InlineData("MedicosToolStripMenuItem2", "rptMedicos", "Nombre", "Marta,Ana,Luis")>
    <InlineData("PacienteToolStripMenuItem", "rptDiagnosticosPaciente", "Diagnostico", "Gripe,Tos,Alergia,Asma")>
    <InlineData("MedicoToolStripMenuItem1", "rptDiagnosticosMedico", "Diagnostico", "Gripe,Alergia,Asma,Tos")>
    <InlineData("FechaToolStripMenuItem", "rptDiagnosticosFecha", "Diagnostico", "Alergia,Gripe,Asma,Tos")>
    <InlineData("VisitasToolStripMenuItem", "rptVisitas", "NombrePaciente", "Beto,Ana,Ana,Ana")>
    Sub ListaOReporte(vItem As String, vForm As String, vColumna As String, vEsperado As String)
        probar(Sub()
                   consultar(Datos)
                   item(Forms.menuPrincipal.MainMenuStrip.Items, vItem).PerformClick()
                   ' The opened form is looked up by its Name, and its first grid is read.
                   Dim f = Application.OpenForms(vForm)
                   Assert.Equal(vEsperado, columna(f.Controls.OfType(Of DataGridView).First(), vColumna))
               End Sub)
    End Sub
End Class
