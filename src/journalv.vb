''' <summary>
''' A journal voucher: two rows of trans, dr on the debit head and cr on the credit head.
''' </summary>
Public Class journalv

    Private Sub journalv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListHeads(cboDebit, cboCredit)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim amount As Decimal = ReadAmount(txtAmount.Text)
        If cboDebit.Text = "" Or cboCredit.Text = "" Or amount = 0 Then
            MsgBox("Enter the heads and an amount")
            Return
        End If
        Dim no As Integer = AddTrans(cboDebit.Text, DBNull.Value, txtNarration.Text, amount, 0, True)
        AddTrans(cboCredit.Text, DBNull.Value, txtNarration.Text, 0, amount, True)
        Save()
        MsgBox("Voucher no. " & no & " saved")
        ClearBoxes(Me)
        ListHeads(cboDebit, cboCredit)
    End Sub
End Class
