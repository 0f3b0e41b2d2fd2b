<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class finacle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(finacle))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashFlowStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashBookStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepositToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WithdrawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfDepositorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanIssueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuesOnLoanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NameListDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeBookIssueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeUserPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutFinacleBankingSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.pang
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1184, 661)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'CompanyToolStripMenuItem
        '
        Me.CompanyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToolStripMenuItem, Me.EditToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.CompanyToolStripMenuItem.Name = "CompanyToolStripMenuItem"
        Me.CompanyToolStripMenuItem.Size = New System.Drawing.Size(101, 29)
        Me.CompanyToolStripMenuItem.Text = "Company"
        '
        'ChangeToolStripMenuItem
        '
        Me.ChangeToolStripMenuItem.Image = My.Resources.Resources.show1
        Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
        Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(249, 30)
        Me.ChangeToolStripMenuItem.Text = "Change Financia Year"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Image = My.Resources.Resources.company
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(249, 30)
        Me.EditToolStripMenuItem.Text = "Edit Company"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(249, 30)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(89, 29)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'TransactionToolStripMenuItem
        '
        Me.TransactionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoucherToolStripMenuItem, Me.NewAccountToolStripMenuItem, Me.ReceiptToolStripMenuItem})
        Me.TransactionToolStripMenuItem.Image = My.Resources.Resources.transaction
        Me.TransactionToolStripMenuItem.Name = "TransactionToolStripMenuItem"
        Me.TransactionToolStripMenuItem.Size = New System.Drawing.Size(180, 30)
        Me.TransactionToolStripMenuItem.Text = "Transactions"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.Image = CType(resources.GetObject("VoucherToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(284, 30)
        Me.VoucherToolStripMenuItem.Text = "Voucher"
        '
        'NewAccountToolStripMenuItem
        '
        Me.NewAccountToolStripMenuItem.Image = CType(resources.GetObject("NewAccountToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewAccountToolStripMenuItem.Name = "NewAccountToolStripMenuItem"
        Me.NewAccountToolStripMenuItem.Size = New System.Drawing.Size(284, 30)
        Me.NewAccountToolStripMenuItem.Text = "New Account"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.Image = CType(resources.GetObject("ReceiptToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(284, 30)
        Me.ReceiptToolStripMenuItem.Text = "Income/Expenses Receipt"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem, Me.CashFlowStatementToolStripMenuItem, Me.CashBookStatementToolStripMenuItem})
        Me.ReportToolStripMenuItem.Image = My.Resources.Resources.report
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(180, 30)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'LedgerToolStripMenuItem
        '
        Me.LedgerToolStripMenuItem.Image = CType(resources.GetObject("LedgerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Size = New System.Drawing.Size(253, 30)
        Me.LedgerToolStripMenuItem.Text = "Ledger"
        '
        'CashFlowStatementToolStripMenuItem
        '
        Me.CashFlowStatementToolStripMenuItem.Image = CType(resources.GetObject("CashFlowStatementToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CashFlowStatementToolStripMenuItem.Name = "CashFlowStatementToolStripMenuItem"
        Me.CashFlowStatementToolStripMenuItem.Size = New System.Drawing.Size(253, 30)
        Me.CashFlowStatementToolStripMenuItem.Text = "Cash Flow Statement"
        '
        'CashBookStatementToolStripMenuItem
        '
        Me.CashBookStatementToolStripMenuItem.Image = CType(resources.GetObject("CashBookStatementToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CashBookStatementToolStripMenuItem.Name = "CashBookStatementToolStripMenuItem"
        Me.CashBookStatementToolStripMenuItem.Size = New System.Drawing.Size(253, 30)
        Me.CashBookStatementToolStripMenuItem.Text = "Cash Book Statement"
        '
        'DepositToolStripMenuItem
        '
        Me.DepositToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionsToolStripMenuItem, Me.ReportToolStripMenuItem1})
        Me.DepositToolStripMenuItem.Name = "DepositToolStripMenuItem"
        Me.DepositToolStripMenuItem.Size = New System.Drawing.Size(86, 29)
        Me.DepositToolStripMenuItem.Text = "Deposit"
        '
        'TransactionsToolStripMenuItem
        '
        Me.TransactionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepositToolStripMenuItem1, Me.WithdrawToolStripMenuItem})
        Me.TransactionsToolStripMenuItem.Image = My.Resources.Resources.transaction
        Me.TransactionsToolStripMenuItem.Name = "TransactionsToolStripMenuItem"
        Me.TransactionsToolStripMenuItem.Size = New System.Drawing.Size(180, 30)
        Me.TransactionsToolStripMenuItem.Text = "Transactions"
        '
        'DepositToolStripMenuItem1
        '
        Me.DepositToolStripMenuItem1.Image = CType(resources.GetObject("DepositToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DepositToolStripMenuItem1.Name = "DepositToolStripMenuItem1"
        Me.DepositToolStripMenuItem1.Size = New System.Drawing.Size(160, 30)
        Me.DepositToolStripMenuItem1.Text = "Deposit"
        '
        'WithdrawToolStripMenuItem
        '
        Me.WithdrawToolStripMenuItem.Image = CType(resources.GetObject("WithdrawToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WithdrawToolStripMenuItem.Name = "WithdrawToolStripMenuItem"
        Me.WithdrawToolStripMenuItem.Size = New System.Drawing.Size(160, 30)
        Me.WithdrawToolStripMenuItem.Text = "Withdraw"
        '
        'ReportToolStripMenuItem1
        '
        Me.ReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListOfDepositorToolStripMenuItem})
        Me.ReportToolStripMenuItem1.Image = My.Resources.Resources.report
        Me.ReportToolStripMenuItem1.Name = "ReportToolStripMenuItem1"
        Me.ReportToolStripMenuItem1.Size = New System.Drawing.Size(180, 30)
        Me.ReportToolStripMenuItem1.Text = "Report"
        '
        'ListOfDepositorToolStripMenuItem
        '
        Me.ListOfDepositorToolStripMenuItem.Image = My.Resources.Resources.right
        Me.ListOfDepositorToolStripMenuItem.Name = "ListOfDepositorToolStripMenuItem"
        Me.ListOfDepositorToolStripMenuItem.Size = New System.Drawing.Size(216, 30)
        Me.ListOfDepositorToolStripMenuItem.Text = "List of Depositor"
        '
        'LoanToolStripMenuItem
        '
        Me.LoanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionsToolStripMenuItem1, Me.ReportToolStripMenuItem2})
        Me.LoanToolStripMenuItem.Name = "LoanToolStripMenuItem"
        Me.LoanToolStripMenuItem.Size = New System.Drawing.Size(62, 29)
        Me.LoanToolStripMenuItem.Text = "Loan"
        '
        'TransactionsToolStripMenuItem1
        '
        Me.TransactionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoanIssueToolStripMenuItem})
        Me.TransactionsToolStripMenuItem1.Image = My.Resources.Resources.transaction
        Me.TransactionsToolStripMenuItem1.Name = "TransactionsToolStripMenuItem1"
        Me.TransactionsToolStripMenuItem1.Size = New System.Drawing.Size(180, 30)
        Me.TransactionsToolStripMenuItem1.Text = "Transactions"
        '
        'LoanIssueToolStripMenuItem
        '
        Me.LoanIssueToolStripMenuItem.Image = My.Resources.Resources.right
        Me.LoanIssueToolStripMenuItem.Name = "LoanIssueToolStripMenuItem"
        Me.LoanIssueToolStripMenuItem.Size = New System.Drawing.Size(167, 30)
        Me.LoanIssueToolStripMenuItem.Text = "Loan Issue"
        '
        'ReportToolStripMenuItem2
        '
        Me.ReportToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DuesOnLoanToolStripMenuItem, Me.NameListDetailToolStripMenuItem})
        Me.ReportToolStripMenuItem2.Image = My.Resources.Resources.report
        Me.ReportToolStripMenuItem2.Name = "ReportToolStripMenuItem2"
        Me.ReportToolStripMenuItem2.Size = New System.Drawing.Size(180, 30)
        Me.ReportToolStripMenuItem2.Text = "Report"
        '
        'DuesOnLoanToolStripMenuItem
        '
        Me.DuesOnLoanToolStripMenuItem.Image = My.Resources.Resources.right
        Me.DuesOnLoanToolStripMenuItem.Name = "DuesOnLoanToolStripMenuItem"
        Me.DuesOnLoanToolStripMenuItem.Size = New System.Drawing.Size(212, 30)
        Me.DuesOnLoanToolStripMenuItem.Text = "Dues On Loan"
        '
        'NameListDetailToolStripMenuItem
        '
        Me.NameListDetailToolStripMenuItem.Image = My.Resources.Resources.right
        Me.NameListDetailToolStripMenuItem.Name = "NameListDetailToolStripMenuItem"
        Me.NameListDetailToolStripMenuItem.Size = New System.Drawing.Size(212, 30)
        Me.NameListDetailToolStripMenuItem.Text = "Name List Detail"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChequeBookIssueToolStripMenuItem, Me.DataBackupToolStripMenuItem, Me.ChangeUserPasswordToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(80, 29)
        Me.SettingsToolStripMenuItem.Text = "Setting"
        '
        'ChequeBookIssueToolStripMenuItem
        '
        Me.ChequeBookIssueToolStripMenuItem.Image = My.Resources.Resources.cheque_icon
        Me.ChequeBookIssueToolStripMenuItem.Name = "ChequeBookIssueToolStripMenuItem"
        Me.ChequeBookIssueToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.ChequeBookIssueToolStripMenuItem.Text = "Cheque Book Issue"
        '
        'DataBackupToolStripMenuItem
        '
        Me.DataBackupToolStripMenuItem.Image = My.Resources.Resources.backup_icon
        Me.DataBackupToolStripMenuItem.Name = "DataBackupToolStripMenuItem"
        Me.DataBackupToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.DataBackupToolStripMenuItem.Text = "Data Backup"
        '
        'ChangeUserPasswordToolStripMenuItem
        '
        Me.ChangeUserPasswordToolStripMenuItem.Image = My.Resources.Resources.user
        Me.ChangeUserPasswordToolStripMenuItem.Name = "ChangeUserPasswordToolStripMenuItem"
        Me.ChangeUserPasswordToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.ChangeUserPasswordToolStripMenuItem.Text = "Change User Password"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(81, 29)
        Me.LogoutToolStripMenuItem.Text = "Logout"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyToolStripMenuItem, Me.AccountToolStripMenuItem, Me.DepositToolStripMenuItem, Me.LoanToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.LogoutToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 33)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutFinacleBankingSoftwareToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(74, 29)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutFinacleBankingSoftwareToolStripMenuItem
        '
        Me.AboutFinacleBankingSoftwareToolStripMenuItem.Image = My.Resources.Resources.pang2
        Me.AboutFinacleBankingSoftwareToolStripMenuItem.Name = "AboutFinacleBankingSoftwareToolStripMenuItem"
        Me.AboutFinacleBankingSoftwareToolStripMenuItem.Size = New System.Drawing.Size(335, 30)
        Me.AboutFinacleBankingSoftwareToolStripMenuItem.Text = "About Finacle Banking Software"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 638)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 10)
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "User Login:   Admin"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(149, 638)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Company Name:   Fincle Bank"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'finacle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.voIiQg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1200, 700)
        Me.Name = "finacle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finacle"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashFlowStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashBookStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepositToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepositToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WithdrawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListOfDepositorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanIssueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuesOnLoanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameListDetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChequeBookIssueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataBackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeUserPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutFinacleBankingSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
