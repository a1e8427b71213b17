<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtPractitionerSummary As System.Windows.Forms.TextBox
    Public WithEvents frmPractionerReport As System.Windows.Forms.GroupBox
    Public WithEvents txtFECO2 As System.Windows.Forms.TextBox
    Public WithEvents txtBreathingRate As System.Windows.Forms.TextBox
    Public WithEvents txtFEO2 As System.Windows.Forms.TextBox
    Public WithEvents txtExVol As System.Windows.Forms.TextBox
    Public WithEvents txtHeight As System.Windows.Forms.TextBox
    Public WithEvents txtGender As System.Windows.Forms.TextBox
    Public WithEvents txtBV As System.Windows.Forms.TextBox
    Public WithEvents txtBR As System.Windows.Forms.TextBox
    Public WithEvents txtCDP As System.Windows.Forms.TextBox
    Public WithEvents txtOA As System.Windows.Forms.TextBox
    Public WithEvents txtRQS As System.Windows.Forms.TextBox
    Public WithEvents txtREP As System.Windows.Forms.TextBox
    Friend WithEvents ZenlerexDataSet As zenlerexDataSet
    Friend WithEvents TestTableAdapter As zenlerexDataSetTableAdapters.TestTableAdapter
    Friend WithEvents TableAdapterManager As zenlerexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TestBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TestBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TestDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents ZenleRexMeasurementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenleRexMeasurementsTableAdapter As zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter
    Friend WithEvents RawDataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ResultAnthropometricBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawTimeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawUserCheckBoxCol As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawFEO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawFECO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawRRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawRQCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawkCalCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawFatCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RawVolExCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultExportResultsBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportResultsSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RecalcButton As System.Windows.Forms.Button
    Friend WithEvents InsufficientSamplesLabel As System.Windows.Forms.Label
    Friend WithEvents REPImageList As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ResultExportMultiBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TestTableAdapter1 As zenlerexDataSetTableAdapters.TestTableAdapter
    Friend WithEvents AdminModeLabel As System.Windows.Forms.Label
    Friend WithEvents ResultMovebtn As System.Windows.Forms.Button
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As zenlerexDataSetTableAdapters.ClientTableAdapter
    Friend WithEvents ResultTestIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultClientIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultDateTimeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultHeightCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultWeightCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFIO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFICO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultBarPressCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultRMRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFeO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFeCO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultNoteCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultRQCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultREPCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultBRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultBVCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLipidCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultGlucoseCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultMeasurementDeviceIDCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultMeasurementCompanyIDCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultPractitionerCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultQuestionnairesCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultValidationCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultSoftwareVersionCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFirmwareVersionCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFlowCalibrationConstantCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultO2CalibrationConstantCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultCO2ZeroPointCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLastCalibrationDateCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLastCalibrationTempCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLastCalibrationHumidityCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLastCalibrationBaroPressureCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultSensorChamberTempCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultSensorChamberHumidityCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultWaistCircumferenceCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultHipCircumferenceCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLeftThighCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultRightThighCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultLeftMidBicepCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultRightMidBicepCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultBodyFatCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultActiveTissueMassCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultHydrationCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultTotalBodyNumberCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultBodyFatPercentCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultActiveTissueMassPercentCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultNeckCircumferenceCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultWaistToHipRatioCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFastingPeriodCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultAnthropometricDataCol As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ResultDeletebtn As System.Windows.Forms.Button
End Class
