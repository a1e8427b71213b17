''' <summary>
''' Lets the user replace the password whose hash is in the grid's first row, second cell, which the
''' Load handler fills from the Passwords table; the OK handler checks the old password against that
''' value, then writes the new hash into the same cell and saves it through the table adapter.
''' </summary>
Public Class frmChangeUserPassword

    Private Sub ChangeUserPasswordOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserPasswordOKbtn.Click                           '' Processes changing a user to a new User Password
        ' The stored value is passed to the hash function and compared with its result, so the old
        ' password passes only if it reproduces the stored hash.
        If frmPassword.getPasswordHash(OldPasswordTextBox.Text, ChangeUserPasswordDataGridView.Rows(0).Cells(1).Value) <> ChangeUserPasswordDataGridView.Rows(0).Cells(1).Value Then
            MsgBox("Old Password incorrect")

        ElseIf NewPassword1TextBox.Text <> NewPassword2TextBox.Text Then
            MsgBox("New Passwords must match")

        ElseIf NewPassword1TextBox.TextLength < 8 Then
            MsgBox("Password must have at least 8 characters")

        Else
            ChangeUserPasswordDataGridView.Rows(0).Cells(1).Value = frmPassword.getPasswordHash(NewPassword1TextBox.Text)
            Validate()
            ' EndEdit commits the changed cell into the dataset so that Update has a modified row
            ' to write to the database.
            PasswordsBindingSource.EndEdit()
            PasswordsTableAdapter.Update(ZenlerexDataSet)
            MsgBox("Your User Password has been updated")
            Me.Close()
        End If
    End Sub

    Private Sub ChangeUserPasswordCancelbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserPasswordCancelbtn.Click, ChangeUserPasswordCancelbtn.Click
        Me.Close()                                                                                                                'Cancels the change user password request
    End Sub

    Private Sub frmChangeUserPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load                                                 'Loads the screen
        PasswordsTableAdapter.Fill(ZenlerexDataSet.Passwords)                                                                                                                                               'Fills the grid view with the user Password
        NewPassword1TextBox.Text = ""
        NewPassword2TextBox.Text = ""
        OldPasswordTextBox.Text = ""
        OldPasswordTextBox.Select()
    End Sub
End Class
