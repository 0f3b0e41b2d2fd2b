''' <summary>
''' An income receipt puts its amount in cr under its head, an expense in dr.
''' </summary>
Public Class ac_inex_rec

    Private Sub ac_inex_rec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListHeads(cboHead)
        ' Index 0 is preselected, and any type text other than "Income" is posted as an expense.
        cboType.SelectedIndex = 0
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' ReadAmount gives 0 for zero, negative or non-numeric text, so each of these is refused
        ' below.
        Dim amount As Decimal = ReadAmount(txtAmount.Text)
        If cboHead.Text = "" Or amount = 0 Then
            MsgBox("Enter the head and an amount")
            Return
        End If
        Dim income As Boolean = cboType.Text = "Income"
        ' There is no account, so ac_no is DBNull; income 50 gives dr 0 and cr 50, and expense 30
        ' gives dr 30 and cr 0.
        Dim no As Integer = AddTrans(cboHead.Text, DBNull.Value, txtParticulars.Text, If(income, 0, amount), If(income, amount, 0))
        Save()
        MsgBox("Receipt no. " & no & " saved")
        ClearBoxes(Me)
        ' Listing the heads again makes a head typed for the first time appear in the list.
        ListHeads(cboHead)
    End Sub
End Class
