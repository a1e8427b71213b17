<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoverLetter
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents pic123 As System.Windows.Forms.PictureBox
    Public WithEvents picGlucose As System.Windows.Forms.PictureBox
    Public cDialogOpen As System.Windows.Forms.OpenFileDialog
    Public cDialogSave As System.Windows.Forms.SaveFileDialog
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Public CommonDialog1Font As System.Windows.Forms.FontDialog
    Public CommonDialog1Color As System.Windows.Forms.ColorDialog
    Public CommonDialog1Print As System.Windows.Forms.PrintDialog
    Public WithEvents PreviewToolstripButton As System.Windows.Forms.ToolStripButton
    Public WithEvents PDFToolstripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Private WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtDate As System.Windows.Forms.TextBox
    Public WithEvents txtPractitioner As System.Windows.Forms.TextBox
    Public WithEvents txtAddress As System.Windows.Forms.TextBox
    Public WithEvents txtMedCondition As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents SectionSelectButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SectionSelectGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DetailedNotesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SummaryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RefLetterCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents RefLetterButton As System.Windows.Forms.ToolStripButton
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents CompanyInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyInfoTableAdapter As zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter
    Friend WithEvents TableAdapterManager As zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SuburbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostCodeTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents AnthroDataCheckBox As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCoverLetter))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cDialogOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cDialogSave = New System.Windows.Forms.SaveFileDialog()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog()
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog()
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog()
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.PreviewToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.PDFToolstripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RefLetterButton = New System.Windows.Forms.ToolStripButton()
        Me.SectionSelectButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.txtPractitioner = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtMedCondition = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.SectionSelectGroupBox = New System.Windows.Forms.GroupBox()
        Me.AnthroDataCheckBox = New System.Windows.Forms.CheckBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.DetailedNotesCheckBox = New System.Windows.Forms.CheckBox()
        Me.SummaryCheckBox = New System.Windows.Forms.CheckBox()
        Me.RefLetterCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PostCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.StateTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.SuburbTextBox = New System.Windows.Forms.TextBox()
        Me.Address3TextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pic123 = New System.Windows.Forms.PictureBox()
        Me.picGlucose = New System.Windows.Forms.PictureBox()
        Me.CompanyInfoTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter()
        Me.TableAdapterManager = New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Toolbar1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SectionSelectGroupBox.SuspendLayout()
        CType(Me.CompanyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGlucose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 56)
        '
        'Toolbar1
        '
        Me.Toolbar1.ImageList = Me.ImageList1
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewToolstripButton, Me.PDFToolstripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.RefLetterButton, Me.SectionSelectButton})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(734, 56)
        Me.Toolbar1.TabIndex = 12
        '
        'PreviewToolstripButton
        '
        Me.PreviewToolstripButton.AutoSize = False
        Me.PreviewToolstripButton.ImageIndex = 0
        Me.PreviewToolstripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PreviewToolstripButton.Name = "PreviewToolstripButton"
        Me.PreviewToolstripButton.Size = New System.Drawing.Size(53, 53)
        Me.PreviewToolstripButton.Text = "&Preview"
        Me.PreviewToolstripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PDFToolstripButton
        '
        Me.PDFToolstripButton.AutoSize = False
        Me.PDFToolstripButton.Enabled = False
        Me.PDFToolstripButton.ImageIndex = 1
        Me.PDFToolstripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PDFToolstripButton.Name = "PDFToolstripButton"
        Me.PDFToolstripButton.Size = New System.Drawing.Size(53, 53)
        Me.PDFToolstripButton.Text = "PDF"
        Me.PDFToolstripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.AutoSize = False
        Me.PrintToolStripButton.Image = My.Resources.PrintHH
        Me.PrintToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(53, 53)
        Me.PrintToolStripButton.Text = "Print"
        Me.PrintToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'RefLetterButton
        '
        Me.RefLetterButton.Image = My.Resources._112_ArrowCurve_Blue_Right_32x32_72
        Me.RefLetterButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RefLetterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefLetterButton.Name = "RefLetterButton"
        Me.RefLetterButton.Size = New System.Drawing.Size(92, 53)
        Me.RefLetterButton.Text = "Referring Letter"
        Me.RefLetterButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SectionSelectButton
        '
        Me.SectionSelectButton.Image = My.Resources.settings_32
        Me.SectionSelectButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SectionSelectButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SectionSelectButton.Name = "SectionSelectButton"
        Me.SectionSelectButton.Size = New System.Drawing.Size(84, 53)
        Me.SectionSelectButton.Text = "Section Select"
        Me.SectionSelectButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "html"
        Me.SaveFileDialog1.FileName = "xyz"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(165, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Date:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 301)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(305, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name of Practitioner for Correspondence:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(305, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Address of Practitioner for Correspondence:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 421)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(297, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Patient's current medical condition(s):"
        '
        'txtDate
        '
        Me.txtDate.AcceptsReturn = True
        Me.txtDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDate.Location = New System.Drawing.Point(8, 23)
        Me.txtDate.MaxLength = 0
        Me.txtDate.Name = "txtDate"
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDate.Size = New System.Drawing.Size(101, 20)
        Me.txtDate.TabIndex = 4
        '
        'txtPractitioner
        '
        Me.txtPractitioner.AcceptsReturn = True
        Me.txtPractitioner.BackColor = System.Drawing.SystemColors.Window
        Me.txtPractitioner.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPractitioner.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPractitioner.Location = New System.Drawing.Point(8, 321)
        Me.txtPractitioner.MaxLength = 0
        Me.txtPractitioner.Name = "txtPractitioner"
        Me.txtPractitioner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPractitioner.Size = New System.Drawing.Size(569, 20)
        Me.txtPractitioner.TabIndex = 1
        '
        'txtAddress
        '
        Me.txtAddress.AcceptsReturn = True
        Me.txtAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress.Location = New System.Drawing.Point(8, 364)
        Me.txtAddress.MaxLength = 0
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress.Size = New System.Drawing.Size(569, 54)
        Me.txtAddress.TabIndex = 2
        '
        'txtMedCondition
        '
        Me.txtMedCondition.AcceptsReturn = True
        Me.txtMedCondition.BackColor = System.Drawing.SystemColors.Window
        Me.txtMedCondition.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedCondition.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedCondition.Location = New System.Drawing.Point(8, 441)
        Me.txtMedCondition.MaxLength = 0
        Me.txtMedCondition.Multiline = True
        Me.txtMedCondition.Name = "txtMedCondition"
        Me.txtMedCondition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedCondition.Size = New System.Drawing.Size(573, 124)
        Me.txtMedCondition.TabIndex = 3
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(735, 634)
        Me.WebBrowser1.TabIndex = 10
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame1.AutoSize = True
        Me.Frame1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.SectionSelectGroupBox)
        Me.Frame1.Controls.Add(Me.WebBrowser1)
        Me.Frame1.Controls.Add(Me.Label12)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.PostCodeTextBox)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.StateTextBox)
        Me.Frame1.Controls.Add(Me.Phone1TextBox)
        Me.Frame1.Controls.Add(Me.SuburbTextBox)
        Me.Frame1.Controls.Add(Me.Address3TextBox)
        Me.Frame1.Controls.Add(Me.EmailTextBox)
        Me.Frame1.Controls.Add(Me.CompanyNameTextBox)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Address2TextBox)
        Me.Frame1.Controls.Add(Me.NameTextBox)
        Me.Frame1.Controls.Add(Me.Address1TextBox)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.txtMedCondition)
        Me.Frame1.Controls.Add(Me.txtAddress)
        Me.Frame1.Controls.Add(Me.txtPractitioner)
        Me.Frame1.Controls.Add(Me.txtDate)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.pic123)
        Me.Frame1.Controls.Add(Me.picGlucose)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(-4, 56)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(1471, 653)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        '
        'SectionSelectGroupBox
        '
        Me.SectionSelectGroupBox.Controls.Add(Me.AnthroDataCheckBox)
        Me.SectionSelectGroupBox.Controls.Add(Me.OKButton)
        Me.SectionSelectGroupBox.Controls.Add(Me.DetailedNotesCheckBox)
        Me.SectionSelectGroupBox.Controls.Add(Me.SummaryCheckBox)
        Me.SectionSelectGroupBox.Controls.Add(Me.RefLetterCheckBox)
        Me.SectionSelectGroupBox.Location = New System.Drawing.Point(497, 46)
        Me.SectionSelectGroupBox.Name = "SectionSelectGroupBox"
        Me.SectionSelectGroupBox.Size = New System.Drawing.Size(200, 203)
        Me.SectionSelectGroupBox.TabIndex = 11
        Me.SectionSelectGroupBox.TabStop = False
        Me.SectionSelectGroupBox.Visible = False
        '
        'AnthroDataCheckBox
        '
        Me.AnthroDataCheckBox.AutoSize = True
        Me.AnthroDataCheckBox.Checked = True
        Me.AnthroDataCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnthroDataCheckBox.Location = New System.Drawing.Point(25, 94)
        Me.AnthroDataCheckBox.Name = "AnthroDataCheckBox"
        Me.AnthroDataCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.AnthroDataCheckBox.TabIndex = 4
        Me.AnthroDataCheckBox.Text = "Anthropometric Data"
        Me.AnthroDataCheckBox.UseVisualStyleBackColor = True
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(27, 158)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(97, 23)
        Me.OKButton.TabIndex = 3
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'DetailedNotesCheckBox
        '
        Me.DetailedNotesCheckBox.AutoSize = True
        Me.DetailedNotesCheckBox.Checked = True
        Me.DetailedNotesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DetailedNotesCheckBox.Location = New System.Drawing.Point(25, 123)
        Me.DetailedNotesCheckBox.Name = "DetailedNotesCheckBox"
        Me.DetailedNotesCheckBox.Size = New System.Drawing.Size(96, 17)
        Me.DetailedNotesCheckBox.TabIndex = 2
        Me.DetailedNotesCheckBox.Text = "Detailed Notes"
        Me.DetailedNotesCheckBox.UseVisualStyleBackColor = True
        '
        'SummaryCheckBox
        '
        Me.SummaryCheckBox.AutoSize = True
        Me.SummaryCheckBox.Checked = True
        Me.SummaryCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SummaryCheckBox.Location = New System.Drawing.Point(25, 65)
        Me.SummaryCheckBox.Name = "SummaryCheckBox"
        Me.SummaryCheckBox.Size = New System.Drawing.Size(69, 17)
        Me.SummaryCheckBox.TabIndex = 1
        Me.SummaryCheckBox.Text = "Summary"
        Me.SummaryCheckBox.UseVisualStyleBackColor = True
        '
        'RefLetterCheckBox
        '
        Me.RefLetterCheckBox.AutoSize = True
        Me.RefLetterCheckBox.Location = New System.Drawing.Point(25, 38)
        Me.RefLetterCheckBox.Name = "RefLetterCheckBox"
        Me.RefLetterCheckBox.Size = New System.Drawing.Size(99, 17)
        Me.RefLetterCheckBox.TabIndex = 0
        Me.RefLetterCheckBox.Text = "Referring Letter"
        Me.RefLetterCheckBox.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(404, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(54, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Postcode"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(303, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(45, 17)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "State"
        '
        'PostCodeTextBox
        '
        Me.PostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "PostCode", True))
        Me.PostCodeTextBox.Location = New System.Drawing.Point(391, 194)
        Me.PostCodeTextBox.Name = "PostCodeTextBox"
        Me.PostCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PostCodeTextBox.TabIndex = 12
        '
        'CompanyInfoBindingSource
        '
        Me.CompanyInfoBindingSource.DataMember = "CompanyInfo"
        Me.CompanyInfoBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(197, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(45, 17)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Suburb"
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(285, 194)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StateTextBox.TabIndex = 11
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Phone1", True))
        Me.Phone1TextBox.Location = New System.Drawing.Point(11, 235)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Phone1TextBox.TabIndex = 13
        '
        'SuburbTextBox
        '
        Me.SuburbTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Suburb", True))
        Me.SuburbTextBox.Location = New System.Drawing.Point(179, 194)
        Me.SuburbTextBox.Name = "SuburbTextBox"
        Me.SuburbTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SuburbTextBox.TabIndex = 10
        '
        'Address3TextBox
        '
        Me.Address3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Address3", True))
        Me.Address3TextBox.Location = New System.Drawing.Point(11, 194)
        Me.Address3TextBox.Name = "Address3TextBox"
        Me.Address3TextBox.Size = New System.Drawing.Size(162, 20)
        Me.Address3TextBox.TabIndex = 9
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(11, 278)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(213, 20)
        Me.EmailTextBox.TabIndex = 14
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(11, 107)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(162, 20)
        Me.CompanyNameTextBox.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(216, 17)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "ZENLEREX Practitioner Clinic/Business Email"
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(11, 170)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(162, 20)
        Me.Address2TextBox.TabIndex = 8
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(9, 66)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(164, 20)
        Me.NameTextBox.TabIndex = 5
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyInfoBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(11, 150)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(162, 20)
        Me.Address1TextBox.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(216, 17)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "ZENLEREX Practitioner Clinic/Business Phone"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(216, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "ZENLEREX Practitioner Clinic/Business Address"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(165, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "ZENLEREX Practitioner Clinic/Business"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(165, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Name of ZENLEREX Practitioner"
        '
        'pic123
        '
        Me.pic123.BackColor = System.Drawing.SystemColors.Control
        Me.pic123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic123.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pic123.Image = CType(resources.GetObject("pic123.Image"), System.Drawing.Image)
        Me.pic123.Location = New System.Drawing.Point(703, 235)
        Me.pic123.Name = "pic123"
        Me.pic123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pic123.Size = New System.Drawing.Size(765, 309)
        Me.pic123.TabIndex = 11
        Me.pic123.TabStop = False
        Me.pic123.Visible = False
        '
        'picGlucose
        '
        Me.picGlucose.BackColor = System.Drawing.SystemColors.Control
        Me.picGlucose.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picGlucose.Cursor = System.Windows.Forms.Cursors.Default
        Me.picGlucose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picGlucose.Image = CType(resources.GetObject("picGlucose.Image"), System.Drawing.Image)
        Me.picGlucose.Location = New System.Drawing.Point(810, 133)
        Me.picGlucose.Name = "picGlucose"
        Me.picGlucose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picGlucose.Size = New System.Drawing.Size(189, 305)
        Me.picGlucose.TabIndex = 10
        Me.picGlucose.TabStop = False
        Me.picGlucose.Visible = False
        '
        'CompanyInfoTableAdapter
        '
        Me.CompanyInfoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInfoTableAdapter = Me.CompanyInfoTableAdapter
        Me.TableAdapterManager.ZenleRexMeasurementsTableAdapter = Nothing
        Me.TableAdapterManager.PasswordsTableAdapter = Nothing
        Me.TableAdapterManager.TestTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmCoverLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(734, 694)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCoverLetter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Preview"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.SectionSelectGroupBox.ResumeLayout(False)
        Me.SectionSelectGroupBox.PerformLayout()
        CType(Me.CompanyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGlucose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
