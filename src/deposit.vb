''' <summary>
''' Posts a deposit through PostDeposit and clears the boxes only when the deposit is saved.
''' </summary>
Public Class deposit

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        If PostDeposit(txtAcNo.Text, txtAmount.Text, False) Then ClearBoxes(Me)
    End Sub
End Class
