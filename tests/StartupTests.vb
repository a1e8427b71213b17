Public Class StartupTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub StartShowsLoginThenMainWindowWithClientList()
        ' a new data file has no password yet: the program's own Emergency reset sets both
        StartAndLogIn()
        StopProgram()

        ' the next start logs in with the user password; a wrong one is refused first
        StartProgram()
        Dim login = WaitForDialog("frmPassword")
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "wrongpass")
        Dim refusedWindow = OnUi(login, Function() login.Handle)
        Click(login, "OKButton")
        WaitUntilShown(login, replacing:=refusedWindow)
        Dim invalid = login.Controls.Find("InvalidPasswordLabel", True)(0)
        Assert.True(OnUi(login, Function() invalid.Visible))
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "userpass1")
        Click(login, "OKButton")
        Dim main = WaitForForm("frmMain")
        Dim clients = WaitForForm("frmClient")
        Assert.Same(main, OnUi(clients, Function() clients.MdiParent))
        Assert.Equal("RennoTor - 1.0", OnUi(main, Function() main.Text))
        Assert.False(OpenForms().Any(Function(f) f.Name = "frmSplash" AndAlso f.Visible))
    End Sub
End Class
