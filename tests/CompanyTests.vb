''' <summary>
''' Tests the company, financial year, cheque book, backup, password and about windows by opening
''' them from the main window's menu and reading messages, grids, labels and tables. The backup test
''' reopens the data from the file it wrote, so DataFile then points at that backup.
''' </summary>
Public Class CompanyTests

    <Fact>
    Sub EditCompanyRenamesTheBankOnTheMainWindow()
        LogIn()
        Forms.finacle.EditToolStripMenuItem.PerformClick()
        Assert.Equal("Fincle Bank", Forms.editcomp.txtName.Text)
        Forms.editcomp.txtName.Text = ""
        ' An empty name is refused before anything is written.
        Assert.Equal("Enter the name", Answer(AddressOf Forms.editcomp.btnSave.PerformClick))
        Forms.editcomp.txtName.Text = "River Bank"
        Assert.Equal("Company saved", Answer(AddressOf Forms.editcomp.btnSave.PerformClick))
        Assert.Equal("Company Name:   River Bank", Forms.finacle.Label3.Text)
    End Sub

    <Fact>
    Sub FinancialYearMustEndAfterItStarts()
        LogIn()
        Forms.finacle.ChangeToolStripMenuItem.PerformClick()
        ' With equal from and to dates the end is not after the start, so the save is refused.
        Forms.fiscalyr.dtpTo.Value = Forms.fiscalyr.dtpFrom.Value
        Assert.Equal("The year must end after it starts", Answer(AddressOf Forms.fiscalyr.btnSave.PerformClick))
        Forms.fiscalyr.dtpFrom.Value = #4/1/2020#
        Forms.fiscalyr.dtpTo.Value = #3/31/2021#
        Assert.Equal("Financial year saved", Answer(AddressOf Forms.fiscalyr.btnSave.PerformClick))
        ' The saved values are the picked dates without a time part.
        Assert.Equal({#4/1/2020#, #3/31/2021#}, {Company()("fy_start"), Company()("fy_end")})
    End Sub

    <Fact>
    Sub TheNextChequeBookFollowsTheHighestNumberIssued()
        LogIn()
        Table("accounts").Rows.Add(1001, "Asha", "", "", Today)
        Forms.finacle.ChequeBookIssueToolStripMenuItem.PerformClick()
        Forms.cheque_issue.txtAcNo.Text = "1001"
        Forms.cheque_issue.txtLeaves.Text = "2.5"
        ' "2.5" is not a whole number, so ReadCount gives 0 and no book is issued.
        Assert.Equal("Enter the number of leaves", Answer(AddressOf Forms.cheque_issue.btnIssue.PerformClick))
        Forms.cheque_issue.txtLeaves.Text = "10"
        Assert.Equal("Cheques 100001 to 100010 issued", Answer(AddressOf Forms.cheque_issue.btnIssue.PerformClick))
        Forms.cheque_issue.txtAcNo.Text = "1001"
        Forms.cheque_issue.txtLeaves.Text = "5"
        ' The second book continues from the highest last_no, 100010.
        Assert.Equal("Cheques 100011 to 100015 issued", Answer(AddressOf Forms.cheque_issue.btnIssue.PerformClick))
        ' The grid is bound to the cheques table, so both books show in it.
        Assert.Equal(2, Forms.cheque_issue.dgvCheques.Rows.Count)
    End Sub

    <Fact>
    Sub BackupWritesAFileThatReadsBackAsData()
        LogIn()
        Table("accounts").Rows.Add(1001, "Asha", "", "", Today)
        Forms.finacle.DataBackupToolStripMenuItem.PerformClick()
        Forms.data_backup.txtFolder.Text = "/no/such/folder"
        ' A folder that does not exist is refused before any file is written.
        Assert.Equal("Choose a folder that exists", Answer(AddressOf Forms.data_backup.btnBackup.PerformClick))
        Forms.data_backup.txtFolder.Text = IO.Path.GetDirectoryName(bankdata.DataFile)
        ' The backup goes beside the data file, named with today's date as yyyyMMdd.
        Dim file As String = IO.Path.Combine(Forms.data_backup.txtFolder.Text, "bank_" & Today.ToString("yyyyMMdd") & ".xml")
        Assert.Equal("Backed up to " & file, Answer(AddressOf Forms.data_backup.btnBackup.PerformClick))
        ' Open reads the backup, so the account added before backing up should be found in it.
        bankdata.Open(file)
        Assert.Equal("Asha", Table("accounts").Rows.Find(1001)("name"))
    End Sub

    <Fact>
    Sub ChangePasswordNeedsTheOldOneAndTheNextLoginTheNewOne()
        LogIn()
        Forms.finacle.ChangeUserPasswordToolStripMenuItem.PerformClick()
        Forms.change_password.txtOld.Text = "wrong"
        Forms.change_password.txtNew.Text = "secret"
        Forms.change_password.txtConfirm.Text = "secret"
        Assert.Equal("Wrong password", Answer(AddressOf Forms.change_password.btnChange.PerformClick))
        Forms.change_password.txtOld.Text = "admin"
        Forms.change_password.txtConfirm.Text = "secrte"
        Assert.Equal("The new passwords do not match", Answer(AddressOf Forms.change_password.btnChange.PerformClick))
        ' The mismatch leaves the stored password unchanged.
        Assert.Equal("admin", Table("users").Rows.Find("admin")("password"))
        Forms.change_password.txtConfirm.Text = "secret"
        Assert.Equal("Password changed", Answer(AddressOf Forms.change_password.btnChange.PerformClick))
        Forms.finacle.LogoutToolStripMenuItem.PerformClick()
        Forms.Login.txtPassword.Text = "admin"
        ' After the change, the old password no longer logs in.
        Assert.Equal("Invalid user name or password", Answer(AddressOf Forms.Login.btnLogin.PerformClick))
        Forms.Login.txtPassword.Text = "secret"
        Forms.Login.btnLogin.PerformClick()
        Assert.True(Forms.finacle.Visible)
    End Sub

    <Fact>
    Sub AboutShowsTheTitleAndVersion()
        LogIn()
        Forms.finacle.AboutFinacleBankingSoftwareToolStripMenuItem.PerformClick()
        ' The description follows a blank line after the version, so only the start of the label
        ' is checked.
        Assert.StartsWith("Bank Interface" & vbCrLf & "Version 1.0.0.0", Forms.about_help.Label1.Text)
        Forms.about_help.btnOK.PerformClick()
        ' OK closes the window.
        Assert.False(Forms.about_help.Visible)
    End Sub
End Class
