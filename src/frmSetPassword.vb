''' <summary>
''' Collects a new user password and a new admin password, each entered twice, and stores their
''' hashes in the Passwords table. Load fills the table and clears the four boxes. OK then checks
''' the user pair before the admin pair, testing that each pair matches before testing its length.
''' Any failed check shows a message, sets DialogResult to No and closes the form.
''' </summary>
Public Class frmSetPassword

    Private Sub SetPasswordOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPasswordOKbtn.Click
        If NewPassword1TextBox.Text <> NewPassword2TextBox.Text Then
            MsgBox("New User Passwords must match")
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        ElseIf NewPassword1TextBox.TextLength < 8 Then
            MsgBox("User Password must have at least 8 characters")
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        ElseIf NewAdminPassword1TextBox.Text <> NewAdminPassword2TextBox.Text Then
            MsgBox("New Admin Passwords must match")
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        ElseIf NewAdminPassword1TextBox.TextLength < 8 Then
            MsgBox("Admin Password must have at least 8 characters")
            Me.DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        Else
            ' Cells 1 and 2 of row 0 receive the user and admin hashes computed by
            ' frmPassword.getPasswordHash.
            SetPasswordDataGridView.Rows(0).Cells(1).Value = frmPassword.getPasswordHash(NewPassword1TextBox.Text)
            SetPasswordDataGridView.Rows(0).Cells(2).Value = frmPassword.getPasswordHash(NewAdminPassword1TextBox.Text)
            ' Validate and EndEdit commit the pending grid edit so that Update writes it to the
            ' database.
            Me.Validate()
            Me.PasswordsBindingSource.EndEdit()
            Me.PasswordsTableAdapter.Update(Me.ZenlerexDataSet)
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub

    ''' <summary>
    ''' End terminates the whole application.
    ''' </summary>
    Private Sub SetPasswordCancelbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPasswordCancelbtn.Click
        End
    End Sub

    Private Sub frmSetPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)
        NewPassword1TextBox.Text = ""
        NewPassword2TextBox.Text = ""
        NewAdminPassword1TextBox.Text = ""
        NewAdminPassword2TextBox.Text = ""
        NewPassword1TextBox.Select()
    End Sub
End Class
