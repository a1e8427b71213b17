''' <summary>
''' Edits company details in a modal dialog. Load fills the dataset's CompanyInfo table and adds one
''' row with a new GUID key if the table is empty. Save commits the edits through the table adapter
''' manager and closes the form.
''' </summary>
Public Class frmPractitionerDetails

    Private Sub frmPractitionerDetails_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        SaveCloseBtn.Enabled = False
    End Sub

    Public Sub InitialiseAndOpen()
        ' ShowDialog blocks the caller until Save or Cancel closes the form.
        Me.ShowDialog()
    End Sub

    Private Sub SaveCloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCloseBtn.Click
        ' Validate and EndEdit must run before UpdateAll, or the value still being typed is not
        ' yet in the row and is not saved.
        Me.Validate()
        Me.CompanyInfoBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ZenlerexDataSet)
        Me.Close()
    End Sub
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' Closes without calling UpdateAll, so edits never reach the database.
        Me.Close()
    End Sub

    Private Sub frmPractitionerDetails_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        SaveCloseBtn.Enabled = True
    End Sub

    Private Sub CompanyInfoBindingSource1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CompanyInfoBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ZenlerexDataSet)

    End Sub

    Private Sub frmPractitionerDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CompanyInfoTableAdapter1.Fill(Me.ZenlerexDataSet.CompanyInfo)
        ' An empty table gets a fresh row so the bound controls have something to edit, and Save
        ' then inserts it.
        If ZenlerexDataSet.CompanyInfo.Rows.Count < 1 Then
            Dim newRow As DataRow = ZenlerexDataSet.CompanyInfo.NewRow
            newRow.Item("CompanyId") = Guid.NewGuid
            ZenlerexDataSet.CompanyInfo.Rows.Add(newRow)
        End If

    End Sub
End Class
