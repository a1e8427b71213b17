<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPractitionerDetails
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
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim Address3Label As System.Windows.Forms.Label
        Dim SuburbLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim PostCodeLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Me.SaveCloseBtn = New System.Windows.Forms.Button()
        Me.CancelBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.PostCodeTextBox = New System.Windows.Forms.TextBox()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.SuburbTextBox = New System.Windows.Forms.TextBox()
        Me.Address3TextBox = New System.Windows.Forms.TextBox()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CompanyInfoTableAdapter1 = New zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter()
        Me.TableAdapterManager = New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager()
        CompanyNameLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        Address1Label = New System.Windows.Forms.Label()
        Address2Label = New System.Windows.Forms.Label()
        Address3Label = New System.Windows.Forms.Label()
        SuburbLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        PostCodeLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.CompanyInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.Location = New System.Drawing.Point(134, 102)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(85, 13)
        CompanyNameLabel.TabIndex = 74
        CompanyNameLabel.Text = "Company Name:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(181, 76)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 75
        NameLabel.Text = "Name:"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Location = New System.Drawing.Point(165, 128)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(54, 13)
        Address1Label.TabIndex = 76
        Address1Label.Text = "Address1:"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Address2Label.Location = New System.Drawing.Point(165, 155)
        Address2Label.Name = "Address2Label"
        Address2Label.Size = New System.Drawing.Size(54, 13)
        Address2Label.TabIndex = 77
        Address2Label.Text = "Address2:"
        '
        'Address3Label
        '
        Address3Label.AutoSize = True
        Address3Label.Location = New System.Drawing.Point(165, 180)
        Address3Label.Name = "Address3Label"
        Address3Label.Size = New System.Drawing.Size(54, 13)
        Address3Label.TabIndex = 78
        Address3Label.Text = "Address3:"
        '
        'SuburbLabel
        '
        SuburbLabel.AutoSize = True
        SuburbLabel.Location = New System.Drawing.Point(175, 206)
        SuburbLabel.Name = "SuburbLabel"
        SuburbLabel.Size = New System.Drawing.Size(44, 13)
        SuburbLabel.TabIndex = 79
        SuburbLabel.Text = "Suburb:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(184, 232)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 80
        StateLabel.Text = "State:"
        '
        'PostCodeLabel
        '
        PostCodeLabel.AutoSize = True
        PostCodeLabel.Location = New System.Drawing.Point(160, 258)
        PostCodeLabel.Name = "PostCodeLabel"
        PostCodeLabel.Size = New System.Drawing.Size(59, 13)
        PostCodeLabel.TabIndex = 81
        PostCodeLabel.Text = "Post Code:"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(178, 284)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(41, 13)
        Phone1Label.TabIndex = 82
        Phone1Label.Text = "Phone:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(184, 310)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 83
        EmailLabel.Text = "Email:"
        '
        'SaveCloseBtn
        '
        Me.SaveCloseBtn.BackColor = System.Drawing.SystemColors.Control
        Me.SaveCloseBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveCloseBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveCloseBtn.Location = New System.Drawing.Point(429, 471)
        Me.SaveCloseBtn.Name = "SaveCloseBtn"
        Me.SaveCloseBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveCloseBtn.Size = New System.Drawing.Size(89, 29)
        Me.SaveCloseBtn.TabIndex = 33
        Me.SaveCloseBtn.Text = "Save && Close"
        Me.SaveCloseBtn.UseVisualStyleBackColor = False
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelBtn.Location = New System.Drawing.Point(323, 471)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelBtn.Size = New System.Drawing.Size(89, 29)
        Me.CancelBtn.TabIndex = 34
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(EmailLabel)
        Me.Panel1.Controls.Add(Me.EmailTextBox)
        Me.Panel1.Controls.Add(Phone1Label)
        Me.Panel1.Controls.Add(Me.Phone1TextBox)
        Me.Panel1.Controls.Add(PostCodeLabel)
        Me.Panel1.Controls.Add(Me.PostCodeTextBox)
        Me.Panel1.Controls.Add(StateLabel)
        Me.Panel1.Controls.Add(Me.StateTextBox)
        Me.Panel1.Controls.Add(SuburbLabel)
        Me.Panel1.Controls.Add(Me.SuburbTextBox)
        Me.Panel1.Controls.Add(Address3Label)
        Me.Panel1.Controls.Add(Me.Address3TextBox)
        Me.Panel1.Controls.Add(Address2Label)
        Me.Panel1.Controls.Add(Me.Address2TextBox)
        Me.Panel1.Controls.Add(Address1Label)
        Me.Panel1.Controls.Add(Me.Address1TextBox)
        Me.Panel1.Controls.Add(NameLabel)
        Me.Panel1.Controls.Add(Me.NameTextBox)
        Me.Panel1.Controls.Add(CompanyNameLabel)
        Me.Panel1.Controls.Add(Me.CompanyNameTextBox)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(12, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(535, 419)
        Me.Panel1.TabIndex = 50
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(225, 307)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(154, 20)
        Me.EmailTextBox.TabIndex = 84
        '
        'CompanyInfoBindingSource1
        '
        Me.CompanyInfoBindingSource1.DataMember = "CompanyInfo"
        Me.CompanyInfoBindingSource1.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Phone1", True))
        Me.Phone1TextBox.Location = New System.Drawing.Point(225, 281)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Phone1TextBox.TabIndex = 83
        '
        'PostCodeTextBox
        '
        Me.PostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "PostCode", True))
        Me.PostCodeTextBox.Location = New System.Drawing.Point(225, 255)
        Me.PostCodeTextBox.Name = "PostCodeTextBox"
        Me.PostCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PostCodeTextBox.TabIndex = 82
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(225, 229)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(154, 20)
        Me.StateTextBox.TabIndex = 81
        '
        'SuburbTextBox
        '
        Me.SuburbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Suburb", True))
        Me.SuburbTextBox.Location = New System.Drawing.Point(225, 203)
        Me.SuburbTextBox.Name = "SuburbTextBox"
        Me.SuburbTextBox.Size = New System.Drawing.Size(154, 20)
        Me.SuburbTextBox.TabIndex = 80
        '
        'Address3TextBox
        '
        Me.Address3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Address3", True))
        Me.Address3TextBox.Location = New System.Drawing.Point(225, 177)
        Me.Address3TextBox.Name = "Address3TextBox"
        Me.Address3TextBox.Size = New System.Drawing.Size(154, 20)
        Me.Address3TextBox.TabIndex = 79
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(225, 151)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(154, 20)
        Me.Address2TextBox.TabIndex = 78
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(225, 125)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(154, 20)
        Me.Address1TextBox.TabIndex = 77
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(225, 73)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(154, 20)
        Me.NameTextBox.TabIndex = 75
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource1, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(225, 99)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(154, 20)
        Me.CompanyNameTextBox.TabIndex = 76
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 20)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Practitioner Details"
        '
        'CompanyInfoTableAdapter1
        '
        Me.CompanyInfoTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInfoTableAdapter = Me.CompanyInfoTableAdapter1
        Me.TableAdapterManager.ZenleRexMeasurementsTableAdapter = Nothing
        Me.TableAdapterManager.TestTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmPractitionerDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 533)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.SaveCloseBtn)
        Me.Name = "frmPractitionerDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Practitioner Details"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CompanyInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents SaveCloseBtn As System.Windows.Forms.Button
    Public WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CompanyInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents CompanyInfoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyInfoTableAdapter1 As zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter
    Friend WithEvents TableAdapterManager As zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuburbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
End Class
