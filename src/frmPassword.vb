''' <summary>
''' Gates the program on a password. The load handler fills the Passwords table, and OK hashes the
''' typed text against the hash in row 0 of the bound grid, returning Yes on a match. Typing the
''' reset word from settings instead reopens frmSetPassword until it returns Yes. getPasswordHash
''' verifies both salted PBKDF2 hashes and older MD5 hex through one comparison. Cancel and a failed
''' table load end the whole program.
''' </summary>
Public Class frmPassword

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim resetpw As String = My.Settings.PasswordResetWord

        ' Refills before checking so row 0 reflects the table as it is now rather than as first
        ' loaded.
        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)

        ' Passing the stored value lets getPasswordHash reuse its salt, so an equal result means
        ' the right password.
        If getPasswordHash(PasswordTextBox.Text, PasswordsDataGridView.Rows(0).Cells(1).Value) = PasswordsDataGridView.Rows(0).Cells(1).Value Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Exit Sub
        Else
            If PasswordTextBox.Text = resetpw Then
                MsgBox("Password reset invoked")
                ' The reset path cannot finish without a password being set.
                Do While frmSetPassword.ShowDialog() <> Windows.Forms.DialogResult.Yes
                    MsgBox("You must set a password")
                Loop
                frmSetPassword.Dispose() 'under Mono an undisposed dialog fails in its finalizer when the program ends
                Me.DialogResult = System.Windows.Forms.DialogResult.Yes
                Exit Sub
            Else
                Me.DialogResult = System.Windows.Forms.DialogResult.No
                InvalidPasswordLabel.Visible = True
                PasswordTextBox.Text = ""
                PasswordTextBox.Select()
            End If
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' The End that follows stops the whole process, not just this dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End
    End Sub

    Function getMD5Hash(ByVal strToHash As String) As String

        Dim md5Obj As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)

        Dim strResult As String = ""

        ' Each byte becomes two lowercase hex digits, so a 16-byte MD5 digest gives the 32
        ' characters that getPasswordHash's pattern recognises.
        For Each b As Byte In bytesToHash
            strResult += b.ToString("x2")
        Next

        Return strResult

    End Function

    'Salted PBKDF2-SHA256 hash (100000 rounds) that fits the 32 characters of the Passwords columns: Base64 of an
    '8-byte salt and a 16-byte key.
    'Given the stored hash, the salt is taken from it, so the result equals it for the right password;
    'an MD5 hex that an older data file holds is compared as MD5.
    Function getPasswordHash(ByVal password As String, Optional ByVal storedHash As Object = Nothing) As String

        ' A non-string value, such as Nothing or DBNull from an empty cell, counts as no stored
        ' hash, so a new random salt is made.
        Dim stored As String = If(TypeOf storedHash Is String, storedHash, "")
        If System.Text.RegularExpressions.Regex.IsMatch(stored, "^[0-9a-f]{32}$") Then Return getMD5Hash(password)

        Dim salt(7) As Byte
        If stored.Length = 32 Then
            ' The first 8 decoded bytes are the salt.
            Array.Copy(Convert.FromBase64String(stored), salt, salt.Length)
        Else
            Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
                rng.GetBytes(salt)
            End Using
        End If

        Using pbkdf2 As New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt, 100000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            ' Salt then key is 8 + 16 = 24 bytes, which Base64 encodes as exactly 32 characters
            ' with no padding.
            Return Convert.ToBase64String(salt.Concat(pbkdf2.GetBytes(16)).ToArray())
        End Using

    End Function

    Private Sub frmPassword_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try
            ' A table that doesn't match the expected schema makes Fill throw.
            Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)
        Catch ex As Exception
            MsgBox("Old version of database detected." + vbCrLf + _
                   "Have you run the Database Updater?" + vbCrLf + _
                   "(Windows Start Menu->ECHealth->Tools)" + vbCrLf + _
                   "Shutting down.", MsgBoxStyle.Critical)
            End
        End Try

        PasswordTextBox.Text = ""
        PasswordTextBox.Select()
    End Sub

    Private Sub PasswordTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PasswordTextBox.TextChanged
        ' Clearing the box after a failure leaves the notice shown, since the length is then zero.
        If PasswordTextBox.TextLength > 0 Then
            InvalidPasswordLabel.Visible = False
        End If
    End Sub
End Class
