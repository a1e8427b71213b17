Public Class StartupTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub StartShowsLoginThenMainWindowWithClientList()
        Dim dataFile = NewDataFile()
        StartProgram()
        Dim login = WaitForForm("frmPassword")
        ' a new data file has no password yet: the program's own Emergency reset sets both
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "Emergency")
        Click(login, "OKButton")
        Answer("Password reset invoked", "OK")
        Dim setPassword = WaitForForm("frmSetPassword")
        OnUi(setPassword, Sub()
                              setPassword.Controls.Find("NewPassword1TextBox", True)(0).Text = "userpass1"
                              setPassword.Controls.Find("NewPassword2TextBox", True)(0).Text = "userpass1"
                              setPassword.Controls.Find("NewAdminPassword1TextBox", True)(0).Text = "adminpass1"
                              setPassword.Controls.Find("NewAdminPassword2TextBox", True)(0).Text = "adminpass1"
                          End Sub)
        Click(setPassword, "SetPasswordOKbtn")
        WaitForForm("frmMain")
        StopProgram()

        ' the next start logs in with the user password; a wrong one is refused first
        StartProgram()
        login = WaitForForm("frmPassword")
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "wrongpass")
        Click(login, "OKButton")
        Dim invalid = login.Controls.Find("InvalidPasswordLabel", True)(0)
        Assert.NotNull(WaitFor(Function() If(OnUi(login, Function() invalid.Visible), invalid, Nothing), 10))
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "userpass1")
        Click(login, "OKButton")
        Dim main = WaitForForm("frmMain")
        Dim clients = WaitForForm("frmClient")
        Assert.Same(main, OnUi(clients, Function() clients.MdiParent))
        Assert.Equal("RennoTor - 1.0", OnUi(main, Function() main.Text))
        Assert.False(OpenForms().Any(Function(f) f.Name = "frmSplash" AndAlso f.Visible))
    End Sub
End Class
