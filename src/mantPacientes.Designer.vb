<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mantPacientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mantPacientes))
        Me.gbPaciente = New System.Windows.Forms.GroupBox()
        Me.dtAsignacion = New System.Windows.Forms.DateTimePicker()
        Me.dtNac = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCama = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtApellidos = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDPI = New System.Windows.Forms.TextBox()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.lblPlanta = New System.Windows.Forms.Label()
        Me.txtCodigo = New System.Windows.Forms.TextBox()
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
        Me.IngresarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.bsPacientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCamas = New System.Windows.Forms.BindingSource(Me.components)
        Me.errPacientes = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblDato = New System.Windows.Forms.Label()
        Me.txtDato = New System.Windows.Forms.TextBox()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.radioNombre = New System.Windows.Forms.RadioButton()
        Me.radioApellido = New System.Windows.Forms.RadioButton()
        Me.radioCodigo = New System.Windows.Forms.RadioButton()
        Me.radioDPI = New System.Windows.Forms.RadioButton()
        Me.gbPaciente.SuspendLayout()
        Me.pnlPacientes.SuspendLayout()
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenu.SuspendLayout()
        Me.pnlCamas.SuspendLayout()
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBuscar.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPaciente
        '
        Me.gbPaciente.Controls.Add(Me.dtAsignacion)
        Me.gbPaciente.Controls.Add(Me.dtNac)
        Me.gbPaciente.Controls.Add(Me.Label4)
        Me.gbPaciente.Controls.Add(Me.txtCama)
        Me.gbPaciente.Controls.Add(Me.Label5)
        Me.gbPaciente.Controls.Add(Me.Label3)
        Me.gbPaciente.Controls.Add(Me.txtApellidos)
        Me.gbPaciente.Controls.Add(Me.Label2)
        Me.gbPaciente.Controls.Add(Me.txtNombre)
        Me.gbPaciente.Controls.Add(Me.Label1)
        Me.gbPaciente.Controls.Add(Me.txtDPI)
        Me.gbPaciente.Controls.Add(Me.lblCodigo)
        Me.gbPaciente.Controls.Add(Me.btnCerrar)
        Me.gbPaciente.Controls.Add(Me.btnGuardar)
        Me.gbPaciente.Controls.Add(Me.lblPlanta)
        Me.gbPaciente.Controls.Add(Me.txtCodigo)
        Me.gbPaciente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPaciente.Location = New System.Drawing.Point(582, 12)
        Me.gbPaciente.Name = "gbPaciente"
        Me.gbPaciente.Size = New System.Drawing.Size(386, 347)
        Me.gbPaciente.TabIndex = 16
        Me.gbPaciente.TabStop = False
        Me.gbPaciente.Text = "Paciente"
        Me.gbPaciente.Visible = False
        '
        'dtAsignacion
        '
        Me.dtAsignacion.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtAsignacion.Location = New System.Drawing.Point(181, 252)
        Me.dtAsignacion.Name = "dtAsignacion"
        Me.dtAsignacion.Size = New System.Drawing.Size(152, 26)
        Me.dtAsignacion.TabIndex = 7
        '
        'dtNac
        '
        Me.dtNac.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtNac.Location = New System.Drawing.Point(183, 189)
        Me.dtNac.Name = "dtNac"
        Me.dtNac.Size = New System.Drawing.Size(152, 26)
        Me.dtNac.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 258)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Fecha de Asignacion"
        '
        'txtCama
        '
        Me.txtCama.Location = New System.Drawing.Point(182, 220)
        Me.txtCama.Name = "txtCama"
        Me.txtCama.Size = New System.Drawing.Size(153, 26)
        Me.txtCama.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(124, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 20)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Cama"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 194)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 20)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Fecha de Nacimiento"
        '
        'txtApellidos
        '
        Me.txtApellidos.Location = New System.Drawing.Point(182, 156)
        Me.txtApellidos.Name = "txtApellidos"
        Me.txtApellidos.Size = New System.Drawing.Size(153, 26)
        Me.txtApellidos.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(103, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Apellidos"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(182, 124)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(153, 26)
        Me.txtNombre.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(111, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Nombre"
        '
        'txtDPI
        '
        Me.txtDPI.Location = New System.Drawing.Point(182, 92)
        Me.txtDPI.Name = "txtDPI"
        Me.txtDPI.Size = New System.Drawing.Size(153, 26)
        Me.txtDPI.TabIndex = 2
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Location = New System.Drawing.Point(116, 66)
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
        Me.btnCerrar.TabIndex = 9
        Me.btnCerrar.Text = "X"
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(182, 284)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 28)
        Me.btnGuardar.TabIndex = 8
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'lblPlanta
        '
        Me.lblPlanta.AutoSize = True
        Me.lblPlanta.Location = New System.Drawing.Point(139, 98)
        Me.lblPlanta.Name = "lblPlanta"
        Me.lblPlanta.Size = New System.Drawing.Size(36, 20)
        Me.lblPlanta.TabIndex = 3
        Me.lblPlanta.Text = "DPI"
        '
        'txtCodigo
        '
        Me.txtCodigo.Location = New System.Drawing.Point(182, 60)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(153, 26)
        Me.txtCodigo.TabIndex = 1
        '
        'pnlPacientes
        '
        Me.pnlPacientes.Controls.Add(Me.dgvPacientes)
        Me.pnlPacientes.Controls.Add(Me.gbBuscar)
        Me.pnlPacientes.Location = New System.Drawing.Point(12, 12)
        Me.pnlPacientes.Name = "pnlPacientes"
        Me.pnlPacientes.Size = New System.Drawing.Size(564, 762)
        Me.pnlPacientes.TabIndex = 15
        '
        'dgvPacientes
        '
        Me.dgvPacientes.AllowUserToAddRows = False
        Me.dgvPacientes.AllowUserToDeleteRows = False
        Me.dgvPacientes.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPacientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPacientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPaciente, Me.Codigo, Me.DPI, Me.Nombre, Me.Apellidos, Me.fechaNac, Me.IdCama, Me.Cama, Me.IdPlanta, Me.Planta, Me.fechaAsig, Me.Eliminado})
        Me.dgvPacientes.ContextMenuStrip = Me.msMenu
        Me.dgvPacientes.Location = New System.Drawing.Point(12, 92)
        Me.dgvPacientes.Name = "dgvPacientes"
        Me.dgvPacientes.ReadOnly = True
        Me.dgvPacientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPacientes.Size = New System.Drawing.Size(543, 631)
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
        'pnlCamas
        '
        Me.pnlCamas.Controls.Add(Me.dgvCamas)
        Me.pnlCamas.Controls.Add(Me.GroupBox1)
        Me.pnlCamas.Location = New System.Drawing.Point(582, 365)
        Me.pnlCamas.Name = "pnlCamas"
        Me.pnlCamas.Size = New System.Drawing.Size(261, 762)
        Me.pnlCamas.TabIndex = 17
        Me.pnlCamas.Visible = False
        '
        'dgvCamas
        '
        Me.dgvCamas.AllowUserToAddRows = False
        Me.dgvCamas.AllowUserToDeleteRows = False
        Me.dgvCamas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvCamas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCamas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCamaC, Me.CamaC, Me.IdPlantaC, Me.PlantaC, Me.EliminadoC})
        Me.dgvCamas.ContextMenuStrip = Me.msMenu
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
        'errPacientes
        '
        Me.errPacientes.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.errPacientes.ContainerControl = Me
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
        'txtDato
        '
        Me.txtDato.Location = New System.Drawing.Point(61, 25)
        Me.txtDato.Name = "txtDato"
        Me.txtDato.Size = New System.Drawing.Size(476, 26)
        Me.txtDato.TabIndex = 1
        '
        'gbBuscar
        '
        Me.gbBuscar.Controls.Add(Me.radioDPI)
        Me.gbBuscar.Controls.Add(Me.radioCodigo)
        Me.gbBuscar.Controls.Add(Me.radioApellido)
        Me.gbBuscar.Controls.Add(Me.radioNombre)
        Me.gbBuscar.Controls.Add(Me.txtDato)
        Me.gbBuscar.Controls.Add(Me.lblDato)
        Me.gbBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBuscar.Location = New System.Drawing.Point(12, 3)
        Me.gbBuscar.Name = "gbBuscar"
        Me.gbBuscar.Size = New System.Drawing.Size(543, 83)
        Me.gbBuscar.TabIndex = 0
        Me.gbBuscar.TabStop = False
        Me.gbBuscar.Text = "Buscar por:"
        '
        'radioNombre
        '
        Me.radioNombre.AutoSize = True
        Me.radioNombre.Checked = True
        Me.radioNombre.Location = New System.Drawing.Point(61, 57)
        Me.radioNombre.Name = "radioNombre"
        Me.radioNombre.Size = New System.Drawing.Size(83, 24)
        Me.radioNombre.TabIndex = 2
        Me.radioNombre.TabStop = True
        Me.radioNombre.Text = "Nombre"
        Me.radioNombre.UseVisualStyleBackColor = True
        '
        'radioApellido
        '
        Me.radioApellido.AutoSize = True
        Me.radioApellido.Location = New System.Drawing.Point(150, 57)
        Me.radioApellido.Name = "radioApellido"
        Me.radioApellido.Size = New System.Drawing.Size(83, 24)
        Me.radioApellido.TabIndex = 3
        Me.radioApellido.Text = "Apellido"
        Me.radioApellido.UseVisualStyleBackColor = True
        '
        'radioCodigo
        '
        Me.radioCodigo.AutoSize = True
        Me.radioCodigo.Location = New System.Drawing.Point(239, 57)
        Me.radioCodigo.Name = "radioCodigo"
        Me.radioCodigo.Size = New System.Drawing.Size(77, 24)
        Me.radioCodigo.TabIndex = 4
        Me.radioCodigo.Text = "Codigo"
        Me.radioCodigo.UseVisualStyleBackColor = True
        '
        'radioDPI
        '
        Me.radioDPI.AutoSize = True
        Me.radioDPI.Location = New System.Drawing.Point(322, 57)
        Me.radioDPI.Name = "radioDPI"
        Me.radioDPI.Size = New System.Drawing.Size(54, 24)
        Me.radioDPI.TabIndex = 5
        Me.radioDPI.Text = "DPI"
        Me.radioDPI.UseVisualStyleBackColor = True
        '
        'mantPacientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1233, 716)
        Me.Controls.Add(Me.pnlCamas)
        Me.Controls.Add(Me.gbPaciente)
        Me.Controls.Add(Me.pnlPacientes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mantPacientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mantenimiento de Pacientes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbPaciente.ResumeLayout(False)
        Me.gbPaciente.PerformLayout()
        Me.pnlPacientes.ResumeLayout(False)
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenu.ResumeLayout(False)
        Me.pnlCamas.ResumeLayout(False)
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbPaciente As GroupBox
    Friend WithEvents lblCodigo As Label
    Friend WithEvents btnCerrar As Button
    Friend WithEvents btnGuardar As Button
    Friend WithEvents lblPlanta As Label
    Friend WithEvents txtCodigo As TextBox
    Friend WithEvents pnlPacientes As Panel
    Friend WithEvents dgvPacientes As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents txtApellidos As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNombre As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDPI As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtCama As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents dtAsignacion As DateTimePicker
    Friend WithEvents dtNac As DateTimePicker
    Friend WithEvents bsPacientes As BindingSource
    Friend WithEvents msMenu As ContextMenuStrip
    Friend WithEvents IngresarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EliminarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pnlCamas As Panel
    Friend WithEvents dgvCamas As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtDatoC As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents bsCamas As BindingSource
    Friend WithEvents IdCamaC As DataGridViewTextBoxColumn
    Friend WithEvents CamaC As DataGridViewTextBoxColumn
    Friend WithEvents IdPlantaC As DataGridViewTextBoxColumn
    Friend WithEvents PlantaC As DataGridViewTextBoxColumn
    Friend WithEvents EliminadoC As DataGridViewTextBoxColumn
    Friend WithEvents errPacientes As ErrorProvider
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
    Friend WithEvents radioDPI As RadioButton
    Friend WithEvents radioCodigo As RadioButton
    Friend WithEvents radioApellido As RadioButton
    Friend WithEvents radioNombre As RadioButton
    Friend WithEvents txtDato As TextBox
    Friend WithEvents lblDato As Label
End Class
