<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class depositor_list
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvDepositors = New System.Windows.Forms.DataGridView()
        CType(Me.dgvDepositors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dgvDepositors.AllowUserToAddRows = False
        Me.dgvDepositors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDepositors.Name = "dgvDepositors"
        Me.dgvDepositors.ReadOnly = True
        Me.dgvDepositors.Size = New System.Drawing.Size(640, 400)
        Me.dgvDepositors.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.dgvDepositors)
        Me.Name = "depositor_list"
        Me.Text = "List of Depositor"
        CType(Me.dgvDepositors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvDepositors As System.Windows.Forms.DataGridView
End Class
