''' <summary>
''' Drives the program's default forms with simulated clicks; each test first calls LogIn for a
''' fresh temporary data file and an admin session, then reads message boxes through Answer, which
''' closes them. Logging out and retrying with a wrong password must keep only the login form shown.
''' Saved accounts are numbered from 1001, an empty name uses up no number, and reopening the data
''' file shows both rows were written.
''' </summary>
Public Class StartTests

    <Fact>
    Sub LoginRefusesAWrongPasswordAndOpensTheMainWindowForAdmin()
        LogIn()
        Assert.True(Forms.finacle.Visible)
        Assert.False(Forms.Login.Visible)
        Forms.finacle.LogoutToolStripMenuItem.PerformClick()
        Forms.Login.txtPassword.Text = "wrong"
        Assert.Equal("Invalid user name or password", Answer(AddressOf Forms.Login.btnLogin.PerformClick))
        Assert.True(Forms.Login.Visible)
        Assert.False(Forms.finacle.Visible)
    End Sub

    <Fact>
    Sub NewAccountNumbersAccountsFrom1001AndKeepsThem()
        LogIn()
        Forms.finacle.NewAccountToolStripMenuItem.PerformClick()
        Forms.acount_open.txtName.Text = "Asha"
        Assert.Equal("Account no. 1001 opened", Answer(AddressOf Forms.acount_open.btnSave.PerformClick))
        Assert.Equal("", Forms.acount_open.txtName.Text)
        Assert.Equal("Enter the name", Answer(AddressOf Forms.acount_open.btnSave.PerformClick))
        Forms.acount_open.txtName.Text = "Ravi"
        Assert.Equal("Account no. 1002 opened", Answer(AddressOf Forms.acount_open.btnSave.PerformClick))
        bankdata.Open(bankdata.DataFile)
        Assert.Equal(2, Table("accounts").Rows.Count)
        Assert.Equal("Ravi", Table("accounts").Rows.Find(1002)("name"))
    End Sub
End Class
