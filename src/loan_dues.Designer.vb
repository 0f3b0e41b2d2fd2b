<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class loan_dues
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvDues = New System.Windows.Forms.DataGridView()
        CType(Me.dgvDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dgvDues.AllowUserToAddRows = False
        Me.dgvDues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDues.Name = "dgvDues"
        Me.dgvDues.ReadOnly = True
        Me.dgvDues.Size = New System.Drawing.Size(640, 400)
        Me.dgvDues.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.dgvDues)
        Me.Name = "loan_dues"
        Me.Text = "Dues On Loan"
        CType(Me.dgvDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvDues As System.Windows.Forms.DataGridView
End Class
