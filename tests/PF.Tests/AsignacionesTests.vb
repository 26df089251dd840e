''' <summary>
''' Drives the bed, visit and diagnosis forms through their menu items as a user would, on the rows
''' in Datos, and checks both the grids and the rows written to the database. Each test runs inside
''' probar, so it starts with no open forms and a fresh database. responder answers every message
''' box Yes and returns the texts shown, enter fires a grid's Enter key handling, and elegir selects
''' a row by a cell value before that.
''' </summary>
Public Class AsignacionesTests
    ''' <summary>
    ''' Seeds one Planta with beds 1 (occupied), 2 and 3, the patient Ana in bed 1, and three
    ''' doctors inserted so their ids are 1 for Ana, 2 for Beto and 3 for Ciro, with codes out of
    ''' name order so each sort option gives a different order.
    ''' </summary>
    Private Const Datos As String = "INSERT INTO Plantas (Planta, NoCamas) VALUES ('Norte', 5); INSERT INTO Camas (Cama, IdPlanta, Ocupada) VALUES ('1', 1, 1), ('2', 1, 0), ('3', 1, 0);" &
        "INSERT INTO Pacientes (Codigo, DPI, Nombre, Apellidos, fechaNac, IdCama, fechaAsig) VALUES ('P1', '1234567890123', 'Ana', 'Lopez', '1990-05-01 00:00:00', 1, '2026-01-01 00:00:00');" &
        "INSERT INTO Medicos (Codigo, Nombre, Apellidos) VALUES ('M2', 'Ana', 'Zapata'), ('M3', 'Beto', 'Alba'), ('M1', 'Ciro', 'Mora');"

    <Fact>
    Sub AsignarCama()
        probar(Sub()
                   consultar(Datos)
                   Forms.menuPrincipal.CamaToolStripMenuItem.PerformClick()
                   Dim f = Forms.gestCamas
                   ' Run under responder so any message box it raises is answered and does not
                   ' block; the assignment group then opens for the only patient.
                   responder(Sub() f.AsignarToolStripMenuItem.PerformClick())
                   Assert.True(f.gbAsignacion.Visible)
                   Assert.Equal("Ana Lopez", f.txtPaciente.Text)
                   ' Typing in txtCama opens the bed search panel; filtering with txtDatoC and
                   ' pressing Enter in its grid takes bed 3 and closes the panel.
                   f.txtCama.Text = "3"
                   Assert.True(f.pnlCamas.Visible)
                   f.txtDatoC.Text = "3"
                   enter(f.dgvCamas)
                   Assert.False(f.pnlCamas.Visible)
                   f.dtAsignacion.Value = New Date(2026, 3, 4)
                   ' Saving writes the new bed and the picked date: the grid shows bed 3 with that
                   ' fechaAsig, and the free beds go from 2,3 to 1,2, as the old bed is freed and
                   ' bed 3 taken.
                   Assert.Equal({"Cama asignada correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   Assert.False(f.gbAsignacion.Visible)
                   Assert.Equal("3", columna(f.dgvPacientes, "Cama"))
                   Assert.Equal(New Date(2026, 3, 4), f.dgvPacientes.Rows(0).Cells("fechaAsig").Value)
                   Assert.Equal("1,2", camasLibres())
               End Sub)
    End Sub

    <Fact>
    Sub DarDeAlta()
        probar(Sub()
                   consultar(Datos)
                   Forms.menuPrincipal.CamaToolStripMenuItem.PerformClick()
                   Dim f = Forms.gestCamas
                   ' Eliminar discharges the only patient once its message is answered: the
                   ' patient leaves the grid, bed 1 is freed, IdCama becomes 0 and fechaAlta
                   ' today's date.
                   responder(Sub() f.EliminarToolStripMenuItem.PerformClick())
                   Assert.Equal(0, f.dgvPacientes.RowCount)
                   Assert.Equal("1,2,3", camasLibres())
                   Dim vPaciente = consultar("SELECT IdCama, fechaAlta FROM Pacientes;").Rows(0)
                   ' SQLite integers come back as Int64, so 0L and not 0 is what matches.
                   Assert.Equal(0L, vPaciente("IdCama"))
                   Assert.Equal(Today, vPaciente("fechaAlta"))
               End Sub)
    End Sub

    <Fact>
    Sub RegistrarVisita()
        probar(Sub()
                   consultar(Datos)
                   Forms.menuPrincipal.VisitaToolStripMenuItem.PerformClick()
                   Dim f = Forms.gestVisitas
                   ' With a single seeded patient, A filters the list down to Ana and Enter takes
                   ' her.
                   f.txtPaciente.Text = "A"
                   enter(f.dgvPacientes)
                   f.txtMedico.Text = "B"
                   ' elegir selects Beto's row so Enter takes him and not whichever row was
                   ' current.
                   elegir(f.dgvMedicos, "NombreM", "Beto")
                   enter(f.dgvMedicos)
                   Assert.True(f.gbVisita.Visible)
                   Assert.Equal({"Visita almacenada correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   ' Beto was inserted second, so the visit is stored as patient 1, doctor 2.
                   Assert.Equal("1 2", String.Join(" ", consultar("SELECT IdPaciente, IdMedico FROM Visitas;").Rows(0).ItemArray))
                   f.btnCerrar.PerformClick()
                   ' btnCerrar disposes the form, not only hides it.
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub RegistrarDiagnostico()
        probar(Sub()
                   consultar(Datos)
                   Forms.menuPrincipal.DiagnosticosToolStripMenuItem2.PerformClick()
                   Dim f = Forms.gestDiagnosticos
                   f.txtPaciente.Text = "A"
                   enter(f.dgvPacientes)
                   f.txtMedico.Text = "C"
                   elegir(f.dgvMedicos, "NombreM", "Ciro")
                   enter(f.dgvMedicos)
                   f.txtDiagnostico.Text = "Gripe"
                   Assert.Equal({"Diagnostico almacenado correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   ' Ciro is the third doctor, so the row reads patient 1, doctor 3 and the typed
                   ' text.
                   Assert.Equal("1 3 Gripe", String.Join(" ", consultar("SELECT IdPaciente, IdMedico, Diagnostico FROM Diagnosticos;").Rows(0).ItemArray))
                   f.btnCerrar.PerformClick()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub ConUnaCajaVaciaOSinElegirNadaSeGuarda()
        probar(Sub()
                   consultar(Datos)
                   Const vFalta = "Ingrese todos los datos requeridos"
                   Forms.menuPrincipal.CamaToolStripMenuItem.PerformClick()
                   responder(Sub() Forms.gestCamas.AsignarToolStripMenuItem.PerformClick())
                   ' A bed number that is typed but never taken from the search grid, or typed
                   ' again after a pick, counts as nothing chosen: both saves show the
                   ' missing-data message and beds 2 and 3 stay free.
                   Forms.gestCamas.txtCama.Text = "2"
                   Assert.Equal({vFalta}, responder(Sub() Forms.gestCamas.btnGuardar.PerformClick()))
                   enter(Forms.gestCamas.dgvCamas)
                   Forms.gestCamas.txtCama.Text = "3"
                   Assert.Equal({vFalta}, responder(Sub() Forms.gestCamas.btnGuardar.PerformClick()))
                   Assert.Equal("2,3", camasLibres())

                   Forms.menuPrincipal.VisitaToolStripMenuItem.PerformClick()
                   Forms.gestVisitas.txtPaciente.Text = "A"
                   enter(Forms.gestVisitas.dgvPacientes)
                   ' Patient picked but no doctor yet.
                   Assert.Equal({vFalta}, responder(Sub() Forms.gestVisitas.btnGuardar.PerformClick()))
                   Forms.gestVisitas.txtMedico.Text = "B"
                   ' Typing a doctor and closing the panel with btnCerrarM leaves no doctor
                   ' chosen.
                   Forms.gestVisitas.btnCerrarM.PerformClick()
                   Assert.Equal({vFalta}, responder(Sub() Forms.gestVisitas.btnGuardar.PerformClick()))

                   Forms.menuPrincipal.DiagnosticosToolStripMenuItem2.PerformClick()
                   Dim f = Forms.gestDiagnosticos
                   f.txtPaciente.Text = "A"
                   enter(f.dgvPacientes)
                   f.txtMedico.Text = "A"
                   enter(f.dgvMedicos)
                   ' Patient and doctor chosen but no diagnosis text.
                   Assert.Equal({vFalta}, responder(Sub() f.btnGuardar.PerformClick()))
                   f.txtDiagnostico.Text = "Gripe"
                   ' Retyping the patient and closing that panel undoes the earlier pick, so boxes
                   ' that are all filled still do not save.
                   f.txtPaciente.Text = "Z"
                   f.btnCerrarP.PerformClick()
                   Assert.Equal({vFalta}, responder(Sub() f.btnGuardar.PerformClick()))
                   ' Counts Visitas and Diagnosticos rows in one query; the UNION ALL needs four
                   ' columns on each side.
                   Assert.Equal(0, consultar("SELECT * FROM Visitas UNION ALL SELECT IdDiagnostico, fechaHora, IdPaciente, IdMedico FROM Diagnosticos;").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Sub EnterEnUnaListaVaciaNoFalla()
        probar(Sub()
                   consultar(Datos)
                   ' Opens the four forms that have search lists; Q matches no seed row in any of
                   ' them, so each grid is empty and Enter on it must not throw, which probar
                   ' would report.
                   For Each vMenu In {Forms.menuPrincipal.VisitaToolStripMenuItem, Forms.menuPrincipal.DiagnosticosToolStripMenuItem2, Forms.menuPrincipal.CamaToolStripMenuItem, Forms.menuPrincipal.PacientesToolStripMenuItem}
                       vMenu.PerformClick()
                   Next
                   Dim v = Forms.gestVisitas, d = Forms.gestDiagnosticos
                   For Each vLista In {(v.txtDatoP, v.dgvPacientes), (v.txtDatoM, v.dgvMedicos), (d.txtDatoP, d.dgvPacientes), (d.txtDatoM, d.dgvMedicos), (Forms.gestCamas.txtDatoC, Forms.gestCamas.dgvCamas), (Forms.mantPacientes.txtDatoC, Forms.mantPacientes.dgvCamas)}
                       vLista.Item1.Text = "Q"
                       Assert.Equal(0, vLista.Item2.RowCount)
                       enter(vLista.Item2)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ElOrdenDeMedicosSigueLaOpcion()
        probar(Sub()
                   consultar(Datos)
                   Forms.menuPrincipal.VisitaToolStripMenuItem.PerformClick()
                   Forms.menuPrincipal.DiagnosticosToolStripMenuItem2.PerformClick()
                   Dim v = Forms.gestVisitas, d = Forms.gestDiagnosticos
                   For Each c In {New Control() {v.dgvMedicos, v.radioApellidoM, v.radioCodigoM}, New Control() {d.dgvMedicos, d.radioApellidoM, d.radioCodigoM}}
                       ' The same checks run on both forms' doctor grids: first Ana, Beto, Ciro;
                       ' by surname (Alba, Mora, Zapata) Beto, Ciro, Ana; by code (M1, M2, M3)
                       ' Ciro, Ana, Beto.
                       Assert.Equal("Ana,Beto,Ciro", columna(c(0), "NombreM"))
                       CType(c(1), RadioButton).Checked = True
                       Assert.Equal("Beto,Ciro,Ana", columna(c(0), "NombreM"))
                       CType(c(2), RadioButton).Checked = True
                       Assert.Equal("Ciro,Ana,Beto", columna(c(0), "NombreM"))
                   Next
               End Sub)
    End Sub
End Class
