<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gestDiagnosticos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gestDiagnosticos))
        Me.pnlMedicos = New System.Windows.Forms.Panel()
        Me.dgvMedicos = New System.Windows.Forms.DataGridView()
        Me.IdMedico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApellidosM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EliminadoM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnCerrarM = New System.Windows.Forms.Button()
        Me.radioCodigoM = New System.Windows.Forms.RadioButton()
        Me.radioApellidoM = New System.Windows.Forms.RadioButton()
        Me.radioNombreM = New System.Windows.Forms.RadioButton()
        Me.txtDatoM = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlPacientes = New System.Windows.Forms.Panel()
        Me.dgvPacientes = New System.Windows.Forms.DataGridView()
        Me.IdPaciente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodigoP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApellidosP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaNac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cama = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPlanta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaAsig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbBuscar = New System.Windows.Forms.GroupBox()
        Me.btnCerrarP = New System.Windows.Forms.Button()
        Me.radioDPI = New System.Windows.Forms.RadioButton()
        Me.radioCodigo = New System.Windows.Forms.RadioButton()
        Me.radioApellido = New System.Windows.Forms.RadioButton()
        Me.radioNombre = New System.Windows.Forms.RadioButton()
        Me.txtDatoP = New System.Windows.Forms.TextBox()
        Me.lblDato = New System.Windows.Forms.Label()
        Me.gbVisita = New System.Windows.Forms.GroupBox()
        Me.dtVisita = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMedico = New System.Windows.Forms.TextBox()
        Me.lblCodigo = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.lblPlanta = New System.Windows.Forms.Label()
        Me.txtPaciente = New System.Windows.Forms.TextBox()
        Me.lblDiagnostico = New System.Windows.Forms.Label()
        Me.txtDiagnostico = New System.Windows.Forms.TextBox()
        Me.bsPacientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsMedicos = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlMedicos.SuspendLayout()
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlPacientes.SuspendLayout()
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBuscar.SuspendLayout()
        Me.gbVisita.SuspendLayout()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMedicos
        '
        Me.pnlMedicos.Controls.Add(Me.dgvMedicos)
        Me.pnlMedicos.Controls.Add(Me.GroupBox1)
        Me.pnlMedicos.Location = New System.Drawing.Point(339, 218)
        Me.pnlMedicos.Name = "pnlMedicos"
        Me.pnlMedicos.Size = New System.Drawing.Size(564, 288)
        Me.pnlMedicos.TabIndex = 22
        Me.pnlMedicos.Visible = False
        '
        'dgvMedicos
        '
        Me.dgvMedicos.AllowUserToAddRows = False
        Me.dgvMedicos.AllowUserToDeleteRows = False
        Me.dgvMedicos.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvMedicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMedicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdMedico, Me.CodigoM, Me.NombreM, Me.ApellidosM, Me.EliminadoM})
        Me.dgvMedicos.Location = New System.Drawing.Point(12, 99)
        Me.dgvMedicos.Name = "dgvMedicos"
        Me.dgvMedicos.ReadOnly = True
        Me.dgvMedicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMedicos.Size = New System.Drawing.Size(543, 178)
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
        'CodigoM
        '
        Me.CodigoM.DataPropertyName = "Codigo"
        Me.CodigoM.Frozen = True
        Me.CodigoM.HeaderText = "Codigo"
        Me.CodigoM.Name = "CodigoM"
        Me.CodigoM.ReadOnly = True
        '
        'NombreM
        '
        Me.NombreM.DataPropertyName = "Nombre"
        Me.NombreM.Frozen = True
        Me.NombreM.HeaderText = "Nombre"
        Me.NombreM.Name = "NombreM"
        Me.NombreM.ReadOnly = True
        '
        'ApellidosM
        '
        Me.ApellidosM.DataPropertyName = "Apellidos"
        Me.ApellidosM.Frozen = True
        Me.ApellidosM.HeaderText = "Apellidos"
        Me.ApellidosM.Name = "ApellidosM"
        Me.ApellidosM.ReadOnly = True
        '
        'EliminadoM
        '
        Me.EliminadoM.DataPropertyName = "Eliminado"
        Me.EliminadoM.Frozen = True
        Me.EliminadoM.HeaderText = "Eliminado"
        Me.EliminadoM.Name = "EliminadoM"
        Me.EliminadoM.ReadOnly = True
        Me.EliminadoM.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnCerrarM)
        Me.GroupBox1.Controls.Add(Me.radioCodigoM)
        Me.GroupBox1.Controls.Add(Me.radioApellidoM)
        Me.GroupBox1.Controls.Add(Me.radioNombreM)
        Me.GroupBox1.Controls.Add(Me.txtDatoM)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(543, 90)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buscar por:"
        '
        'btnCerrarM
        '
        Me.btnCerrarM.BackColor = System.Drawing.Color.Red
        Me.btnCerrarM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrarM.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCerrarM.Location = New System.Drawing.Point(502, 19)
        Me.btnCerrarM.Name = "btnCerrarM"
        Me.btnCerrarM.Size = New System.Drawing.Size(35, 36)
        Me.btnCerrarM.TabIndex = 8
        Me.btnCerrarM.Text = "X"
        Me.btnCerrarM.UseVisualStyleBackColor = False
        '
        'radioCodigoM
        '
        Me.radioCodigoM.AutoSize = True
        Me.radioCodigoM.Location = New System.Drawing.Point(239, 57)
        Me.radioCodigoM.Name = "radioCodigoM"
        Me.radioCodigoM.Size = New System.Drawing.Size(77, 24)
        Me.radioCodigoM.TabIndex = 7
        Me.radioCodigoM.Text = "Codigo"
        Me.radioCodigoM.UseVisualStyleBackColor = True
        '
        'radioApellidoM
        '
        Me.radioApellidoM.AutoSize = True
        Me.radioApellidoM.Location = New System.Drawing.Point(150, 57)
        Me.radioApellidoM.Name = "radioApellidoM"
        Me.radioApellidoM.Size = New System.Drawing.Size(83, 24)
        Me.radioApellidoM.TabIndex = 6
        Me.radioApellidoM.Text = "Apellido"
        Me.radioApellidoM.UseVisualStyleBackColor = True
        '
        'radioNombreM
        '
        Me.radioNombreM.AutoSize = True
        Me.radioNombreM.Checked = True
        Me.radioNombreM.Location = New System.Drawing.Point(61, 57)
        Me.radioNombreM.Name = "radioNombreM"
        Me.radioNombreM.Size = New System.Drawing.Size(83, 24)
        Me.radioNombreM.TabIndex = 5
        Me.radioNombreM.TabStop = True
        Me.radioNombreM.Text = "Nombre"
        Me.radioNombreM.UseVisualStyleBackColor = True
        '
        'txtDatoM
        '
        Me.txtDatoM.Location = New System.Drawing.Point(61, 25)
        Me.txtDatoM.Name = "txtDatoM"
        Me.txtDatoM.Size = New System.Drawing.Size(435, 26)
        Me.txtDatoM.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Dato:"
        '
        'pnlPacientes
        '
        Me.pnlPacientes.Controls.Add(Me.dgvPacientes)
        Me.pnlPacientes.Controls.Add(Me.gbBuscar)
        Me.pnlPacientes.Location = New System.Drawing.Point(339, 12)
        Me.pnlPacientes.Name = "pnlPacientes"
        Me.pnlPacientes.Size = New System.Drawing.Size(564, 200)
        Me.pnlPacientes.TabIndex = 21
        Me.pnlPacientes.Visible = False
        '
        'dgvPacientes
        '
        Me.dgvPacientes.AllowUserToAddRows = False
        Me.dgvPacientes.AllowUserToDeleteRows = False
        Me.dgvPacientes.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPacientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPacientes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPaciente, Me.CodigoP, Me.DPI, Me.NombreP, Me.ApellidosP, Me.fechaNac, Me.IdCama, Me.Cama, Me.IdPlanta, Me.Planta, Me.fechaAsig, Me.Eliminado})
        Me.dgvPacientes.Location = New System.Drawing.Point(12, 92)
        Me.dgvPacientes.Name = "dgvPacientes"
        Me.dgvPacientes.ReadOnly = True
        Me.dgvPacientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPacientes.Size = New System.Drawing.Size(543, 98)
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
        'CodigoP
        '
        Me.CodigoP.DataPropertyName = "Codigo"
        Me.CodigoP.HeaderText = "Codigo"
        Me.CodigoP.Name = "CodigoP"
        Me.CodigoP.ReadOnly = True
        '
        'DPI
        '
        Me.DPI.DataPropertyName = "DPI"
        Me.DPI.HeaderText = "DPI"
        Me.DPI.Name = "DPI"
        Me.DPI.ReadOnly = True
        '
        'NombreP
        '
        Me.NombreP.DataPropertyName = "Nombre"
        Me.NombreP.HeaderText = "Nombre"
        Me.NombreP.Name = "NombreP"
        Me.NombreP.ReadOnly = True
        '
        'ApellidosP
        '
        Me.ApellidosP.DataPropertyName = "Apellidos"
        Me.ApellidosP.HeaderText = "Apellidos"
        Me.ApellidosP.Name = "ApellidosP"
        Me.ApellidosP.ReadOnly = True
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
        'gbBuscar
        '
        Me.gbBuscar.Controls.Add(Me.btnCerrarP)
        Me.gbBuscar.Controls.Add(Me.radioDPI)
        Me.gbBuscar.Controls.Add(Me.radioCodigo)
        Me.gbBuscar.Controls.Add(Me.radioApellido)
        Me.gbBuscar.Controls.Add(Me.radioNombre)
        Me.gbBuscar.Controls.Add(Me.txtDatoP)
        Me.gbBuscar.Controls.Add(Me.lblDato)
        Me.gbBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBuscar.Location = New System.Drawing.Point(12, 3)
        Me.gbBuscar.Name = "gbBuscar"
        Me.gbBuscar.Size = New System.Drawing.Size(543, 83)
        Me.gbBuscar.TabIndex = 0
        Me.gbBuscar.TabStop = False
        Me.gbBuscar.Text = "Buscar por:"
        '
        'btnCerrarP
        '
        Me.btnCerrarP.BackColor = System.Drawing.Color.Red
        Me.btnCerrarP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrarP.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCerrarP.Location = New System.Drawing.Point(502, 19)
        Me.btnCerrarP.Name = "btnCerrarP"
        Me.btnCerrarP.Size = New System.Drawing.Size(35, 36)
        Me.btnCerrarP.TabIndex = 6
        Me.btnCerrarP.Text = "X"
        Me.btnCerrarP.UseVisualStyleBackColor = False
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
        'txtDatoP
        '
        Me.txtDatoP.Location = New System.Drawing.Point(61, 25)
        Me.txtDatoP.Name = "txtDatoP"
        Me.txtDatoP.Size = New System.Drawing.Size(435, 26)
        Me.txtDatoP.TabIndex = 1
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
        'gbVisita
        '
        Me.gbVisita.Controls.Add(Me.dtVisita)
        Me.gbVisita.Controls.Add(Me.Label3)
        Me.gbVisita.Controls.Add(Me.txtMedico)
        Me.gbVisita.Controls.Add(Me.lblCodigo)
        Me.gbVisita.Controls.Add(Me.btnCerrar)
        Me.gbVisita.Controls.Add(Me.btnGuardar)
        Me.gbVisita.Controls.Add(Me.lblPlanta)
        Me.gbVisita.Controls.Add(Me.txtPaciente)
        Me.gbVisita.Controls.Add(Me.lblDiagnostico)
        Me.gbVisita.Controls.Add(Me.txtDiagnostico)
        Me.gbVisita.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbVisita.Location = New System.Drawing.Point(12, 12)
        Me.gbVisita.Name = "gbVisita"
        Me.gbVisita.Size = New System.Drawing.Size(321, 232)
        Me.gbVisita.TabIndex = 20
        Me.gbVisita.TabStop = False
        Me.gbVisita.Text = "Diagnosticos"
        '
        'dtVisita
        '
        Me.dtVisita.Location = New System.Drawing.Point(99, 66)
        Me.dtVisita.Name = "dtVisita"
        Me.dtVisita.Size = New System.Drawing.Size(152, 26)
        Me.dtVisita.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(38, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 20)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Fecha"
        '
        'txtMedico
        '
        Me.txtMedico.Location = New System.Drawing.Point(98, 130)
        Me.txtMedico.Name = "txtMedico"
        Me.txtMedico.Size = New System.Drawing.Size(153, 26)
        Me.txtMedico.TabIndex = 2
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Location = New System.Drawing.Point(33, 136)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(60, 20)
        Me.lblCodigo.TabIndex = 14
        Me.lblCodigo.Text = "Medico"
        '
        'btnCerrar
        '
        Me.btnCerrar.BackColor = System.Drawing.Color.Red
        Me.btnCerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCerrar.Location = New System.Drawing.Point(261, 13)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(35, 36)
        Me.btnCerrar.TabIndex = 4
        Me.btnCerrar.Text = "X"
        Me.btnCerrar.UseVisualStyleBackColor = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Location = New System.Drawing.Point(98, 194)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(153, 28)
        Me.btnGuardar.TabIndex = 5
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'lblPlanta
        '
        Me.lblPlanta.AutoSize = True
        Me.lblPlanta.Location = New System.Drawing.Point(21, 104)
        Me.lblPlanta.Name = "lblPlanta"
        Me.lblPlanta.Size = New System.Drawing.Size(71, 20)
        Me.lblPlanta.TabIndex = 3
        Me.lblPlanta.Text = "Paciente"
        '
        'txtPaciente
        '
        Me.txtPaciente.Location = New System.Drawing.Point(98, 98)
        Me.txtPaciente.Name = "txtPaciente"
        Me.txtPaciente.Size = New System.Drawing.Size(153, 26)
        Me.txtPaciente.TabIndex = 1
        '
        'lblDiagnostico
        '
        Me.lblDiagnostico.AutoSize = True
        Me.lblDiagnostico.Location = New System.Drawing.Point(2, 168)
        Me.lblDiagnostico.Name = "lblDiagnostico"
        Me.lblDiagnostico.Size = New System.Drawing.Size(92, 20)
        Me.lblDiagnostico.TabIndex = 21
        Me.lblDiagnostico.Text = "Diagnostico"
        '
        'txtDiagnostico
        '
        Me.txtDiagnostico.Location = New System.Drawing.Point(98, 162)
        Me.txtDiagnostico.Name = "txtDiagnostico"
        Me.txtDiagnostico.Size = New System.Drawing.Size(153, 26)
        Me.txtDiagnostico.TabIndex = 3
        '
        'gestDiagnosticos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.pnlMedicos)
        Me.Controls.Add(Me.pnlPacientes)
        Me.Controls.Add(Me.gbVisita)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "gestDiagnosticos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestión de diagnosticos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlMedicos.ResumeLayout(False)
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlPacientes.ResumeLayout(False)
        CType(Me.dgvPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBuscar.ResumeLayout(False)
        Me.gbBuscar.PerformLayout()
        Me.gbVisita.ResumeLayout(False)
        Me.gbVisita.PerformLayout()
        CType(Me.bsPacientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlMedicos As Panel
    Friend WithEvents dgvMedicos As DataGridView
    Friend WithEvents IdMedico As DataGridViewTextBoxColumn
    Friend WithEvents CodigoM As DataGridViewTextBoxColumn
    Friend WithEvents NombreM As DataGridViewTextBoxColumn
    Friend WithEvents ApellidosM As DataGridViewTextBoxColumn
    Friend WithEvents EliminadoM As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnCerrarM As Button
    Friend WithEvents radioCodigoM As RadioButton
    Friend WithEvents radioApellidoM As RadioButton
    Friend WithEvents radioNombreM As RadioButton
    Friend WithEvents txtDatoM As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents pnlPacientes As Panel
    Friend WithEvents dgvPacientes As DataGridView
    Friend WithEvents IdPaciente As DataGridViewTextBoxColumn
    Friend WithEvents CodigoP As DataGridViewTextBoxColumn
    Friend WithEvents DPI As DataGridViewTextBoxColumn
    Friend WithEvents NombreP As DataGridViewTextBoxColumn
    Friend WithEvents ApellidosP As DataGridViewTextBoxColumn
    Friend WithEvents fechaNac As DataGridViewTextBoxColumn
    Friend WithEvents IdCama As DataGridViewTextBoxColumn
    Friend WithEvents Cama As DataGridViewTextBoxColumn
    Friend WithEvents IdPlanta As DataGridViewTextBoxColumn
    Friend WithEvents Planta As DataGridViewTextBoxColumn
    Friend WithEvents fechaAsig As DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As DataGridViewTextBoxColumn
    Friend WithEvents gbBuscar As GroupBox
    Friend WithEvents btnCerrarP As Button
    Friend WithEvents radioDPI As RadioButton
    Friend WithEvents radioCodigo As RadioButton
    Friend WithEvents radioApellido As RadioButton
    Friend WithEvents radioNombre As RadioButton
    Friend WithEvents txtDatoP As TextBox
    Friend WithEvents lblDato As Label
    Friend WithEvents gbVisita As GroupBox
    Friend WithEvents dtVisita As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents txtMedico As TextBox
    Friend WithEvents lblCodigo As Label
    Friend WithEvents btnCerrar As Button
    Friend WithEvents btnGuardar As Button
    Friend WithEvents lblPlanta As Label
    Friend WithEvents txtPaciente As TextBox
    Friend WithEvents lblDiagnostico As Label
    Friend WithEvents txtDiagnostico As TextBox
    Friend WithEvents bsPacientes As BindingSource
    Friend WithEvents bsMedicos As BindingSource
End Class
