''' <summary>
''' Shows the application's title, version and description from the assembly info in one label, and
''' OK closes the window.
''' </summary>
Public Class about_help

    Private Sub about_help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString() & vbCrLf & vbCrLf & My.Application.Info.Description
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
