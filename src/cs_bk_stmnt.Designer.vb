<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cs_bk_stmnt
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvCashBook = New System.Windows.Forms.DataGridView()
        CType(Me.dgvCashBook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dgvCashBook.AllowUserToAddRows = False
        Me.dgvCashBook.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCashBook.Name = "dgvCashBook"
        Me.dgvCashBook.ReadOnly = True
        Me.dgvCashBook.Size = New System.Drawing.Size(640, 400)
        Me.dgvCashBook.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.dgvCashBook)
        Me.Name = "cs_bk_stmnt"
        Me.Text = "Cash Book Statement"
        CType(Me.dgvCashBook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvCashBook As System.Windows.Forms.DataGridView
End Class
