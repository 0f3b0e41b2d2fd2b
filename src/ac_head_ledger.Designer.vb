<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ac_head_ledger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboHead = New System.Windows.Forms.ComboBox()
        Me.dgvLedger = New System.Windows.Forms.DataGridView()
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.cboHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHead.FormattingEnabled = True
        Me.cboHead.Name = "cboHead"
        Me.cboHead.Size = New System.Drawing.Size(640, 21)
        Me.cboHead.TabIndex = 0
        Me.dgvLedger.AllowUserToAddRows = False
        Me.dgvLedger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLedger.Name = "dgvLedger"
        Me.dgvLedger.ReadOnly = True
        Me.dgvLedger.Size = New System.Drawing.Size(640, 379)
        Me.dgvLedger.TabIndex = 1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.dgvLedger)
        Me.Controls.Add(Me.cboHead)
        Me.Name = "ac_head_ledger"
        Me.Text = "Ledger"
        CType(Me.dgvLedger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboHead As System.Windows.Forms.ComboBox
    Friend WithEvents dgvLedger As System.Windows.Forms.DataGridView
End Class
