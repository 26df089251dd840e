<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDiagnosticosMedico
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
        Me.dgvDiagnosticos = New System.Windows.Forms.DataGridView()
        Me.bsDiagnosticos = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvDiagnosticos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDiagnosticos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvDiagnosticos
        '
        Me.dgvDiagnosticos.AllowUserToAddRows = False
        Me.dgvDiagnosticos.AllowUserToDeleteRows = False
        Me.dgvDiagnosticos.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvDiagnosticos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDiagnosticos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDiagnosticos.Location = New System.Drawing.Point(0, 0)
        Me.dgvDiagnosticos.Name = "dgvDiagnosticos"
        Me.dgvDiagnosticos.ReadOnly = True
        Me.dgvDiagnosticos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDiagnosticos.Size = New System.Drawing.Size(800, 450)
        Me.dgvDiagnosticos.TabIndex = 0
        '
        'rptDiagnosticosMedico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvDiagnosticos)
        Me.Name = "rptDiagnosticosMedico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de Diagnosticos por Medico"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvDiagnosticos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDiagnosticos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvDiagnosticos As DataGridView
    Friend WithEvents bsDiagnosticos As BindingSource
End Class
