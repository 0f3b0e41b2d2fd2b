''' <summary>
''' Posts a withdrawal, checked against the balance, and clears the boxes only when it is saved.
''' </summary>
Public Class withdraw

    Private Sub btnWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWithdraw.Click
        If PostDeposit(txtAcNo.Text, txtAmount.Text, True) Then ClearBoxes(Me)
    End Sub
End Class
