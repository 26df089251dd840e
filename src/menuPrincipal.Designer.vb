<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class menuPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(menuPrincipal))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MantenimientosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlantasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CamasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PacientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PacientesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlantasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PacientesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlantasToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FechasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AltaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngresoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CamasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicosToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PacienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FechaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsignacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CamaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticosToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarSesionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MantenimientosToolStripMenuItem, Me.ListasToolStripMenuItem, Me.ReportesToolStripMenuItem, Me.AsignacionesToolStripMenuItem, Me.CerrarSesionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MantenimientosToolStripMenuItem
        '
        Me.MantenimientosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlantasToolStripMenuItem, Me.CamasToolStripMenuItem, Me.MedicosToolStripMenuItem, Me.PacientesToolStripMenuItem})
        Me.MantenimientosToolStripMenuItem.Name = "MantenimientosToolStripMenuItem"
        Me.MantenimientosToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.MantenimientosToolStripMenuItem.Text = "Mantenimientos"
        '
        'PlantasToolStripMenuItem
        '
        Me.PlantasToolStripMenuItem.Name = "PlantasToolStripMenuItem"
        Me.PlantasToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.PlantasToolStripMenuItem.Text = "Plantas"
        '
        'CamasToolStripMenuItem
        '
        Me.CamasToolStripMenuItem.Name = "CamasToolStripMenuItem"
        Me.CamasToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.CamasToolStripMenuItem.Text = "Camas"
        '
        'MedicosToolStripMenuItem
        '
        Me.MedicosToolStripMenuItem.Name = "MedicosToolStripMenuItem"
        Me.MedicosToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.MedicosToolStripMenuItem.Text = "Medicos"
        '
        'PacientesToolStripMenuItem
        '
        Me.PacientesToolStripMenuItem.Name = "PacientesToolStripMenuItem"
        Me.PacientesToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.PacientesToolStripMenuItem.Text = "Pacientes"
        '
        'ListasToolStripMenuItem
        '
        Me.ListasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PacientesToolStripMenuItem1, Me.PlantasToolStripMenuItem1, Me.DiagnosticosToolStripMenuItem, Me.MedicosToolStripMenuItem1})
        Me.ListasToolStripMenuItem.Name = "ListasToolStripMenuItem"
        Me.ListasToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ListasToolStripMenuItem.Text = "Listas"
        '
        'PacientesToolStripMenuItem1
        '
        Me.PacientesToolStripMenuItem1.Name = "PacientesToolStripMenuItem1"
        Me.PacientesToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.PacientesToolStripMenuItem1.Text = "Pacientes"
        '
        'PlantasToolStripMenuItem1
        '
        Me.PlantasToolStripMenuItem1.Name = "PlantasToolStripMenuItem1"
        Me.PlantasToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.PlantasToolStripMenuItem1.Text = "Plantas"
        '
        'DiagnosticosToolStripMenuItem
        '
        Me.DiagnosticosToolStripMenuItem.Name = "DiagnosticosToolStripMenuItem"
        Me.DiagnosticosToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DiagnosticosToolStripMenuItem.Text = "Diagnosticos"
        '
        'MedicosToolStripMenuItem1
        '
        Me.MedicosToolStripMenuItem1.Name = "MedicosToolStripMenuItem1"
        Me.MedicosToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.MedicosToolStripMenuItem1.Text = "Medicos"
        '
        'ReportesToolStripMenuItem
        '
        Me.ReportesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PacientesToolStripMenuItem2, Me.CamasToolStripMenuItem1, Me.MedicosToolStripMenuItem2, Me.DiagnosticosToolStripMenuItem1, Me.VisitasToolStripMenuItem})
        Me.ReportesToolStripMenuItem.Name = "ReportesToolStripMenuItem"
        Me.ReportesToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ReportesToolStripMenuItem.Text = "Reportes"
        '
        'PacientesToolStripMenuItem2
        '
        Me.PacientesToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlantasToolStripMenuItem2, Me.FechasToolStripMenuItem, Me.MedicoToolStripMenuItem})
        Me.PacientesToolStripMenuItem2.Name = "PacientesToolStripMenuItem2"
        Me.PacientesToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.PacientesToolStripMenuItem2.Text = "Pacientes"
        '
        'PlantasToolStripMenuItem2
        '
        Me.PlantasToolStripMenuItem2.Name = "PlantasToolStripMenuItem2"
        Me.PlantasToolStripMenuItem2.Size = New System.Drawing.Size(114, 22)
        Me.PlantasToolStripMenuItem2.Text = "Plantas"
        '
        'FechasToolStripMenuItem
        '
        Me.FechasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AltaToolStripMenuItem, Me.IngresoToolStripMenuItem})
        Me.FechasToolStripMenuItem.Name = "FechasToolStripMenuItem"
        Me.FechasToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.FechasToolStripMenuItem.Text = "Fechas"
        '
        'AltaToolStripMenuItem
        '
        Me.AltaToolStripMenuItem.Name = "AltaToolStripMenuItem"
        Me.AltaToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.AltaToolStripMenuItem.Text = "Alta"
        '
        'IngresoToolStripMenuItem
        '
        Me.IngresoToolStripMenuItem.Name = "IngresoToolStripMenuItem"
        Me.IngresoToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.IngresoToolStripMenuItem.Text = "Ingreso"
        '
        'MedicoToolStripMenuItem
        '
        Me.MedicoToolStripMenuItem.Name = "MedicoToolStripMenuItem"
        Me.MedicoToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.MedicoToolStripMenuItem.Text = "Medico"
        '
        'CamasToolStripMenuItem1
        '
        Me.CamasToolStripMenuItem1.Name = "CamasToolStripMenuItem1"
        Me.CamasToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.CamasToolStripMenuItem1.Text = "Camas"
        '
        'MedicosToolStripMenuItem2
        '
        Me.MedicosToolStripMenuItem2.Name = "MedicosToolStripMenuItem2"
        Me.MedicosToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.MedicosToolStripMenuItem2.Text = "Medicos"
        '
        'DiagnosticosToolStripMenuItem1
        '
        Me.DiagnosticosToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PacienteToolStripMenuItem, Me.MedicoToolStripMenuItem1, Me.FechaToolStripMenuItem})
        Me.DiagnosticosToolStripMenuItem1.Name = "DiagnosticosToolStripMenuItem1"
        Me.DiagnosticosToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.DiagnosticosToolStripMenuItem1.Text = "Diagnosticos"
        '
        'PacienteToolStripMenuItem
        '
        Me.PacienteToolStripMenuItem.Name = "PacienteToolStripMenuItem"
        Me.PacienteToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.PacienteToolStripMenuItem.Text = "Paciente"
        '
        'MedicoToolStripMenuItem1
        '
        Me.MedicoToolStripMenuItem1.Name = "MedicoToolStripMenuItem1"
        Me.MedicoToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
        Me.MedicoToolStripMenuItem1.Text = "Medico"
        '
        'FechaToolStripMenuItem
        '
        Me.FechaToolStripMenuItem.Name = "FechaToolStripMenuItem"
        Me.FechaToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.FechaToolStripMenuItem.Text = "Fecha"
        '
        'VisitasToolStripMenuItem
        '
        Me.VisitasToolStripMenuItem.Name = "VisitasToolStripMenuItem"
        Me.VisitasToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.VisitasToolStripMenuItem.Text = "Visitas"
        '
        'AsignacionesToolStripMenuItem
        '
        Me.AsignacionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CamaToolStripMenuItem, Me.VisitaToolStripMenuItem, Me.DiagnosticosToolStripMenuItem2})
        Me.AsignacionesToolStripMenuItem.Name = "AsignacionesToolStripMenuItem"
        Me.AsignacionesToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.AsignacionesToolStripMenuItem.Text = "Asignaciones"
        '
        'CamaToolStripMenuItem
        '
        Me.CamaToolStripMenuItem.Name = "CamaToolStripMenuItem"
        Me.CamaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CamaToolStripMenuItem.Text = "Camas"
        '
        'VisitaToolStripMenuItem
        '
        Me.VisitaToolStripMenuItem.Name = "VisitaToolStripMenuItem"
        Me.VisitaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VisitaToolStripMenuItem.Text = "Visitas"
        '
        'DiagnosticosToolStripMenuItem2
        '
        Me.DiagnosticosToolStripMenuItem2.Name = "DiagnosticosToolStripMenuItem2"
        Me.DiagnosticosToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.DiagnosticosToolStripMenuItem2.Text = "Diagnosticos"
        '
        'CerrarSesionToolStripMenuItem
        '
        Me.CerrarSesionToolStripMenuItem.Name = "CerrarSesionToolStripMenuItem"
        Me.CerrarSesionToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.CerrarSesionToolStripMenuItem.Text = "Cerrar Sesion"
        '
        'menuPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "menuPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu Principal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MantenimientosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ListasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReportesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PlantasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CamasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PacientesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PacientesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PlantasToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DiagnosticosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicosToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PacientesToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CamasToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MedicosToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents DiagnosticosToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents VisitasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PlantasToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents FechasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AltaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IngresoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PacienteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicoToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FechaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsignacionesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CerrarSesionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CamaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VisitaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiagnosticosToolStripMenuItem2 As ToolStripMenuItem
End Class
