Option Strict Off
Option Explicit On

Partial Public Class zenlerexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestDataTable
        Inherits Global.System.Data.TypedTableBase(Of TestRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2CalibMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2CalibMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FastingPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastingPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TestRow
            Get
                Return CType(Me.Rows(index),TestRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TestRowChanging As TestRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TestRowChanged As TestRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TestRowDeleting As TestRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TestRowDeleted As TestRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTestRow(ByVal row As TestRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTestRow(ByVal TestId As String, ByVal parentClientRowByClientTest As ClientRow, ByVal DateTime As Date, ByVal Height As Double, ByVal Weight As Double, ByVal FIO2 As Double, ByVal FICO2 As Double, ByVal BarPress As Double, ByVal RMR As Double, ByVal FeO2 As Double, ByVal FeCO2 As Double, ByVal Note As String, ByVal RQ As Double, ByVal REP As Short, ByVal BR As Double, ByVal BV As Double, ByVal Lipid As Double, ByVal Glucose As Double, ByVal MeasurementDeviceID As String, ByVal MeasurementCompanyID As String, ByVal PractitionerSummary As String, ByVal Questionaires As String, ByVal Validation As String, ByVal AnthropometricData As Boolean, ByVal WaistCircumference As Double, ByVal HipCircumference As Double, ByVal LeftThigh As Double, ByVal RightThigh As Double, ByVal LeftMidBicep As Double, ByVal RightMidBicep As Double, ByVal BodyFat As Double, ByVal ActiveTissueMass As Double, ByVal Hydration As Double, ByVal TotalBodyNumber As Double, ByVal BodyFatPercent As Double, ByVal ActiveTissueMassPercent As Double, ByVal NeckCircumference As Double, ByVal SoftwareVersion As String, ByVal FirmwareVersion As String, ByVal FlowCalibrationConstant As Double, ByVal O2CalibrationConstant As Double, ByVal CO2ZeroPoint As Integer, ByVal LastCalibrationDate As Date, ByVal LastCalibrationTemp As Double, ByVal LastCalibrationHumidity As Double, ByVal LastCalibrationBaroPressure As Double, ByVal SensorChamberTemp As Double, ByVal SensorChamberHumidity As Double, ByVal WaistToHipRatio As Double, ByVal CO2CalibMethod As String, ByVal FastingPeriod As Double) As TestRow
            Dim rowTestRow As TestRow = CType(Me.NewRow,TestRow)
            Dim columnValuesArray(50) As Object
            columnValuesArray(0) = TestId
            columnValuesArray(1) = Nothing
            columnValuesArray(2) = DateTime
            columnValuesArray(3) = Height
            columnValuesArray(4) = Weight
            columnValuesArray(5) = FIO2
            columnValuesArray(6) = FICO2
            columnValuesArray(7) = BarPress
            columnValuesArray(8) = RMR
            columnValuesArray(9) = FeO2
            columnValuesArray(10) = FeCO2
            columnValuesArray(11) = Note
            columnValuesArray(12) = RQ
            columnValuesArray(13) = REP
            columnValuesArray(14) = BR
            columnValuesArray(15) = BV
            columnValuesArray(16) = Lipid
            columnValuesArray(17) = Glucose
            columnValuesArray(18) = MeasurementDeviceID
            columnValuesArray(19) = MeasurementCompanyID
            columnValuesArray(20) = PractitionerSummary
            columnValuesArray(21) = Questionaires
            columnValuesArray(22) = Validation
            columnValuesArray(23) = AnthropometricData
            columnValuesArray(24) = WaistCircumference
            columnValuesArray(25) = HipCircumference
            columnValuesArray(26) = LeftThigh
            columnValuesArray(27) = RightThigh
            columnValuesArray(28) = LeftMidBicep
            columnValuesArray(29) = RightMidBicep
            columnValuesArray(30) = BodyFat
            columnValuesArray(31) = ActiveTissueMass
            columnValuesArray(32) = Hydration
            columnValuesArray(33) = TotalBodyNumber
            columnValuesArray(34) = BodyFatPercent
            columnValuesArray(35) = ActiveTissueMassPercent
            columnValuesArray(36) = NeckCircumference
            columnValuesArray(37) = SoftwareVersion
            columnValuesArray(38) = FirmwareVersion
            columnValuesArray(39) = FlowCalibrationConstant
            columnValuesArray(40) = O2CalibrationConstant
            columnValuesArray(41) = CO2ZeroPoint
            columnValuesArray(42) = LastCalibrationDate
            columnValuesArray(43) = LastCalibrationTemp
            columnValuesArray(44) = LastCalibrationHumidity
            columnValuesArray(45) = LastCalibrationBaroPressure
            columnValuesArray(46) = SensorChamberTemp
            columnValuesArray(47) = SensorChamberHumidity
            columnValuesArray(48) = WaistToHipRatio
            columnValuesArray(49) = CO2CalibMethod
            columnValuesArray(50) = FastingPeriod
            If (Not (parentClientRowByClientTest) Is Nothing) Then
                columnValuesArray(1) = parentClientRowByClientTest(0)
            End If
            rowTestRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTestRow)
            Return rowTestRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTestId(ByVal TestId As String) As TestRow
            Return CType(Me.Rows.Find(New Object() {TestId}),TestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TestDataTable = CType(MyBase.Clone,TestDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TestDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTestId = MyBase.Columns("TestId")
            Me.columnClientId = MyBase.Columns("ClientId")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnFIO2 = MyBase.Columns("FIO2")
            Me.columnFICO2 = MyBase.Columns("FICO2")
            Me.columnBarPress = MyBase.Columns("BarPress")
            Me.columnRMR = MyBase.Columns("RMR")
            Me.columnFeO2 = MyBase.Columns("FeO2")
            Me.columnFeCO2 = MyBase.Columns("FeCO2")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnRQ = MyBase.Columns("RQ")
            Me.columnREP = MyBase.Columns("REP")
            Me.columnBR = MyBase.Columns("BR")
            Me.columnBV = MyBase.Columns("BV")
            Me.columnLipid = MyBase.Columns("Lipid")
            Me.columnGlucose = MyBase.Columns("Glucose")
            Me.columnMeasurementDeviceID = MyBase.Columns("MeasurementDeviceID")
            Me.columnMeasurementCompanyID = MyBase.Columns("MeasurementCompanyID")
            Me.columnPractitionerSummary = MyBase.Columns("PractitionerSummary")
            Me.columnQuestionaires = MyBase.Columns("Questionaires")
            Me.columnValidation = MyBase.Columns("Validation")
            Me.columnAnthropometricData = MyBase.Columns("AnthropometricData")
            Me.columnWaistCircumference = MyBase.Columns("WaistCircumference")
            Me.columnHipCircumference = MyBase.Columns("HipCircumference")
            Me.columnLeftThigh = MyBase.Columns("LeftThigh")
            Me.columnRightThigh = MyBase.Columns("RightThigh")
            Me.columnLeftMidBicep = MyBase.Columns("LeftMidBicep")
            Me.columnRightMidBicep = MyBase.Columns("RightMidBicep")
            Me.columnBodyFat = MyBase.Columns("BodyFat")
            Me.columnActiveTissueMass = MyBase.Columns("ActiveTissueMass")
            Me.columnHydration = MyBase.Columns("Hydration")
            Me.columnTotalBodyNumber = MyBase.Columns("TotalBodyNumber")
            Me.columnBodyFatPercent = MyBase.Columns("BodyFatPercent")
            Me.columnActiveTissueMassPercent = MyBase.Columns("ActiveTissueMassPercent")
            Me.columnNeckCircumference = MyBase.Columns("NeckCircumference")
            Me.columnSoftwareVersion = MyBase.Columns("SoftwareVersion")
            Me.columnFirmwareVersion = MyBase.Columns("FirmwareVersion")
            Me.columnFlowCalibrationConstant = MyBase.Columns("FlowCalibrationConstant")
            Me.columnO2CalibrationConstant = MyBase.Columns("O2CalibrationConstant")
            Me.columnCO2ZeroPoint = MyBase.Columns("CO2ZeroPoint")
            Me.columnLastCalibrationDate = MyBase.Columns("LastCalibrationDate")
            Me.columnLastCalibrationTemp = MyBase.Columns("LastCalibrationTemp")
            Me.columnLastCalibrationHumidity = MyBase.Columns("LastCalibrationHumidity")
            Me.columnLastCalibrationBaroPressure = MyBase.Columns("LastCalibrationBaroPressure")
            Me.columnSensorChamberTemp = MyBase.Columns("SensorChamberTemp")
            Me.columnSensorChamberHumidity = MyBase.Columns("SensorChamberHumidity")
            Me.columnWaistToHipRatio = MyBase.Columns("WaistToHipRatio")
            Me.columnCO2CalibMethod = MyBase.Columns("CO2CalibMethod")
            Me.columnFastingPeriod = MyBase.Columns("FastingPeriod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTestId = New Global.System.Data.DataColumn("TestId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestId)
            Me.columnClientId = New Global.System.Data.DataColumn("ClientId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientId)
            Me.columnDateTime = New Global.System.Data.DataColumn("DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnFIO2 = New Global.System.Data.DataColumn("FIO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIO2)
            Me.columnFICO2 = New Global.System.Data.DataColumn("FICO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFICO2)
            Me.columnBarPress = New Global.System.Data.DataColumn("BarPress", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarPress)
            Me.columnRMR = New Global.System.Data.DataColumn("RMR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRMR)
            Me.columnFeO2 = New Global.System.Data.DataColumn("FeO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeO2)
            Me.columnFeCO2 = New Global.System.Data.DataColumn("FeCO2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeCO2)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnRQ = New Global.System.Data.DataColumn("RQ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRQ)
            Me.columnREP = New Global.System.Data.DataColumn("REP", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREP)
            Me.columnBR = New Global.System.Data.DataColumn("BR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBR)
            Me.columnBV = New Global.System.Data.DataColumn("BV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBV)
            Me.columnLipid = New Global.System.Data.DataColumn("Lipid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLipid)
            Me.columnGlucose = New Global.System.Data.DataColumn("Glucose", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlucose)
            Me.columnMeasurementDeviceID = New Global.System.Data.DataColumn("MeasurementDeviceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasurementDeviceID)
            Me.columnMeasurementCompanyID = New Global.System.Data.DataColumn("MeasurementCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasurementCompanyID)
            Me.columnPractitionerSummary = New Global.System.Data.DataColumn("PractitionerSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPractitionerSummary)
            Me.columnQuestionaires = New Global.System.Data.DataColumn("Questionaires", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuestionaires)
            Me.columnValidation = New Global.System.Data.DataColumn("Validation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidation)
            Me.columnAnthropometricData = New Global.System.Data.DataColumn("AnthropometricData", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnthropometricData)
            Me.columnWaistCircumference = New Global.System.Data.DataColumn("WaistCircumference", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaistCircumference)
            Me.columnHipCircumference = New Global.System.Data.DataColumn("HipCircumference", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHipCircumference)
            Me.columnLeftThigh = New Global.System.Data.DataColumn("LeftThigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftThigh)
            Me.columnRightThigh = New Global.System.Data.DataColumn("RightThigh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightThigh)
            Me.columnLeftMidBicep = New Global.System.Data.DataColumn("LeftMidBicep", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeftMidBicep)
            Me.columnRightMidBicep = New Global.System.Data.DataColumn("RightMidBicep", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRightMidBicep)
            Me.columnBodyFat = New Global.System.Data.DataColumn("BodyFat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodyFat)
            Me.columnActiveTissueMass = New Global.System.Data.DataColumn("ActiveTissueMass", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveTissueMass)
            Me.columnHydration = New Global.System.Data.DataColumn("Hydration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHydration)
            Me.columnTotalBodyNumber = New Global.System.Data.DataColumn("TotalBodyNumber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBodyNumber)
            Me.columnBodyFatPercent = New Global.System.Data.DataColumn("BodyFatPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodyFatPercent)
            Me.columnActiveTissueMassPercent = New Global.System.Data.DataColumn("ActiveTissueMassPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveTissueMassPercent)
            Me.columnNeckCircumference = New Global.System.Data.DataColumn("NeckCircumference", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeckCircumference)
            Me.columnSoftwareVersion = New Global.System.Data.DataColumn("SoftwareVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoftwareVersion)
            Me.columnFirmwareVersion = New Global.System.Data.DataColumn("FirmwareVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmwareVersion)
            Me.columnFlowCalibrationConstant = New Global.System.Data.DataColumn("FlowCalibrationConstant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlowCalibrationConstant)
            Me.columnO2CalibrationConstant = New Global.System.Data.DataColumn("O2CalibrationConstant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2CalibrationConstant)
            Me.columnCO2ZeroPoint = New Global.System.Data.DataColumn("CO2ZeroPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2ZeroPoint)
            Me.columnLastCalibrationDate = New Global.System.Data.DataColumn("LastCalibrationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalibrationDate)
            Me.columnLastCalibrationTemp = New Global.System.Data.DataColumn("LastCalibrationTemp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalibrationTemp)
            Me.columnLastCalibrationHumidity = New Global.System.Data.DataColumn("LastCalibrationHumidity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalibrationHumidity)
            Me.columnLastCalibrationBaroPressure = New Global.System.Data.DataColumn("LastCalibrationBaroPressure", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCalibrationBaroPressure)
            Me.columnSensorChamberTemp = New Global.System.Data.DataColumn("SensorChamberTemp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSensorChamberTemp)
            Me.columnSensorChamberHumidity = New Global.System.Data.DataColumn("SensorChamberHumidity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSensorChamberHumidity)
            Me.columnWaistToHipRatio = New Global.System.Data.DataColumn("WaistToHipRatio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaistToHipRatio)
            Me.columnCO2CalibMethod = New Global.System.Data.DataColumn("CO2CalibMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2CalibMethod)
            Me.columnFastingPeriod = New Global.System.Data.DataColumn("FastingPeriod", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastingPeriod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTestId}, true))
            Me.columnTestId.AllowDBNull = false
            Me.columnTestId.Unique = true
            Me.columnTestId.MaxLength = 38
            Me.columnClientId.MaxLength = 38
            Me.columnNote.MaxLength = 536870910
            Me.columnMeasurementDeviceID.MaxLength = 38
            Me.columnMeasurementCompanyID.MaxLength = 38
            Me.columnPractitionerSummary.MaxLength = 536870910
            Me.columnQuestionaires.MaxLength = 255
            Me.columnValidation.MaxLength = 255
            Me.columnAnthropometricData.DefaultValue = CType(false,Boolean)
            Me.columnSoftwareVersion.MaxLength = 255
            Me.columnFirmwareVersion.MaxLength = 255
            Me.columnCO2CalibMethod.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTestRow() As TestRow
            Return CType(Me.NewRow,TestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TestRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TestRowChangedEvent) Is Nothing) Then
                RaiseEvent TestRowChanged(Me, New TestRowChangeEvent(CType(e.Row,TestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TestRowChangingEvent) Is Nothing) Then
                RaiseEvent TestRowChanging(Me, New TestRowChangeEvent(CType(e.Row,TestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TestRowDeletedEvent) Is Nothing) Then
                RaiseEvent TestRowDeleted(Me, New TestRowChangeEvent(CType(e.Row,TestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TestRowDeletingEvent) Is Nothing) Then
                RaiseEvent TestRowDeleting(Me, New TestRowChangeEvent(CType(e.Row,TestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTestRow(ByVal row As TestRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As zenlerexDataSet = New zenlerexDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TestDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PasswordsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PasswordsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnUPassword As Global.System.Data.DataColumn
        
        Private columnAPassword As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Passwords"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordsRowChanging As PasswordsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordsRowChanged As PasswordsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordsRowDeleting As PasswordsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PasswordsRowDeleted As PasswordsRowChangeEventHandler
        
    End Class
    
End Class
