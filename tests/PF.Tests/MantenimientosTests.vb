''' <summary>
''' Drives the plantas, médicos, camas and pacientes maintenance windows through the same cycle.
''' Each window is opened from the main menu, records are inserted with Ingresar and btnGuardar, a
''' row chosen with elegir is edited, the list is filtered with txtDato, and a row is deleted, with
''' the grid contents read through columna between steps. Rows needed beforehand are written
''' straight to the database with consultar, whose result table also checks stored values. The
''' patient tests add bed selection through a second grid, validation of birth date and DPI, and
''' sorting by radio button.
''' </summary>
Public Class MantenimientosTests
    <Fact>
    Sub Plantas()
        probar(Sub()
                   Forms.menuPrincipal.PlantasToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantPlantas
                   ' Two plants are saved in a loop, and each save must report the stored-data
                   ' message. The grid then lists Norte before Sur.
                   For Each vPlanta In {"Norte", "Sur"}
                       f.IngresarToolStripMenuItem.PerformClick()
                       f.txtPlanta.Text = vPlanta
                       f.txtNoCamas.Text = "10"
                       Assert.Equal({"Datos almacenados correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   Next
                   Assert.Equal("Norte,Sur", columna(f.dgvPlantas, "Planta"))

                   ' elegir picks the Sur row, so the edit renames that row and leaves Norte in
                   ' place, giving Norte,Este.
                   elegir(f.dgvPlantas, "Planta", "Sur")
                   f.EditarToolStripMenuItem.PerformClick()
                   f.txtPlanta.Text = "Este"
                   responder(Sub() f.btnGuardar.PerformClick())
                   Assert.Equal("Norte,Este", columna(f.dgvPlantas, "Planta"))

                   ' Typing Es leaves only Este, since Norte does not match it. The box is cleared
                   ' again so the delete step sees the full list.
                   f.txtDato.Text = "Es"
                   Assert.Equal("Este", columna(f.dgvPlantas, "Planta"))
                   f.txtDato.Text = ""

                   elegir(f.dgvPlantas, "Planta", "Norte")
                   ' Deletion is wrapped in responder like the saves, but only the remaining grid
                   ' row is asserted, not the message text.
                   responder(Sub() f.EliminarToolStripMenuItem.PerformClick())
                   Assert.Equal("Este", columna(f.dgvPlantas, "Planta"))
               End Sub)
    End Sub

    <Fact>
    Sub Medicos()
        probar(Sub()
                   Forms.menuPrincipal.MedicosToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantMedicos
                   For Each vNombre In {"Luis", "Marta"}
                       f.IngresarToolStripMenuItem.PerformClick()
                       ' Each doctor gets a distinct code built from the name, MLuis and MMarta,
                       ' so the two inserts never share a code.
                       f.txtCodigo.Text = "M" & vNombre
                       f.txtNombre.Text = vNombre
                       f.txtApellidos.Text = "Perez"
                       responder(Sub() f.btnGuardar.PerformClick())
                   Next
                   Assert.Equal("Luis,Marta", columna(f.dgvMedicos, "Nombre"))

                   elegir(f.dgvMedicos, "Nombre", "Marta")
                   f.EditarToolStripMenuItem.PerformClick()
                   f.txtNombre.Text = "Maria"
                   ' Unlike the plantas test, the edit here checks for the modified-data message,
                   ' which tells an update apart from a new insert.
                   Assert.Equal({"Datos modificados correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   Assert.Equal("Luis,Maria", columna(f.dgvMedicos, "Nombre"))

                   f.txtDato.Text = "Ma"
                   Assert.Equal("Maria", columna(f.dgvMedicos, "Nombre"))
                   f.txtDato.Text = ""

                   elegir(f.dgvMedicos, "Nombre", "Luis")
                   responder(Sub() f.EliminarToolStripMenuItem.PerformClick())
                   Assert.Equal("Maria", columna(f.dgvMedicos, "Nombre"))
               End Sub)
    End Sub

    <Fact>
    Sub Camas()
        probar(Sub()
                   ' Two plants are inserted directly so the combo has entries: index 0 is Norte
                   ' and index 1 is Sur, which is why both new beds show Sur.
                   consultar("INSERT INTO Plantas (Planta, NoCamas) VALUES ('Norte', 5), ('Sur', 5);")
                   Forms.menuPrincipal.CamasToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantCamas
                   For Each vCama In {"5", "7"}
                       f.IngresarToolStripMenuItem.PerformClick()
                       f.txtCama.Text = vCama
                       f.cmbPlantas.SelectedIndex = 1
                       responder(Sub() f.btnGuardar.PerformClick())
                   Next
                   Assert.Equal("5,7", columna(f.dgvCamas, "Cama"))
                   Assert.Equal("Sur,Sur", columna(f.dgvCamas, "Planta"))

                   elegir(f.dgvCamas, "Cama", "7")
                   f.EditarToolStripMenuItem.PerformClick()
                   f.txtCama.Text = "8"
                   ' Switching to index 0 moves bed 7, now renamed 8, to Norte. The grid still
                   ' lists 5 before 8, so the plant column reads Sur,Norte.
                   f.cmbPlantas.SelectedIndex = 0
                   responder(Sub() f.btnGuardar.PerformClick())
                   Assert.Equal("Sur,Norte", columna(f.dgvCamas, "Planta"))

                   f.txtDato.Text = "8"
                   Assert.Equal("8", columna(f.dgvCamas, "Cama"))
                   f.txtDato.Text = ""

                   elegir(f.dgvCamas, "Cama", "5")
                   responder(Sub() f.EliminarToolStripMenuItem.PerformClick())
                   Assert.Equal("8", columna(f.dgvCamas, "Cama"))
               End Sub)
    End Sub

    <Fact>
    Sub CamasTomanLaPlantaDeLaListaAunConHuecos()
        probar(Sub()
                   ' Norte is flagged as deleted, so the combo offers only Sur and Este. Choosing
                   ' index 0 must store IdPlanta 2, which is Sur's id, showing the id comes from
                   ' the listed plant and not from its position in the list.
                   consultar("INSERT INTO Plantas (Planta, NoCamas, Eliminado) VALUES ('Norte', 5, 1), ('Sur', 5, 0), ('Este', 5, 0);")
                   Forms.menuPrincipal.CamasToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantCamas
                   f.IngresarToolStripMenuItem.PerformClick()
                   f.txtCama.Text = "3"
                   f.cmbPlantas.SelectedIndex = 0
                   responder(Sub() f.btnGuardar.PerformClick())
                   Assert.Equal(2L, consultar("SELECT IdPlanta FROM Camas;").Rows(0)(0))

                   f.EditarToolStripMenuItem.PerformClick()
                   ' Editing the only bed reloads the combo, which must show Sur again, mapping
                   ' the stored id back to its listed item.
                   Assert.Equal("Sur", f.cmbPlantas.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Fills every required patient field with valid values, a 13-digit DPI and a birth date thirty
    ''' years back. The validation test then overwrites single fields after this call.
    ''' </summary>
    Private Sub llenarPaciente(f As mantPacientes, vNombre As String)
        f.txtCodigo.Text = "P" & vNombre
        f.txtDPI.Text = "1234567890123"
        f.txtNombre.Text = vNombre
        f.txtApellidos.Text = "Lopez"
        f.dtNac.Value = Today.AddYears(-30)
    End Sub

    <Fact>
    Sub Pacientes()
        probar(Sub()
                   ' One plant with three beds; the patient takes bed 2, leaving 1 and 3 free.
                   consultar("INSERT INTO Plantas (Planta, NoCamas) VALUES ('Norte', 5); INSERT INTO Camas (Cama, IdPlanta) VALUES ('1', 1), ('2', 1), ('3', 1);")
                   Forms.menuPrincipal.PacientesToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantPacientes
                   f.IngresarToolStripMenuItem.PerformClick()
                   llenarPaciente(f, "Ana")
                   ' Typing a bed number opens the bed panel. Filtering that panel to 2 and
                   ' pressing enter on its grid picks the bed and brings the patient group box
                   ' back.
                   f.txtCama.Text = "2"
                   Assert.True(f.pnlCamas.Visible)
                   f.txtDatoC.Text = "2"
                   Assert.Equal("2", columna(f.dgvCamas, "CamaC"))
                   enter(f.dgvCamas)
                   Assert.True(f.gbPaciente.Visible)
                   Assert.Equal({"Datos guardados correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   Assert.Equal("Ana", columna(f.dgvPacientes, "Nombre"))
                   Assert.Equal("2", columna(f.dgvPacientes, "Cama"))
                   ' With the filter cleared the bed grid lists only the free beds, so the bed
                   ' just taken is gone and the list reads 1,3.
                   f.txtDatoC.Text = ""
                   Assert.Equal("1,3", columna(f.dgvCamas, "CamaC"))

                   elegir(f.dgvPacientes, "Nombre", "Ana")
                   f.EditarToolStripMenuItem.PerformClick()
                   f.txtNombre.Text = "Anita"
                   ' Moving Anita to bed 3 must update the single stored row (the count stays 1)
                   ' and free bed 2, so the free beds become 1,2.
                   elegir(f.dgvCamas, "CamaC", "3")
                   enter(f.dgvCamas)
                   Assert.Equal({"Datos modificados correctamente"}, responder(Sub() f.btnGuardar.PerformClick()))
                   Assert.Equal("Anita", columna(f.dgvPacientes, "Nombre"))
                   Assert.Equal("3", columna(f.dgvPacientes, "Cama"))
                   Assert.Equal(1, consultar("SELECT * FROM Pacientes;").Rows.Count)
                   Assert.Equal("1,2", camasLibres())

                   ' X matches no patient and empties the grid; Ani brings Anita back.
                   f.txtDato.Text = "X"
                   Assert.Equal("", columna(f.dgvPacientes, "Nombre"))
                   f.txtDato.Text = "Ani"
                   Assert.Equal("Anita", columna(f.dgvPacientes, "Nombre"))
                   f.txtDato.Text = ""

                   ' No row is chosen first; with a single patient the grid ends empty and all
                   ' three beds are free again.
                   responder(Sub() f.EliminarToolStripMenuItem.PerformClick())
                   Assert.Equal(0, f.dgvPacientes.RowCount)
                   Assert.Equal("1,2,3", camasLibres())
               End Sub)
    End Sub

    <Fact>
    Sub PacienteSinFechaMenorOConDPIErroneoNoSeGuarda()
        probar(Sub()
                   consultar("INSERT INTO Plantas (Planta, NoCamas) VALUES ('Norte', 5); INSERT INTO Camas (Cama, IdPlanta) VALUES ('1', 1);")
                   Forms.menuPrincipal.PacientesToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantPacientes
                   f.IngresarToolStripMenuItem.PerformClick()
                   llenarPaciente(f, "Ana")
                   f.txtCama.Text = "1"
                   enter(f.dgvCamas)
                   ' Three invalid variants are each applied to a freshly filled valid patient:
                   ' born today, seventeen years old, and a 12-digit DPI. Every one of these saves
                   ' must end without any captured message, unlike the empty-surname case below.
                   For Each vCambio As Action In {Sub() f.dtNac.Value = Today, Sub() f.dtNac.Value = Today.AddYears(-17), Sub() f.txtDPI.Text = "123456789012"}
                       llenarPaciente(f, "Ana")
                       vCambio()
                       Assert.Empty(responder(Sub() f.btnGuardar.PerformClick()))
                   Next
                   llenarPaciente(f, "Ana")
                   f.txtApellidos.Text = ""
                   Assert.Equal({"Ingrese todos los datos requeridos"}, responder(Sub() f.btnGuardar.PerformClick()))
                   ' None of the rejected attempts may have reached the Pacientes table.
                   Assert.Equal(0, consultar("SELECT * FROM Pacientes;").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Sub LasOpcionesDeBusquedaOrdenanLaLista()
        probar(Sub()
                   ' Codes, DPIs and surnames are each ordered differently from the names, so
                   ' every sort option yields a distinct sequence.
                   consultar("INSERT INTO Plantas (Planta, NoCamas) VALUES ('Norte', 5); INSERT INTO Camas (Cama, IdPlanta) VALUES ('1', 1), ('2', 1), ('3', 1);" &
                             "INSERT INTO Pacientes (Codigo, DPI, Nombre, Apellidos, IdCama) VALUES ('C3', '2', 'Ana', 'Zapata', 1), ('C1', '3', 'Berta', 'Mora', 2), ('C2', '1', 'Carla', 'Alba', 3);")
                   Forms.menuPrincipal.PacientesToolStripMenuItem.PerformClick()
                   Dim f = Forms.mantPacientes
                   Assert.Equal("Ana,Berta,Carla", columna(f.dgvPacientes, "Nombre"))
                   ' The default order follows the name. Surnames Alba, Mora, Zapata give
                   ' Carla,Berta,Ana; codes C1, C2, C3 give Berta,Carla,Ana; DPIs 1, 2, 3 give
                   ' Carla,Ana,Berta.
                   f.radioApellido.Checked = True
                   Assert.Equal("Carla,Berta,Ana", columna(f.dgvPacientes, "Nombre"))
                   f.radioCodigo.Checked = True
                   Assert.Equal("Berta,Carla,Ana", columna(f.dgvPacientes, "Nombre"))
                   f.radioDPI.Checked = True
                   Assert.Equal("Carla,Ana,Berta", columna(f.dgvPacientes, "Nombre"))
               End Sub)
    End Sub
End Class
