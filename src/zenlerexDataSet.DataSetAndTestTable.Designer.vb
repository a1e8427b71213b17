Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("zenlerexDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class zenlerexDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClient As ClientDataTable
    
    Private tableTest As TestDataTable
    
    Private tablePasswords As PasswordsDataTable
    
    Private tableCompanyInfo As CompanyInfoDataTable
    
    Private tableZenleRexMeasurements As ZenleRexMeasurementsDataTable
    
    Private relationClientTest As Global.System.Data.DataRelation
    
    Private relationTestCalorimeterMeasurements As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Client() As ClientDataTable
        Get
            Return Me.tableClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Test() As TestDataTable
        Get
            Return Me.tableTest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Passwords() As PasswordsDataTable
        Get
            Return Me.tablePasswords
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyInfo() As CompanyInfoDataTable
        Get
            Return Me.tableCompanyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZenleRexMeasurements() As ZenleRexMeasurementsDataTable
        Get
            Return Me.tableZenleRexMeasurements
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As zenlerexDataSet = CType(MyBase.Clone,zenlerexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tableClient = CType(MyBase.Tables("Client"),ClientDataTable)
        If (Not (Me.tableClient) Is Nothing) Then
            Me.tableClient.InitVars
        End If
        Me.tableTest = CType(MyBase.Tables("Test"),TestDataTable)
        If (Not (Me.tableTest) Is Nothing) Then
            Me.tableTest.InitVars
        End If
        Me.tablePasswords = CType(MyBase.Tables("Passwords"),PasswordsDataTable)
        If (Not (Me.tablePasswords) Is Nothing) Then
            Me.tablePasswords.InitVars
        End If
        Me.tableCompanyInfo = CType(MyBase.Tables("CompanyInfo"),CompanyInfoDataTable)
        If (Not (Me.tableCompanyInfo) Is Nothing) Then
            Me.tableCompanyInfo.InitVars
        End If
        Me.tableZenleRexMeasurements = CType(MyBase.Tables("ZenleRexMeasurements"),ZenleRexMeasurementsDataTable)
        If (Not (Me.tableZenleRexMeasurements) Is Nothing) Then
            Me.tableZenleRexMeasurements.InitVars
        End If
        Me.relationClientTest = Me.Relations("ClientTest")
        Me.relationTestCalorimeterMeasurements = Me.Relations("TestCalorimeterMeasurements")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "zenlerexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/zenlerexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClient = New ClientDataTable()
        MyBase.Tables.Add(Me.tableClient)
        Me.tableTest = New TestDataTable()
        MyBase.Tables.Add(Me.tableTest)
        Me.tablePasswords = New PasswordsDataTable()
        MyBase.Tables.Add(Me.tablePasswords)
        Me.tableCompanyInfo = New CompanyInfoDataTable()
        MyBase.Tables.Add(Me.tableCompanyInfo)
        Me.tableZenleRexMeasurements = New ZenleRexMeasurementsDataTable()
        MyBase.Tables.Add(Me.tableZenleRexMeasurements)
        Me.relationClientTest = New Global.System.Data.DataRelation("ClientTest", New Global.System.Data.DataColumn() {Me.tableClient.ClientIdColumn}, New Global.System.Data.DataColumn() {Me.tableTest.ClientIdColumn}, false)
        Me.Relations.Add(Me.relationClientTest)
        Me.relationTestCalorimeterMeasurements = New Global.System.Data.DataRelation("TestCalorimeterMeasurements", New Global.System.Data.DataColumn() {Me.tableTest.TestIdColumn}, New Global.System.Data.DataColumn() {Me.tableZenleRexMeasurements.TestIdColumn}, false)
        Me.Relations.Add(Me.relationTestCalorimeterMeasurements)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TestRowChangeEventHandler(ByVal sender As Object, ByVal e As TestRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PasswordsRowChangeEventHandler(ByVal sender As Object, ByVal e As PasswordsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TestDataTable
        Inherits Global.System.Data.TypedTableBase(Of TestRow)
        
        Private columnTestId As Global.System.Data.DataColumn
        
        Private columnClientId As Global.System.Data.DataColumn
        
        Private columnDateTime As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnFIO2 As Global.System.Data.DataColumn
        
        Private columnFICO2 As Global.System.Data.DataColumn
        
        Private columnBarPress As Global.System.Data.DataColumn
        
        Private columnRMR As Global.System.Data.DataColumn
        
        Private columnFeO2 As Global.System.Data.DataColumn
        
        Private columnFeCO2 As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnRQ As Global.System.Data.DataColumn
        
        Private columnREP As Global.System.Data.DataColumn
        
        Private columnBR As Global.System.Data.DataColumn
        
        Private columnBV As Global.System.Data.DataColumn
        
        Private columnLipid As Global.System.Data.DataColumn
        
        Private columnGlucose As Global.System.Data.DataColumn
        
        Private columnMeasurementDeviceID As Global.System.Data.DataColumn
        
        Private columnMeasurementCompanyID As Global.System.Data.DataColumn
        
        Private columnPractitionerSummary As Global.System.Data.DataColumn
        
        Private columnQuestionaires As Global.System.Data.DataColumn
        
        Private columnValidation As Global.System.Data.DataColumn
        
        Private columnAnthropometricData As Global.System.Data.DataColumn
        
        Private columnWaistCircumference As Global.System.Data.DataColumn
        
        Private columnHipCircumference As Global.System.Data.DataColumn
        
        Private columnLeftThigh As Global.System.Data.DataColumn
        
        Private columnRightThigh As Global.System.Data.DataColumn
        
        Private columnLeftMidBicep As Global.System.Data.DataColumn
        
        Private columnRightMidBicep As Global.System.Data.DataColumn
        
        Private columnBodyFat As Global.System.Data.DataColumn
        
        Private columnActiveTissueMass As Global.System.Data.DataColumn
        
        Private columnHydration As Global.System.Data.DataColumn
        
        Private columnTotalBodyNumber As Global.System.Data.DataColumn
        
        Private columnBodyFatPercent As Global.System.Data.DataColumn
        
        Private columnActiveTissueMassPercent As Global.System.Data.DataColumn
        
        Private columnNeckCircumference As Global.System.Data.DataColumn
        
        Private columnSoftwareVersion As Global.System.Data.DataColumn
        
        Private columnFirmwareVersion As Global.System.Data.DataColumn
        
        Private columnFlowCalibrationConstant As Global.System.Data.DataColumn
        
        Private columnO2CalibrationConstant As Global.System.Data.DataColumn
        
        Private columnCO2ZeroPoint As Global.System.Data.DataColumn
        
        Private columnLastCalibrationDate As Global.System.Data.DataColumn
        
        Private columnLastCalibrationTemp As Global.System.Data.DataColumn
        
        Private columnLastCalibrationHumidity As Global.System.Data.DataColumn
        
        Private columnLastCalibrationBaroPressure As Global.System.Data.DataColumn
        
        Private columnSensorChamberTemp As Global.System.Data.DataColumn
        
        Private columnSensorChamberHumidity As Global.System.Data.DataColumn
        
        Private columnWaistToHipRatio As Global.System.Data.DataColumn
        
        Private columnCO2CalibMethod As Global.System.Data.DataColumn
        
        Private columnFastingPeriod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Test"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FICO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFICO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarPressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarPress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RMRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRMR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FeO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FeCO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeCO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LipidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLipid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GlucoseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlucose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasurementDeviceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasurementDeviceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeasurementCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasurementCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PractitionerSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPractitionerSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuestionairesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuestionaires
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnthropometricDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnthropometricData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaistCircumferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaistCircumference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HipCircumferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHipCircumference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeftThighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftThigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RightThighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightThigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeftMidBicepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeftMidBicep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RightMidBicepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRightMidBicep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BodyFatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodyFat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveTissueMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveTissueMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HydrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHydration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalBodyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBodyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BodyFatPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodyFatPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveTissueMassPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveTissueMassPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NeckCircumferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeckCircumference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoftwareVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoftwareVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirmwareVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmwareVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlowCalibrationConstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlowCalibrationConstant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O2CalibrationConstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO2CalibrationConstant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CO2ZeroPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCO2ZeroPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastCalibrationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastCalibrationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastCalibrationTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastCalibrationTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastCalibrationHumidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastCalibrationHumidity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastCalibrationBaroPressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastCalibrationBaroPressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SensorChamberTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensorChamberTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SensorChamberHumidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSensorChamberHumidity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaistToHipRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaistToHipRatio
            End Get
        End Property
    End Class
End Class
