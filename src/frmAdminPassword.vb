''' <summary>
''' Checks a typed password against the first row of the Passwords grid, which is refilled on load
''' and before each check, and reports the outcome through DialogResult: Yes on a match, No on a
''' mismatch, Cancel from the cancel button.
''' </summary>
Public Class frmAdminPassword
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Dim UserLabel = "Emergency"

        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)

        ' The stored third cell is used twice: as the second argument to getPasswordHash, and as
        ' the value the result must equal.
        If frmPassword.getPasswordHash(PasswordTextBox.Text, PasswordsDataGridView.Rows(0).Cells(2).Value) = PasswordsDataGridView.Rows(0).Cells(2).Value Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No

            InvalidPasswordLabel.Visible = True
            PasswordTextBox.Text = ""

            PasswordTextBox.Select()

        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PasswordsTableAdapter.Fill(Me.ZenlerexDataSet.Passwords)

        PasswordTextBox.Text = ""
        PasswordTextBox.Select()
    End Sub

    Private Sub PasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTextBox.TextChanged
        ' Clearing the box after a failed check leaves the warning showing, so it hides only once
        ' the user types again.
        If PasswordTextBox.TextLength > 0 Then
            InvalidPasswordLabel.Visible = False
        End If
    End Sub

End Class
