''' <summary>
''' Lists each loan with its borrower's name, address and phone, looked up in accounts by the loan's
''' ac_no. The lookup result is used directly, so every loan's ac_no is expected to be in accounts.
''' </summary>
Public Class loan_name_list

    Private Sub loan_name_list_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim list As New DataTable("borrowers")
        With list.Columns
            .Add("loan_no", GetType(Integer)) : .Add("ac_no", GetType(Integer)) : .Add("name") : .Add("address")
            .Add("phone") : .Add("amount", GetType(Decimal)) : .Add("issue_date", GetType(Date))
        End With
        For Each l As DataRow In Table("loans").Rows
            Dim a As DataRow = Table("accounts").Rows.Find(l("ac_no"))
            list.Rows.Add(l("loan_no"), l("ac_no"), a("name"), a("address"), a("phone"), l("amount"), l("issue_date"))
        Next
        dgvLoans.DataSource = list
    End Sub
End Class
