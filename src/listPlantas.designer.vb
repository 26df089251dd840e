<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listPlantas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(listPlantas))
        Me.dgvPlantas = New System.Windows.Forms.DataGridView()
        Me.IdPlanta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Planta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoCamas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eliminado = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsPlantas = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvPlantas
        '
        Me.dgvPlantas.AllowUserToAddRows = False
        Me.dgvPlantas.AllowUserToDeleteRows = False
        Me.dgvPlantas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvPlantas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPlantas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPlanta, Me.Planta, Me.NoCamas, Me.Eliminado})
        Me.dgvPlantas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPlantas.Location = New System.Drawing.Point(0, 0)
        Me.dgvPlantas.Name = "dgvPlantas"
        Me.dgvPlantas.ReadOnly = True
        Me.dgvPlantas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPlantas.Size = New System.Drawing.Size(800, 450)
        Me.dgvPlantas.TabIndex = 2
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
        'listPlantas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvPlantas)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "listPlantas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Plantas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvPlantas As DataGridView
    Friend WithEvents IdPlanta As DataGridViewTextBoxColumn
    Friend WithEvents Planta As DataGridViewTextBoxColumn
    Friend WithEvents NoCamas As DataGridViewTextBoxColumn
    Friend WithEvents Eliminado As DataGridViewTextBoxColumn
    Friend WithEvents bsPlantas As BindingSource
End Class
