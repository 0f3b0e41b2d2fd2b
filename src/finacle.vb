''' <summary>
''' Serves as the program's main window: it maximizes itself on load, and its menu handlers open
''' other forms modelessly through their Visual Basic default instances. No state is shared here;
''' each handler only shows another form, except Logout, which shows the login form and hides this
''' one. Exit and the FormClosed handler both use End to stop the whole process at once. Some menu
''' headers are wired to handlers that do nothing.
''' </summary>
Public Class finacle

    ''' <summary>
    ''' Centering runs before maximizing, so the window's restore position is the middle of the
    ''' screen when the user un-maximizes it.
    ''' </summary>
    Private Sub finacle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterToScreen()
        WindowState = FormWindowState.Maximized

    End Sub

    Private Sub TransactionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionToolStripMenuItem.Click

    End Sub

    Private Sub AccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' End stops the process immediately, without closing the other open forms in order or running
    ''' their FormClosing and FormClosed handlers.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' The login form stays hidden while this window is open, so closing it ends the program as
    ''' Exit does.
    ''' </summary>
    Private Sub finacle_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        ' Show opens the form modelessly, so this window and its menu stay usable while it is
        ' open. The default instance is created the first time it is used, and again after it has
        ' been closed and disposed.
        editcomp.Show()
    End Sub

    Private Sub ChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem.Click
        fiscalyr.Show()
    End Sub

    Private Sub VoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherToolStripMenuItem.Click
        journalv.Show()
    End Sub

    Private Sub NewAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewAccountToolStripMenuItem.Click
        acount_open.Show()
    End Sub

    ''' <summary>
    ''' The method name differs from the menu item it handles; the Handles clause binds it to
    ''' ReceiptToolStripMenuItem.
    ''' </summary>
    Private Sub ReceptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem.Click
        ac_inex_rec.Show()
    End Sub

    Private Sub TransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionsToolStripMenuItem.Click

    End Sub

    Private Sub DepositToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositToolStripMenuItem.Click

    End Sub

    Private Sub LedgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem.Click
        ac_head_ledger.Show()
    End Sub

    Private Sub CashBookStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashBookStatementToolStripMenuItem.Click
        cs_bk_stmnt.Show()
    End Sub

    Private Sub CashFlowStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashFlowStatementToolStripMenuItem.Click
        cs_flo_stmnt.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, this method handles the list-of-depositors menu item, as the Handles
    ''' clause shows.
    ''' </summary>
    Private Sub InterestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListOfDepositorToolStripMenuItem.Click
        depositor_list.Show()
    End Sub

    Private Sub DepositToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepositToolStripMenuItem1.Click
        deposit.Show()
    End Sub

    Private Sub WithdrawToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WithdrawToolStripMenuItem.Click
        withdraw.Show()
    End Sub

    Private Sub LoanEssueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanIssueToolStripMenuItem.Click
        loan_issue.Show()
    End Sub

    Private Sub DuesOnLoanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuesOnLoanToolStripMenuItem.Click
        loan_dues.Show()
    End Sub

    Private Sub NameListDetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameListDetailToolStripMenuItem.Click
        loan_name_list.Show()
    End Sub

    Private Sub ChequeBookIssueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChequeBookIssueToolStripMenuItem.Click
        cheque_issue.Show()
    End Sub

    ''' <summary>
    ''' This handler is bound to the Logout item. The login form is shown before this one is hidden,
    ''' so a window stays on screen. Hiding instead of closing keeps FormClosed from running, since
    ''' that handler ends the program.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        Login.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub LoanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanToolStripMenuItem.Click

    End Sub

    Private Sub DataBackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataBackupToolStripMenuItem.Click
        ' Each remaining handler follows the same pattern as the others: it shows one form's
        ' default instance modelessly and does nothing else.
        data_backup.Show()
    End Sub

    Private Sub ChangeUserPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserPasswordToolStripMenuItem.Click
        change_password.Show()
    End Sub

    Private Sub AboutFinacleBankingSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutFinacleBankingSoftwareToolStripMenuItem.Click
        about_help.Show()
    End Sub
End Class
