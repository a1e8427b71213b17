<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComparison
    Inherits System.Windows.Forms.Form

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
    Public cDialogOpen As System.Windows.Forms.OpenFileDialog
    Public cDialogSave As System.Windows.Forms.SaveFileDialog
    Public WithEvents ImageList1 As System.Windows.Forms.ImageList
    Public WithEvents _Toolbar1_Button1 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button2 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button3 As System.Windows.Forms.ToolStripButton
    Public WithEvents _Toolbar1_Button4 As System.Windows.Forms.ToolStripButton
    Public WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Public WithEvents labTestDate As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComparison))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim LipidSeries As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim GlucoseSeries As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim RQSeries As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cDialogOpen = New System.Windows.Forms.OpenFileDialog
        Me.cDialogSave = New System.Windows.Forms.SaveFileDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip
        Me._Toolbar1_Button1 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button2 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button3 = New System.Windows.Forms.ToolStripButton
        Me._Toolbar1_Button4 = New System.Windows.Forms.ToolStripButton
        Me.labTestDate = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TestIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClientIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FIO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FICO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarPressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RMRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FeCO2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.REPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BVDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LipidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GlucoseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PractitionerSummaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuestionairesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValidationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenlerexDataSet = New zenlerex.zenlerexDataSet
        Me.TestTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter
        Me.FuelChart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.CompanyInfoTableAdapter1 = New zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter
        Me.FEO2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.FECO2Chart = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Toolbar1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuelChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FEO2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FECO2Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'Toolbar1
        '
        Me.Toolbar1.ImageList = Me.ImageList1
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._Toolbar1_Button1, Me._Toolbar1_Button2, Me._Toolbar1_Button3, Me._Toolbar1_Button4})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(1016, 56)
        Me.Toolbar1.TabIndex = 3
        '
        '_Toolbar1_Button1
        '
        Me._Toolbar1_Button1.AutoSize = False
        Me._Toolbar1_Button1.ImageIndex = 0
        Me._Toolbar1_Button1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button1.Name = "_Toolbar1_Button1"
        Me._Toolbar1_Button1.Size = New System.Drawing.Size(41, 53)
        Me._Toolbar1_Button1.Text = "PDF"
        Me._Toolbar1_Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_Toolbar1_Button2
        '
        Me._Toolbar1_Button2.AutoSize = False
        Me._Toolbar1_Button2.ImageIndex = 1
        Me._Toolbar1_Button2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button2.Name = "_Toolbar1_Button2"
        Me._Toolbar1_Button2.Size = New System.Drawing.Size(41, 53)
        Me._Toolbar1_Button2.Text = "Fuel"
        Me._Toolbar1_Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_Toolbar1_Button3
        '
        Me._Toolbar1_Button3.AutoSize = False
        Me._Toolbar1_Button3.ImageIndex = 1
        Me._Toolbar1_Button3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button3.Name = "_Toolbar1_Button3"
        Me._Toolbar1_Button3.Size = New System.Drawing.Size(41, 53)
        Me._Toolbar1_Button3.Text = "FEO2"
        Me._Toolbar1_Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        '_Toolbar1_Button4
        '
        Me._Toolbar1_Button4.AutoSize = False
        Me._Toolbar1_Button4.ImageIndex = 1
        Me._Toolbar1_Button4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me._Toolbar1_Button4.Name = "_Toolbar1_Button4"
        Me._Toolbar1_Button4.Size = New System.Drawing.Size(41, 53)
        Me._Toolbar1_Button4.Text = "FECO2"
        Me._Toolbar1_Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'labTestDate
        '
        Me.labTestDate.BackColor = System.Drawing.SystemColors.Control
        Me.labTestDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.labTestDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labTestDate.Location = New System.Drawing.Point(8, 64)
        Me.labTestDate.Name = "labTestDate"
        Me.labTestDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labTestDate.Size = New System.Drawing.Size(66, 16)
        Me.labTestDate.TabIndex = 2
        Me.labTestDate.Text = "Test Date:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TestIdDataGridViewTextBoxColumn, Me.ClientIdDataGridViewTextBoxColumn, Me.DateTimeDataGridViewTextBoxColumn, Me.HeightDataGridViewTextBoxColumn, Me.WeightDataGridViewTextBoxColumn, Me.FIO2DataGridViewTextBoxColumn, Me.FICO2DataGridViewTextBoxColumn, Me.BarPressDataGridViewTextBoxColumn, Me.RMRDataGridViewTextBoxColumn, Me.FeO2DataGridViewTextBoxColumn, Me.FeCO2DataGridViewTextBoxColumn, Me.NoteDataGridViewTextBoxColumn, Me.RQDataGridViewTextBoxColumn, Me.REPDataGridViewTextBoxColumn, Me.BRDataGridViewTextBoxColumn, Me.BVDataGridViewTextBoxColumn, Me.LipidDataGridViewTextBoxColumn, Me.GlucoseDataGridViewTextBoxColumn, Me.MeasurementDeviceIDDataGridViewTextBoxColumn, Me.MeasurementCompanyIDDataGridViewTextBoxColumn, Me.PractitionerSummaryDataGridViewTextBoxColumn, Me.QuestionairesDataGridViewTextBoxColumn, Me.ValidationDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TestBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(72, 185)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(296, 231)
        Me.DataGridView1.TabIndex = 4
        '
        'TestIdDataGridViewTextBoxColumn
        '
        Me.TestIdDataGridViewTextBoxColumn.DataPropertyName = "TestId"
        Me.TestIdDataGridViewTextBoxColumn.HeaderText = "TestId"
        Me.TestIdDataGridViewTextBoxColumn.Name = "TestIdDataGridViewTextBoxColumn"
        Me.TestIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.TestIdDataGridViewTextBoxColumn.Visible = False
        '
        'ClientIdDataGridViewTextBoxColumn
        '
        Me.ClientIdDataGridViewTextBoxColumn.DataPropertyName = "ClientId"
        Me.ClientIdDataGridViewTextBoxColumn.HeaderText = "ClientId"
        Me.ClientIdDataGridViewTextBoxColumn.Name = "ClientIdDataGridViewTextBoxColumn"
        Me.ClientIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.ClientIdDataGridViewTextBoxColumn.Visible = False
        '
        'DateTimeDataGridViewTextBoxColumn
        '
        Me.DateTimeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DateTimeDataGridViewTextBoxColumn.DataPropertyName = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn.HeaderText = "DateTime"
        Me.DateTimeDataGridViewTextBoxColumn.Name = "DateTimeDataGridViewTextBoxColumn"
        Me.DateTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HeightDataGridViewTextBoxColumn
        '
        Me.HeightDataGridViewTextBoxColumn.DataPropertyName = "Height"
        Me.HeightDataGridViewTextBoxColumn.HeaderText = "Height"
        Me.HeightDataGridViewTextBoxColumn.Name = "HeightDataGridViewTextBoxColumn"
        Me.HeightDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeightDataGridViewTextBoxColumn.Visible = False
        '
        'WeightDataGridViewTextBoxColumn
        '
        Me.WeightDataGridViewTextBoxColumn.DataPropertyName = "Weight"
        Me.WeightDataGridViewTextBoxColumn.HeaderText = "Weight"
        Me.WeightDataGridViewTextBoxColumn.Name = "WeightDataGridViewTextBoxColumn"
        Me.WeightDataGridViewTextBoxColumn.ReadOnly = True
        Me.WeightDataGridViewTextBoxColumn.Visible = False
        '
        'FIO2DataGridViewTextBoxColumn
        '
        Me.FIO2DataGridViewTextBoxColumn.DataPropertyName = "FIO2"
        Me.FIO2DataGridViewTextBoxColumn.HeaderText = "FIO2"
        Me.FIO2DataGridViewTextBoxColumn.Name = "FIO2DataGridViewTextBoxColumn"
        Me.FIO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.FIO2DataGridViewTextBoxColumn.Visible = False
        '
        'FICO2DataGridViewTextBoxColumn
        '
        Me.FICO2DataGridViewTextBoxColumn.DataPropertyName = "FICO2"
        Me.FICO2DataGridViewTextBoxColumn.HeaderText = "FICO2"
        Me.FICO2DataGridViewTextBoxColumn.Name = "FICO2DataGridViewTextBoxColumn"
        Me.FICO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.FICO2DataGridViewTextBoxColumn.Visible = False
        '
        'BarPressDataGridViewTextBoxColumn
        '
        Me.BarPressDataGridViewTextBoxColumn.DataPropertyName = "BarPress"
        Me.BarPressDataGridViewTextBoxColumn.HeaderText = "BarPress"
        Me.BarPressDataGridViewTextBoxColumn.Name = "BarPressDataGridViewTextBoxColumn"
        Me.BarPressDataGridViewTextBoxColumn.ReadOnly = True
        Me.BarPressDataGridViewTextBoxColumn.Visible = False
        '
        'RMRDataGridViewTextBoxColumn
        '
        Me.RMRDataGridViewTextBoxColumn.DataPropertyName = "RMR"
        Me.RMRDataGridViewTextBoxColumn.HeaderText = "RMR"
        Me.RMRDataGridViewTextBoxColumn.Name = "RMRDataGridViewTextBoxColumn"
        Me.RMRDataGridViewTextBoxColumn.ReadOnly = True
        Me.RMRDataGridViewTextBoxColumn.Visible = False
        '
        'FeO2DataGridViewTextBoxColumn
        '
        Me.FeO2DataGridViewTextBoxColumn.DataPropertyName = "FeO2"
        Me.FeO2DataGridViewTextBoxColumn.HeaderText = "FeO2"
        Me.FeO2DataGridViewTextBoxColumn.Name = "FeO2DataGridViewTextBoxColumn"
        Me.FeO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.FeO2DataGridViewTextBoxColumn.Visible = False
        '
        'FeCO2DataGridViewTextBoxColumn
        '
        Me.FeCO2DataGridViewTextBoxColumn.DataPropertyName = "FeCO2"
        Me.FeCO2DataGridViewTextBoxColumn.HeaderText = "FeCO2"
        Me.FeCO2DataGridViewTextBoxColumn.Name = "FeCO2DataGridViewTextBoxColumn"
        Me.FeCO2DataGridViewTextBoxColumn.ReadOnly = True
        Me.FeCO2DataGridViewTextBoxColumn.Visible = False
        '
        'NoteDataGridViewTextBoxColumn
        '
        Me.NoteDataGridViewTextBoxColumn.DataPropertyName = "Note"
        Me.NoteDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        Me.NoteDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoteDataGridViewTextBoxColumn.Visible = False
        '
        'RQDataGridViewTextBoxColumn
        '
        Me.RQDataGridViewTextBoxColumn.DataPropertyName = "RQ"
        Me.RQDataGridViewTextBoxColumn.HeaderText = "RQ"
        Me.RQDataGridViewTextBoxColumn.Name = "RQDataGridViewTextBoxColumn"
        Me.RQDataGridViewTextBoxColumn.ReadOnly = True
        Me.RQDataGridViewTextBoxColumn.Visible = False
        '
        'REPDataGridViewTextBoxColumn
        '
        Me.REPDataGridViewTextBoxColumn.DataPropertyName = "REP"
        Me.REPDataGridViewTextBoxColumn.HeaderText = "REP"
        Me.REPDataGridViewTextBoxColumn.Name = "REPDataGridViewTextBoxColumn"
        Me.REPDataGridViewTextBoxColumn.ReadOnly = True
        Me.REPDataGridViewTextBoxColumn.Visible = False
        '
        'BRDataGridViewTextBoxColumn
        '
        Me.BRDataGridViewTextBoxColumn.DataPropertyName = "BR"
        Me.BRDataGridViewTextBoxColumn.HeaderText = "BR"
        Me.BRDataGridViewTextBoxColumn.Name = "BRDataGridViewTextBoxColumn"
        Me.BRDataGridViewTextBoxColumn.ReadOnly = True
        Me.BRDataGridViewTextBoxColumn.Visible = False
        '
        'BVDataGridViewTextBoxColumn
        '
        Me.BVDataGridViewTextBoxColumn.DataPropertyName = "BV"
        Me.BVDataGridViewTextBoxColumn.HeaderText = "BV"
        Me.BVDataGridViewTextBoxColumn.Name = "BVDataGridViewTextBoxColumn"
        Me.BVDataGridViewTextBoxColumn.ReadOnly = True
        Me.BVDataGridViewTextBoxColumn.Visible = False
        '
        'LipidDataGridViewTextBoxColumn
        '
        Me.LipidDataGridViewTextBoxColumn.DataPropertyName = "Lipid"
        Me.LipidDataGridViewTextBoxColumn.HeaderText = "Lipid"
        Me.LipidDataGridViewTextBoxColumn.Name = "LipidDataGridViewTextBoxColumn"
        Me.LipidDataGridViewTextBoxColumn.ReadOnly = True
        Me.LipidDataGridViewTextBoxColumn.Visible = False
        '
        'GlucoseDataGridViewTextBoxColumn
        '
        Me.GlucoseDataGridViewTextBoxColumn.DataPropertyName = "Glucose"
        Me.GlucoseDataGridViewTextBoxColumn.HeaderText = "Glucose"
        Me.GlucoseDataGridViewTextBoxColumn.Name = "GlucoseDataGridViewTextBoxColumn"
        Me.GlucoseDataGridViewTextBoxColumn.ReadOnly = True
        Me.GlucoseDataGridViewTextBoxColumn.Visible = False
        '
        'MeasurementDeviceIDDataGridViewTextBoxColumn
        '
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn.DataPropertyName = "MeasurementDeviceID"
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn.HeaderText = "MeasurementDeviceID"
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn.Name = "MeasurementDeviceIDDataGridViewTextBoxColumn"
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MeasurementDeviceIDDataGridViewTextBoxColumn.Visible = False
        '
        'MeasurementCompanyIDDataGridViewTextBoxColumn
        '
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn.DataPropertyName = "MeasurementCompanyID"
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn.HeaderText = "MeasurementCompanyID"
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn.Name = "MeasurementCompanyIDDataGridViewTextBoxColumn"
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MeasurementCompanyIDDataGridViewTextBoxColumn.Visible = False
        '
        'PractitionerSummaryDataGridViewTextBoxColumn
        '
        Me.PractitionerSummaryDataGridViewTextBoxColumn.DataPropertyName = "PractitionerSummary"
        Me.PractitionerSummaryDataGridViewTextBoxColumn.HeaderText = "PractitionerSummary"
        Me.PractitionerSummaryDataGridViewTextBoxColumn.Name = "PractitionerSummaryDataGridViewTextBoxColumn"
        Me.PractitionerSummaryDataGridViewTextBoxColumn.ReadOnly = True
        Me.PractitionerSummaryDataGridViewTextBoxColumn.Visible = False
        '
        'QuestionairesDataGridViewTextBoxColumn
        '
        Me.QuestionairesDataGridViewTextBoxColumn.DataPropertyName = "Questionaires"
        Me.QuestionairesDataGridViewTextBoxColumn.HeaderText = "Questionaires"
        Me.QuestionairesDataGridViewTextBoxColumn.Name = "QuestionairesDataGridViewTextBoxColumn"
        Me.QuestionairesDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuestionairesDataGridViewTextBoxColumn.Visible = False
        '
        'ValidationDataGridViewTextBoxColumn
        '
        Me.ValidationDataGridViewTextBoxColumn.DataPropertyName = "Validation"
        Me.ValidationDataGridViewTextBoxColumn.HeaderText = "Validation"
        Me.ValidationDataGridViewTextBoxColumn.Name = "ValidationDataGridViewTextBoxColumn"
        Me.ValidationDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValidationDataGridViewTextBoxColumn.Visible = False
        '
        'TestBindingSource
        '
        Me.TestBindingSource.DataMember = "Test"
        Me.TestBindingSource.DataSource = Me.ZenlerexDataSet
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
        'FuelChart
        '
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Angle = -90
        ChartArea1.AxisX.MajorGrid.Enabled = False
        ChartArea1.Name = "ChartArea1"
        Me.FuelChart.ChartAreas.Add(ChartArea1)
        Me.FuelChart.Location = New System.Drawing.Point(401, 78)
        Me.FuelChart.Name = "FuelChart"
        LipidSeries.BackHatchStyle = System.Windows.Forms.DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        LipidSeries.BackSecondaryColor = System.Drawing.Color.Yellow
        LipidSeries.BorderColor = System.Drawing.Color.Black
        LipidSeries.ChartArea = "ChartArea1"
        LipidSeries.Color = System.Drawing.Color.White
        LipidSeries.IsValueShownAsLabel = True
        LipidSeries.Label = "Lipid (#VAL%)"
        LipidSeries.LabelAngle = -90
        LipidSeries.MarkerBorderColor = System.Drawing.Color.White
        LipidSeries.Name = "LipidSeries"
        LipidSeries.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.No
        LipidSeries.SmartLabelStyle.Enabled = False
        LipidSeries.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Date
        GlucoseSeries.BackHatchStyle = System.Windows.Forms.DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        GlucoseSeries.BackSecondaryColor = System.Drawing.Color.Aqua
        GlucoseSeries.BorderColor = System.Drawing.Color.Black
        GlucoseSeries.ChartArea = "ChartArea1"
        GlucoseSeries.Color = System.Drawing.Color.White
        GlucoseSeries.IsValueShownAsLabel = True
        GlucoseSeries.Label = "Glucose (#VAL%)"
        GlucoseSeries.LabelAngle = -90
        GlucoseSeries.Name = "GlucoseSeries"
        GlucoseSeries.SmartLabelStyle.Enabled = False
        GlucoseSeries.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Date
        RQSeries.BackHatchStyle = System.Windows.Forms.DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        RQSeries.BackSecondaryColor = System.Drawing.Color.Lime
        RQSeries.BorderColor = System.Drawing.Color.Black
        RQSeries.ChartArea = "ChartArea1"
        RQSeries.Color = System.Drawing.Color.White
        RQSeries.CustomProperties = "LabelStyle=Bottom"
        RQSeries.IsValueShownAsLabel = True
        RQSeries.Label = "RQ #VAL"
        RQSeries.LabelAngle = -90
        RQSeries.Name = "RQSeries"
        RQSeries.SmartLabelStyle.Enabled = False
        RQSeries.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Date
        Me.FuelChart.Series.Add(LipidSeries)
        Me.FuelChart.Series.Add(GlucoseSeries)
        Me.FuelChart.Series.Add(RQSeries)
        Me.FuelChart.Size = New System.Drawing.Size(561, 521)
        Me.FuelChart.TabIndex = 5
        Me.FuelChart.Text = "Chart1"
        Title1.Name = "Title1"
        Title1.Text = "Fuel Comparison Profile"
        Me.FuelChart.Titles.Add(Title1)
        '
        'CompanyInfoTableAdapter1
        '
        Me.CompanyInfoTableAdapter1.ClearBeforeFill = True
        '
        'FEO2Chart
        '
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Angle = -90
        ChartArea2.AxisX.MajorGrid.Enabled = False
        ChartArea2.AxisY.LabelStyle.Format = "{P1}"
        ChartArea2.AxisY.Maximum = 0.18
        ChartArea2.AxisY.Minimum = 0.14
        ChartArea2.Name = "ChartArea1"
        Me.FEO2Chart.ChartAreas.Add(ChartArea2)
        Me.FEO2Chart.Location = New System.Drawing.Point(401, 78)
        Me.FEO2Chart.Name = "FEO2Chart"
        Series1.BackHatchStyle = System.Windows.Forms.DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        Series1.BackSecondaryColor = System.Drawing.Color.Yellow
        Series1.BorderColor = System.Drawing.Color.Black
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.White
        Series1.IsValueShownAsLabel = True
        Series1.Label = "FEO2 (#VAL{P2})"
        Series1.Name = "FEO2Series"
        Me.FEO2Chart.Series.Add(Series1)
        Me.FEO2Chart.Size = New System.Drawing.Size(561, 521)
        Me.FEO2Chart.TabIndex = 6
        Me.FEO2Chart.Text = "Chart1"
        Title2.Name = "Title1"
        Title2.Text = "FEO2 Comparison Profile"
        Me.FEO2Chart.Titles.Add(Title2)
        '
        'FECO2Chart
        '
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelStyle.Angle = -90
        ChartArea3.AxisX.MajorGrid.Enabled = False
        ChartArea3.AxisY.LabelStyle.Format = "{P1}"
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY.Maximum = 0.05
        ChartArea3.AxisY.Minimum = 0
        ChartArea3.Name = "ChartArea1"
        Me.FECO2Chart.ChartAreas.Add(ChartArea3)
        Me.FECO2Chart.Location = New System.Drawing.Point(401, 78)
        Me.FECO2Chart.Name = "FECO2Chart"
        Series2.BackHatchStyle = System.Windows.Forms.DataVisualization.Charting.ChartHatchStyle.DiagonalCross
        Series2.BackSecondaryColor = System.Drawing.Color.Yellow
        Series2.BorderColor = System.Drawing.Color.Black
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.White
        Series2.IsValueShownAsLabel = True
        Series2.Label = "FECO2 (#VAL{P2})"
        Series2.Name = "FECO2Series"
        Me.FECO2Chart.Series.Add(Series2)
        Me.FECO2Chart.Size = New System.Drawing.Size(561, 521)
        Me.FECO2Chart.TabIndex = 7
        Me.FECO2Chart.Text = "Chart1"
        Title3.Name = "Title1"
        Title3.Text = "FECO2 Comparison Profile"
        Me.FECO2Chart.Titles.Add(Title3)
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'frmComparison
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1016, 641)
        Me.Controls.Add(Me.FEO2Chart)
        Me.Controls.Add(Me.FuelChart)
        Me.Controls.Add(Me.FECO2Chart)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.labTestDate)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComparison"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Comparison Graphs"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenlerexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuelChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FEO2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FECO2Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ZenlerexDataSet As zenlerex.zenlerexDataSet
    Friend WithEvents TestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TestTableAdapter As zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter
    Friend WithEvents FuelChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TestIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FIO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FICO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarPressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RMRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FeCO2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RQDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BVDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LipidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlucoseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeasurementDeviceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeasurementCompanyIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PractitionerSummaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuestionairesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyInfoTableAdapter1 As zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter
    Friend WithEvents FEO2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents FECO2Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
