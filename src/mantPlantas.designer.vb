<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mantPlantas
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mantPlantas))
        Me.gbPlanta = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNoCamas = New System.Windows.Forms.TextBox()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.lblPlanta = New System.Windows.Forms.Label()
        Me.txtPlanta = New System.Windows.Forms.TextBox()
        Me.pnlPlantas = New System.Windows.Forms.Panel()
        Me.dgvPlantas = New System.Windows.Forms.DataGridView()
        Me.IdPlanta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoCamas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.msMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IngresarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.lblDato = New System.Windows.Forms.Label()
        Me.bsPlantas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbPlanta.SuspendLayout()
        Me.pnlPlantas.SuspendLayout()
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenu.SuspendLayout()
        Me.gbBuscar.SuspendLayout()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbPlanta
        '
        Me.gbPlanta.Controls.Add(Me.Label1)
        Me.gbPlanta.Controls.Add(Me.txtNoCamas)
        Me.gbPlanta.Controls.Add(Me.btnCerrar)
        Me.gbPlanta.Controls.Add(Me.btnGuardar)
        Me.gbPlanta.Controls.Add(Me.lblPlanta)
        Me.gbPlanta.Controls.Add(Me.txtPlanta)
        Me.gbPlanta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPlanta.Location = New System.Drawing.Point(582, 12)
        Me.gbPlanta.Name = "gbPlanta"
        Me.gbPlanta.Size = New System.Drawing.Size(386, 168)
        Me.gbPlanta.TabIndex = 10
        Me.gbPlanta.TabStop = False
        Me.gbPlanta.Text = "Planta"
        Me.gbPlanta.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(77, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "# Camas"
        '
        'txtNoCamas
        '
        Me.txtNoCamas.Location = New System.Drawing.Point(155, 92)
        Me.txtNoCamas.Name = "txtNoCamas"
        Me.txtNoCamas.Size = New System.Drawing.Size(153, 26)
        Me.txtNoCamas.TabIndex = 2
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
        Me.lblPlanta.Location = New System.Drawing.Point(95, 63)
        Me.lblPlanta.Name = "lblPlanta"
        Me.lblPlanta.Size = New System.Drawing.Size(54, 20)
        Me.lblPlanta.TabIndex = 3
        Me.lblPlanta.Text = "Planta"
        '
        'txtPlanta
        '
        Me.txtPlanta.Location = New System.Drawing.Point(155, 60)
        Me.txtPlanta.Name = "txtPlanta"
        Me.txtPlanta.Size = New System.Drawing.Size(153, 26)
        Me.txtPlanta.TabIndex = 1
        '
        'pnlPlantas
        '
        Me.pnlPlantas.Controls.Add(Me.dgvPlantas)
        Me.pnlPlantas.Controls.Add(Me.gbBuscar)
        Me.pnlPlantas.Location = New System.Drawing.Point(12, 12)
        Me.pnlPlantas.Name = "pnlPlantas"
        Me.pnlPlantas.Size = New System.Drawing.Size(564, 726)
        Me.pnlPlantas.TabIndex = 9
        '
        'dgvPlantas
        '
        Me.dgvPlantas.AllowUserToAddRows = False
        Me.dgvPlantas.AllowUserToDeleteRows = False
        Me.dgvPlantas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPlantas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPlantas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPlanta, Me.Planta, Me.NoCamas, Me.Eliminado})
        Me.dgvPlantas.ContextMenuStrip = Me.msMenu
        Me.dgvPlantas.Location = New System.Drawing.Point(12, 74)
        Me.dgvPlantas.Name = "dgvPlantas"
        Me.dgvPlantas.ReadOnly = True
        Me.dgvPlantas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPlantas.Size = New System.Drawing.Size(543, 649)
        Me.dgvPlantas.TabIndex = 1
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
        'NoCamas
        '
        Me.NoCamas.DataPropertyName = "NoCamas"
        Me.NoCamas.Frozen = True
        Me.NoCamas.HeaderText = "NoCamas"
        Me.NoCamas.Name = "NoCamas"
        Me.NoCamas.ReadOnly = True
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
        'mantPlantas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1248, 749)
        Me.Controls.Add(Me.gbPlanta)
        Me.Controls.Add(Me.pnlPlantas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mantPlantas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento de Plantas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbPlanta.ResumeLayout(False)
        Me.gbPlanta.PerformLayout()
        Me.pnlPlantas.ResumeLayout(False)
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenu.ResumeLayout(False)
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPlanta As GroupBox
    Friend WithEvents btnCerrar As Button
    Friend WithEvents btnGuardar As Button
    Friend WithEvents lblPlanta As Label
    Friend WithEvents txtPlanta As TextBox
    Friend WithEvents pnlPlantas As Panel
    Friend WithEvents dgvPlantas As DataGridView
    Friend WithEvents gbBuscar As GroupBox
    Friend WithEvents txtDato As TextBox
    Friend WithEvents lblDato As Label
    Friend WithEvents IdPlanta As DataGridViewTextBoxColumn
    Friend WithEvents Planta As DataGridViewTextBoxColumn
    Friend WithEvents NoCamas As DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As DataGridViewTextBoxColumn
    Friend WithEvents msMenu As ContextMenuStrip
    Friend WithEvents IngresarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EliminarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents bsPlantas As BindingSource
    Friend WithEvents Label1 As Label
    Friend WithEvents txtNoCamas As TextBox
End Class
