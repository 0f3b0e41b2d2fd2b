<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cs_flo_stmnt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvCashFlow = New System.Windows.Forms.DataGridView()
        CType(Me.dgvCashFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dgvCashFlow.AllowUserToAddRows = False
        Me.dgvCashFlow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCashFlow.Name = "dgvCashFlow"
        Me.dgvCashFlow.ReadOnly = True
        Me.dgvCashFlow.Size = New System.Drawing.Size(640, 400)
        Me.dgvCashFlow.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.dgvCashFlow)
        Me.Name = "cs_flo_stmnt"
        Me.Text = "Cash Flow Statement"
        CType(Me.dgvCashFlow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvCashFlow As System.Windows.Forms.DataGridView
End Class
