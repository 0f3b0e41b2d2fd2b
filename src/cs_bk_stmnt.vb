''' <summary>
''' Shows the statement of every trans row that is not a journal row, with a running balance.
''' </summary>
Public Class cs_bk_stmnt

    Private Sub cs_bk_stmnt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvCashBook.DataSource = Statement(Function(r) Not r("journal"))
    End Sub
End Class
