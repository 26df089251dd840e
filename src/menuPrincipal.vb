''' <summary>
''' Serves as the program's main menu: each menu item's handler opens one other form through its
''' Visual Basic default instance. By their names, those forms are maintenance, listing, report and
''' management windows. Only logging out and closing the menu do more than open a form. Both rely on
''' the shared Login form staying open while this menu is hidden or closed.
''' </summary>
Public Class menuPrincipal

    Private Sub PlantasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlantasToolStripMenuItem.Click
        ' Only Show is called, so picking an item whose form is still open reuses that instance;
        ' once it is closed, its default instance is created anew on the next click.
        mantPlantas.Show()
    End Sub

    Private Sub CamasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CamasToolStripMenuItem.Click
        mantCamas.Show()
    End Sub

    Private Sub MedicosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedicosToolStripMenuItem.Click
        mantMedicos.Show()
    End Sub

    Private Sub PacientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PacientesToolStripMenuItem.Click
        mantPacientes.Show()
    End Sub

    Private Sub PacientesToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PacientesToolStripMenuItem2.Click

    End Sub

    Private Sub PacientesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PacientesToolStripMenuItem1.Click
        listPacientes.Show()
    End Sub

    Private Sub PlantasToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PlantasToolStripMenuItem1.Click
        listPlantas.Show()
    End Sub

    Private Sub DiagnosticosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagnosticosToolStripMenuItem.Click
        listDiagnosticos.Show()
    End Sub

    Private Sub MedicosToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MedicosToolStripMenuItem1.Click
        listMedicos.Show()
    End Sub

    Private Sub PlantasToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PlantasToolStripMenuItem2.Click
        rptPacientesPlantas.Show()
    End Sub

    Private Sub AltaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaToolStripMenuItem.Click
        rptPacientesFechaAlta.Show()
    End Sub

    Private Sub IngresoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresoToolStripMenuItem.Click
        rptPacientesFechaIngreso.Show()
    End Sub

    Private Sub MedicoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedicoToolStripMenuItem.Click
        rptPacientesMedico.Show()
    End Sub

    Private Sub CamasToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CamasToolStripMenuItem1.Click
        rptCamas.Show()
    End Sub

    Private Sub MedicosToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles MedicosToolStripMenuItem2.Click
        rptMedicos.Show()
    End Sub

    Private Sub PacienteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PacienteToolStripMenuItem.Click
        rptDiagnosticosPaciente.Show()
    End Sub

    Private Sub MedicoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MedicoToolStripMenuItem1.Click
        rptDiagnosticosMedico.Show()
    End Sub

    Private Sub FechaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FechaToolStripMenuItem.Click
        rptDiagnosticosFecha.Show()
    End Sub

    Private Sub VisitasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisitasToolStripMenuItem.Click
        rptVisitas.Show()
    End Sub

    Private Sub CerrarSesionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CerrarSesionToolStripMenuItem.Click
        ' Logging out hides this form and closes every window opened from the menu, so none of
        ' them stays open for whoever logs in next.
        For Each vForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The list is a snapshot because Close removes a form from Application.OpenForms,
            ' which would break a live enumeration. This form is skipped because it is only
            ' hidden, and closing it would run its FormClosed handler and close Login. Login is
            ' skipped because it is shown next.
            If vForm IsNot Me And vForm IsNot Login Then vForm.Close()
        Next
        ' Login is shown before this form is hidden, so one window stays visible throughout the
        ' switch.
        Login.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Closing the menu closes the hidden Login too, which ends the program.
    ''' </summary>
    Private Sub menuPrincipal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Login.Close()
    End Sub

    Private Sub CamaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CamaToolStripMenuItem.Click
        gestCamas.Show()
    End Sub

    Private Sub VisitaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisitaToolStripMenuItem.Click
        gestVisitas.Show()
    End Sub

    Private Sub DiagnosticosToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles DiagnosticosToolStripMenuItem2.Click
        gestDiagnosticos.Show()
    End Sub
End Class
