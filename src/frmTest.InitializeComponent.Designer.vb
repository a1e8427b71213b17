Partial Class frmTest
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTest))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.CalCO2TextBox = New System.Windows.Forms.TextBox()
        Me.CalCO2Label = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CalcHumidTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RawHumidTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CalcTempTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RawTempTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RawBarTextBox = New System.Windows.Forms.TextBox()
        Me.txtLastLCCHumid = New System.Windows.Forms.TextBox()
        Me.txtLastLCCTemp = New System.Windows.Forms.TextBox()
        Me.txtLowSpeed0 = New System.Windows.Forms.TextBox()
        Me.txtPump0 = New System.Windows.Forms.TextBox()
        Me.txtLastLCCBaro = New System.Windows.Forms.TextBox()
        Me.txtFlushPumpSpeed = New System.Windows.Forms.TextBox()
        Me.combMachines = New System.Windows.Forms.ComboBox()
        Me.txtConvertData3 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.labFlushSpeed = New System.Windows.Forms.Label()
        Me.labHighSpeed = New System.Windows.Forms.Label()
        Me.labLowSpeed = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.timerSample = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.timerFlush = New System.Windows.Forms.Timer(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.TestAnthroBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestAutocalBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestStartBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestStopBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestSaveBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestCancelBtn = New System.Windows.Forms.ToolStripButton()
        Me.TestDebugInfoBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.ZenleRexMeasurementsDataGridView = New System.Windows.Forms.DataGridView()
        Me.TestIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeasurementIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SampledTimeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserDataCol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FEO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VCO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FECO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RQCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kCalCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolExCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZenleRexMeasurementsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.txtWeight = New System.Windows.Forms.TextBox()
        Me.lbName = New System.Windows.Forms.Label()
        Me.labWeight = New System.Windows.Forms.Label()
        Me.labSaving = New System.Windows.Forms.Label()
        Me.DebugPanel = New System.Windows.Forms.Panel()
        Me.frameInfo = New System.Windows.Forms.GroupBox()
        Me.txtCO2corr = New System.Windows.Forms.TextBox()
        Me.txtFlowConstant = New System.Windows.Forms.TextBox()
        Me.txtO2Corr = New System.Windows.Forms.TextBox()
        Me.txtLastLCCDate = New System.Windows.Forms.TextBox()
        Me.chkO2Corr = New System.Windows.Forms.CheckBox()
        Me.labConstant = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._Label14_2 = New System.Windows.Forms.Label()
        Me.frameRawMachineData = New System.Windows.Forms.GroupBox()
        Me.txtZeroPoint = New System.Windows.Forms.TextBox()
        Me.txtConvertData2 = New System.Windows.Forms.TextBox()
        Me.txtConvertData1 = New System.Windows.Forms.TextBox()
        Me.txtConvertData0 = New System.Windows.Forms.TextBox()
        Me.txtCorrValue0 = New System.Windows.Forms.TextBox()
        Me.txtCorrValue1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.frameAutocalibrationInformation = New System.Windows.Forms.GroupBox()
        Me.txtConvertData4 = New System.Windows.Forms.TextBox()
        Me.txtConvertData5 = New System.Windows.Forms.TextBox()
        Me.labCO2Level = New System.Windows.Forms.Label()
        Me.labO2Level = New System.Windows.Forms.Label()
        Me.ZenleRexMeasurementsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter()
        Me.TableAdapterManager = New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager()
        Me.TestTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter()
        Me.ZenleRexMeasurementsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TestDataGridView = New System.Windows.Forms.DataGridView()
        Me.TestTestIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestClientIdCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestDateTimeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestHeightCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestWeightCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFIO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFICO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestBarPressCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestRMRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFEO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFeCO2Col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestNoteCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestRQCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestRepCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestBRCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestBVCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestLipidCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestGlucoseCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestMeasurementDeviceIDCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestMeasurementCompanyIDCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestPractitionerSummaryCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestQuestionairesCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestValidationCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestSoftwareVersionCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFirmwareVersionCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestFlowCalibrationConstantCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestO2CalibrationConstantCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestCO2ZeroPointCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestLastCalibrationDateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestLastCalibrationTempCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestLastCalibrationHumidityCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestLastCalibrationBaroPressureCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestSensorChamberTempCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TestSensorChamberHumidityCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageListTest = New System.Windows.Forms.ImageList(Me.components)
        Me.RTextBox = New System.Windows.Forms.RichTextBox()
        Me.picBuffer = New System.Windows.Forms.PictureBox()
        Me.DebugSaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Frame2.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.ZenleRexMeasurementsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenleRexMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DebugPanel.SuspendLayout()
        Me.frameInfo.SuspendLayout()
        Me.frameRawMachineData.SuspendLayout()
        Me.frameAutocalibrationInformation.SuspendLayout()
        CType(Me.ZenleRexMeasurementsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ZenleRexMeasurementsBindingNavigator.SuspendLayout()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBuffer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.CalCO2TextBox)
        Me.Frame2.Controls.Add(Me.CalCO2Label)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.CalcHumidTextBox)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.RawHumidTextBox)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.CalcTempTextBox)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.RawTempTextBox)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.RawBarTextBox)
        Me.Frame2.Controls.Add(Me.txtLastLCCHumid)
        Me.Frame2.Controls.Add(Me.txtLastLCCTemp)
        Me.Frame2.Controls.Add(Me.txtLowSpeed0)
        Me.Frame2.Controls.Add(Me.txtPump0)
        Me.Frame2.Controls.Add(Me.txtLastLCCBaro)
        Me.Frame2.Controls.Add(Me.txtFlushPumpSpeed)
        Me.Frame2.Controls.Add(Me.combMachines)
        Me.Frame2.Controls.Add(Me.txtConvertData3)
        Me.Frame2.Controls.Add(Me.Label113)
        Me.Frame2.Controls.Add(Me.Label122)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.labFlushSpeed)
        Me.Frame2.Controls.Add(Me.labHighSpeed)
        Me.Frame2.Controls.Add(Me.labLowSpeed)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(10, 12)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(269, 225)
        Me.Frame2.TabIndex = 30
        Me.Frame2.TabStop = False
        '
        'CalCO2TextBox
        '
        Me.CalCO2TextBox.AcceptsReturn = True
        Me.CalCO2TextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CalCO2TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CalCO2TextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CalCO2TextBox.Location = New System.Drawing.Point(76, 132)
        Me.CalCO2TextBox.MaxLength = 0
        Me.CalCO2TextBox.Name = "CalCO2TextBox"
        Me.CalCO2TextBox.ReadOnly = True
        Me.CalCO2TextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalCO2TextBox.Size = New System.Drawing.Size(64, 20)
        Me.CalCO2TextBox.TabIndex = 56
        '
        'CalCO2Label
        '
        Me.CalCO2Label.BackColor = System.Drawing.SystemColors.Control
        Me.CalCO2Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.CalCO2Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalCO2Label.Location = New System.Drawing.Point(7, 136)
        Me.CalCO2Label.Name = "CalCO2Label"
        Me.CalCO2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CalCO2Label.Size = New System.Drawing.Size(85, 13)
        Me.CalCO2Label.TabIndex = 57
        Me.CalCO2Label.Text = "Cal CO2:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(-7, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 17)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Calc Humid"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CalcHumidTextBox
        '
        Me.CalcHumidTextBox.Location = New System.Drawing.Point(79, 99)
        Me.CalcHumidTextBox.Name = "CalcHumidTextBox"
        Me.CalcHumidTextBox.Size = New System.Drawing.Size(55, 20)
        Me.CalcHumidTextBox.TabIndex = 54
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(127, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(68, 17)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Raw Humid"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RawHumidTextBox
        '
        Me.RawHumidTextBox.Location = New System.Drawing.Point(201, 102)
        Me.RawHumidTextBox.Name = "RawHumidTextBox"
        Me.RawHumidTextBox.Size = New System.Drawing.Size(55, 20)
        Me.RawHumidTextBox.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(9, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(59, 17)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Calc Temp"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CalcTempTextBox
        '
        Me.CalcTempTextBox.Location = New System.Drawing.Point(79, 73)
        Me.CalcTempTextBox.Name = "CalcTempTextBox"
        Me.CalcTempTextBox.Size = New System.Drawing.Size(55, 20)
        Me.CalcTempTextBox.TabIndex = 50
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(136, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(59, 17)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Raw Temp"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RawTempTextBox
        '
        Me.RawTempTextBox.Location = New System.Drawing.Point(201, 76)
        Me.RawTempTextBox.Name = "RawTempTextBox"
        Me.RawTempTextBox.Size = New System.Drawing.Size(55, 20)
        Me.RawTempTextBox.TabIndex = 48
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(136, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Raw Bar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RawBarTextBox
        '
        Me.RawBarTextBox.Location = New System.Drawing.Point(201, 48)
        Me.RawBarTextBox.Name = "RawBarTextBox"
        Me.RawBarTextBox.Size = New System.Drawing.Size(55, 20)
        Me.RawBarTextBox.TabIndex = 46
        '
        'txtLastLCCHumid
        '
        Me.txtLastLCCHumid.AcceptsReturn = True
        Me.txtLastLCCHumid.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastLCCHumid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLastLCCHumid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLastLCCHumid.Location = New System.Drawing.Point(76, 188)
        Me.txtLastLCCHumid.MaxLength = 0
        Me.txtLastLCCHumid.Name = "txtLastLCCHumid"
        Me.txtLastLCCHumid.ReadOnly = True
        Me.txtLastLCCHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLastLCCHumid.Size = New System.Drawing.Size(64, 20)
        Me.txtLastLCCHumid.TabIndex = 39
        '
        'txtLastLCCTemp
        '
        Me.txtLastLCCTemp.AcceptsReturn = True
        Me.txtLastLCCTemp.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastLCCTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLastLCCTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLastLCCTemp.Location = New System.Drawing.Point(76, 170)
        Me.txtLastLCCTemp.MaxLength = 0
        Me.txtLastLCCTemp.Name = "txtLastLCCTemp"
        Me.txtLastLCCTemp.ReadOnly = True
        Me.txtLastLCCTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLastLCCTemp.Size = New System.Drawing.Size(64, 20)
        Me.txtLastLCCTemp.TabIndex = 38
        '
        'txtLowSpeed0
        '
        Me.txtLowSpeed0.AcceptsReturn = True
        Me.txtLowSpeed0.BackColor = System.Drawing.SystemColors.Window
        Me.txtLowSpeed0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLowSpeed0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLowSpeed0.Location = New System.Drawing.Point(208, 137)
        Me.txtLowSpeed0.MaxLength = 0
        Me.txtLowSpeed0.Name = "txtLowSpeed0"
        Me.txtLowSpeed0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLowSpeed0.Size = New System.Drawing.Size(52, 20)
        Me.txtLowSpeed0.TabIndex = 37
        Me.txtLowSpeed0.Text = "0"
        '
        'txtPump0
        '
        Me.txtPump0.AcceptsReturn = True
        Me.txtPump0.BackColor = System.Drawing.SystemColors.Window
        Me.txtPump0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPump0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPump0.Location = New System.Drawing.Point(208, 155)
        Me.txtPump0.MaxLength = 0
        Me.txtPump0.Name = "txtPump0"
        Me.txtPump0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPump0.Size = New System.Drawing.Size(52, 20)
        Me.txtPump0.TabIndex = 36
        Me.txtPump0.Text = "120"
        '
        'txtLastLCCBaro
        '
        Me.txtLastLCCBaro.AcceptsReturn = True
        Me.txtLastLCCBaro.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastLCCBaro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLastLCCBaro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLastLCCBaro.Location = New System.Drawing.Point(76, 152)
        Me.txtLastLCCBaro.MaxLength = 0
        Me.txtLastLCCBaro.Name = "txtLastLCCBaro"
        Me.txtLastLCCBaro.ReadOnly = True
        Me.txtLastLCCBaro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLastLCCBaro.Size = New System.Drawing.Size(64, 20)
        Me.txtLastLCCBaro.TabIndex = 35
        '
        'txtFlushPumpSpeed
        '
        Me.txtFlushPumpSpeed.AcceptsReturn = True
        Me.txtFlushPumpSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlushPumpSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlushPumpSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlushPumpSpeed.Location = New System.Drawing.Point(208, 173)
        Me.txtFlushPumpSpeed.MaxLength = 0
        Me.txtFlushPumpSpeed.Name = "txtFlushPumpSpeed"
        Me.txtFlushPumpSpeed.ReadOnly = True
        Me.txtFlushPumpSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlushPumpSpeed.Size = New System.Drawing.Size(52, 20)
        Me.txtFlushPumpSpeed.TabIndex = 34
        Me.txtFlushPumpSpeed.Text = "500"
        '
        'combMachines
        '
        Me.combMachines.BackColor = System.Drawing.SystemColors.Window
        Me.combMachines.Cursor = System.Windows.Forms.Cursors.Default
        Me.combMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combMachines.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combMachines.Location = New System.Drawing.Point(108, 15)
        Me.combMachines.Name = "combMachines"
        Me.combMachines.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combMachines.Size = New System.Drawing.Size(148, 21)
        Me.combMachines.TabIndex = 32
        '
        'txtConvertData3
        '
        Me.txtConvertData3.AcceptsReturn = True
        Me.txtConvertData3.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData3.Location = New System.Drawing.Point(79, 47)
        Me.txtConvertData3.MaxLength = 0
        Me.txtConvertData3.Name = "txtConvertData3"
        Me.txtConvertData3.ReadOnly = True
        Me.txtConvertData3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData3.Size = New System.Drawing.Size(55, 20)
        Me.txtConvertData3.TabIndex = 31
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(7, 189)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(76, 16)
        Me.Label113.TabIndex = 45
        Me.Label113.Text = "Cal Humid:"
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.Control
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(7, 172)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(73, 16)
        Me.Label122.TabIndex = 44
        Me.Label122.Text = "Cal Temp:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(7, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(85, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Cal Bar Press :"
        '
        'labFlushSpeed
        '
        Me.labFlushSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labFlushSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labFlushSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFlushSpeed.Location = New System.Drawing.Point(139, 176)
        Me.labFlushSpeed.Name = "labFlushSpeed"
        Me.labFlushSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labFlushSpeed.Size = New System.Drawing.Size(70, 16)
        Me.labFlushSpeed.TabIndex = 42
        Me.labFlushSpeed.Text = "Flush Speed :"
        '
        'labHighSpeed
        '
        Me.labHighSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labHighSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHighSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labHighSpeed.Location = New System.Drawing.Point(142, 158)
        Me.labHighSpeed.Name = "labHighSpeed"
        Me.labHighSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHighSpeed.Size = New System.Drawing.Size(64, 16)
        Me.labHighSpeed.TabIndex = 41
        Me.labHighSpeed.Text = "High Speed :"
        '
        'labLowSpeed
        '
        Me.labLowSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labLowSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLowSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labLowSpeed.Location = New System.Drawing.Point(142, 137)
        Me.labLowSpeed.Name = "labLowSpeed"
        Me.labLowSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLowSpeed.Size = New System.Drawing.Size(64, 16)
        Me.labLowSpeed.TabIndex = 40
        Me.labLowSpeed.Text = "Low Speed :"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(8, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Bar Pres"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestAnthroBtn, Me.TestAutocalBtn, Me.TestStartBtn, Me.TestStopBtn, Me.TestSaveBtn, Me.TestCancelBtn, Me.TestDebugInfoBtn, Me.ToolStripSeparator1, Me.ClientNameToolStripLabel})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(865, 56)
        Me.Toolbar1.TabIndex = 29
        '
        'TestAnthroBtn
        '
        Me.TestAnthroBtn.AutoSize = False
        Me.TestAnthroBtn.Image = CType(resources.GetObject("TestAnthroBtn.Image"), System.Drawing.Image)
        Me.TestAnthroBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestAnthroBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TestAnthroBtn.Name = "TestAnthroBtn"
        Me.TestAnthroBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestAnthroBtn.Text = "Anthropometric"
        Me.TestAnthroBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestAutocalBtn
        '
        Me.TestAutocalBtn.AutoSize = False
        Me.TestAutocalBtn.Enabled = False
        Me.TestAutocalBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestAutocalBtn.Name = "TestAutocalBtn"
        Me.TestAutocalBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestAutocalBtn.Text = "Autocalibrate"
        Me.TestAutocalBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestStartBtn
        '
        Me.TestStartBtn.AutoSize = False
        Me.TestStartBtn.Enabled = False
        Me.TestStartBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestStartBtn.Name = "TestStartBtn"
        Me.TestStartBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestStartBtn.Text = "Start Test"
        Me.TestStartBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestStopBtn
        '
        Me.TestStopBtn.AutoSize = False
        Me.TestStopBtn.Enabled = False
        Me.TestStopBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestStopBtn.Name = "TestStopBtn"
        Me.TestStopBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestStopBtn.Text = "Stop Test"
        Me.TestStopBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestSaveBtn
        '
        Me.TestSaveBtn.AutoSize = False
        Me.TestSaveBtn.Enabled = False
        Me.TestSaveBtn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TestSaveBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestSaveBtn.Name = "TestSaveBtn"
        Me.TestSaveBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestSaveBtn.Text = "Save"
        Me.TestSaveBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestCancelBtn
        '
        Me.TestCancelBtn.AutoSize = False
        Me.TestCancelBtn.Enabled = False
        Me.TestCancelBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TestCancelBtn.Name = "TestCancelBtn"
        Me.TestCancelBtn.Size = New System.Drawing.Size(90, 53)
        Me.TestCancelBtn.Text = "Cancel"
        Me.TestCancelBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TestDebugInfoBtn
        '
        Me.TestDebugInfoBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TestDebugInfoBtn.Enabled = False
        Me.TestDebugInfoBtn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TestDebugInfoBtn.ForeColor = System.Drawing.Color.Red
        Me.TestDebugInfoBtn.Image = CType(resources.GetObject("TestDebugInfoBtn.Image"), System.Drawing.Image)
        Me.TestDebugInfoBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TestDebugInfoBtn.Name = "TestDebugInfoBtn"
        Me.TestDebugInfoBtn.Size = New System.Drawing.Size(104, 53)
        Me.TestDebugInfoBtn.Text = "Save Debug Info"
        Me.TestDebugInfoBtn.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 56)
        '
        'ClientNameToolStripLabel
        '
        Me.ClientNameToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ClientNameToolStripLabel.Name = "ClientNameToolStripLabel"
        Me.ClientNameToolStripLabel.Size = New System.Drawing.Size(140, 53)
        Me.ClientNameToolStripLabel.Text = "    Client Name"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.ZenleRexMeasurementsDataGridView)
        Me.Frame1.Controls.Add(Me.Chart1)
        Me.Frame1.Controls.Add(Me.txtWeight)
        Me.Frame1.Controls.Add(Me.lbName)
        Me.Frame1.Controls.Add(Me.labWeight)
        Me.Frame1.Controls.Add(Me.labSaving)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 117)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(840, 451)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'ZenleRexMeasurementsDataGridView
        '
        Me.ZenleRexMeasurementsDataGridView.AllowUserToAddRows = False
        Me.ZenleRexMeasurementsDataGridView.AllowUserToDeleteRows = False
        Me.ZenleRexMeasurementsDataGridView.AutoGenerateColumns = False
        Me.ZenleRexMeasurementsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZenleRexMeasurementsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TestIdCol, Me.MeasurementIdCol, Me.TimeCol, Me.SampledTimeCol, Me.UserDataCol, Me.VO2Col, Me.FEO2Col, Me.VCO2Col, Me.FECO2Col, Me.RRCol, Me.RQCol, Me.kCalCol, Me.VolExCol})
        Me.ZenleRexMeasurementsDataGridView.DataSource = Me.ZenleRexMeasurementsBindingSource
        Me.ZenleRexMeasurementsDataGridView.Location = New System.Drawing.Point(3, 31)
        Me.ZenleRexMeasurementsDataGridView.Name = "ZenleRexMeasurementsDataGridView"
        Me.ZenleRexMeasurementsDataGridView.ReadOnly = True
        Me.ZenleRexMeasurementsDataGridView.Size = New System.Drawing.Size(600, 402)
        Me.ZenleRexMeasurementsDataGridView.TabIndex = 50
        '
        'TestIdCol
        '
        Me.TestIdCol.DataPropertyName = "TestId"
        Me.TestIdCol.HeaderText = "TestId"
        Me.TestIdCol.Name = "TestIdCol"
        Me.TestIdCol.ReadOnly = True
        Me.TestIdCol.Visible = False
        '
        'MeasurementIdCol
        '
        Me.MeasurementIdCol.DataPropertyName = "MeasurementId"
        Me.MeasurementIdCol.HeaderText = "MeasurementId"
        Me.MeasurementIdCol.Name = "MeasurementIdCol"
        Me.MeasurementIdCol.ReadOnly = True
        Me.MeasurementIdCol.Visible = False
        '
        'TimeCol
        '
        Me.TimeCol.DataPropertyName = "Time"
        DataGridViewCellStyle13.Format = "N3"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.TimeCol.DefaultCellStyle = DataGridViewCellStyle13
        Me.TimeCol.HeaderText = "Time"
        Me.TimeCol.Name = "TimeCol"
        Me.TimeCol.ReadOnly = True
        Me.TimeCol.Width = 50
        '
        'SampledTimeCol
        '
        Me.SampledTimeCol.DataPropertyName = "SampledTime"
        Me.SampledTimeCol.HeaderText = "SampledTime"
        Me.SampledTimeCol.Name = "SampledTimeCol"
        Me.SampledTimeCol.ReadOnly = True
        Me.SampledTimeCol.Width = 75
        '
        'UserDataCol
        '
        Me.UserDataCol.DataPropertyName = "UserData"
        Me.UserDataCol.HeaderText = "UserData"
        Me.UserDataCol.Name = "UserDataCol"
        Me.UserDataCol.ReadOnly = True
        Me.UserDataCol.Visible = False
        '
        'VO2Col
        '
        Me.VO2Col.DataPropertyName = "VO2"
        DataGridViewCellStyle14.Format = "N3"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.VO2Col.DefaultCellStyle = DataGridViewCellStyle14
        Me.VO2Col.HeaderText = "VO2"
        Me.VO2Col.Name = "VO2Col"
        Me.VO2Col.ReadOnly = True
        Me.VO2Col.Width = 48
        '
        'FEO2Col
        '
        Me.FEO2Col.DataPropertyName = "FEO2"
        DataGridViewCellStyle15.Format = "N4"
        Me.FEO2Col.DefaultCellStyle = DataGridViewCellStyle15
        Me.FEO2Col.HeaderText = "FEO2"
        Me.FEO2Col.Name = "FEO2Col"
        Me.FEO2Col.ReadOnly = True
        Me.FEO2Col.Width = 48
        '
        'VCO2Col
        '
        Me.VCO2Col.DataPropertyName = "VCO2"
        DataGridViewCellStyle16.Format = "N3"
        Me.VCO2Col.DefaultCellStyle = DataGridViewCellStyle16
        Me.VCO2Col.HeaderText = "VCO2"
        Me.VCO2Col.Name = "VCO2Col"
        Me.VCO2Col.ReadOnly = True
        Me.VCO2Col.Width = 48
        '
        'FECO2Col
        '
        Me.FECO2Col.DataPropertyName = "FECO2"
        DataGridViewCellStyle17.Format = "N4"
        Me.FECO2Col.DefaultCellStyle = DataGridViewCellStyle17
        Me.FECO2Col.HeaderText = "FECO2"
        Me.FECO2Col.Name = "FECO2Col"
        Me.FECO2Col.ReadOnly = True
        Me.FECO2Col.Width = 48
        '
        'RRCol
        '
        Me.RRCol.DataPropertyName = "RR"
        Me.RRCol.HeaderText = "RR"
        Me.RRCol.Name = "RRCol"
        Me.RRCol.ReadOnly = True
        Me.RRCol.Width = 60
        '
        'RQCol
        '
        Me.RQCol.DataPropertyName = "RQ"
        Me.RQCol.HeaderText = "RQ"
        Me.RQCol.Name = "RQCol"
        Me.RQCol.ReadOnly = True
        Me.RQCol.Width = 60
        '
        'kCalCol
        '
        Me.kCalCol.DataPropertyName = "kCal"
        Me.kCalCol.HeaderText = "kCal"
        Me.kCalCol.Name = "kCalCol"
        Me.kCalCol.ReadOnly = True
        Me.kCalCol.Width = 60
        '
        'VolExCol
        '
        Me.VolExCol.DataPropertyName = "VolEx"
        Me.VolExCol.HeaderText = "VolEx"
        Me.VolExCol.Name = "VolExCol"
        Me.VolExCol.ReadOnly = True
        Me.VolExCol.Width = 60
        '
        'ZenleRexMeasurementsBindingSource
        '
        Me.ZenleRexMeasurementsBindingSource.DataMember = "ZenleRexMeasurements"
        Me.ZenleRexMeasurementsBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Chart1
        '
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisX2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(635, 115)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Red
        Series1.Legend = "Legend1"
        Series1.LegendText = "Flow"
        Series1.Name = "FlowSeries"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Color = System.Drawing.Color.Lime
        Series2.LabelForeColor = System.Drawing.Color.Lime
        Series2.Legend = "Legend1"
        Series2.Name = "CO2Series"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Blue
        Series3.Legend = "Legend1"
        Series3.Name = "O2Series"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Gray
        Series4.IsVisibleInLegend = False
        Series4.Legend = "Legend1"
        Series4.Name = "GreyBox"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(191, 319)
        Me.Chart1.TabIndex = 51
        Me.Chart1.Text = "Chart1"
        '
        'txtWeight
        '
        Me.txtWeight.AcceptsReturn = True
        Me.txtWeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtWeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWeight.Location = New System.Drawing.Point(724, 72)
        Me.txtWeight.MaxLength = 0
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWeight.Size = New System.Drawing.Size(93, 20)
        Me.txtWeight.TabIndex = 49
        Me.txtWeight.Visible = False
        '
        'lbName
        '
        Me.lbName.BackColor = System.Drawing.SystemColors.Control
        Me.lbName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbName.Location = New System.Drawing.Point(544, 16)
        Me.lbName.Name = "lbName"
        Me.lbName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbName.Size = New System.Drawing.Size(265, 17)
        Me.lbName.TabIndex = 50
        '
        'labWeight
        '
        Me.labWeight.BackColor = System.Drawing.SystemColors.Control
        Me.labWeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.labWeight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labWeight.Location = New System.Drawing.Point(645, 75)
        Me.labWeight.Name = "labWeight"
        Me.labWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labWeight.Size = New System.Drawing.Size(73, 17)
        Me.labWeight.TabIndex = 48
        Me.labWeight.Text = "Weight (kg) *"
        Me.labWeight.Visible = False
        '
        'labSaving
        '
        Me.labSaving.BackColor = System.Drawing.SystemColors.Control
        Me.labSaving.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSaving.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSaving.Location = New System.Drawing.Point(729, 606)
        Me.labSaving.Name = "labSaving"
        Me.labSaving.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSaving.Size = New System.Drawing.Size(148, 22)
        Me.labSaving.TabIndex = 28
        '
        'DebugPanel
        '
        Me.DebugPanel.Controls.Add(Me.frameInfo)
        Me.DebugPanel.Controls.Add(Me.frameRawMachineData)
        Me.DebugPanel.Controls.Add(Me.Frame2)
        Me.DebugPanel.Controls.Add(Me.frameAutocalibrationInformation)
        Me.DebugPanel.Location = New System.Drawing.Point(547, 57)
        Me.DebugPanel.Name = "DebugPanel"
        Me.DebugPanel.Size = New System.Drawing.Size(293, 508)
        Me.DebugPanel.TabIndex = 52
        Me.DebugPanel.Visible = False
        '
        'frameInfo
        '
        Me.frameInfo.BackColor = System.Drawing.SystemColors.Control
        Me.frameInfo.Controls.Add(Me.txtCO2corr)
        Me.frameInfo.Controls.Add(Me.txtFlowConstant)
        Me.frameInfo.Controls.Add(Me.txtO2Corr)
        Me.frameInfo.Controls.Add(Me.txtLastLCCDate)
        Me.frameInfo.Controls.Add(Me.chkO2Corr)
        Me.frameInfo.Controls.Add(Me.labConstant)
        Me.frameInfo.Controls.Add(Me.Label15)
        Me.frameInfo.Controls.Add(Me._Label14_2)
        Me.frameInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameInfo.Location = New System.Drawing.Point(13, 356)
        Me.frameInfo.Name = "frameInfo"
        Me.frameInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.frameInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameInfo.Size = New System.Drawing.Size(269, 85)
        Me.frameInfo.TabIndex = 17
        Me.frameInfo.TabStop = False
        Me.frameInfo.Text = "Information"
        '
        'txtCO2corr
        '
        Me.txtCO2corr.AcceptsReturn = True
        Me.txtCO2corr.BackColor = System.Drawing.SystemColors.Window
        Me.txtCO2corr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCO2corr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCO2corr.Location = New System.Drawing.Point(81, 56)
        Me.txtCO2corr.MaxLength = 0
        Me.txtCO2corr.Name = "txtCO2corr"
        Me.txtCO2corr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCO2corr.Size = New System.Drawing.Size(55, 20)
        Me.txtCO2corr.TabIndex = 22
        Me.txtCO2corr.Text = "1.00"
        '
        'txtFlowConstant
        '
        Me.txtFlowConstant.AcceptsReturn = True
        Me.txtFlowConstant.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowConstant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowConstant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowConstant.Location = New System.Drawing.Point(81, 38)
        Me.txtFlowConstant.MaxLength = 0
        Me.txtFlowConstant.Name = "txtFlowConstant"
        Me.txtFlowConstant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowConstant.Size = New System.Drawing.Size(184, 20)
        Me.txtFlowConstant.TabIndex = 21
        Me.txtFlowConstant.Text = "1.00"
        '
        'txtO2Corr
        '
        Me.txtO2Corr.AcceptsReturn = True
        Me.txtO2Corr.BackColor = System.Drawing.SystemColors.Window
        Me.txtO2Corr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtO2Corr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtO2Corr.Location = New System.Drawing.Point(204, 56)
        Me.txtO2Corr.MaxLength = 0
        Me.txtO2Corr.Name = "txtO2Corr"
        Me.txtO2Corr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtO2Corr.Size = New System.Drawing.Size(61, 20)
        Me.txtO2Corr.TabIndex = 20
        Me.txtO2Corr.Text = "1.00"
        '
        'txtLastLCCDate
        '
        Me.txtLastLCCDate.AcceptsReturn = True
        Me.txtLastLCCDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastLCCDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLastLCCDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLastLCCDate.Location = New System.Drawing.Point(81, 18)
        Me.txtLastLCCDate.MaxLength = 0
        Me.txtLastLCCDate.Name = "txtLastLCCDate"
        Me.txtLastLCCDate.ReadOnly = True
        Me.txtLastLCCDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLastLCCDate.Size = New System.Drawing.Size(64, 20)
        Me.txtLastLCCDate.TabIndex = 19
        '
        'chkO2Corr
        '
        Me.chkO2Corr.BackColor = System.Drawing.SystemColors.Control
        Me.chkO2Corr.Checked = True
        Me.chkO2Corr.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkO2Corr.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkO2Corr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkO2Corr.Location = New System.Drawing.Point(141, 59)
        Me.chkO2Corr.Name = "chkO2Corr"
        Me.chkO2Corr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkO2Corr.Size = New System.Drawing.Size(61, 13)
        Me.chkO2Corr.TabIndex = 18
        Me.chkO2Corr.Text = "O2 Corr:"
        Me.chkO2Corr.UseVisualStyleBackColor = False
        '
        'labConstant
        '
        Me.labConstant.BackColor = System.Drawing.SystemColors.Control
        Me.labConstant.Cursor = System.Windows.Forms.Cursors.Default
        Me.labConstant.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labConstant.Location = New System.Drawing.Point(6, 41)
        Me.labConstant.Name = "labConstant"
        Me.labConstant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labConstant.Size = New System.Drawing.Size(73, 16)
        Me.labConstant.TabIndex = 25
        Me.labConstant.Text = "Flow Constant :"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(73, 16)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Cal CO2 Corr :"
        '
        '_Label14_2
        '
        Me._Label14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label14_2.Location = New System.Drawing.Point(6, 21)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(73, 19)
        Me._Label14_2.TabIndex = 23
        Me._Label14_2.Text = "Last Cal Date:"
        '
        'frameRawMachineData
        '
        Me.frameRawMachineData.BackColor = System.Drawing.SystemColors.Control
        Me.frameRawMachineData.Controls.Add(Me.txtZeroPoint)
        Me.frameRawMachineData.Controls.Add(Me.txtConvertData2)
        Me.frameRawMachineData.Controls.Add(Me.txtConvertData1)
        Me.frameRawMachineData.Controls.Add(Me.txtConvertData0)
        Me.frameRawMachineData.Controls.Add(Me.txtCorrValue0)
        Me.frameRawMachineData.Controls.Add(Me.txtCorrValue1)
        Me.frameRawMachineData.Controls.Add(Me.Label5)
        Me.frameRawMachineData.Controls.Add(Me.Label110)
        Me.frameRawMachineData.Controls.Add(Me.Label30)
        Me.frameRawMachineData.Controls.Add(Me.Label2)
        Me.frameRawMachineData.Controls.Add(Me.Label1)
        Me.frameRawMachineData.Controls.Add(Me.Label4)
        Me.frameRawMachineData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameRawMachineData.Location = New System.Drawing.Point(10, 243)
        Me.frameRawMachineData.Name = "frameRawMachineData"
        Me.frameRawMachineData.Padding = New System.Windows.Forms.Padding(0)
        Me.frameRawMachineData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameRawMachineData.Size = New System.Drawing.Size(272, 107)
        Me.frameRawMachineData.TabIndex = 6
        Me.frameRawMachineData.TabStop = False
        Me.frameRawMachineData.Text = "Data"
        '
        'txtZeroPoint
        '
        Me.txtZeroPoint.AcceptsReturn = True
        Me.txtZeroPoint.BackColor = System.Drawing.SystemColors.Window
        Me.txtZeroPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeroPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeroPoint.Location = New System.Drawing.Point(108, 80)
        Me.txtZeroPoint.MaxLength = 0
        Me.txtZeroPoint.Name = "txtZeroPoint"
        Me.txtZeroPoint.ReadOnly = True
        Me.txtZeroPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZeroPoint.Size = New System.Drawing.Size(47, 20)
        Me.txtZeroPoint.TabIndex = 46
        Me.txtZeroPoint.Text = "2000"
        '
        'txtConvertData2
        '
        Me.txtConvertData2.AcceptsReturn = True
        Me.txtConvertData2.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData2.Location = New System.Drawing.Point(108, 60)
        Me.txtConvertData2.MaxLength = 0
        Me.txtConvertData2.Name = "txtConvertData2"
        Me.txtConvertData2.ReadOnly = True
        Me.txtConvertData2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData2.Size = New System.Drawing.Size(47, 20)
        Me.txtConvertData2.TabIndex = 11
        '
        'txtConvertData1
        '
        Me.txtConvertData1.AcceptsReturn = True
        Me.txtConvertData1.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData1.Location = New System.Drawing.Point(108, 42)
        Me.txtConvertData1.MaxLength = 0
        Me.txtConvertData1.Name = "txtConvertData1"
        Me.txtConvertData1.ReadOnly = True
        Me.txtConvertData1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData1.Size = New System.Drawing.Size(47, 20)
        Me.txtConvertData1.TabIndex = 10
        '
        'txtConvertData0
        '
        Me.txtConvertData0.AcceptsReturn = True
        Me.txtConvertData0.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData0.Location = New System.Drawing.Point(108, 24)
        Me.txtConvertData0.MaxLength = 0
        Me.txtConvertData0.Name = "txtConvertData0"
        Me.txtConvertData0.ReadOnly = True
        Me.txtConvertData0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData0.Size = New System.Drawing.Size(47, 20)
        Me.txtConvertData0.TabIndex = 9
        '
        'txtCorrValue0
        '
        Me.txtCorrValue0.AcceptsReturn = True
        Me.txtCorrValue0.BackColor = System.Drawing.SystemColors.Window
        Me.txtCorrValue0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrValue0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrValue0.Location = New System.Drawing.Point(165, 24)
        Me.txtCorrValue0.MaxLength = 0
        Me.txtCorrValue0.Name = "txtCorrValue0"
        Me.txtCorrValue0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrValue0.Size = New System.Drawing.Size(47, 20)
        Me.txtCorrValue0.TabIndex = 8
        '
        'txtCorrValue1
        '
        Me.txtCorrValue1.AcceptsReturn = True
        Me.txtCorrValue1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCorrValue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrValue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrValue1.Location = New System.Drawing.Point(165, 42)
        Me.txtCorrValue1.MaxLength = 0
        Me.txtCorrValue1.Name = "txtCorrValue1"
        Me.txtCorrValue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrValue1.Size = New System.Drawing.Size(47, 20)
        Me.txtCorrValue1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(24, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(58, 16)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Zero Point :"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(108, 9)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(55, 16)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "Calculated"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(4, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(41, 17)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Flow"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "O2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "CO2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(174, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Corr"
        '
        'frameAutocalibrationInformation
        '
        Me.frameAutocalibrationInformation.BackColor = System.Drawing.SystemColors.Control
        Me.frameAutocalibrationInformation.Controls.Add(Me.txtConvertData4)
        Me.frameAutocalibrationInformation.Controls.Add(Me.txtConvertData5)
        Me.frameAutocalibrationInformation.Controls.Add(Me.labCO2Level)
        Me.frameAutocalibrationInformation.Controls.Add(Me.labO2Level)
        Me.frameAutocalibrationInformation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameAutocalibrationInformation.Location = New System.Drawing.Point(11, 447)
        Me.frameAutocalibrationInformation.Name = "frameAutocalibrationInformation"
        Me.frameAutocalibrationInformation.Padding = New System.Windows.Forms.Padding(0)
        Me.frameAutocalibrationInformation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameAutocalibrationInformation.Size = New System.Drawing.Size(271, 44)
        Me.frameAutocalibrationInformation.TabIndex = 1
        Me.frameAutocalibrationInformation.TabStop = False
        Me.frameAutocalibrationInformation.Text = "Calibration Information"
        Me.frameAutocalibrationInformation.Visible = False
        '
        'txtConvertData4
        '
        Me.txtConvertData4.AcceptsReturn = True
        Me.txtConvertData4.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData4.Location = New System.Drawing.Point(78, 17)
        Me.txtConvertData4.MaxLength = 0
        Me.txtConvertData4.Name = "txtConvertData4"
        Me.txtConvertData4.ReadOnly = True
        Me.txtConvertData4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData4.Size = New System.Drawing.Size(44, 20)
        Me.txtConvertData4.TabIndex = 3
        '
        'txtConvertData5
        '
        Me.txtConvertData5.AcceptsReturn = True
        Me.txtConvertData5.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData5.Location = New System.Drawing.Point(204, 17)
        Me.txtConvertData5.MaxLength = 0
        Me.txtConvertData5.Name = "txtConvertData5"
        Me.txtConvertData5.ReadOnly = True
        Me.txtConvertData5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData5.Size = New System.Drawing.Size(44, 20)
        Me.txtConvertData5.TabIndex = 2
        '
        'labCO2Level
        '
        Me.labCO2Level.BackColor = System.Drawing.Color.Transparent
        Me.labCO2Level.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCO2Level.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCO2Level.Location = New System.Drawing.Point(14, 18)
        Me.labCO2Level.Name = "labCO2Level"
        Me.labCO2Level.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCO2Level.Size = New System.Drawing.Size(57, 13)
        Me.labCO2Level.TabIndex = 5
        Me.labCO2Level.Text = "CO2 Level:"
        Me.labCO2Level.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labO2Level
        '
        Me.labO2Level.BackColor = System.Drawing.Color.Transparent
        Me.labO2Level.Cursor = System.Windows.Forms.Cursors.Default
        Me.labO2Level.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labO2Level.Location = New System.Drawing.Point(141, 18)
        Me.labO2Level.Name = "labO2Level"
        Me.labO2Level.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labO2Level.Size = New System.Drawing.Size(57, 13)
        Me.labO2Level.TabIndex = 4
        Me.labO2Level.Text = "O2 Level:"
        Me.labO2Level.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'TestTableAdapter
        '
        Me.TestTableAdapter.ClearBeforeFill = True
        '
        'ZenleRexMeasurementsBindingNavigator
        '
        Me.ZenleRexMeasurementsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ZenleRexMeasurementsBindingNavigator.BindingSource = Me.ZenleRexMeasurementsBindingSource
        Me.ZenleRexMeasurementsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ZenleRexMeasurementsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ZenleRexMeasurementsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ZenleRexMeasurementsBindingNavigatorSaveItem})
        Me.ZenleRexMeasurementsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ZenleRexMeasurementsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ZenleRexMeasurementsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ZenleRexMeasurementsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ZenleRexMeasurementsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ZenleRexMeasurementsBindingNavigator.Name = "ZenleRexMeasurementsBindingNavigator"
        Me.ZenleRexMeasurementsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ZenleRexMeasurementsBindingNavigator.Size = New System.Drawing.Size(865, 25)
        Me.ZenleRexMeasurementsBindingNavigator.TabIndex = 53
        Me.ZenleRexMeasurementsBindingNavigator.Text = "BindingNavigator1"
        Me.ZenleRexMeasurementsBindingNavigator.Visible = False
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
        'ZenleRexMeasurementsBindingNavigatorSaveItem
        '
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ZenleRexMeasurementsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem.Name = "ZenleRexMeasurementsBindingNavigatorSaveItem"
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ZenleRexMeasurementsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TestBindingSource
        '
        Me.TestBindingSource.DataMember = "Test"
        Me.TestBindingSource.DataSource = Me.ZenlerexDataSet
        '
        'TestDataGridView
        '
        Me.TestDataGridView.AllowUserToAddRows = False
        Me.TestDataGridView.AutoGenerateColumns = False
        Me.TestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TestTestIdCol, Me.TestClientIdCol, Me.TestDateTimeCol, Me.TestHeightCol, Me.TestWeightCol, Me.TestFIO2Col, Me.TestFICO2Col, Me.TestBarPressCol, Me.TestRMRCol, Me.TestFEO2Col, Me.TestFeCO2Col, Me.TestNoteCol, Me.TestRQCol, Me.TestRepCol, Me.TestBRCol, Me.TestBVCol, Me.TestLipidCol, Me.TestGlucoseCol, Me.TestMeasurementDeviceIDCol, Me.TestMeasurementCompanyIDCol, Me.TestPractitionerSummaryCol, Me.TestQuestionairesCol, Me.TestValidationCol, Me.TestSoftwareVersionCol, Me.TestFirmwareVersionCol, Me.TestFlowCalibrationConstantCol, Me.TestO2CalibrationConstantCol, Me.TestCO2ZeroPointCol, Me.TestLastCalibrationDateCol, Me.TestLastCalibrationTempCol, Me.TestLastCalibrationHumidityCol, Me.TestLastCalibrationBaroPressureCol, Me.TestSensorChamberTempCol, Me.TestSensorChamberHumidityCol})
        Me.TestDataGridView.DataSource = Me.TestBindingSource
        Me.TestDataGridView.Location = New System.Drawing.Point(12, 574)
        Me.TestDataGridView.Name = "TestDataGridView"
        Me.TestDataGridView.Size = New System.Drawing.Size(600, 101)
        Me.TestDataGridView.TabIndex = 53
        '
        'TestTestIdCol
        '
        Me.TestTestIdCol.DataPropertyName = "TestId"
        Me.TestTestIdCol.HeaderText = "TestId"
        Me.TestTestIdCol.Name = "TestTestIdCol"
        '
        'TestClientIdCol
        '
        Me.TestClientIdCol.DataPropertyName = "ClientId"
        Me.TestClientIdCol.HeaderText = "ClientId"
        Me.TestClientIdCol.Name = "TestClientIdCol"
        '
        'TestDateTimeCol
        '
        Me.TestDateTimeCol.DataPropertyName = "DateTime"
        Me.TestDateTimeCol.HeaderText = "DateTime"
        Me.TestDateTimeCol.Name = "TestDateTimeCol"
        '
        'TestHeightCol
        '
        Me.TestHeightCol.DataPropertyName = "Height"
        Me.TestHeightCol.HeaderText = "Height"
        Me.TestHeightCol.Name = "TestHeightCol"
        '
        'TestWeightCol
        '
        Me.TestWeightCol.DataPropertyName = "Weight"
        Me.TestWeightCol.HeaderText = "Weight"
        Me.TestWeightCol.Name = "TestWeightCol"
        '
        'TestFIO2Col
        '
        Me.TestFIO2Col.DataPropertyName = "FIO2"
        Me.TestFIO2Col.HeaderText = "FIO2"
        Me.TestFIO2Col.Name = "TestFIO2Col"
        '
        'TestFICO2Col
        '
        Me.TestFICO2Col.DataPropertyName = "FICO2"
        Me.TestFICO2Col.HeaderText = "FICO2"
        Me.TestFICO2Col.Name = "TestFICO2Col"
        '
        'TestBarPressCol
        '
        Me.TestBarPressCol.DataPropertyName = "BarPress"
        Me.TestBarPressCol.HeaderText = "BarPress"
        Me.TestBarPressCol.Name = "TestBarPressCol"
        '
        'TestRMRCol
        '
        Me.TestRMRCol.DataPropertyName = "RMR"
        Me.TestRMRCol.HeaderText = "RMR"
        Me.TestRMRCol.Name = "TestRMRCol"
        '
        'TestFEO2Col
        '
        Me.TestFEO2Col.DataPropertyName = "FeO2"
        Me.TestFEO2Col.HeaderText = "FeO2"
        Me.TestFEO2Col.Name = "TestFEO2Col"
        '
        'TestFeCO2Col
        '
        Me.TestFeCO2Col.DataPropertyName = "FeCO2"
        Me.TestFeCO2Col.HeaderText = "FeCO2"
        Me.TestFeCO2Col.Name = "TestFeCO2Col"
        '
        'TestNoteCol
        '
        Me.TestNoteCol.DataPropertyName = "Note"
        Me.TestNoteCol.HeaderText = "Note"
        Me.TestNoteCol.Name = "TestNoteCol"
        '
        'TestRQCol
        '
        Me.TestRQCol.DataPropertyName = "RQ"
        Me.TestRQCol.HeaderText = "RQ"
        Me.TestRQCol.Name = "TestRQCol"
        '
        'TestRepCol
        '
        Me.TestRepCol.DataPropertyName = "REP"
        Me.TestRepCol.HeaderText = "REP"
        Me.TestRepCol.Name = "TestRepCol"
        '
        'TestBRCol
        '
        Me.TestBRCol.DataPropertyName = "BR"
        Me.TestBRCol.HeaderText = "BR"
        Me.TestBRCol.Name = "TestBRCol"
        '
        'TestBVCol
        '
        Me.TestBVCol.DataPropertyName = "BV"
        Me.TestBVCol.HeaderText = "BV"
        Me.TestBVCol.Name = "TestBVCol"
        '
        'TestLipidCol
        '
        Me.TestLipidCol.DataPropertyName = "Lipid"
        Me.TestLipidCol.HeaderText = "Lipid"
        Me.TestLipidCol.Name = "TestLipidCol"
        '
        'TestGlucoseCol
        '
        Me.TestGlucoseCol.DataPropertyName = "Glucose"
        Me.TestGlucoseCol.HeaderText = "Glucose"
        Me.TestGlucoseCol.Name = "TestGlucoseCol"
        '
        'TestMeasurementDeviceIDCol
        '
        Me.TestMeasurementDeviceIDCol.DataPropertyName = "MeasurementDeviceID"
        Me.TestMeasurementDeviceIDCol.HeaderText = "MeasurementDeviceID"
        Me.TestMeasurementDeviceIDCol.Name = "TestMeasurementDeviceIDCol"
        '
        'TestMeasurementCompanyIDCol
        '
        Me.TestMeasurementCompanyIDCol.DataPropertyName = "MeasurementCompanyID"
        Me.TestMeasurementCompanyIDCol.HeaderText = "MeasurementCompanyID"
        Me.TestMeasurementCompanyIDCol.Name = "TestMeasurementCompanyIDCol"
        '
        'TestPractitionerSummaryCol
        '
        Me.TestPractitionerSummaryCol.DataPropertyName = "PractitionerSummary"
        Me.TestPractitionerSummaryCol.HeaderText = "PractitionerSummary"
        Me.TestPractitionerSummaryCol.Name = "TestPractitionerSummaryCol"
        '
        'TestQuestionairesCol
        '
        Me.TestQuestionairesCol.DataPropertyName = "Questionaires"
        Me.TestQuestionairesCol.HeaderText = "Questionaires"
        Me.TestQuestionairesCol.Name = "TestQuestionairesCol"
        '
        'TestValidationCol
        '
        Me.TestValidationCol.DataPropertyName = "Validation"
        Me.TestValidationCol.HeaderText = "Validation"
        Me.TestValidationCol.Name = "TestValidationCol"
        '
        'TestSoftwareVersionCol
        '
        Me.TestSoftwareVersionCol.DataPropertyName = "SoftwareVersion"
        Me.TestSoftwareVersionCol.HeaderText = "SoftwareVersion"
        Me.TestSoftwareVersionCol.Name = "TestSoftwareVersionCol"
        '
        'TestFirmwareVersionCol
        '
        Me.TestFirmwareVersionCol.DataPropertyName = "FirmwareVersion"
        Me.TestFirmwareVersionCol.HeaderText = "FirmwareVersion"
        Me.TestFirmwareVersionCol.Name = "TestFirmwareVersionCol"
        '
        'TestFlowCalibrationConstantCol
        '
        Me.TestFlowCalibrationConstantCol.DataPropertyName = "FlowCalibrationConstant"
        Me.TestFlowCalibrationConstantCol.HeaderText = "FlowCalibrationConstant"
        Me.TestFlowCalibrationConstantCol.Name = "TestFlowCalibrationConstantCol"
        '
        'TestO2CalibrationConstantCol
        '
        Me.TestO2CalibrationConstantCol.DataPropertyName = "O2CalibrationConstant"
        Me.TestO2CalibrationConstantCol.HeaderText = "O2CalibrationConstant"
        Me.TestO2CalibrationConstantCol.Name = "TestO2CalibrationConstantCol"
        '
        'TestCO2ZeroPointCol
        '
        Me.TestCO2ZeroPointCol.DataPropertyName = "CO2ZeroPoint"
        Me.TestCO2ZeroPointCol.HeaderText = "CO2ZeroPoint"
        Me.TestCO2ZeroPointCol.Name = "TestCO2ZeroPointCol"
        '
        'TestLastCalibrationDateCol
        '
        Me.TestLastCalibrationDateCol.DataPropertyName = "LastCalibrationDate"
        Me.TestLastCalibrationDateCol.HeaderText = "LastCalibrationDate"
        Me.TestLastCalibrationDateCol.Name = "TestLastCalibrationDateCol"
        '
        'TestLastCalibrationTempCol
        '
        Me.TestLastCalibrationTempCol.DataPropertyName = "LastCalibrationTemp"
        Me.TestLastCalibrationTempCol.HeaderText = "LastCalibrationTemp"
        Me.TestLastCalibrationTempCol.Name = "TestLastCalibrationTempCol"
        '
        'TestLastCalibrationHumidityCol
        '
        Me.TestLastCalibrationHumidityCol.DataPropertyName = "LastCalibrationHumidity"
        Me.TestLastCalibrationHumidityCol.HeaderText = "LastCalibrationHumidity"
        Me.TestLastCalibrationHumidityCol.Name = "TestLastCalibrationHumidityCol"
        '
        'TestLastCalibrationBaroPressureCol
        '
        Me.TestLastCalibrationBaroPressureCol.DataPropertyName = "LastCalibrationBaroPressure"
        Me.TestLastCalibrationBaroPressureCol.HeaderText = "LastCalibrationBaroPressure"
        Me.TestLastCalibrationBaroPressureCol.Name = "TestLastCalibrationBaroPressureCol"
        '
        'TestSensorChamberTempCol
        '
        Me.TestSensorChamberTempCol.DataPropertyName = "SensorChamberTemp"
        Me.TestSensorChamberTempCol.HeaderText = "SensorChamberTemp"
        Me.TestSensorChamberTempCol.Name = "TestSensorChamberTempCol"
        '
        'TestSensorChamberHumidityCol
        '
        Me.TestSensorChamberHumidityCol.DataPropertyName = "SensorChamberHumidity"
        Me.TestSensorChamberHumidityCol.HeaderText = "SensorChamberHumidity"
        Me.TestSensorChamberHumidityCol.Name = "TestSensorChamberHumidityCol"
        '
        'ImageListTest
        '
        Me.ImageListTest.ImageStream = CType(resources.GetObject("ImageListTest.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTest.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageListTest.Images.SetKeyName(0, "settings_32.png")
        Me.ImageListTest.Images.SetKeyName(1, "")
        Me.ImageListTest.Images.SetKeyName(2, "")
        Me.ImageListTest.Images.SetKeyName(3, "")
        Me.ImageListTest.Images.SetKeyName(4, "")
        Me.ImageListTest.Images.SetKeyName(5, "")
        '
        'RTextBox
        '
        Me.RTextBox.Location = New System.Drawing.Point(0, 57)
        Me.RTextBox.Name = "RTextBox"
        Me.RTextBox.Size = New System.Drawing.Size(817, 64)
        Me.RTextBox.TabIndex = 54
        Me.RTextBox.Text = ""
        '
        'picBuffer
        '
        Me.picBuffer.BackColor = System.Drawing.SystemColors.Window
        Me.picBuffer.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBuffer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picBuffer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picBuffer.Location = New System.Drawing.Point(0, 57)
        Me.picBuffer.Name = "picBuffer"
        Me.picBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBuffer.Size = New System.Drawing.Size(817, 64)
        Me.picBuffer.TabIndex = 51
        Me.picBuffer.TabStop = False
        '
        'DebugSaveFileDialog
        '
        Me.DebugSaveFileDialog.Filter = "CSV Files|*.csv"
        '
        'frmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(865, 687)
        Me.ControlBox = False
        Me.Controls.Add(Me.DebugPanel)
        Me.Controls.Add(Me.RTextBox)
        Me.Controls.Add(Me.TestDataGridView)
        Me.Controls.Add(Me.picBuffer)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.ZenleRexMeasurementsBindingNavigator)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTest"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Test"
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.ZenleRexMeasurementsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenleRexMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DebugPanel.ResumeLayout(False)
        Me.frameInfo.ResumeLayout(False)
        Me.frameInfo.PerformLayout()
        Me.frameRawMachineData.ResumeLayout(False)
        Me.frameRawMachineData.PerformLayout()
        Me.frameAutocalibrationInformation.ResumeLayout(False)
        Me.frameAutocalibrationInformation.PerformLayout()
        CType(Me.ZenleRexMeasurementsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ZenleRexMeasurementsBindingNavigator.ResumeLayout(False)
        Me.ZenleRexMeasurementsBindingNavigator.PerformLayout()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBuffer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
