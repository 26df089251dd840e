<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mantMedicos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mantMedicos))
        Me.gbMedico = New System.Windows.Forms.GroupBox()
        Me.txtApellidos = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.txtCodigo = New System.Windows.Forms.TextBox()
        Me.pnlMedicos = New System.Windows.Forms.Panel()
        Me.dgvMedicos = New System.Windows.Forms.DataGridView()
        Me.IdMedico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apellidos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.msMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IngresarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.lblDato = New System.Windows.Forms.Label()
        Me.bsMedicos = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbMedico.SuspendLayout()
        Me.pnlMedicos.SuspendLayout()
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenu.SuspendLayout()
        Me.gbBuscar.SuspendLayout()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbMedico
        '
        Me.gbMedico.Controls.Add(Me.txtApellidos)
        Me.gbMedico.Controls.Add(Me.Label2)
        Me.gbMedico.Controls.Add(Me.txtNombre)
        Me.gbMedico.Controls.Add(Me.Label1)
        Me.gbMedico.Controls.Add(Me.lblCodigo)
        Me.gbMedico.Controls.Add(Me.btnCerrar)
        Me.gbMedico.Controls.Add(Me.btnGuardar)
        Me.gbMedico.Controls.Add(Me.txtCodigo)
        Me.gbMedico.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMedico.Location = New System.Drawing.Point(582, 12)
        Me.gbMedico.Name = "gbMedico"
        Me.gbMedico.Size = New System.Drawing.Size(386, 200)
        Me.gbMedico.TabIndex = 18
        Me.gbMedico.TabStop = False
        Me.gbMedico.Text = "Medico"
        Me.gbMedico.Visible = False
        '
        'txtApellidos
        '
        Me.txtApellidos.Location = New System.Drawing.Point(155, 124)
        Me.txtApellidos.Name = "txtApellidos"
        Me.txtApellidos.Size = New System.Drawing.Size(153, 26)
        Me.txtApellidos.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(76, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Apellidos"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(155, 92)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(153, 26)
        Me.txtNombre.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(84, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Nombre"
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Location = New System.Drawing.Point(90, 66)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(59, 20)
        Me.lblCodigo.TabIndex = 14
        Me.lblCodigo.Text = "Codigo"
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
        Me.btnGuardar.Location = New System.Drawing.Point(155, 156)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 28)
        Me.btnGuardar.TabIndex = 11
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(155, 60)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(153, 26)
        Me.txtCodigo.TabIndex = 1
        '
        'pnlMedicos
        '
        Me.pnlMedicos.Controls.Add(Me.dgvMedicos)
        Me.pnlMedicos.Controls.Add(Me.gbBuscar)
        Me.pnlMedicos.Location = New System.Drawing.Point(12, 12)
        Me.pnlMedicos.Name = "pnlMedicos"
        Me.pnlMedicos.Size = New System.Drawing.Size(564, 762)
        Me.pnlMedicos.TabIndex = 17
        '
        'dgvMedicos
        '
        Me.dgvMedicos.AllowUserToAddRows = False
        Me.dgvMedicos.AllowUserToDeleteRows = False
        Me.dgvMedicos.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvMedicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMedicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdMedico, Me.Codigo, Me.Nombre, Me.Apellidos, Me.Eliminado})
        Me.dgvMedicos.ContextMenuStrip = Me.msMenu
        Me.dgvMedicos.Location = New System.Drawing.Point(12, 74)
        Me.dgvMedicos.Name = "dgvMedicos"
        Me.dgvMedicos.ReadOnly = True
        Me.dgvMedicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMedicos.Size = New System.Drawing.Size(543, 649)
        Me.dgvMedicos.TabIndex = 1
        '
        'IdMedico
        '
        Me.IdMedico.DataPropertyName = "IdMedico"
        Me.IdMedico.Frozen = True
        Me.IdMedico.HeaderText = "IdMedico"
        Me.IdMedico.Name = "IdMedico"
        Me.IdMedico.ReadOnly = True
        Me.IdMedico.Visible = False
        '
        'Codigo
        '
        Me.Codigo.DataPropertyName = "Codigo"
        Me.Codigo.Frozen = True
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.ReadOnly = True
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "Nombre"
        Me.Nombre.Frozen = True
        Me.Nombre.HeaderText = "Nombre"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        '
        'Apellidos
        '
        Me.Apellidos.DataPropertyName = "Apellidos"
        Me.Apellidos.Frozen = True
        Me.Apellidos.HeaderText = "Apellidos"
        Me.Apellidos.Name = "Apellidos"
        Me.Apellidos.ReadOnly = True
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
        'mantMedicos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 771)
        Me.Controls.Add(Me.gbMedico)
        Me.Controls.Add(Me.pnlMedicos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mantMedicos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento de Medicos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbMedico.ResumeLayout(False)
        Me.gbMedico.PerformLayout()
        Me.pnlMedicos.ResumeLayout(False)
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenu.ResumeLayout(False)
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbMedico As System.Windows.Forms.GroupBox
    Friend WithEvents txtApellidos As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents txtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents pnlMedicos As System.Windows.Forms.Panel
    Friend WithEvents dgvMedicos As System.Windows.Forms.DataGridView
    Friend WithEvents gbBuscar As System.Windows.Forms.GroupBox
    Friend WithEvents txtDato As System.Windows.Forms.TextBox
    Friend WithEvents lblDato As System.Windows.Forms.Label
    Friend WithEvents IdMedico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apellidos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents msMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents IngresarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bsMedicos As System.Windows.Forms.BindingSource
End Class
