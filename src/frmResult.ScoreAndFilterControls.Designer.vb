Partial Class frmResult
    Inherits System.Windows.Forms.Form

    Public WithEvents txtRQSR As System.Windows.Forms.TextBox
    Public WithEvents txtMeasuredRMR As System.Windows.Forms.TextBox
    Public WithEvents lbName As System.Windows.Forms.Label
    Public WithEvents lblBV As System.Windows.Forms.Label
    Public WithEvents lblBR As System.Windows.Forms.Label
    Public WithEvents lblCDP As System.Windows.Forms.Label
    Public WithEvents lblOA As System.Windows.Forms.Label
    Public WithEvents lblRQS As System.Windows.Forms.Label
    Public WithEvents lblREP As System.Windows.Forms.Label
    Public WithEvents frmInfo As System.Windows.Forms.GroupBox
    Public WithEvents ResultQuestionnaireBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ResultPrintPatientBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ResultPrintPractitionerBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ResultSaveBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents ResultComparisonBtn As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Public WithEvents chkAutoSelect As System.Windows.Forms.CheckBox
    Public WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Public WithEvents chkDeselectAll As System.Windows.Forms.CheckBox
    Public WithEvents chkRR As System.Windows.Forms.CheckBox
    Public WithEvents chkExVol As System.Windows.Forms.CheckBox
    Public WithEvents chkFeO2 As System.Windows.Forms.CheckBox
    Public WithEvents chkFeCO2 As System.Windows.Forms.CheckBox
    Public WithEvents txtRRmax As System.Windows.Forms.TextBox
    Public WithEvents txtRRmin As System.Windows.Forms.TextBox
    Public WithEvents txtExVolmax As System.Windows.Forms.TextBox
    Public WithEvents txtExVolmin As System.Windows.Forms.TextBox
    Public WithEvents txtFeO2max As System.Windows.Forms.TextBox
    Public WithEvents txtFeO2min As System.Windows.Forms.TextBox
    Public WithEvents txtFeCO2max As System.Windows.Forms.TextBox
    Public WithEvents txtFeCO2min As System.Windows.Forms.TextBox
    Public WithEvents txtTimeRemove As System.Windows.Forms.TextBox
    Public WithEvents chkTime As System.Windows.Forms.CheckBox
    Public WithEvents frmDebug1 As System.Windows.Forms.GroupBox
End Class
