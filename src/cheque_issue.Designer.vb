<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cheque_issue
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAcNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLeaves = New System.Windows.Forms.TextBox()
        Me.btnIssue = New System.Windows.Forms.Button()
        Me.dgvCheques = New System.Windows.Forms.DataGridView()
        CType(Me.dgvCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account No."
        Me.txtAcNo.Location = New System.Drawing.Point(120, 12)
        Me.txtAcNo.Name = "txtAcNo"
        Me.txtAcNo.Size = New System.Drawing.Size(200, 20)
        Me.txtAcNo.TabIndex = 1
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Leaves"
        Me.txtLeaves.Location = New System.Drawing.Point(120, 42)
        Me.txtLeaves.Name = "txtLeaves"
        Me.txtLeaves.Size = New System.Drawing.Size(200, 20)
        Me.txtLeaves.TabIndex = 3
        Me.btnIssue.Location = New System.Drawing.Point(120, 72)
        Me.btnIssue.Name = "btnIssue"
        Me.btnIssue.Size = New System.Drawing.Size(75, 23)
        Me.btnIssue.TabIndex = 4
        Me.btnIssue.Text = "Issue"
        Me.btnIssue.UseVisualStyleBackColor = True
        Me.dgvCheques.AllowUserToAddRows = False
        Me.dgvCheques.AllowUserToDeleteRows = False
        Me.dgvCheques.Location = New System.Drawing.Point(12, 102)
        Me.dgvCheques.Name = "dgvCheques"
        Me.dgvCheques.ReadOnly = True
        Me.dgvCheques.Size = New System.Drawing.Size(436, 186)
        Me.dgvCheques.TabIndex = 5
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.Controls.Add(Me.dgvCheques)
        Me.Controls.Add(Me.btnIssue)
        Me.Controls.Add(Me.txtLeaves)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAcNo)
        Me.Controls.Add(Me.Label1)
        Me.Name = "cheque_issue"
        Me.Text = "Cheque Book Issue"
        CType(Me.dgvCheques, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAcNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLeaves As System.Windows.Forms.TextBox
    Friend WithEvents btnIssue As System.Windows.Forms.Button
    Friend WithEvents dgvCheques As System.Windows.Forms.DataGridView
End Class
