Public Class data_backup

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtFolder.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>Writes all the data into the folder as bank_yyyyMMdd.xml, a file the program can read.</summary>
    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        If Not IO.Directory.Exists(txtFolder.Text) Then
            MsgBox("Choose a folder that exists")
            Return
        End If
        Dim file As String = IO.Path.Combine(txtFolder.Text, "bank_" & Today.ToString("yyyyMMdd") & ".xml")
        Save(file)
        MsgBox("Backed up to " & file)
    End Sub
End Class
