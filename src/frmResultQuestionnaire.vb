' Declares the fields of a questionnaire results form: a tab control with one page per RQ and RE
' category, fixed thresholds for grading readings, one Boolean flag per category, and dictionaries
' pairing checkboxes with Short values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents HighRQTabPage As System.Windows.Forms.TabPage
    Friend WithEvents LowRQMaleTabPage As System.Windows.Forms.TabPage
    Friend WithEvents LowRQFemaleTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NormalRQTabPage As System.Windows.Forms.TabPage
    Friend WithEvents LowRETabPage As System.Windows.Forms.TabPage
    Friend WithEvents HighRETabPage As System.Windows.Forms.TabPage
    Friend WithEvents NormalRETabPage As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Each HIGH and LOW pair bounds a band for one reading, for example RQ from 0.75 to 0.85, and
    ''' each HIGH value exceeds its LOW partner.
    ''' </summary>
    Public Const HIGH_RQ_THRESHOLD As Double = 0.85
    Public Const LOW_RQ_THRESHOLD As Double = 0.75
    Public Const HIGH_FEO2_THRESHOLD As Double = 17
    Public Const LOW_FEO2_THRESHOLD As Double = 15
    Public Const HIGH_FECO2_THRESHOLD As Double = 4.5
    Public Const LOW_FECO2_THRESHOLD As Double = 3.5
    ''' <summary>
    ''' Breathing rate has only an upper threshold.
    ''' </summary>
    Public Const HIGH_BREATHING_RATE_THRESHOLD As Double = 15
    Public Const HIGH_EXVOL_THRESHOLD As Double = 1.0
    Public Const LOW_EXVOL_THRESHOLD As Double = 0.4

    ''' <summary>
    ''' The flags match the RE and RQ tab pages by name, with low RQ split into male and female.
    ''' </summary>
    Private LowRE As Boolean
    Private HighRE As Boolean
    Private NormalRE As Boolean

    Private HighRQ As Boolean
    Private LowRQMale As Boolean
    Private LowRQFemale As Boolean
    Private NormalRQ As Boolean

    ''' <summary>
    ''' Keyed by the CheckBox object itself, so a checkbox appears at most once in each dictionary.
    ''' </summary>
    Private YesCheckBoxes As Dictionary(Of CheckBox, Short)
    Private NoCheckBoxes As Dictionary(Of CheckBox, Short)

    Private PoorMitochondrialCheckboxes() As CheckBox

End Class
