<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnthropometric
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
        Me.WeightTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.WaistCircumferenceTextBox = New System.Windows.Forms.TextBox()
        Me.HipCircumferenceTextBox = New System.Windows.Forms.TextBox()
        Me.NeckCircumferenceTextBox = New System.Windows.Forms.TextBox()
        Me.WaistToHipRatioTextBox = New System.Windows.Forms.TextBox()
        Me.LeftMidBicepTextBox = New System.Windows.Forms.TextBox()
        Me.RightMidBicepTextBox = New System.Windows.Forms.TextBox()
        Me.LeftThighTextBox = New System.Windows.Forms.TextBox()
        Me.RightThighTextBox = New System.Windows.Forms.TextBox()
        Me.BodyFatPercentTextBox = New System.Windows.Forms.TextBox()
        Me.BodyFatTextBox = New System.Windows.Forms.TextBox()
        Me.ActiveTissueMassPercentTextBox = New System.Windows.Forms.TextBox()
        Me.ActiveTissueMassTextBox = New System.Windows.Forms.TextBox()
        Me.HydrationTextBox = New System.Windows.Forms.TextBox()
        Me.TotalBodyNumberTextBox = New System.Windows.Forms.TextBox()
        Me.FastingPeriodTextBox = New System.Windows.Forms.TextBox()
        Me.AnthropometricOKbtn = New System.Windows.Forms.Button()
        Me.AnthropometricCancelbtn = New System.Windows.Forms.Button()
        Me.InitialHeaderLabel = New System.Windows.Forms.Label()
        Me.PreviousHeaderLabel = New System.Windows.Forms.Label()
        Me.CurrentHeaderLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.PreviousDateLabel = New System.Windows.Forms.Label()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.InitialTimeLabel = New System.Windows.Forms.Label()
        Me.PreviousTimeLabel = New System.Windows.Forms.Label()
        Me.WeightLabel = New System.Windows.Forms.Label()
        Me.InitialWeightLabel = New System.Windows.Forms.Label()
        Me.PreviousWeightLabel = New System.Windows.Forms.Label()
        Me.HeightLabel = New System.Windows.Forms.Label()
        Me.InitialHeightLabel = New System.Windows.Forms.Label()
        Me.PreviousHeightLabel = New System.Windows.Forms.Label()
        Me.WaistCircumferenceLabel = New System.Windows.Forms.Label()
        Me.InitialWaistLabel = New System.Windows.Forms.Label()
        Me.PreviousWaistLabel = New System.Windows.Forms.Label()
        Me.HipCircumferenceLabel = New System.Windows.Forms.Label()
        Me.InitialHipLabel = New System.Windows.Forms.Label()
        Me.PreviousHipLabel = New System.Windows.Forms.Label()
        Me.NeckCircumferenceLabel = New System.Windows.Forms.Label()
        Me.InitialNeckLabel = New System.Windows.Forms.Label()
        Me.PreviousNeckLabel = New System.Windows.Forms.Label()
        Me.WaistToHipRatioLabel = New System.Windows.Forms.Label()
        Me.InitialWaistHipRatioLabel = New System.Windows.Forms.Label()
        Me.PreviousWaistHipRatioLabel = New System.Windows.Forms.Label()
        Me.LeftMidBicepLabel = New System.Windows.Forms.Label()
        Me.InitialLeftBicepLabel = New System.Windows.Forms.Label()
        Me.PreviousLeftBicepLabel = New System.Windows.Forms.Label()
        Me.RightMidBicepLabel = New System.Windows.Forms.Label()
        Me.InitialRightBicepLabel = New System.Windows.Forms.Label()
        Me.PreviousRightBicepLabel = New System.Windows.Forms.Label()
        Me.LeftThighLabel = New System.Windows.Forms.Label()
        Me.InitialLeftThighLabel = New System.Windows.Forms.Label()
        Me.PreviousLeftThighLabel = New System.Windows.Forms.Label()
        Me.RightThighLabel = New System.Windows.Forms.Label()
        Me.InitialRightThighLabel = New System.Windows.Forms.Label()
        Me.PreviousRightThighLabel = New System.Windows.Forms.Label()
        Me.BodyFatPercentLabel = New System.Windows.Forms.Label()
        Me.InitialBodyFatPercentLabel = New System.Windows.Forms.Label()
        Me.PreviousBodyFatPercentLabel = New System.Windows.Forms.Label()
        Me.BodyFatLabel = New System.Windows.Forms.Label()
        Me.InitialBodyFatLabel = New System.Windows.Forms.Label()
        Me.PreviousBodyFatLabel = New System.Windows.Forms.Label()
        Me.ActiveTissueMassPercentLabel = New System.Windows.Forms.Label()
        Me.InitialATMPercentLabel = New System.Windows.Forms.Label()
        Me.PreviousATMPercentLabel = New System.Windows.Forms.Label()
        Me.ActiveTissueMassLabel = New System.Windows.Forms.Label()
        Me.InitialATMLabel = New System.Windows.Forms.Label()
        Me.PreviousATMLabel = New System.Windows.Forms.Label()
        Me.HydrationLabel = New System.Windows.Forms.Label()
        Me.InitialHydrationLabel = New System.Windows.Forms.Label()
        Me.PreviousHydrationLabel = New System.Windows.Forms.Label()
        Me.TotalBodyNumberLabel = New System.Windows.Forms.Label()
        Me.InitialTotalBodyNumberLabel = New System.Windows.Forms.Label()
        Me.PreviousTotalBodyNumberLabel = New System.Windows.Forms.Label()
        Me.FastingPeriodLabel = New System.Windows.Forms.Label()
        Me.InitialFastingPeriodLabel = New System.Windows.Forms.Label()
        Me.PreviousFastingPeriodLabel = New System.Windows.Forms.Label()
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet()
        Me.TestTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WeightTextBox
        '
        Me.WeightTextBox.Location = New System.Drawing.Point(520, 88)
        Me.WeightTextBox.Name = "WeightTextBox"
        Me.WeightTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WeightTextBox.TabIndex = 0
        '
        'HeightTextBox
        '
        Me.HeightTextBox.Location = New System.Drawing.Point(520, 112)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HeightTextBox.TabIndex = 1
        '
        'WaistCircumferenceTextBox
        '
        Me.WaistCircumferenceTextBox.Location = New System.Drawing.Point(520, 136)
        Me.WaistCircumferenceTextBox.Name = "WaistCircumferenceTextBox"
        Me.WaistCircumferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WaistCircumferenceTextBox.TabIndex = 2
        '
        'HipCircumferenceTextBox
        '
        Me.HipCircumferenceTextBox.Location = New System.Drawing.Point(520, 160)
        Me.HipCircumferenceTextBox.Name = "HipCircumferenceTextBox"
        Me.HipCircumferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HipCircumferenceTextBox.TabIndex = 3
        '
        'NeckCircumferenceTextBox
        '
        Me.NeckCircumferenceTextBox.Location = New System.Drawing.Point(520, 184)
        Me.NeckCircumferenceTextBox.Name = "NeckCircumferenceTextBox"
        Me.NeckCircumferenceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NeckCircumferenceTextBox.TabIndex = 4
        '
        'WaistToHipRatioTextBox
        '
        Me.WaistToHipRatioTextBox.Location = New System.Drawing.Point(520, 208)
        Me.WaistToHipRatioTextBox.Name = "WaistToHipRatioTextBox"
        Me.WaistToHipRatioTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WaistToHipRatioTextBox.TabIndex = 5
        '
        'LeftMidBicepTextBox
        '
        Me.LeftMidBicepTextBox.Location = New System.Drawing.Point(520, 232)
        Me.LeftMidBicepTextBox.Name = "LeftMidBicepTextBox"
        Me.LeftMidBicepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LeftMidBicepTextBox.TabIndex = 6
        '
        'RightMidBicepTextBox
        '
        Me.RightMidBicepTextBox.Location = New System.Drawing.Point(520, 256)
        Me.RightMidBicepTextBox.Name = "RightMidBicepTextBox"
        Me.RightMidBicepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RightMidBicepTextBox.TabIndex = 7
        '
        'LeftThighTextBox
        '
        Me.LeftThighTextBox.Location = New System.Drawing.Point(520, 280)
        Me.LeftThighTextBox.Name = "LeftThighTextBox"
        Me.LeftThighTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LeftThighTextBox.TabIndex = 8
        '
        'RightThighTextBox
        '
        Me.RightThighTextBox.Location = New System.Drawing.Point(520, 304)
        Me.RightThighTextBox.Name = "RightThighTextBox"
        Me.RightThighTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RightThighTextBox.TabIndex = 9
        '
        'BodyFatPercentTextBox
        '
        Me.BodyFatPercentTextBox.Location = New System.Drawing.Point(520, 328)
        Me.BodyFatPercentTextBox.Name = "BodyFatPercentTextBox"
        Me.BodyFatPercentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BodyFatPercentTextBox.TabIndex = 10
        '
        'BodyFatTextBox
        '
        Me.BodyFatTextBox.Location = New System.Drawing.Point(520, 352)
        Me.BodyFatTextBox.Name = "BodyFatTextBox"
        Me.BodyFatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BodyFatTextBox.TabIndex = 11
        '
        'ActiveTissueMassPercentTextBox
        '
        Me.ActiveTissueMassPercentTextBox.Location = New System.Drawing.Point(520, 376)
        Me.ActiveTissueMassPercentTextBox.Name = "ActiveTissueMassPercentTextBox"
        Me.ActiveTissueMassPercentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ActiveTissueMassPercentTextBox.TabIndex = 12
        '
        'ActiveTissueMassTextBox
        '
        Me.ActiveTissueMassTextBox.Location = New System.Drawing.Point(520, 400)
        Me.ActiveTissueMassTextBox.Name = "ActiveTissueMassTextBox"
        Me.ActiveTissueMassTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ActiveTissueMassTextBox.TabIndex = 13
        '
        'HydrationTextBox
        '
        Me.HydrationTextBox.Location = New System.Drawing.Point(520, 424)
        Me.HydrationTextBox.Name = "HydrationTextBox"
        Me.HydrationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HydrationTextBox.TabIndex = 14
        '
        'TotalBodyNumberTextBox
        '
        Me.TotalBodyNumberTextBox.Location = New System.Drawing.Point(520, 448)
        Me.TotalBodyNumberTextBox.Name = "TotalBodyNumberTextBox"
        Me.TotalBodyNumberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalBodyNumberTextBox.TabIndex = 15
        '
        'FastingPeriodTextBox
        '
        Me.FastingPeriodTextBox.Location = New System.Drawing.Point(520, 472)
        Me.FastingPeriodTextBox.Name = "FastingPeriodTextBox"
        Me.FastingPeriodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FastingPeriodTextBox.TabIndex = 16
        '
        'AnthropometricOKbtn
        '
        Me.AnthropometricOKbtn.Location = New System.Drawing.Point(440, 512)
        Me.AnthropometricOKbtn.Name = "AnthropometricOKbtn"
        Me.AnthropometricOKbtn.Size = New System.Drawing.Size(75, 23)
        Me.AnthropometricOKbtn.TabIndex = 17
        Me.AnthropometricOKbtn.Text = "OK"
        Me.AnthropometricOKbtn.UseVisualStyleBackColor = True
        '
        'AnthropometricCancelbtn
        '
        Me.AnthropometricCancelbtn.Location = New System.Drawing.Point(545, 512)
        Me.AnthropometricCancelbtn.Name = "AnthropometricCancelbtn"
        Me.AnthropometricCancelbtn.Size = New System.Drawing.Size(75, 23)
        Me.AnthropometricCancelbtn.TabIndex = 18
        Me.AnthropometricCancelbtn.Text = "Cancel"
        Me.AnthropometricCancelbtn.UseVisualStyleBackColor = True
        '
        'InitialHeaderLabel
        '
        Me.InitialHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialHeaderLabel.Location = New System.Drawing.Point(180, 12)
        Me.InitialHeaderLabel.Name = "InitialHeaderLabel"
        Me.InitialHeaderLabel.Size = New System.Drawing.Size(140, 20)
        Me.InitialHeaderLabel.TabIndex = 19
        Me.InitialHeaderLabel.Text = "Initial"
        Me.InitialHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousHeaderLabel
        '
        Me.PreviousHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousHeaderLabel.Location = New System.Drawing.Point(360, 12)
        Me.PreviousHeaderLabel.Name = "PreviousHeaderLabel"
        Me.PreviousHeaderLabel.Size = New System.Drawing.Size(140, 20)
        Me.PreviousHeaderLabel.TabIndex = 20
        Me.PreviousHeaderLabel.Text = "Previous"
        Me.PreviousHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CurrentHeaderLabel
        '
        Me.CurrentHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentHeaderLabel.Location = New System.Drawing.Point(520, 12)
        Me.CurrentHeaderLabel.Name = "CurrentHeaderLabel"
        Me.CurrentHeaderLabel.Size = New System.Drawing.Size(140, 20)
        Me.CurrentHeaderLabel.TabIndex = 21
        Me.CurrentHeaderLabel.Text = "Current"
        Me.CurrentHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(12, 40)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(160, 20)
        Me.DateLabel.TabIndex = 22
        Me.DateLabel.Text = "Date"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.Location = New System.Drawing.Point(180, 40)
        Me.InitialDateLabel.Name = "InitialDateLabel"
        Me.InitialDateLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialDateLabel.TabIndex = 23
        Me.InitialDateLabel.Text = "-"
        Me.InitialDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousDateLabel
        '
        Me.PreviousDateLabel.Location = New System.Drawing.Point(360, 40)
        Me.PreviousDateLabel.Name = "PreviousDateLabel"
        Me.PreviousDateLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousDateLabel.TabIndex = 24
        Me.PreviousDateLabel.Text = "-"
        Me.PreviousDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimeLabel
        '
        Me.TimeLabel.Location = New System.Drawing.Point(12, 64)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(160, 20)
        Me.TimeLabel.TabIndex = 25
        Me.TimeLabel.Text = "Time"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTimeLabel
        '
        Me.InitialTimeLabel.Location = New System.Drawing.Point(180, 64)
        Me.InitialTimeLabel.Name = "InitialTimeLabel"
        Me.InitialTimeLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialTimeLabel.TabIndex = 26
        Me.InitialTimeLabel.Text = "-"
        Me.InitialTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousTimeLabel
        '
        Me.PreviousTimeLabel.Location = New System.Drawing.Point(360, 64)
        Me.PreviousTimeLabel.Name = "PreviousTimeLabel"
        Me.PreviousTimeLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousTimeLabel.TabIndex = 27
        Me.PreviousTimeLabel.Text = "-"
        Me.PreviousTimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WeightLabel
        '
        Me.WeightLabel.Location = New System.Drawing.Point(12, 88)
        Me.WeightLabel.Name = "WeightLabel"
        Me.WeightLabel.Size = New System.Drawing.Size(160, 20)
        Me.WeightLabel.TabIndex = 28
        Me.WeightLabel.Text = "Weight (kg)"
        Me.WeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialWeightLabel
        '
        Me.InitialWeightLabel.Location = New System.Drawing.Point(180, 88)
        Me.InitialWeightLabel.Name = "InitialWeightLabel"
        Me.InitialWeightLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialWeightLabel.TabIndex = 29
        Me.InitialWeightLabel.Text = "-"
        Me.InitialWeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousWeightLabel
        '
        Me.PreviousWeightLabel.Location = New System.Drawing.Point(360, 88)
        Me.PreviousWeightLabel.Name = "PreviousWeightLabel"
        Me.PreviousWeightLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousWeightLabel.TabIndex = 30
        Me.PreviousWeightLabel.Text = "-"
        Me.PreviousWeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeightLabel
        '
        Me.HeightLabel.Location = New System.Drawing.Point(12, 112)
        Me.HeightLabel.Name = "HeightLabel"
        Me.HeightLabel.Size = New System.Drawing.Size(160, 20)
        Me.HeightLabel.TabIndex = 31
        Me.HeightLabel.Text = "Height (cm)"
        Me.HeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialHeightLabel
        '
        Me.InitialHeightLabel.Location = New System.Drawing.Point(180, 112)
        Me.InitialHeightLabel.Name = "InitialHeightLabel"
        Me.InitialHeightLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialHeightLabel.TabIndex = 32
        Me.InitialHeightLabel.Text = "-"
        Me.InitialHeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousHeightLabel
        '
        Me.PreviousHeightLabel.Location = New System.Drawing.Point(360, 112)
        Me.PreviousHeightLabel.Name = "PreviousHeightLabel"
        Me.PreviousHeightLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousHeightLabel.TabIndex = 33
        Me.PreviousHeightLabel.Text = "-"
        Me.PreviousHeightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WaistCircumferenceLabel
        '
        Me.WaistCircumferenceLabel.Location = New System.Drawing.Point(12, 136)
        Me.WaistCircumferenceLabel.Name = "WaistCircumferenceLabel"
        Me.WaistCircumferenceLabel.Size = New System.Drawing.Size(160, 20)
        Me.WaistCircumferenceLabel.TabIndex = 34
        Me.WaistCircumferenceLabel.Text = "Waist Circumference"
        Me.WaistCircumferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialWaistLabel
        '
        Me.InitialWaistLabel.Location = New System.Drawing.Point(180, 136)
        Me.InitialWaistLabel.Name = "InitialWaistLabel"
        Me.InitialWaistLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialWaistLabel.TabIndex = 35
        Me.InitialWaistLabel.Text = "-"
        Me.InitialWaistLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousWaistLabel
        '
        Me.PreviousWaistLabel.Location = New System.Drawing.Point(360, 136)
        Me.PreviousWaistLabel.Name = "PreviousWaistLabel"
        Me.PreviousWaistLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousWaistLabel.TabIndex = 36
        Me.PreviousWaistLabel.Text = "-"
        Me.PreviousWaistLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HipCircumferenceLabel
        '
        Me.HipCircumferenceLabel.Location = New System.Drawing.Point(12, 160)
        Me.HipCircumferenceLabel.Name = "HipCircumferenceLabel"
        Me.HipCircumferenceLabel.Size = New System.Drawing.Size(160, 20)
        Me.HipCircumferenceLabel.TabIndex = 37
        Me.HipCircumferenceLabel.Text = "Hip Circumference"
        Me.HipCircumferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialHipLabel
        '
        Me.InitialHipLabel.Location = New System.Drawing.Point(180, 160)
        Me.InitialHipLabel.Name = "InitialHipLabel"
        Me.InitialHipLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialHipLabel.TabIndex = 38
        Me.InitialHipLabel.Text = "-"
        Me.InitialHipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousHipLabel
        '
        Me.PreviousHipLabel.Location = New System.Drawing.Point(360, 160)
        Me.PreviousHipLabel.Name = "PreviousHipLabel"
        Me.PreviousHipLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousHipLabel.TabIndex = 39
        Me.PreviousHipLabel.Text = "-"
        Me.PreviousHipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NeckCircumferenceLabel
        '
        Me.NeckCircumferenceLabel.Location = New System.Drawing.Point(12, 184)
        Me.NeckCircumferenceLabel.Name = "NeckCircumferenceLabel"
        Me.NeckCircumferenceLabel.Size = New System.Drawing.Size(160, 20)
        Me.NeckCircumferenceLabel.TabIndex = 40
        Me.NeckCircumferenceLabel.Text = "Neck Circumference"
        Me.NeckCircumferenceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialNeckLabel
        '
        Me.InitialNeckLabel.Location = New System.Drawing.Point(180, 184)
        Me.InitialNeckLabel.Name = "InitialNeckLabel"
        Me.InitialNeckLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialNeckLabel.TabIndex = 41
        Me.InitialNeckLabel.Text = "-"
        Me.InitialNeckLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousNeckLabel
        '
        Me.PreviousNeckLabel.Location = New System.Drawing.Point(360, 184)
        Me.PreviousNeckLabel.Name = "PreviousNeckLabel"
        Me.PreviousNeckLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousNeckLabel.TabIndex = 42
        Me.PreviousNeckLabel.Text = "-"
        Me.PreviousNeckLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WaistToHipRatioLabel
        '
        Me.WaistToHipRatioLabel.Location = New System.Drawing.Point(12, 208)
        Me.WaistToHipRatioLabel.Name = "WaistToHipRatioLabel"
        Me.WaistToHipRatioLabel.Size = New System.Drawing.Size(160, 20)
        Me.WaistToHipRatioLabel.TabIndex = 43
        Me.WaistToHipRatioLabel.Text = "Waist to Hip Ratio"
        Me.WaistToHipRatioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialWaistHipRatioLabel
        '
        Me.InitialWaistHipRatioLabel.Location = New System.Drawing.Point(180, 208)
        Me.InitialWaistHipRatioLabel.Name = "InitialWaistHipRatioLabel"
        Me.InitialWaistHipRatioLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialWaistHipRatioLabel.TabIndex = 44
        Me.InitialWaistHipRatioLabel.Text = "-"
        Me.InitialWaistHipRatioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousWaistHipRatioLabel
        '
        Me.PreviousWaistHipRatioLabel.Location = New System.Drawing.Point(360, 208)
        Me.PreviousWaistHipRatioLabel.Name = "PreviousWaistHipRatioLabel"
        Me.PreviousWaistHipRatioLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousWaistHipRatioLabel.TabIndex = 45
        Me.PreviousWaistHipRatioLabel.Text = "-"
        Me.PreviousWaistHipRatioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LeftMidBicepLabel
        '
        Me.LeftMidBicepLabel.Location = New System.Drawing.Point(12, 232)
        Me.LeftMidBicepLabel.Name = "LeftMidBicepLabel"
        Me.LeftMidBicepLabel.Size = New System.Drawing.Size(160, 20)
        Me.LeftMidBicepLabel.TabIndex = 46
        Me.LeftMidBicepLabel.Text = "Left Mid Bicep"
        Me.LeftMidBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialLeftBicepLabel
        '
        Me.InitialLeftBicepLabel.Location = New System.Drawing.Point(180, 232)
        Me.InitialLeftBicepLabel.Name = "InitialLeftBicepLabel"
        Me.InitialLeftBicepLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialLeftBicepLabel.TabIndex = 47
        Me.InitialLeftBicepLabel.Text = "-"
        Me.InitialLeftBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousLeftBicepLabel
        '
        Me.PreviousLeftBicepLabel.Location = New System.Drawing.Point(360, 232)
        Me.PreviousLeftBicepLabel.Name = "PreviousLeftBicepLabel"
        Me.PreviousLeftBicepLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousLeftBicepLabel.TabIndex = 48
        Me.PreviousLeftBicepLabel.Text = "-"
        Me.PreviousLeftBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RightMidBicepLabel
        '
        Me.RightMidBicepLabel.Location = New System.Drawing.Point(12, 256)
        Me.RightMidBicepLabel.Name = "RightMidBicepLabel"
        Me.RightMidBicepLabel.Size = New System.Drawing.Size(160, 20)
        Me.RightMidBicepLabel.TabIndex = 49
        Me.RightMidBicepLabel.Text = "Right Mid Bicep"
        Me.RightMidBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialRightBicepLabel
        '
        Me.InitialRightBicepLabel.Location = New System.Drawing.Point(180, 256)
        Me.InitialRightBicepLabel.Name = "InitialRightBicepLabel"
        Me.InitialRightBicepLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialRightBicepLabel.TabIndex = 50
        Me.InitialRightBicepLabel.Text = "-"
        Me.InitialRightBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousRightBicepLabel
        '
        Me.PreviousRightBicepLabel.Location = New System.Drawing.Point(360, 256)
        Me.PreviousRightBicepLabel.Name = "PreviousRightBicepLabel"
        Me.PreviousRightBicepLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousRightBicepLabel.TabIndex = 51
        Me.PreviousRightBicepLabel.Text = "-"
        Me.PreviousRightBicepLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LeftThighLabel
        '
        Me.LeftThighLabel.Location = New System.Drawing.Point(12, 280)
        Me.LeftThighLabel.Name = "LeftThighLabel"
        Me.LeftThighLabel.Size = New System.Drawing.Size(160, 20)
        Me.LeftThighLabel.TabIndex = 52
        Me.LeftThighLabel.Text = "Left Thigh"
        Me.LeftThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialLeftThighLabel
        '
        Me.InitialLeftThighLabel.Location = New System.Drawing.Point(180, 280)
        Me.InitialLeftThighLabel.Name = "InitialLeftThighLabel"
        Me.InitialLeftThighLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialLeftThighLabel.TabIndex = 53
        Me.InitialLeftThighLabel.Text = "-"
        Me.InitialLeftThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousLeftThighLabel
        '
        Me.PreviousLeftThighLabel.Location = New System.Drawing.Point(360, 280)
        Me.PreviousLeftThighLabel.Name = "PreviousLeftThighLabel"
        Me.PreviousLeftThighLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousLeftThighLabel.TabIndex = 54
        Me.PreviousLeftThighLabel.Text = "-"
        Me.PreviousLeftThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RightThighLabel
        '
        Me.RightThighLabel.Location = New System.Drawing.Point(12, 304)
        Me.RightThighLabel.Name = "RightThighLabel"
        Me.RightThighLabel.Size = New System.Drawing.Size(160, 20)
        Me.RightThighLabel.TabIndex = 55
        Me.RightThighLabel.Text = "Right Thigh"
        Me.RightThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialRightThighLabel
        '
        Me.InitialRightThighLabel.Location = New System.Drawing.Point(180, 304)
        Me.InitialRightThighLabel.Name = "InitialRightThighLabel"
        Me.InitialRightThighLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialRightThighLabel.TabIndex = 56
        Me.InitialRightThighLabel.Text = "-"
        Me.InitialRightThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousRightThighLabel
        '
        Me.PreviousRightThighLabel.Location = New System.Drawing.Point(360, 304)
        Me.PreviousRightThighLabel.Name = "PreviousRightThighLabel"
        Me.PreviousRightThighLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousRightThighLabel.TabIndex = 57
        Me.PreviousRightThighLabel.Text = "-"
        Me.PreviousRightThighLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BodyFatPercentLabel
        '
        Me.BodyFatPercentLabel.Location = New System.Drawing.Point(12, 328)
        Me.BodyFatPercentLabel.Name = "BodyFatPercentLabel"
        Me.BodyFatPercentLabel.Size = New System.Drawing.Size(160, 20)
        Me.BodyFatPercentLabel.TabIndex = 58
        Me.BodyFatPercentLabel.Text = "Body Fat (%)"
        Me.BodyFatPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialBodyFatPercentLabel
        '
        Me.InitialBodyFatPercentLabel.Location = New System.Drawing.Point(180, 328)
        Me.InitialBodyFatPercentLabel.Name = "InitialBodyFatPercentLabel"
        Me.InitialBodyFatPercentLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialBodyFatPercentLabel.TabIndex = 59
        Me.InitialBodyFatPercentLabel.Text = "-"
        Me.InitialBodyFatPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousBodyFatPercentLabel
        '
        Me.PreviousBodyFatPercentLabel.Location = New System.Drawing.Point(360, 328)
        Me.PreviousBodyFatPercentLabel.Name = "PreviousBodyFatPercentLabel"
        Me.PreviousBodyFatPercentLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousBodyFatPercentLabel.TabIndex = 60
        Me.PreviousBodyFatPercentLabel.Text = "-"
        Me.PreviousBodyFatPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BodyFatLabel
        '
        Me.BodyFatLabel.Location = New System.Drawing.Point(12, 352)
        Me.BodyFatLabel.Name = "BodyFatLabel"
        Me.BodyFatLabel.Size = New System.Drawing.Size(160, 20)
        Me.BodyFatLabel.TabIndex = 61
        Me.BodyFatLabel.Text = "Body Fat (kg)"
        Me.BodyFatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialBodyFatLabel
        '
        Me.InitialBodyFatLabel.Location = New System.Drawing.Point(180, 352)
        Me.InitialBodyFatLabel.Name = "InitialBodyFatLabel"
        Me.InitialBodyFatLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialBodyFatLabel.TabIndex = 62
        Me.InitialBodyFatLabel.Text = "-"
        Me.InitialBodyFatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousBodyFatLabel
        '
        Me.PreviousBodyFatLabel.Location = New System.Drawing.Point(360, 352)
        Me.PreviousBodyFatLabel.Name = "PreviousBodyFatLabel"
        Me.PreviousBodyFatLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousBodyFatLabel.TabIndex = 63
        Me.PreviousBodyFatLabel.Text = "-"
        Me.PreviousBodyFatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActiveTissueMassPercentLabel
        '
        Me.ActiveTissueMassPercentLabel.Location = New System.Drawing.Point(12, 376)
        Me.ActiveTissueMassPercentLabel.Name = "ActiveTissueMassPercentLabel"
        Me.ActiveTissueMassPercentLabel.Size = New System.Drawing.Size(160, 20)
        Me.ActiveTissueMassPercentLabel.TabIndex = 64
        Me.ActiveTissueMassPercentLabel.Text = "Active Tissue Mass (%)"
        Me.ActiveTissueMassPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialATMPercentLabel
        '
        Me.InitialATMPercentLabel.Location = New System.Drawing.Point(180, 376)
        Me.InitialATMPercentLabel.Name = "InitialATMPercentLabel"
        Me.InitialATMPercentLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialATMPercentLabel.TabIndex = 65
        Me.InitialATMPercentLabel.Text = "-"
        Me.InitialATMPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousATMPercentLabel
        '
        Me.PreviousATMPercentLabel.Location = New System.Drawing.Point(360, 376)
        Me.PreviousATMPercentLabel.Name = "PreviousATMPercentLabel"
        Me.PreviousATMPercentLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousATMPercentLabel.TabIndex = 66
        Me.PreviousATMPercentLabel.Text = "-"
        Me.PreviousATMPercentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActiveTissueMassLabel
        '
        Me.ActiveTissueMassLabel.Location = New System.Drawing.Point(12, 400)
        Me.ActiveTissueMassLabel.Name = "ActiveTissueMassLabel"
        Me.ActiveTissueMassLabel.Size = New System.Drawing.Size(160, 20)
        Me.ActiveTissueMassLabel.TabIndex = 67
        Me.ActiveTissueMassLabel.Text = "Active Tissue Mass (kg)"
        Me.ActiveTissueMassLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialATMLabel
        '
        Me.InitialATMLabel.Location = New System.Drawing.Point(180, 400)
        Me.InitialATMLabel.Name = "InitialATMLabel"
        Me.InitialATMLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialATMLabel.TabIndex = 68
        Me.InitialATMLabel.Text = "-"
        Me.InitialATMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousATMLabel
        '
        Me.PreviousATMLabel.Location = New System.Drawing.Point(360, 400)
        Me.PreviousATMLabel.Name = "PreviousATMLabel"
        Me.PreviousATMLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousATMLabel.TabIndex = 69
        Me.PreviousATMLabel.Text = "-"
        Me.PreviousATMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HydrationLabel
        '
        Me.HydrationLabel.Location = New System.Drawing.Point(12, 424)
        Me.HydrationLabel.Name = "HydrationLabel"
        Me.HydrationLabel.Size = New System.Drawing.Size(160, 20)
        Me.HydrationLabel.TabIndex = 70
        Me.HydrationLabel.Text = "Hydration"
        Me.HydrationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialHydrationLabel
        '
        Me.InitialHydrationLabel.Location = New System.Drawing.Point(180, 424)
        Me.InitialHydrationLabel.Name = "InitialHydrationLabel"
        Me.InitialHydrationLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialHydrationLabel.TabIndex = 71
        Me.InitialHydrationLabel.Text = "-"
        Me.InitialHydrationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousHydrationLabel
        '
        Me.PreviousHydrationLabel.Location = New System.Drawing.Point(360, 424)
        Me.PreviousHydrationLabel.Name = "PreviousHydrationLabel"
        Me.PreviousHydrationLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousHydrationLabel.TabIndex = 72
        Me.PreviousHydrationLabel.Text = "-"
        Me.PreviousHydrationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBodyNumberLabel
        '
        Me.TotalBodyNumberLabel.Location = New System.Drawing.Point(12, 448)
        Me.TotalBodyNumberLabel.Name = "TotalBodyNumberLabel"
        Me.TotalBodyNumberLabel.Size = New System.Drawing.Size(160, 20)
        Me.TotalBodyNumberLabel.TabIndex = 73
        Me.TotalBodyNumberLabel.Text = "Total Body Number"
        Me.TotalBodyNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTotalBodyNumberLabel
        '
        Me.InitialTotalBodyNumberLabel.Location = New System.Drawing.Point(180, 448)
        Me.InitialTotalBodyNumberLabel.Name = "InitialTotalBodyNumberLabel"
        Me.InitialTotalBodyNumberLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialTotalBodyNumberLabel.TabIndex = 74
        Me.InitialTotalBodyNumberLabel.Text = "-"
        Me.InitialTotalBodyNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousTotalBodyNumberLabel
        '
        Me.PreviousTotalBodyNumberLabel.Location = New System.Drawing.Point(360, 448)
        Me.PreviousTotalBodyNumberLabel.Name = "PreviousTotalBodyNumberLabel"
        Me.PreviousTotalBodyNumberLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousTotalBodyNumberLabel.TabIndex = 75
        Me.PreviousTotalBodyNumberLabel.Text = "-"
        Me.PreviousTotalBodyNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FastingPeriodLabel
        '
        Me.FastingPeriodLabel.Location = New System.Drawing.Point(12, 472)
        Me.FastingPeriodLabel.Name = "FastingPeriodLabel"
        Me.FastingPeriodLabel.Size = New System.Drawing.Size(160, 20)
        Me.FastingPeriodLabel.TabIndex = 76
        Me.FastingPeriodLabel.Text = "Fasting Period (hours)"
        Me.FastingPeriodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialFastingPeriodLabel
        '
        Me.InitialFastingPeriodLabel.Location = New System.Drawing.Point(180, 472)
        Me.InitialFastingPeriodLabel.Name = "InitialFastingPeriodLabel"
        Me.InitialFastingPeriodLabel.Size = New System.Drawing.Size(175, 20)
        Me.InitialFastingPeriodLabel.TabIndex = 77
        Me.InitialFastingPeriodLabel.Text = "-"
        Me.InitialFastingPeriodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PreviousFastingPeriodLabel
        '
        Me.PreviousFastingPeriodLabel.Location = New System.Drawing.Point(360, 472)
        Me.PreviousFastingPeriodLabel.Name = "PreviousFastingPeriodLabel"
        Me.PreviousFastingPeriodLabel.Size = New System.Drawing.Size(155, 20)
        Me.PreviousFastingPeriodLabel.TabIndex = 78
        Me.PreviousFastingPeriodLabel.Text = "-"
        Me.PreviousFastingPeriodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZenlerexDataSet
        '
        Me.ZenlerexDataSet.DataSetName = "zenlerexDataSet"
        Me.ZenlerexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TestTableAdapter
        '
        Me.TestTableAdapter.ClearBeforeFill = True
        '
        'frmAnthropometric
        '
        Me.AcceptButton = Me.AnthropometricOKbtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.AnthropometricCancelbtn
        Me.ClientSize = New System.Drawing.Size(632, 547)
        Me.Controls.Add(Me.PreviousFastingPeriodLabel)
        Me.Controls.Add(Me.InitialFastingPeriodLabel)
        Me.Controls.Add(Me.FastingPeriodLabel)
        Me.Controls.Add(Me.PreviousTotalBodyNumberLabel)
        Me.Controls.Add(Me.InitialTotalBodyNumberLabel)
        Me.Controls.Add(Me.TotalBodyNumberLabel)
        Me.Controls.Add(Me.PreviousHydrationLabel)
        Me.Controls.Add(Me.InitialHydrationLabel)
        Me.Controls.Add(Me.HydrationLabel)
        Me.Controls.Add(Me.PreviousATMLabel)
        Me.Controls.Add(Me.InitialATMLabel)
        Me.Controls.Add(Me.ActiveTissueMassLabel)
        Me.Controls.Add(Me.PreviousATMPercentLabel)
        Me.Controls.Add(Me.InitialATMPercentLabel)
        Me.Controls.Add(Me.ActiveTissueMassPercentLabel)
        Me.Controls.Add(Me.PreviousBodyFatLabel)
        Me.Controls.Add(Me.InitialBodyFatLabel)
        Me.Controls.Add(Me.BodyFatLabel)
        Me.Controls.Add(Me.PreviousBodyFatPercentLabel)
        Me.Controls.Add(Me.InitialBodyFatPercentLabel)
        Me.Controls.Add(Me.BodyFatPercentLabel)
        Me.Controls.Add(Me.PreviousRightThighLabel)
        Me.Controls.Add(Me.InitialRightThighLabel)
        Me.Controls.Add(Me.RightThighLabel)
        Me.Controls.Add(Me.PreviousLeftThighLabel)
        Me.Controls.Add(Me.InitialLeftThighLabel)
        Me.Controls.Add(Me.LeftThighLabel)
        Me.Controls.Add(Me.PreviousRightBicepLabel)
        Me.Controls.Add(Me.InitialRightBicepLabel)
        Me.Controls.Add(Me.RightMidBicepLabel)
        Me.Controls.Add(Me.PreviousLeftBicepLabel)
        Me.Controls.Add(Me.InitialLeftBicepLabel)
        Me.Controls.Add(Me.LeftMidBicepLabel)
        Me.Controls.Add(Me.PreviousWaistHipRatioLabel)
        Me.Controls.Add(Me.InitialWaistHipRatioLabel)
        Me.Controls.Add(Me.WaistToHipRatioLabel)
        Me.Controls.Add(Me.PreviousNeckLabel)
        Me.Controls.Add(Me.InitialNeckLabel)
        Me.Controls.Add(Me.NeckCircumferenceLabel)
        Me.Controls.Add(Me.PreviousHipLabel)
        Me.Controls.Add(Me.InitialHipLabel)
        Me.Controls.Add(Me.HipCircumferenceLabel)
        Me.Controls.Add(Me.PreviousWaistLabel)
        Me.Controls.Add(Me.InitialWaistLabel)
        Me.Controls.Add(Me.WaistCircumferenceLabel)
        Me.Controls.Add(Me.PreviousHeightLabel)
        Me.Controls.Add(Me.InitialHeightLabel)
        Me.Controls.Add(Me.HeightLabel)
        Me.Controls.Add(Me.PreviousWeightLabel)
        Me.Controls.Add(Me.InitialWeightLabel)
        Me.Controls.Add(Me.WeightLabel)
        Me.Controls.Add(Me.PreviousTimeLabel)
        Me.Controls.Add(Me.InitialTimeLabel)
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.PreviousDateLabel)
        Me.Controls.Add(Me.InitialDateLabel)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.CurrentHeaderLabel)
        Me.Controls.Add(Me.PreviousHeaderLabel)
        Me.Controls.Add(Me.InitialHeaderLabel)
        Me.Controls.Add(Me.AnthropometricCancelbtn)
        Me.Controls.Add(Me.AnthropometricOKbtn)
        Me.Controls.Add(Me.FastingPeriodTextBox)
        Me.Controls.Add(Me.TotalBodyNumberTextBox)
        Me.Controls.Add(Me.HydrationTextBox)
        Me.Controls.Add(Me.ActiveTissueMassTextBox)
        Me.Controls.Add(Me.ActiveTissueMassPercentTextBox)
        Me.Controls.Add(Me.BodyFatTextBox)
        Me.Controls.Add(Me.BodyFatPercentTextBox)
        Me.Controls.Add(Me.RightThighTextBox)
        Me.Controls.Add(Me.LeftThighTextBox)
        Me.Controls.Add(Me.RightMidBicepTextBox)
        Me.Controls.Add(Me.LeftMidBicepTextBox)
        Me.Controls.Add(Me.WaistToHipRatioTextBox)
        Me.Controls.Add(Me.NeckCircumferenceTextBox)
        Me.Controls.Add(Me.HipCircumferenceTextBox)
        Me.Controls.Add(Me.WaistCircumferenceTextBox)
        Me.Controls.Add(Me.HeightTextBox)
        Me.Controls.Add(Me.WeightTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnthropometric"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anthropometric Data"
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WaistCircumferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HipCircumferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NeckCircumferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WaistToHipRatioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftMidBicepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RightMidBicepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftThighTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RightThighTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BodyFatPercentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BodyFatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActiveTissueMassPercentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActiveTissueMassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HydrationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalBodyNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FastingPeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnthropometricOKbtn As System.Windows.Forms.Button
    Friend WithEvents AnthropometricCancelbtn As System.Windows.Forms.Button
    Friend WithEvents InitialHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousDateLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTimeLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousTimeLabel As System.Windows.Forms.Label
    Friend WithEvents WeightLabel As System.Windows.Forms.Label
    Friend WithEvents InitialWeightLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousWeightLabel As System.Windows.Forms.Label
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents InitialHeightLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousHeightLabel As System.Windows.Forms.Label
    Friend WithEvents WaistCircumferenceLabel As System.Windows.Forms.Label
    Friend WithEvents InitialWaistLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousWaistLabel As System.Windows.Forms.Label
    Friend WithEvents HipCircumferenceLabel As System.Windows.Forms.Label
    Friend WithEvents InitialHipLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousHipLabel As System.Windows.Forms.Label
    Friend WithEvents NeckCircumferenceLabel As System.Windows.Forms.Label
    Friend WithEvents InitialNeckLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousNeckLabel As System.Windows.Forms.Label
    Friend WithEvents WaistToHipRatioLabel As System.Windows.Forms.Label
    Friend WithEvents InitialWaistHipRatioLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousWaistHipRatioLabel As System.Windows.Forms.Label
    Friend WithEvents LeftMidBicepLabel As System.Windows.Forms.Label
    Friend WithEvents InitialLeftBicepLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousLeftBicepLabel As System.Windows.Forms.Label
    Friend WithEvents RightMidBicepLabel As System.Windows.Forms.Label
    Friend WithEvents InitialRightBicepLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousRightBicepLabel As System.Windows.Forms.Label
    Friend WithEvents LeftThighLabel As System.Windows.Forms.Label
    Friend WithEvents InitialLeftThighLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousLeftThighLabel As System.Windows.Forms.Label
    Friend WithEvents RightThighLabel As System.Windows.Forms.Label
    Friend WithEvents InitialRightThighLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousRightThighLabel As System.Windows.Forms.Label
    Friend WithEvents BodyFatPercentLabel As System.Windows.Forms.Label
    Friend WithEvents InitialBodyFatPercentLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousBodyFatPercentLabel As System.Windows.Forms.Label
    Friend WithEvents BodyFatLabel As System.Windows.Forms.Label
    Friend WithEvents InitialBodyFatLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousBodyFatLabel As System.Windows.Forms.Label
    Friend WithEvents ActiveTissueMassPercentLabel As System.Windows.Forms.Label
    Friend WithEvents InitialATMPercentLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousATMPercentLabel As System.Windows.Forms.Label
    Friend WithEvents ActiveTissueMassLabel As System.Windows.Forms.Label
    Friend WithEvents InitialATMLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousATMLabel As System.Windows.Forms.Label
    Friend WithEvents HydrationLabel As System.Windows.Forms.Label
    Friend WithEvents InitialHydrationLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousHydrationLabel As System.Windows.Forms.Label
    Friend WithEvents TotalBodyNumberLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTotalBodyNumberLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousTotalBodyNumberLabel As System.Windows.Forms.Label
    Friend WithEvents FastingPeriodLabel As System.Windows.Forms.Label
    Friend WithEvents InitialFastingPeriodLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousFastingPeriodLabel As System.Windows.Forms.Label
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents TestTableAdapter As zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter
End Class
