<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class mantCamas
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mantCamas))
        Me.gbCama = New System.Windows.Forms.GroupBox()
        Me.cmbPlantas = New System.Windows.Forms.ComboBox()
        Me.lblCama = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.lblPlanta = New System.Windows.Forms.Label()
        Me.txtCama = New System.Windows.Forms.TextBox()
        Me.pnlCamas = New System.Windows.Forms.Panel()
        Me.dgvCamas = New System.Windows.Forms.DataGridView()
        Me.IdCama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPlanta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.msMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IngresarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.lblDato = New System.Windows.Forms.Label()
        Me.bsCamas = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvPlantas = New System.Windows.Forms.DataGridView()
        Me.IdPlantaP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlantaP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoCamas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsPlantas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbCama.SuspendLayout()
        Me.pnlCamas.SuspendLayout()
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenu.SuspendLayout()
        Me.gbBuscar.SuspendLayout()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbCama
        '
        Me.gbCama.Controls.Add(Me.cmbPlantas)
        Me.gbCama.Controls.Add(Me.lblCama)
        Me.gbCama.Controls.Add(Me.btnCerrar)
        Me.gbCama.Controls.Add(Me.btnGuardar)
        Me.gbCama.Controls.Add(Me.lblPlanta)
        Me.gbCama.Controls.Add(Me.txtCama)
        Me.gbCama.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCama.Location = New System.Drawing.Point(582, 12)
        Me.gbCama.Name = "gbCama"
        Me.gbCama.Size = New System.Drawing.Size(386, 184)
        Me.gbCama.TabIndex = 14
        Me.gbCama.TabStop = False
        Me.gbCama.Text = "Cama"
        Me.gbCama.Visible = False
        '
        'cmbPlantas
        '
        Me.cmbPlantas.FormattingEnabled = True
        Me.cmbPlantas.Location = New System.Drawing.Point(155, 93)
        Me.cmbPlantas.Name = "cmbPlantas"
        Me.cmbPlantas.Size = New System.Drawing.Size(153, 28)
        Me.cmbPlantas.TabIndex = 2
        '
        'lblCama
        '
        Me.lblCama.AutoSize = True
        Me.lblCama.Location = New System.Drawing.Point(95, 66)
        Me.lblCama.Name = "lblCama"
        Me.lblCama.Size = New System.Drawing.Size(51, 20)
        Me.lblCama.TabIndex = 14
        Me.lblCama.Text = "Cama"
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Red
        Me.btnCerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCerrar.Location = New System.Drawing.Point(345, 14)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(35, 36)
        Me.btnCerrar.TabIndex = 12
        Me.btnCerrar.Text = "X"
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(155, 124)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 28)
        Me.btnGuardar.TabIndex = 11
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'lblPlanta
        '
        Me.lblPlanta.AutoSize = True
        Me.lblPlanta.Location = New System.Drawing.Point(95, 101)
        Me.lblPlanta.Name = "lblPlanta"
        Me.lblPlanta.Size = New System.Drawing.Size(54, 20)
        Me.lblPlanta.TabIndex = 3
        Me.lblPlanta.Text = "Planta"
        '
        'txtCama
        '
        Me.txtCama.Location = New System.Drawing.Point(155, 60)
        Me.txtCama.Name = "txtCama"
        Me.txtCama.Size = New System.Drawing.Size(153, 26)
        Me.txtCama.TabIndex = 1
        '
        'pnlCamas
        '
        Me.pnlCamas.Controls.Add(Me.dgvCamas)
        Me.pnlCamas.Controls.Add(Me.gbBuscar)
        Me.pnlCamas.Location = New System.Drawing.Point(12, 12)
        Me.pnlCamas.Name = "pnlCamas"
        Me.pnlCamas.Size = New System.Drawing.Size(564, 762)
        Me.pnlCamas.TabIndex = 13
        '
        'dgvCamas
        '
        Me.dgvCamas.AllowUserToAddRows = False
        Me.dgvCamas.AllowUserToDeleteRows = False
        Me.dgvCamas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvCamas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCamas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCama, Me.Cama, Me.IdPlanta, Me.Planta, Me.Eliminado})
        Me.dgvCamas.ContextMenuStrip = Me.msMenu
        Me.dgvCamas.Location = New System.Drawing.Point(12, 74)
        Me.dgvCamas.Name = "dgvCamas"
        Me.dgvCamas.ReadOnly = True
        Me.dgvCamas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCamas.Size = New System.Drawing.Size(543, 649)
        Me.dgvCamas.TabIndex = 1
        '
        'IdCama
        '
        Me.IdCama.DataPropertyName = "IdCama"
        Me.IdCama.Frozen = True
        Me.IdCama.HeaderText = "IdCama"
        Me.IdCama.Name = "IdCama"
        Me.IdCama.ReadOnly = True
        Me.IdCama.Visible = False
        '
        'Cama
        '
        Me.Cama.DataPropertyName = "Cama"
        Me.Cama.Frozen = True
        Me.Cama.HeaderText = "Cama"
        Me.Cama.Name = "Cama"
        Me.Cama.ReadOnly = True
        '
        'IdPlanta
        '
        Me.IdPlanta.DataPropertyName = "IdPlanta"
        Me.IdPlanta.Frozen = True
        Me.IdPlanta.HeaderText = "IdPlanta"
        Me.IdPlanta.Name = "IdPlanta"
        Me.IdPlanta.ReadOnly = True
        Me.IdPlanta.Visible = False
        '
        'Planta
        '
        Me.Planta.DataPropertyName = "Planta"
        Me.Planta.Frozen = True
        Me.Planta.HeaderText = "Planta"
        Me.Planta.Name = "Planta"
        Me.Planta.ReadOnly = True
        '
        'Eliminado
        '
        Me.Eliminado.DataPropertyName = "Eliminado"
        Me.Eliminado.Frozen = True
        Me.Eliminado.HeaderText = "Eliminado"
        Me.Eliminado.Name = "Eliminado"
        Me.Eliminado.ReadOnly = True
        Me.Eliminado.Visible = False
        '
        'msMenu
        '
        Me.msMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IngresarToolStripMenuItem, Me.EditarToolStripMenuItem, Me.EliminarToolStripMenuItem})
        Me.msMenu.Name = "msMenu"
        Me.msMenu.Size = New System.Drawing.Size(118, 70)
        '
        'IngresarToolStripMenuItem
        '
        Me.IngresarToolStripMenuItem.Name = "IngresarToolStripMenuItem"
        Me.IngresarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.IngresarToolStripMenuItem.Text = "Ingresar"
        '
        'EditarToolStripMenuItem
        '
        Me.EditarToolStripMenuItem.Name = "EditarToolStripMenuItem"
        Me.EditarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EditarToolStripMenuItem.Text = "Editar"
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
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
        'dgvPlantas
        '
        Me.dgvPlantas.AllowUserToAddRows = False
        Me.dgvPlantas.AllowUserToDeleteRows = False
        Me.dgvPlantas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPlantas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPlantas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPlantaP, Me.PlantaP, Me.NoCamas, Me.DataGridViewTextBoxColumn2})
        Me.dgvPlantas.ContextMenuStrip = Me.msMenu
        Me.dgvPlantas.Location = New System.Drawing.Point(645, 215)
        Me.dgvPlantas.Name = "dgvPlantas"
        Me.dgvPlantas.ReadOnly = True
        Me.dgvPlantas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPlantas.Size = New System.Drawing.Size(141, 408)
        Me.dgvPlantas.TabIndex = 15
        Me.dgvPlantas.Visible = False
        '
        'IdPlantaP
        '
        Me.IdPlantaP.DataPropertyName = "IdPlanta"
        Me.IdPlantaP.Frozen = True
        Me.IdPlantaP.HeaderText = "IdPlanta"
        Me.IdPlantaP.Name = "IdPlantaP"
        Me.IdPlantaP.ReadOnly = True
        Me.IdPlantaP.Visible = False
        '
        'PlantaP
        '
        Me.PlantaP.DataPropertyName = "Planta"
        Me.PlantaP.Frozen = True
        Me.PlantaP.HeaderText = "Planta"
        Me.PlantaP.Name = "PlantaP"
        Me.PlantaP.ReadOnly = True
        '
        'NoCamas
        '
        Me.NoCamas.DataPropertyName = "NoCamas"
        Me.NoCamas.Frozen = True
        Me.NoCamas.HeaderText = "NoCamas"
        Me.NoCamas.Name = "NoCamas"
        Me.NoCamas.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Eliminado"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Eliminado"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'mantCamas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 635)
        Me.Controls.Add(Me.dgvPlantas)
        Me.Controls.Add(Me.gbCama)
        Me.Controls.Add(Me.pnlCamas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mantCamas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento de Camas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbCama.ResumeLayout(False)
        Me.gbCama.PerformLayout()
        Me.pnlCamas.ResumeLayout(False)
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenu.ResumeLayout(False)
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbCama As GroupBox
    Friend WithEvents lblCama As Label
    Friend WithEvents btnCerrar As Button
    Friend WithEvents btnGuardar As Button
    Friend WithEvents lblPlanta As Label
    Friend WithEvents txtCama As TextBox
    Friend WithEvents pnlCamas As Panel
    Friend WithEvents dgvCamas As DataGridView
    Friend WithEvents gbBuscar As GroupBox
    Friend WithEvents txtDato As TextBox
    Friend WithEvents lblDato As Label
    Friend WithEvents msMenu As ContextMenuStrip
    Friend WithEvents IngresarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EliminarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents bsCamas As BindingSource
    Friend WithEvents dgvPlantas As DataGridView
    Friend WithEvents bsPlantas As BindingSource
    Friend WithEvents cmbPlantas As ComboBox
    Friend WithEvents IdCama As DataGridViewTextBoxColumn
    Friend WithEvents Cama As DataGridViewTextBoxColumn
    Friend WithEvents IdPlanta As DataGridViewTextBoxColumn
    Friend WithEvents Planta As DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As DataGridViewTextBoxColumn
    Friend WithEvents IdPlantaP As DataGridViewTextBoxColumn
    Friend WithEvents PlantaP As DataGridViewTextBoxColumn
    Friend WithEvents NoCamas As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
End Class
