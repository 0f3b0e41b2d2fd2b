''' <summary>
''' Edits the name, address and phone in the single company row. The name may not be empty, and a
''' saved name goes to the data file and at once to the main window's label, in the same form the
''' login sets.
''' </summary>
Public Class editcomp

    Private Sub editcomp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = Company()("name")
        txtAddress.Text = Company()("address")
        txtPhone.Text = Company()("phone")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtName.Text = "" Then
            MsgBox("Enter the name")
            Return
        End If
        Company()("name") = txtName.Text
        Company()("address") = txtAddress.Text
        Company()("phone") = txtPhone.Text
        Save()
        finacle.Label3.Text = "Company Name:   " & txtName.Text
        MsgBox("Company saved")
    End Sub
End Class
