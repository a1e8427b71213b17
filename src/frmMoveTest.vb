''' <summary>
''' A dialog that moves the test selected in frmResult's test grid to a client the user picks from
''' this form's client grid. Loading fills the client list and leaves OK disabled. Clicking a client
''' enables OK only when that client differs from the one shown in frmClient. OK updates the test's
''' ClientId inside a transaction, refreshes frmResult's test data and closes the dialog. On failure
''' it shows the error and stays open.
''' </summary>
Public Class frmMoveTest

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim sqlStr As String
        Dim cnStr As String
        Dim cn As OleDb.OleDbConnection = Nothing
        Dim ToClientId As String

        ' OK is enabled only after a client cell click, so this reads the row picked there.
        ToClientId = CStr(ClientDataGridView.CurrentRow.Cells.Item("MoveTestClientIDColumn").Value)
        cnStr = My.Settings.zenlerexConnectionString
        Try
            cn = New OleDb.OleDbConnection(cnStr)
            cn.Open()
            ' OleDb matches ? placeholders by position, not by name, so the parameters below must
            ' be added in this same order.
            sqlStr = "UPDATE test SET ClientId = ? WHERE TestID = ?"
            Dim cmd As New OleDb.OleDbCommand(sqlStr, cn)
            cmd.Parameters.AddWithValue("ClientId", ToClientId)
            cmd.Parameters.AddWithValue("TestID", frmResult.TestDataGridView.CurrentRow.Cells("ResultTestIdCol").Value)
            Dim da As New OleDb.OleDbDataAdapter(cmd)

            ' Once the connection has an open transaction, the command must be given it before it
            ' runs.
            cmd.Transaction = cn.BeginTransaction
            cmd.ExecuteNonQuery()
            cmd.Transaction.Commit()
            cn.Close()
        Catch ex As Exception
            If cn IsNot Nothing Then cn.Close()
            MessageBox.Show("Failed to move test." & vbCrLf & ex.Message)
            ' Leaving here skips the refresh and keeps the dialog open so the user can retry or
            ' cancel.
            Exit Sub
        End Try
        frmResult.TestTableAdapter.Fill(frmResult.ZenlerexDataSet.Test)
        frmResult.TestBindingSource.ResetBindings(False)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmMoveTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClientTableAdapter.Fill(ZenlerexDataSet.Client)
        ' With no row selected, OK stays disabled until the user clicks a client.
        ClientDataGridView.ClearSelection()
        OK_Button.Enabled = False
        MoveTestReadyLabel.Text = "No destination client selected"
    End Sub

    Private Sub ClientDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClientDataGridView.CellClick
        Dim MoveToFName As String
        Dim MoveToSName As String
        MoveToFName = CStr(ClientDataGridView.CurrentRow.Cells("FNameDataGridViewTextBoxColumn").Value)
        MoveToSName = CStr(ClientDataGridView.CurrentRow.Cells("SNameDataGridViewTextBoxColumn").Value)
        If ClientDataGridView.CurrentRow.Cells.Item("MoveTestClientIdColumn").Value = frmClient.ClientIdTextBox.Text Then
            OK_Button.Enabled = False
            MoveTestReadyLabel.Text = "No destination client selected"
            MsgBox("From and To Clients are the same")
        Else
            MoveTestReadyLabel.Text = "Move To " + MoveToFName + " " + MoveToSName + "?"
            MoveTestReadyLabel.Visible = True
            OK_Button.Enabled = True
        End If

    End Sub

End Class
