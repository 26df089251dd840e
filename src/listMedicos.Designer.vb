<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listMedicos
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
        Me.dgvMedicos = New System.Windows.Forms.DataGridView()
        Me.bsMedicos = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvMedicos
        '
        Me.dgvMedicos.AllowUserToAddRows = False
        Me.dgvMedicos.AllowUserToDeleteRows = False
        Me.dgvMedicos.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvMedicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMedicos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMedicos.Location = New System.Drawing.Point(0, 0)
        Me.dgvMedicos.Name = "dgvMedicos"
        Me.dgvMedicos.ReadOnly = True
        Me.dgvMedicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMedicos.Size = New System.Drawing.Size(800, 450)
        Me.dgvMedicos.TabIndex = 0
        '
        'listMedicos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvMedicos)
        Me.Name = "listMedicos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Listado de Medicos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMedicos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvMedicos As DataGridView
    Friend WithEvents bsMedicos As BindingSource
End Class
