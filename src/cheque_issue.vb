''' <summary>
''' Cheque books: the first starts at 100001, each next one after the highest number issued.
''' </summary>
Public Class cheque_issue

    Private Sub cheque_issue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound to the table itself, so each book added below shows in it at once.
        dgvCheques.DataSource = Table("cheques")
    End Sub

    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        Dim account As DataRow = FindAccount(txtAcNo.Text)
        ' ReadCount gives 0 for text that is not a whole number above 0, such as "2.5".
        Dim leaves As Integer = ReadCount(txtLeaves.Text)
        If account Is Nothing Then
            MsgBox("No such account")
        ElseIf leaves = 0 Then
            MsgBox("Enter the number of leaves")
        Else
            ' The first number is one past the highest last_no over all accounts, so after a book
            ' of 100001 to 100010 the next one starts at 100011.
            Dim first As Integer = NextNo("cheques", "last_no", 100001)
            Table("cheques").Rows.Add(account("ac_no"), first, first + leaves - 1, Today)
            Save()
            MsgBox("Cheques " & first & " to " & first + leaves - 1 & " issued")
            ClearBoxes(Me)
        End If
    End Sub
End Class
