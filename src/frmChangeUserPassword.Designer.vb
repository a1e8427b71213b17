<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangeUserPassword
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OldPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.NewPassword1TextBox = New System.Windows.Forms.TextBox()
        Me.NewPassword2TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ChangeUserPasswordOKbtn = New System.Windows.Forms.Button()
        Me.ChangeUserPasswordCancelbtn = New System.Windows.Forms.Button()
        Me.ChangeUserPasswordDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UPasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.PasswordsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter()
        CType(Me.ChangeUserPasswordDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OldPasswordTextBox
        '
        Me.OldPasswordTextBox.Location = New System.Drawing.Point(148, 85)
        Me.OldPasswordTextBox.Name = "OldPasswordTextBox"
        Me.OldPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.OldPasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OldPasswordTextBox.TabIndex = 0
        '
        'NewPassword1TextBox
        '
        Me.NewPassword1TextBox.Location = New System.Drawing.Point(148, 112)
        Me.NewPassword1TextBox.Name = "NewPassword1TextBox"
        Me.NewPassword1TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPassword1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewPassword1TextBox.TabIndex = 1
        '
        'NewPassword2TextBox
        '
        Me.NewPassword2TextBox.Location = New System.Drawing.Point(148, 139)
        Me.NewPassword2TextBox.Name = "NewPassword2TextBox"
        Me.NewPassword2TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPassword2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewPassword2TextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(73, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Old Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "New Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Repeat New Password"
        '
        'ChangeUserPasswordOKbtn
        '
        Me.ChangeUserPasswordOKbtn.Location = New System.Drawing.Point(69, 211)
        Me.ChangeUserPasswordOKbtn.Name = "ChangeUserPasswordOKbtn"
        Me.ChangeUserPasswordOKbtn.Size = New System.Drawing.Size(75, 23)
        Me.ChangeUserPasswordOKbtn.TabIndex = 6
        Me.ChangeUserPasswordOKbtn.Text = "OK"
        Me.ChangeUserPasswordOKbtn.UseVisualStyleBackColor = True
        '
        'ChangeUserPasswordCancelbtn
        '
        Me.ChangeUserPasswordCancelbtn.Location = New System.Drawing.Point(150, 211)
        Me.ChangeUserPasswordCancelbtn.Name = "ChangeUserPasswordCancelbtn"
        Me.ChangeUserPasswordCancelbtn.Size = New System.Drawing.Size(75, 23)
        Me.ChangeUserPasswordCancelbtn.TabIndex = 7
        Me.ChangeUserPasswordCancelbtn.Text = "Cancel"
        Me.ChangeUserPasswordCancelbtn.UseVisualStyleBackColor = True
        '
        'ChangeUserPasswordDataGridView
        '
        Me.ChangeUserPasswordDataGridView.AllowUserToAddRows = False
        Me.ChangeUserPasswordDataGridView.AllowUserToDeleteRows = False
        Me.ChangeUserPasswordDataGridView.AutoGenerateColumns = False
        Me.ChangeUserPasswordDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChangeUserPasswordDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.UPasswordDataGridViewTextBoxColumn, Me.APasswordDataGridViewTextBoxColumn})
        Me.ChangeUserPasswordDataGridView.DataSource = Me.PasswordsBindingSource
        Me.ChangeUserPasswordDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.ChangeUserPasswordDataGridView.Name = "ChangeUserPasswordDataGridView"
        Me.ChangeUserPasswordDataGridView.Size = New System.Drawing.Size(73, 48)
        Me.ChangeUserPasswordDataGridView.TabIndex = 8
        Me.ChangeUserPasswordDataGridView.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'UPasswordDataGridViewTextBoxColumn
        '
        Me.UPasswordDataGridViewTextBoxColumn.DataPropertyName = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.HeaderText = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.Name = "UPasswordDataGridViewTextBoxColumn"
        '
        'APasswordDataGridViewTextBoxColumn
        '
        Me.APasswordDataGridViewTextBoxColumn.DataPropertyName = "APassword"
        Me.APasswordDataGridViewTextBoxColumn.HeaderText = "APassword"
        Me.APasswordDataGridViewTextBoxColumn.Name = "APasswordDataGridViewTextBoxColumn"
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
        'PasswordsTableAdapter
        '
        Me.PasswordsTableAdapter.ClearBeforeFill = True
        '
        'frmChangeUserPassword
        '
        Me.AcceptButton = Me.ChangeUserPasswordOKbtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.ChangeUserPasswordDataGridView)
        Me.Controls.Add(Me.ChangeUserPasswordCancelbtn)
        Me.Controls.Add(Me.ChangeUserPasswordOKbtn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NewPassword2TextBox)
        Me.Controls.Add(Me.NewPassword1TextBox)
        Me.Controls.Add(Me.OldPasswordTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmChangeUserPassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Change Password"
        CType(Me.ChangeUserPasswordDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OldPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPassword1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPassword2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChangeUserPasswordOKbtn As System.Windows.Forms.Button
    Friend WithEvents ChangeUserPasswordCancelbtn As System.Windows.Forms.Button
    Friend WithEvents ChangeUserPasswordDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents PasswordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PasswordsTableAdapter As zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UPasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents APasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
