<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetPassword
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
        Me.UPasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetPasswordDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.PasswordsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter()
        Me.SetPasswordCancelbtn = New System.Windows.Forms.Button()
        Me.SetPasswordOKbtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NewPassword2TextBox = New System.Windows.Forms.TextBox()
        Me.NewPassword1TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NewAdminPassword2TextBox = New System.Windows.Forms.TextBox()
        Me.NewAdminPassword1TextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.SetPasswordDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UPasswordDataGridViewTextBoxColumn
        '
        Me.UPasswordDataGridViewTextBoxColumn.DataPropertyName = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.HeaderText = "UPassword"
        Me.UPasswordDataGridViewTextBoxColumn.Name = "UPasswordDataGridViewTextBoxColumn"
        '
        'SetPasswordDataGridView
        '
        Me.SetPasswordDataGridView.AllowUserToAddRows = False
        Me.SetPasswordDataGridView.AllowUserToDeleteRows = False
        Me.SetPasswordDataGridView.AutoGenerateColumns = False
        Me.SetPasswordDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SetPasswordDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.UPasswordDataGridViewTextBoxColumn, Me.APasswordDataGridViewTextBoxColumn})
        Me.SetPasswordDataGridView.DataSource = Me.PasswordsBindingSource
        Me.SetPasswordDataGridView.Location = New System.Drawing.Point(4, 2)
        Me.SetPasswordDataGridView.Name = "SetPasswordDataGridView"
        Me.SetPasswordDataGridView.Size = New System.Drawing.Size(73, 48)
        Me.SetPasswordDataGridView.TabIndex = 17
        Me.SetPasswordDataGridView.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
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
        'SetPasswordCancelbtn
        '
        Me.SetPasswordCancelbtn.Location = New System.Drawing.Point(162, 219)
        Me.SetPasswordCancelbtn.Name = "SetPasswordCancelbtn"
        Me.SetPasswordCancelbtn.Size = New System.Drawing.Size(75, 23)
        Me.SetPasswordCancelbtn.TabIndex = 16
        Me.SetPasswordCancelbtn.Text = "Cancel"
        Me.SetPasswordCancelbtn.UseVisualStyleBackColor = True
        '
        'SetPasswordOKbtn
        '
        Me.SetPasswordOKbtn.Location = New System.Drawing.Point(81, 219)
        Me.SetPasswordOKbtn.Name = "SetPasswordOKbtn"
        Me.SetPasswordOKbtn.Size = New System.Drawing.Size(75, 23)
        Me.SetPasswordOKbtn.TabIndex = 15
        Me.SetPasswordOKbtn.Text = "OK"
        Me.SetPasswordOKbtn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Repeat New User Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(46, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "New User Password"
        '
        'NewPassword2TextBox
        '
        Me.NewPassword2TextBox.Location = New System.Drawing.Point(151, 120)
        Me.NewPassword2TextBox.Name = "NewPassword2TextBox"
        Me.NewPassword2TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPassword2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewPassword2TextBox.TabIndex = 11
        '
        'NewPassword1TextBox
        '
        Me.NewPassword1TextBox.Location = New System.Drawing.Point(151, 93)
        Me.NewPassword1TextBox.Name = "NewPassword1TextBox"
        Me.NewPassword1TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewPassword1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewPassword1TextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Repeat New Admin Password"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "New Admin Password"
        '
        'NewAdminPassword2TextBox
        '
        Me.NewAdminPassword2TextBox.Location = New System.Drawing.Point(151, 193)
        Me.NewAdminPassword2TextBox.Name = "NewAdminPassword2TextBox"
        Me.NewAdminPassword2TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewAdminPassword2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewAdminPassword2TextBox.TabIndex = 13
        '
        'NewAdminPassword1TextBox
        '
        Me.NewAdminPassword1TextBox.Location = New System.Drawing.Point(151, 166)
        Me.NewAdminPassword1TextBox.Name = "NewAdminPassword1TextBox"
        Me.NewAdminPassword1TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewAdminPassword1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.NewAdminPassword1TextBox.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Passwords must have at least 8 characters"
        '
        'frmSetPassword
        '
        Me.AcceptButton = Me.SetPasswordOKbtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NewAdminPassword2TextBox)
        Me.Controls.Add(Me.NewAdminPassword1TextBox)
        Me.Controls.Add(Me.SetPasswordDataGridView)
        Me.Controls.Add(Me.SetPasswordCancelbtn)
        Me.Controls.Add(Me.SetPasswordOKbtn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NewPassword2TextBox)
        Me.Controls.Add(Me.NewPassword1TextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSetPassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Password"
        CType(Me.SetPasswordDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UPasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetPasswordDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents APasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents PasswordsTableAdapter As zenlerex.zenlerexDataSetTableAdapters.PasswordsTableAdapter
    Friend WithEvents SetPasswordCancelbtn As System.Windows.Forms.Button
    Friend WithEvents SetPasswordOKbtn As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NewPassword2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewPassword1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NewAdminPassword2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewAdminPassword1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
