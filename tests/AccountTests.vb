''' <summary>
''' Tests the voucher, receipt, ledger, cash book and cash flow windows by opening them from the
''' main window's menu, clicking their buttons and checking trans rows and grid columns. Answer
''' captures the message a click shows. Entries builds one shared set of rows for the report tests.
''' One of its rows is moved to the day before the financial year, so it counts only in opening
''' balances.
''' </summary>
Public Class AccountTests

    <Fact>
    Sub VoucherWritesTwoJournalRowsAndRefusesABadAmount()
        LogIn()
        Forms.finacle.VoucherToolStripMenuItem.PerformClick()
        Forms.journalv.cboDebit.Text = "Rent"
        Forms.journalv.cboCredit.Text = "Cash"
        ' ReadAmount reads -5 as 0, so the save is refused and no trans row is written.
        Forms.journalv.txtAmount.Text = "-5"
        Assert.Equal("Enter the heads and an amount", Answer(AddressOf Forms.journalv.btnSave.PerformClick))
        Assert.Equal(0, Table("trans").Rows.Count)
        Forms.journalv.txtAmount.Text = "100"
        ' The voucher number is the debit row's tr_no, which is 1 in an empty table, and the
        ' credit row takes 2.
        Assert.Equal("Voucher no. 1 saved", Answer(AddressOf Forms.journalv.btnSave.PerformClick))
        Assert.Equal({"Rent", 100D, 0D, True}, {Table("trans").Rows(0)("head"), Table("trans").Rows(0)("dr"), Table("trans").Rows(0)("cr"), Table("trans").Rows(0)("journal")})
        Assert.Equal({"Cash", 0D, 100D, True}, {Table("trans").Rows(1)("head"), Table("trans").Rows(1)("dr"), Table("trans").Rows(1)("cr"), Table("trans").Rows(1)("journal")})
        ' Heads are listed again after the save: Rent and Cash give two items.
        Assert.Equal(2, Forms.journalv.cboDebit.Items.Count)
    End Sub

    <Fact>
    Sub ReceiptPutsIncomeInCrAndExpenseInDr()
        LogIn()
        Forms.finacle.ReceiptToolStripMenuItem.PerformClick()
        Forms.ac_inex_rec.cboHead.Text = "Fees"
        Forms.ac_inex_rec.txtAmount.Text = "50"
        ' The type is left at its preselected index, and the cr 50 expected below shows that it
        ' posts as income.
        Assert.Equal("Receipt no. 1 saved", Answer(AddressOf Forms.ac_inex_rec.btnSave.PerformClick))
        Forms.ac_inex_rec.cboHead.Text = "Rent"
        Forms.ac_inex_rec.cboType.Text = "Expense"
        Forms.ac_inex_rec.txtAmount.Text = "30"
        Assert.Equal("Receipt no. 2 saved", Answer(AddressOf Forms.ac_inex_rec.btnSave.PerformClick))
        Assert.Equal({"Fees", 0D, 50D, "Rent", 30D, 0D}, {Table("trans").Rows(0)("head"), Table("trans").Rows(0)("dr"), Table("trans").Rows(0)("cr"), Table("trans").Rows(1)("head"), Table("trans").Rows(1)("dr"), Table("trans").Rows(1)("cr")})
    End Sub

    ''' <summary>A journal voucher Rent / Cash 100, income Fees 50, expense Rent 30, and Fees 20 from the year before.</summary>
    Sub Entries()
        LogIn()
        AddTrans("Rent", DBNull.Value, "", 100, 0, True)
        AddTrans("Cash", DBNull.Value, "", 0, 100, True)
        AddTrans("Fees", DBNull.Value, "", 0, 50)
        AddTrans("Rent", DBNull.Value, "", 30, 0)
        AddTrans("Fees", DBNull.Value, "old", 0, 20)
        ' Dating the Fees 20 row a day before fy_start puts it only in opening balances and keeps
        ' it out of the cash flow.
        Table("trans").Rows(4)("tr_date") = CDate(Company()("fy_start")).AddDays(-1)
    End Sub

    Function Column(ByVal grid As DataGridView, ByVal name As String) As Object()
        ' Returns the cell values of one column from the top row down.
        Return (From r As DataGridViewRow In grid.Rows Select r.Cells(name).Value).ToArray()
    End Function

    <Fact>
    Sub LedgerShowsTheHeadsRowsAfterTheOpeningBalance()
        Entries()
        Forms.finacle.LedgerToolStripMenuItem.PerformClick()
        Forms.ac_head_ledger.cboHead.Text = "Rent"
        Assert.Equal({"Opening balance", "", ""}, Column(Forms.ac_head_ledger.dgvLedger, "particulars"))
        ' For Rent, the opening balance is 0, the journal dr 100 gives -100, and dr 30 then gives
        ' -130.
        Assert.Equal({0D, -100D, -130D}, Column(Forms.ac_head_ledger.dgvLedger, "balance"))
        Forms.ac_head_ledger.cboHead.Text = "Fees"
        ' For Fees, the old row gives an opening balance of 20, and cr 50 then gives 70.
        Assert.Equal({20D, 70D}, Column(Forms.ac_head_ledger.dgvLedger, "balance"))
        Forms.ac_head_ledger.cboHead.Text = "Cash"
        ' For Cash, nothing is dated before the year, and the journal cr 100 gives 100.
        Assert.Equal({0D, 100D}, Column(Forms.ac_head_ledger.dgvLedger, "balance"))
    End Sub

    <Fact>
    Sub CashBookLeavesJournalRowsOut()
        Entries()
        Forms.finacle.CashBookStatementToolStripMenuItem.PerformClick()
        ' Journal rows are left out: the opening balance is 20 from the old Fees row, Fees +50
        ' gives 70, and Rent -30 gives 40.
        Assert.Equal({20D, 70D, 40D}, Column(Forms.cs_bk_stmnt.dgvCashBook, "balance"))
    End Sub

    <Fact>
    Sub CashFlowTotalsTheYearByHeadWithoutJournalRows()
        Entries()
        Forms.finacle.CashFlowStatementToolStripMenuItem.PerformClick()
        Assert.Equal({"Fees", "Rent", "Total"}, Column(Forms.cs_flo_stmnt.dgvCashFlow, "head"))
        Assert.Equal({50D, 0D, 50D}, Column(Forms.cs_flo_stmnt.dgvCashFlow, "money_in"))
        Assert.Equal({0D, 30D, 30D}, Column(Forms.cs_flo_stmnt.dgvCashFlow, "money_out"))
        ' Only non-journal rows of the year count: Fees 50 in, Rent 30 out, net 20, while the old
        ' Fees 20 lies outside the year.
        Assert.Equal({50D, -30D, 20D}, Column(Forms.cs_flo_stmnt.dgvCashFlow, "net"))
    End Sub
End Class
