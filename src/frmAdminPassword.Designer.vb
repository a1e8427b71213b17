<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdminPassword
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.PasswordsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter
        Me.PasswordsDataGridView = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UPasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.APasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PasswordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet
        Me.InvalidPasswordLabel = New System.Windows.Forms.Label
        CType(Me.PasswordsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(41, 85)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(220, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Admin Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(43, 105)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(220, 20)
        Me.PasswordTextBox.TabIndex = 3
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(56, 160)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 23)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "&OK"
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(159, 160)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(94, 23)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "&Cancel"
        '
        'PasswordsTableAdapter
        '
        Me.PasswordsTableAdapter.ClearBeforeFill = True
        '
        'PasswordsDataGridView
        '
        Me.PasswordsDataGridView.AllowUserToAddRows = False
        Me.PasswordsDataGridView.AllowUserToDeleteRows = False
        Me.PasswordsDataGridView.AutoGenerateColumns = False
        Me.PasswordsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PasswordsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.UPasswordDataGridViewTextBoxColumn, Me.APasswordDataGridViewTextBoxColumn})
        Me.PasswordsDataGridView.DataSource = Me.PasswordsBindingSource
        Me.PasswordsDataGridView.Location = New System.Drawing.Point(2, 4)
        Me.PasswordsDataGridView.Name = "PasswordsDataGridView"
        Me.PasswordsDataGridView.ReadOnly = True
        Me.PasswordsDataGridView.Size = New System.Drawing.Size(68, 74)
        Me.PasswordsDataGridView.TabIndex = 6
        Me.PasswordsDataGridView.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UPasswordDataGridViewTextBoxColumn
        '
        Me.UPasswordDataGridViewTextBoxColumn.DataPropertyName = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.HeaderText = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.Name = "UPasswordDataGridViewTextBoxColumn"
        Me.UPasswordDataGridViewTextBoxColumn.ReadOnly = True
        '
        'APasswordDataGridViewTextBoxColumn
        '
        Me.APasswordDataGridViewTextBoxColumn.DataPropertyName = "APassword"
        Me.APasswordDataGridViewTextBoxColumn.HeaderText = "APassword"
        Me.APasswordDataGridViewTextBoxColumn.Name = "APasswordDataGridViewTextBoxColumn"
        Me.APasswordDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PasswordsBindingSource
        '
        Me.PasswordsBindingSource.DataMember = "Passwords"
        Me.PasswordsBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvalidPasswordLabel
        '
        Me.InvalidPasswordLabel.AutoSize = True
        Me.InvalidPasswordLabel.ForeColor = System.Drawing.Color.Red
        Me.InvalidPasswordLabel.Location = New System.Drawing.Point(112, 132)
        Me.InvalidPasswordLabel.Name = "InvalidPasswordLabel"
        Me.InvalidPasswordLabel.Size = New System.Drawing.Size(87, 13)
        Me.InvalidPasswordLabel.TabIndex = 7
        Me.InvalidPasswordLabel.Text = "Invalid Password"
        Me.InvalidPasswordLabel.Visible = False
        '
        'frmAdminPassword
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 272)
        Me.Controls.Add(Me.InvalidPasswordLabel)
        Me.Controls.Add(Me.PasswordsDataGridView)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdminPassword"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Admin Password"
        CType(Me.PasswordsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PasswordsTableAdapter As zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter
    Friend WithEvents PasswordsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents APasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents InvalidPasswordLabel As System.Windows.Forms.Label

End Class
