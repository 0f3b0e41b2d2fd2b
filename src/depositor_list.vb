''' <summary>
''' Shows a copy of the accounts without open_date, plus each account's deposit balance, and leaves
''' the stored table unchanged.
''' </summary>
Public Class depositor_list

    Private Sub depositor_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim list As DataTable = Table("accounts").Copy()
        list.Columns.Remove("open_date")
        list.Columns.Add("balance", GetType(Decimal))
        For Each r As DataRow In list.Rows
            r("balance") = Balance(r("ac_no"))
        Next
        dgvDepositors.DataSource = list
    End Sub
End Class
