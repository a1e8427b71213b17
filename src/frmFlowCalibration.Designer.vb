<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlowCalibration
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtTimer As System.Windows.Forms.TextBox
	
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents txtTimer2 As System.Windows.Forms.TextBox
    Public WithEvents combMachines As System.Windows.Forms.ComboBox
    Public WithEvents txtLowV As System.Windows.Forms.TextBox
    Public WithEvents txtMediumV As System.Windows.Forms.TextBox
    Public WithEvents txtHighV As System.Windows.Forms.TextBox
    Public WithEvents txtLowE As System.Windows.Forms.TextBox
    Public WithEvents txtMediumE As System.Windows.Forms.TextBox
    Public WithEvents txtHighE As System.Windows.Forms.TextBox
    Public WithEvents txtZeroPoint As System.Windows.Forms.TextBox
    Public WithEvents txtFlowDiff As System.Windows.Forms.TextBox
    Public WithEvents txtValue2 As System.Windows.Forms.TextBox
    Public WithEvents txtValue6 As System.Windows.Forms.TextBox
    Public WithEvents txtRawTotal2 As System.Windows.Forms.TextBox
    Public WithEvents txtRateFlow As System.Windows.Forms.TextBox
    Public WithEvents txtAveFlow As System.Windows.Forms.TextBox
	Public WithEvents LoggerList As System.Windows.Forms.ListBox
    Public WithEvents labV As System.Windows.Forms.Label
	Public WithEvents labError As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents frameRawMachineData As System.Windows.Forms.GroupBox
    Public WithEvents txtC As System.Windows.Forms.TextBox
    Public WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents labStep2No4 As System.Windows.Forms.Label
    Public WithEvents labStep2No1 As System.Windows.Forms.Label
    Public WithEvents labStep2No2 As System.Windows.Forms.Label
    Public WithEvents labStep2No3 As System.Windows.Forms.Label
	Public WithEvents frameCalibrationInfo As System.Windows.Forms.GroupBox
    Public WithEvents cmdManualProgram As System.Windows.Forms.Button
    Public WithEvents cmbSyringeVolume As System.Windows.Forms.ComboBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _Toolbar1_Button1 As System.Windows.Forms.ToolStripButton
	Public WithEvents _Toolbar1_Button2 As System.Windows.Forms.ToolStripButton
	Public WithEvents _Toolbar1_Button3 As System.Windows.Forms.ToolStripButton
	Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
	Public WithEvents cmdStartTransmission As System.Windows.Forms.Button
	Public WithEvents cmdStopTransmission As System.Windows.Forms.Button
	Public WithEvents cmdStop As System.Windows.Forms.Button
	Public WithEvents TestBtn As System.Windows.Forms.Button
	Public WithEvents cmdDetect As System.Windows.Forms.Button
	Public WithEvents labC As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlowCalibration))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim RedLine1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim RedLine2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Flow As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtTimer = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.txtTimer2 = New System.Windows.Forms.TextBox
        Me.frameRawMachineData = New System.Windows.Forms.GroupBox
        Me.combMachines = New System.Windows.Forms.ComboBox
        Me.txtLowV = New System.Windows.Forms.TextBox
        Me.txtMediumV = New System.Windows.Forms.TextBox
        Me.txtHighV = New System.Windows.Forms.TextBox
        Me.txtLowE = New System.Windows.Forms.TextBox
        Me.txtMediumE = New System.Windows.Forms.TextBox
        Me.txtHighE = New System.Windows.Forms.TextBox
        Me.txtZeroPoint = New System.Windows.Forms.TextBox
        Me.txtFlowDiff = New System.Windows.Forms.TextBox
        Me.txtValue2 = New System.Windows.Forms.TextBox
        Me.txtValue6 = New System.Windows.Forms.TextBox
        Me.txtRawTotal2 = New System.Windows.Forms.TextBox
        Me.txtRateFlow = New System.Windows.Forms.TextBox
        Me.txtAveFlow = New System.Windows.Forms.TextBox
        Me.LoggerList = New System.Windows.Forms.ListBox
        Me.labV = New System.Windows.Forms.Label
        Me.labError = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.frameCalibrationInfo = New System.Windows.Forms.GroupBox
        Me.txtC = New System.Windows.Forms.TextBox
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.labStep2No4 = New System.Windows.Forms.Label
        Me.labStep2No1 = New System.Windows.Forms.Label
        Me.labStep2No2 = New System.Windows.Forms.Label
        Me.labStep2No3 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmdManualProgram = New System.Windows.Forms.Button
        Me.cmbSyringeVolume = New System.Windows.Forms.ComboBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me._Toolbar1_Button1 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button2 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button3 = New System.Windows.Forms.ToolStripButton
        Me.cmdStartTransmission = New System.Windows.Forms.Button
        Me.cmdStopTransmission = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.TestBtn = New System.Windows.Forms.Button
        Me.cmdDetect = New System.Windows.Forms.Button
        Me.labC = New System.Windows.Forms.Label
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.ImageListFlowCalib = New System.Windows.Forms.ImageList(Me.components)
        Me.frameRawMachineData.SuspendLayout()
        Me.frameCalibrationInfo.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTimer
        '
        Me.txtTimer.AcceptsReturn = True
        Me.txtTimer.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimer.Location = New System.Drawing.Point(898, 4)
        Me.txtTimer.MaxLength = 0
        Me.txtTimer.Name = "txtTimer"
        Me.txtTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimer.Size = New System.Drawing.Size(26, 20)
        Me.txtTimer.TabIndex = 31
        Me.txtTimer.TabStop = False
        Me.txtTimer.Text = "1"
        Me.txtTimer.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 66
        '
        'Timer2
        '
        '
        'txtTimer2
        '
        Me.txtTimer2.AcceptsReturn = True
        Me.txtTimer2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTimer2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTimer2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTimer2.Location = New System.Drawing.Point(898, 36)
        Me.txtTimer2.MaxLength = 0
        Me.txtTimer2.Name = "txtTimer2"
        Me.txtTimer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTimer2.Size = New System.Drawing.Size(26, 20)
        Me.txtTimer2.TabIndex = 30
        Me.txtTimer2.TabStop = False
        Me.txtTimer2.Text = "1"
        Me.txtTimer2.Visible = False
        '
        'frameRawMachineData
        '
        Me.frameRawMachineData.BackColor = System.Drawing.SystemColors.Control
        Me.frameRawMachineData.Controls.Add(Me.combMachines)
        Me.frameRawMachineData.Controls.Add(Me.txtLowV)
        Me.frameRawMachineData.Controls.Add(Me.txtMediumV)
        Me.frameRawMachineData.Controls.Add(Me.txtHighV)
        Me.frameRawMachineData.Controls.Add(Me.txtLowE)
        Me.frameRawMachineData.Controls.Add(Me.txtMediumE)
        Me.frameRawMachineData.Controls.Add(Me.txtHighE)
        Me.frameRawMachineData.Controls.Add(Me.txtZeroPoint)
        Me.frameRawMachineData.Controls.Add(Me.txtFlowDiff)
        Me.frameRawMachineData.Controls.Add(Me.txtValue2)
        Me.frameRawMachineData.Controls.Add(Me.txtValue6)
        Me.frameRawMachineData.Controls.Add(Me.txtRawTotal2)
        Me.frameRawMachineData.Controls.Add(Me.txtRateFlow)
        Me.frameRawMachineData.Controls.Add(Me.txtAveFlow)
        Me.frameRawMachineData.Controls.Add(Me.LoggerList)
        Me.frameRawMachineData.Controls.Add(Me.labV)
        Me.frameRawMachineData.Controls.Add(Me.labError)
        Me.frameRawMachineData.Controls.Add(Me.Label5)
        Me.frameRawMachineData.Controls.Add(Me.Label8)
        Me.frameRawMachineData.Controls.Add(Me.Label7)
        Me.frameRawMachineData.Controls.Add(Me.Label10)
        Me.frameRawMachineData.Controls.Add(Me.Label12)
        Me.frameRawMachineData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameRawMachineData.Location = New System.Drawing.Point(722, 207)
        Me.frameRawMachineData.Name = "frameRawMachineData"
        Me.frameRawMachineData.Padding = New System.Windows.Forms.Padding(0)
        Me.frameRawMachineData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameRawMachineData.Size = New System.Drawing.Size(263, 186)
        Me.frameRawMachineData.TabIndex = 15
        Me.frameRawMachineData.TabStop = False
        '
        'combMachines
        '
        Me.combMachines.BackColor = System.Drawing.SystemColors.Window
        Me.combMachines.Cursor = System.Windows.Forms.Cursors.Default
        Me.combMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combMachines.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combMachines.Location = New System.Drawing.Point(76, 156)
        Me.combMachines.Name = "combMachines"
        Me.combMachines.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combMachines.Size = New System.Drawing.Size(146, 21)
        Me.combMachines.TabIndex = 44
        '
        'txtLowV
        '
        Me.txtLowV.AcceptsReturn = True
        Me.txtLowV.BackColor = System.Drawing.SystemColors.Window
        Me.txtLowV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLowV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLowV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLowV.Location = New System.Drawing.Point(182, 112)
        Me.txtLowV.MaxLength = 0
        Me.txtLowV.Name = "txtLowV"
        Me.txtLowV.ReadOnly = True
        Me.txtLowV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLowV.Size = New System.Drawing.Size(49, 20)
        Me.txtLowV.TabIndex = 40
        '
        'txtMediumV
        '
        Me.txtMediumV.AcceptsReturn = True
        Me.txtMediumV.BackColor = System.Drawing.SystemColors.Window
        Me.txtMediumV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMediumV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMediumV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMediumV.Location = New System.Drawing.Point(128, 112)
        Me.txtMediumV.MaxLength = 0
        Me.txtMediumV.Name = "txtMediumV"
        Me.txtMediumV.ReadOnly = True
        Me.txtMediumV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMediumV.Size = New System.Drawing.Size(49, 20)
        Me.txtMediumV.TabIndex = 39
        '
        'txtHighV
        '
        Me.txtHighV.AcceptsReturn = True
        Me.txtHighV.BackColor = System.Drawing.SystemColors.Window
        Me.txtHighV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHighV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHighV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHighV.Location = New System.Drawing.Point(74, 112)
        Me.txtHighV.MaxLength = 0
        Me.txtHighV.Name = "txtHighV"
        Me.txtHighV.ReadOnly = True
        Me.txtHighV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHighV.Size = New System.Drawing.Size(49, 20)
        Me.txtHighV.TabIndex = 38
        '
        'txtLowE
        '
        Me.txtLowE.AcceptsReturn = True
        Me.txtLowE.BackColor = System.Drawing.SystemColors.Window
        Me.txtLowE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLowE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLowE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLowE.Location = New System.Drawing.Point(182, 132)
        Me.txtLowE.MaxLength = 0
        Me.txtLowE.Name = "txtLowE"
        Me.txtLowE.ReadOnly = True
        Me.txtLowE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLowE.Size = New System.Drawing.Size(49, 20)
        Me.txtLowE.TabIndex = 37
        '
        'txtMediumE
        '
        Me.txtMediumE.AcceptsReturn = True
        Me.txtMediumE.BackColor = System.Drawing.SystemColors.Window
        Me.txtMediumE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMediumE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMediumE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMediumE.Location = New System.Drawing.Point(128, 132)
        Me.txtMediumE.MaxLength = 0
        Me.txtMediumE.Name = "txtMediumE"
        Me.txtMediumE.ReadOnly = True
        Me.txtMediumE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMediumE.Size = New System.Drawing.Size(49, 20)
        Me.txtMediumE.TabIndex = 36
        '
        'txtHighE
        '
        Me.txtHighE.AcceptsReturn = True
        Me.txtHighE.BackColor = System.Drawing.SystemColors.Window
        Me.txtHighE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHighE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHighE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHighE.Location = New System.Drawing.Point(74, 132)
        Me.txtHighE.MaxLength = 0
        Me.txtHighE.Name = "txtHighE"
        Me.txtHighE.ReadOnly = True
        Me.txtHighE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHighE.Size = New System.Drawing.Size(49, 20)
        Me.txtHighE.TabIndex = 35
        '
        'txtZeroPoint
        '
        Me.txtZeroPoint.AcceptsReturn = True
        Me.txtZeroPoint.BackColor = System.Drawing.SystemColors.Window
        Me.txtZeroPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeroPoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZeroPoint.Location = New System.Drawing.Point(178, 28)
        Me.txtZeroPoint.MaxLength = 0
        Me.txtZeroPoint.Name = "txtZeroPoint"
        Me.txtZeroPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZeroPoint.Size = New System.Drawing.Size(49, 20)
        Me.txtZeroPoint.TabIndex = 23
        '
        'txtFlowDiff
        '
        Me.txtFlowDiff.AcceptsReturn = True
        Me.txtFlowDiff.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowDiff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowDiff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowDiff.Location = New System.Drawing.Point(176, 220)
        Me.txtFlowDiff.MaxLength = 0
        Me.txtFlowDiff.Name = "txtFlowDiff"
        Me.txtFlowDiff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowDiff.Size = New System.Drawing.Size(49, 20)
        Me.txtFlowDiff.TabIndex = 22
        Me.txtFlowDiff.Visible = False
        '
        'txtValue2
        '
        Me.txtValue2.AcceptsReturn = True
        Me.txtValue2.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue2.Location = New System.Drawing.Point(51, 30)
        Me.txtValue2.MaxLength = 0
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue2.Size = New System.Drawing.Size(54, 20)
        Me.txtValue2.TabIndex = 21
        '
        'txtValue6
        '
        Me.txtValue6.AcceptsReturn = True
        Me.txtValue6.BackColor = System.Drawing.SystemColors.Window
        Me.txtValue6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValue6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValue6.Location = New System.Drawing.Point(67, 217)
        Me.txtValue6.MaxLength = 0
        Me.txtValue6.Name = "txtValue6"
        Me.txtValue6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValue6.Size = New System.Drawing.Size(54, 20)
        Me.txtValue6.TabIndex = 20
        Me.txtValue6.Visible = False
        '
        'txtRawTotal2
        '
        Me.txtRawTotal2.AcceptsReturn = True
        Me.txtRawTotal2.BackColor = System.Drawing.SystemColors.Window
        Me.txtRawTotal2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRawTotal2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRawTotal2.Location = New System.Drawing.Point(120, 29)
        Me.txtRawTotal2.MaxLength = 0
        Me.txtRawTotal2.Name = "txtRawTotal2"
        Me.txtRawTotal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawTotal2.Size = New System.Drawing.Size(54, 20)
        Me.txtRawTotal2.TabIndex = 19
        '
        'txtRateFlow
        '
        Me.txtRateFlow.AcceptsReturn = True
        Me.txtRateFlow.BackColor = System.Drawing.SystemColors.Window
        Me.txtRateFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRateFlow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRateFlow.Location = New System.Drawing.Point(232, 28)
        Me.txtRateFlow.MaxLength = 0
        Me.txtRateFlow.Name = "txtRateFlow"
        Me.txtRateFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRateFlow.Size = New System.Drawing.Size(23, 20)
        Me.txtRateFlow.TabIndex = 18
        Me.txtRateFlow.Text = "30"
        Me.txtRateFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRateFlow.Visible = False
        '
        'txtAveFlow
        '
        Me.txtAveFlow.AcceptsReturn = True
        Me.txtAveFlow.BackColor = System.Drawing.SystemColors.Window
        Me.txtAveFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAveFlow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAveFlow.Location = New System.Drawing.Point(228, 8)
        Me.txtAveFlow.MaxLength = 0
        Me.txtAveFlow.Name = "txtAveFlow"
        Me.txtAveFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAveFlow.Size = New System.Drawing.Size(28, 20)
        Me.txtAveFlow.TabIndex = 17
        Me.txtAveFlow.Text = "30"
        Me.txtAveFlow.Visible = False
        '
        'LoggerList
        '
        Me.LoggerList.BackColor = System.Drawing.SystemColors.Window
        Me.LoggerList.Cursor = System.Windows.Forms.Cursors.Default
        Me.LoggerList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LoggerList.Location = New System.Drawing.Point(8, 52)
        Me.LoggerList.Name = "LoggerList"
        Me.LoggerList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoggerList.Size = New System.Drawing.Size(246, 56)
        Me.LoggerList.TabIndex = 16
        '
        'labV
        '
        Me.labV.BackColor = System.Drawing.SystemColors.Control
        Me.labV.Cursor = System.Windows.Forms.Cursors.Default
        Me.labV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labV.Location = New System.Drawing.Point(44, 115)
        Me.labV.Name = "labV"
        Me.labV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labV.Size = New System.Drawing.Size(20, 16)
        Me.labV.TabIndex = 42
        Me.labV.Text = "V :"
        '
        'labError
        '
        Me.labError.BackColor = System.Drawing.SystemColors.Control
        Me.labError.Cursor = System.Windows.Forms.Cursors.Default
        Me.labError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labError.Location = New System.Drawing.Point(44, 132)
        Me.labError.Name = "labError"
        Me.labError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labError.Size = New System.Drawing.Size(22, 19)
        Me.labError.TabIndex = 41
        Me.labError.Text = "E :"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(176, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Zero Point"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(12, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(29, 17)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Flow"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(32, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Error"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(52, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(52, 16)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Real Time"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(124, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(49, 16)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Average"
        '
        'frameCalibrationInfo
        '
        Me.frameCalibrationInfo.BackColor = System.Drawing.SystemColors.Control
        Me.frameCalibrationInfo.Controls.Add(Me.txtC)
        Me.frameCalibrationInfo.Controls.Add(Me.ProgressBar)
        Me.frameCalibrationInfo.Controls.Add(Me.ProgressBar1)
        Me.frameCalibrationInfo.Controls.Add(Me.labStep2No4)
        Me.frameCalibrationInfo.Controls.Add(Me.labStep2No1)
        Me.frameCalibrationInfo.Controls.Add(Me.labStep2No2)
        Me.frameCalibrationInfo.Controls.Add(Me.labStep2No3)
        Me.frameCalibrationInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameCalibrationInfo.Location = New System.Drawing.Point(180, 56)
        Me.frameCalibrationInfo.Name = "frameCalibrationInfo"
        Me.frameCalibrationInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.frameCalibrationInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameCalibrationInfo.Size = New System.Drawing.Size(806, 153)
        Me.frameCalibrationInfo.TabIndex = 9
        Me.frameCalibrationInfo.TabStop = False
        Me.frameCalibrationInfo.Text = "Calibration Info"
        '
        'txtC
        '
        Me.txtC.AcceptsReturn = True
        Me.txtC.BackColor = System.Drawing.Color.White
        Me.txtC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtC.Location = New System.Drawing.Point(16, 130)
        Me.txtC.MaxLength = 0
        Me.txtC.Name = "txtC"
        Me.txtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtC.Size = New System.Drawing.Size(118, 20)
        Me.txtC.TabIndex = 33
        Me.txtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(16, 48)
        Me.ProgressBar.MarqueeAnimationSpeed = 30
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(756, 17)
        Me.ProgressBar.TabIndex = 10
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(136, 130)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(637, 17)
        Me.ProgressBar1.TabIndex = 43
        '
        'labStep2No4
        '
        Me.labStep2No4.BackColor = System.Drawing.SystemColors.Control
        Me.labStep2No4.Cursor = System.Windows.Forms.Cursors.Default
        Me.labStep2No4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStep2No4.Location = New System.Drawing.Point(8, 110)
        Me.labStep2No4.Name = "labStep2No4"
        Me.labStep2No4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labStep2No4.Size = New System.Drawing.Size(768, 28)
        Me.labStep2No4.TabIndex = 14
        Me.labStep2No4.Text = "4. At the end of the two strokes, check the textbox below and ensure the number i" & _
            "s GREEN. If the number is RED, you must repeat the calibration process."
        '
        'labStep2No1
        '
        Me.labStep2No1.BackColor = System.Drawing.SystemColors.Control
        Me.labStep2No1.Cursor = System.Windows.Forms.Cursors.Default
        Me.labStep2No1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStep2No1.Location = New System.Drawing.Point(8, 16)
        Me.labStep2No1.Name = "labStep2No1"
        Me.labStep2No1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labStep2No1.Size = New System.Drawing.Size(784, 18)
        Me.labStep2No1.TabIndex = 13
        Me.labStep2No1.Text = "1. Connect a gas sampling line from the BLUE (flow) socket on the calibration syri" & _
            "nge to the BLUE (flow) socket on the ZENLEREX front panel."
        '
        'labStep2No2
        '
        Me.labStep2No2.BackColor = System.Drawing.SystemColors.Control
        Me.labStep2No2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labStep2No2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStep2No2.Location = New System.Drawing.Point(8, 32)
        Me.labStep2No2.Name = "labStep2No2"
        Me.labStep2No2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labStep2No2.Size = New System.Drawing.Size(780, 19)
        Me.labStep2No2.TabIndex = 12
        Me.labStep2No2.Text = "2. Click [START] and wait until the green progress bar below has stopped."
        '
        'labStep2No3
        '
        Me.labStep2No3.BackColor = System.Drawing.SystemColors.Control
        Me.labStep2No3.Cursor = System.Windows.Forms.Cursors.Default
        Me.labStep2No3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labStep2No3.Location = New System.Drawing.Point(8, 68)
        Me.labStep2No3.Name = "labStep2No3"
        Me.labStep2No3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labStep2No3.Size = New System.Drawing.Size(768, 52)
        Me.labStep2No3.TabIndex = 11
        Me.labStep2No3.Text = resources.GetString("labStep2No3.Text")
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmdManualProgram)
        Me.Frame1.Controls.Add(Me.cmbSyringeVolume)
        Me.Frame1.Controls.Add(Me.Picture1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 56)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(177, 150)
        Me.Frame1.TabIndex = 6
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Set the syringe volume (L)"
        '
        'cmdManualProgram
        '
        Me.cmdManualProgram.BackColor = System.Drawing.SystemColors.Control
        Me.cmdManualProgram.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdManualProgram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdManualProgram.Location = New System.Drawing.Point(12, 104)
        Me.cmdManualProgram.Name = "cmdManualProgram"
        Me.cmdManualProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdManualProgram.Size = New System.Drawing.Size(153, 19)
        Me.cmdManualProgram.TabIndex = 34
        Me.cmdManualProgram.Text = "Manual Program"
        Me.cmdManualProgram.UseVisualStyleBackColor = False
        Me.cmdManualProgram.Visible = False
        '
        'cmbSyringeVolume
        '
        Me.cmbSyringeVolume.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyringeVolume.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSyringeVolume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyringeVolume.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSyringeVolume.Items.AddRange(New Object() {"1 L"})
        Me.cmbSyringeVolume.Location = New System.Drawing.Point(12, 16)
        Me.cmbSyringeVolume.Name = "cmbSyringeVolume"
        Me.cmbSyringeVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbSyringeVolume.Size = New System.Drawing.Size(81, 21)
        Me.cmbSyringeVolume.TabIndex = 7
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(12, 16)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(153, 89)
        Me.Picture1.TabIndex = 8
        Me.Picture1.TabStop = False
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._Toolbar1_Button1, Me._Toolbar1_Button2, Me._Toolbar1_Button3})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(986, 56)
        Me.Toolbar1.TabIndex = 5
        '
        '_Toolbar1_Button1
        '
        Me._Toolbar1_Button1.AutoSize = False
        Me._Toolbar1_Button1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button1.Name = "_Toolbar1_Button1"
        Me._Toolbar1_Button1.Size = New System.Drawing.Size(40, 53)
        Me._Toolbar1_Button1.Text = "Start"
        Me._Toolbar1_Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_Toolbar1_Button2
        '
        Me._Toolbar1_Button2.AutoSize = False
        Me._Toolbar1_Button2.Enabled = False
        Me._Toolbar1_Button2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button2.Name = "_Toolbar1_Button2"
        Me._Toolbar1_Button2.Size = New System.Drawing.Size(40, 53)
        Me._Toolbar1_Button2.Text = "Stop"
        Me._Toolbar1_Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_Toolbar1_Button3
        '
        Me._Toolbar1_Button3.AutoSize = False
        Me._Toolbar1_Button3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button3.Name = "_Toolbar1_Button3"
        Me._Toolbar1_Button3.Size = New System.Drawing.Size(40, 53)
        Me._Toolbar1_Button3.Text = "Close"
        Me._Toolbar1_Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'cmdStartTransmission
        '
        Me.cmdStartTransmission.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStartTransmission.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStartTransmission.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStartTransmission.Location = New System.Drawing.Point(317, 593)
        Me.cmdStartTransmission.Name = "cmdStartTransmission"
        Me.cmdStartTransmission.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStartTransmission.Size = New System.Drawing.Size(117, 25)
        Me.cmdStartTransmission.TabIndex = 4
        Me.cmdStartTransmission.Text = "Start Transmission"
        Me.cmdStartTransmission.UseVisualStyleBackColor = False
        Me.cmdStartTransmission.Visible = False
        '
        'cmdStopTransmission
        '
        Me.cmdStopTransmission.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStopTransmission.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStopTransmission.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStopTransmission.Location = New System.Drawing.Point(317, 617)
        Me.cmdStopTransmission.Name = "cmdStopTransmission"
        Me.cmdStopTransmission.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStopTransmission.Size = New System.Drawing.Size(117, 25)
        Me.cmdStopTransmission.TabIndex = 3
        Me.cmdStopTransmission.Text = "Stop Transmission"
        Me.cmdStopTransmission.UseVisualStyleBackColor = False
        Me.cmdStopTransmission.Visible = False
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStop.Enabled = False
        Me.cmdStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStop.Location = New System.Drawing.Point(170, 617)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStop.Size = New System.Drawing.Size(147, 25)
        Me.cmdStop.TabIndex = 2
        Me.cmdStop.Text = "&Stop USB Connection"
        Me.cmdStop.UseVisualStyleBackColor = False
        Me.cmdStop.Visible = False
        '
        'TestBtn
        '
        Me.TestBtn.BackColor = System.Drawing.SystemColors.Control
        Me.TestBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestBtn.Location = New System.Drawing.Point(20, 617)
        Me.TestBtn.Name = "TestBtn"
        Me.TestBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestBtn.Size = New System.Drawing.Size(147, 25)
        Me.TestBtn.TabIndex = 1
        Me.TestBtn.Text = "&Establish USB Connection"
        Me.TestBtn.UseVisualStyleBackColor = False
        Me.TestBtn.Visible = False
        '
        'cmdDetect
        '
        Me.cmdDetect.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDetect.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDetect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDetect.Location = New System.Drawing.Point(20, 593)
        Me.cmdDetect.Name = "cmdDetect"
        Me.cmdDetect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDetect.Size = New System.Drawing.Size(146, 24)
        Me.cmdDetect.TabIndex = 0
        Me.cmdDetect.Text = "Detect Machine"
        Me.cmdDetect.UseVisualStyleBackColor = False
        Me.cmdDetect.Visible = False
        '
        'labC
        '
        Me.labC.BackColor = System.Drawing.SystemColors.Control
        Me.labC.Cursor = System.Windows.Forms.Cursors.Default
        Me.labC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labC.Location = New System.Drawing.Point(128, 251)
        Me.labC.Name = "labC"
        Me.labC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labC.Size = New System.Drawing.Size(88, 16)
        Me.labC.TabIndex = 29
        Me.labC.Text = "Constant :"
        Me.labC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chart1
        '
        Me.Chart1.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.TileFlipX
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisX.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.ScaleView.MinSizeType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.ScaleView.SmallScrollMinSizeType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.ScaleView.Zoomable = False
        ChartArea1.AxisX.ScrollBar.Enabled = False
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.BorderColor = System.Drawing.Color.Gray
        ChartArea1.CursorX.AutoScroll = False
        ChartArea1.CursorY.AutoScroll = False
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Location = New System.Drawing.Point(76, 240)
        Me.Chart1.Name = "Chart1"
        RedLine1.ChartArea = "ChartArea1"
        RedLine1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        RedLine1.Color = System.Drawing.Color.Red
        RedLine1.Name = "RedLine1"
        RedLine2.ChartArea = "ChartArea1"
        RedLine2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        RedLine2.Color = System.Drawing.Color.Red
        RedLine2.Name = "RedLine2"
        Flow.ChartArea = "ChartArea1"
        Flow.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Flow.Color = System.Drawing.Color.Blue
        Flow.Name = "Flow"
        Me.Chart1.Series.Add(RedLine1)
        Me.Chart1.Series.Add(RedLine2)
        Me.Chart1.Series.Add(Flow)
        Me.Chart1.Size = New System.Drawing.Size(491, 300)
        Me.Chart1.TabIndex = 32
        Me.Chart1.Text = "Chart1"
        '
        'ImageListFlowCalib
        '
        Me.ImageListFlowCalib.ImageStream = CType(resources.GetObject("ImageListFlowCalib.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFlowCalib.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageListFlowCalib.Images.SetKeyName(0, "")
        Me.ImageListFlowCalib.Images.SetKeyName(1, "")
        Me.ImageListFlowCalib.Images.SetKeyName(2, "")
        '
        'frmFlowCalibration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(986, 543)
        Me.ControlBox = False
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.txtTimer)
        Me.Controls.Add(Me.txtTimer2)
        Me.Controls.Add(Me.frameRawMachineData)
        Me.Controls.Add(Me.frameCalibrationInfo)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.cmdStartTransmission)
        Me.Controls.Add(Me.cmdStopTransmission)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.TestBtn)
        Me.Controls.Add(Me.cmdDetect)
        Me.Controls.Add(Me.labC)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(348, 52)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFlowCalibration"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flow Calibration"
        Me.frameRawMachineData.ResumeLayout(False)
        Me.frameRawMachineData.PerformLayout()
        Me.frameCalibrationInfo.ResumeLayout(False)
        Me.frameCalibrationInfo.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Public WithEvents ImageListFlowCalib As System.Windows.Forms.ImageList
End Class
