''' <summary>
''' Changes the password of the user who logged in.
''' </summary>
Public Class change_password

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        ' UserName is the user_name key stored at login, so this finds the logged-in user's row.
        Dim user As DataRow = Table("users").Rows.Find(UserName)
        If txtOld.Text <> user("password") Then
            MsgBox("Wrong password")
        ElseIf txtNew.Text = "" Or txtNew.Text <> txtConfirm.Text Then
            MsgBox("The new passwords do not match")
        Else
            user("password") = txtNew.Text
            Save()
            MsgBox("Password changed")
            ClearBoxes(Me)
        End If
    End Sub
End Class
