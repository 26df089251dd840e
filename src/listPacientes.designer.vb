<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listPacientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(listPacientes))
        Me.dgvPacientes = New System.Windows.Forms.DataGridView()
        Me.bsPacientes = New System.Windows.Forms.BindingSource(Me.components)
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
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvPacientes
        '
        Me.dgvPacientes.AllowUserToAddRows = False
        Me.dgvPacientes.AllowUserToDeleteRows = False
        Me.dgvPacientes.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPacientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPacientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPaciente, Me.Codigo, Me.DPI, Me.Nombre, Me.Apellidos, Me.fechaNac, Me.IdCama, Me.Cama, Me.IdPlanta, Me.Planta, Me.fechaAsig, Me.Eliminado})
        Me.dgvPacientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPacientes.Location = New System.Drawing.Point(0, 0)
        Me.dgvPacientes.Name = "dgvPacientes"
        Me.dgvPacientes.ReadOnly = True
        Me.dgvPacientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPacientes.Size = New System.Drawing.Size(800, 450)
        Me.dgvPacientes.TabIndex = 2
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
        Me.fechaNac.HeaderText = "Fecha de Nacimiento"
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
        Me.fechaAsig.HeaderText = "Fecha Asignacion"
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
        'listPacientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvPacientes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "listPacientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Pacientes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvPacientes As DataGridView
    Friend WithEvents bsPacientes As BindingSource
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
End Class
