' Handles the results form's move and delete buttons for the test run selected in the grid. Moving
' only writes a prompt and opens the move dialog. Deleting asks for confirmation, then removes the
' test's measurements and its Test row in one transaction. It then refills the Test table and sets
' the form's dialog result to OK.
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting  ' Chart components
Imports System.Drawing.Drawing2D


Partial Friend Class frmResult
    Inherits System.Windows.Forms.Form

    Private Sub ResultMovebtnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultMovebtn.Click

        ' Assume client has been identified 
        frmMoveTest.MoveTestLabel.Text = "Moving test run at " & TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value & vbCrLf & _
                                                "From " & frmClient.FNameTextBox.Text & " " & frmClient.SNameTextBox.Text & vbCrLf & _
                                                "Select a client to move it to"
        ' ShowDialog blocks until the move dialog closes, and nothing on this form is refreshed
        ' afterwards.
        frmMoveTest.ShowDialog()

    End Sub

    Private Sub ResultDeletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultDeletebtn.Click

        Dim reply As Integer
        Dim sqlstring As String
        Dim cnstring As String

        reply = MessageBox.Show("Deleting test results for " & frmClient.FNameTextBox.Text & " " & frmClient.SNameTextBox.Text & vbCrLf & _
                                "dated " & TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value & vbCrLf & _
                                "Are you sure?" & vbCrLf & _
                                "Proceeding will delete all stored results for this test. " & vbCrLf & _
                                "This cannot be reversed.", "ECHealth Message", MessageBoxButtons.YesNo)

        ' Any answer other than Yes leaves the database untouched.
        If reply = vbYes Then

            ' The same ID feeds both DELETE statements; OleDb binds "?" placeholders by position,
            ' so "@TestID" is only a label.
            Dim TestIDToDelete As String = TestDataGridView.CurrentRow.Cells("ResultTestIdCol").Value
            cnstring = My.Settings.zenlerexConnectionString

            Dim Connect As New OleDb.OleDbConnection(cnstring)
            Try
                Connect.Open()

                ' Delete the measurements first ..
                sqlstring = "DELETE FROM ZenleRexMeasurements WHERE TestID = ?"
                Dim DeleteCmd As New OleDb.OleDbCommand(sqlstring, Connect)
                DeleteCmd.Parameters.AddWithValue("@TestID", TestIDToDelete)
                Dim DataA As New OleDb.OleDbDataAdapter(DeleteCmd)
                ' Both commands join this transaction, so the commit applies both deletes or
                ' neither.
                Dim DeleteTrans As OleDb.OleDbTransaction = Connect.BeginTransaction()
                DeleteCmd.Transaction = DeleteTrans
                DeleteCmd.ExecuteNonQuery()
                ' .. now the test
                sqlstring = "DELETE FROM Test WHERE TestID = ?"
                DeleteCmd = New OleDb.OleDbCommand(sqlstring, Connect)
                DeleteCmd.Parameters.AddWithValue("@TestID", TestIDToDelete)
                DataA = New OleDb.OleDbDataAdapter(DeleteCmd)
                DeleteCmd.Transaction = DeleteTrans
                DeleteCmd.ExecuteNonQuery()
                DeleteCmd.Transaction.Commit()

                Connect.Close()

            Catch ex As Exception
                ' Closing the connection also rolls back any pending transaction.
                Connect.Close()
                MessageBox.Show("Failed to delete test." & vbCrLf & ex.Message)
                ' Exiting here skips the refill, so the grid still shows the test after a failure.
                Exit Sub
            End Try

            ' Reloading the Test table drops the deleted row, and ResetBindings(False) makes bound
            ' controls reread the list.
            Me.TestTableAdapter.Fill(Me.ZenlerexDataSet.Test)
            Me.TestBindingSource.ResetBindings(False)
            ' Setting DialogResult closes the form when it was opened with ShowDialog.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub

End Class
