''' <summary>
''' Tests deposits, withdrawals, the depositor list, loan issue, the borrower list and loan dues,
''' each test starting from account 1001 opened through the New Account window. Results are checked
''' both in the tables and in the grids the list windows show.
''' </summary>
Public Class DepositLoanTests

    ''' <summary>Logs in and opens account 1001 through New Account.</summary>
    Sub OpenAccount()
        LogIn()
        Forms.finacle.NewAccountToolStripMenuItem.PerformClick()
        Forms.acount_open.txtName.Text = "Asha"
        Forms.acount_open.txtAddress.Text = "Pune"
        ' In an empty accounts table NextNo numbers this first account 1001, and Answer takes the
        ' message the save shows.
        Answer(AddressOf Forms.acount_open.btnSave.PerformClick)
    End Sub

    <Fact>
    Sub DepositAndWithdrawKeepTheBalanceTheListShows()
        OpenAccount()
        Forms.finacle.DepositToolStripMenuItem1.PerformClick()
        Forms.deposit.txtAcNo.Text = "1001"
        Forms.deposit.txtAmount.Text = "500"
        Assert.Equal("Deposited. Balance: 500", Answer(AddressOf Forms.deposit.btnDeposit.PerformClick))
        Forms.finacle.WithdrawToolStripMenuItem.PerformClick()
        Forms.withdraw.txtAcNo.Text = "1001"
        Forms.withdraw.txtAmount.Text = "800"
        ' 800 is above the balance of 500, so nothing is posted.
        Assert.Equal("Insufficient balance", Answer(AddressOf Forms.withdraw.btnWithdraw.PerformClick))
        Forms.withdraw.txtAmount.Text = "abc"
        ' "abc" reads as amount 0.
        Assert.Equal("Enter an amount", Answer(AddressOf Forms.withdraw.btnWithdraw.PerformClick))
        Forms.withdraw.txtAcNo.Text = "1002"
        ' The account is checked before the amount, so account 1002 gives this message even though
        ' the amount is still invalid.
        Assert.Equal("No such account", Answer(AddressOf Forms.withdraw.btnWithdraw.PerformClick))
        ' Only the deposit row exists, because each refused call wrote nothing.
        Assert.Equal(1, Table("trans").Rows.Count)
        Forms.withdraw.txtAcNo.Text = "1001"
        Forms.withdraw.txtAmount.Text = "200"
        ' The balance is cr less dr of the account's Deposit rows: 500 - 200 = 300.
        Assert.Equal("Withdrawn. Balance: 300", Answer(AddressOf Forms.withdraw.btnWithdraw.PerformClick))
        Forms.finacle.ListOfDepositorToolStripMenuItem.PerformClick()
        Dim row As DataGridViewRow = Forms.depositor_list.dgvDepositors.Rows(0)
        Assert.Equal({1001, "Asha", "Pune", 300D}, {row.Cells("ac_no").Value, row.Cells("name").Value, row.Cells("address").Value, row.Cells("balance").Value})
    End Sub

    <Fact>
    Sub LoanIssueWritesTheLoanThatTheNameListShows()
        OpenAccount()
        Forms.finacle.LoanIssueToolStripMenuItem.PerformClick()
        Forms.loan_issue.txtAcNo.Text = "1001"
        Forms.loan_issue.txtAmount.Text = "1000"
        Forms.loan_issue.txtRate.Text = "12"
        ' The empty months box reads as 0, so the issue is refused.
        Assert.Equal("Enter amount, rate and months", Answer(AddressOf Forms.loan_issue.btnIssue.PerformClick))
        Forms.loan_issue.txtMonths.Text = "6"
        Forms.loan_issue.txtAcNo.Text = "7"
        Assert.Equal("No such account", Answer(AddressOf Forms.loan_issue.btnIssue.PerformClick))
        ' The unknown account 7 is refused, and no loan row is added.
        Assert.Equal(0, Table("loans").Rows.Count)
        Forms.loan_issue.txtAcNo.Text = "1001"
        Assert.Equal("Loan no. 1 issued", Answer(AddressOf Forms.loan_issue.btnIssue.PerformClick))
        ' The loan is posted under head "Loan" with the amount in dr.
        Assert.Equal({"Loan", 1001, 1000D, 0D}, {Table("trans").Rows(0)("head"), Table("trans").Rows(0)("ac_no"), Table("trans").Rows(0)("dr"), Table("trans").Rows(0)("cr")})
        Forms.finacle.NameListDetailToolStripMenuItem.PerformClick()
        Dim row As DataGridViewRow = Forms.loan_name_list.dgvLoans.Rows(0)
        Assert.Equal({1, 1001, "Asha", "Pune", 1000D}, {row.Cells("loan_no").Value, row.Cells("ac_no").Value, row.Cells("name").Value, row.Cells("address").Value, row.Cells("amount").Value})
    End Sub

    <Fact>
    Sub DuesGiveSimpleInterestAndTheDueDateByDueDate()
        OpenAccount()
        ' The loans are added straight to the table, and their dues are worked out when the window
        ' loads.
        Table("loans").Rows.Add(1, 1001, 1000, 12, 6, Today)
        Table("loans").Rows.Add(2, 1001, 500, 10, 3, Today)
        Forms.finacle.DuesOnLoanToolStripMenuItem.PerformClick()
        Dim row As DataGridViewRow = Forms.loan_dues.dgvDues.Rows(1)
        ' Loan 1 gives 1000 x 12 / 100 x 6 / 12 = 60 interest and 1060 due in six months, which
        ' puts it second by due date.
        Assert.Equal({1, "Asha", 60D, 1060D, Today.AddMonths(6)}, {row.Cells("loan_no").Value, row.Cells("name").Value, row.Cells("interest").Value, row.Cells("total_due").Value, row.Cells("due_date").Value})
        ' Loan 2 gives 500 x 10 / 100 x 3 / 12 = 12.5 interest and is due in three months, so it
        ' comes first.
        Assert.Equal(12.5D, Forms.loan_dues.dgvDues.Rows(0).Cells("interest").Value)
    End Sub
End Class
