Imports System.Resources
Imports System.ComponentModel
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmTest
    Inherits System.Windows.Forms.Form

    Private testInProgress As Boolean = False

    Private Sub SetButtons(ByVal state As TestStateEnum)

        ' A state not listed here leaves every button as it was.
        Select Case state

            Case TestStateEnum.COLLECTANTHROPOMETRIC
                TestAnthroBtn.Enabled = True
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = False

            Case TestStateEnum.PREAUTOCAL
                TestAnthroBtn.Enabled = True
                TestAutocalBtn.Enabled = True
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = False

            Case TestStateEnum.AUTOCALRUNNING
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = True
                TestDebugInfoBtn.Enabled = False

            Case TestStateEnum.READYTOTEST
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = True
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = False

            Case TestStateEnum.TESTRUNNING
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = True
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = False

            ' Every button is disabled during flushing, so the operator cannot act until the flush
            ' timer moves the state on.
            Case TestStateEnum.FLUSHING
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = False

            Case TestStateEnum.TESTCOMPLETED
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = True
                TestCancelBtn.Enabled = True
                TestDebugInfoBtn.Enabled = True

            Case TestStateEnum.TESTFAILED
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = True
                TestDebugInfoBtn.Enabled = True

            Case TestStateEnum.TESTPOSTSAVE
                TestAnthroBtn.Enabled = False
                TestAutocalBtn.Enabled = False
                TestStartBtn.Enabled = False
                TestStopBtn.Enabled = False
                TestSaveBtn.Enabled = False
                TestCancelBtn.Enabled = False
                TestDebugInfoBtn.Enabled = True

        End Select

    End Sub


    Private Sub InitialiseDrawingProperties()
        'remove any existing points from the charts
        Chart1.Series("FlowSeries").Points.Clear()
        Chart1.Series("CO2Series").Points.Clear()
        Chart1.Series("O2Series").Points.Clear()
        Chart1.Series("GreyBox").Points.Clear()

        Chart1.ChartAreas("ChartArea1").AxisX.IsReversed = False
        ' With the Y axis reversed, larger values are drawn further down.
        Chart1.ChartAreas("ChartArea1").AxisY.IsReversed = True

        Chart1.ChartAreas("ChartArea1").AxisX.Minimum = 0
        Chart1.ChartAreas("ChartArea1").AxisX.Maximum = 1000

        Chart1.ChartAreas("ChartArea1").AxisY.Minimum = 0
        Chart1.ChartAreas("ChartArea1").AxisY.Maximum = 1000

        'Set x1 and y1 to drawing areas lower left hand corner
        'Set x2 and y2 to drawing areas lower left hand corner
        'Can have more than one line per drawing area/chart
        fromPt.Y = 0
        toPt.Y = 0

        ' The x positions start at -1, one step left of the axis minimum of 0.
        fromPt.x = -1
        toPt.x = -1

        CO2fromPt.Y = 0
        CO2toPt.Y = 0
        CO2fromPt.x = -1
        CO2toPt.x = -1

        O2fromPt.Y = 0
        O2toPt.Y = 0
        O2fromPt.x = -1
        O2toPt.x = -1
    End Sub

    '====================================================================================================
    ' Name:
    '   cmdAutocalibrate_Click
    '
    ' Inputs:
    '   None
    '
    ' Returns:
    '   Nothing
    '
    ' Description:
    '   This procedure will initialise the screen to the auto calibration state.
    ' Note that autocalibration reuses the CO2, O2 and Flow variables.
    '
    ' History:
    '   Date        Description
    '   ----        ----------------------------------
    '   2010-10-08  Created for Zenlerex production release 1.0
    '   2011-11-2   Task #540
    '====================================================================================================
    Private Sub cmdAutocalibrate_Click()

        bHundreds = False
        flTimedout = True

        numCO2 = 0
        numO2 = 0
        numFlow = 0

        zeroPoint = -1
        firstTurn = False

        FICO2 = 0.04
        FIO2 = 20.98

        resetStrokeCounter()

        ' The EEPROM is closed first so the open below starts from a known state.
        eepromClose(lngHandle)

        If eepromOpen(lngHandle) = True Then

            stopZenlerexTransmission(lngHandle)
            txtFlowConstant.Text = readFlowConst(lngHandle)
            txtLowSpeed0.Text = readLowPumpSpeed(lngHandle)
            txtPump0.Text = readHighPumpSpeed(lngHandle)

            txtCO2corr.Text = readCO2CorrectionFactor(lngHandle)
            ' CO2corr is taken from the text box, so the value goes through text conversion.
            CO2corr = txtCO2corr.Text
            txtLastLCCDate.Text = readLCCDate(lngHandle)
            txtLastLCCBaro.Text = readLCCBaro(lngHandle)
            txtLastLCCTemp.Text = readLCCTemp(lngHandle)
            txtLastLCCHumid.Text = readLCCHumid(lngHandle)

            eepromClose(lngHandle)

            txtFlushPumpSpeed.Text = 1000

            CO2Offset = lastCalibrationData.CO2Offset
            O2Offset = lastCalibrationData.O2Offset
        End If

        'Reset the condition variables for success criteria
        txtConvertData4.Text = 0
        txtConvertData5.Text = 0

        numCO2PerBreath = 0
        numO2PerBreath = 0
        numFlowPerBreath = 0

        If detectMachine() = True Then

            'reset values
            ReDim Preserve O2ValPerBreath(49)
            ' The ReDim statements without Preserve below discard these contents, leaving each
            ' array as 50 zeroed elements (0 to 49). FlowArray gets 30 elements.
            ReDim Preserve CO2ValPerBreath(49)
            ReDim Preserve CalFlowVal(49)
            ReDim FlowArray(29)
            ReDim CalFlowVal(49)
            ReDim CO2ValPerBreath(49)
            ReDim O2ValPerBreath(49)

            startType = False

            InitialiseDrawingProperties()

            'Enable the timer for calculating breath times and timer data
            enableTimer()

            If combMachines.Items.Count = 0 Then Exit Sub

            ReDim FlowArray(29)                                         'set the size of the flow measurement array to be stored (for accessing private values)

            startTime = GetTickCount

            establishUSBConnection(combMachines.Text, lngHandle)

            EnableMainToolbarButtons(False)

            zenlerexSerial = readDeviceSerialNumber(lngHandle)
            FWVersion = readEepromFirmwareVersion(lngHandle)

            TestState = TestStateEnum.AUTOCALRUNNING

            SetButtons(TestStateEnum.AUTOCALRUNNING)

            StartTransmission()

        Else        'no machine, inform user

            Dim strArrayMsgs As String 'the status message

            strArrayMsgs = Status("120")                          'get information from array list
            MsgBox(strArrayMsgs)                                            'display information

            If FakeTestIfNoMachine Then 'bypass starting if no machine
                EnableMainToolbarButtons(False)

                txtConvertData3.Text = "1000"
                'set the screen to auto calibration in progress

                TestState = TestStateEnum.AUTOCALRUNNING

                SetButtons(TestState)


                ' DoEvents lets the new button states repaint before Sleep blocks the UI thread
                ' for 5 seconds.
                Application.DoEvents()

                Sleep(5000)


                TestState = TestStateEnum.READYTOTEST 'go to ready to test state, scan not needed
                SetButtons(TestState)
            End If

        End If

    End Sub

    '----------------------------------------------------------------------------------------------------
    Private Sub cmdClose_Click()

        Me.Close()

    End Sub
    '================================================================================================
    ' Name:
    '   cmdDetect_Click
    ' 
    ' Parameters:
    '   None
    '
    ' Returns:
    '   void
    '
    ' Description:
    '   Activates on clicking the detect button. Uses detect machine to check for ZENLEREX then gives relevant message.
    '
    ' History:
    '   Date        Description
    '   2012-04-25  Refactoring to introduce detectMachine method 
    '================================================================================================

    Private Sub cmdDetect_Click()
        Dim strArrayMsgs As String 'the status message

        If detectMachine() = True Then      'machine detected
        Else        'no machine
            strArrayMsgs = Status("120")                          'get information from array list
            MsgBox(strArrayMsgs) 'display information
        End If

    End Sub
    '================================================================================================
    ' Name:
    '   detectMachine
    ' 
    ' Parameters:
    '   None
    '
    ' Returns:
    '   Boolean (True/False)
    '
    ' Description:
    '  Checks the FTDI connection. If it is not open, lists the attached devices in the machine combobox
    '  and selects the first one. If can't find any, returns false
    '
    ' History:
    '   Date        Description
    '   2012-04-25  Added comments and exception handling
    '================================================================================================

    Private Function detectMachine() As Boolean

        Dim intDevicesConnected As Integer  'holds count of how many devices are conected
        Dim strList(256) As String          'holds the list of all devices connected
        Dim intFTstatus As Integer         'holds return of FTDI function
        Dim boolStatus As Boolean
        Dim intRxBytes As Integer
        Dim intTxBytes As Integer
        Dim intEventStatus As Integer

        Dim i As Object
        Dim strDeviceDescription As String
        Dim myASCIIEncoding As System.Text.ASCIIEncoding


        boolStatus = False                          'initialise finding zenlerex as false     


        'if no machine attached nothing will work. Raise a connection error 
        intFTstatus = FT_GetStatus(lngHandle, intRxBytes, intTxBytes, intEventStatus)

        ' If the current handle answers a status call, the machine list is not rebuilt and the
        ' existing combo selection is kept.
        If intFTstatus = FT_OK Then                                                'FTDI chip functional

            boolStatus = True
        Else 'could not connect to the FTDI

            Dim strDeviceDescriptionByte() As Byte

            ReDim strDeviceDescriptionByte(256)

            Dim dummy As String = Nothing

            'find the number of devices attached
            intFTstatus = FT_GetNumDevices(intDevicesConnected, dummy, FT_LIST_NUMBER_ONLY)

            ' Exit Function returns the default False.
            If intFTstatus <> FT_OK Then                                                'FTDI chip functional

                boolStatus = False
                Exit Function
            Else

                combMachines.Items.Clear()

                'get the description of each device attached

                For i = 0 To intDevicesConnected - 1

                    ' If listing fails partway through, the combo box keeps the entries added so
                    ' far.
                    intFTstatus = FT_ListDevices(CInt(i), strDeviceDescriptionByte, FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION)

                    If intFTstatus <> FT_OK Then                                                'FTDI chip functional
                        boolStatus = False
                        Exit Function
                    End If

                    myASCIIEncoding = New System.Text.ASCIIEncoding() 'Create new encoding

                    strDeviceDescription = myASCIIEncoding.GetString(strDeviceDescriptionByte, 0, strDeviceDescriptionByte.Length) 'convert to string. Description of the device at index i

                    boolStatus = True

                    'add the device's description to the combo box
                    combMachines.Items.Add(strDeviceDescription)

                Next

                ' The first device is selected because other handlers pass combMachines.Text to
                ' establishUSBConnection.
                If combMachines.Items.Count > 0 Then
                    combMachines.SelectedIndex = 0
                End If

            End If
        End If

        Return boolStatus


    End Function

    Public Sub cmdEndTest()

        ' Outside TESTRUNNING this does nothing, which makes it harmless to call from FormClosed.
        If TestState = TestStateEnum.TESTRUNNING Then

            Dim blnZenlerexFunctional As Object             'check if ZENLEREX is functional

            GetInfoText("StopTest")

            'Disable the timer
            timerText = 0
            Timer1.Enabled = False
            timerSample.Enabled = False

            'Stop Zenlerex transmission
            blnZenlerexFunctional = stopZenlerexTransmission(lngHandle)


            CO2Count = 0
            O2Count = 0
            FlowCount = 0
            BarPressCount = 0
            TempCount = 0
            HumidCount = 0

            TotalCO2 = 0
            TotalO2 = 0
            TotalFlow = 0
            TotalBarPress = 0
            TotalTemp = 0
            TotalHumid = 0
            TotalFlowSum = 0

            ' The pump runs at the flush speed from txtFlushPumpSpeed (set to 1000 on load and
            ' autocalibration). currentPumpSpeed records it so Timer1_Tick's comparisons stay
            ' accurate.
            blnZenlerexFunctional = setZenlerexPumpSpeed(txtFlushPumpSpeed.Text, lngHandle)          'Run pump to high speed to clean lines
            currentPumpSpeed = txtFlushPumpSpeed.Text

            flushtimer = 0


            disableTimer()

            ' Without a machine there is nothing to flush, so the state goes straight to
            ' completed.
            If FakeTestIfNoMachine = False Then
                ' startTime is reset here so the flush is timed from its own start, not from the
                ' start of the test.
                timerFlush.Enabled = True                               'enabled timer to catch flush time - flush time is thrown away
                startTime = GetTickCount()
                TestState = TestStateEnum.FLUSHING
                SetButtons(TestState)
            Else
                TestState = TestStateEnum.TESTCOMPLETED 'go to test completed state, scan not needed
                SetButtons(TestState)
            End If
        End If

    End Sub

    Private Sub cmdPumpOff_Click()

        Dim boolPump As Boolean


        boolPump = setZenlerexPumpSpeed(0, lngHandle)           'switch off pump
        currentPumpSpeed = 0
    End Sub


    '----------------------------------------------------------------------------------------------------
    Private Sub cmdSave_Click()
        saveTestResultToDatabase()
    End Sub
    '====================================================================================================
    ' Name:
    '   cmdStartTest_Click
    '
    ' Inputs:
    '   None
    '
    ' Returns:
    '   Nothing
    '
    ' Description:
    '   This procedure will initialise the screen to the begin test state.
    ' Note that autocalibration reuses the CO2, O2 and Flow variables.
    '
    ' History:
    '   Date        Description
    '   ----        ----------------------------------
    '   2010-10-08  Created for Zenlerex production release 1.0
    '====================================================================================================
    Private Sub cmdStartTest_Click()

        frameAutocalibrationInformation.Visible = False

        ' The filter restricts the grid to rows for the current test only.
        ZenleRexMeasurementsBindingSource.Filter = "TestId = '" + CurrentTestId.ToString + "'" 'Only display rows for this current test id

        TestState = TestStateEnum.TESTRUNNING

        ' The state and buttons switch to running before the machine check, so they stay in that
        ' state even when no machine is found.
        SetButtons(TestState)

        'If machine detected then go ahead

        If detectMachine() = True Then

            firstBreath = True

            dataSaved = False
            startType = True  'the test is started rather than the auto calibration
            InitialiseDrawingProperties()

            'reset the debug log
            DebugLog.Clear()

            DebugLog.Add("Flow Zero Point, " + zeroPoint.ToString())

            'Enable the timer for calculating breath times and timer data
            enableTimer()

            dataSaved = False

            'set the size of the flow measurement array to be stored (for accessing private values)
            ReDim FlowArray(29)
            If combMachines.Items.Count = 0 Then Exit Sub           'No machine detected

            ReDim FlowArray(29)                                         'set the size of the flow measurement array to be stored (for accessing private values)

            set90 = False
            set300 = False
            set360 = False
            set480 = False
            set180 = False

            startTime = GetTickCount


            establishUSBConnection(combMachines.Text, lngHandle)
            StartTransmission()

        Else  'no machine
            If FakeTestIfNoMachine Then 'create fake test results if no machine
                ' The fake results add 31 rows at times 0 to 600 in steps of 20, all carrying
                ' constant values.
                For i As Integer = 0 To 30
                    BindingNavigatorAddNewItem.PerformClick()
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("MeasurementIdCol").Value = Guid.NewGuid
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("TestIdCol").Value = CurrentTestId
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("TimeCol").Value = 20 * i
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("SampledTimeCol").Value = 10
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VO2Col").Value = 0.8
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("FEO2Col").Value = 17
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VCO2Col").Value = 0.2
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("FECO2Col").Value = 4
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("RRCol").Value = 10
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("RQCol").Value = 1
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("kCalCol").Value = 20
                    ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VolExCol").Value = 1

                Next
            End If
        End If

    End Sub

    Private Sub cmdStartTransmission_Click()
        Dim blnCanDo As Boolean 'holds if can start or stop transmission

        ' ReDim to -1 leaves a zero-length array rather than Nothing.
        ReDim CalFlowVal(-1)    'empty flow values array 

        blnCanDo = startZenlerexTransmission(lngHandle)


    End Sub

    Private Sub cmdStop_Click()
        'stops a measurement or autocalibration - not the recording, only the measurement

        Dim blnFunctional As Boolean
        Dim intFTstatus As Integer         'holds return of FTDI function


        ' The order matters here. Transmission stops first, then the pump is switched off while
        ' the handle is still open, and the FTDI handle is closed last.
        blnFunctional = stopZenlerexTransmission(lngHandle)              'stop transmission - not the recording, but the data and measurements

        cmdPumpOff_Click()                                  'turn the pump off

        'stop reading values and timer
        disableTimer()

        CO2Count = 0
        O2Count = 0
        FlowCount = 0
        BarPressCount = 0
        TempCount = 0
        HumidCount = 0

        TotalCO2 = 0
        TotalO2 = 0
        TotalFlow = 0
        TotalBarPress = 0
        TotalTemp = 0
        TotalHumid = 0
        TotalFlowSum = 0

        intFTstatus = FT_Close(lngHandle)

    End Sub

    Private Sub stopUSBConnection()

        Dim intFTstatus As Integer         'holds return of FTDI function

        intFTstatus = FT_Close(lngHandle)

        If intFTstatus = FT_OK Then
        Else

        End If

    End Sub

    Private Sub cmdStopTransmission_Click()

        Dim boolStopped As Boolean

        cmdPumpOff_Click()
        boolStopped = stopZenlerexTransmission(lngHandle)                 'stop the measurement only, not the recording
    End Sub


    Private Sub frmTest_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        Dim blnCanDo As Boolean
        Dim rowNewTest As System.Object 'New Test row

        'Make panel fill form
        Me.Dock = System.Windows.Forms.DockStyle.Fill

        ' Activated is raised every time the form regains focus. The reset to the anthropometric
        ' state and the new test row with a new TestId are therefore skipped while a test is in
        ' progress.
        If testInProgress Then Exit Sub

        TestState = TestStateEnum.COLLECTANTHROPOMETRIC
        SetButtons(TestState)

        GetInfoText("Anthropometric")

        ClientNameToolStripLabel.Text = "     " + My.Forms.frmClient.FNameTextBox.Text + " " + My.Forms.frmClient.SNameTextBox.Text

        'populate the test data with client and time/date the test was performed
        rowNewTest = TestBindingSource.AddNew
        ' Mono's grid stays on its previous row: make the added row current, as the save writes
        ' through TestDataGridView.CurrentRow.
        TestDataGridView.CurrentCell = TestDataGridView.Rows(TestDataGridView.RowCount - 1).Cells("TestDateTimeCol")

        Try
            ' If the new row cannot be read, the handler exits before ClientId, DateTime and
            ' TestId are set.
            currentTestRow = rowNewTest.Row
        Catch
            MsgBox("Internal error when adding new test row to database")
            Exit Sub

        End Try

        currentTestRow("ClientId") = My.Forms.frmClient.ClientIdTextBox.Text


        currentTestRow("DateTime") = Now

        CurrentTestId = Guid.NewGuid
        currentTestRow("TestId") = CurrentTestId

        ' This is row filter syntax, so the Guid must be quoted as a string literal. The grid then
        ' shows only this test's measurements.
        ZenleRexMeasurementsBindingSource.Filter = "TestId = '" + CurrentTestId.ToString + "'"      'Only display rows for this current test id


        If eepromOpen(lngHandle) = True Then

            ' Steering is switched on before the calibration reads and off again before the EEPROM
            ' is closed.
            blnCanDo = eepromSetSteering(lngHandle, True)

            txtFlowConstant.Text = readFlowConst(lngHandle)
            txtLowSpeed0.Text = readLowPumpSpeed(lngHandle)
            txtPump0.Text = readHighPumpSpeed(lngHandle)

            txtCO2corr.Text = readCO2CorrectionFactor(lngHandle)
            CO2corr = txtCO2corr.Text

            LCCDate = readLCCDateAsDate(lngHandle)
            txtLastLCCDate.Text = readLCCDate(lngHandle)
            LCCBaro = readLCCBaro(lngHandle)
            txtLastLCCBaro.Text = LCCBaro
            LCCTemp = readLCCTemp(lngHandle)
            txtLastLCCTemp.Text = LCCTemp
            LCCHumidity = readLCCHumid(lngHandle)
            txtLastLCCHumid.Text = LCCHumidity

            CO2ZeroPoint = readCO2CalibrationResult(lngHandle)
            CalCO2TextBox.Text = CO2ZeroPoint

            blnCanDo = eepromSetSteering(lngHandle, False)
            eepromClose(lngHandle)

            txtFlushPumpSpeed.Text = 1000

            CO2Offset = lastCalibrationData.CO2Offset
            O2Offset = lastCalibrationData.O2Offset
        End If
    End Sub

    Private Sub frmTest_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Load records into both Test and Gas Measurements form
        Me.TestTableAdapter.Fill(Me.ZenlerexDataSet.Test)

        'Load button images
        Me.TestAnthroBtn.Image = Me.ImageListTest.Images.Item(0)
        Me.TestAutocalBtn.Image = Me.ImageListTest.Images.Item(1)
        Me.TestStartBtn.Image = Me.ImageListTest.Images.Item(2)
        Me.TestStopBtn.Image = Me.ImageListTest.Images.Item(3)
        Me.TestSaveBtn.Image = Me.ImageListTest.Images.Item(4)
        Me.TestCancelBtn.Image = Me.ImageListTest.Images.Item(5)
        Me.TestDebugInfoBtn.Text = "Save" + vbCrLf + "Debug" + vbCrLf + "Info"

        bHundreds = False
        flTimedout = True
        ' Required for the Ctrl+L toggle in frmTest_KeyPress to reach the form while a child
        ' control has focus.
        Me.KeyPreview = True
        numCO2 = 0
        numO2 = 0
        numFlow = 0

        zeroPoint = -1
        firstTurn = False

        FICO2 = 0.04
        FIO2 = 20.98

        resetStrokeCounter()

        'DebugMode
        Dim bEnabled As Boolean
        bEnabled = False

        Call enableTestingDebugMode(bEnabled)
        debugMode = False
        picBuffer.ForeColor = System.Drawing.Color.White
        picBuffer.BackColor = System.Drawing.Color.White

        GetInfoText("TestScreen")

    End Sub


    Private Sub frmTest_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Character 12 is Ctrl+L, which toggles debug mode. The form only sees it because
        ' KeyPreview is set in frmTest_Load.
        If KeyAscii = 12 Then
            If debugMode Then
                Dim bEnabled As Boolean = False
                Call enableTestingDebugMode(bEnabled)
                debugMode = False
            Else
                Dim bEnabled As Boolean = True
                Call enableTestingDebugMode(bEnabled)
                debugMode = True
            End If
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub resetStrokeCounter()

        'Turn breath array to all 0
        Dim n As Short
        ' StrokeFrequency must have at least 4051 elements (indices 0 to 4050).
        For n = 0 To 4050

            StrokeFrequency(n) = 0
        Next n

    End Sub

    Private Sub frmTest_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim blnCanDo As Boolean
        Dim intFTstatus As Integer         'holds return of FTDI function

        ' This only acts when a test is running, so closing the form in any other state goes
        ' straight to pump off and close.
        cmdEndTest()

        ' This zero speed overrides the flush speed that cmdEndTest just set. The result is
        ' ignored so that the handle is still closed.
        blnCanDo = setZenlerexPumpSpeed(0, lngHandle)           'Switch off pump. Even if can't switch off pump still close USB connection.

        intFTstatus = FT_Close(lngHandle)

        If intFTstatus = FT_OK Then
        Else

        End If


    End Sub
    Private Sub TestBtn_Click()
        If combMachines.Items.Count = 0 Then Exit Sub           'No machine detected

        ReDim FlowArray(30)                                         'set the size of the flow measurement array to be stored (for accessing private values)

        establishUSBConnection(combMachines.Text, lngHandle)

    End Sub
    '----------------------------------------------------------------------------------------------------

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        Dim boolCanSet As Boolean

        Dim newCO2 As Double
        Dim newFlow As Double
        Dim newO2 As Double

        Dim stringMessage As String
        Dim intTimer As Integer

        intTimer = 0


        Dim hrs As String = ""
        Dim mins As String = ""
        Dim secs As String = ""
        Dim psecs As String = ""

        Dim bins As String = ""
        Dim breaths As String = ""
        Dim strokes As String = ""


        Dim Result As Object
        Dim Style As Object
        Dim Title As Object

        'establish time
        intTimer = GetTickCount - startTime
        ' GetTickCount is in milliseconds, so dividing by 100 gives tenths of a second, e.g.
        ' 48,000 ms becomes "480.000". Every threshold compared with timerText is in tenths: 4800
        ' is 8 minutes and 450 is 45 seconds.
        timerText = (intTimer / 100).ToString("F3")         'rounded to 3 decimal places


        If startType = True Then                            'is the Zenlerex started
            Call Calc_Elapsed_Time(intTimer, hrs, mins, secs, psecs, bins, breaths, strokes)

            ' At most one message fires per tick. If a tick lands beyond several thresholds at
            ' once, the highest fires first and the skipped lower ones fire on later ticks, in
            ' descending order.
            If timerText > 4800 And set480 = False Then                 ' 8 minutes
                set480 = True
                GetInfoText("Test480Sec")
            ElseIf timerText > 3600 And set360 = False Then                 ' 6 minutes
                set360 = True
                GetInfoText("Test360Sec")
            ElseIf timerText > 3000 And set300 = False Then                 ' 5 minutes
                set300 = True
                GetInfoText("Test300Sec")
            ElseIf timerText < 900 And set90 = False Then                 ' 90 seconds
                set90 = True
                GetInfoText("Test90Sec")
            End If


        End If

        'If displaying over 1000 points then clean the screen
        If toPt.Y + 10 > 1000 Then
            ' The chart axes run 0 to 1000 (set in InitialiseDrawingProperties). Once the next
            ' step would pass the end, all three traces and their drawing positions restart.
            Chart1.Series("FlowSeries").Points.Clear()
            Chart1.Series("CO2Series").Points.Clear()
            Chart1.Series("O2Series").Points.Clear()
            resetFlow()
            resetO2()
            resetCO2()
        End If

        If startType = True Then        'test started

            ' When new samples have arrived since the last tick, their mean is used and the buffer
            ' is emptied to a zero-length array. Otherwise the last single reading is reused.
            If numCO2 > 0 Then      'new mean CO2 sample to add to new breath array so calcuates new mean
                newCO2 = mean(CO2Values)             'test Meanng of array
                numCO2 = 0
                ReDim CO2Values(-1)
            Else
                newCO2 = newCO2Values
            End If

            If numO2 > 0 Then       'new mean O2 sample within breath
                newO2 = mean(O2Values)               'test meaning of array
                numO2 = 0
                ReDim O2Values(-1)
            Else
                newO2 = correctedO2
            End If


            If numFlow > 0 Then    'new flow value within breath
                newFlow = mean(FlowValues)           'test Meanng of array
                numFlow = 0
                ReDim FlowValues(-1)
            Else
                newFlow = newFlowValues
            End If
            'the above calculations are carried out regardless of whether this is same breath as before or not

            If newFlow > zeroPoint + 3 Then                      ' outside dead zone
                ' Flow more than 3 above zeroPoint counts as breathing and needs the high pump
                ' speed. currentPumpSpeed is compared first so the speed command is sent only on a
                ' change, not on every tick.
                If currentPumpSpeed <> txtPump0.Text Then         'pump speed not set to high breathing speed then set it
                    boolCanSet = setZenlerexPumpSpeed(Val(txtPump0.Text), lngHandle)
                    currentPumpSpeed = txtPump0.Text
                End If
            Else                                                        'inside the dead zone, so no breathing taking place set it to zero point
                ' Inside the dead zone the flow is clamped to zeroPoint and the pump drops to the
                ' standby speed from txtLowSpeed0.
                newFlow = zeroPoint

                If currentPumpSpeed <> txtLowSpeed0.Text Then             ' pump speed not set to low speed variable that is the standby speed then set it
                    boolCanSet = setZenlerexPumpSpeed(Val(txtLowSpeed0.Text), lngHandle)
                    currentPumpSpeed = txtLowSpeed0.Text
                End If
            End If

            'Is the value below the zero point going down OR above the zero point going up - to detect the start of a breath that reacbes a peak
            If belowZeroPoint = True And withinZeroPoint(maxValue) = False Then


                ' A breath is recognised when flow has been below the zero point and maxValue is
                ' no longer within it. Resetting maxValue here arms detection of the next peak.
                maxValue = zeroPoint                                                 'set the new maximum to zero because reached the minimum lowest inhale value

                'Carry out this more than once because the initial value may be a single flow reading that is significantly high compared to the mean 

                If numFlowPerBreath > 10 Then                               'don't save if start of test

                    ' Breaths of 10 samples or fewer are ignored. The first qualifying breath is
                    ' not saved; it only resets the counters and sets the breath start time.
                    If firstBreath = False Then                                'don't store this first breath value as incomplete breath

                        saveBreathData()                                        'no measured breath data (CO2, O2 or flow), no variable mean data

                    Else                                                        'first breath
                        resetBreathData()


                        resetStrokeCounter()

                        firstBreath = False
                        timerStartBreath = timerText                               'used to store values between timer sample points
                        breathStartTime = GetTickCount                             'get the start of the breath given the time of now
                    End If

                    'detect start of new breath - cycle from bottom to top with a measured end point and results stored
                    If newO2 <= normalO2 + 0.5 And newO2 >= normalO2 - 0.5 And newCO2 <= normalCO2 + 0.5 And newCO2 >= normalCO2 - 0.5 Then
                        'Do nothing - make sure this is the start of a breath on exhale going down - so just wait until going up before saving the breath point
                    Else
                        'Don't want to save breath because may not have returned back to it's original point or top into an event capture
                    End If


                End If

                ' This is reset on every detected boundary, including the ignored short ones, so a
                ' breath's sample count starts from the last boundary.
                numFlowPerBreath = 0                                               'new breath start

            End If

            If Len(txtCorrValue1.Text) > 0 Then
                ' CType throws if the text box holds text that is not numeric.
                drawO2(5, CType(txtCorrValue1.Text, Double))
            End If

            If Len(txtCorrValue1.Text) > 0 Then                                      '****shows zero value until button is pushed. zero value does toggle to start value after toggle change
                drawCO2(5, CType(txtCorrValue0.Text, Double))
            End If

            ' In a test, flow is plotted relative to the measured zeroPoint. During
            ' autocalibration it is plotted relative to a fixed 1000.
            drawFlow(5, newFlowValues - zeroPoint)

        Else        'Autocalibrating

            If Len(txtCorrValue1.Text) > 0 Then
                drawO2(5, CType(txtCorrValue1.Text, Double))
            End If

            If Len(txtCorrValue1.Text) > 0 Then                                      '****shows zero value until button is pushed. zero value does toggle to start value after toggle change
                drawCO2(5, CType(txtCorrValue0.Text, Double))
            End If

            drawFlow(5, newFlowValues - 1000)

            'Need to stop after certain time because need to test for fast changes in FI or FICO2

            If Val(CStr(timerText)) >= 450 Then
                'send O2, CO2 and Flow values to display, display on screen FI and FICO2 to screen at about 10 Hz (needs to be faster than 7Hz)
                If gasLevelStable() = True Then
                    ' Autocalibration is judged only once at least 45 seconds (450 tenths) have
                    ' passed. Transmission and calibration are stopped whichever way the result
                    ' goes.
                    stopZenlerexTransmission(lngHandle)
                    stopCalibration()               'remove code when stops automatically.

                    Toolbar1.Items("TestCancelBtn").Enabled = False
                    Toolbar1.Items("TestStartBtn").Enabled = True

                    GetInfoText("AutocalibrateOK")

                    TestState = TestStateEnum.READYTOTEST
                    SetButtons(TestState)
                Else        'not stabilise so stop and finish autocalibration
                    stopZenlerexTransmission(lngHandle)
                    stopCalibration()               'remove code when stops automatically.

                    stringMessage = "Warning! Unable to stabilise."

                    ' Only the components at or over their limit are named in the warning.
                    If FlowSD >= MAX_FLOW_SD Then
                        stringMessage += vbLf & vbCr & vbTab & "- Flow!"
                    End If


                    If CO2SD >= MAX_GAS_SD Then
                        stringMessage += vbLf & vbCr & vbTab & "- CO2!"
                    End If

                    If O2SD >= MAX_GAS_SD Then
                        stringMessage += vbLf & vbCr & vbTab & "- O2!"
                    End If


                    Style = MsgBoxStyle.Critical
                    Title = "Auto Calibration Failed" ' Define title.
                    GetInfoText("AutocalibrateNotOK")


                    Result = MsgBox(stringMessage, Style, Title)
                    Toolbar1.Items("TestCancelBtn").Enabled = False
                    Toolbar1.Items("TestAutocalBtn").Enabled = True

                    TestState = TestStateEnum.PREAUTOCAL
                    SetButtons(TestState)
                    EnableMainToolbarButtons(True)
                End If
            End If
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------

    Private Function gasLevelStable() As Boolean

        ' A standard deviation exactly equal to its limit still counts as stable. The failure
        ' message in Timer1_Tick uses ">=", so a component sitting exactly at its limit can be
        ' listed even though it passed here.
        If FlowSD <= MAX_FLOW_SD And CO2SD <= MAX_GAS_SD And O2SD <= MAX_GAS_SD Then
            gasLevelStable = True
        Else
            gasLevelStable = False
        End If

    End Function
End Class
