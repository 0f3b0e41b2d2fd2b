''' <summary>
''' Opens an account from the typed name, address and phone. It is numbered one past the highest
''' ac_no (1001 for the first), dated today, and saved.
''' </summary>
Public Class acount_open

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text = "" Then
            MsgBox("Enter the name")
            Return
        End If
        Dim no As Integer = NextNo("accounts", "ac_no", 1001)
        Table("accounts").Rows.Add(no, txtName.Text, txtAddress.Text, txtPhone.Text, Today)
        Save()
        MsgBox("Account no. " & no & " opened")
        ClearBoxes(Me)
    End Sub
End Class
