<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCamas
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
        Me.dgvCamas = New System.Windows.Forms.DataGridView()
        Me.bsCamas = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCamas
        '
        Me.dgvCamas.AllowUserToAddRows = False
        Me.dgvCamas.AllowUserToDeleteRows = False
        Me.dgvCamas.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.dgvCamas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCamas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCamas.Location = New System.Drawing.Point(0, 0)
        Me.dgvCamas.Name = "dgvCamas"
        Me.dgvCamas.ReadOnly = True
        Me.dgvCamas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCamas.Size = New System.Drawing.Size(800, 450)
        Me.dgvCamas.TabIndex = 0
        '
        'rptCamas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.dgvCamas)
        Me.Name = "rptCamas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de Camas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvCamas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCamas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvCamas As DataGridView
    Friend WithEvents bsCamas As BindingSource
End Class
