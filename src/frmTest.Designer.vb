<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest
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
    Public WithEvents picBuffer As System.Windows.Forms.PictureBox
    Public WithEvents txtLastLCCHumid As System.Windows.Forms.TextBox
    Public WithEvents txtLastLCCTemp As System.Windows.Forms.TextBox
    Public WithEvents txtLowSpeed0 As System.Windows.Forms.TextBox
    Public WithEvents txtPump0 As System.Windows.Forms.TextBox
    Public WithEvents txtLastLCCBaro As System.Windows.Forms.TextBox
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents ZenleRexMeasurementsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenleRexMeasurementsTableAdapter As zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter
    Friend WithEvents TableAdapterManager As zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ZenleRexMeasurementsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ZenleRexMeasurementsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ZenleRexMeasurementsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TestTableAdapter As zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter
    Friend WithEvents TestDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents DebugPanel As System.Windows.Forms.Panel
    Friend WithEvents RawBarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RawTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalcTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalcHumidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RawHumidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TestTestIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestClientIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestDateTimeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestHeightCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestWeightCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFIO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFICO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestBarPressCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestRMRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFEO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFeCO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestNoteCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestRQCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestRepCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestBRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestBVCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestLipidCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestGlucoseCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestMeasurementDeviceIDCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestMeasurementCompanyIDCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestPractitionerSummaryCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestQuestionairesCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestValidationCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestSoftwareVersionCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFirmwareVersionCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestFlowCalibrationConstantCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestO2CalibrationConstantCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestCO2ZeroPointCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestLastCalibrationDateCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestLastCalibrationTempCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestLastCalibrationHumidityCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestLastCalibrationBaroPressureCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestSensorChamberTempCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestSensorChamberHumidityCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TestDebugInfoBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents DebugSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TestIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeasurementIdCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SampledTimeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDataCol As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FEO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VCO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FECO2Col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RRCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RQCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kCalCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolExCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClientNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TestAnthroBtn As System.Windows.Forms.ToolStripButton

    Private lngHandle As Integer
    Private startType As Boolean
    Private Const TEST As Boolean = True
    Private Const CALIBRATE As Boolean = False
    Private lastCalibrationData As modDeclaration.CALDATA
    Private zeroPoint As Short
    Private debugMode As Boolean
    Private CO2corr As Double
    Private CO2Offset As Short
    Private O2Offset As Short
    Private Const MAX_FLOW_VALUE As Short = 4050
    Private Const FLOW_DIFF As Short = 3
    Private Const flushTimerTimeout As Short = 150
    Private flushtimer As Short
    Private Const SDSampleRate As Short = 50
    Private Const O2CalibrationTime As Short = 300
    Private Const MAX_CALIBRATION_TIME As Short = 450
    Private zenlerexSerial As String
    Private FakeTestIfNoMachine As Boolean = False
    Private currentTestRow As zenlerex.zenlerexDataSet.TestRow
    Private Const MAX_CO2 As Short = 8
    Private Const MAX_O2 As Short = 24
    Private Const MAX_FLOW As Short = 1000
    Private Const GRAPH_WIDTH As Short = 800
    Private fromPt As modDeclaration.POINTAPI
    Private toPt As modDeclaration.POINTAPI
    Private CO2fromPt As modDeclaration.POINTAPI
    Private CO2toPt As modDeclaration.POINTAPI
    Private O2fromPt As modDeclaration.POINTAPI
    Private O2toPt As modDeclaration.POINTAPI
    Private Const INCR_Y As Short = 10
    Private Const ARRAY_SIZE As Short = 49
    Private CO2_Value(ARRAY_SIZE) As Integer
    Private O2_Value(ARRAY_SIZE) As Integer
    Private FLOW_Value(ARRAY_SIZE) As Integer
    Private BarPress_Value(ARRAY_SIZE) As Integer
    Private Temp_Value(ARRAY_SIZE) As Integer
    Private Humid_Value(ARRAY_SIZE) As Integer
    Private TestState As Short
    Private CurrentTestId As Guid
    Public TESTTYPE As Byte
    Private Const RESTING As Short = 0
    Private Const Exercise As Short = 1
    Private firstTurn As Boolean
    Private newTestId As String
    Private newTestDate As String
    Private newCO2Values As Double
    Private correctedO2 As Double
    Private newFlowValues As Double
    Private CO2Values() As Double
    Private numCO2 As Short
    Private O2Values() As Double
    Private numO2 As Short
    Private FlowValues() As Double
    Private numFlow As Short
    Private CO2ValPerBreath() As Double
    Private O2ValPerBreath() As Double
    Private FlowValPerBreath() As Double
    Private numCO2PerBreath As Integer
    Private numO2PerBreath As Integer
    Private numFlowPerBreath As Integer
    Private TotalCO2 As Double
    Private TotalO2 As Double
    Private TotalFlow As Double
    Private TotalFlowSum As Double
    Private TotalBarPress As Double
    Private TotalTemp As Double
    Private TotalHumid As Double
    Private CO2Count As Integer
    Private O2Count As Integer
    Private FlowCount As Integer
    Private BarPressCount As Integer
    Private TempCount As Integer
    Private HumidCount As Integer
    Private TotalAverageCount As Short
    Private Const MIN_FLOW_PER_BREATH As Short = 10
    Private FlowArray() As Short
    Private firstBreath As Boolean
    Private maxValue As Short
    Private StrokeFrequency(MAX_FLOW_VALUE) As Short
    Private belowZeroPoint As Boolean
    Private Const CHECK_MEASUREMENT_COUNTER As Short = 4
    Private Const MAX_CAL_FLOW As Short = 30
    Private numCalFlow As Short
    Private CalFlowVal() As Short
    Private FlowSD As Double
    Private CO2SD As Double
    Private O2SD As Double
    Private Const MAX_GAS_SD As Double = 0.05
    Private Const MAX_FLOW_SD As Double = 0.7
    Private Temp As Double
    Private pressure As Double
    Private startTime As Double
    Private breathTime As Double
    Private dataSaved As Boolean
    Private normalO2 As Double
    Private normalCO2 As Double
    Private O2Constant As Double
    Private currentPumpSpeed As Short
    Private timerText As Double
    Private timerStartBreath As Double
    Private breathStartTime As Double
    Private rawCO2 As Double
    Private rawO2 As Double
    Private rawFlow As Double
    Private rawBarPress As Double
    Private flTimedout As Boolean
    Private LCCDate As Date
    Private LCCBaro As Short
    Private LCCTemp As Short
    Private LCCHumidity As Short
    Private CO2ZeroPoint As Integer
    Private AmbientTemp As Double
    Private AmbientHumidity As Double
    Private DebugLog As New ArrayList
    Private CreditText() As String
    Private CreditCode() As DisplayFormatCodes
    Private NumLines As Double
    Private lX As Integer
    Private lY As Integer
    Private Const SRCCOPY As Integer = &HCC0020
    Private set480 As Boolean
    Private set300 As Boolean
    Private set90 As Boolean
    Private set360 As Boolean
    Private set180 As Boolean
End Class
