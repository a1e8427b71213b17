Public Class frmPassword

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim resetpw As String = My.Settings.PasswordResetWord

        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)

        If getMD5Hash(PasswordTextBox.Text) = PasswordsDataGridView.Rows(0).Cells(1).Value Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Exit Sub
        Else
            If PasswordTextBox.Text = resetpw Then
                MsgBox("Password reset invoked")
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
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End
    End Sub

    Function getMD5Hash(ByVal strToHash As String) As String

        Dim md5Obj As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)

        Dim strResult As String = ""

        For Each b As Byte In bytesToHash
            strResult += b.ToString("x2")
        Next

        Return strResult

    End Function

    Private Sub frmPassword_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try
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
        If PasswordTextBox.TextLength > 0 Then
            InvalidPasswordLabel.Visible = False
        End If
    End Sub
End Class
