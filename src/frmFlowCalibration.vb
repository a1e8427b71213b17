' Runs a flow-sensor calibration over a USB serial device in two passes and derives a flow
' constant that can be written to the device's EEPROM. The first pass averages raw flow samples
' until their spread is small enough to fix a zero point. The second pass records syringe strokes
' as histograms of flow level against sample count. calculateConstant then searches for the
' constant that makes the two recorded strokes add up to the selected syringe volume.
' StartTransmission's read loop and calculateConstant's search loop both pump UI events, so
' Timer1, Timer2 and the Stop buttons act on them through shared fields. StopClick and
' CalibComplete end those loops, and startType switches the read loop between finding the zero
' point and recording strokes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Friend Class frmFlowCalibration
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Chooses the per-breath sample threshold in StartTransmission: 0 uses MINFLOWPERBREATH, 1
    ''' uses a fixed count of 330.
    ''' </summary>
    Public CALIBRATIONTYPE As Byte
    Const RESTING As Short = 0
    Const Exercise As Short = 1
    'Positions of the Start, Stop and Close buttons in Toolbar1
    Enum StartCalibration
        ''' <summary>
        ''' Indexes into Toolbar1.Items, so these values must match the button order on the toolbar.
        ''' </summary>
        idToolBar_Start = 0
        idToolBar_Stop
        idToolBar_Exit
    End Enum
    '
    Dim stopTesting As Boolean
    ''' <summary>
    ''' Ends of the current flow-trace segment; a Y of -1 on both marks a trace that has been reset
    ''' and has no previous point yet.
    ''' </summary>
    Dim fromPt As POINTAPI
    Dim toPt As POINTAPI
    '
    Dim CO2fromPt As POINTAPI
    Dim CO2toPt As POINTAPI
    Dim O2fromPt As POINTAPI
    Dim O2toPt As POINTAPI

    Const MAX_O2 As Short = 20
    Const MAX_CO2 As Short = 55
    Const GRAPH_WIDTH As Short = 800
    Const GRAPH_HEIGHT As Short = 600

    Dim newCO2Values As Double
    Dim newO2Values As Double

    Dim newFlowValues As Double
    Dim FlowValues() As Double
    Dim numFlow As Short
    Dim FlowValPerBreath() As Double
    Dim numFlowPerBreath As Integer
    ''' <summary>
    ''' Set per calibration step by startCalibrationStep: 800 for step 1, 100 for step 2.
    ''' </summary>
    Dim MINFLOWPERBREATH As Short 'Minimum povided for if first flow is greater than 
    'zeropoint if not reset check set MINFLOWPERBREATH to 0

    Dim numCalFlow As Short
    ''' <summary>
    ''' Number of averaged zero-point readings collected before a standard deviation is taken;
    ''' CalFlowVal grows to indices 0 to this value.
    ''' </summary>
    Const MAX_CAL_FLOW As Short = 30
    Dim CalFlowVal() As Short
    ''' <summary>
    ''' Standard deviation of the zero-point readings; cmdStartCalibration_Click starts it at 100 so
    ''' the zero pass cannot end before a real value is computed.
    ''' </summary>
    Dim FlowSD As Double
    Const MAX_FLOW_SD As Double = 0.8
    '
    Dim startTime As Integer
    Dim firstTurn As Boolean
    ''' <summary>
    ''' Raw flow reading taken as no flow; set from the mean of CalFlowVal in Timer1_Tick, and every
    ''' stroke sample is stored as an offset above it.
    ''' </summary>
    Dim zeroPoint As Short
    Dim startType As Boolean 'True for testing, false for calibrating
    Const TEST As Boolean = True
    Const CALIBRATE As Boolean = False
    Dim StopClick As Boolean
    ''' <summary>
    ''' Set by Timer1 (zero point found), Timer2 (search timeout) or the search itself; ends both
    ''' the read loop and calculateConstant's loop, and StartTransmission clears it on entry.
    ''' </summary>
    Dim CalibComplete As Boolean


    Dim lngHandle As Integer 'Handle of FTDI chip, filled in from result of FT_OPEN
    'if USBPortOpen = True then USB port is open, else closed 
    Dim USBPortOpen As Boolean
    '20 secs or 20/.66 = 30
    Const ARRAY_SIZE As Short = 30

    Dim CO2_Value(ARRAY_SIZE) As Integer
    Dim O2_Value(ARRAY_SIZE) As Integer
    Dim FLOW_Value(ARRAY_SIZE) As Integer
    Dim BarPress_Value(ARRAY_SIZE) As Integer
    Dim Temp_Value(ARRAY_SIZE) As Integer
    Dim Humid_Value(ARRAY_SIZE) As Integer

    Dim TotalCO2 As Double
    Dim CO2Count As Integer
    Dim TotalO2 As Double
    Dim O2Count As Integer
    Dim TotalFlow As Double
    Dim TotalFlowSum As Double
    Dim FlowCount As Integer
    Dim TotalBarPress As Double
    Dim BarPressCount As Integer
    Dim TotalTemp As Double
    Dim TempCount As Integer
    Dim TotalHumid As Double
    Dim HumidCount As Integer
    Dim TotalAverageCount As Short

    ''' <summary>
    ''' Matches the 12-bit flow value range (mask &amp;HFFF plus one), and sizes every array indexed
    ''' by flow level.
    ''' </summary>
    Const MAX_FLOW_RANGE As Short = 4096
    ''' <summary>
    ''' Index of the last calibration step; an accepted stroke in this step ends calibration and
    ''' triggers the constant search.
    ''' </summary>
    Const MAX_CALIBRATION_STEP As Short = 2
    Dim stepCount As Short
    ''' <summary>
    ''' Counts accepted strokes and selects the xStrokeFrequency row in the final step;
    ''' startFlowCalibration resets it to 0.
    ''' </summary>
    Dim strokeCounter As Short
    Const MAX_STROKE As Short = 3
    ''' <summary>
    ''' Filled with random colours on load, one per stroke for indices 1 to MAX_STROKE.
    ''' </summary>
    Dim StrokeColour(MAX_STROKE) As System.Drawing.Color
    ''' <summary>
    ''' Set to 3 at each step and decremented once per accepted stroke.
    ''' </summary>
    Dim levelCounter As Short
    Dim strokeNum As Short

    Dim Conductance(MAX_FLOW_RANGE) As Double 'user defined
    Dim CorrectionFactor(MAX_FLOW_RANGE) As Double 'user defined
    '
    Dim TotalFrequency(MAX_FLOW_RANGE) As Double 'user defined
    Dim StrokeFrequency(MAX_FLOW_RANGE) As Double 'user defined
    ''' <summary>
    ''' Histogram per stroke: row is the stroke number, column is the flow level above zero, and the
    ''' value counts samples seen at that level; calculateConstant reads rows 1 and 2.
    ''' </summary>
    Dim xStrokeFrequency(MAX_STROKE, MAX_FLOW_RANGE) As Short 'user defined
    Dim xStrokeVolume(MAX_STROKE) As Double
    Dim xSumFrequency As Integer
    Dim Flow As Double
    Dim StrokeVolume As Double

    Dim syringeVolume As Short
    Dim Stroke() As Short

    Dim finishCalibrating As Boolean
    Dim breathStarted As Boolean
    ''' <summary>
    ''' Highest flow reading in the current breath; a breath ends only once this is outside the zero
    ''' band while the running average is back inside it.
    ''' </summary>
    Dim maxValue As Short
    Dim colour As System.Drawing.Color
    Const INCR_X As Short = 3
    Const INTERVAL As Short = 0 'set delay 
    Const FLOW_DIFF As Short = 2

    ''' <summary>
    ''' Current step's acceptance window for a breath's mean flow, also used to scale the graph: a
    ''' value equal to upperBound + 2 reaches the top.
    ''' </summary>
    Dim upperBound As Short
    Dim lowerBound As Short
    Dim meanLowerBound As Double
    ''' <summary>
    ''' Layout of calibration data held in lastCalibrationData.
    ''' </summary>
    Private Structure CALDATA
        Dim Temp As Double
        Dim BarPress As Double
        Dim Humid As Double
        Dim Pump As Double
        Dim FactoryDate As String
        Dim SelfCalDate As Short
        Dim O2Offset As Double
        Dim CO2Offset As Double
        Dim LowSpeed As Short
        Dim HighSpeed As Short
        Dim Constant As Double
    End Structure
    '
    Dim debugMode As Boolean
    Dim LastFactoryDate As Date
    Dim lastCalibrationData As CALDATA
    ''' <summary>
    ''' Zeroes indices 1 to MAX_FLOW_RANGE of both arrays; index 0 is left as it was.
    ''' </summary>
    Private Sub init(ByRef vCorrectionFactor As Object, ByRef vTotalFrequency As Object)
        Dim i As Short
        For i = 1 To MAX_FLOW_RANGE
            vCorrectionFactor(i) = 0
            vTotalFrequency(i) = 0
        Next i
    End Sub
    ''' <summary>
    ''' Clears the one-dimensional stroke histogram and volume between breaths; the per-stroke rows
    ''' in xStrokeFrequency are not touched here.
    ''' </summary>
    Private Sub initStroke(ByRef vStrokeFrequency As Object, ByRef vStrokeVolume As Double)
        Dim i As Short
        vStrokeVolume = 0
        For i = 1 To MAX_FLOW_RANGE
            vStrokeFrequency(i) = 0
        Next i
    End Sub
    ''' <summary>
    ''' Returns True straight away if the current handle still answers a status query; otherwise it
    ''' lists every attached device by description into combMachines and logs each one. It returns
    ''' False when the count query fails, when any listing fails, or when no devices are present,
    ''' because the loop body is the only place that sets True.
    ''' </summary>
    Private Function detectMachine() As Boolean
        Dim ftdiDeviceCount As Integer
        Dim i As Integer
        Dim ftdiDeviceStr(256) As String
        Dim tmpbuffer As Integer
        Dim tmpRxBytes As Integer
        Dim tmpTxBytes As Integer
        Dim errorcheck As Boolean
        '
        detectMachine = False

        ' An open handle counts as detected, and the device list and combo are left unchanged.
        If FT_GetStatus(lngHandle, tmpRxBytes, tmpTxBytes, tmpbuffer) = FTDI_OK Then
            detectMachine = True
            GoTo detectMachine_Exit
        End If

        Dim pcDeviceBuffer(256) As Byte
        Dim pcDescription As String
        pcDescription = ""

        If FT_GetNumDevices(ftdiDeviceCount, Nothing, FT_LIST_NUMBER_ONLY) <> FTDI_OK Then
            detectMachine = False
            LoggerList.Items.Add("FT_GetNumDevices failed")
            GoTo detectMachine_Exit
        End If
        ' The combo is rebuilt from scratch, so its indices follow the device listing order used
        ' by FT_ListDevices.
        combMachines.Items.Clear()
        LoggerList.Items.Add("NumDevices " & CStr(ftdiDeviceCount))
        For i = 0 To ftdiDeviceCount - 1
            If (FT_ListDevices(i, pcDeviceBuffer, FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION) <> FTDI_OK) Then
                detectMachine = False
                GoTo detectMachine_Exit
            End If

            Dim encoding As New System.Text.ASCIIEncoding
            ' The whole buffer is decoded, so the text is whatever the listing call left in all of
            ' its bytes.
            pcDescription = encoding.GetString(pcDeviceBuffer, 0, pcDeviceBuffer.Length)
            LoggerList.Items.Add("Device Description " & pcDescription)
            detectMachine = True
            combMachines.Items.Add(pcDescription)
        Next i
        LoggerList.SelectedIndex = LoggerList.Items.Count - 1
        ' The first listed device becomes the selection that establishUSBConnection later opens by
        ' name.
        If combMachines.Items.Count > 0 Then
            combMachines.SelectedIndex = 0
        End If
