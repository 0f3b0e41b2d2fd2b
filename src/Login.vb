''' <summary>
''' Start screen. A user name and password of the users table open the main window.
''' </summary>
Public Class Login

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim user As DataRow = Table("users").Rows.Find(txtUser.Text)
        If user Is Nothing OrElse user("password") <> txtPassword.Text Then
            MsgBox("Invalid user name or password")
            Return
        End If
        UserName = user("user_name")
        txtPassword.Clear()
        finacle.Label3.Text = "Company Name:   " & Company()("name")
        finacle.Show()
        Me.Hide()
    End Sub
End Class
