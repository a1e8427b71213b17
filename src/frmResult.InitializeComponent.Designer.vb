Partial Class frmResult
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.frmPractionerReport = New System.Windows.Forms.GroupBox()
        Me.txtPractitionerSummary = New System.Windows.Forms.TextBox()
        Me.TestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.frmInfo = New System.Windows.Forms.GroupBox()
        Me.ResultDeletebtn = New System.Windows.Forms.Button()
        Me.ResultMovebtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtFECO2 = New System.Windows.Forms.TextBox()
        Me.txtBreathingRate = New System.Windows.Forms.TextBox()
        Me.txtFEO2 = New System.Windows.Forms.TextBox()
        Me.txtExVol = New System.Windows.Forms.TextBox()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtGender = New System.Windows.Forms.TextBox()
        Me.txtBV = New System.Windows.Forms.TextBox()
        Me.txtBR = New System.Windows.Forms.TextBox()
        Me.txtCDP = New System.Windows.Forms.TextBox()
        Me.txtOA = New System.Windows.Forms.TextBox()
        Me.txtRQS = New System.Windows.Forms.TextBox()
        Me.txtREP = New System.Windows.Forms.TextBox()
        Me.txtRQSR = New System.Windows.Forms.TextBox()
        Me.txtMeasuredRMR = New System.Windows.Forms.TextBox()
        Me.lbName = New System.Windows.Forms.Label()
        Me.lblBV = New System.Windows.Forms.Label()
        Me.lblBR = New System.Windows.Forms.Label()
        Me.lblCDP = New System.Windows.Forms.Label()
        Me.lblOA = New System.Windows.Forms.Label()
        Me.lblRQS = New System.Windows.Forms.Label()
        Me.lblREP = New System.Windows.Forms.Label()
        Me.frmDebug1 = New System.Windows.Forms.GroupBox()
        Me.RecalcButton = New System.Windows.Forms.Button()
        Me.RawDataDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawTimeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawUserCheckBoxCol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawFEO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawFECO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawRRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawRQCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawkCalCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawFatCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RawVolExCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZenleRexMeasurementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkAutoSelect = New System.Windows.Forms.CheckBox()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.chkDeselectAll = New System.Windows.Forms.CheckBox()
        Me.chkRR = New System.Windows.Forms.CheckBox()
        Me.chkExVol = New System.Windows.Forms.CheckBox()
        Me.chkFeO2 = New System.Windows.Forms.CheckBox()
        Me.chkFeCO2 = New System.Windows.Forms.CheckBox()
        Me.txtRRmax = New System.Windows.Forms.TextBox()
        Me.txtRRmin = New System.Windows.Forms.TextBox()
        Me.txtExVolmax = New System.Windows.Forms.TextBox()
        Me.txtExVolmin = New System.Windows.Forms.TextBox()
        Me.txtFeO2max = New System.Windows.Forms.TextBox()
        Me.txtFeO2min = New System.Windows.Forms.TextBox()
        Me.txtFeCO2max = New System.Windows.Forms.TextBox()
        Me.txtFeCO2min = New System.Windows.Forms.TextBox()
        Me.txtTimeRemove = New System.Windows.Forms.TextBox()
        Me.chkTime = New System.Windows.Forms.CheckBox()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.ResultQuestionnaireBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultAnthropometricBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultPrintPatientBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultPrintPractitionerBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultSaveBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultComparisonBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultExportResultsBtn = New System.Windows.Forms.ToolStripButton()
        Me.ResultExportMultiBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TestBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TestDataGridView = New System.Windows.Forms.DataGridView()
        Me.ResultTestIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultClientIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultDateTimeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultHeightCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultWeightCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFIO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFICO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultBarPressCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultRMRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFeO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFeCO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultNoteCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultRQCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultREPCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultBRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultBVCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLipidCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultGlucoseCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultMeasurementDeviceIDCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultMeasurementCompanyIDCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultPractitionerCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultQuestionnairesCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultValidationCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultSoftwareVersionCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFirmwareVersionCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFlowCalibrationConstantCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultO2CalibrationConstantCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultCO2ZeroPointCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLastCalibrationDateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLastCalibrationTempCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLastCalibrationHumidityCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLastCalibrationBaroPressureCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultSensorChamberTempCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultSensorChamberHumidityCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultWaistCircumferenceCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultHipCircumferenceCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLeftThighCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultRightThighCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultLeftMidBicepCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultRightMidBicepCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultBodyFatCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultActiveTissueMassCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultHydrationCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultTotalBodyNumberCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultBodyFatPercentCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultActiveTissueMassPercentCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultNeckCircumferenceCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultWaistToHipRatioCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultFastingPeriodCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResultAnthropometricDataCol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Process1 = New System.Diagnostics.Process()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ImageListResultMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.TestTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter()
        Me.ZenleRexMeasurementsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter()
        Me.TableAdapterManager = New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager()
        Me.ExportResultsSaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.InsufficientSamplesLabel = New System.Windows.Forms.Label()
        Me.REPImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.TestTableAdapter1 = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter()
        Me.AdminModeLabel = New System.Windows.Forms.Label()
        Me.ClientTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.frmPractionerReport.SuspendLayout()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmDebug1.SuspendLayout()
        CType(Me.RawDataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenleRexMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1.SuspendLayout()
        CType(Me.TestBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TestBindingNavigator.SuspendLayout()
        CType(Me.TestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPractionerReport
        '
        Me.frmPractionerReport.BackColor = System.Drawing.SystemColors.Control
        Me.frmPractionerReport.Controls.Add(Me.txtPractitionerSummary)
        Me.frmPractionerReport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPractionerReport.Location = New System.Drawing.Point(416, 288)
        Me.frmPractionerReport.Name = "frmPractionerReport"
        Me.frmPractionerReport.Padding = New System.Windows.Forms.Padding(0)
        Me.frmPractionerReport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPractionerReport.Size = New System.Drawing.Size(385, 249)
        Me.frmPractionerReport.TabIndex = 23
        Me.frmPractionerReport.TabStop = False
        Me.frmPractionerReport.Text = "Practitioner Summary"
        '
        'txtPractitionerSummary
        '
        Me.txtPractitionerSummary.AcceptsReturn = True
        Me.txtPractitionerSummary.BackColor = System.Drawing.SystemColors.Window
        Me.txtPractitionerSummary.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPractitionerSummary.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TestBindingSource, "PractitionerSummary", True))
        Me.txtPractitionerSummary.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPractitionerSummary.Location = New System.Drawing.Point(12, 20)
        Me.txtPractitionerSummary.MaxLength = 0
        Me.txtPractitionerSummary.Multiline = True
        Me.txtPractitionerSummary.Name = "txtPractitionerSummary"
        Me.txtPractitionerSummary.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPractitionerSummary.Size = New System.Drawing.Size(357, 205)
        Me.txtPractitionerSummary.TabIndex = 24
        '
        'TestBindingSource
        '
        Me.TestBindingSource.DataMember = "Test"
        Me.TestBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmInfo
        '
        Me.frmInfo.BackColor = System.Drawing.SystemColors.Control
        Me.frmInfo.Controls.Add(Me.ResultDeletebtn)
        Me.frmInfo.Controls.Add(Me.ResultMovebtn)
        Me.frmInfo.Controls.Add(Me.PictureBox1)
        Me.frmInfo.Controls.Add(Me.txtFECO2)
        Me.frmInfo.Controls.Add(Me.txtBreathingRate)
        Me.frmInfo.Controls.Add(Me.txtFEO2)
        Me.frmInfo.Controls.Add(Me.txtExVol)
        Me.frmInfo.Controls.Add(Me.txtHeight)
        Me.frmInfo.Controls.Add(Me.txtGender)
        Me.frmInfo.Controls.Add(Me.txtBV)
        Me.frmInfo.Controls.Add(Me.txtBR)
        Me.frmInfo.Controls.Add(Me.txtCDP)
        Me.frmInfo.Controls.Add(Me.txtOA)
        Me.frmInfo.Controls.Add(Me.txtRQS)
        Me.frmInfo.Controls.Add(Me.txtREP)
        Me.frmInfo.Controls.Add(Me.txtRQSR)
        Me.frmInfo.Controls.Add(Me.txtMeasuredRMR)
        Me.frmInfo.Controls.Add(Me.lbName)
        Me.frmInfo.Controls.Add(Me.lblBV)
        Me.frmInfo.Controls.Add(Me.lblBR)
        Me.frmInfo.Controls.Add(Me.lblCDP)
        Me.frmInfo.Controls.Add(Me.lblOA)
        Me.frmInfo.Controls.Add(Me.lblRQS)
        Me.frmInfo.Controls.Add(Me.lblREP)
        Me.frmInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInfo.Location = New System.Drawing.Point(416, 56)
        Me.frmInfo.Name = "frmInfo"
        Me.frmInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.frmInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInfo.Size = New System.Drawing.Size(385, 237)
        Me.frmInfo.TabIndex = 2
        Me.frmInfo.TabStop = False
        Me.frmInfo.Text = "                                            Client Information"
        '
        'ResultDeletebtn
        '
        Me.ResultDeletebtn.BackColor = System.Drawing.Color.White
        Me.ResultDeletebtn.Image = CType(resources.GetObject("ResultDeletebtn.Image"), System.Drawing.Image)
        Me.ResultDeletebtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ResultDeletebtn.Location = New System.Drawing.Point(209, 124)
        Me.ResultDeletebtn.Name = "ResultDeletebtn"
        Me.ResultDeletebtn.Size = New System.Drawing.Size(146, 87)
        Me.ResultDeletebtn.TabIndex = 101
        Me.ResultDeletebtn.Text = "Delete Test"
        Me.ResultDeletebtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ResultDeletebtn.UseVisualStyleBackColor = False
        Me.ResultDeletebtn.Visible = False
        '
        'ResultMovebtn
        '
        Me.ResultMovebtn.BackColor = System.Drawing.Color.White
        Me.ResultMovebtn.Enabled = False
        Me.ResultMovebtn.Image = CType(resources.GetObject("ResultMovebtn.Image"), System.Drawing.Image)
        Me.ResultMovebtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ResultMovebtn.Location = New System.Drawing.Point(209, 36)
        Me.ResultMovebtn.Name = "ResultMovebtn"
        Me.ResultMovebtn.Size = New System.Drawing.Size(146, 87)
        Me.ResultMovebtn.TabIndex = 100
        Me.ResultMovebtn.Text = "Move Test"
        Me.ResultMovebtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ResultMovebtn.UseVisualStyleBackColor = False
        Me.ResultMovebtn.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(280, 176)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'txtFECO2
        '
        Me.txtFECO2.AcceptsReturn = True
        Me.txtFECO2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFECO2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFECO2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFECO2.Location = New System.Drawing.Point(268, 136)
        Me.txtFECO2.MaxLength = 0
        Me.txtFECO2.Name = "txtFECO2"
        Me.txtFECO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFECO2.Size = New System.Drawing.Size(105, 20)
        Me.txtFECO2.TabIndex = 16
        Me.txtFECO2.Visible = False
        '
        'txtBreathingRate
        '
        Me.txtBreathingRate.AcceptsReturn = True
        Me.txtBreathingRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtBreathingRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBreathingRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBreathingRate.Location = New System.Drawing.Point(268, 180)
        Me.txtBreathingRate.MaxLength = 0
        Me.txtBreathingRate.Name = "txtBreathingRate"
        Me.txtBreathingRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBreathingRate.Size = New System.Drawing.Size(105, 20)
        Me.txtBreathingRate.TabIndex = 15
        Me.txtBreathingRate.Visible = False
        '
        'txtFEO2
        '
        Me.txtFEO2.AcceptsReturn = True
        Me.txtFEO2.BackColor = System.Drawing.SystemColors.Window
        Me.txtFEO2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFEO2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFEO2.Location = New System.Drawing.Point(268, 100)
        Me.txtFEO2.MaxLength = 0
        Me.txtFEO2.Name = "txtFEO2"
        Me.txtFEO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFEO2.Size = New System.Drawing.Size(105, 20)
        Me.txtFEO2.TabIndex = 14
        Me.txtFEO2.Visible = False
        '
        'txtExVol
        '
        Me.txtExVol.AcceptsReturn = True
        Me.txtExVol.BackColor = System.Drawing.SystemColors.Window
        Me.txtExVol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExVol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExVol.Location = New System.Drawing.Point(268, 220)
        Me.txtExVol.MaxLength = 0
        Me.txtExVol.Name = "txtExVol"
        Me.txtExVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExVol.Size = New System.Drawing.Size(105, 20)
        Me.txtExVol.TabIndex = 13
        Me.txtExVol.Visible = False
        '
        'txtHeight
        '
        Me.txtHeight.AcceptsReturn = True
        Me.txtHeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtHeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeight.Location = New System.Drawing.Point(268, 264)
        Me.txtHeight.MaxLength = 0
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight.Size = New System.Drawing.Size(105, 20)
        Me.txtHeight.TabIndex = 12
        Me.txtHeight.Visible = False
        '
        'txtGender
        '
        Me.txtGender.AcceptsReturn = True
        Me.txtGender.BackColor = System.Drawing.SystemColors.Window
        Me.txtGender.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGender.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGender.Location = New System.Drawing.Point(268, 240)
        Me.txtGender.MaxLength = 0
        Me.txtGender.Name = "txtGender"
        Me.txtGender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGender.Size = New System.Drawing.Size(105, 20)
        Me.txtGender.TabIndex = 11
        Me.txtGender.Visible = False
        '
        'txtBV
        '
        Me.txtBV.AcceptsReturn = True
        Me.txtBV.BackColor = System.Drawing.SystemColors.Window
        Me.txtBV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBV.Location = New System.Drawing.Point(268, 204)
        Me.txtBV.MaxLength = 0
        Me.txtBV.Name = "txtBV"
        Me.txtBV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBV.Size = New System.Drawing.Size(105, 20)
        Me.txtBV.TabIndex = 10
        Me.txtBV.Visible = False
        '
        'txtBR
        '
        Me.txtBR.AcceptsReturn = True
        Me.txtBR.BackColor = System.Drawing.SystemColors.Window
        Me.txtBR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBR.Location = New System.Drawing.Point(268, 160)
        Me.txtBR.MaxLength = 0
        Me.txtBR.Name = "txtBR"
        Me.txtBR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBR.Size = New System.Drawing.Size(105, 20)
        Me.txtBR.TabIndex = 9
        Me.txtBR.Visible = False
        '
        'txtCDP
        '
        Me.txtCDP.AcceptsReturn = True
        Me.txtCDP.BackColor = System.Drawing.SystemColors.Window
        Me.txtCDP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCDP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCDP.Location = New System.Drawing.Point(268, 116)
        Me.txtCDP.MaxLength = 0
        Me.txtCDP.Name = "txtCDP"
        Me.txtCDP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCDP.Size = New System.Drawing.Size(105, 20)
        Me.txtCDP.TabIndex = 8
        Me.txtCDP.Visible = False
        '
        'txtOA
        '
        Me.txtOA.AcceptsReturn = True
        Me.txtOA.BackColor = System.Drawing.SystemColors.Window
        Me.txtOA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOA.Location = New System.Drawing.Point(268, 80)
        Me.txtOA.MaxLength = 0
        Me.txtOA.Name = "txtOA"
        Me.txtOA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOA.Size = New System.Drawing.Size(105, 20)
        Me.txtOA.TabIndex = 7
        Me.txtOA.Visible = False
        '
        'txtRQS
        '
        Me.txtRQS.AcceptsReturn = True
        Me.txtRQS.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQS.Location = New System.Drawing.Point(268, 64)
        Me.txtRQS.MaxLength = 0
        Me.txtRQS.Name = "txtRQS"
        Me.txtRQS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQS.Size = New System.Drawing.Size(105, 20)
        Me.txtRQS.TabIndex = 6
        Me.txtRQS.Visible = False
        '
        'txtREP
        '
        Me.txtREP.AcceptsReturn = True
        Me.txtREP.BackColor = System.Drawing.SystemColors.Window
        Me.txtREP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtREP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtREP.Location = New System.Drawing.Point(157, 49)
        Me.txtREP.MaxLength = 0
        Me.txtREP.Name = "txtREP"
        Me.txtREP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtREP.Size = New System.Drawing.Size(105, 20)
        Me.txtREP.TabIndex = 5
        Me.txtREP.Visible = False
        '
        'txtRQSR
        '
        Me.txtRQSR.AcceptsReturn = True
        Me.txtRQSR.BackColor = System.Drawing.SystemColors.Window
        Me.txtRQSR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRQSR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRQSR.Location = New System.Drawing.Point(268, 48)
        Me.txtRQSR.MaxLength = 0
        Me.txtRQSR.Name = "txtRQSR"
        Me.txtRQSR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRQSR.Size = New System.Drawing.Size(105, 20)
        Me.txtRQSR.TabIndex = 4
        Me.txtRQSR.Visible = False
        '
        'txtMeasuredRMR
        '
        Me.txtMeasuredRMR.AcceptsReturn = True
        Me.txtMeasuredRMR.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeasuredRMR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeasuredRMR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeasuredRMR.Location = New System.Drawing.Point(268, 28)
        Me.txtMeasuredRMR.MaxLength = 0
        Me.txtMeasuredRMR.Name = "txtMeasuredRMR"
        Me.txtMeasuredRMR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeasuredRMR.Size = New System.Drawing.Size(105, 20)
        Me.txtMeasuredRMR.TabIndex = 3
        Me.txtMeasuredRMR.Visible = False
        '
        'lbName
        '
        Me.lbName.BackColor = System.Drawing.SystemColors.Control
        Me.lbName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbName.Location = New System.Drawing.Point(8, 16)
        Me.lbName.Name = "lbName"
        Me.lbName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbName.Size = New System.Drawing.Size(369, 17)
        Me.lbName.TabIndex = 44
        Me.lbName.Text = "Name: "
        '
        'lblBV
        '
        Me.lblBV.BackColor = System.Drawing.SystemColors.Control
        Me.lblBV.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBV.Location = New System.Drawing.Point(8, 200)
        Me.lblBV.Name = "lblBV"
        Me.lblBV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBV.Size = New System.Drawing.Size(368, 17)
        Me.lblBV.TabIndex = 22
        Me.lblBV.Text = "Breathing Volume:"
        '
        'lblBR
        '
        Me.lblBR.BackColor = System.Drawing.SystemColors.Control
        Me.lblBR.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBR.Location = New System.Drawing.Point(8, 168)
        Me.lblBR.Name = "lblBR"
        Me.lblBR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBR.Size = New System.Drawing.Size(368, 17)
        Me.lblBR.TabIndex = 21
        Me.lblBR.Text = "Breathing Rate:"
        '
        'lblCDP
        '
        Me.lblCDP.BackColor = System.Drawing.SystemColors.Control
        Me.lblCDP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCDP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCDP.Location = New System.Drawing.Point(8, 136)
        Me.lblCDP.Name = "lblCDP"
        Me.lblCDP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCDP.Size = New System.Drawing.Size(368, 17)
        Me.lblCDP.TabIndex = 20
        Me.lblCDP.Text = "Carbon Dioxide Production:"
        '
        'lblOA
        '
        Me.lblOA.BackColor = System.Drawing.SystemColors.Control
        Me.lblOA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOA.Location = New System.Drawing.Point(8, 104)
        Me.lblOA.Name = "lblOA"
        Me.lblOA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOA.Size = New System.Drawing.Size(368, 17)
        Me.lblOA.TabIndex = 19
        Me.lblOA.Text = "Oxygen Availability (FEO2)"
        '
        'lblRQS
        '
        Me.lblRQS.BackColor = System.Drawing.SystemColors.Control
        Me.lblRQS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRQS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRQS.Location = New System.Drawing.Point(8, 72)
        Me.lblRQS.Name = "lblRQS"
        Me.lblRQS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRQS.Size = New System.Drawing.Size(368, 17)
        Me.lblRQS.TabIndex = 18
        Me.lblRQS.Text = "RQ Score:"
        '
        'lblREP
        '
        Me.lblREP.BackColor = System.Drawing.SystemColors.Control
        Me.lblREP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblREP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblREP.Location = New System.Drawing.Point(8, 40)
        Me.lblREP.Name = "lblREP"
        Me.lblREP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblREP.Size = New System.Drawing.Size(364, 17)
        Me.lblREP.TabIndex = 17
        Me.lblREP.Text = "Energy Production (REP)"
        '
        'frmDebug1
        '
        Me.frmDebug1.BackColor = System.Drawing.SystemColors.Control
        Me.frmDebug1.Controls.Add(Me.RecalcButton)
        Me.frmDebug1.Controls.Add(Me.RawDataDataGridView)
        Me.frmDebug1.Controls.Add(Me.chkAutoSelect)
        Me.frmDebug1.Controls.Add(Me.chkSelectAll)
        Me.frmDebug1.Controls.Add(Me.chkDeselectAll)
        Me.frmDebug1.Controls.Add(Me.chkRR)
        Me.frmDebug1.Controls.Add(Me.chkExVol)
        Me.frmDebug1.Controls.Add(Me.chkFeO2)
        Me.frmDebug1.Controls.Add(Me.chkFeCO2)
        Me.frmDebug1.Controls.Add(Me.txtRRmax)
        Me.frmDebug1.Controls.Add(Me.txtRRmin)
        Me.frmDebug1.Controls.Add(Me.txtExVolmax)
        Me.frmDebug1.Controls.Add(Me.txtExVolmin)
        Me.frmDebug1.Controls.Add(Me.txtFeO2max)
        Me.frmDebug1.Controls.Add(Me.txtFeO2min)
        Me.frmDebug1.Controls.Add(Me.txtFeCO2max)
        Me.frmDebug1.Controls.Add(Me.txtFeCO2min)
        Me.frmDebug1.Controls.Add(Me.txtTimeRemove)
        Me.frmDebug1.Controls.Add(Me.chkTime)
        Me.frmDebug1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDebug1.Location = New System.Drawing.Point(416, 56)
        Me.frmDebug1.Name = "frmDebug1"
        Me.frmDebug1.Padding = New System.Windows.Forms.Padding(0)
        Me.frmDebug1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDebug1.Size = New System.Drawing.Size(385, 478)
        Me.frmDebug1.TabIndex = 25
        Me.frmDebug1.TabStop = False
        Me.frmDebug1.Text = "Debug"
        '
        'RecalcButton
        '
        Me.RecalcButton.Location = New System.Drawing.Point(280, 449)
        Me.RecalcButton.Name = "RecalcButton"
        Me.RecalcButton.Size = New System.Drawing.Size(75, 23)
        Me.RecalcButton.TabIndex = 43
        Me.RecalcButton.Text = "Recalculate"
        Me.RecalcButton.UseVisualStyleBackColor = True
        '
        'RawDataDataGridView
        '
        Me.RawDataDataGridView.AllowUserToAddRows = False
        Me.RawDataDataGridView.AllowUserToDeleteRows = False
        Me.RawDataDataGridView.AutoGenerateColumns = False
        Me.RawDataDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RawDataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn24, Me.RawTimeCol, Me.DataGridViewTextBoxColumn26, Me.RawUserCheckBoxCol, Me.DataGridViewTextBoxColumn27, Me.RawFEO2Col, Me.DataGridViewTextBoxColumn29, Me.RawFECO2Col, Me.RawRRCol, Me.RawRQCol, Me.RawkCalCol, Me.RawFatCol, Me.RawVolExCol})
        Me.RawDataDataGridView.DataSource = Me.ZenleRexMeasurementsBindingSource
        Me.RawDataDataGridView.Location = New System.Drawing.Point(16, 20)
        Me.RawDataDataGridView.Name = "RawDataDataGridView"
        Me.RawDataDataGridView.ReadOnly = True
        Me.RawDataDataGridView.Size = New System.Drawing.Size(356, 349)
        Me.RawDataDataGridView.TabIndex = 42
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MeasurementId"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MeasurementId"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TestId"
        Me.DataGridViewTextBoxColumn24.HeaderText = "TestId"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'RawTimeCol
        '
        Me.RawTimeCol.DataPropertyName = "Time"
        Me.RawTimeCol.HeaderText = "Time"
        Me.RawTimeCol.Name = "RawTimeCol"
        Me.RawTimeCol.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SampledTime"
        Me.DataGridViewTextBoxColumn26.HeaderText = "SampledTime"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'RawUserCheckBoxCol
        '
        Me.RawUserCheckBoxCol.DataPropertyName = "UserData"
        Me.RawUserCheckBoxCol.HeaderText = "UserData"
        Me.RawUserCheckBoxCol.Name = "RawUserCheckBoxCol"
        Me.RawUserCheckBoxCol.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "VO2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "VO2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'RawFEO2Col
        '
        Me.RawFEO2Col.DataPropertyName = "FEO2"
        Me.RawFEO2Col.HeaderText = "FEO2"
        Me.RawFEO2Col.Name = "RawFEO2Col"
        Me.RawFEO2Col.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "VCO2"
        Me.DataGridViewTextBoxColumn29.HeaderText = "VCO2"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'RawFECO2Col
        '
        Me.RawFECO2Col.DataPropertyName = "FECO2"
        Me.RawFECO2Col.HeaderText = "FECO2"
        Me.RawFECO2Col.Name = "RawFECO2Col"
        Me.RawFECO2Col.ReadOnly = True
        '
        'RawRRCol
        '
        Me.RawRRCol.DataPropertyName = "RR"
        Me.RawRRCol.HeaderText = "RR"
        Me.RawRRCol.Name = "RawRRCol"
        Me.RawRRCol.ReadOnly = True
        '
        'RawRQCol
        '
        Me.RawRQCol.DataPropertyName = "RQ"
        Me.RawRQCol.HeaderText = "RQ"
        Me.RawRQCol.Name = "RawRQCol"
        Me.RawRQCol.ReadOnly = True
        '
        'RawkCalCol
        '
        Me.RawkCalCol.DataPropertyName = "kCal"
        Me.RawkCalCol.HeaderText = "kCal"
        Me.RawkCalCol.Name = "RawkCalCol"
        Me.RawkCalCol.ReadOnly = True
        '
        'RawFatCol
        '
        Me.RawFatCol.DataPropertyName = "Fat"
        Me.RawFatCol.HeaderText = "Fat"
        Me.RawFatCol.Name = "RawFatCol"
        Me.RawFatCol.ReadOnly = True
        '
        'RawVolExCol
        '
        Me.RawVolExCol.DataPropertyName = "VolEx"
        Me.RawVolExCol.HeaderText = "VolEx"
        Me.RawVolExCol.Name = "RawVolExCol"
        Me.RawVolExCol.ReadOnly = True
        '
        'ZenleRexMeasurementsBindingSource
        '
        Me.ZenleRexMeasurementsBindingSource.DataMember = "ZenleRexMeasurements"
        Me.ZenleRexMeasurementsBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'chkAutoSelect
        '
        Me.chkAutoSelect.BackColor = System.Drawing.SystemColors.Control
        Me.chkAutoSelect.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoSelect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAutoSelect.Location = New System.Drawing.Point(16, 452)
        Me.chkAutoSelect.Name = "chkAutoSelect"
        Me.chkAutoSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAutoSelect.Size = New System.Drawing.Size(81, 21)
        Me.chkAutoSelect.TabIndex = 42
        Me.chkAutoSelect.Text = "AutoSel"
        Me.chkAutoSelect.UseVisualStyleBackColor = False
        '
        'chkSelectAll
        '
        Me.chkSelectAll.BackColor = System.Drawing.SystemColors.Control
        Me.chkSelectAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSelectAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSelectAll.Location = New System.Drawing.Point(16, 388)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSelectAll.Size = New System.Drawing.Size(81, 21)
        Me.chkSelectAll.TabIndex = 41
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = False
        '
        'chkDeselectAll
        '
        Me.chkDeselectAll.BackColor = System.Drawing.SystemColors.Control
        Me.chkDeselectAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDeselectAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDeselectAll.Location = New System.Drawing.Point(16, 420)
        Me.chkDeselectAll.Name = "chkDeselectAll"
        Me.chkDeselectAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDeselectAll.Size = New System.Drawing.Size(81, 25)
        Me.chkDeselectAll.TabIndex = 40
        Me.chkDeselectAll.Text = "DeselectAll"
        Me.chkDeselectAll.UseVisualStyleBackColor = False
        '
        'chkRR
        '
        Me.chkRR.BackColor = System.Drawing.SystemColors.Control
        Me.chkRR.Checked = True
        Me.chkRR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRR.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRR.Location = New System.Drawing.Point(116, 440)
        Me.chkRR.Name = "chkRR"
        Me.chkRR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRR.Size = New System.Drawing.Size(65, 17)
        Me.chkRR.TabIndex = 39
        Me.chkRR.Text = "RR       :"
        Me.chkRR.UseVisualStyleBackColor = False
        '
        'chkExVol
        '
        Me.chkExVol.BackColor = System.Drawing.SystemColors.Control
        Me.chkExVol.Checked = True
        Me.chkExVol.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExVol.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkExVol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkExVol.Location = New System.Drawing.Point(116, 420)
        Me.chkExVol.Name = "chkExVol"
        Me.chkExVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkExVol.Size = New System.Drawing.Size(65, 17)
        Me.chkExVol.TabIndex = 38
        Me.chkExVol.Text = "ExVol   :"
        Me.chkExVol.UseVisualStyleBackColor = False
        '
        'chkFeO2
        '
        Me.chkFeO2.BackColor = System.Drawing.SystemColors.Control
        Me.chkFeO2.Checked = True
        Me.chkFeO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFeO2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFeO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFeO2.Location = New System.Drawing.Point(116, 404)
        Me.chkFeO2.Name = "chkFeO2"
        Me.chkFeO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFeO2.Size = New System.Drawing.Size(65, 17)
        Me.chkFeO2.TabIndex = 37
        Me.chkFeO2.Text = "FeO2   :"
        Me.chkFeO2.UseVisualStyleBackColor = False
        '
        'chkFeCO2
        '
        Me.chkFeCO2.BackColor = System.Drawing.SystemColors.Control
        Me.chkFeCO2.Checked = True
        Me.chkFeCO2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFeCO2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFeCO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFeCO2.Location = New System.Drawing.Point(116, 388)
        Me.chkFeCO2.Name = "chkFeCO2"
        Me.chkFeCO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFeCO2.Size = New System.Drawing.Size(65, 17)
        Me.chkFeCO2.TabIndex = 36
        Me.chkFeCO2.Text = "FeCO2 :"
        Me.chkFeCO2.UseVisualStyleBackColor = False
        '
        'txtRRmax
        '
        Me.txtRRmax.AcceptsReturn = True
        Me.txtRRmax.BackColor = System.Drawing.SystemColors.Window
        Me.txtRRmax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRRmax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRRmax.Location = New System.Drawing.Point(214, 436)
        Me.txtRRmax.MaxLength = 5
        Me.txtRRmax.Name = "txtRRmax"
        Me.txtRRmax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRRmax.Size = New System.Drawing.Size(33, 20)
        Me.txtRRmax.TabIndex = 35
        Me.txtRRmax.Text = "60"
        '
        'txtRRmin
        '
        Me.txtRRmin.AcceptsReturn = True
        Me.txtRRmin.BackColor = System.Drawing.SystemColors.Window
        Me.txtRRmin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRRmin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRRmin.Location = New System.Drawing.Point(182, 436)
        Me.txtRRmin.MaxLength = 5
        Me.txtRRmin.Name = "txtRRmin"
        Me.txtRRmin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRRmin.Size = New System.Drawing.Size(33, 20)
        Me.txtRRmin.TabIndex = 34
        Me.txtRRmin.Text = "1"
        '
        'txtExVolmax
        '
        Me.txtExVolmax.AcceptsReturn = True
        Me.txtExVolmax.BackColor = System.Drawing.SystemColors.Window
        Me.txtExVolmax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExVolmax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExVolmax.Location = New System.Drawing.Point(214, 420)
        Me.txtExVolmax.MaxLength = 5
        Me.txtExVolmax.Name = "txtExVolmax"
        Me.txtExVolmax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExVolmax.Size = New System.Drawing.Size(33, 20)
        Me.txtExVolmax.TabIndex = 33
        Me.txtExVolmax.Text = "1"
        '
        'txtExVolmin
        '
        Me.txtExVolmin.AcceptsReturn = True
        Me.txtExVolmin.BackColor = System.Drawing.SystemColors.Window
        Me.txtExVolmin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExVolmin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExVolmin.Location = New System.Drawing.Point(182, 420)
        Me.txtExVolmin.MaxLength = 5
        Me.txtExVolmin.Name = "txtExVolmin"
        Me.txtExVolmin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExVolmin.Size = New System.Drawing.Size(33, 20)
        Me.txtExVolmin.TabIndex = 32
        Me.txtExVolmin.Text = "0.01"
        '
        'txtFeO2max
        '
        Me.txtFeO2max.AcceptsReturn = True
        Me.txtFeO2max.BackColor = System.Drawing.SystemColors.Window
        Me.txtFeO2max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFeO2max.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFeO2max.Location = New System.Drawing.Point(214, 404)
        Me.txtFeO2max.MaxLength = 5
        Me.txtFeO2max.Name = "txtFeO2max"
        Me.txtFeO2max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFeO2max.Size = New System.Drawing.Size(33, 20)
        Me.txtFeO2max.TabIndex = 31
        Me.txtFeO2max.Text = "1"
        '
        'txtFeO2min
        '
        Me.txtFeO2min.AcceptsReturn = True
        Me.txtFeO2min.BackColor = System.Drawing.SystemColors.Window
        Me.txtFeO2min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFeO2min.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFeO2min.Location = New System.Drawing.Point(182, 404)
        Me.txtFeO2min.MaxLength = 5
        Me.txtFeO2min.Name = "txtFeO2min"
        Me.txtFeO2min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFeO2min.Size = New System.Drawing.Size(33, 20)
        Me.txtFeO2min.TabIndex = 30
        Me.txtFeO2min.Text = "0"
        '
        'txtFeCO2max
        '
        Me.txtFeCO2max.AcceptsReturn = True
        Me.txtFeCO2max.BackColor = System.Drawing.SystemColors.Window
        Me.txtFeCO2max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFeCO2max.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFeCO2max.Location = New System.Drawing.Point(214, 388)
        Me.txtFeCO2max.MaxLength = 5
        Me.txtFeCO2max.Name = "txtFeCO2max"
        Me.txtFeCO2max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFeCO2max.Size = New System.Drawing.Size(33, 20)
        Me.txtFeCO2max.TabIndex = 29
        Me.txtFeCO2max.Text = "1"
        '
        'txtFeCO2min
        '
        Me.txtFeCO2min.AcceptsReturn = True
        Me.txtFeCO2min.BackColor = System.Drawing.SystemColors.Window
        Me.txtFeCO2min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFeCO2min.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFeCO2min.Location = New System.Drawing.Point(182, 388)
        Me.txtFeCO2min.MaxLength = 5
        Me.txtFeCO2min.Name = "txtFeCO2min"
        Me.txtFeCO2min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFeCO2min.Size = New System.Drawing.Size(33, 20)
        Me.txtFeCO2min.TabIndex = 28
        Me.txtFeCO2min.Text = "0"
        '
        'txtTimeRemove
        '
        Me.txtTimeRemove.AcceptsReturn = True
        Me.txtTimeRemove.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimeRemove.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimeRemove.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimeRemove.Location = New System.Drawing.Point(182, 456)
        Me.txtTimeRemove.MaxLength = 0
        Me.txtTimeRemove.Name = "txtTimeRemove"
        Me.txtTimeRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimeRemove.Size = New System.Drawing.Size(33, 20)
        Me.txtTimeRemove.TabIndex = 27
        Me.txtTimeRemove.Text = "120"
        '
        'chkTime
        '
        Me.chkTime.BackColor = System.Drawing.SystemColors.Control
        Me.chkTime.Checked = True
        Me.chkTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTime.Location = New System.Drawing.Point(116, 460)
        Me.chkTime.Name = "chkTime"
        Me.chkTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTime.Size = New System.Drawing.Size(61, 13)
        Me.chkTime.TabIndex = 26
        Me.chkTime.Text = "Time     :"
        Me.chkTime.UseVisualStyleBackColor = False
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResultQuestionnaireBtn, Me.ResultAnthropometricBtn, Me.ResultPrintPatientBtn, Me.ResultPrintPractitionerBtn, Me.ResultSaveBtn, Me.ResultComparisonBtn, Me.ResultExportResultsBtn, Me.ResultExportMultiBtn})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(1293, 56)
        Me.Toolbar1.TabIndex = 0
        '
        'ResultQuestionnaireBtn
        '
        Me.ResultQuestionnaireBtn.AutoSize = False
        Me.ResultQuestionnaireBtn.Enabled = False
        Me.ResultQuestionnaireBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultQuestionnaireBtn.Name = "ResultQuestionnaireBtn"
        Me.ResultQuestionnaireBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultQuestionnaireBtn.Text = "Questionnaire"
        Me.ResultQuestionnaireBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultAnthropometricBtn
        '
        Me.ResultAnthropometricBtn.AutoSize = False
        Me.ResultAnthropometricBtn.Image = My.Resources.Resources.settings_32
        Me.ResultAnthropometricBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultAnthropometricBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResultAnthropometricBtn.Name = "ResultAnthropometricBtn"
        Me.ResultAnthropometricBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultAnthropometricBtn.Text = "Anthropometric"
        Me.ResultAnthropometricBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ResultAnthropometricBtn.ToolTipText = "Anthropometric Data"
        '
        'ResultPrintPatientBtn
        '
        Me.ResultPrintPatientBtn.AutoSize = False
        Me.ResultPrintPatientBtn.Enabled = False
        Me.ResultPrintPatientBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultPrintPatientBtn.Name = "ResultPrintPatientBtn"
        Me.ResultPrintPatientBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultPrintPatientBtn.Text = "Client Print"
        Me.ResultPrintPatientBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultPrintPractitionerBtn
        '
        Me.ResultPrintPractitionerBtn.AutoSize = False
        Me.ResultPrintPractitionerBtn.Enabled = False
        Me.ResultPrintPractitionerBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultPrintPractitionerBtn.Name = "ResultPrintPractitionerBtn"
        Me.ResultPrintPractitionerBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultPrintPractitionerBtn.Text = "Practitioner Print"
        Me.ResultPrintPractitionerBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultSaveBtn
        '
        Me.ResultSaveBtn.AutoSize = False
        Me.ResultSaveBtn.Enabled = False
        Me.ResultSaveBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultSaveBtn.Name = "ResultSaveBtn"
        Me.ResultSaveBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultSaveBtn.Text = "Save"
        Me.ResultSaveBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultComparisonBtn
        '
        Me.ResultComparisonBtn.AutoSize = False
        Me.ResultComparisonBtn.Enabled = False
        Me.ResultComparisonBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultComparisonBtn.Name = "ResultComparisonBtn"
        Me.ResultComparisonBtn.Size = New System.Drawing.Size(105, 53)
        Me.ResultComparisonBtn.Text = "Comparison"
        Me.ResultComparisonBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultExportResultsBtn
        '
        Me.ResultExportResultsBtn.Image = My.Resources.Resources._112_ArrowCurve_Blue_Right_32x32_72
        Me.ResultExportResultsBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultExportResultsBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResultExportResultsBtn.Name = "ResultExportResultsBtn"
        Me.ResultExportResultsBtn.Size = New System.Drawing.Size(84, 53)
        Me.ResultExportResultsBtn.Text = "Export Results"
        Me.ResultExportResultsBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ResultExportMultiBtn
        '
        Me.ResultExportMultiBtn.Image = My.Resources.Resources.ExportMulti1
        Me.ResultExportMultiBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResultExportMultiBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ResultExportMultiBtn.Name = "ResultExportMultiBtn"
        Me.ResultExportMultiBtn.Size = New System.Drawing.Size(75, 53)
        Me.ResultExportMultiBtn.Text = "Export Multi"
        Me.ResultExportMultiBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ResultExportMultiBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ResultExportMultiBtn.ToolTipText = "Export Multiple Results"
        '
        'TestBindingNavigator
        '
        Me.TestBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TestBindingNavigator.BindingSource = Me.TestBindingSource
        Me.TestBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TestBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TestBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TestBindingNavigatorSaveItem})
        Me.TestBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TestBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TestBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TestBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TestBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TestBindingNavigator.Name = "TestBindingNavigator"
        Me.TestBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TestBindingNavigator.Size = New System.Drawing.Size(1293, 25)
        Me.TestBindingNavigator.TabIndex = 26
        Me.TestBindingNavigator.Text = "BindingNavigator1"
        Me.TestBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TestBindingNavigatorSaveItem
        '
        Me.TestBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TestBindingNavigatorSaveItem.Image = CType(resources.GetObject("TestBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TestBindingNavigatorSaveItem.Name = "TestBindingNavigatorSaveItem"
        Me.TestBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TestBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TestDataGridView
        '
        Me.TestDataGridView.AllowUserToAddRows = False
        Me.TestDataGridView.AllowUserToDeleteRows = False
        Me.TestDataGridView.AutoGenerateColumns = False
        Me.TestDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ResultTestIdCol, Me.ResultClientIdCol, Me.ResultDateTimeCol, Me.ResultHeightCol, Me.ResultWeightCol, Me.ResultFIO2Col, Me.ResultFICO2Col, Me.ResultBarPressCol, Me.ResultRMRCol, Me.ResultFeO2Col, Me.ResultFeCO2Col, Me.ResultNoteCol, Me.ResultRQCol, Me.ResultREPCol, Me.ResultBRCol, Me.ResultBVCol, Me.ResultLipidCol, Me.ResultGlucoseCol, Me.ResultMeasurementDeviceIDCol, Me.ResultMeasurementCompanyIDCol, Me.ResultPractitionerCol, Me.ResultQuestionnairesCol, Me.ResultValidationCol, Me.ResultSoftwareVersionCol, Me.ResultFirmwareVersionCol, Me.ResultFlowCalibrationConstantCol, Me.ResultO2CalibrationConstantCol, Me.ResultCO2ZeroPointCol, Me.ResultLastCalibrationDateCol, Me.ResultLastCalibrationTempCol, Me.ResultLastCalibrationHumidityCol, Me.ResultLastCalibrationBaroPressureCol, Me.ResultSensorChamberTempCol, Me.ResultSensorChamberHumidityCol, Me.ResultWaistCircumferenceCol, Me.ResultHipCircumferenceCol, Me.ResultLeftThighCol, Me.ResultRightThighCol, Me.ResultLeftMidBicepCol, Me.ResultRightMidBicepCol, Me.ResultBodyFatCol, Me.ResultActiveTissueMassCol, Me.ResultHydrationCol, Me.ResultTotalBodyNumberCol, Me.ResultBodyFatPercentCol, Me.ResultActiveTissueMassPercentCol, Me.ResultNeckCircumferenceCol, Me.ResultWaistToHipRatioCol, Me.ResultFastingPeriodCol, Me.ResultAnthropometricDataCol})
        Me.TestDataGridView.DataSource = Me.TestBindingSource
        Me.TestDataGridView.Location = New System.Drawing.Point(24, 95)
        Me.TestDataGridView.Name = "TestDataGridView"
        Me.TestDataGridView.ReadOnly = True
        Me.TestDataGridView.RowHeadersVisible = False
        Me.TestDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TestDataGridView.Size = New System.Drawing.Size(377, 442)
        Me.TestDataGridView.TabIndex = 26
        '
        'ResultTestIdCol
        '
        Me.ResultTestIdCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ResultTestIdCol.DataPropertyName = "TestId"
        Me.ResultTestIdCol.HeaderText = "TestId"
        Me.ResultTestIdCol.Name = "ResultTestIdCol"
        Me.ResultTestIdCol.ReadOnly = True
        Me.ResultTestIdCol.Visible = False
        '
        'ResultClientIdCol
        '
        Me.ResultClientIdCol.DataPropertyName = "ClientId"
        Me.ResultClientIdCol.HeaderText = "ClientId"
        Me.ResultClientIdCol.Name = "ResultClientIdCol"
        Me.ResultClientIdCol.ReadOnly = True
        Me.ResultClientIdCol.Visible = False
        '
        'ResultDateTimeCol
        '
        Me.ResultDateTimeCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ResultDateTimeCol.DataPropertyName = "DateTime"
        Me.ResultDateTimeCol.HeaderText = "DateTime"
        Me.ResultDateTimeCol.Name = "ResultDateTimeCol"
        Me.ResultDateTimeCol.ReadOnly = True
        Me.ResultDateTimeCol.Width = 78
        '
        'ResultHeightCol
        '
        Me.ResultHeightCol.DataPropertyName = "Height"
        Me.ResultHeightCol.HeaderText = "Height"
        Me.ResultHeightCol.Name = "ResultHeightCol"
        Me.ResultHeightCol.ReadOnly = True
        Me.ResultHeightCol.Visible = False
        '
        'ResultWeightCol
        '
        Me.ResultWeightCol.DataPropertyName = "Weight"
        Me.ResultWeightCol.HeaderText = "Weight"
        Me.ResultWeightCol.Name = "ResultWeightCol"
        Me.ResultWeightCol.ReadOnly = True
        Me.ResultWeightCol.Visible = False
        '
        'ResultFIO2Col
        '
        Me.ResultFIO2Col.DataPropertyName = "FIO2"
        Me.ResultFIO2Col.HeaderText = "FIO2"
        Me.ResultFIO2Col.Name = "ResultFIO2Col"
        Me.ResultFIO2Col.ReadOnly = True
        Me.ResultFIO2Col.Visible = False
        '
        'ResultFICO2Col
        '
        Me.ResultFICO2Col.DataPropertyName = "FICO2"
        Me.ResultFICO2Col.HeaderText = "FICO2"
        Me.ResultFICO2Col.Name = "ResultFICO2Col"
        Me.ResultFICO2Col.ReadOnly = True
        Me.ResultFICO2Col.Visible = False
        '
        'ResultBarPressCol
        '
        Me.ResultBarPressCol.DataPropertyName = "BarPress"
        Me.ResultBarPressCol.HeaderText = "BarPress"
        Me.ResultBarPressCol.Name = "ResultBarPressCol"
        Me.ResultBarPressCol.ReadOnly = True
        Me.ResultBarPressCol.Visible = False
        '
        'ResultRMRCol
        '
        Me.ResultRMRCol.DataPropertyName = "RMR"
        Me.ResultRMRCol.HeaderText = "RMR"
        Me.ResultRMRCol.Name = "ResultRMRCol"
        Me.ResultRMRCol.ReadOnly = True
        Me.ResultRMRCol.Visible = False
        '
        'ResultFeO2Col
        '
        Me.ResultFeO2Col.DataPropertyName = "FeO2"
        Me.ResultFeO2Col.HeaderText = "FeO2"
        Me.ResultFeO2Col.Name = "ResultFeO2Col"
        Me.ResultFeO2Col.ReadOnly = True
        Me.ResultFeO2Col.Visible = False
        '
        'ResultFeCO2Col
        '
        Me.ResultFeCO2Col.DataPropertyName = "FeCO2"
        Me.ResultFeCO2Col.HeaderText = "FeCO2"
        Me.ResultFeCO2Col.Name = "ResultFeCO2Col"
        Me.ResultFeCO2Col.ReadOnly = True
        Me.ResultFeCO2Col.Visible = False
        '
        'ResultNoteCol
        '
        Me.ResultNoteCol.DataPropertyName = "Note"
        Me.ResultNoteCol.HeaderText = "Note"
        Me.ResultNoteCol.Name = "ResultNoteCol"
        Me.ResultNoteCol.ReadOnly = True
        Me.ResultNoteCol.Visible = False
        '
        'ResultRQCol
        '
        Me.ResultRQCol.DataPropertyName = "RQ"
        Me.ResultRQCol.HeaderText = "RQ"
        Me.ResultRQCol.Name = "ResultRQCol"
        Me.ResultRQCol.ReadOnly = True
        Me.ResultRQCol.Visible = False
        '
        'ResultREPCol
        '
        Me.ResultREPCol.DataPropertyName = "REP"
        Me.ResultREPCol.HeaderText = "REP"
        Me.ResultREPCol.Name = "ResultREPCol"
        Me.ResultREPCol.ReadOnly = True
        Me.ResultREPCol.Visible = False
        '
        'ResultBRCol
        '
        Me.ResultBRCol.DataPropertyName = "BR"
        Me.ResultBRCol.HeaderText = "BR"
        Me.ResultBRCol.Name = "ResultBRCol"
        Me.ResultBRCol.ReadOnly = True
        Me.ResultBRCol.Visible = False
        '
        'ResultBVCol
        '
        Me.ResultBVCol.DataPropertyName = "BV"
        Me.ResultBVCol.HeaderText = "BV"
        Me.ResultBVCol.Name = "ResultBVCol"
        Me.ResultBVCol.ReadOnly = True
        Me.ResultBVCol.Visible = False
        '
        'ResultLipidCol
        '
        Me.ResultLipidCol.DataPropertyName = "Lipid"
        Me.ResultLipidCol.HeaderText = "Lipid"
        Me.ResultLipidCol.Name = "ResultLipidCol"
        Me.ResultLipidCol.ReadOnly = True
        Me.ResultLipidCol.Visible = False
        '
        'ResultGlucoseCol
        '
        Me.ResultGlucoseCol.DataPropertyName = "Glucose"
        Me.ResultGlucoseCol.HeaderText = "Glucose"
        Me.ResultGlucoseCol.Name = "ResultGlucoseCol"
        Me.ResultGlucoseCol.ReadOnly = True
        Me.ResultGlucoseCol.Visible = False
        '
        'ResultMeasurementDeviceIDCol
        '
        Me.ResultMeasurementDeviceIDCol.DataPropertyName = "MeasurementDeviceID"
        Me.ResultMeasurementDeviceIDCol.HeaderText = "MeasurementDeviceID"
        Me.ResultMeasurementDeviceIDCol.Name = "ResultMeasurementDeviceIDCol"
        Me.ResultMeasurementDeviceIDCol.ReadOnly = True
        Me.ResultMeasurementDeviceIDCol.Visible = False
        '
        'ResultMeasurementCompanyIDCol
        '
        Me.ResultMeasurementCompanyIDCol.DataPropertyName = "MeasurementCompanyID"
        Me.ResultMeasurementCompanyIDCol.HeaderText = "MeasurementCompanyID"
        Me.ResultMeasurementCompanyIDCol.Name = "ResultMeasurementCompanyIDCol"
        Me.ResultMeasurementCompanyIDCol.ReadOnly = True
        Me.ResultMeasurementCompanyIDCol.Visible = False
        '
        'ResultPractitionerCol
        '
        Me.ResultPractitionerCol.DataPropertyName = "PractitionerSummary"
        Me.ResultPractitionerCol.FillWeight = 98.47716!
        Me.ResultPractitionerCol.HeaderText = "PractitionerSummary"
        Me.ResultPractitionerCol.Name = "ResultPractitionerCol"
        Me.ResultPractitionerCol.ReadOnly = True
        '
        'ResultQuestionnairesCol
        '
        Me.ResultQuestionnairesCol.DataPropertyName = "Questionaires"
        Me.ResultQuestionnairesCol.HeaderText = "Questionaires"
        Me.ResultQuestionnairesCol.Name = "ResultQuestionnairesCol"
        Me.ResultQuestionnairesCol.ReadOnly = True
        Me.ResultQuestionnairesCol.Visible = False
        '
        'ResultValidationCol
        '
        Me.ResultValidationCol.DataPropertyName = "Validation"
        Me.ResultValidationCol.HeaderText = "Validation"
        Me.ResultValidationCol.Name = "ResultValidationCol"
        Me.ResultValidationCol.ReadOnly = True
        Me.ResultValidationCol.Visible = False
        '
        'ResultSoftwareVersionCol
        '
        Me.ResultSoftwareVersionCol.DataPropertyName = "SoftwareVersion"
        Me.ResultSoftwareVersionCol.HeaderText = "SoftwareVersion"
        Me.ResultSoftwareVersionCol.Name = "ResultSoftwareVersionCol"
        Me.ResultSoftwareVersionCol.ReadOnly = True
        Me.ResultSoftwareVersionCol.Visible = False
        '
        'ResultFirmwareVersionCol
        '
        Me.ResultFirmwareVersionCol.DataPropertyName = "FirmwareVersion"
        Me.ResultFirmwareVersionCol.HeaderText = "FirmwareVersion"
        Me.ResultFirmwareVersionCol.Name = "ResultFirmwareVersionCol"
        Me.ResultFirmwareVersionCol.ReadOnly = True
        Me.ResultFirmwareVersionCol.Visible = False
        '
        'ResultFlowCalibrationConstantCol
        '
        Me.ResultFlowCalibrationConstantCol.DataPropertyName = "FlowCalibrationConstant"
        Me.ResultFlowCalibrationConstantCol.HeaderText = "FlowCalibrationConstant"
        Me.ResultFlowCalibrationConstantCol.Name = "ResultFlowCalibrationConstantCol"
        Me.ResultFlowCalibrationConstantCol.ReadOnly = True
        Me.ResultFlowCalibrationConstantCol.Visible = False
        '
        'ResultO2CalibrationConstantCol
        '
        Me.ResultO2CalibrationConstantCol.DataPropertyName = "O2CalibrationConstant"
        Me.ResultO2CalibrationConstantCol.HeaderText = "O2CalibrationConstant"
        Me.ResultO2CalibrationConstantCol.Name = "ResultO2CalibrationConstantCol"
        Me.ResultO2CalibrationConstantCol.ReadOnly = True
        Me.ResultO2CalibrationConstantCol.Visible = False
        '
        'ResultCO2ZeroPointCol
        '
        Me.ResultCO2ZeroPointCol.DataPropertyName = "CO2ZeroPoint"
        Me.ResultCO2ZeroPointCol.HeaderText = "CO2ZeroPoint"
        Me.ResultCO2ZeroPointCol.Name = "ResultCO2ZeroPointCol"
        Me.ResultCO2ZeroPointCol.ReadOnly = True
        Me.ResultCO2ZeroPointCol.Visible = False
        '
        'ResultLastCalibrationDateCol
        '
        Me.ResultLastCalibrationDateCol.DataPropertyName = "LastCalibrationDate"
        Me.ResultLastCalibrationDateCol.HeaderText = "LastCalibrationDate"
        Me.ResultLastCalibrationDateCol.Name = "ResultLastCalibrationDateCol"
        Me.ResultLastCalibrationDateCol.ReadOnly = True
        Me.ResultLastCalibrationDateCol.Visible = False
        '
        'ResultLastCalibrationTempCol
        '
        Me.ResultLastCalibrationTempCol.DataPropertyName = "LastCalibrationTemp"
        Me.ResultLastCalibrationTempCol.HeaderText = "LastCalibrationTemp"
        Me.ResultLastCalibrationTempCol.Name = "ResultLastCalibrationTempCol"
        Me.ResultLastCalibrationTempCol.ReadOnly = True
        Me.ResultLastCalibrationTempCol.Visible = False
        '
        'ResultLastCalibrationHumidityCol
        '
        Me.ResultLastCalibrationHumidityCol.DataPropertyName = "LastCalibrationHumidity"
        Me.ResultLastCalibrationHumidityCol.HeaderText = "LastCalibrationHumidity"
        Me.ResultLastCalibrationHumidityCol.Name = "ResultLastCalibrationHumidityCol"
        Me.ResultLastCalibrationHumidityCol.ReadOnly = True
        Me.ResultLastCalibrationHumidityCol.Visible = False
        '
        'ResultLastCalibrationBaroPressureCol
        '
        Me.ResultLastCalibrationBaroPressureCol.DataPropertyName = "LastCalibrationBaroPressure"
        Me.ResultLastCalibrationBaroPressureCol.HeaderText = "LastCalibrationBaroPressure"
        Me.ResultLastCalibrationBaroPressureCol.Name = "ResultLastCalibrationBaroPressureCol"
        Me.ResultLastCalibrationBaroPressureCol.ReadOnly = True
        Me.ResultLastCalibrationBaroPressureCol.Visible = False
        '
        'ResultSensorChamberTempCol
        '
        Me.ResultSensorChamberTempCol.DataPropertyName = "SensorChamberTemp"
        Me.ResultSensorChamberTempCol.HeaderText = "SensorChamberTemp"
        Me.ResultSensorChamberTempCol.Name = "ResultSensorChamberTempCol"
        Me.ResultSensorChamberTempCol.ReadOnly = True
        Me.ResultSensorChamberTempCol.Visible = False
        '
        'ResultSensorChamberHumidityCol
        '
        Me.ResultSensorChamberHumidityCol.DataPropertyName = "SensorChamberHumidity"
        Me.ResultSensorChamberHumidityCol.HeaderText = "SensorChamberHumidity"
        Me.ResultSensorChamberHumidityCol.Name = "ResultSensorChamberHumidityCol"
        Me.ResultSensorChamberHumidityCol.ReadOnly = True
        Me.ResultSensorChamberHumidityCol.Visible = False
        '
        'ResultWaistCircumferenceCol
        '
        Me.ResultWaistCircumferenceCol.DataPropertyName = "WaistCircumference"
        Me.ResultWaistCircumferenceCol.HeaderText = "WaistCircumference"
        Me.ResultWaistCircumferenceCol.Name = "ResultWaistCircumferenceCol"
        Me.ResultWaistCircumferenceCol.ReadOnly = True
        Me.ResultWaistCircumferenceCol.Visible = False
        '
        'ResultHipCircumferenceCol
        '
        Me.ResultHipCircumferenceCol.DataPropertyName = "HipCircumference"
        Me.ResultHipCircumferenceCol.HeaderText = "HipCircumference"
        Me.ResultHipCircumferenceCol.Name = "ResultHipCircumferenceCol"
        Me.ResultHipCircumferenceCol.ReadOnly = True
        Me.ResultHipCircumferenceCol.Visible = False
        '
        'ResultLeftThighCol
        '
        Me.ResultLeftThighCol.DataPropertyName = "LeftThigh"
        Me.ResultLeftThighCol.HeaderText = "LeftThigh"
        Me.ResultLeftThighCol.Name = "ResultLeftThighCol"
        Me.ResultLeftThighCol.ReadOnly = True
        Me.ResultLeftThighCol.Visible = False
        '
        'ResultRightThighCol
        '
        Me.ResultRightThighCol.DataPropertyName = "RightThigh"
        Me.ResultRightThighCol.HeaderText = "RightThigh"
        Me.ResultRightThighCol.Name = "ResultRightThighCol"
        Me.ResultRightThighCol.ReadOnly = True
        Me.ResultRightThighCol.Visible = False
        '
        'ResultLeftMidBicepCol
        '
        Me.ResultLeftMidBicepCol.DataPropertyName = "LeftMidBicep"
        Me.ResultLeftMidBicepCol.HeaderText = "LeftMidBicep"
        Me.ResultLeftMidBicepCol.Name = "ResultLeftMidBicepCol"
        Me.ResultLeftMidBicepCol.ReadOnly = True
        Me.ResultLeftMidBicepCol.Visible = False
        '
        'ResultRightMidBicepCol
        '
        Me.ResultRightMidBicepCol.DataPropertyName = "RightMidBicep"
        Me.ResultRightMidBicepCol.HeaderText = "RightMidBicep"
        Me.ResultRightMidBicepCol.Name = "ResultRightMidBicepCol"
        Me.ResultRightMidBicepCol.ReadOnly = True
        Me.ResultRightMidBicepCol.Visible = False
        '
        'ResultBodyFatCol
        '
        Me.ResultBodyFatCol.DataPropertyName = "BodyFat"
        Me.ResultBodyFatCol.HeaderText = "BodyFat"
        Me.ResultBodyFatCol.Name = "ResultBodyFatCol"
        Me.ResultBodyFatCol.ReadOnly = True
        Me.ResultBodyFatCol.Visible = False
        '
        'ResultActiveTissueMassCol
        '
        Me.ResultActiveTissueMassCol.DataPropertyName = "ActiveTissueMass"
        Me.ResultActiveTissueMassCol.HeaderText = "ActiveTissueMass"
        Me.ResultActiveTissueMassCol.Name = "ResultActiveTissueMassCol"
        Me.ResultActiveTissueMassCol.ReadOnly = True
        Me.ResultActiveTissueMassCol.Visible = False
        '
        'ResultHydrationCol
        '
        Me.ResultHydrationCol.DataPropertyName = "Hydration"
        Me.ResultHydrationCol.HeaderText = "Hydration"
        Me.ResultHydrationCol.Name = "ResultHydrationCol"
        Me.ResultHydrationCol.ReadOnly = True
        Me.ResultHydrationCol.Visible = False
        '
        'ResultTotalBodyNumberCol
        '
        Me.ResultTotalBodyNumberCol.DataPropertyName = "TotalBodyNumber"
        Me.ResultTotalBodyNumberCol.HeaderText = "TotalBodyNumber"
        Me.ResultTotalBodyNumberCol.Name = "ResultTotalBodyNumberCol"
        Me.ResultTotalBodyNumberCol.ReadOnly = True
        Me.ResultTotalBodyNumberCol.Visible = False
        '
        'ResultBodyFatPercentCol
        '
        Me.ResultBodyFatPercentCol.DataPropertyName = "BodyFatPercent"
        Me.ResultBodyFatPercentCol.HeaderText = "BodyFatPercent"
        Me.ResultBodyFatPercentCol.Name = "ResultBodyFatPercentCol"
        Me.ResultBodyFatPercentCol.ReadOnly = True
        Me.ResultBodyFatPercentCol.Visible = False
        '
        'ResultActiveTissueMassPercentCol
        '
        Me.ResultActiveTissueMassPercentCol.DataPropertyName = "ActiveTissueMassPercent"
        Me.ResultActiveTissueMassPercentCol.HeaderText = "ActiveTissueMassPercent"
        Me.ResultActiveTissueMassPercentCol.Name = "ResultActiveTissueMassPercentCol"
        Me.ResultActiveTissueMassPercentCol.ReadOnly = True
        Me.ResultActiveTissueMassPercentCol.Visible = False
        '
        'ResultNeckCircumferenceCol
        '
        Me.ResultNeckCircumferenceCol.DataPropertyName = "NeckCircumference"
        Me.ResultNeckCircumferenceCol.HeaderText = "NeckCircumference"
        Me.ResultNeckCircumferenceCol.Name = "ResultNeckCircumferenceCol"
        Me.ResultNeckCircumferenceCol.ReadOnly = True
        Me.ResultNeckCircumferenceCol.Visible = False
        '
        'ResultWaistToHipRatioCol
        '
        Me.ResultWaistToHipRatioCol.DataPropertyName = "WaistToHipRatio"
        Me.ResultWaistToHipRatioCol.HeaderText = "WaistToHipRatio"
        Me.ResultWaistToHipRatioCol.Name = "ResultWaistToHipRatioCol"
        Me.ResultWaistToHipRatioCol.ReadOnly = True
        Me.ResultWaistToHipRatioCol.Visible = False
        '
        'ResultFastingPeriodCol
        '
        Me.ResultFastingPeriodCol.DataPropertyName = "FastingPeriod"
        Me.ResultFastingPeriodCol.HeaderText = "FastingPeriod"
        Me.ResultFastingPeriodCol.Name = "ResultFastingPeriodCol"
        Me.ResultFastingPeriodCol.ReadOnly = True
        Me.ResultFastingPeriodCol.Visible = False
        '
        'ResultAnthropometricDataCol
        '
        Me.ResultAnthropometricDataCol.DataPropertyName = "AnthropometricData"
        Me.ResultAnthropometricDataCol.HeaderText = "AnthropometricData"
        Me.ResultAnthropometricDataCol.Name = "ResultAnthropometricDataCol"
        Me.ResultAnthropometricDataCol.ReadOnly = True
        Me.ResultAnthropometricDataCol.Visible = False
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'ImageListResultMenu
        '
        Me.ImageListResultMenu.ImageStream = CType(resources.GetObject("ImageListResultMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListResultMenu.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageListResultMenu.Images.SetKeyName(0, "")
        Me.ImageListResultMenu.Images.SetKeyName(1, "")
        Me.ImageListResultMenu.Images.SetKeyName(2, "")
        Me.ImageListResultMenu.Images.SetKeyName(3, "")
        Me.ImageListResultMenu.Images.SetKeyName(4, "")
        '
        'TestTableAdapter
        '
        Me.TestTableAdapter.ClearBeforeFill = True
        '
        'ZenleRexMeasurementsTableAdapter
        '
        Me.ZenleRexMeasurementsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.CompanyInfoTableAdapter = Nothing
        Me.TableAdapterManager.ZenleRexMeasurementsTableAdapter = Me.ZenleRexMeasurementsTableAdapter
        Me.TableAdapterManager.PasswordsTableAdapter = Nothing
        Me.TableAdapterManager.TestTableAdapter = Me.TestTableAdapter
        Me.TableAdapterManager.UpdateOrder = zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ExportResultsSaveFileDialog
        '
        Me.ExportResultsSaveFileDialog.Filter = "CSV Files|*.csv"
        '
        'InsufficientSamplesLabel
        '
        Me.InsufficientSamplesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsufficientSamplesLabel.ForeColor = System.Drawing.Color.Red
        Me.InsufficientSamplesLabel.Location = New System.Drawing.Point(28, 72)
        Me.InsufficientSamplesLabel.Name = "InsufficientSamplesLabel"
        Me.InsufficientSamplesLabel.Size = New System.Drawing.Size(373, 23)
        Me.InsufficientSamplesLabel.TabIndex = 27
        Me.InsufficientSamplesLabel.Text = "ERROR : Insufficient Samples In Selected Test"
        '
        'REPImageList
        '
        Me.REPImageList.ImageStream = CType(resources.GetObject("REPImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.REPImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.REPImageList.Images.SetKeyName(0, "REP0.png")
        Me.REPImageList.Images.SetKeyName(1, "REP1.png")
        '
        'TestTableAdapter1
        '
        Me.TestTableAdapter1.ClearBeforeFill = True
        '
        'AdminModeLabel
        '
        Me.AdminModeLabel.AutoSize = True
        Me.AdminModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdminModeLabel.ForeColor = System.Drawing.Color.Red
        Me.AdminModeLabel.Location = New System.Drawing.Point(119, 48)
        Me.AdminModeLabel.Name = "AdminModeLabel"
        Me.AdminModeLabel.Size = New System.Drawing.Size(119, 24)
        Me.AdminModeLabel.TabIndex = 99
        Me.AdminModeLabel.Text = "Admin Mode"
        Me.AdminModeLabel.Visible = False
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Client"
        Me.ClientBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'frmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1293, 597)
        Me.ControlBox = False
        Me.Controls.Add(Me.AdminModeLabel)
        Me.Controls.Add(Me.InsufficientSamplesLabel)
        Me.Controls.Add(Me.TestDataGridView)
        Me.Controls.Add(Me.frmPractionerReport)
        Me.Controls.Add(Me.frmInfo)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.frmDebug1)
        Me.Controls.Add(Me.TestBindingNavigator)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResult"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Results"
        Me.frmPractionerReport.ResumeLayout(False)
        Me.frmPractionerReport.PerformLayout()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmInfo.ResumeLayout(False)
        Me.frmInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmDebug1.ResumeLayout(False)
        Me.frmDebug1.PerformLayout()
        CType(Me.RawDataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenleRexMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.TestBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TestBindingNavigator.ResumeLayout(False)
        Me.TestBindingNavigator.PerformLayout()
        CType(Me.TestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
