Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmGasCalibration
#Region "Windows Form Designer generated code"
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
    Public WithEvents combMachines As System.Windows.Forms.ComboBox
    Public WithEvents txtHighSpeed As System.Windows.Forms.TextBox
    Public WithEvents txtLowSpeed As System.Windows.Forms.TextBox
    Public WithEvents txtConvertData3 As System.Windows.Forms.TextBox
    Public WithEvents txtConvertData4 As System.Windows.Forms.TextBox
    Public WithEvents txtConvertData5 As System.Windows.Forms.TextBox
    Public WithEvents txtPCCDate As System.Windows.Forms.TextBox
    Public WithEvents txtLPCBaro As System.Windows.Forms.TextBox
    Public WithEvents txtPCCTemp As System.Windows.Forms.TextBox
    Public WithEvents txtPCCHumid As System.Windows.Forms.TextBox
    Public WithEvents txtPCO2CorrFactor As System.Windows.Forms.TextBox
    Public WithEvents labPrevDate As System.Windows.Forms.Label
    Public WithEvents labPrevBaro As System.Windows.Forms.Label
    Public WithEvents labPrevTemp As System.Windows.Forms.Label
    Public WithEvents labPrevHumid As System.Windows.Forms.Label
    Public WithEvents labPrevCO2 As System.Windows.Forms.Label
    Public WithEvents framePrevCalibrationInfo As System.Windows.Forms.GroupBox
    Public WithEvents txtLCCDate As System.Windows.Forms.TextBox
    Public WithEvents txtLCCBaro As System.Windows.Forms.TextBox
    Public WithEvents txtLCCTemp As System.Windows.Forms.TextBox
    Public WithEvents txtLCCHumid As System.Windows.Forms.TextBox
    Public WithEvents txtLCCCO2 As System.Windows.Forms.TextBox
    Public WithEvents labCurrDate As System.Windows.Forms.Label
    Public WithEvents labCurrBaro As System.Windows.Forms.Label
    Public WithEvents labCurrTemp As System.Windows.Forms.Label
    Public WithEvents labCurrHumid As System.Windows.Forms.Label
    Public WithEvents labCurrCO2 As System.Windows.Forms.Label
    Public WithEvents frameCurrCalibrationInfo As System.Windows.Forms.GroupBox
    Public WithEvents labPumpSpeed As System.Windows.Forms.Label
    Public WithEvents labLowSpeed As System.Windows.Forms.Label
    Public WithEvents labHighSpeed As System.Windows.Forms.Label
    Public WithEvents labBarPress As System.Windows.Forms.Label
    Public WithEvents labTemp As System.Windows.Forms.Label
    Public WithEvents labHumid As System.Windows.Forms.Label
    Public WithEvents frameRawData As System.Windows.Forms.GroupBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents GasCalibStartBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents GasCalibStopBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents GasCalibTestBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents GasCalibCloseBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGasCalibration))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.frameRawData = New System.Windows.Forms.GroupBox
        Me.combMachines = New System.Windows.Forms.ComboBox
        Me.txtHighSpeed = New System.Windows.Forms.TextBox
        Me.txtLowSpeed = New System.Windows.Forms.TextBox
        Me.txtConvertData3 = New System.Windows.Forms.TextBox
        Me.txtConvertData4 = New System.Windows.Forms.TextBox
        Me.txtConvertData5 = New System.Windows.Forms.TextBox
        Me.framePrevCalibrationInfo = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PCO2InternalCalibTextBox = New System.Windows.Forms.TextBox
        Me.txtPCCDate = New System.Windows.Forms.TextBox
        Me.txtLPCBaro = New System.Windows.Forms.TextBox
        Me.txtPCCTemp = New System.Windows.Forms.TextBox
        Me.txtPCCHumid = New System.Windows.Forms.TextBox
        Me.txtPCO2CorrFactor = New System.Windows.Forms.TextBox
        Me.labPrevDate = New System.Windows.Forms.Label
        Me.labPrevBaro = New System.Windows.Forms.Label
        Me.labPrevTemp = New System.Windows.Forms.Label
        Me.labPrevHumid = New System.Windows.Forms.Label
        Me.labPrevCO2 = New System.Windows.Forms.Label
        Me.frameCurrCalibrationInfo = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CO2InternalCalibTextBox = New System.Windows.Forms.TextBox
        Me.txtLCCDate = New System.Windows.Forms.TextBox
        Me.txtLCCBaro = New System.Windows.Forms.TextBox
        Me.txtLCCTemp = New System.Windows.Forms.TextBox
        Me.txtLCCHumid = New System.Windows.Forms.TextBox
        Me.txtLCCCO2 = New System.Windows.Forms.TextBox
        Me.labCurrDate = New System.Windows.Forms.Label
        Me.labCurrBaro = New System.Windows.Forms.Label
        Me.labCurrTemp = New System.Windows.Forms.Label
        Me.labCurrHumid = New System.Windows.Forms.Label
        Me.labCurrCO2 = New System.Windows.Forms.Label
        Me.labPumpSpeed = New System.Windows.Forms.Label
        Me.labLowSpeed = New System.Windows.Forms.Label
        Me.labHighSpeed = New System.Windows.Forms.Label
        Me.labBarPress = New System.Windows.Forms.Label
        Me.labTemp = New System.Windows.Forms.Label
        Me.labHumid = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me.GasCalibStartBtn = New System.Windows.Forms.ToolStripButton
        Me.GasCalibStopBtn = New System.Windows.Forms.ToolStripButton
        Me.GasCalibTestBtn = New System.Windows.Forms.ToolStripButton
        Me.GasCalibCloseBtn = New System.Windows.Forms.ToolStripButton
        Me.ImageListGasCalib = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FivePercentRadioButton = New System.Windows.Forms.RadioButton
        Me.FourPercentRadioButton = New System.Windows.Forms.RadioButton
        Me.AirRadioButton = New System.Windows.Forms.RadioButton
        Me.ZeroPercentRadioButton = New System.Windows.Forms.RadioButton
        Me.labSecond = New System.Windows.Forms.Label
        Me.labMinute = New System.Windows.Forms.Label
        Me.labSecondText = New System.Windows.Forms.Label
        Me.labMinuteText = New System.Windows.Forms.Label
        Me.labRemainingTime = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GasCalibrationProgressBar = New System.Windows.Forms.ProgressBar
        Me.txtConvertData0 = New System.Windows.Forms.TextBox
        Me.zero_co2_label = New System.Windows.Forms.Label
        Me.air_co2_label = New System.Windows.Forms.Label
        Me.calgas_co2_label = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.FivePercentInstructionsLabel = New System.Windows.Forms.Label
        Me.cal_type_sel_label = New System.Windows.Forms.Label
        Me.frameRawData.SuspendLayout()
        Me.framePrevCalibrationInfo.SuspendLayout()
        Me.frameCurrCalibrationInfo.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameRawData
        '
        Me.frameRawData.BackColor = System.Drawing.SystemColors.Control
        Me.frameRawData.Controls.Add(Me.combMachines)
        Me.frameRawData.Controls.Add(Me.txtHighSpeed)
        Me.frameRawData.Controls.Add(Me.txtLowSpeed)
        Me.frameRawData.Controls.Add(Me.txtConvertData3)
        Me.frameRawData.Controls.Add(Me.txtConvertData4)
        Me.frameRawData.Controls.Add(Me.txtConvertData5)
        Me.frameRawData.Controls.Add(Me.framePrevCalibrationInfo)
        Me.frameRawData.Controls.Add(Me.frameCurrCalibrationInfo)
        Me.frameRawData.Controls.Add(Me.labPumpSpeed)
        Me.frameRawData.Controls.Add(Me.labLowSpeed)
        Me.frameRawData.Controls.Add(Me.labHighSpeed)
        Me.frameRawData.Controls.Add(Me.labBarPress)
        Me.frameRawData.Controls.Add(Me.labTemp)
        Me.frameRawData.Controls.Add(Me.labHumid)
        Me.frameRawData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameRawData.Location = New System.Drawing.Point(528, 50)
        Me.frameRawData.Name = "frameRawData"
        Me.frameRawData.Padding = New System.Windows.Forms.Padding(0)
        Me.frameRawData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameRawData.Size = New System.Drawing.Size(290, 358)
        Me.frameRawData.TabIndex = 19
        Me.frameRawData.TabStop = False
        '
        'combMachines
        '
        Me.combMachines.BackColor = System.Drawing.SystemColors.Window
        Me.combMachines.Cursor = System.Windows.Forms.Cursors.Default
        Me.combMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combMachines.Enabled = False
        Me.combMachines.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combMachines.Location = New System.Drawing.Point(93, 244)
        Me.combMachines.Name = "combMachines"
        Me.combMachines.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combMachines.Size = New System.Drawing.Size(180, 21)
        Me.combMachines.TabIndex = 47
        Me.combMachines.Visible = False
        '
        'txtHighSpeed
        '
        Me.txtHighSpeed.AcceptsReturn = True
        Me.txtHighSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtHighSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHighSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHighSpeed.Location = New System.Drawing.Point(85, 291)
        Me.txtHighSpeed.MaxLength = 4
        Me.txtHighSpeed.Name = "txtHighSpeed"
        Me.txtHighSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHighSpeed.Size = New System.Drawing.Size(75, 20)
        Me.txtHighSpeed.TabIndex = 46
        Me.txtHighSpeed.Text = "120"
        Me.txtHighSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLowSpeed
        '
        Me.txtLowSpeed.AcceptsReturn = True
        Me.txtLowSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.txtLowSpeed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLowSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLowSpeed.Location = New System.Drawing.Point(85, 268)
        Me.txtLowSpeed.MaxLength = 4
        Me.txtLowSpeed.Name = "txtLowSpeed"
        Me.txtLowSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLowSpeed.Size = New System.Drawing.Size(76, 20)
        Me.txtLowSpeed.TabIndex = 45
        Me.txtLowSpeed.Text = "0"
        Me.txtLowSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtConvertData3
        '
        Me.txtConvertData3.AcceptsReturn = True
        Me.txtConvertData3.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData3.Location = New System.Drawing.Point(172, 22)
        Me.txtConvertData3.MaxLength = 0
        Me.txtConvertData3.Name = "txtConvertData3"
        Me.txtConvertData3.ReadOnly = True
        Me.txtConvertData3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData3.Size = New System.Drawing.Size(60, 20)
        Me.txtConvertData3.TabIndex = 44
        '
        'txtConvertData4
        '
        Me.txtConvertData4.AcceptsReturn = True
        Me.txtConvertData4.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData4.Location = New System.Drawing.Point(172, 47)
        Me.txtConvertData4.MaxLength = 0
        Me.txtConvertData4.Name = "txtConvertData4"
        Me.txtConvertData4.ReadOnly = True
        Me.txtConvertData4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData4.Size = New System.Drawing.Size(60, 20)
        Me.txtConvertData4.TabIndex = 43
        '
        'txtConvertData5
        '
        Me.txtConvertData5.AcceptsReturn = True
        Me.txtConvertData5.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData5.Location = New System.Drawing.Point(172, 71)
        Me.txtConvertData5.MaxLength = 0
        Me.txtConvertData5.Name = "txtConvertData5"
        Me.txtConvertData5.ReadOnly = True
        Me.txtConvertData5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData5.Size = New System.Drawing.Size(60, 20)
        Me.txtConvertData5.TabIndex = 42
        '
        'framePrevCalibrationInfo
        '
        Me.framePrevCalibrationInfo.BackColor = System.Drawing.SystemColors.Control
        Me.framePrevCalibrationInfo.Controls.Add(Me.Label1)
        Me.framePrevCalibrationInfo.Controls.Add(Me.PCO2InternalCalibTextBox)
        Me.framePrevCalibrationInfo.Controls.Add(Me.txtPCCDate)
        Me.framePrevCalibrationInfo.Controls.Add(Me.txtLPCBaro)
        Me.framePrevCalibrationInfo.Controls.Add(Me.txtPCCTemp)
        Me.framePrevCalibrationInfo.Controls.Add(Me.txtPCCHumid)
        Me.framePrevCalibrationInfo.Controls.Add(Me.txtPCO2CorrFactor)
        Me.framePrevCalibrationInfo.Controls.Add(Me.labPrevDate)
        Me.framePrevCalibrationInfo.Controls.Add(Me.labPrevBaro)
        Me.framePrevCalibrationInfo.Controls.Add(Me.labPrevTemp)
        Me.framePrevCalibrationInfo.Controls.Add(Me.labPrevHumid)
        Me.framePrevCalibrationInfo.Controls.Add(Me.labPrevCO2)
        Me.framePrevCalibrationInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.framePrevCalibrationInfo.Location = New System.Drawing.Point(17, 98)
        Me.framePrevCalibrationInfo.Name = "framePrevCalibrationInfo"
        Me.framePrevCalibrationInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.framePrevCalibrationInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.framePrevCalibrationInfo.Size = New System.Drawing.Size(132, 140)
        Me.framePrevCalibrationInfo.TabIndex = 31
        Me.framePrevCalibrationInfo.TabStop = False
        Me.framePrevCalibrationInfo.Text = "Previous Calibration Info"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "CO2:"
        '
        'PCO2InternalCalibTextBox
        '
        Me.PCO2InternalCalibTextBox.AcceptsReturn = True
        Me.PCO2InternalCalibTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PCO2InternalCalibTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PCO2InternalCalibTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PCO2InternalCalibTextBox.Location = New System.Drawing.Point(44, 112)
        Me.PCO2InternalCalibTextBox.MaxLength = 0
        Me.PCO2InternalCalibTextBox.Name = "PCO2InternalCalibTextBox"
        Me.PCO2InternalCalibTextBox.ReadOnly = True
        Me.PCO2InternalCalibTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PCO2InternalCalibTextBox.Size = New System.Drawing.Size(67, 20)
        Me.PCO2InternalCalibTextBox.TabIndex = 42
        '
        'txtPCCDate
        '
        Me.txtPCCDate.AcceptsReturn = True
        Me.txtPCCDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCCDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCCDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCCDate.Location = New System.Drawing.Point(45, 21)
        Me.txtPCCDate.MaxLength = 0
        Me.txtPCCDate.Name = "txtPCCDate"
        Me.txtPCCDate.ReadOnly = True
        Me.txtPCCDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCCDate.Size = New System.Drawing.Size(67, 20)
        Me.txtPCCDate.TabIndex = 36
        Me.txtPCCDate.Text = "1"
        '
        'txtLPCBaro
        '
        Me.txtLPCBaro.AcceptsReturn = True
        Me.txtLPCBaro.BackColor = System.Drawing.SystemColors.Window
        Me.txtLPCBaro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLPCBaro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLPCBaro.Location = New System.Drawing.Point(45, 39)
        Me.txtLPCBaro.MaxLength = 0
        Me.txtLPCBaro.Name = "txtLPCBaro"
        Me.txtLPCBaro.ReadOnly = True
        Me.txtLPCBaro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLPCBaro.Size = New System.Drawing.Size(67, 20)
        Me.txtLPCBaro.TabIndex = 35
        Me.txtLPCBaro.Text = "1"
        '
        'txtPCCTemp
        '
        Me.txtPCCTemp.AcceptsReturn = True
        Me.txtPCCTemp.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCCTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCCTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCCTemp.Location = New System.Drawing.Point(45, 57)
        Me.txtPCCTemp.MaxLength = 0
        Me.txtPCCTemp.Name = "txtPCCTemp"
        Me.txtPCCTemp.ReadOnly = True
        Me.txtPCCTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCCTemp.Size = New System.Drawing.Size(67, 20)
        Me.txtPCCTemp.TabIndex = 34
        Me.txtPCCTemp.Text = "1"
        '
        'txtPCCHumid
        '
        Me.txtPCCHumid.AcceptsReturn = True
        Me.txtPCCHumid.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCCHumid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCCHumid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCCHumid.Location = New System.Drawing.Point(44, 75)
        Me.txtPCCHumid.MaxLength = 0
        Me.txtPCCHumid.Name = "txtPCCHumid"
        Me.txtPCCHumid.ReadOnly = True
        Me.txtPCCHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCCHumid.Size = New System.Drawing.Size(68, 20)
        Me.txtPCCHumid.TabIndex = 33
        Me.txtPCCHumid.Text = "1"
        '
        'txtPCO2CorrFactor
        '
        Me.txtPCO2CorrFactor.AcceptsReturn = True
        Me.txtPCO2CorrFactor.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCO2CorrFactor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCO2CorrFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCO2CorrFactor.Location = New System.Drawing.Point(45, 93)
        Me.txtPCO2CorrFactor.MaxLength = 0
        Me.txtPCO2CorrFactor.Name = "txtPCO2CorrFactor"
        Me.txtPCO2CorrFactor.ReadOnly = True
        Me.txtPCO2CorrFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCO2CorrFactor.Size = New System.Drawing.Size(67, 20)
        Me.txtPCO2CorrFactor.TabIndex = 32
        Me.txtPCO2CorrFactor.Text = "1"
        '
        'labPrevDate
        '
        Me.labPrevDate.BackColor = System.Drawing.SystemColors.Control
        Me.labPrevDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPrevDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPrevDate.Location = New System.Drawing.Point(9, 24)
        Me.labPrevDate.Name = "labPrevDate"
        Me.labPrevDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPrevDate.Size = New System.Drawing.Size(34, 13)
        Me.labPrevDate.TabIndex = 41
        Me.labPrevDate.Text = "Date:"
        '
        'labPrevBaro
        '
        Me.labPrevBaro.BackColor = System.Drawing.SystemColors.Control
        Me.labPrevBaro.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPrevBaro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPrevBaro.Location = New System.Drawing.Point(9, 42)
        Me.labPrevBaro.Name = "labPrevBaro"
        Me.labPrevBaro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPrevBaro.Size = New System.Drawing.Size(34, 13)
        Me.labPrevBaro.TabIndex = 40
        Me.labPrevBaro.Text = "Baro:"
        '
        'labPrevTemp
        '
        Me.labPrevTemp.BackColor = System.Drawing.SystemColors.Control
        Me.labPrevTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPrevTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPrevTemp.Location = New System.Drawing.Point(9, 60)
        Me.labPrevTemp.Name = "labPrevTemp"
        Me.labPrevTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPrevTemp.Size = New System.Drawing.Size(34, 13)
        Me.labPrevTemp.TabIndex = 39
        Me.labPrevTemp.Text = "Temp:"
        '
        'labPrevHumid
        '
        Me.labPrevHumid.BackColor = System.Drawing.SystemColors.Control
        Me.labPrevHumid.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPrevHumid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPrevHumid.Location = New System.Drawing.Point(9, 78)
        Me.labPrevHumid.Name = "labPrevHumid"
        Me.labPrevHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPrevHumid.Size = New System.Drawing.Size(34, 13)
        Me.labPrevHumid.TabIndex = 38
        Me.labPrevHumid.Text = "Humid:"
        '
        'labPrevCO2
        '
        Me.labPrevCO2.BackColor = System.Drawing.SystemColors.Control
        Me.labPrevCO2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPrevCO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labPrevCO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPrevCO2.Location = New System.Drawing.Point(9, 96)
        Me.labPrevCO2.Name = "labPrevCO2"
        Me.labPrevCO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPrevCO2.Size = New System.Drawing.Size(34, 13)
        Me.labPrevCO2.TabIndex = 37
        Me.labPrevCO2.Text = "CO2:"
        '
        'frameCurrCalibrationInfo
        '
        Me.frameCurrCalibrationInfo.BackColor = System.Drawing.SystemColors.Control
        Me.frameCurrCalibrationInfo.Controls.Add(Me.Label4)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.CO2InternalCalibTextBox)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.txtLCCDate)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.txtLCCBaro)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.txtLCCTemp)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.txtLCCHumid)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.txtLCCCO2)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.labCurrDate)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.labCurrBaro)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.labCurrTemp)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.labCurrHumid)
        Me.frameCurrCalibrationInfo.Controls.Add(Me.labCurrCO2)
        Me.frameCurrCalibrationInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameCurrCalibrationInfo.Location = New System.Drawing.Point(152, 97)
        Me.frameCurrCalibrationInfo.Name = "frameCurrCalibrationInfo"
        Me.frameCurrCalibrationInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.frameCurrCalibrationInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameCurrCalibrationInfo.Size = New System.Drawing.Size(125, 141)
        Me.frameCurrCalibrationInfo.TabIndex = 20
        Me.frameCurrCalibrationInfo.TabStop = False
        Me.frameCurrCalibrationInfo.Text = "Current Calibration Info"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(5, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "CO2:"
        '
        'CO2InternalCalibTextBox
        '
        Me.CO2InternalCalibTextBox.AcceptsReturn = True
        Me.CO2InternalCalibTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CO2InternalCalibTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CO2InternalCalibTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CO2InternalCalibTextBox.Location = New System.Drawing.Point(47, 113)
        Me.CO2InternalCalibTextBox.MaxLength = 0
        Me.CO2InternalCalibTextBox.Name = "CO2InternalCalibTextBox"
        Me.CO2InternalCalibTextBox.ReadOnly = True
        Me.CO2InternalCalibTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CO2InternalCalibTextBox.Size = New System.Drawing.Size(67, 20)
        Me.CO2InternalCalibTextBox.TabIndex = 43
        '
        'txtLCCDate
        '
        Me.txtLCCDate.AcceptsReturn = True
        Me.txtLCCDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCCDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCCDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCCDate.Location = New System.Drawing.Point(47, 22)
        Me.txtLCCDate.MaxLength = 0
        Me.txtLCCDate.Name = "txtLCCDate"
        Me.txtLCCDate.ReadOnly = True
        Me.txtLCCDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCCDate.Size = New System.Drawing.Size(67, 20)
        Me.txtLCCDate.TabIndex = 25
        Me.txtLCCDate.Text = "1"
        '
        'txtLCCBaro
        '
        Me.txtLCCBaro.AcceptsReturn = True
        Me.txtLCCBaro.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCCBaro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCCBaro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCCBaro.Location = New System.Drawing.Point(47, 40)
        Me.txtLCCBaro.MaxLength = 0
        Me.txtLCCBaro.Name = "txtLCCBaro"
        Me.txtLCCBaro.ReadOnly = True
        Me.txtLCCBaro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCCBaro.Size = New System.Drawing.Size(67, 20)
        Me.txtLCCBaro.TabIndex = 24
        Me.txtLCCBaro.Text = "1"
        '
        'txtLCCTemp
        '
        Me.txtLCCTemp.AcceptsReturn = True
        Me.txtLCCTemp.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCCTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCCTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCCTemp.Location = New System.Drawing.Point(47, 58)
        Me.txtLCCTemp.MaxLength = 0
        Me.txtLCCTemp.Name = "txtLCCTemp"
        Me.txtLCCTemp.ReadOnly = True
        Me.txtLCCTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCCTemp.Size = New System.Drawing.Size(67, 20)
        Me.txtLCCTemp.TabIndex = 23
        Me.txtLCCTemp.Text = "1"
        '
        'txtLCCHumid
        '
        Me.txtLCCHumid.AcceptsReturn = True
        Me.txtLCCHumid.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCCHumid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCCHumid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCCHumid.Location = New System.Drawing.Point(47, 76)
        Me.txtLCCHumid.MaxLength = 0
        Me.txtLCCHumid.Name = "txtLCCHumid"
        Me.txtLCCHumid.ReadOnly = True
        Me.txtLCCHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCCHumid.Size = New System.Drawing.Size(67, 20)
        Me.txtLCCHumid.TabIndex = 22
        Me.txtLCCHumid.Text = "1"
        '
        'txtLCCCO2
        '
        Me.txtLCCCO2.AcceptsReturn = True
        Me.txtLCCCO2.BackColor = System.Drawing.SystemColors.Window
        Me.txtLCCCO2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLCCCO2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLCCCO2.Location = New System.Drawing.Point(47, 94)
        Me.txtLCCCO2.MaxLength = 0
        Me.txtLCCCO2.Name = "txtLCCCO2"
        Me.txtLCCCO2.ReadOnly = True
        Me.txtLCCCO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLCCCO2.Size = New System.Drawing.Size(67, 20)
        Me.txtLCCCO2.TabIndex = 21
        Me.txtLCCCO2.Text = "1"
        '
        'labCurrDate
        '
        Me.labCurrDate.BackColor = System.Drawing.SystemColors.Control
        Me.labCurrDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCurrDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCurrDate.Location = New System.Drawing.Point(5, 25)
        Me.labCurrDate.Name = "labCurrDate"
        Me.labCurrDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCurrDate.Size = New System.Drawing.Size(33, 13)
        Me.labCurrDate.TabIndex = 30
        Me.labCurrDate.Text = "Date:"
        '
        'labCurrBaro
        '
        Me.labCurrBaro.BackColor = System.Drawing.SystemColors.Control
        Me.labCurrBaro.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCurrBaro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCurrBaro.Location = New System.Drawing.Point(5, 43)
        Me.labCurrBaro.Name = "labCurrBaro"
        Me.labCurrBaro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCurrBaro.Size = New System.Drawing.Size(33, 13)
        Me.labCurrBaro.TabIndex = 29
        Me.labCurrBaro.Text = "Baro:"
        '
        'labCurrTemp
        '
        Me.labCurrTemp.BackColor = System.Drawing.SystemColors.Control
        Me.labCurrTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCurrTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCurrTemp.Location = New System.Drawing.Point(5, 61)
        Me.labCurrTemp.Name = "labCurrTemp"
        Me.labCurrTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCurrTemp.Size = New System.Drawing.Size(33, 13)
        Me.labCurrTemp.TabIndex = 28
        Me.labCurrTemp.Text = "Temp:"
        '
        'labCurrHumid
        '
        Me.labCurrHumid.BackColor = System.Drawing.SystemColors.Control
        Me.labCurrHumid.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCurrHumid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCurrHumid.Location = New System.Drawing.Point(5, 79)
        Me.labCurrHumid.Name = "labCurrHumid"
        Me.labCurrHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCurrHumid.Size = New System.Drawing.Size(33, 13)
        Me.labCurrHumid.TabIndex = 27
        Me.labCurrHumid.Text = "Humid:"
        '
        'labCurrCO2
        '
        Me.labCurrCO2.BackColor = System.Drawing.SystemColors.Control
        Me.labCurrCO2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCurrCO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labCurrCO2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labCurrCO2.Location = New System.Drawing.Point(-4, 97)
        Me.labCurrCO2.Name = "labCurrCO2"
        Me.labCurrCO2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCurrCO2.Size = New System.Drawing.Size(60, 17)
        Me.labCurrCO2.TabIndex = 26
        Me.labCurrCO2.Text = "Real CO2"
        '
        'labPumpSpeed
        '
        Me.labPumpSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labPumpSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPumpSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labPumpSpeed.Location = New System.Drawing.Point(17, 248)
        Me.labPumpSpeed.Name = "labPumpSpeed"
        Me.labPumpSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPumpSpeed.Size = New System.Drawing.Size(141, 13)
        Me.labPumpSpeed.TabIndex = 53
        Me.labPumpSpeed.Text = "Pump Speed:"
        '
        'labLowSpeed
        '
        Me.labLowSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labLowSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLowSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labLowSpeed.Location = New System.Drawing.Point(17, 268)
        Me.labLowSpeed.Name = "labLowSpeed"
        Me.labLowSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLowSpeed.Size = New System.Drawing.Size(73, 13)
        Me.labLowSpeed.TabIndex = 52
        Me.labLowSpeed.Text = "Low Speed"
        '
        'labHighSpeed
        '
        Me.labHighSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.labHighSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHighSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labHighSpeed.Location = New System.Drawing.Point(17, 294)
        Me.labHighSpeed.Name = "labHighSpeed"
        Me.labHighSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHighSpeed.Size = New System.Drawing.Size(73, 13)
        Me.labHighSpeed.TabIndex = 51
        Me.labHighSpeed.Text = "High Speed"
        '
        'labBarPress
        '
        Me.labBarPress.BackColor = System.Drawing.SystemColors.Control
        Me.labBarPress.Cursor = System.Windows.Forms.Cursors.Default
        Me.labBarPress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labBarPress.Location = New System.Drawing.Point(11, 23)
        Me.labBarPress.Name = "labBarPress"
        Me.labBarPress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labBarPress.Size = New System.Drawing.Size(45, 17)
        Me.labBarPress.TabIndex = 50
        Me.labBarPress.Text = "Bar Pres."
        Me.labBarPress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labTemp
        '
        Me.labTemp.BackColor = System.Drawing.SystemColors.Control
        Me.labTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTemp.Location = New System.Drawing.Point(17, 47)
        Me.labTemp.Name = "labTemp"
        Me.labTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTemp.Size = New System.Drawing.Size(37, 17)
        Me.labTemp.TabIndex = 49
        Me.labTemp.Text = "Temp"
        Me.labTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labHumid
        '
        Me.labHumid.BackColor = System.Drawing.SystemColors.Control
        Me.labHumid.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHumid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labHumid.Location = New System.Drawing.Point(9, 71)
        Me.labHumid.Name = "labHumid"
        Me.labHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHumid.Size = New System.Drawing.Size(41, 17)
        Me.labHumid.TabIndex = 48
        Me.labHumid.Text = "Humid"
        Me.labHumid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        '
        'Toolbar1
        '
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GasCalibStartBtn, Me.GasCalibStopBtn, Me.GasCalibTestBtn, Me.GasCalibCloseBtn})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(390, 56)
        Me.Toolbar1.TabIndex = 18
        '
        'GasCalibStartBtn
        '
        Me.GasCalibStartBtn.AutoSize = False
        Me.GasCalibStartBtn.Enabled = False
        Me.GasCalibStartBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GasCalibStartBtn.Name = "GasCalibStartBtn"
        Me.GasCalibStartBtn.Size = New System.Drawing.Size(40, 53)
        Me.GasCalibStartBtn.Text = "Start"
        Me.GasCalibStartBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GasCalibStopBtn
        '
        Me.GasCalibStopBtn.AutoSize = False
        Me.GasCalibStopBtn.Enabled = False
        Me.GasCalibStopBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GasCalibStopBtn.Name = "GasCalibStopBtn"
        Me.GasCalibStopBtn.Size = New System.Drawing.Size(40, 53)
        Me.GasCalibStopBtn.Text = "Stop"
        Me.GasCalibStopBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GasCalibTestBtn
        '
        Me.GasCalibTestBtn.AutoSize = False
        Me.GasCalibTestBtn.Enabled = False
        Me.GasCalibTestBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GasCalibTestBtn.Name = "GasCalibTestBtn"
        Me.GasCalibTestBtn.Size = New System.Drawing.Size(40, 53)
        Me.GasCalibTestBtn.Text = "Test"
        Me.GasCalibTestBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GasCalibCloseBtn
        '
        Me.GasCalibCloseBtn.AutoSize = False
        Me.GasCalibCloseBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GasCalibCloseBtn.Name = "GasCalibCloseBtn"
        Me.GasCalibCloseBtn.Size = New System.Drawing.Size(40, 53)
        Me.GasCalibCloseBtn.Text = "Close"
        Me.GasCalibCloseBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ImageListGasCalib
        '
        Me.ImageListGasCalib.ImageStream = CType(resources.GetObject("ImageListGasCalib.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListGasCalib.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageListGasCalib.Images.SetKeyName(0, "")
        Me.ImageListGasCalib.Images.SetKeyName(1, "")
        Me.ImageListGasCalib.Images.SetKeyName(2, "")
        Me.ImageListGasCalib.Images.SetKeyName(3, "")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FivePercentRadioButton)
        Me.GroupBox1.Controls.Add(Me.FourPercentRadioButton)
        Me.GroupBox1.Controls.Add(Me.AirRadioButton)
        Me.GroupBox1.Controls.Add(Me.ZeroPercentRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 125)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CO2 Calibration Type"
        '
        'FivePercentRadioButton
        '
        Me.FivePercentRadioButton.AutoSize = True
        Me.FivePercentRadioButton.Location = New System.Drawing.Point(15, 89)
        Me.FivePercentRadioButton.Name = "FivePercentRadioButton"
        Me.FivePercentRadioButton.Size = New System.Drawing.Size(118, 17)
        Me.FivePercentRadioButton.TabIndex = 3
        Me.FivePercentRadioButton.Text = "Calibrate in 5% CO2"
        Me.FivePercentRadioButton.UseVisualStyleBackColor = True
        '
        'FourPercentRadioButton
        '
        Me.FourPercentRadioButton.AutoSize = True
        Me.FourPercentRadioButton.Location = New System.Drawing.Point(15, 66)
        Me.FourPercentRadioButton.Name = "FourPercentRadioButton"
        Me.FourPercentRadioButton.Size = New System.Drawing.Size(118, 17)
        Me.FourPercentRadioButton.TabIndex = 2
        Me.FourPercentRadioButton.Text = "Calibrate in 4% CO2"
        Me.FourPercentRadioButton.UseVisualStyleBackColor = True
        '
        'AirRadioButton
        '
        Me.AirRadioButton.AutoSize = True
        Me.AirRadioButton.Location = New System.Drawing.Point(15, 43)
        Me.AirRadioButton.Name = "AirRadioButton"
        Me.AirRadioButton.Size = New System.Drawing.Size(211, 17)
        Me.AirRadioButton.TabIndex = 1
        Me.AirRadioButton.Text = "Calibrate in Air (Nominally 450ppm CO2)"
        Me.AirRadioButton.UseVisualStyleBackColor = True
        '
        'ZeroPercentRadioButton
        '
        Me.ZeroPercentRadioButton.AutoSize = True
        Me.ZeroPercentRadioButton.Location = New System.Drawing.Point(15, 19)
        Me.ZeroPercentRadioButton.Name = "ZeroPercentRadioButton"
        Me.ZeroPercentRadioButton.Size = New System.Drawing.Size(199, 17)
        Me.ZeroPercentRadioButton.TabIndex = 0
        Me.ZeroPercentRadioButton.Text = "Calibrate in 0% CO2 (e.g. in Nitrogen)"
        Me.ZeroPercentRadioButton.UseVisualStyleBackColor = True
        '
        'labSecond
        '
        Me.labSecond.BackColor = System.Drawing.SystemColors.Control
        Me.labSecond.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSecond.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecond.Location = New System.Drawing.Point(261, 223)
        Me.labSecond.Name = "labSecond"
        Me.labSecond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSecond.Size = New System.Drawing.Size(34, 16)
        Me.labSecond.TabIndex = 10
        Me.labSecond.Text = "0"
        Me.labSecond.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labMinute
        '
        Me.labMinute.BackColor = System.Drawing.SystemColors.Control
        Me.labMinute.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMinute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMinute.Location = New System.Drawing.Point(144, 223)
        Me.labMinute.Name = "labMinute"
        Me.labMinute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMinute.Size = New System.Drawing.Size(34, 16)
        Me.labMinute.TabIndex = 11
        Me.labMinute.Text = "0"
        Me.labMinute.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labSecondText
        '
        Me.labSecondText.BackColor = System.Drawing.SystemColors.Control
        Me.labSecondText.Cursor = System.Windows.Forms.Cursors.Default
        Me.labSecondText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labSecondText.Location = New System.Drawing.Point(300, 223)
        Me.labSecondText.Name = "labSecondText"
        Me.labSecondText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labSecondText.Size = New System.Drawing.Size(88, 16)
        Me.labSecondText.TabIndex = 12
        Me.labSecondText.Text = "second(s)"
        '
        'labMinuteText
        '
        Me.labMinuteText.BackColor = System.Drawing.SystemColors.Control
        Me.labMinuteText.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMinuteText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMinuteText.Location = New System.Drawing.Point(177, 223)
        Me.labMinuteText.Name = "labMinuteText"
        Me.labMinuteText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMinuteText.Size = New System.Drawing.Size(88, 16)
        Me.labMinuteText.TabIndex = 13
        Me.labMinuteText.Text = "minute(s)"
        '
        'labRemainingTime
        '
        Me.labRemainingTime.BackColor = System.Drawing.SystemColors.Control
        Me.labRemainingTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRemainingTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labRemainingTime.Location = New System.Drawing.Point(12, 223)
        Me.labRemainingTime.Name = "labRemainingTime"
        Me.labRemainingTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRemainingTime.Size = New System.Drawing.Size(130, 16)
        Me.labRemainingTime.TabIndex = 14
        Me.labRemainingTime.Text = "Remaining Time :"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(62, 263)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "CO2:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(219, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(17, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "%"
        Me.Label2.Visible = False
        '
        'GasCalibrationProgressBar
        '
        Me.GasCalibrationProgressBar.Location = New System.Drawing.Point(9, 192)
        Me.GasCalibrationProgressBar.Name = "GasCalibrationProgressBar"
        Me.GasCalibrationProgressBar.Size = New System.Drawing.Size(348, 17)
        Me.GasCalibrationProgressBar.TabIndex = 9
        Me.GasCalibrationProgressBar.Visible = False
        '
        'txtConvertData0
        '
        Me.txtConvertData0.AcceptsReturn = True
        Me.txtConvertData0.BackColor = System.Drawing.SystemColors.Window
        Me.txtConvertData0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConvertData0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtConvertData0.Location = New System.Drawing.Point(167, 260)
        Me.txtConvertData0.MaxLength = 0
        Me.txtConvertData0.Name = "txtConvertData0"
        Me.txtConvertData0.ReadOnly = True
        Me.txtConvertData0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtConvertData0.Size = New System.Drawing.Size(47, 20)
        Me.txtConvertData0.TabIndex = 15
        Me.txtConvertData0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtConvertData0.Visible = False
        '
        'zero_co2_label
        '
        Me.zero_co2_label.AutoSize = True
        Me.zero_co2_label.Location = New System.Drawing.Point(19, 20)
        Me.zero_co2_label.Name = "zero_co2_label"
        Me.zero_co2_label.Size = New System.Drawing.Size(355, 195)
        Me.zero_co2_label.TabIndex = 18
        Me.zero_co2_label.Text = resources.GetString("zero_co2_label.Text")
        Me.zero_co2_label.Visible = False
        '
        'air_co2_label
        '
        Me.air_co2_label.AutoSize = True
        Me.air_co2_label.Location = New System.Drawing.Point(20, 26)
        Me.air_co2_label.Name = "air_co2_label"
        Me.air_co2_label.Size = New System.Drawing.Size(282, 39)
        Me.air_co2_label.TabIndex = 19
        Me.air_co2_label.Text = "1. Ensure that the ZENLEREX is placed in a well ventilated room" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Click o" & _
            "n START when ready"
        Me.air_co2_label.Visible = False
        '
        'calgas_co2_label
        '
        Me.calgas_co2_label.AutoSize = True
        Me.calgas_co2_label.Location = New System.Drawing.Point(20, 27)
        Me.calgas_co2_label.Name = "calgas_co2_label"
        Me.calgas_co2_label.Size = New System.Drawing.Size(342, 130)
        Me.calgas_co2_label.TabIndex = 20
        Me.calgas_co2_label.Text = resources.GetString("calgas_co2_label.Text")
        Me.calgas_co2_label.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.FivePercentInstructionsLabel)
        Me.Frame1.Controls.Add(Me.cal_type_sel_label)
        Me.Frame1.Controls.Add(Me.calgas_co2_label)
        Me.Frame1.Controls.Add(Me.air_co2_label)
        Me.Frame1.Controls.Add(Me.zero_co2_label)
        Me.Frame1.Controls.Add(Me.txtConvertData0)
        Me.Frame1.Controls.Add(Me.GasCalibrationProgressBar)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.labRemainingTime)
        Me.Frame1.Controls.Add(Me.labMinuteText)
        Me.Frame1.Controls.Add(Me.labSecondText)
        Me.Frame1.Controls.Add(Me.labMinute)
        Me.Frame1.Controls.Add(Me.labSecond)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(12, 187)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(381, 246)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        '
        'FivePercentInstructionsLabel
        '
        Me.FivePercentInstructionsLabel.AutoSize = True
        Me.FivePercentInstructionsLabel.Location = New System.Drawing.Point(20, 21)
        Me.FivePercentInstructionsLabel.Name = "FivePercentInstructionsLabel"
        Me.FivePercentInstructionsLabel.Size = New System.Drawing.Size(339, 130)
        Me.FivePercentInstructionsLabel.TabIndex = 22
        Me.FivePercentInstructionsLabel.Text = resources.GetString("FivePercentInstructionsLabel.Text")
        Me.FivePercentInstructionsLabel.Visible = False
        '
        'cal_type_sel_label
        '
        Me.cal_type_sel_label.AutoSize = True
        Me.cal_type_sel_label.Location = New System.Drawing.Point(24, 28)
        Me.cal_type_sel_label.Name = "cal_type_sel_label"
        Me.cal_type_sel_label.Size = New System.Drawing.Size(140, 13)
        Me.cal_type_sel_label.TabIndex = 21
        Me.cal_type_sel_label.Text = "Select CO2 Calibration Type"
        '
        'frmGasCalibration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(390, 433)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frameRawData)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGasCalibration"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gas Calibration"
        Me.frameRawData.ResumeLayout(False)
        Me.frameRawData.PerformLayout()
        Me.framePrevCalibrationInfo.ResumeLayout(False)
        Me.framePrevCalibrationInfo.PerformLayout()
        Me.frameCurrCalibrationInfo.ResumeLayout(False)
        Me.frameCurrCalibrationInfo.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ImageListGasCalib As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FourPercentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents AirRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ZeroPercentRadioButton As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents PCO2InternalCalibTextBox As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents CO2InternalCalibTextBox As System.Windows.Forms.TextBox
    Public WithEvents labSecond As System.Windows.Forms.Label
    Public WithEvents labMinute As System.Windows.Forms.Label
    Public WithEvents labSecondText As System.Windows.Forms.Label
    Public WithEvents labMinuteText As System.Windows.Forms.Label
    Public WithEvents labRemainingTime As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GasCalibrationProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents txtConvertData0 As System.Windows.Forms.TextBox
    Friend WithEvents zero_co2_label As System.Windows.Forms.Label
    Friend WithEvents air_co2_label As System.Windows.Forms.Label
    Friend WithEvents calgas_co2_label As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents cal_type_sel_label As System.Windows.Forms.Label
    Friend WithEvents FivePercentRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FivePercentInstructionsLabel As System.Windows.Forms.Label
#End Region
End Class
