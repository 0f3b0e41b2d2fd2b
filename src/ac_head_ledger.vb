''' <summary>
''' Lists the heads already used in trans, and picking one shows its statement: the opening balance,
''' then that head's rows of the year with a running balance.
''' </summary>
Public Class ac_head_ledger

    Private Sub ac_head_ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListHeads(cboHead)
    End Sub

    Private Sub cboHead_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHead.SelectedIndexChanged
        Dim head As String = cboHead.Text
        dgvLedger.DataSource = Statement(Function(r) r("head") = head)
    End Sub
End Class
