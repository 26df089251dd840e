<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptVisitas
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
        Me.dgvVisitas = New System.Windows.Forms.DataGridView()
        Me.bsVisitas = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvVisitas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVisitas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvVisitas
        '
        Me.dgvVisitas.AllowUserToAddRows = False
        Me.dgvVisitas.AllowUserToDeleteRows = False
        Me.dgvVisitas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvVisitas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVisitas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvVisitas.Location = New System.Drawing.Point(0, 0)
        Me.dgvVisitas.Name = "dgvVisitas"
        Me.dgvVisitas.ReadOnly = True
        Me.dgvVisitas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVisitas.Size = New System.Drawing.Size(800, 450)
        Me.dgvVisitas.TabIndex = 0
        '
        'rptVisitas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvVisitas)
        Me.Name = "rptVisitas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de Visitas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvVisitas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVisitas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvVisitas As DataGridView
    Friend WithEvents bsVisitas As BindingSource
End Class
