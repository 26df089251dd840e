<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gestCamas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gestCamas))
        Me.pnlPacientes = New System.Windows.Forms.Panel()
        Me.dgvPacientes = New System.Windows.Forms.DataGridView()
        Me.IdPaciente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apellidos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaNac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPlanta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaAsig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.msMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsignarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.lblDato = New System.Windows.Forms.Label()
        Me.pnlCamas = New System.Windows.Forms.Panel()
        Me.dgvCamas = New System.Windows.Forms.DataGridView()
        Me.IdCamaC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CamaC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPlantaC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantaC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EliminadoC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDatoC = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.bsCamas = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPacientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbAsignacion = New System.Windows.Forms.GroupBox()
        Me.dtAsignacion = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCama = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.txtPaciente = New System.Windows.Forms.TextBox()
        Me.pnlPacientes.SuspendLayout()
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenu.SuspendLayout()
        Me.gbBuscar.SuspendLayout()
        Me.pnlCamas.SuspendLayout()
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAsignacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPacientes
        '
        Me.pnlPacientes.Controls.Add(Me.dgvPacientes)
        Me.pnlPacientes.Controls.Add(Me.gbBuscar)
        Me.pnlPacientes.Location = New System.Drawing.Point(12, 12)
        Me.pnlPacientes.Name = "pnlPacientes"
        Me.pnlPacientes.Size = New System.Drawing.Size(564, 762)
        Me.pnlPacientes.TabIndex = 16
        '
        'dgvPacientes
        '
        Me.dgvPacientes.AllowUserToAddRows = False
        Me.dgvPacientes.AllowUserToDeleteRows = False
        Me.dgvPacientes.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPacientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPacientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPaciente, Me.Codigo, Me.DPI, Me.Nombre, Me.Apellidos, Me.fechaNac, Me.IdCama, Me.Cama, Me.IdPlanta, Me.Planta, Me.fechaAsig, Me.Eliminado})
        Me.dgvPacientes.ContextMenuStrip = Me.msMenu
        Me.dgvPacientes.Location = New System.Drawing.Point(12, 74)
        Me.dgvPacientes.Name = "dgvPacientes"
        Me.dgvPacientes.ReadOnly = True
        Me.dgvPacientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPacientes.Size = New System.Drawing.Size(543, 649)
        Me.dgvPacientes.TabIndex = 1
        '
        'IdPaciente
        '
        Me.IdPaciente.DataPropertyName = "IdPaciente"
        Me.IdPaciente.HeaderText = "IdPaciente"
        Me.IdPaciente.Name = "IdPaciente"
        Me.IdPaciente.ReadOnly = True
        Me.IdPaciente.Visible = False
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        '
        'DPI
        '
        Me.DPI.DataPropertyName = "DPI"
        Me.DPI.HeaderText = "DPI"
        Me.DPI.Name = "DPI"
        Me.DPI.ReadOnly = True
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "Nombre"
        Me.Nombre.HeaderText = "Nombre"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        '
        'Apellidos
        '
        Me.Apellidos.DataPropertyName = "Apellidos"
        Me.Apellidos.HeaderText = "Apellidos"
        Me.Apellidos.Name = "Apellidos"
        Me.Apellidos.ReadOnly = True
        '
        'fechaNac
        '
        Me.fechaNac.DataPropertyName = "fechaNac"
        Me.fechaNac.HeaderText = "fechaNac"
        Me.fechaNac.Name = "fechaNac"
        Me.fechaNac.ReadOnly = True
        '
        'IdCama
        '
        Me.IdCama.DataPropertyName = "IdCama"
        Me.IdCama.HeaderText = "IdCama"
        Me.IdCama.Name = "IdCama"
        Me.IdCama.ReadOnly = True
        Me.IdCama.Visible = False
        '
        'Cama
        '
        Me.Cama.DataPropertyName = "Cama"
        Me.Cama.HeaderText = "Cama"
        Me.Cama.Name = "Cama"
        Me.Cama.ReadOnly = True
        '
        'IdPlanta
        '
        Me.IdPlanta.DataPropertyName = "IdPlanta"
        Me.IdPlanta.HeaderText = "IdPlanta"
        Me.IdPlanta.Name = "IdPlanta"
        Me.IdPlanta.ReadOnly = True
        Me.IdPlanta.Visible = False
        '
        'Planta
        '
        Me.Planta.DataPropertyName = "Planta"
        Me.Planta.HeaderText = "Planta"
        Me.Planta.Name = "Planta"
        Me.Planta.ReadOnly = True
        '
        'fechaAsig
        '
        Me.fechaAsig.DataPropertyName = "fechaAsig"
        Me.fechaAsig.HeaderText = "fechaAsig"
        Me.fechaAsig.Name = "fechaAsig"
        Me.fechaAsig.ReadOnly = True
        '
        'Eliminado
        '
        Me.Eliminado.DataPropertyName = "Eliminado"
        Me.Eliminado.HeaderText = "Eliminado"
        Me.Eliminado.Name = "Eliminado"
        Me.Eliminado.ReadOnly = True
        Me.Eliminado.Visible = False
        '
        'msMenu
        '
        Me.msMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EliminarToolStripMenuItem, Me.AsignarToolStripMenuItem})
        Me.msMenu.Name = "msMenu"
        Me.msMenu.Size = New System.Drawing.Size(118, 48)
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'AsignarToolStripMenuItem
        '
        Me.AsignarToolStripMenuItem.Name = "AsignarToolStripMenuItem"
        Me.AsignarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.AsignarToolStripMenuItem.Text = "Asignar"
        '
        'gbBuscar
        '
        Me.gbBuscar.Controls.Add(Me.txtDato)
        Me.gbBuscar.Controls.Add(Me.lblDato)
        Me.gbBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBuscar.Location = New System.Drawing.Point(12, 3)
        Me.gbBuscar.Name = "gbBuscar"
        Me.gbBuscar.Size = New System.Drawing.Size(543, 65)
        Me.gbBuscar.TabIndex = 0
        Me.gbBuscar.TabStop = False
        Me.gbBuscar.Text = "Buscar por:"
        '
        'txtDato
        '
        Me.txtDato.Location = New System.Drawing.Point(61, 25)
        Me.txtDato.Name = "txtDato"
        Me.txtDato.Size = New System.Drawing.Size(476, 26)
        Me.txtDato.TabIndex = 1
        '
        'lblDato
        '
        Me.lblDato.AutoSize = True
        Me.lblDato.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDato.Location = New System.Drawing.Point(6, 31)
        Me.lblDato.Name = "lblDato"
        Me.lblDato.Size = New System.Drawing.Size(48, 20)
        Me.lblDato.TabIndex = 0
        Me.lblDato.Text = "Dato:"
        '
        'pnlCamas
        '
        Me.pnlCamas.Controls.Add(Me.dgvCamas)
        Me.pnlCamas.Controls.Add(Me.GroupBox1)
        Me.pnlCamas.Location = New System.Drawing.Point(582, 12)
        Me.pnlCamas.Name = "pnlCamas"
        Me.pnlCamas.Size = New System.Drawing.Size(261, 762)
        Me.pnlCamas.TabIndex = 18
        Me.pnlCamas.Visible = False
        '
        'dgvCamas
        '
        Me.dgvCamas.AllowUserToAddRows = False
        Me.dgvCamas.AllowUserToDeleteRows = False
        Me.dgvCamas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvCamas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCamas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCamaC, Me.CamaC, Me.IdPlantaC, Me.PlantaC, Me.EliminadoC})
        Me.dgvCamas.Location = New System.Drawing.Point(12, 74)
        Me.dgvCamas.Name = "dgvCamas"
        Me.dgvCamas.ReadOnly = True
        Me.dgvCamas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCamas.Size = New System.Drawing.Size(238, 649)
        Me.dgvCamas.TabIndex = 1
        '
        'IdCamaC
        '
        Me.IdCamaC.DataPropertyName = "IdCama"
        Me.IdCamaC.Frozen = True
        Me.IdCamaC.HeaderText = "IdCama"
        Me.IdCamaC.Name = "IdCamaC"
        Me.IdCamaC.ReadOnly = True
        Me.IdCamaC.Visible = False
        '
        'CamaC
        '
        Me.CamaC.DataPropertyName = "Cama"
        Me.CamaC.Frozen = True
        Me.CamaC.HeaderText = "Cama"
        Me.CamaC.Name = "CamaC"
        Me.CamaC.ReadOnly = True
        '
        'IdPlantaC
        '
        Me.IdPlantaC.DataPropertyName = "IdPlanta"
        Me.IdPlantaC.Frozen = True
        Me.IdPlantaC.HeaderText = "IdPlanta"
        Me.IdPlantaC.Name = "IdPlantaC"
        Me.IdPlantaC.ReadOnly = True
        Me.IdPlantaC.Visible = False
        '
        'PlantaC
        '
        Me.PlantaC.DataPropertyName = "Planta"
        Me.PlantaC.Frozen = True
        Me.PlantaC.HeaderText = "Planta"
        Me.PlantaC.Name = "PlantaC"
        Me.PlantaC.ReadOnly = True
        '
        'EliminadoC
        '
        Me.EliminadoC.DataPropertyName = "Eliminado"
        Me.EliminadoC.Frozen = True
        Me.EliminadoC.HeaderText = "Eliminado"
        Me.EliminadoC.Name = "EliminadoC"
        Me.EliminadoC.ReadOnly = True
        Me.EliminadoC.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDatoC)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 65)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buscar por:"
        '
        'txtDatoC
        '
        Me.txtDatoC.Location = New System.Drawing.Point(61, 25)
        Me.txtDatoC.Name = "txtDatoC"
        Me.txtDatoC.Size = New System.Drawing.Size(172, 26)
        Me.txtDatoC.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Dato:"
        '
        'gbAsignacion
        '
        Me.gbAsignacion.Controls.Add(Me.dtAsignacion)
        Me.gbAsignacion.Controls.Add(Me.Label4)
        Me.gbAsignacion.Controls.Add(Me.txtCama)
        Me.gbAsignacion.Controls.Add(Me.Label5)
        Me.gbAsignacion.Controls.Add(Me.lblCodigo)
        Me.gbAsignacion.Controls.Add(Me.btnCerrar)
        Me.gbAsignacion.Controls.Add(Me.btnGuardar)
        Me.gbAsignacion.Controls.Add(Me.txtPaciente)
        Me.gbAsignacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAsignacion.Location = New System.Drawing.Point(849, 12)
        Me.gbAsignacion.Name = "gbAsignacion"
        Me.gbAsignacion.Size = New System.Drawing.Size(386, 195)
        Me.gbAsignacion.TabIndex = 19
        Me.gbAsignacion.TabStop = False
        Me.gbAsignacion.Text = "Asignacion"
        Me.gbAsignacion.Visible = False
        '
        'dtAsignacion
        '
        Me.dtAsignacion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtAsignacion.Location = New System.Drawing.Point(181, 124)
        Me.dtAsignacion.Name = "dtAsignacion"
        Me.dtAsignacion.Size = New System.Drawing.Size(152, 26)
        Me.dtAsignacion.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Fecha de Asignacion"
        '
        'txtCama
        '
        Me.txtCama.Location = New System.Drawing.Point(182, 92)
        Me.txtCama.Name = "txtCama"
        Me.txtCama.Size = New System.Drawing.Size(153, 26)
        Me.txtCama.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(124, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 20)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Cama"
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Location = New System.Drawing.Point(105, 66)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(71, 20)
        Me.lblCodigo.TabIndex = 14
        Me.lblCodigo.Text = "Paciente"
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Red
        Me.btnCerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCerrar.Location = New System.Drawing.Point(345, 14)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(35, 36)
        Me.btnCerrar.TabIndex = 9
        Me.btnCerrar.Text = "X"
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(182, 156)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 28)
        Me.btnGuardar.TabIndex = 8
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'txtPaciente
        '
        Me.txtPaciente.Location = New System.Drawing.Point(182, 60)
        Me.txtPaciente.Name = "txtPaciente"
        Me.txtPaciente.Size = New System.Drawing.Size(153, 26)
        Me.txtPaciente.TabIndex = 1
        '
        'gestCamas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 669)
        Me.Controls.Add(Me.gbAsignacion)
        Me.Controls.Add(Me.pnlCamas)
        Me.Controls.Add(Me.pnlPacientes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gestCamas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión de camas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlPacientes.ResumeLayout(False)
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenu.ResumeLayout(False)
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        Me.pnlCamas.ResumeLayout(False)
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAsignacion.ResumeLayout(False)
        Me.gbAsignacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlPacientes As Panel
    Friend WithEvents dgvPacientes As DataGridView
    Friend WithEvents IdPaciente As DataGridViewTextBoxColumn
    Friend WithEvents Codigo As DataGridViewTextBoxColumn
    Friend WithEvents DPI As DataGridViewTextBoxColumn
    Friend WithEvents Nombre As DataGridViewTextBoxColumn
    Friend WithEvents Apellidos As DataGridViewTextBoxColumn
    Friend WithEvents fechaNac As DataGridViewTextBoxColumn
    Friend WithEvents IdCama As DataGridViewTextBoxColumn
    Friend WithEvents Cama As DataGridViewTextBoxColumn
    Friend WithEvents IdPlanta As DataGridViewTextBoxColumn
    Friend WithEvents Planta As DataGridViewTextBoxColumn
    Friend WithEvents fechaAsig As DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As DataGridViewTextBoxColumn
    Friend WithEvents gbBuscar As GroupBox
    Friend WithEvents txtDato As TextBox
    Friend WithEvents lblDato As Label
    Friend WithEvents pnlCamas As Panel
    Friend WithEvents dgvCamas As DataGridView
    Friend WithEvents IdCamaC As DataGridViewTextBoxColumn
    Friend WithEvents CamaC As DataGridViewTextBoxColumn
    Friend WithEvents IdPlantaC As DataGridViewTextBoxColumn
    Friend WithEvents PlantaC As DataGridViewTextBoxColumn
    Friend WithEvents EliminadoC As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtDatoC As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents msMenu As ContextMenuStrip
    Friend WithEvents EliminarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsignarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents bsCamas As BindingSource
    Friend WithEvents bsPacientes As BindingSource
    Friend WithEvents gbAsignacion As GroupBox
    Friend WithEvents dtAsignacion As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCama As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblCodigo As Label
    Friend WithEvents btnCerrar As Button
    Friend WithEvents btnGuardar As Button
    Friend WithEvents txtPaciente As TextBox
End Class
