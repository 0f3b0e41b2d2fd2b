''' <summary>
''' Each loan with its simple interest (amount x rate / 100 x months / 12) and due date (issue
''' date plus months), by due date.
''' </summary>
Public Class loan_dues

    Private Sub loan_dues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dues As New DataTable("dues")
        With dues.Columns
            .Add("loan_no", GetType(Integer)) : .Add("name") : .Add("amount", GetType(Decimal))
            .Add("interest", GetType(Decimal)) : .Add("total_due", GetType(Decimal)) : .Add("due_date", GetType(Date))
        End With
        For Each l As DataRow In Table("loans").Rows
            Dim interest As Decimal = l("amount") * l("rate") / 100 * l("months") / 12
            dues.Rows.Add(l("loan_no"), Table("accounts").Rows.Find(l("ac_no"))("name"), l("amount"), interest, l("amount") + interest, CDate(l("issue_date")).AddMonths(l("months")))
        Next
        dues.DefaultView.Sort = "due_date"
        dgvDues.DataSource = dues
    End Sub
End Class
