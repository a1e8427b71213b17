''' <summary>
''' Lets the user replace the admin password stored in the first row of the Passwords table. Loading
''' fills the table, and OK checks the old password, the repeated new one and its length before
''' saving the new hash back to the database.
''' </summary>
Public Class frmChangeAdminPassword

    Private Sub ChangeAdminPasswordOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeAdminPasswordOKbtn.Click
        ' The typed old password is hashed with the stored value from row 0, column 2 passed in,
        ' and must reproduce that stored value exactly.
        If frmPassword.getPasswordHash(OldPasswordTextBox.Text, ChangeAdminPasswordDataGridView.Rows(0).Cells(2).Value) <> ChangeAdminPasswordDataGridView.Rows(0).Cells(2).Value Then
            MsgBox("Old Password incorrect")
        ElseIf Not (NewPassword1TextBox.Text = NewPassword2TextBox.Text) Then
            MsgBox("New Passwords must match")
        ElseIf NewPassword1TextBox.TextLength < 8 Then
            MsgBox("Password must have at least 8 characters")
        Else
            ChangeAdminPasswordDataGridView.Rows(0).Cells(2).Value = frmPassword.getPasswordHash(NewPassword1TextBox.Text)
            ' Validate and EndEdit commit the grid edit into the dataset so that Update writes the
            ' new hash instead of leaving it pending.
            Me.Validate()
            Me.PasswordsBindingSource.EndEdit()
            Me.PasswordsTableAdapter.Update(Me.ZenlerexDataSet)
            MsgBox("Your Admin Password has been updated")
            Close()
        End If
    End Sub

    Private Sub ChangeAdminPasswordCancelbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeAdminPasswordCancelbtn.Click
        Close()
    End Sub

    Private Sub frmChangeAdminPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The OK handler reads Rows(0), so this Fill must return at least one row.
        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)
        NewPassword1TextBox.Text = ""
        NewPassword2TextBox.Text = ""
        OldPasswordTextBox.Text = ""
        OldPasswordTextBox.Select()
    End Sub
End Class
