<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
	Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuRQCalculator As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuGlucoseCalculator As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu01 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuFlow As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuGas As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuCalibration As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu02 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuBackup As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuRestore As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuDatabase As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu03 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents ImglstMenu As System.Windows.Forms.ImageList
	Public WithEvents imgFeCO2 As System.Windows.Forms.ImageList
	Public WithEvents MainClientBtn As System.Windows.Forms.ToolStripButton
	Public WithEvents MainTestBtn As System.Windows.Forms.ToolStripButton
	Public WithEvents MainResultsBtn As System.Windows.Forms.ToolStripButton
	Public WithEvents MainHelpBtn As System.Windows.Forms.ToolStripButton
	Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
	Public WithEvents imgLipid As System.Windows.Forms.ImageList
	Public WithEvents imgRQ As System.Windows.Forms.ImageList
	Public WithEvents imgRR As System.Windows.Forms.ImageList
	Public WithEvents imgFeO2 As System.Windows.Forms.ImageList
	Public WithEvents imgExVol As System.Windows.Forms.ImageList
	Public WithEvents imgEnergyIndex As System.Windows.Forms.ImageList
	Public WithEvents imgREP As System.Windows.Forms.ImageList
	Public WithEvents imgGlucose As System.Windows.Forms.ImageList
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPractitionerDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRQCalculator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGlucoseCalculator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu01 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCalibration = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFlow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGas = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu02 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu03 = New System.Windows.Forms.ToolStripSeparator()
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.EssentialFattyAcidsQuestionnaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarbohydrateIntoleranceQuestionnaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnergyProfileQuestionnaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PretestEatingAndExerciseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfidentialQuestionnaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZENLEREXHelprequestformToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdminModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangeUserPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAdminPasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImglstMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.imgFeCO2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainClientBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainTestBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainResultsBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainHelpBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.imgLipid = New System.Windows.Forms.ImageList(Me.components)
        Me.imgRQ = New System.Windows.Forms.ImageList(Me.components)
        Me.imgRR = New System.Windows.Forms.ImageList(Me.components)
        Me.imgFeO2 = New System.Windows.Forms.ImageList(Me.components)
        Me.imgExVol = New System.Windows.Forms.ImageList(Me.components)
        Me.imgEnergyIndex = New System.Windows.Forms.ImageList(Me.components)
        Me.imgREP = New System.Windows.Forms.ImageList(Me.components)
        Me.imgGlucose = New System.Windows.Forms.ImageList(Me.components)
        Me.SearchGroupBox = New System.Windows.Forms.GroupBox()
        Me.DOBRadioButton = New System.Windows.Forms.RadioButton()
        Me.FirstNameRadioButton = New System.Windows.Forms.RadioButton()
        Me.LastNameRadioButton = New System.Windows.Forms.RadioButton()
        Me.NameFilterTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.SearchResetButton = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.Button()
        Me.PictureBoxZenlerex = New System.Windows.Forms.PictureBox()
        Me.MainMenu1.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.SearchGroupBox.SuspendLayout()
        CType(Me.PictureBoxZenlerex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTools})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(830, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPractitionerDetails, Me.mnuExit})
        Me.mnuFile.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuPractitionerDetails
        '
        Me.mnuPractitionerDetails.Name = "mnuPractitionerDetails"
        Me.mnuPractitionerDetails.Size = New System.Drawing.Size(173, 22)
        Me.mnuPractitionerDetails.Text = "Practitioner Details"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(173, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRQCalculator, Me.mnuGlucoseCalculator, Me.mnu01, Me.mnuCalibration, Me.mnu02, Me.mnuDatabase, Me.mnu03, Me.DocumentsToolStripMenuItem, Me.ToolStripSeparator8, Me.AdminModeToolStripMenuItem, Me.UserModeToolStripMenuItem, Me.ToolStripSeparator9, Me.ChangeUserPasswordToolStripMenuItem, Me.ChangeAdminPasswordToolStripMenuItem})
        Me.mnuTools.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(48, 20)
        Me.mnuTools.Text = "Tools"
        '
        'mnuRQCalculator
        '
        Me.mnuRQCalculator.Name = "mnuRQCalculator"
        Me.mnuRQCalculator.Size = New System.Drawing.Size(207, 22)
        Me.mnuRQCalculator.Text = "RQ Calculator"
        '
        'mnuGlucoseCalculator
        '
        Me.mnuGlucoseCalculator.Name = "mnuGlucoseCalculator"
        Me.mnuGlucoseCalculator.Size = New System.Drawing.Size(207, 22)
        Me.mnuGlucoseCalculator.Text = "Glucose Calculator"
        '
        'mnu01
        '
        Me.mnu01.Name = "mnu01"
        Me.mnu01.Size = New System.Drawing.Size(204, 6)
        '
        'mnuCalibration
        '
        Me.mnuCalibration.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFlow, Me.mnuGas, Me.CalibrationDetailsToolStripMenuItem})
        Me.mnuCalibration.Name = "mnuCalibration"
        Me.mnuCalibration.Size = New System.Drawing.Size(207, 22)
        Me.mnuCalibration.Text = "Calibration"
        '
        'mnuFlow
        '
        Me.mnuFlow.Name = "mnuFlow"
        Me.mnuFlow.Size = New System.Drawing.Size(170, 22)
        Me.mnuFlow.Text = "Flow Calibration"
        '
        'mnuGas
        '
        Me.mnuGas.Name = "mnuGas"
        Me.mnuGas.Size = New System.Drawing.Size(170, 22)
        Me.mnuGas.Text = "Gas Calibration"
        '
        'CalibrationDetailsToolStripMenuItem
        '
        Me.CalibrationDetailsToolStripMenuItem.Name = "CalibrationDetailsToolStripMenuItem"
        Me.CalibrationDetailsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CalibrationDetailsToolStripMenuItem.Text = "Calibration Details"
        '
        'mnu02
        '
        Me.mnu02.Name = "mnu02"
        Me.mnu02.Size = New System.Drawing.Size(204, 6)
        Me.mnu02.Visible = False
        '
        'mnuDatabase
        '
        Me.mnuDatabase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBackup, Me.mnuRestore})
        Me.mnuDatabase.Name = "mnuDatabase"
        Me.mnuDatabase.Size = New System.Drawing.Size(207, 22)
        Me.mnuDatabase.Text = "Database"
        Me.mnuDatabase.Visible = False
        '
        'mnuBackup
        '
        Me.mnuBackup.Name = "mnuBackup"
        Me.mnuBackup.Size = New System.Drawing.Size(113, 22)
        Me.mnuBackup.Text = "Backup"
        '
        'mnuRestore
        '
        Me.mnuRestore.Name = "mnuRestore"
        Me.mnuRestore.Size = New System.Drawing.Size(113, 22)
        Me.mnuRestore.Text = "Restore"
        '
        'mnu03
        '
        Me.mnu03.Name = "mnu03"
        Me.mnu03.Size = New System.Drawing.Size(204, 6)
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualToolStripMenuItem, Me.ToolStripSeparator7, Me.EssentialFattyAcidsQuestionnaireToolStripMenuItem, Me.CarbohydrateIntoleranceQuestionnaireToolStripMenuItem, Me.EnergyProfileQuestionnaireToolStripMenuItem, Me.PretestEatingAndExerciseToolStripMenuItem, Me.ConfidentialQuestionnaireToolStripMenuItem, Me.ZENLEREXHelprequestformToolStripMenuItem})
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DocumentsToolStripMenuItem.Text = "Documents"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.ManualToolStripMenuItem.Text = "Manual"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(282, 6)
        '
        'EssentialFattyAcidsQuestionnaireToolStripMenuItem
        '
        Me.EssentialFattyAcidsQuestionnaireToolStripMenuItem.Name = "EssentialFattyAcidsQuestionnaireToolStripMenuItem"
        Me.EssentialFattyAcidsQuestionnaireToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.EssentialFattyAcidsQuestionnaireToolStripMenuItem.Text = "Essential Fatty Acids Questionnaire"
        '
        'CarbohydrateIntoleranceQuestionnaireToolStripMenuItem
        '
        Me.CarbohydrateIntoleranceQuestionnaireToolStripMenuItem.Name = "CarbohydrateIntoleranceQuestionnaireToolStripMenuItem"
        Me.CarbohydrateIntoleranceQuestionnaireToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.CarbohydrateIntoleranceQuestionnaireToolStripMenuItem.Text = "Carbohydrate Intolerance Questionnaire"
        '
        'EnergyProfileQuestionnaireToolStripMenuItem
        '
        Me.EnergyProfileQuestionnaireToolStripMenuItem.Name = "EnergyProfileQuestionnaireToolStripMenuItem"
        Me.EnergyProfileQuestionnaireToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.EnergyProfileQuestionnaireToolStripMenuItem.Text = "Energy Profile Questionnaire"
        '
        'PretestEatingAndExerciseToolStripMenuItem
        '
        Me.PretestEatingAndExerciseToolStripMenuItem.Name = "PretestEatingAndExerciseToolStripMenuItem"
        Me.PretestEatingAndExerciseToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.PretestEatingAndExerciseToolStripMenuItem.Text = "Pre-test Eating and Exercise Record"
        '
        'ConfidentialQuestionnaireToolStripMenuItem
        '
        Me.ConfidentialQuestionnaireToolStripMenuItem.Name = "ConfidentialQuestionnaireToolStripMenuItem"
        Me.ConfidentialQuestionnaireToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.ConfidentialQuestionnaireToolStripMenuItem.Text = "Confidential Questionnaire"
        '
        'ZENLEREXHelprequestformToolStripMenuItem
        '
        Me.ZENLEREXHelprequestformToolStripMenuItem.Name = "ZENLEREXHelprequestformToolStripMenuItem"
        Me.ZENLEREXHelprequestformToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.ZENLEREXHelprequestformToolStripMenuItem.Text = "ZENLEREX Help Request Form"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(204, 6)
        '
        'AdminModeToolStripMenuItem
        '
        Me.AdminModeToolStripMenuItem.Name = "AdminModeToolStripMenuItem"
        Me.AdminModeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AdminModeToolStripMenuItem.Text = "Admin Mode"
        Me.AdminModeToolStripMenuItem.ToolTipText = "Switch to Admin Mode - Not allowed from ""Test"""
        '
        'UserModeToolStripMenuItem
        '
        Me.UserModeToolStripMenuItem.Enabled = False
        Me.UserModeToolStripMenuItem.Name = "UserModeToolStripMenuItem"
        Me.UserModeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.UserModeToolStripMenuItem.Text = "User Mode"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(204, 6)
        '
        'ChangeUserPasswordToolStripMenuItem
        '
        Me.ChangeUserPasswordToolStripMenuItem.Name = "ChangeUserPasswordToolStripMenuItem"
        Me.ChangeUserPasswordToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ChangeUserPasswordToolStripMenuItem.Text = "Change User Password"
        '
        'ChangeAdminPasswordToolStripMenuItem
        '
        Me.ChangeAdminPasswordToolStripMenuItem.Name = "ChangeAdminPasswordToolStripMenuItem"
        Me.ChangeAdminPasswordToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ChangeAdminPasswordToolStripMenuItem.Text = "Change Admin Password"
        '
        'ImglstMenu
        '
        Me.ImglstMenu.ImageStream = CType(resources.GetObject("ImglstMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImglstMenu.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImglstMenu.Images.SetKeyName(0, "")
        Me.ImglstMenu.Images.SetKeyName(1, "")
        Me.ImglstMenu.Images.SetKeyName(2, "")
        Me.ImglstMenu.Images.SetKeyName(3, "")
        '
        'imgFeCO2
        '
        Me.imgFeCO2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgFeCO2.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgFeCO2.TransparentColor = System.Drawing.Color.White
        '
        'Toolbar1
        '
        Me.Toolbar1.ImageList = Me.ImglstMenu
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.MainClientBtn, Me.ToolStripSeparator1, Me.ToolStripSeparator6, Me.MainTestBtn, Me.ToolStripSeparator2, Me.MainResultsBtn, Me.ToolStripSeparator3, Me.MainHelpBtn, Me.ToolStripSeparator4})
        Me.Toolbar1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.Toolbar1.Location = New System.Drawing.Point(0, 24)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(830, 89)
        Me.Toolbar1.TabIndex = 0
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 89)
        '
        'MainClientBtn
        '
        Me.MainClientBtn.AutoSize = False
        Me.MainClientBtn.ImageIndex = 0
        Me.MainClientBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainClientBtn.Name = "MainClientBtn"
        Me.MainClientBtn.Size = New System.Drawing.Size(73, 86)
        Me.MainClientBtn.Text = "Client"
        Me.MainClientBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 89)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 89)
        '
        'MainTestBtn
        '
        Me.MainTestBtn.AutoSize = False
        Me.MainTestBtn.Image = CType(resources.GetObject("MainTestBtn.Image"), System.Drawing.Image)
        Me.MainTestBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainTestBtn.Name = "MainTestBtn"
        Me.MainTestBtn.Size = New System.Drawing.Size(73, 86)
        Me.MainTestBtn.Text = "Test"
        Me.MainTestBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 89)
        '
        'MainResultsBtn
        '
        Me.MainResultsBtn.ImageIndex = 2
        Me.MainResultsBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainResultsBtn.Name = "MainResultsBtn"
        Me.MainResultsBtn.Size = New System.Drawing.Size(69, 86)
        Me.MainResultsBtn.Text = "Results"
        Me.MainResultsBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 89)
        '
        'MainHelpBtn
        '
        Me.MainHelpBtn.AutoSize = False
        Me.MainHelpBtn.ImageIndex = 3
        Me.MainHelpBtn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainHelpBtn.Name = "MainHelpBtn"
        Me.MainHelpBtn.Size = New System.Drawing.Size(73, 86)
        Me.MainHelpBtn.Text = "Help"
        Me.MainHelpBtn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 89)
        '
        'imgLipid
        '
        Me.imgLipid.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgLipid.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgLipid.TransparentColor = System.Drawing.Color.White
        '
        'imgRQ
        '
        Me.imgRQ.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgRQ.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgRQ.TransparentColor = System.Drawing.Color.White
        '
        'imgRR
        '
        Me.imgRR.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgRR.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgRR.TransparentColor = System.Drawing.Color.White
        '
        'imgFeO2
        '
        Me.imgFeO2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgFeO2.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgFeO2.TransparentColor = System.Drawing.Color.White
        '
        'imgExVol
        '
        Me.imgExVol.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgExVol.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgExVol.TransparentColor = System.Drawing.Color.White
        '
        'imgEnergyIndex
        '
        Me.imgEnergyIndex.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgEnergyIndex.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgEnergyIndex.TransparentColor = System.Drawing.Color.White
        '
        'imgREP
        '
        Me.imgREP.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgREP.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgREP.TransparentColor = System.Drawing.Color.White
        '
        'imgGlucose
        '
        Me.imgGlucose.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgGlucose.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgGlucose.TransparentColor = System.Drawing.Color.White
        '
        'SearchGroupBox
        '
        Me.SearchGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchGroupBox.Controls.Add(Me.DOBRadioButton)
        Me.SearchGroupBox.Controls.Add(Me.FirstNameRadioButton)
        Me.SearchGroupBox.Controls.Add(Me.LastNameRadioButton)
        Me.SearchGroupBox.Controls.Add(Me.NameFilterTextBox)
        Me.SearchGroupBox.Controls.Add(Me.DateTimePicker1)
        Me.SearchGroupBox.Controls.Add(Me.SearchResetButton)
        Me.SearchGroupBox.Controls.Add(Me.txtSearch)
        Me.SearchGroupBox.Location = New System.Drawing.Point(387, 12)
        Me.SearchGroupBox.Name = "SearchGroupBox"
        Me.SearchGroupBox.Size = New System.Drawing.Size(333, 89)
        Me.SearchGroupBox.TabIndex = 3
        Me.SearchGroupBox.TabStop = False
        Me.SearchGroupBox.Text = "Search"
        '
        'DOBRadioButton
        '
        Me.DOBRadioButton.AutoSize = True
        Me.DOBRadioButton.Location = New System.Drawing.Point(6, 58)
        Me.DOBRadioButton.Name = "DOBRadioButton"
        Me.DOBRadioButton.Size = New System.Drawing.Size(48, 17)
        Me.DOBRadioButton.TabIndex = 6
        Me.DOBRadioButton.TabStop = True
        Me.DOBRadioButton.Text = "DOB"
        Me.DOBRadioButton.UseVisualStyleBackColor = True
        '
        'FirstNameRadioButton
        '
        Me.FirstNameRadioButton.AutoSize = True
        Me.FirstNameRadioButton.Location = New System.Drawing.Point(6, 38)
        Me.FirstNameRadioButton.Name = "FirstNameRadioButton"
        Me.FirstNameRadioButton.Size = New System.Drawing.Size(75, 17)
        Me.FirstNameRadioButton.TabIndex = 5
        Me.FirstNameRadioButton.Text = "First Name"
        Me.FirstNameRadioButton.UseVisualStyleBackColor = True
        '
        'LastNameRadioButton
        '
        Me.LastNameRadioButton.AutoSize = True
        Me.LastNameRadioButton.Checked = True
        Me.LastNameRadioButton.Location = New System.Drawing.Point(6, 17)
        Me.LastNameRadioButton.Name = "LastNameRadioButton"
        Me.LastNameRadioButton.Size = New System.Drawing.Size(76, 17)
        Me.LastNameRadioButton.TabIndex = 4
        Me.LastNameRadioButton.TabStop = True
        Me.LastNameRadioButton.Text = "Last Name"
        Me.LastNameRadioButton.UseVisualStyleBackColor = True
        '
        'NameFilterTextBox
        '
        Me.NameFilterTextBox.Location = New System.Drawing.Point(123, 19)
        Me.NameFilterTextBox.Name = "NameFilterTextBox"
        Me.NameFilterTextBox.Size = New System.Drawing.Size(125, 20)
        Me.NameFilterTextBox.TabIndex = 3
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(123, 54)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(125, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'SearchResetButton
        '
        Me.SearchResetButton.Location = New System.Drawing.Point(264, 52)
        Me.SearchResetButton.Name = "SearchResetButton"
        Me.SearchResetButton.Size = New System.Drawing.Size(63, 23)
        Me.SearchResetButton.TabIndex = 1
        Me.SearchResetButton.Text = "Reset"
        Me.SearchResetButton.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(264, 17)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(63, 23)
        Me.txtSearch.TabIndex = 0
        Me.txtSearch.Text = "Search"
        Me.txtSearch.UseVisualStyleBackColor = True
        '
        'PictureBoxZenlerex
        '
        Me.PictureBoxZenlerex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBoxZenlerex.Image = CType(resources.GetObject("PictureBoxZenlerex.Image"), System.Drawing.Image)
        Me.PictureBoxZenlerex.Location = New System.Drawing.Point(474, 159)
        Me.PictureBoxZenlerex.Name = "PictureBoxZenlerex"
        Me.PictureBoxZenlerex.Size = New System.Drawing.Size(130, 77)
        Me.PictureBoxZenlerex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxZenlerex.TabIndex = 96
        Me.PictureBoxZenlerex.TabStop = False
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(830, 693)
        Me.Controls.Add(Me.PictureBoxZenlerex)
        Me.Controls.Add(Me.SearchGroupBox)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.MainMenu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(4, 27)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenleRex"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.SearchGroupBox.ResumeLayout(False)
        Me.SearchGroupBox.PerformLayout()
        CType(Me.PictureBoxZenlerex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
#End Region
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SearchResetButton As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastNameRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NameFilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DOBRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FirstNameRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBoxZenlerex As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DocumentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EssentialFattyAcidsQuestionnaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarbohydrateIntoleranceQuestionnaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnergyProfileQuestionnaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PretestEatingAndExerciseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfidentialQuestionnaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPractitionerDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrationDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AdminModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeUserPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAdminPasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZENLEREXHelprequestformToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
