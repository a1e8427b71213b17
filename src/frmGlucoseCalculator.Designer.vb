<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGlucoseCalculator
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
	Public WithEvents txtFatPercentageValue As System.Windows.Forms.TextBox
	Public WithEvents WeightTextBoxValue As System.Windows.Forms.TextBox
	Public WithEvents HeightTextBoxValue As System.Windows.Forms.TextBox
	Public WithEvents labFatPercentage As System.Windows.Forms.Label
	Public WithEvents labWeight1 As System.Windows.Forms.Label
	Public WithEvents labHeight1 As System.Windows.Forms.Label
	Public WithEvents labInformation As System.Windows.Forms.Label
	Public WithEvents FrameUserInput As System.Windows.Forms.GroupBox
	Public WithEvents Text47 As System.Windows.Forms.TextBox
	Public WithEvents labPercentage0 As System.Windows.Forms.Label
	Public WithEvents labResult As System.Windows.Forms.Label
	Public WithEvents labGlycogenBMI As System.Windows.Forms.Label
	Public WithEvents labGlycogen As System.Windows.Forms.Label
	Public WithEvents labDepleted As System.Windows.Forms.Label
	Public WithEvents labMuscle As System.Windows.Forms.Label
	Public WithEvents labLiver As System.Windows.Forms.Label
	Public WithEvents labLeanBM As System.Windows.Forms.Label
	Public WithEvents labBMI3 As System.Windows.Forms.Label
	Public WithEvents labLean As System.Windows.Forms.Label
	Public WithEvents labFat As System.Windows.Forms.Label
	Public WithEvents labBMI2 As System.Windows.Forms.Label
	Public WithEvents labWeight0 As System.Windows.Forms.Label
	Public WithEvents labHeight2 As System.Windows.Forms.Label
	Public WithEvents labHeight0 As System.Windows.Forms.Label
	Public WithEvents labPersonHeight As System.Windows.Forms.Label
	Public WithEvents labPersonWeight As System.Windows.Forms.Label
	Public WithEvents labPersonFat As System.Windows.Forms.Label
	Public WithEvents labPersonFatPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonWeightPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonLeanBM As System.Windows.Forms.Label
	Public WithEvents labPersonLeanBMPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonMuscle As System.Windows.Forms.Label
	Public WithEvents labPersonGlycogenPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonMusclePercentage As System.Windows.Forms.Label
	Public WithEvents labPersonGlycogen As System.Windows.Forms.Label
	Public WithEvents labPersonHeight2 As System.Windows.Forms.Label
	Public WithEvents labPersonBMI As System.Windows.Forms.Label
	Public WithEvents labPersonBMIPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonLeanBMI As System.Windows.Forms.Label
	Public WithEvents labPersonLeanBMIPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonLiver As System.Windows.Forms.Label
	Public WithEvents labPersonLiverPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonDepletedPercentage As System.Windows.Forms.Label
	Public WithEvents labPersonGlycogenBMI As System.Windows.Forms.Label
	Public WithEvents labPersonDepleted As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents FrameResult As System.Windows.Forms.GroupBox
    Public WithEvents labLBM As System.Windows.Forms.Label
    Public WithEvents labTotalGlycogenMax As System.Windows.Forms.Label
    Public WithEvents labMuscleGlycogenMaxValue As System.Windows.Forms.Label
    Public WithEvents labMuscleGlycogenMax As System.Windows.Forms.Label
    Public WithEvents labLiverGlycogenMaxValue As System.Windows.Forms.Label
    Public WithEvents labLiverGlycogenMax As System.Windows.Forms.Label
    Public WithEvents labLBMValue As System.Windows.Forms.Label
    Public WithEvents labTotalGlycogenMaxValue As System.Windows.Forms.Label
    Public WithEvents FrameLBMKnown As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGlucoseCalculator))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FrameUserInput = New System.Windows.Forms.GroupBox
        Me.txtFatPercentageValue = New System.Windows.Forms.TextBox
        Me.WeightTextBoxValue = New System.Windows.Forms.TextBox
        Me.HeightTextBoxValue = New System.Windows.Forms.TextBox
        Me.labFatPercentage = New System.Windows.Forms.Label
        Me.labWeight1 = New System.Windows.Forms.Label
        Me.labHeight1 = New System.Windows.Forms.Label
        Me.labInformation = New System.Windows.Forms.Label
        Me.FrameResult = New System.Windows.Forms.GroupBox
        Me.Text47 = New System.Windows.Forms.TextBox
        Me.labPercentage0 = New System.Windows.Forms.Label
        Me.labResult = New System.Windows.Forms.Label
        Me.labGlycogenBMI = New System.Windows.Forms.Label
        Me.labGlycogen = New System.Windows.Forms.Label
        Me.labDepleted = New System.Windows.Forms.Label
        Me.labMuscle = New System.Windows.Forms.Label
        Me.labLiver = New System.Windows.Forms.Label
        Me.labLeanBM = New System.Windows.Forms.Label
        Me.labBMI3 = New System.Windows.Forms.Label
        Me.labLean = New System.Windows.Forms.Label
        Me.labFat = New System.Windows.Forms.Label
        Me.labBMI2 = New System.Windows.Forms.Label
        Me.labWeight0 = New System.Windows.Forms.Label
        Me.labHeight2 = New System.Windows.Forms.Label
        Me.labHeight0 = New System.Windows.Forms.Label
        Me.labPersonHeight = New System.Windows.Forms.Label
        Me.labPersonWeight = New System.Windows.Forms.Label
        Me.labPersonFat = New System.Windows.Forms.Label
        Me.labPersonFatPercentage = New System.Windows.Forms.Label
        Me.labPersonWeightPercentage = New System.Windows.Forms.Label
        Me.labPersonLeanBM = New System.Windows.Forms.Label
        Me.labPersonLeanBMPercentage = New System.Windows.Forms.Label
        Me.labPersonMuscle = New System.Windows.Forms.Label
        Me.labPersonGlycogenPercentage = New System.Windows.Forms.Label
        Me.labPersonMusclePercentage = New System.Windows.Forms.Label
        Me.labPersonGlycogen = New System.Windows.Forms.Label
        Me.labPersonHeight2 = New System.Windows.Forms.Label
        Me.labPersonBMI = New System.Windows.Forms.Label
        Me.labPersonBMIPercentage = New System.Windows.Forms.Label
        Me.labPersonLeanBMI = New System.Windows.Forms.Label
        Me.labPersonLeanBMIPercentage = New System.Windows.Forms.Label
        Me.labPersonLiver = New System.Windows.Forms.Label
        Me.labPersonLiverPercentage = New System.Windows.Forms.Label
        Me.labPersonDepletedPercentage = New System.Windows.Forms.Label
        Me.labPersonGlycogenBMI = New System.Windows.Forms.Label
        Me.labPersonDepleted = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FrameLBMKnown = New System.Windows.Forms.GroupBox
        Me.labLBM = New System.Windows.Forms.Label
        Me.labTotalGlycogenMax = New System.Windows.Forms.Label
        Me.labMuscleGlycogenMaxValue = New System.Windows.Forms.Label
        Me.labMuscleGlycogenMax = New System.Windows.Forms.Label
        Me.labLiverGlycogenMaxValue = New System.Windows.Forms.Label
        Me.labLiverGlycogenMax = New System.Windows.Forms.Label
        Me.labLBMValue = New System.Windows.Forms.Label
        Me.labTotalGlycogenMaxValue = New System.Windows.Forms.Label
        Me.FrameUserInput.SuspendLayout()
        Me.FrameResult.SuspendLayout()
        Me.FrameLBMKnown.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameUserInput
        '
        Me.FrameUserInput.BackColor = System.Drawing.SystemColors.Control
        Me.FrameUserInput.Controls.Add(Me.txtFatPercentageValue)
        Me.FrameUserInput.Controls.Add(Me.WeightTextBoxValue)
        Me.FrameUserInput.Controls.Add(Me.HeightTextBoxValue)
        Me.FrameUserInput.Controls.Add(Me.labFatPercentage)
        Me.FrameUserInput.Controls.Add(Me.labWeight1)
        Me.FrameUserInput.Controls.Add(Me.labHeight1)
        Me.FrameUserInput.Controls.Add(Me.labInformation)
        Me.FrameUserInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FrameUserInput.Location = New System.Drawing.Point(0, 0)
        Me.FrameUserInput.Name = "FrameUserInput"
        Me.FrameUserInput.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameUserInput.Size = New System.Drawing.Size(689, 113)
        Me.FrameUserInput.TabIndex = 0
        Me.FrameUserInput.TabStop = False
        '
        'txtFatPercentageValue
        '
        Me.txtFatPercentageValue.AcceptsReturn = True
        Me.txtFatPercentageValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtFatPercentageValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFatPercentageValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFatPercentageValue.Location = New System.Drawing.Point(496, 48)
        Me.txtFatPercentageValue.MaxLength = 5
        Me.txtFatPercentageValue.Name = "txtFatPercentageValue"
        Me.txtFatPercentageValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFatPercentageValue.Size = New System.Drawing.Size(105, 20)
        Me.txtFatPercentageValue.TabIndex = 3
        Me.txtFatPercentageValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'WeightTextBoxValue
        '
        Me.WeightTextBoxValue.AcceptsReturn = True
        Me.WeightTextBoxValue.BackColor = System.Drawing.SystemColors.Window
        Me.WeightTextBoxValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WeightTextBoxValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeightTextBoxValue.Location = New System.Drawing.Point(176, 80)
        Me.WeightTextBoxValue.MaxLength = 6
        Me.WeightTextBoxValue.Name = "WeightTextBoxValue"
        Me.WeightTextBoxValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WeightTextBoxValue.Size = New System.Drawing.Size(105, 20)
        Me.WeightTextBoxValue.TabIndex = 2
        Me.WeightTextBoxValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HeightTextBoxValue
        '
        Me.HeightTextBoxValue.AcceptsReturn = True
        Me.HeightTextBoxValue.BackColor = System.Drawing.SystemColors.Window
        Me.HeightTextBoxValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HeightTextBoxValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HeightTextBoxValue.Location = New System.Drawing.Point(176, 48)
        Me.HeightTextBoxValue.MaxLength = 6
        Me.HeightTextBoxValue.Name = "HeightTextBoxValue"
        Me.HeightTextBoxValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeightTextBoxValue.Size = New System.Drawing.Size(105, 20)
        Me.HeightTextBoxValue.TabIndex = 1
        Me.HeightTextBoxValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labFatPercentage
        '
        Me.labFatPercentage.BackColor = System.Drawing.SystemColors.Control
        Me.labFatPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labFatPercentage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labFatPercentage.Location = New System.Drawing.Point(352, 48)
        Me.labFatPercentage.Name = "labFatPercentage"
        Me.labFatPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labFatPercentage.Size = New System.Drawing.Size(137, 33)
        Me.labFatPercentage.TabIndex = 7
        Me.labFatPercentage.Text = "Fat Percentage (%)"
        Me.labFatPercentage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labWeight1
        '
        Me.labWeight1.BackColor = System.Drawing.SystemColors.Control
        Me.labWeight1.Cursor = System.Windows.Forms.Cursors.Default
        Me.labWeight1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labWeight1.Location = New System.Drawing.Point(8, 80)
        Me.labWeight1.Name = "labWeight1"
        Me.labWeight1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labWeight1.Size = New System.Drawing.Size(161, 25)
        Me.labWeight1.TabIndex = 6
        Me.labWeight1.Text = "Enter your weight (kg):"
        Me.labWeight1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labHeight1
        '
        Me.labHeight1.BackColor = System.Drawing.SystemColors.Control
        Me.labHeight1.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeight1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labHeight1.Location = New System.Drawing.Point(8, 48)
        Me.labHeight1.Name = "labHeight1"
        Me.labHeight1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeight1.Size = New System.Drawing.Size(161, 33)
        Me.labHeight1.TabIndex = 5
        Me.labHeight1.Text = "Enter your height (cm):"
        Me.labHeight1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labInformation
        '
        Me.labInformation.BackColor = System.Drawing.Color.Transparent
        Me.labInformation.Cursor = System.Windows.Forms.Cursors.Default
        Me.labInformation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labInformation.Location = New System.Drawing.Point(24, 16)
        Me.labInformation.Name = "labInformation"
        Me.labInformation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labInformation.Size = New System.Drawing.Size(657, 33)
        Me.labInformation.TabIndex = 4
        Me.labInformation.Text = "Please enter your information at the text box provided, the result will be displa" & _
            "yed on the table below"
        '
        'FrameResult
        '
        Me.FrameResult.BackColor = System.Drawing.SystemColors.Control
        Me.FrameResult.Controls.Add(Me.Text47)
        Me.FrameResult.Controls.Add(Me.labPercentage0)
        Me.FrameResult.Controls.Add(Me.labResult)
        Me.FrameResult.Controls.Add(Me.labGlycogenBMI)
        Me.FrameResult.Controls.Add(Me.labGlycogen)
        Me.FrameResult.Controls.Add(Me.labDepleted)
        Me.FrameResult.Controls.Add(Me.labMuscle)
        Me.FrameResult.Controls.Add(Me.labLiver)
        Me.FrameResult.Controls.Add(Me.labLeanBM)
        Me.FrameResult.Controls.Add(Me.labBMI3)
        Me.FrameResult.Controls.Add(Me.labLean)
        Me.FrameResult.Controls.Add(Me.labFat)
        Me.FrameResult.Controls.Add(Me.labBMI2)
        Me.FrameResult.Controls.Add(Me.labWeight0)
        Me.FrameResult.Controls.Add(Me.labHeight2)
        Me.FrameResult.Controls.Add(Me.labHeight0)
        Me.FrameResult.Controls.Add(Me.labPersonHeight)
        Me.FrameResult.Controls.Add(Me.labPersonWeight)
        Me.FrameResult.Controls.Add(Me.labPersonFat)
        Me.FrameResult.Controls.Add(Me.labPersonFatPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonWeightPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonLeanBM)
        Me.FrameResult.Controls.Add(Me.labPersonLeanBMPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonMuscle)
        Me.FrameResult.Controls.Add(Me.labPersonGlycogenPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonMusclePercentage)
        Me.FrameResult.Controls.Add(Me.labPersonGlycogen)
        Me.FrameResult.Controls.Add(Me.labPersonHeight2)
        Me.FrameResult.Controls.Add(Me.labPersonBMI)
        Me.FrameResult.Controls.Add(Me.labPersonBMIPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonLeanBMI)
        Me.FrameResult.Controls.Add(Me.labPersonLeanBMIPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonLiver)
        Me.FrameResult.Controls.Add(Me.labPersonLiverPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonDepletedPercentage)
        Me.FrameResult.Controls.Add(Me.labPersonGlycogenBMI)
        Me.FrameResult.Controls.Add(Me.labPersonDepleted)
        Me.FrameResult.Controls.Add(Me.Label1)
        Me.FrameResult.Controls.Add(Me.Label2)
        Me.FrameResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FrameResult.Location = New System.Drawing.Point(0, 106)
        Me.FrameResult.Name = "FrameResult"
        Me.FrameResult.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameResult.Size = New System.Drawing.Size(689, 258)
        Me.FrameResult.TabIndex = 8
        Me.FrameResult.TabStop = False
        '
        'Text47
        '
        Me.Text47.AcceptsReturn = True
        Me.Text47.BackColor = System.Drawing.SystemColors.Control
        Me.Text47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text47.Location = New System.Drawing.Point(424, 239)
        Me.Text47.MaxLength = 0
        Me.Text47.Name = "Text47"
        Me.Text47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text47.Size = New System.Drawing.Size(265, 20)
        Me.Text47.TabIndex = 9
        Me.Text47.TabStop = False
        Me.Text47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labPercentage0
        '
        Me.labPercentage0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.labPercentage0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPercentage0.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPercentage0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPercentage0.Location = New System.Drawing.Point(424, 6)
        Me.labPercentage0.Name = "labPercentage0"
        Me.labPercentage0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPercentage0.Size = New System.Drawing.Size(265, 21)
        Me.labPercentage0.TabIndex = 47
        Me.labPercentage0.Text = "Percentage"
        Me.labPercentage0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labResult
        '
        Me.labResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.labResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labResult.Cursor = System.Windows.Forms.Cursors.Default
        Me.labResult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labResult.Location = New System.Drawing.Point(160, 6)
        Me.labResult.Name = "labResult"
        Me.labResult.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labResult.Size = New System.Drawing.Size(265, 21)
        Me.labResult.TabIndex = 46
        Me.labResult.Text = "Result"
        Me.labResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labGlycogenBMI
        '
        Me.labGlycogenBMI.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labGlycogenBMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGlycogenBMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGlycogenBMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labGlycogenBMI.Location = New System.Drawing.Point(0, 239)
        Me.labGlycogenBMI.Name = "labGlycogenBMI"
        Me.labGlycogenBMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGlycogenBMI.Size = New System.Drawing.Size(161, 19)
        Me.labGlycogenBMI.TabIndex = 45
        Me.labGlycogenBMI.Text = "Glycogen BMI"
        Me.labGlycogenBMI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labGlycogen
        '
        Me.labGlycogen.BackColor = System.Drawing.SystemColors.Window
        Me.labGlycogen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labGlycogen.Cursor = System.Windows.Forms.Cursors.Default
        Me.labGlycogen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labGlycogen.Location = New System.Drawing.Point(0, 221)
        Me.labGlycogen.Name = "labGlycogen"
        Me.labGlycogen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labGlycogen.Size = New System.Drawing.Size(161, 19)
        Me.labGlycogen.TabIndex = 44
        Me.labGlycogen.Text = "Glycogen (kg)"
        Me.labGlycogen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labDepleted
        '
        Me.labDepleted.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labDepleted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labDepleted.Cursor = System.Windows.Forms.Cursors.Default
        Me.labDepleted.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labDepleted.Location = New System.Drawing.Point(0, 203)
        Me.labDepleted.Name = "labDepleted"
        Me.labDepleted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labDepleted.Size = New System.Drawing.Size(161, 19)
        Me.labDepleted.TabIndex = 43
        Me.labDepleted.Text = "Depleted (kg)"
        Me.labDepleted.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labMuscle
        '
        Me.labMuscle.BackColor = System.Drawing.SystemColors.Window
        Me.labMuscle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMuscle.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMuscle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labMuscle.Location = New System.Drawing.Point(0, 185)
        Me.labMuscle.Name = "labMuscle"
        Me.labMuscle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMuscle.Size = New System.Drawing.Size(161, 19)
        Me.labMuscle.TabIndex = 42
        Me.labMuscle.Text = "Muscle (kg)"
        Me.labMuscle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labLiver
        '
        Me.labLiver.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labLiver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLiver.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLiver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labLiver.Location = New System.Drawing.Point(0, 167)
        Me.labLiver.Name = "labLiver"
        Me.labLiver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLiver.Size = New System.Drawing.Size(161, 19)
        Me.labLiver.TabIndex = 41
        Me.labLiver.Text = "Liver (kg)"
        Me.labLiver.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labLeanBM
        '
        Me.labLeanBM.BackColor = System.Drawing.SystemColors.Window
        Me.labLeanBM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLeanBM.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLeanBM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labLeanBM.Location = New System.Drawing.Point(0, 149)
        Me.labLeanBM.Name = "labLeanBM"
        Me.labLeanBM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLeanBM.Size = New System.Drawing.Size(161, 19)
        Me.labLeanBM.TabIndex = 40
        Me.labLeanBM.Text = "Lean BM (kg)"
        Me.labLeanBM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labBMI3
        '
        Me.labBMI3.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labBMI3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labBMI3.Cursor = System.Windows.Forms.Cursors.Default
        Me.labBMI3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labBMI3.Location = New System.Drawing.Point(0, 131)
        Me.labBMI3.Name = "labBMI3"
        Me.labBMI3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labBMI3.Size = New System.Drawing.Size(161, 19)
        Me.labBMI3.TabIndex = 39
        Me.labBMI3.Text = "BMI"
        Me.labBMI3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labLean
        '
        Me.labLean.BackColor = System.Drawing.SystemColors.Control
        Me.labLean.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLean.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLean.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labLean.Location = New System.Drawing.Point(0, 116)
        Me.labLean.Name = "labLean"
        Me.labLean.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLean.Size = New System.Drawing.Size(689, 16)
        Me.labLean.TabIndex = 38
        Me.labLean.Text = "LEAN"
        '
        'labFat
        '
        Me.labFat.BackColor = System.Drawing.SystemColors.Window
        Me.labFat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labFat.Cursor = System.Windows.Forms.Cursors.Default
        Me.labFat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labFat.Location = New System.Drawing.Point(0, 98)
        Me.labFat.Name = "labFat"
        Me.labFat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labFat.Size = New System.Drawing.Size(161, 19)
        Me.labFat.TabIndex = 37
        Me.labFat.Text = "Fat (kg)"
        Me.labFat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labBMI2
        '
        Me.labBMI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labBMI2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labBMI2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labBMI2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labBMI2.Location = New System.Drawing.Point(0, 80)
        Me.labBMI2.Name = "labBMI2"
        Me.labBMI2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labBMI2.Size = New System.Drawing.Size(161, 19)
        Me.labBMI2.TabIndex = 36
        Me.labBMI2.Text = "BMI"
        Me.labBMI2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labWeight0
        '
        Me.labWeight0.BackColor = System.Drawing.SystemColors.Window
        Me.labWeight0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labWeight0.Cursor = System.Windows.Forms.Cursors.Default
        Me.labWeight0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labWeight0.Location = New System.Drawing.Point(0, 62)
        Me.labWeight0.Name = "labWeight0"
        Me.labWeight0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labWeight0.Size = New System.Drawing.Size(161, 19)
        Me.labWeight0.TabIndex = 35
        Me.labWeight0.Text = "Weight (kg)"
        Me.labWeight0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labHeight2
        '
        Me.labHeight2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labHeight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeight2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeight2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeight2.Location = New System.Drawing.Point(0, 44)
        Me.labHeight2.Name = "labHeight2"
        Me.labHeight2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeight2.Size = New System.Drawing.Size(161, 19)
        Me.labHeight2.TabIndex = 34
        Me.labHeight2.Text = "Height (m2)"
        Me.labHeight2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labHeight0
        '
        Me.labHeight0.BackColor = System.Drawing.SystemColors.Window
        Me.labHeight0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeight0.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeight0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeight0.Location = New System.Drawing.Point(0, 26)
        Me.labHeight0.Name = "labHeight0"
        Me.labHeight0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeight0.Size = New System.Drawing.Size(161, 19)
        Me.labHeight0.TabIndex = 33
        Me.labHeight0.Text = "Height (m)"
        Me.labHeight0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonHeight
        '
        Me.labPersonHeight.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonHeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonHeight.Location = New System.Drawing.Point(160, 26)
        Me.labPersonHeight.Name = "labPersonHeight"
        Me.labPersonHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonHeight.Size = New System.Drawing.Size(265, 19)
        Me.labPersonHeight.TabIndex = 32
        Me.labPersonHeight.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonWeight
        '
        Me.labPersonWeight.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonWeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonWeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonWeight.Location = New System.Drawing.Point(160, 62)
        Me.labPersonWeight.Name = "labPersonWeight"
        Me.labPersonWeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonWeight.Size = New System.Drawing.Size(265, 19)
        Me.labPersonWeight.TabIndex = 31
        Me.labPersonWeight.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonFat
        '
        Me.labPersonFat.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonFat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonFat.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonFat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonFat.Location = New System.Drawing.Point(160, 98)
        Me.labPersonFat.Name = "labPersonFat"
        Me.labPersonFat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonFat.Size = New System.Drawing.Size(265, 19)
        Me.labPersonFat.TabIndex = 30
        Me.labPersonFat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonFatPercentage
        '
        Me.labPersonFatPercentage.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonFatPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonFatPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonFatPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonFatPercentage.Location = New System.Drawing.Point(424, 98)
        Me.labPersonFatPercentage.Name = "labPersonFatPercentage"
        Me.labPersonFatPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonFatPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonFatPercentage.TabIndex = 29
        Me.labPersonFatPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonWeightPercentage
        '
        Me.labPersonWeightPercentage.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonWeightPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonWeightPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonWeightPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonWeightPercentage.Location = New System.Drawing.Point(424, 62)
        Me.labPersonWeightPercentage.Name = "labPersonWeightPercentage"
        Me.labPersonWeightPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonWeightPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonWeightPercentage.TabIndex = 28
        Me.labPersonWeightPercentage.Text = "100"
        Me.labPersonWeightPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLeanBM
        '
        Me.labPersonLeanBM.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonLeanBM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLeanBM.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLeanBM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLeanBM.Location = New System.Drawing.Point(160, 149)
        Me.labPersonLeanBM.Name = "labPersonLeanBM"
        Me.labPersonLeanBM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLeanBM.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLeanBM.TabIndex = 27
        Me.labPersonLeanBM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLeanBMPercentage
        '
        Me.labPersonLeanBMPercentage.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonLeanBMPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLeanBMPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLeanBMPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLeanBMPercentage.Location = New System.Drawing.Point(424, 149)
        Me.labPersonLeanBMPercentage.Name = "labPersonLeanBMPercentage"
        Me.labPersonLeanBMPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLeanBMPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLeanBMPercentage.TabIndex = 26
        Me.labPersonLeanBMPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonMuscle
        '
        Me.labPersonMuscle.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonMuscle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonMuscle.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonMuscle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonMuscle.Location = New System.Drawing.Point(160, 185)
        Me.labPersonMuscle.Name = "labPersonMuscle"
        Me.labPersonMuscle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonMuscle.Size = New System.Drawing.Size(265, 19)
        Me.labPersonMuscle.TabIndex = 25
        Me.labPersonMuscle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonGlycogenPercentage
        '
        Me.labPersonGlycogenPercentage.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonGlycogenPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonGlycogenPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonGlycogenPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonGlycogenPercentage.Location = New System.Drawing.Point(424, 221)
        Me.labPersonGlycogenPercentage.Name = "labPersonGlycogenPercentage"
        Me.labPersonGlycogenPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonGlycogenPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonGlycogenPercentage.TabIndex = 24
        Me.labPersonGlycogenPercentage.Text = "1.06"
        Me.labPersonGlycogenPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonMusclePercentage
        '
        Me.labPersonMusclePercentage.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonMusclePercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonMusclePercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonMusclePercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonMusclePercentage.Location = New System.Drawing.Point(424, 185)
        Me.labPersonMusclePercentage.Name = "labPersonMusclePercentage"
        Me.labPersonMusclePercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonMusclePercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonMusclePercentage.TabIndex = 23
        Me.labPersonMusclePercentage.Text = "0.82"
        Me.labPersonMusclePercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonGlycogen
        '
        Me.labPersonGlycogen.BackColor = System.Drawing.SystemColors.Window
        Me.labPersonGlycogen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonGlycogen.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonGlycogen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonGlycogen.Location = New System.Drawing.Point(160, 221)
        Me.labPersonGlycogen.Name = "labPersonGlycogen"
        Me.labPersonGlycogen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonGlycogen.Size = New System.Drawing.Size(265, 19)
        Me.labPersonGlycogen.TabIndex = 22
        Me.labPersonGlycogen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonHeight2
        '
        Me.labPersonHeight2.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonHeight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonHeight2.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonHeight2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonHeight2.Location = New System.Drawing.Point(160, 44)
        Me.labPersonHeight2.Name = "labPersonHeight2"
        Me.labPersonHeight2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonHeight2.Size = New System.Drawing.Size(265, 19)
        Me.labPersonHeight2.TabIndex = 21
        Me.labPersonHeight2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonBMI
        '
        Me.labPersonBMI.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonBMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonBMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonBMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonBMI.Location = New System.Drawing.Point(160, 80)
        Me.labPersonBMI.Name = "labPersonBMI"
        Me.labPersonBMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonBMI.Size = New System.Drawing.Size(265, 19)
        Me.labPersonBMI.TabIndex = 20
        Me.labPersonBMI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonBMIPercentage
        '
        Me.labPersonBMIPercentage.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonBMIPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonBMIPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonBMIPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonBMIPercentage.Location = New System.Drawing.Point(424, 80)
        Me.labPersonBMIPercentage.Name = "labPersonBMIPercentage"
        Me.labPersonBMIPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonBMIPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonBMIPercentage.TabIndex = 19
        Me.labPersonBMIPercentage.Text = "100"
        Me.labPersonBMIPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLeanBMI
        '
        Me.labPersonLeanBMI.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonLeanBMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLeanBMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLeanBMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLeanBMI.Location = New System.Drawing.Point(160, 131)
        Me.labPersonLeanBMI.Name = "labPersonLeanBMI"
        Me.labPersonLeanBMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLeanBMI.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLeanBMI.TabIndex = 18
        Me.labPersonLeanBMI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLeanBMIPercentage
        '
        Me.labPersonLeanBMIPercentage.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonLeanBMIPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLeanBMIPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLeanBMIPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLeanBMIPercentage.Location = New System.Drawing.Point(424, 131)
        Me.labPersonLeanBMIPercentage.Name = "labPersonLeanBMIPercentage"
        Me.labPersonLeanBMIPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLeanBMIPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLeanBMIPercentage.TabIndex = 17
        Me.labPersonLeanBMIPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLiver
        '
        Me.labPersonLiver.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonLiver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLiver.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLiver.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLiver.Location = New System.Drawing.Point(160, 167)
        Me.labPersonLiver.Name = "labPersonLiver"
        Me.labPersonLiver.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLiver.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLiver.TabIndex = 16
        Me.labPersonLiver.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonLiverPercentage
        '
        Me.labPersonLiverPercentage.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonLiverPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonLiverPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonLiverPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonLiverPercentage.Location = New System.Drawing.Point(424, 167)
        Me.labPersonLiverPercentage.Name = "labPersonLiverPercentage"
        Me.labPersonLiverPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonLiverPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonLiverPercentage.TabIndex = 15
        Me.labPersonLiverPercentage.Text = "0.18"
        Me.labPersonLiverPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonDepletedPercentage
        '
        Me.labPersonDepletedPercentage.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonDepletedPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonDepletedPercentage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonDepletedPercentage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonDepletedPercentage.Location = New System.Drawing.Point(424, 203)
        Me.labPersonDepletedPercentage.Name = "labPersonDepletedPercentage"
        Me.labPersonDepletedPercentage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonDepletedPercentage.Size = New System.Drawing.Size(265, 19)
        Me.labPersonDepletedPercentage.TabIndex = 14
        Me.labPersonDepletedPercentage.Text = "0.35"
        Me.labPersonDepletedPercentage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonGlycogenBMI
        '
        Me.labPersonGlycogenBMI.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonGlycogenBMI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonGlycogenBMI.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonGlycogenBMI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonGlycogenBMI.Location = New System.Drawing.Point(160, 239)
        Me.labPersonGlycogenBMI.Name = "labPersonGlycogenBMI"
        Me.labPersonGlycogenBMI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonGlycogenBMI.Size = New System.Drawing.Size(265, 19)
        Me.labPersonGlycogenBMI.TabIndex = 13
        Me.labPersonGlycogenBMI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'labPersonDepleted
        '
        Me.labPersonDepleted.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.labPersonDepleted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPersonDepleted.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPersonDepleted.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPersonDepleted.Location = New System.Drawing.Point(160, 203)
        Me.labPersonDepleted.Name = "labPersonDepleted"
        Me.labPersonDepleted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPersonDepleted.Size = New System.Drawing.Size(265, 19)
        Me.labPersonDepleted.TabIndex = 12
        Me.labPersonDepleted.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(424, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(265, 19)
        Me.Label1.TabIndex = 11
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(424, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(265, 19)
        Me.Label2.TabIndex = 10
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrameLBMKnown
        '
        Me.FrameLBMKnown.BackColor = System.Drawing.SystemColors.Control
        Me.FrameLBMKnown.Controls.Add(Me.labLBM)
        Me.FrameLBMKnown.Controls.Add(Me.labTotalGlycogenMax)
        Me.FrameLBMKnown.Controls.Add(Me.labMuscleGlycogenMaxValue)
        Me.FrameLBMKnown.Controls.Add(Me.labMuscleGlycogenMax)
        Me.FrameLBMKnown.Controls.Add(Me.labLiverGlycogenMaxValue)
        Me.FrameLBMKnown.Controls.Add(Me.labLiverGlycogenMax)
        Me.FrameLBMKnown.Controls.Add(Me.labLBMValue)
        Me.FrameLBMKnown.Controls.Add(Me.labTotalGlycogenMaxValue)
        Me.FrameLBMKnown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FrameLBMKnown.Location = New System.Drawing.Point(0, 358)
        Me.FrameLBMKnown.Name = "FrameLBMKnown"
        Me.FrameLBMKnown.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameLBMKnown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameLBMKnown.Size = New System.Drawing.Size(689, 105)
        Me.FrameLBMKnown.TabIndex = 48
        Me.FrameLBMKnown.TabStop = False
        '
        'labLBM
        '
        Me.labLBM.BackColor = System.Drawing.SystemColors.Control
        Me.labLBM.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLBM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labLBM.Location = New System.Drawing.Point(32, 32)
        Me.labLBM.Name = "labLBM"
        Me.labLBM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLBM.Size = New System.Drawing.Size(113, 33)
        Me.labLBM.TabIndex = 56
        Me.labLBM.Text = "LBM (kg)"
        '
        'labTotalGlycogenMax
        '
        Me.labTotalGlycogenMax.BackColor = System.Drawing.SystemColors.Control
        Me.labTotalGlycogenMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTotalGlycogenMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTotalGlycogenMax.Location = New System.Drawing.Point(32, 64)
        Me.labTotalGlycogenMax.Name = "labTotalGlycogenMax"
        Me.labTotalGlycogenMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTotalGlycogenMax.Size = New System.Drawing.Size(129, 33)
        Me.labTotalGlycogenMax.TabIndex = 55
        Me.labTotalGlycogenMax.Text = "Total glycogen max (gm)"
        '
        'labMuscleGlycogenMaxValue
        '
        Me.labMuscleGlycogenMaxValue.BackColor = System.Drawing.SystemColors.Window
        Me.labMuscleGlycogenMaxValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMuscleGlycogenMaxValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMuscleGlycogenMaxValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labMuscleGlycogenMaxValue.Location = New System.Drawing.Point(392, 32)
        Me.labMuscleGlycogenMaxValue.Name = "labMuscleGlycogenMaxValue"
        Me.labMuscleGlycogenMaxValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMuscleGlycogenMaxValue.Size = New System.Drawing.Size(105, 17)
        Me.labMuscleGlycogenMaxValue.TabIndex = 54
        Me.labMuscleGlycogenMaxValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labMuscleGlycogenMax
        '
        Me.labMuscleGlycogenMax.BackColor = System.Drawing.SystemColors.Control
        Me.labMuscleGlycogenMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMuscleGlycogenMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labMuscleGlycogenMax.Location = New System.Drawing.Point(304, 32)
        Me.labMuscleGlycogenMax.Name = "labMuscleGlycogenMax"
        Me.labMuscleGlycogenMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMuscleGlycogenMax.Size = New System.Drawing.Size(81, 33)
        Me.labMuscleGlycogenMax.TabIndex = 53
        Me.labMuscleGlycogenMax.Text = "Muscle (gm):"
        '
        'labLiverGlycogenMaxValue
        '
        Me.labLiverGlycogenMaxValue.BackColor = System.Drawing.SystemColors.Window
        Me.labLiverGlycogenMaxValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLiverGlycogenMaxValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLiverGlycogenMaxValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labLiverGlycogenMaxValue.Location = New System.Drawing.Point(392, 64)
        Me.labLiverGlycogenMaxValue.Name = "labLiverGlycogenMaxValue"
        Me.labLiverGlycogenMaxValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLiverGlycogenMaxValue.Size = New System.Drawing.Size(105, 17)
        Me.labLiverGlycogenMaxValue.TabIndex = 52
        Me.labLiverGlycogenMaxValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labLiverGlycogenMax
        '
        Me.labLiverGlycogenMax.BackColor = System.Drawing.SystemColors.Control
        Me.labLiverGlycogenMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLiverGlycogenMax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labLiverGlycogenMax.Location = New System.Drawing.Point(304, 64)
        Me.labLiverGlycogenMax.Name = "labLiverGlycogenMax"
        Me.labLiverGlycogenMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLiverGlycogenMax.Size = New System.Drawing.Size(81, 33)
        Me.labLiverGlycogenMax.TabIndex = 51
        Me.labLiverGlycogenMax.Text = "Liver (gm):"
        '
        'labLBMValue
        '
        Me.labLBMValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.labLBMValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLBMValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.labLBMValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labLBMValue.Location = New System.Drawing.Point(168, 32)
        Me.labLBMValue.Name = "labLBMValue"
        Me.labLBMValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labLBMValue.Size = New System.Drawing.Size(105, 17)
        Me.labLBMValue.TabIndex = 50
        Me.labLBMValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labTotalGlycogenMaxValue
        '
        Me.labTotalGlycogenMaxValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.labTotalGlycogenMaxValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labTotalGlycogenMaxValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTotalGlycogenMaxValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labTotalGlycogenMaxValue.Location = New System.Drawing.Point(168, 64)
        Me.labTotalGlycogenMaxValue.Name = "labTotalGlycogenMaxValue"
        Me.labTotalGlycogenMaxValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTotalGlycogenMaxValue.Size = New System.Drawing.Size(105, 17)
        Me.labTotalGlycogenMaxValue.TabIndex = 49
        Me.labTotalGlycogenMaxValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmGlucoseCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(690, 463)
        Me.Controls.Add(Me.FrameUserInput)
        Me.Controls.Add(Me.FrameResult)
        Me.Controls.Add(Me.FrameLBMKnown)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGlucoseCalculator"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Glucose Calculator"
        Me.FrameUserInput.ResumeLayout(False)
        Me.FrameUserInput.PerformLayout()
        Me.FrameResult.ResumeLayout(False)
        Me.FrameResult.PerformLayout()
        Me.FrameLBMKnown.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
