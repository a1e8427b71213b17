''' <summary>
''' Passwords and modes: setting both passwords (frmSetPassword), changing the user and the admin
''' password (Tools menu), and Admin Mode / User Mode.
''' </summary>
Public Class AccountTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so every test ends by
    ''' stopping the program it started, whether it passed or failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    Private Shared Sub Fill(f As Form, ParamArray nameThenText As String())
        OnUi(f, Sub()
                    ' The arguments are read two at a time, so for ("A", "x", "B", "y") i is 0 and
                    ' then 2; an odd count makes nameThenText(i + 1) throw.
                    For i = 0 To nameThenText.Length - 1 Step 2
                        ' Find with True also searches nested containers; an unknown name gives an
                        ' empty array, so (0) throws.
                        f.Controls.Find(nameThenText(i), True)(0).Text = nameThenText(i + 1)
                    Next
                End Sub)
    End Sub

    ''' <summary>Clicks a button of a dialog that closes and is shown again (in a new window).</summary>
    Private Shared Sub ClickAndWaitShownAgain(f As Form, button As String)
        ' The handle taken before the click identifies the old window; the dialog counts as shown
        ' again only once a different handle exists.
        Dim before = OnUi(f, Function() f.Handle)
        Click(f, button)
        Assert.NotNull(WaitFor(Function()
                                   Try
                                       ' Reading f.Handle would create a window if none exists, so
                                       ' IsHandleCreated is checked before the UI call and again
                                       ' inside it, because the window can go away between the two
                                       ' checks.
                                       Return If(f.IsHandleCreated AndAlso OnUi(f, Function() f.IsHandleCreated AndAlso f.Handle <> before), f, Nothing)
                                   Catch ex As InvalidOperationException
                                       Return Nothing
                                   End Try
                               End Function, 10))
        WaitUntilShown(f)
    End Sub

    ''' <summary>The stored Passwords row: UPassword and APassword.</summary>
    Private Shared Function StoredHashes() As String()
        Dim table As New zenlerex.zenlerexDataSet.PasswordsDataTable
        ' Reads through the program's own table adapter, so the test sees exactly what the program
        ' stored; only row 0 is used, and an empty table throws.
        Call New zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter().Fill(table)
        Return {CStr(table.Rows(0)("UPassword")), CStr(table.Rows(0)("APassword"))}
    End Function

    ''' <summary>
    ''' Checks that both stored hashes are the Base64 of a salt of 8 bytes and the 16-byte PBKDF2-SHA256 key
    ''' (100000 rounds) of the password under that salt, and that the two salts differ.
    ''' </summary>
    Private Shared Sub AssertStoredHashesOf(userPassword As String, adminPassword As String)
        Dim stored = StoredHashes().Select(Function(h) Convert.FromBase64String(h)).ToArray()
        For Each pair In {(stored(0), userPassword), (stored(1), adminPassword)}
            ' The first 8 bytes are taken as the salt. The password is run through PBKDF2 again
            ' with that salt, and its 16 bytes must equal everything after the salt, so a stored
            ' value of any length but 24 bytes fails.
            Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(pair.Item2, pair.Item1.Take(8).ToArray(), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
                Assert.Equal(pbkdf2.GetBytes(16), pair.Item1.Skip(8))
            End Using
        Next
        ' The two hashes must not share a salt, even though the passwords could be equal.
        Assert.NotEqual(stored(0).Take(8), stored(1).Take(8))
    End Sub

    Private Shared Function Md5Hex(password As String) As String
        Using md5 = Security.Cryptography.MD5.Create()
            ' Produces lowercase hex of the MD5 of the ASCII bytes, always 32 characters.
            Return String.Concat(md5.ComputeHash(Text.Encoding.ASCII.GetBytes(password)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    <Fact>
    Public Sub SetPasswordsRefusesMismatchedOrShortOnesThenStoresBoth()
        NewDataFile()
        StartProgram()
        ' With a new data file, the login answers the word Emergency with a password-reset
        ' message, and only after it is dismissed does frmSetPassword appear.
        Dim login = WaitForDialog("frmPassword")
        Fill(login, "PasswordTextBox", "Emergency")
        Click(login, "OKButton")
        Answer("Password reset invoked", "OK")

        ' each refusal closes the form; the login asks again and reopens it
        For Each attempt In {({"userpass1", "userpass2", "adminpass1", "adminpass1"}, "New User Passwords must match"),
                             ({"short", "short", "adminpass1", "adminpass1"}, "User Password must have at least 8 characters"),
                             ({"userpass1", "userpass1", "adminpass1", "adminpass2"}, "New Admin Passwords must match"),
                             ({"userpass1", "userpass1", "short", "short"}, "Admin Password must have at least 8 characters")}
            ' Each pass waits for a new frmSetPassword because the refusal closed the previous
            ' one; each attempt breaks exactly one rule, so exactly one specific message is
            ' expected.
            Dim setPassword = WaitForDialog("frmSetPassword")
            Dim p = attempt.Item1
            Fill(setPassword, "NewPassword1TextBox", p(0), "NewPassword2TextBox", p(1), "NewAdminPassword1TextBox", p(2), "NewAdminPassword2TextBox", p(3))
            Click(setPassword, "SetPasswordOKbtn")
            Answer(attempt.Item2, "OK")
            ' Every refusal brings two messages in this order: the reason, then the login's demand
            ' to set a password.
            Answer("You must set a password", "OK")
        Next

        Dim final = WaitForDialog("frmSetPassword")
        ' The form reopened after four refusals starts empty, so no earlier text carries over into
        ' the successful attempt.
        Assert.Equal("", OnUi(final, Function() final.Controls.Find("NewPassword1TextBox", True)(0).Text))
        Fill(final, "NewPassword1TextBox", "userpass1", "NewPassword2TextBox", "userpass1", "NewAdminPassword1TextBox", "adminpass1", "NewAdminPassword2TextBox", "adminpass1")
        Click(final, "SetPasswordOKbtn")
        ' Reaching frmMain shows the pair was accepted; the stored hashes are read only after
        ' that.
        WaitForForm("frmMain")
        AssertStoredHashesOf("userpass1", "adminpass1")
    End Sub

    <Fact>
    Public Sub ChangeUserPasswordRefusesWrongOldMismatchedAndShortThenStoresTheNewOne()
        Dim main = StartAndLogIn("userpass1", "adminpass1")
        ' The dialog is opened lazily on the first pass and reused, because refusals leave it
        ' open.
        Dim change As Form = Nothing
        For Each attempt In {({"wrongpass", "newpass12", "newpass12"}, "Old Password incorrect"),
                             ({"userpass1", "newpass12", "newpass13"}, "New Passwords must match"),
                             ({"userpass1", "short", "short"}, "Password must have at least 8 characters"),
                             ({"userpass1", "newpass12", "newpass12"}, "Your User Password has been updated")}
            If change Is Nothing Then
                PickMenu(main, Function(f) f.ChangeUserPasswordToolStripMenuItem)
                change = WaitForDialog("frmChangeUserPassword")
            End If
            Dim p = attempt.Item1
            Fill(change, "OldPasswordTextBox", p(0), "NewPassword1TextBox", p(1), "NewPassword2TextBox", p(2))
            Click(change, "ChangeUserPasswordOKbtn")
            ' The fourth attempt is the valid one, so its expected message is the confirmation.
            Answer(attempt.Item2, "OK")
        Next
        ' each refusal left the form open for another try; the update closes it
        WaitFor(Function() If(OnUi(main, Function() change.Visible OrElse change.Modal), Nothing, change), 10)
        ' Checked once the dialog has closed; the admin hash must be untouched by a user-password
        ' change.
        AssertStoredHashesOf("newpass12", "adminpass1")
    End Sub

    <Fact>
    Public Sub ChangeAdminPasswordChecksTheOldAdminPasswordAndTheNewOneOpensAdminMode()
        Dim main = StartAndLogIn("userpass1", "adminpass1")
        ' an older data file holds the admin password as an MD5 hex, which still counts as the old password
        Dim passwords As New zenlerex.zenlerexDataSet.PasswordsDataTable
        Dim adapter As New zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter()
        ' Filling first makes the row Unchanged, so after APassword is set, Update sends it as a
        ' modification rather than an insert.
        adapter.Fill(passwords)
        passwords.Rows(0)("APassword") = Md5Hex("adminpass1")
        adapter.Update(New DataRow() {passwords.Rows(0)})
        ' the user password is not the admin one
        PickMenu(main, Function(f) f.ChangeAdminPasswordToolStripMenuItem)
        Dim change = WaitForDialog("frmChangeAdminPassword")
        Fill(change, "OldPasswordTextBox", "userpass1", "NewPassword1TextBox", "newadmin12", "NewPassword2TextBox", "newadmin12")
        Click(change, "ChangeAdminPasswordOKbtn")
        Answer("Old Password incorrect", "OK")
        ' the form stays open for another try
        Fill(change, "OldPasswordTextBox", "adminpass1", "NewPassword1TextBox", "newadmin12", "NewPassword2TextBox", "newadmin12")
        Click(change, "ChangeAdminPasswordOKbtn")
        Answer("Your Admin Password has been updated", "OK")
        ' Once the MD5 old password is accepted, the new admin password is stored as PBKDF2 and
        ' the user hash stays as it was.
        AssertStoredHashesOf("userpass1", "newadmin12")

        PickMenu(main, Function(f) f.AdminModeToolStripMenuItem)
        Dim admin = WaitForDialog("frmAdminPassword")
        Fill(admin, "PasswordTextBox", "newadmin12")
        Click(admin, "OKButton")
        ' An enabled User Mode item is the sign of admin mode that these tests wait for; NotNull
        ' fails if it never turns on within the wait.
        Assert.NotNull(WaitFor(Function() If(OnUi(main, Function() DirectCast(main, zenlerex.frmMain).UserModeToolStripMenuItem.Enabled), main, Nothing), 10))
    End Sub

    <Fact>
    Public Sub AdminModeShowsAdminControlsAfterAWrongTryAndUserModeHidesThem()
        Dim main = StartAndLogIn(seed:=Sub() AddClientWithTests("Baker"))
        ' Selecting row 0 of the seeded client lets the Results button open frmResult for it.
        SelectClientRow(WaitForForm("frmClient"), 0)
        Click(main, "MainResultsBtn")
        Dim results = DirectCast(WaitForForm("frmResult"), zenlerex.frmResult)
        ' The forms are cast to their program types so the assertions can read control fields
        ' directly.
        Dim clients = DirectCast(WaitForForm("frmClient"), zenlerex.frmClient)
        Dim m = DirectCast(main, zenlerex.frmMain)

        PickMenu(main, Function(f) f.AdminModeToolStripMenuItem)
        Dim admin = WaitForDialog("frmAdminPassword")
        Fill(admin, "PasswordTextBox", "userpass1")
        ' refused: the dialog comes back, saying so
        ClickAndWaitShownAgain(admin, "OKButton")
        Assert.True(OnUi(admin, Function() admin.Controls.Find("InvalidPasswordLabel", True)(0).Visible))
        Fill(admin, "PasswordTextBox", "adminpass1")
        Click(admin, "OKButton")
        WaitFor(Function() If(OnUi(main, Function() m.UserModeToolStripMenuItem.Enabled), main, Nothing), 10)
        ' The assertions run through OnUi because the controls belong to the UI thread; admin mode
        ' changes controls on all three forms at once.
        OnUi(main, Sub()
                       Assert.False(m.MainTestBtn.Enabled)
                       Assert.False(m.AdminModeToolStripMenuItem.Enabled)
                       Assert.True(clients.ClientDeleteBtn.Available)
                       Assert.True(clients.AdminModeLabel.Visible)
                       Assert.True(clients.ClientInactiveCardCheckBox.Visible)
                       Assert.True(results.ResultMovebtn.Visible)
                       Assert.True(results.ResultDeletebtn.Visible)
                   End Sub)

        PickMenu(main, Function(f) f.UserModeToolStripMenuItem)
        WaitFor(Function() If(OnUi(main, Function() m.AdminModeToolStripMenuItem.Enabled), main, Nothing), 10)
        ' Leaving admin mode reverses the same controls, and Admin Mode is enabled again while
        ' User Mode is not.
        OnUi(main, Sub()
                       Assert.True(m.MainTestBtn.Enabled)
                       Assert.False(m.UserModeToolStripMenuItem.Enabled)
                       Assert.False(clients.ClientDeleteBtn.Available)
                       Assert.False(clients.AdminModeLabel.Visible)
                       Assert.False(results.ResultMovebtn.Visible)
                       Assert.False(results.ResultDeletebtn.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AdminModeGivesUpAfterThreeWrongPasswordsAndCancelLeavesAtOnce()
        Dim main = StartAndLogIn()
        Dim m = DirectCast(main, zenlerex.frmMain)
        PickMenu(main, Function(f) f.AdminModeToolStripMenuItem)
        For i = 1 To 3
            Dim admin = WaitForDialog("frmAdminPassword")
            Fill(admin, "PasswordTextBox", "wrongpass" & i)
            ' Only the first two wrong tries reopen the dialog; the third gives up, so it is
            ' clicked without waiting and the message follows.
            If i < 3 Then ClickAndWaitShownAgain(admin, "OKButton") Else Click(admin, "OKButton")
        Next
        Answer("Too many password attempts.", "OK")
        ' After giving up, the program stays in user mode, with Test enabled and User Mode
        ' disabled.
        Assert.True(OnUi(main, Function() m.AdminModeToolStripMenuItem.Enabled AndAlso m.MainTestBtn.Enabled AndAlso Not m.UserModeToolStripMenuItem.Enabled))

        PickMenu(main, Function(f) f.AdminModeToolStripMenuItem)
        Dim again = WaitForDialog("frmAdminPassword")
        ' The dialog opened after giving up shows no leftover invalid-password label.
        Assert.False(OnUi(again, Function() again.Controls.Find("InvalidPasswordLabel", True)(0).Visible))
        Click(again, "CancelButton")
        ' Cancel closes the dialog with no message; the wait ends once it is neither visible nor
        ' modal.
        WaitFor(Function() If(OnUi(main, Function() again.Visible OrElse again.Modal), Nothing, again), 10)
        ' Cancelling leaves the mode unchanged: Admin Mode stays enabled and User Mode disabled.
        Assert.True(OnUi(main, Function() m.AdminModeToolStripMenuItem.Enabled AndAlso Not m.UserModeToolStripMenuItem.Enabled))
    End Sub
End Class
