''' <summary>
''' Issues a loan to an existing account once amount and rate are positive numbers and months is a
''' positive whole number. It adds a loan row numbered one past the highest (1 first) and a "Loan"
''' trans row with the amount in dr, then saves both together.
''' </summary>
Public Class loan_issue

    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        Dim account As DataRow = FindAccount(txtAcNo.Text)
        Dim amount As Decimal = ReadAmount(txtAmount.Text)
        Dim rate As Decimal = ReadAmount(txtRate.Text)
        Dim months As Integer = ReadCount(txtMonths.Text)
        If account Is Nothing Then
            MsgBox("No such account")
        ElseIf amount = 0 Or rate = 0 Or months = 0 Then
            MsgBox("Enter amount, rate and months")
        Else
            Dim no As Integer = NextNo("loans", "loan_no", 1)
            Table("loans").Rows.Add(no, account("ac_no"), amount, rate, months, Today)
            AddTrans("Loan", account("ac_no"), "Loan no. " & no, amount, 0)
            Save()
            MsgBox("Loan no. " & no & " issued")
            ClearBoxes(Me)
        End If
    End Sub
End Class