detectMachine_Exit:
    End Function
    ''' <summary>
    ''' USBPortOpen is cleared only when the close call succeeds, so after a failed close it still
    ''' reports the port as open.
    ''' </summary>
    Private Sub stopUSBConnection()
        If FT_Close(lngHandle) <> FTDI_OK Then
            LoggerList.Items.Add("Close Failed")
        Else
            LoggerList.Items.Add("Port Closed")
            USBPortOpen = False
        End If
        LoggerList.SelectedIndex = LoggerList.Items.Count - 1
    End Sub
    ''' <summary>
    ''' Finds a flow constant by a two-candidate search. The volume of a stroke is linear in the
    ''' constant: each flow level c adds constant × DuctDiam × sqrt(2c/(200 × Const64 × Density)) ×
    ''' 60000 × ConstLitres × count. The error is the sum of both strokes' volumes minus twice the
    ''' syringe volume. Whichever candidate gives the smaller error is kept, and the other is moved
    ''' halfway towards it. The loop ends when the error is within 0.0001 or when Timer2 sets
    ''' CalibComplete. The final constant goes into txtC, and its background colour records how
    ''' close the search came.
    ''' </summary>
    Private Sub calculateConstant()
        Dim HighError As Double
        Dim MediumError As Double
        Dim LowError As Double
        Dim errorDiff As Double
        Dim incCal As Double
        Dim newEffect As Double
        Dim setC As Double
        Dim d As Short
        Dim diff As Double
        Dim c As Short
        Dim HighTheoreticalVolume As Double
        Dim MediumTheoreticalVolume As Double
        Dim LowTheoreticalVolume As Double
        Dim diffHighV As Double
        Dim DuctDiam As Double
        Dim Density As Double
        Dim Const64 As Double
        Dim ConstLitres As Double
        Dim highV As Double
        Dim mediumV As Double
        Dim lowV As Double
        Dim highAveV As Double
        Dim mediumAveV As Double
        Dim lowAveV As Double

        highV = 0
        mediumV = 0
        lowV = 0
        highAveV = 0
        mediumAveV = 0
        lowAveV = 0

        ' Target volume per stroke comes from the syringe combo position, so index 0 means 1 and
        ' index 2 means 3.
        HighTheoreticalVolume = CDbl(cmbSyringeVolume.SelectedIndex + 1)
        ' The two starting candidates are 0.001 (incCal) and 10 (MediumTheoreticalVolume, reused
        ' here as a candidate constant).
        incCal = 0.001

        MediumTheoreticalVolume = 10
        '
        Timer2.Enabled = True
        txtTimer2.Text = CStr(1)
        ProgressBar.Value = 0

        ' Physical constants of the volume formula; they are the same on every pass, so only the
        ' candidate constant and the histograms change the result.
        DuctDiam = 0.0000781898
        Const64 = 0.040146307
        Density = 1.293
        ConstLitres = 0.000055555555555

        ' Example with a per-unit volume of 2 per stroke and a target of 1: the 0.001 candidate
        ' gives error 0.004 − 2 = −1.996 and the 10 candidate gives 40 − 2 = 38. The 10 candidate
        ' is worse, so it moves to 5.0005, then 2.50075, and so on. Once the upper candidate's
        ' error is the smaller one, the lower candidate starts moving instead, and both close in
        ' on 0.5.
        Do
            highV = 0
            mediumV = 0
            lowV = 0
            highAveV = 0
            mediumAveV = 0
            lowAveV = 0

            d = 1
            For c = 1 To MAX_FLOW_RANGE
                ' Row 1 holds the step-1 stroke and row 2 the step-2 stroke, as filled by
                ' processBreathData.
                highV = highV + incCal * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
                highAveV = highAveV + MediumTheoreticalVolume * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
            Next c
            d = 2
            For c = 1 To MAX_FLOW_RANGE
                lowV = lowV + incCal * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
                lowAveV = lowAveV + MediumTheoreticalVolume * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
            Next c

            ' Both stroke errors are summed with their signs, so an over-read on one stroke can
            ' offset an under-read on the other.
            diff = highV - HighTheoreticalVolume + (lowV - HighTheoreticalVolume)
            diffHighV = highAveV - HighTheoreticalVolume + (lowAveV - HighTheoreticalVolume)

            ' Each branch halves the gap between the candidates and records the better candidate
            ' and its error as newEffect and errorDiff.
            If Abs(diffHighV) < Abs(diff) Then
                incCal = (MediumTheoreticalVolume + incCal) / 2
                newEffect = MediumTheoreticalVolume
                errorDiff = diffHighV
            Else
                MediumTheoreticalVolume = (MediumTheoreticalVolume + incCal) / 2
                newEffect = incCal
                errorDiff = diff
            End If

            ' Only this branch sets the background colour that processBreathData checks before
            ' writing to the EEPROM. A search ended by Timer2 leaves one of the other two colours,
            ' so nothing is written.
            If Abs(CDbl(errorDiff)) <= (1 / 10000) Then
                CalibComplete = True
                Timer2.Enabled = False
                txtTimer2.Text = CStr(1)
                txtC.BackColor = System.Drawing.ColorTranslator.FromOle(65280)
                ProgressBar1.Value = 0
                'Save Constant Value txtC
                txtC.Text = newEffect.ToString
                MsgBox("Flow Calibration Complete", MsgBoxStyle.Exclamation, "ZENLEREX Calibration")
            ElseIf Abs(CDbl(errorDiff)) <= 0.1 Then
                txtC.BackColor = System.Drawing.ColorTranslator.FromOle(65535)
            Else
                txtC.BackColor = System.Drawing.ColorTranslator.FromOle(255)
            End If
            txtC.Text = newEffect.ToString
            ' Events are pumped only when the queue-status call reports pending input; that is how
            ' Timer2 can end the loop.
            If GetQueueStatus(255) <> 0 Then Application.DoEvents()
        Loop While Not CalibComplete
        'Calculate the corresponding value

        highV = 0
        ' mediumV is not summed below, so txtMediumV shows 0 and MediumError shows minus the
        ' target volume.
        mediumV = 0
        lowV = 0
        d = 1
        For c = 1 To MAX_FLOW_RANGE
            highV = highV + newEffect * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
        Next c
        d = 2
        For c = 1 To MAX_FLOW_RANGE
            lowV = lowV + newEffect * DuctDiam * Sqrt((2 * c) / (200 * Const64 * Density)) * 60000 * ConstLitres * xStrokeFrequency(d, c)
        Next c

        ' Errors are each stroke's volume at the chosen constant minus the syringe volume, shown
        ' to four decimals.
        HighError = highV - HighTheoreticalVolume
        MediumError = mediumV - HighTheoreticalVolume
        LowError = lowV - HighTheoreticalVolume


        txtHighV.Text = CStr(highV)
        txtMediumV.Text = CStr(mediumV)
        txtLowV.Text = CStr(lowV)
        txtHighE.Text = HighError.ToString("F4")
        txtMediumE.Text = MediumError.ToString("F4")
        txtLowE.Text = LowError.ToString("F4")
    End Sub
    ''' <summary>
    ''' Clears the upper-bound line, the lower-bound line and the flow trace (series 0, 1 and 2).
    ''' </summary>
    Private Sub cmdClearGraphArea_Click()
        'Clear the big picture to start
        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()
        Chart1.Series(2).Points.Clear()
    End Sub
    ''' <summary>
    ''' Status codes 121 and 120 are the detected and not-detected messages, chosen by
    ''' detectMachine's result.
    ''' </summary>
    Private Sub cmdDetect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDetect.Click
        If detectMachine() Then
            MsgBox(Status("121"))
        Else
            MsgBox(Status("120"))
        End If
    End Sub
    ''' <summary>
    ''' Restores the toolbar and stops Timer1. Setting StopClick makes any running StartTransmission
    ''' loop exit after its current read. The port is not closed here.
    ''' </summary>
    Private Sub cmdEndCalibration_Click()
        Toolbar1.Items(StartCalibration.idToolBar_Start).Enabled = True
        Toolbar1.Items(StartCalibration.idToolBar_Stop).Enabled = False
        Toolbar1.Items(StartCalibration.idToolBar_Exit).Enabled = True
        ProgressBar.Value = 0
        stopTesting = False
        Timer1.Enabled = False

        txtRateFlow.Enabled = True

        ' StartTransmission checks this flag on every pass, so it stops the read loop as well as
        ' the test.
        StopClick = True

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
    End Sub
    ''' <summary>
    ''' Switches from the zero-point pass to stroke recording; Timer1 calls it once the zero point
    ''' is stable. It sets startType to TEST, which is the same variable the running read loop sees
    ''' by reference. It also resets the graph and step state, starts step 1, and opens the
    ''' connection again for the next StartTransmission call.
    ''' </summary>
    Private Sub startFlowCalibration()
        ' Makes sure the syringe volume used by calculateConstant has a selection.
        If cmbSyringeVolume.SelectedIndex = -1 Then
            cmbSyringeVolume.SelectedIndex = 0
        End If
        strokeNum = 1
        stepCount = 0
        startType = TEST

        Chart1.ChartAreas("ChartArea1").AxisX.IsReversed = False
        ' With Y reversed, the graph coordinates from drawFlow (GRAPH_HEIGHT minus a scaled value)
        ' plot larger flows higher on the chart.
        Chart1.ChartAreas("ChartArea1").AxisY.IsReversed = True
        Chart1.ChartAreas("ChartArea1").AxisX.Maximum = GRAPH_WIDTH
        Chart1.ChartAreas("ChartArea1").AxisX.Minimum = 0
        Chart1.ChartAreas("ChartArea1").AxisX.Maximum = GRAPH_WIDTH

        Chart1.ChartAreas("ChartArea1").AxisY.Minimum = 0
        Chart1.ChartAreas("ChartArea1").AxisY.Maximum = GRAPH_HEIGHT

        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()
        Chart1.Series(2).Points.Clear()

        'Pump should have started at this stage
        stepCount = 0
        'Reset the graph lines to draw lines upwards
        fromPt.Y = -1
        ' Y of -1 tells drawFlow that the next point starts a new trace.
        toPt.Y = -1
        fromPt.x = 0
        toPt.x = 0
        ' Sets stepCount to 1 and loads the step-1 bounds before any stroke is processed.
        startCalibrationStep()
        startTime = GetTickCount()
        txtTimer.Text = CStr(1)
        Timer1.Enabled = True
        strokeCounter = 0
        establishUSBConnection(combMachines.Text, lngHandle)
        numFlowPerBreath = 0
    End Sub
    ''' <summary>
    ''' Reads two-byte words from the device until a read fails, Stop is pressed or CalibComplete is
    ''' set. Each word carries a channel in its top 4 bits and a 12-bit value. Only flow words are
    ''' used. Every txtRateFlow flow samples are averaged into txtRawTotal2. In CALIBRATE mode that
    ''' average is also stored for the zero-point statistics. In TEST mode, samples above the zero
    ''' band are stored per breath, and a breath is handed to processBreathData once it has peaked
    ''' and the average has returned to zero.
    ''' </summary>
    Private Sub StartTransmission(ByRef vConductance() As Double, ByRef vCorrectionFactor() As Double, ByRef vTotalFrequency() As Double, ByRef vStrokeFrequency() As Double, ByRef vFlowValPerBreath() As Double, ByRef vCalFlowVal() As Short, ByRef vFlow As Double, ByRef vStrokeVolume As Double, ByRef vStroke() As Short, ByRef vfinishCalibrating As Boolean, ByRef vstartType As Boolean, ByRef vzeroPoint As Short, ByRef vFlowSD As Double, ByRef vnumCalFlow As Short, ByRef vfirstTurn As Boolean, ByRef vstartTime As Integer, ByRef vnumFlowPerBreath As Integer)
        Dim ErrorCode As Integer
        Dim retCount As Short
        Dim res As Object 'STATUS
        Dim Result As Boolean
        Dim noerror As Boolean
        Dim ftResult As Integer
        Dim retval As Short
        Dim Value2 As Short
        Dim val2 As Integer
        Dim channelID As Integer
        Dim zeroWaveValue As Short
        Dim pdwBytesRead As Integer
        Dim firstByte As Object
        Dim secondByte As Object
        Dim TotalVal As Object
        Dim RxBuffer(256) As Byte
        Dim vRxBuffer(256) As Byte
        retCount = 0
        CO2Count = 0
        O2Count = 0
        FlowCount = 0
        vnumCalFlow = 0
        numFlowPerBreath = 0
        noerror = False
        CalibComplete = False
        Result = False
        ' Starting the peak at the zero point means a breath cannot be closed until some sample
        ' has risen beyond the zero band.
        maxValue = vzeroPoint

        res = startZenlerexTransmission(lngHandle)

        ' Events are pumped inside this loop, so Timer1 can switch startType, set zeroPoint or set
        ' CalibComplete while the loop runs.
        Do

            pdwBytesRead = 0
            ' Reads two bytes into RxBuffer(1) and RxBuffer(2); index 0 is not used.
            ftResult = FT_Read_Bytes(lngHandle, RxBuffer(1), 2, pdwBytesRead)
            ' A second status code is treated like success here; any other result ends the loop
            ' through noerror.
            If ftResult = FTDI_OK Or ftResult = 4 Then
                If pdwBytesRead > 0 Then

                    Dim actVal As Double
                    ' The average is taken before the new sample is added. For example, with
                    ' txtRateFlow = 10 the tenth sample's arrival averages the previous ten, and
                    ' the count starts again from the new one.
                    If FlowCount >= CDbl(txtRateFlow.Text) Then
                        actVal = TotalFlow / FlowCount
                        ' Rounded to a whole number through its F0 text form.
                        Value2 = CShort(actVal.ToString("F0"))
                        txtRawTotal2.Text = CStr(Value2)
                        ' Only the zero-point pass feeds the averages into CalFlowVal and FlowSD.
                        If vstartType = False Then
                            Call saveCalFlowValue(vCalFlowVal, Value2, FlowSD, vnumCalFlow)
                        End If
                        FlowCount = 0
                        TotalFlow = 0
                    End If

                    firstByte = RxBuffer(1)
                    secondByte = RxBuffer(2)

                    ' Little-endian word; for example, bytes &H34 then &H38 give &H3834, which is
                    ' channel &H3000 (flow) with value &H834 = 2100.
                    TotalVal = firstByte + 256 * secondByte
                    channelID = TotalVal And &HF000
                    val2 = TotalVal And &HFFF

                    Select Case channelID
                        Case &H3000 'flow
                            txtValue2.Text = CStr(val2) 'Flow)
                            TotalFlow = TotalFlow + val2
                            FlowCount = FlowCount + 1
                            ' In TEST mode, readings below zero are raised to the zero point, and
                            ' the breath's peak is tracked.
                            If vstartType = True Then
                                If val2 < vzeroPoint Then
                                    val2 = vzeroPoint
                                Else
                                    If val2 > maxValue Then
                                        maxValue = val2
                                    End If
                                End If
                            End If
                            ' A breath ends when the averaged reading is within ±2 of zero while
                            ' the peak is not. The average is read back from txtRawTotal2, so it
                            ' is the last completed average, not the current sample.
                            If withinZeroPoint(CShort(txtRawTotal2.Text), vzeroPoint) And Not withinZeroPoint(maxValue, vzeroPoint) Then
                                If numFlowPerBreath > 0 Then
                                End If

                                ' And binds tighter than Or, so this reads as (type 0 and more
                                ' than MINFLOWPERBREATH samples) or (type 1 and more than 330
                                ' samples). Shorter breaths are discarded and the graph is redrawn
                                ' with only the bounds.
                                If numFlowPerBreath > MINFLOWPERBREATH And CALIBRATIONTYPE = 0 Or numFlowPerBreath > 330 And CALIBRATIONTYPE = 1 Then
                                    'done end of breath
                                    Call processBreathData(vFlowValPerBreath, Conductance)
                                Else
                                    Call resetBreathData(vFlowValPerBreath)
                                    Chart1.Series(0).Points.Clear()
                                    Chart1.Series(1).Points.Clear()
                                    Chart1.Series(2).Points.Clear()
                                    Call drawLowerUpperBound()
                                End If
                                ' Clears the single-row histogram and resets the peak, ready for
                                ' the next breath.
                                Call initStroke(vStrokeFrequency, vStrokeVolume)
                                maxValue = vzeroPoint
                            Else


                                ' Only samples more than 2 above zero are stored, as offsets from
                                ' zeroPoint + 2. With zeroPoint 2048, a reading of 2100 is stored
                                ' as 50.
                                If val2 > (vzeroPoint + 2) And CShort(txtRawTotal2.Text) < MAX_FLOW_RANGE Then
                                    breathStarted = True
                                    zeroWaveValue = val2 - (vzeroPoint + 2)

                                    ' breathStarted, set on the line above, is what lets drawFlow
                                    ' add points to the trace.
                                    Call saveFlowValue(vFlowValPerBreath, val2 - (vzeroPoint + 2), startTime, vnumFlowPerBreath)
                                End If
                            End If
                        ' Other known channels are read and ignored.
                        Case &H1000
                        Case &H2000
                        Case &H4000
                        Case &H6000
                        Case &H5000
                        Case &H7000
                        Case &HF000
                        ' An unknown channel restarts the connection and the transmission, and
                        ' this loop carries on reading from the reopened port.
                        Case Else
                            stopZenlerexTransmission(lngHandle)
                            Call stopUSBConnection()
                            Call establishUSBConnection(combMachines.Text, lngHandle)
                            res = startZenlerexTransmission(lngHandle)

                    End Select
                End If
            Else
                ' Despite its name, this flag is set on a failed read and ends the loop.
                noerror = True
            End If
            ' Events are pumped only when input is waiting, so Stop, Timer1 and Timer2 are handled
            ' while the loop runs.
            If GetQueueStatus(255) <> 0 Then
                Application.DoEvents()
            End If
        Loop While Not (noerror Or StopClick Or Result Or CalibComplete)

    End Sub
    ''' <summary>
    ''' Writes txtC to the device with ten decimals after stopping transmission; nothing happens if
    ''' the EEPROM cannot be opened.
    ''' </summary>
    Private Sub cmdManualProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdManualProgram.Click
        'Write constant to eeprom
        If eepromOpen(lngHandle) Then
            Dim res As Boolean
            stopZenlerexTransmission(lngHandle)
            res = eepromSetSteering(lngHandle, True)
            ' CDbl throws if txtC does not hold a number.
            writeFlowConst(lngHandle, CDbl(txtC.Text).ToString("F10"))
        End If
    End Sub
    ''' <summary>
    ''' Runs both passes back to back on the UI thread. The first StartTransmission call returns
    ''' once Timer1 has found a stable zero point, or on Stop. The second call records strokes until
    ''' processBreathData ends calibration or the user stops. The port is closed only after both
    ''' calls return.
    ''' </summary>
    Private Sub cmdStartCalibration_Click()
        Dim ErrorCode As Integer
        txtC.BackColor = System.Drawing.Color.White
        Call cmdClearGraphArea_Click()
        If detectMachine() = False Then
            MsgBox(Status("120"))
        Else
            'Change icons below toolbar
            Toolbar1.Items(StartCalibration.idToolBar_Start).Enabled = False
            Toolbar1.Items(StartCalibration.idToolBar_Stop).Enabled = True
            Toolbar1.Items(StartCalibration.idToolBar_Exit).Enabled = False
            ' One element, index 0, so saveCalFlowValue starts filling at index 1.
            ReDim CalFlowVal(0)
            zeroPoint = 0
            ' Starting above MAX_FLOW_SD keeps Timer1 from accepting a zero point before a
            ' standard deviation has been computed.
            FlowSD = 100
            strokeNum = 1
            ProgressBar.Maximum = MAX_CAL_FLOW
            ProgressBar.Value = 0
            ' Selects the zero-point pass in StartTransmission and Timer1.
            startType = CALIBRATE
            Timer1.Enabled = True
            startTime = GetTickCount()
            'signal to controller to start
            establishUSBConnection(combMachines.Text, lngHandle)
            TestBtn.Enabled = False
            cmdStop.Enabled = True
            StopClick = False
            ' The first pass (CALIBRATE) finds the zero point. The second pass records strokes
            ' against it and is skipped if the user pressed Stop or no zero point was found.
            Call StartTransmission(Conductance, CorrectionFactor, TotalFrequency, StrokeFrequency, FlowValPerBreath, CalFlowVal, Flow, StrokeVolume, Stroke, finishCalibrating, startType, zeroPoint, FlowSD, numCalFlow, firstTurn, startTime, numFlowPerBreath)

            txtZeroPoint.Text = CStr(zeroPoint)
            startType = TEST
            If StopClick = False And FlowSD < MAX_FLOW_SD Then
                Call StartTransmission(Conductance, CorrectionFactor, TotalFrequency, StrokeFrequency, FlowValPerBreath, CalFlowVal, Flow, StrokeVolume, Stroke, finishCalibrating, startType, zeroPoint, FlowSD, numCalFlow, firstTurn, startTime, numFlowPerBreath)
            End If

            ' Reached after both passes, whether they finished or were stopped.
            stopZenlerexTransmission(lngHandle)
            Call stopUSBConnection()
        End If
    End Sub
    Private Sub cmdStartTransmission_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStartTransmission.Click
        Call StartTransmission(Conductance, CorrectionFactor, TotalFrequency, StrokeFrequency, FlowValPerBreath, CalFlowVal, Flow, StrokeVolume, Stroke, finishCalibrating, startType, zeroPoint, FlowSD, numCalFlow, firstTurn, startTime, numFlowPerBreath)
    End Sub
    ''' <summary>
    ''' Unlike the toolbar Stop, this also stops transmission and closes the port before clearing
    ''' the running totals.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
        TestBtn.Enabled = True
        cmdStop.Enabled = False
        txtRateFlow.Enabled = True
        ' Ends the read loop and skips the second pass in cmdStartCalibration_Click.
        StopClick = True

        Dim Result As Object
        Result = stopZenlerexTransmission(lngHandle)
        Call stopUSBConnection()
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
    End Sub
    ''' <summary>
    ''' Sets the pump speed to 0 before stopping transmission; the port stays open.
    ''' </summary>
    Private Sub cmdStopTransmission_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStopTransmission.Click
        Dim Result As Object
        Result = setZenlerexPumpSpeed(0, lngHandle)

        Result = stopZenlerexTransmission(lngHandle)


    End Sub
    ''' <summary>
    ''' True once levelCounter, set to 3 by each step, has been counted down by accepted strokes.
    ''' </summary>
    Private Function allLevelDone() As Boolean

        If levelCounter = 0 Then
            allLevelDone = True
        Else
            allLevelDone = False
        End If

    End Function

    ''' <summary>
    ''' Sets toolbar images, random stroke colours and the initial zero and stroke state.
    ''' </summary>
    Private Sub frmFlowCalibration_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Toolbar1.Items(StartCalibration.idToolBar_Start).Image = ImageListFlowCalib.Images(0)
        Me.Toolbar1.Items(StartCalibration.idToolBar_Stop).Image = ImageListFlowCalib.Images(1)
        Me.Toolbar1.Items(StartCalibration.idToolBar_Exit).Image = ImageListFlowCalib.Images(2)

        KeyPreview = True

        ' Gives drawLowerUpperBound and drawFlow a scale before any step has set the bounds.
        upperBound = 20
        Dim i As Short
        ' Index 0 of StrokeColour is not filled; drawFlow reads indices from strokeNum, which
        ' starts at 1.
        For i = 1 To MAX_STROKE
            StrokeColour(i) = System.Drawing.ColorTranslator.FromOle(RGB(Int(256 * Rnd()), Int(256 * Rnd()), Int(256 * Rnd())))
        Next i
        '
        txtRawTotal2.Text = CStr(0)
        numFlow = 0
        zeroPoint = 0
        firstTurn = False
        finishCalibrating = False
        breathStarted = False
        strokeNum = 1
        ' Read before the combo is set to index 0 below, so it reflects whatever selection the
        ' combo had on load.
        syringeVolume = CShort(cmbSyringeVolume.SelectedIndex + 1)
        ' Only CorrectionFactor and TotalFrequency are cleared here; the per-stroke histograms
        ' start at their default zeroes.
        Call init(CorrectionFactor, TotalFrequency)
        stepCount = 0
        cmbSyringeVolume.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' With KeyPreview on, every key typed on the form passes through here first.
    ''' </summary>
    Private Sub frmFlowCalibration_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The empty case leaves every key unchanged, so only a NUL character ends up marked as
        ' handled.
        Select Case KeyAscii
            Case 12
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Ends any calibration, then closes the handle if detectMachine finds it still responding or
    ''' lists a device.
    ''' </summary>
    Private Sub frmFlowCalibration_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        cmdEndCalibration_Click()
        If detectMachine() Then
            If FT_Close(lngHandle) <> FTDI_OK Then
                LoggerList.Items.Add("Close Failed")

            Else
                LoggerList.Items.Add("Port Closed")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Ticks once per timer interval, with txtTimer as the counter. In TEST mode it draws the
    ''' averaged flow above zero and restarts the trace each time flow returns to zero. In CALIBRATE
    ''' mode it advances the progress bar and watches FlowSD: once it is below MAX_FLOW_SD the zero
    ''' point becomes the mean of CalFlowVal and stroke recording starts. Otherwise the pass stops
    ''' when the counter reaches its limit.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim value As Double 'strokeFreq
        Dim stroke As Short
        Dim value2 As Double 'average value that the test stops at
        Dim incrX As Short 'holds the increment
        Dim stepCountDone As Boolean
        Dim c As String
        Dim sameStroke As Boolean
        Dim i As Short

        txtTimer.Text = CStr(CDbl(txtTimer.Text) + 1)
        ' Clears the graph before the trace, which moves INCR_X per point, would pass the right
        ' edge.
        If (toPt.x + 10 > GRAPH_WIDTH) Then
            Chart1.Series(0).Points.Clear()
            Chart1.Series(1).Points.Clear()
            Chart1.Series(2).Points.Clear()
            Call resetFlow(fromPt, toPt)
        End If
        If startType = TEST Then
            If Not stopTesting Then
                value = CDbl(txtRawTotal2.Text)
                ' Readings back within ±2 of zero draw a zero point and restart the trace at x =
                ' 0, so each stroke starts from the left.
                If withinZeroPoint(value, zeroPoint) Then
                    Call drawFlow(3, 0, fromPt, toPt)
                    Call resetFlow(fromPt, toPt)
                ElseIf value > zeroPoint Then
                    ' Plotted as an offset above zero; readings below zero but outside the band
                    ' are not drawn.
                    Call drawFlow(3, value - zeroPoint, fromPt, toPt)
                End If
            Else
                Timer1.Enabled = False
                txtTimer.Text = CStr(1)
            End If
        Else
            ' The bar wraps to 0 so it keeps cycling while the zero point is being sought.
            If ProgressBar.Value = ProgressBar.Maximum Then
                ProgressBar.Value = 0
            End If
            ProgressBar.Value = ProgressBar.Value + 1
            'if SD of the last TOTAL_CAL_ARRAY values of the zeropoint is Less than 0.8 (for now)
            If FlowSD < MAX_FLOW_SD Then
                ' Setting CalibComplete ends the first StartTransmission loop, so
                ' cmdStartCalibration_Click can go on to the second pass.
                CalibComplete = True
                ' zeroPoint is passed by reference into StartTransmission, so the new value also
                ' applies to the read loop.
                zeroPoint = CShort(mean(CalFlowVal))
                'Set progress bar to full
                ProgressBar.Value = ProgressBar.Maximum
                Call startFlowCalibration()
            Else
                ' Stops the zero pass after a fixed tick count without a stable reading; FlowSD
                ' stays high, so the second pass is skipped.
                If CDbl(txtTimer.Text) = 1818 Then
                    'after 120 secs remind user to keep slowing the pump
                    CalibComplete = True
                    Timer1.Enabled = False
                    txtTimer.Text = CStr(1)
                    MsgBox(Status("125"))
                    ProgressBar.Value = 0
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores one averaged zero-point reading at indices 1 to MAX_CAL_FLOW, then wraps to 0 and
    ''' counts up again. The array grows only while the index is past its end. The standard
    ''' deviation is recomputed only on the call that writes index MAX_CAL_FLOW: the 30th call in
    ''' the first round, then every 31st call. It is taken over the whole array, index 0 included.
    ''' </summary>
    Private Sub saveCalFlowValue(ByRef vCalFlowVal() As Short, ByVal newVal As Double, ByRef vFlowSD As Object, ByRef vnumCalFlow As Short)
        Dim point As Object
        ' After index 30, the next call writes index 0 and the one after that writes index 1.
        If vnumCalFlow < MAX_CAL_FLOW Then
            vnumCalFlow = vnumCalFlow + 1
        Else
            vnumCalFlow = 0
        End If
        'Add to the array if val_numFlow less than calArraySize
        If UBound(vCalFlowVal) < vnumCalFlow Then
            ReDim Preserve vCalFlowVal(vnumCalFlow)
        End If

        ' CShort rounds the value to the nearest whole number.
        vCalFlowVal(vnumCalFlow) = CShort(newVal)
        If vnumCalFlow >= MAX_CAL_FLOW Then
            vFlowSD = StandardDeviation(vCalFlowVal)
        End If

    End Sub
    ''' <summary>
    ''' Appends one flow offset to the breath, growing the array by one each time, and records the
    ''' start tick on the breath's first sample. The count is left at one past the last index.
    ''' </summary>
    Private Sub saveFlowValue(ByRef vFlowValPerBreath() As Double, ByVal newVal As Double, ByRef vstartTime As Integer, ByRef vnumFlowPerBreath As Integer)
        Dim point As Object
        If vnumFlowPerBreath = 0 Then
            vstartTime = GetTickCount()
        End If
        ' ReDim Preserve copies the array on each sample, so a breath of n samples is copied n
        ' times.
        ReDim Preserve vFlowValPerBreath(vnumFlowPerBreath)

        vFlowValPerBreath(vnumFlowPerBreath) = newVal
        vnumFlowPerBreath = vnumFlowPerBreath + 1
    End Sub
    ''' <summary>
    ''' True when the value is within 2 of the zero point, both ends included; with a zero point of
    ''' 2048, readings from 2046 to 2050 count as zero.
    ''' </summary>
    Private Function withinZeroPoint(ByVal value As Short, ByRef vzeroPoint As Object) As Boolean


        If value >= (vzeroPoint - 2) And value <= vzeroPoint + 2 Then
            withinZeroPoint = True
        Else
            withinZeroPoint = False
        End If

    End Function
    ''' <summary>
    ''' Resets the breath's sample count as well as its array, so the next saveFlowValue starts
    ''' again at index 0 with a new start tick.
    ''' </summary>
    Private Sub resetBreathData(ByRef vFlowValPerBreath() As Double)
        numFlowPerBreath = 0
        ReDim vFlowValPerBreath(0)
    End Sub
    ''' <summary>
    ''' Accepts a finished breath when its peak stays inside the flow range and its mean lies
    ''' between the step's meanLowerBound and upperBound; any other breath is discarded. An accepted
    ''' stroke outside the final step is added to xStrokeFrequency and the next step starts. In the
    ''' final step, calibration ends, the constant is searched, written if the search converged, and
    ''' all histograms are cleared.
    ''' </summary>
    Private Sub processBreathData(ByRef vFlowValPerBreath() As Double, ByRef vConductance() As Double)
        Dim checkMean As Single
        Dim maxFlowPerBreath As Short
        Dim i As Short
        Dim Frequency As Double
        Dim value As Short
        Dim value2 As Short
        ' These read the FlowValPerBreath field rather than the parameter; StartTransmission
        ' passes that same field in.
        maxFlowPerBreath = CShort(max(FlowValPerBreath))
        Frequency = 0
        Dim meanBreath As Double
        meanBreath = mean(FlowValPerBreath)
        ' The peak test keeps offsets below MAX_FLOW_RANGE - zeroPoint. For step 1, a breath with
        ' mean 25 is accepted (10 < 25 < 40) and one with mean 45 is not.
        If maxFlowPerBreath < (MAX_FLOW_RANGE - zeroPoint) And meanBreath > meanLowerBound And meanBreath < upperBound Then
            strokeCounter = strokeCounter + 1
            levelCounter = levelCounter - 1
            strokeNum = strokeNum + 1

            ' stepCount is 2 only for the second accepted stroke after startFlowCalibration, which
            ' resets it and then sets it to 1.
            If stepCount = MAX_CALIBRATION_STEP Then
                Call cmdEndCalibration_Click()


                value2 = 0

                ' Each stored offset increments its own histogram cell, so the row ends up
                ' counting samples per flow level; strokeCounter is 2 here, matching the row
                ' calculateConstant reads for the second stroke.
                For i = 0 To UBound(vFlowValPerBreath)
                    value = CShort(vFlowValPerBreath(i))
                    xStrokeFrequency(strokeCounter, value) = xStrokeFrequency(strokeCounter, value) + 1
                    value2 = value2 + 1
                Next i
                ' Blocks until the search converges or Timer2 times it out.
                Call calculateConstant()

                ' Writes the constant only when calculateConstant left txtC with the colour it
                ' sets on convergence, stopping transmission first; F6 gives six decimals.
                If txtC.Text <> "" And txtC.BackColor.ToArgb() = System.Drawing.ColorTranslator.FromOle(65280).ToArgb() Then
                    stopZenlerexTransmission(lngHandle)
                    Dim resultWrite As Boolean
                    resultWrite = eepromSetSteering(lngHandle, True)
                    'write the constant to the eeprom
                    writeFlowConst(lngHandle, CDbl(txtC.Text).ToString("F6"))

                End If
                ' Clears the stroke histograms so the next run starts empty.
                Call resetAllData()
            Else
                value2 = 0
                ' strokeNum has just been incremented, so strokeNum - 1 is the row for this
                ' stroke: row 1 for the first accepted stroke.
                For i = 0 To UBound(vFlowValPerBreath)
                    value = CShort(vFlowValPerBreath(i))
                    xStrokeFrequency(strokeNum - 1, value) = xStrokeFrequency(strokeNum - 1, value) + 1
                    value2 = value2 + 1
                Next i

            End If

            ' Advances stepCount and loads that step's bounds; after the final step no case
            ' matches and the bounds stay as they were.
            Call startCalibrationStep()
        Else
            Call resetBreathData(vFlowValPerBreath)
        End If
        ' Also runs after an accepted breath; only rejected breaths clear the stored array here.
        numFlowPerBreath = 0
    End Sub
    ''' <summary>
    ''' Clears rows 1 to MAX_STROKE of the histogram and the stroke volumes; row 0 and column 0 are
    ''' left as they are.
    ''' </summary>
    Private Sub resetAllData()
        Dim x As Short
        Dim y As Short

        For y = 1 To MAX_STROKE
            For x = 1 To MAX_FLOW_RANGE
                xStrokeFrequency(y, x) = 0
            Next x
            xStrokeVolume(y) = 0
        Next y
        xSumFrequency = 0

    End Sub

    ''' <summary>
    ''' Each call moves on one step: step 1 accepts breath means from 10 to 40 with more than 800
    ''' samples, step 2 from 600 to 1200 with more than 100. Any later call keeps the step-2 values.
    ''' The graph is then cleared and redrawn at the new scale.
    ''' </summary>
    Private Sub startCalibrationStep()
        stepCount = stepCount + 1

        Select Case stepCount
            Case 1
                'do one syringe stroke
                upperBound = 40
                lowerBound = 10
                meanLowerBound = 10
                levelCounter = 3
                MINFLOWPERBREATH = 800
            Case 2
                upperBound = 1200
                lowerBound = 600
                meanLowerBound = 600
                levelCounter = 3
                MINFLOWPERBREATH = 100
        End Select
        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()
        Chart1.Series(2).Points.Clear()
        Call drawLowerUpperBound()
    End Sub
    ''' <summary>
    ''' Draws the upper and lower bounds as horizontal lines across the full width, scaled so that
    ''' upperBound + 2 maps to 0. For step 1 the upper line is at 600 - 40/42 × 600 ≈ 28.6 and the
    ''' lower at 600 - 10/42 × 600 ≈ 457.1, which the reversed Y axis shows near the top and near
    ''' the bottom.
    ''' </summary>
    Private Sub drawLowerUpperBound()
        Dim pt, pt2 As POINTAPI

        pt.x = 0
        pt2.x = 800
        'draw line representing upper bound value
        pt.Y = GRAPH_HEIGHT - (CDbl(upperBound) / CDbl(upperBound + 2)) * GRAPH_HEIGHT
        ' Upper bound goes in series 0.
        pt2.Y = GRAPH_HEIGHT - (CDbl(upperBound) / CDbl(upperBound + 2)) * GRAPH_HEIGHT
        Chart1.Series(0).Points.AddXY(CDbl(pt.x), CDbl(pt.Y))
        Chart1.Series(0).Points.AddXY(CDbl(pt2.x), CDbl(pt2.Y))
        '
        pt.x = 0
        pt2.x = 800
        'draw line representing lower bound value
        pt.Y = GRAPH_HEIGHT - (CDbl(lowerBound) / CDbl(upperBound + 2)) * GRAPH_HEIGHT
        ' Lower bound goes in series 1, so the flow trace in series 2 can be cleared separately.
        pt2.Y = GRAPH_HEIGHT - (CDbl(lowerBound) / CDbl(upperBound + 2)) * GRAPH_HEIGHT
        Chart1.Series(1).Points.AddXY(CDbl(pt.x), CDbl(pt.Y))
        Chart1.Series(1).Points.AddXY(CDbl(pt2.x), CDbl(pt2.Y))
    End Sub
    ''' <summary>
    ''' Moves the next point back to x = 0 and marks both ends as unset; fromPt.x is updated on the
    ''' next draw.
    ''' </summary>
    Private Sub resetFlow(ByRef vfromPt As POINTAPI, ByRef vtoPt As POINTAPI)
        vtoPt.x = 0
        vfromPt.Y = -1
        vtoPt.Y = -1
    End Sub
    ''' <summary>
    ''' Turns a flow offset into a graph Y on the same scale as drawLowerUpperBound and moves the
    ''' trace INCR_X to the right. The first point after a reset only sets the starting Y. Later
    ''' points are added to series 2, but only once a breath has started.
    ''' </summary>
    Private Sub drawFlow(ByRef incrX As Short, ByRef Value As Double, ByRef vfromPt As POINTAPI, ByRef vtoPt As POINTAPI)
        ' With no previous point, there is nothing to join, so only the end Y is set and x stays
        ' where it was.
        If vfromPt.Y = -1 And vtoPt.Y = -1 Then
            vtoPt.Y = GRAPH_HEIGHT - (Value / (upperBound + 2)) * GRAPH_HEIGHT
        Else
            vfromPt.Y = vtoPt.Y
            vfromPt.x = vtoPt.x
            ' For example, with upperBound 40 an offset of 21 gives 600 - 21/42 × 600 = 300.
            vtoPt.Y = GRAPH_HEIGHT - (CDbl(Value / (upperBound + 2)) * GRAPH_HEIGHT)
            vtoPt.x = vtoPt.x + incrX
            If breathStarted Then
                '

                Chart1.Series(2).Points.AddXY(CDbl(vtoPt.x), CDbl(vtoPt.Y))
            End If
        End If
        ' Picks the stroke's colour when the value is back at zero, as long as strokeNum is within
        ' StrokeColour.
        If withinZeroPoint(CShort(Value + zeroPoint), zeroPoint) And strokeNum <= MAX_STROKE Then
            colour = StrokeColour(strokeNum)
        End If
    End Sub
    ''' <summary>
    ''' Acts as a timeout for calculateConstant's loop: after 50 ticks it sets CalibComplete and
    ''' stops; until then it advances ProgressBar1, wrapping at its maximum.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        Dim milliCount As Short
        Dim cc As String

        txtTimer2.Text = CStr(CDbl(txtTimer2.Text) + 1)

        ' txtTimer2 holds the tick count; calculateConstant sets it to 1 when it starts.
        If CDbl(txtTimer2.Text) > 50 Then
            CalibComplete = True
            txtTimer2.Text = CStr(1)
            ProgressBar1.Value = 0
            Timer2.Enabled = False
        Else
            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = 0
            End If
            ProgressBar1.Value = ProgressBar1.Value + 1
        End If
    End Sub
    ''' <summary>
    ''' One handler for all three toolbar buttons, told apart by button text, so the captions must
    ''' stay Start, Stop and Close.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Toolbar1_Button1.Click, _Toolbar1_Button2.Click, _Toolbar1_Button3.Click
        Dim Button As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)
        ' Stop ends calibration but leaves the port open; the caller of StartTransmission closes
        ' it once the loop returns.
        Select Case Button.Text
            Case "Start" : Call cmdStartCalibration_Click()
            Case "Stop" : Call cmdEndCalibration_Click()
            Case "Close" : Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Passes the key code through keyIsNumeric, which returns the code the caller keeps.
    ''' </summary>
    Private Sub txtSyringeVolume_KeyPress(ByRef KeyAscii As Short)
        KeyAscii = keyIsNumeric(KeyAscii)
    End Sub
    ''' <summary>
    ''' Marks the raw flow reading when it reaches 4000 or more and resets the breath sample count.
    ''' numFlowPerBreath is the field StartTransmission updates by reference, so the breath's count
    ''' starts again from zero.
    ''' </summary>
    Private Sub txtValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtValue2.TextChanged
        ' Val gives 0 for non-numeric text, so such text takes the Else branch.
        If Val(txtValue2.Text) >= 4000 Then
            txtValue2.BackColor = System.Drawing.ColorTranslator.FromOle(255)
            numFlowPerBreath = 0

        Else
            txtValue2.BackColor = System.Drawing.ColorTranslator.FromOle(-2147483643)
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, so the result colour and graph are cleared even between
    ''' calibration runs.
    ''' </summary>
    Private Sub frmFlowCalibration_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        txtC.BackColor = System.Drawing.Color.White
        Call cmdClearGraphArea_Click()
    End Sub
End Class
