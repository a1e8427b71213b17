' Runs a timed CO2 gas calibration of a USB-attached sensor unit from a Windows form. On first
' activation it finds devices through the modFTDICHIP calls, fills the device list, and loads the
' values stored in the unit's EEPROM into text boxes. The Start toolbar button runs
' StartCalibration for the checked gas type. That method streams two-byte tagged samples until
' Timer1 has counted the fixed calibration time down, tells the unit to zero against that gas, and
' writes the last readings and the method back to EEPROM. The sampling loop and the pause after it
' both spin on Application.DoEvents, so Timer1_Tick and the Stop button run inside them and end
' them through the shared CalibrationTimedOut and calStop flags.
Option Strict Off
Option Explicit On
Friend Class frmGasCalibration
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The members take the implicit values 0 to 4 in this order. StartCalibration passes the
    ''' chosen member to writeCO2CalibMethod, so reordering them changes the value stored in EEPROM.
    ''' </summary>
    Enum CalibrationType
        ZeroPercentCalibration
        AirCalibration
        FourPercentCalibration
        FivePercentCalibration
        UnknownCalibration
    End Enum

    ''' <summary>
    ''' Set only by Timer1_Tick once the countdown goes below zero. StartCalibration reads it both
    ''' as the end of the sampling loop and as the sign that the full time ran, so calibration is
    ''' applied only when it is True.
    ''' </summary>
    Private CalibrationTimedOut As Boolean
    Private TimerCountDown As Integer 'counts down the zenlerex delay time
    ''' <summary>
    ''' A single device handle shared by every call in the form. establishUSBConnection fills it in
    ''' StartCalibration, and stopUSBConnection and FormClosed close it.
    ''' </summary>
    Private lngHandle As Integer
    Private debugMode As Boolean
    Private CO2corr As Double
    Private CO2Offset As Short
    Private Const SDSampleRate As Short = 50
    ''' <summary>
    ''' A time in seconds. It is multiplied by 1000 for the millisecond countdown and divided by the
    ''' timer interval to give the number of progress bar steps.
    ''' </summary>
    Private Const MAX_CALIBRATION_TIME As Short = 300
    Private Const PURGE_TIME As Short = 10 'Time to allow sensors to equilibrate after a Purge
    Private Const PURGE_PUMP_SPEED As Integer = 120
    Private Const POST_CALIB_PAUSE As Short = 1
    Private Const ARRAY_SIZE As Short = 30
    ''' <summary>
    ''' VB array bounds are upper indices, so each of these arrays holds ARRAY_SIZE + 1 = 31
    ''' elements, indices 0 to 30.
    ''' </summary>
    Private CO2_Value(ARRAY_SIZE) As Integer
    Private O2_Value(ARRAY_SIZE) As Integer
    Private FLOW_Value(ARRAY_SIZE) As Integer
    Private BarPress_Value(ARRAY_SIZE) As Integer
    Private Temp_Value(ARRAY_SIZE) As Integer
    Private Humid_Value(ARRAY_SIZE) As Integer
    Private CO2Count As Integer
    Private O2Count As Integer
    Private FlowCount As Integer
    Private BarPressCount As Integer
    Private TempCount As Integer
    Private HumidCount As Integer
    Private TotalCO2 As Double
    Private CO2Values() As Double
    Private numCO2 As Short
    Private O2Values() As Double
    Private numO2 As Short
    Private TotalBarPress As Double
    Private TotalTemp As Double
    Private TotalHumid As Double
    Private numCO2PerBreath As Integer
    Private CO2ValPerBreath() As Double
    Private CO2SD As Double
    Private Const MAX_GAS_SD As Double = 0.05
    Private Temp As Double
    Private pressure As Double
    Private startTime As Double
    Private breathTime As Double
    Private dataSaved As Boolean
    Private currentPumpSpeed As Short
    Private timerText As Double
    Private timerStartBreath As Double
    Private breathStartTime As Double
    Private rawCO2 As Double
    Private rawBarPress As Double
    ''' <summary>
    ''' Set by the Stop toolbar button while StartCalibration is looping. It is reset to False at
    ''' the start of each run.
    ''' </summary>
    Private calStop As Boolean
    Private Sub cmdGasCalibration_Click()
        Dim AllowToCalibrate As Boolean

        Me.txtConvertData4.Text = CStr(0)
        Me.txtConvertData5.Text = CStr(0)

        AllowToCalibrate = detectMachine()
        If AllowToCalibrate = True Then
            ' add for not to allow clicking checkboxes when calibrating
            Me.ZeroPercentRadioButton.Enabled = False
            Me.AirRadioButton.Enabled = False
            Me.FourPercentRadioButton.Enabled = False
            Me.FivePercentRadioButton.Enabled = False
            Me.Toolbar1.Items("GasCalibStartBtn").Enabled = False
            Me.Toolbar1.Items("GasCalibStopBtn").Enabled = True
            Me.Toolbar1.Items("GasCalibTestBtn").Enabled = False
            Me.Toolbar1.Items("GasCalibCloseBtn").Enabled = False
            ' Sizes the buffer to indices 0 to 50, which saveCO2Value needs because it writes
            ' slots 1 to 50.
            ReDim Preserve CO2ValPerBreath(50)
            ReDim CO2ValPerBreath(50)

            ' At this point every radio button and the Start button are already disabled. If none
            ' of the four radio buttons is checked, no calibration starts either.
            If Me.combMachines.Items.Count = 0 Then Exit Sub 'No ZENLEREX attached
            If Me.ZeroPercentRadioButton.Checked Then
                StartCalibration(CalibrationType.ZeroPercentCalibration)
            ElseIf Me.AirRadioButton.Checked Then
                StartCalibration(CalibrationType.AirCalibration)
            ElseIf Me.FourPercentRadioButton.Checked Then
                StartCalibration(CalibrationType.FourPercentCalibration)
            ElseIf Me.FivePercentRadioButton.Checked Then
                StartCalibration(CalibrationType.FivePercentCalibration)
            End If
        Else
            MsgBox(modStatus.Status("120"))
        End If
    End Sub
    Private Sub cmdDetect_Click()
        Dim AllowToCalibrate As Boolean
        AllowToCalibrate = detectMachine()
        If AllowToCalibrate = True Then
        Else
            MsgBox(modStatus.Status("120"))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns True at once if the stored handle still answers a status query. Otherwise it
    ''' rebuilds combMachines from the device descriptions and returns True only if at least one
    ''' description was read.
    ''' </summary>
    Private Function detectMachine() As Boolean
        Dim i As Integer
        Dim strBuffer(256) As String
        Dim deviceIndex As Object
        Dim EventCt As Integer
        Dim TxBytes As Integer
        Dim RxBytes As Integer
        detectMachine = False
        i = 0


        ' A zero result means the handle is already open and working, so the device list is left
        ' as it is.
        If modFTDICHIP.FT_GetStatus(lngHandle, EventCt, TxBytes, RxBytes) = 0 Then
            detectMachine = True
            Exit Function
        End If

        Dim Buf(256) As Byte
        Dim StrDescription As String
        Dim encoding As System.Text.ASCIIEncoding



        ' On success, i receives the number of attached devices.
        If modFTDICHIP.FT_GetNumDevices(i, vbNullString, FT_LIST_NUMBER_ONLY) <> 0 Then
            detectMachine = False
            Exit Function
        End If


        Me.combMachines.Items.Clear()
        ' With zero devices the loop body never runs, so the function returns False. Any listing
        ' failure returns False at once, leaving the list partly filled.
        For deviceIndex = 0 To i - 1
            If modFTDICHIP.FT_ListDevices(CInt(deviceIndex), Buf, FT_LIST_BY_INDEX Or FT_OPEN_BY_DESCRIPTION) <> 0 Then
                detectMachine = False
                Exit Function
            Else
                encoding = New System.Text.ASCIIEncoding()
                ' The whole 257-byte buffer is decoded, so the description keeps any trailing
                ' null characters.
                StrDescription = encoding.GetString(Buf, 0, Buf.Length)
                detectMachine = True
                Me.combMachines.Items.Add(StrDescription)
            End If
        Next deviceIndex
        ' Selecting the first entry gives StartCalibration a device name through
        ' combMachines.Text.
        If Me.combMachines.Items.Count > 0 Then Me.combMachines.SelectedIndex = 0
    End Function
    Private Sub cmdPumpOff_Click()
        Dim i As Object
        i = setZenlerexPumpSpeed(0, lngHandle)
        currentPumpSpeed = 0
    End Sub
    'Send start string to ZENLEREX to request data
    Private Sub cmdStartTransmission_Click()
        Dim ZenlerexBuffer(1) As Object
        Dim retVal As Object
        retVal = startZenlerexTransmission(lngHandle)
    End Sub
    ''' <summary>
    ''' The result of FT_Close is not acted on. The handle value is left as it was.
    ''' </summary>
    Private Sub stopUSBConnection()
        If modFTDICHIP.FT_Close(lngHandle) <> 0 Then
        End If

    End Sub
    'Send a stop transmission string to ZENLEREX to request data
    Private Sub cmdStopTransmission_Click()
        cmdPumpOff_Click()
        Dim retVal As Object
        retVal = stopZenlerexTransmission(lngHandle)
    End Sub
    Private Sub cmdStop_Click()
        Me.Toolbar1.Items("GasCalibStartBtn").Enabled = True
        Me.Toolbar1.Items("GasCalibStopBtn").Enabled = False
        Me.Toolbar1.Items("GasCalibTestBtn").Enabled = False
        Me.Toolbar1.Items("GasCalibCloseBtn").Enabled = True
        Me.ZeroPercentRadioButton.Enabled = True
        Me.AirRadioButton.Enabled = True
        Me.FourPercentRadioButton.Enabled = True

        disableTimer()
        PumpOff:
        Dim i As Boolean
        i = setZenlerexPumpSpeed(0, lngHandle)
        stopZenlerexTransmission(lngHandle)
        Me.GasCalibrationProgressBar.Value = 0
        Me.GasCalibrationProgressBar.Visible = False
    End Sub
    Private Sub frmGasCalibration_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Compares the character code with the numeric value of Keys.Clear and toggles debug mode
        ' on each match. This works only because Activated sets KeyPreview, so the form sees keys
        ' before its controls do.
        If KeyAscii = System.Windows.Forms.Keys.Clear Then
            If debugMode Then
                enableGasCalibrationDebugMode((False))
                debugMode = False
            Else
                enableGasCalibrationDebugMode((True))
                debugMode = True
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A character code of 0 is marked handled, so it is not passed to the focused control.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub frmGasCalibration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resetting the flag lets the one-time setup in Activated run again for this form
        ' instance.
        HasFormBeenActivatedOnce = False
        ' Set initial values
        Me.Toolbar1.Items(0).Image = Me.ImageListGasCalib.Images(0)
        Me.Toolbar1.Items(1).Image = Me.ImageListGasCalib.Images(1)
        Me.Toolbar1.Items(2).Image = Me.ImageListGasCalib.Images(2)
        Me.Toolbar1.Items(3).Image = Me.ImageListGasCalib.Images(3)
        Me.ZeroPercentRadioButton.Checked = True
    End Sub
    Private Sub frmGasCalibration_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim ReadData As Boolean
        ' Activated fires every time the form regains focus. The guard keeps device detection and
        ' the EEPROM reads to the first activation.
        If HasFormBeenActivatedOnce = True Then Exit Sub
        HasFormBeenActivatedOnce = True

        ReadData = detectMachine()
        If ReadData = True Then
            bHundreds = False
            Me.KeyPreview = True
            debugMode = False
            If eepromOpen(lngHandle) = True Then
                stopZenlerexTransmission(lngHandle)
                Me.txtLowSpeed.Text = CStr(readLowPumpSpeed(lngHandle))
                Me.txtHighSpeed.Text = CStr(readHighPumpSpeed(lngHandle))
                Me.txtPCO2CorrFactor.Text = CStr(readCO2CorrectionFactor(lngHandle))
                ' CO2corr is parsed back from the displayed text rather than taken from the read
                ' call.
                CO2corr = CDbl(Me.txtPCO2CorrFactor.Text)
                Me.txtPCCDate.Text = readLCCDate(lngHandle)
                Me.txtLPCBaro.Text = CStr(readLCCBaro(lngHandle))
                Me.txtPCCTemp.Text = CStr(readLCCTemp(lngHandle))
                Me.txtPCCHumid.Text = CStr(readLCCHumid(lngHandle))
                Me.PCO2InternalCalibTextBox.Text = CStr(readCO2CalibrationResult(lngHandle))

                eepromClose(lngHandle)
            End If
            ' Today's date, day first, is written to EEPROM only after a completed calibration.
            Me.txtLCCDate.Text = Date.Now.ToString("ddMMyyyy")
        Else
            MsgBox(modStatus.Status("120"))
            Me.Close()
        End If
    End Sub
    Private Sub frmGasCalibration_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Stop the Timer and close the USB
        disableTimer()
        If modFTDICHIP.FT_Close(lngHandle) <> 0 Then
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim TotalSec As Integer
        ' The bar advances one step per tick and is clamped at Maximum, which StartCalibration
        ' sets to the number of ticks in the run.
        If Me.GasCalibrationProgressBar.Value < Me.GasCalibrationProgressBar.Maximum Then Me.GasCalibrationProgressBar.Value = Me.GasCalibrationProgressBar.Value + 1
        ' Example with a 1000 ms interval: 125000 becomes 124000. That is 124 seconds, so the
        ' labels read 2 and 4.
        TimerCountDown = TimerCountDown - Me.Timer1.Interval
        TotalSec = TimerCountDown \ 1000
        Me.labMinute.Text = (TotalSec \ 60).ToString("F0")
        Me.labSecond.Text = (TotalSec Mod 60).ToString("F0")
        ' The flag is set only below zero, not at zero. With a 1000 ms interval, a 300000 ms
        ' countdown reaches 0 on tick 300 and times out on tick 301.
        If TimerCountDown < 0 Then
            CalibrationTimedOut = True
        End If
    End Sub
    Private Sub enableTimer()
        timerText = 0
        Me.Timer1.Enabled = True
    End Sub
    Private Sub disableTimer()
        timerText = 0
        Me.Timer1.Enabled = False
    End Sub
    Private Sub StartCalibration(ByVal Calib As frmGasCalibration.CalibrationType)
        Dim ZenlerexFault As Boolean
        Dim ft_result As Integer
        Dim lowByte As Byte
        Dim highByte As Byte
        Dim retVal As Boolean
        Dim wordValue As Integer
        Dim subVal As Integer
        Dim realVal As Integer
        Dim Zenlerex_Buffer(256) As Byte
        Dim BytesCount As Integer
        ZenlerexFault = False
        calStop = False
        CalibrationTimedOut = False
        CO2Count = 0
        TotalCO2 = 0
        Me.GasCalibrationProgressBar.Visible = True
        ' With a 1000 ms interval this gives 300 steps, and with 250 ms it gives 1200, so the bar
        ' fills as the countdown runs out.
        Me.GasCalibrationProgressBar.Maximum = CInt(MAX_CALIBRATION_TIME * (1000 / Me.Timer1.Interval))
        Me.GasCalibrationProgressBar.Value = 0
        TimerCountDown = MAX_CALIBRATION_TIME * 1000

        TotalBarPress = 0
        BarPressCount = 0
        TotalHumid = 0
        HumidCount = 0
        subVal = subVal * 4
        TotalTemp = 0
        TempCount = 0
        ' Opens the device whose description is currently shown in combMachines and stores its
        ' handle in lngHandle.
        establishUSBConnection((combMachines.Text), lngHandle)
        ' Only air calibration runs the pump, at PURGE_PUMP_SPEED. The other gas types leave the
        ' pump speed as it is.
        If Calib = CalibrationType.AirCalibration Then
            retVal = setZenlerexPumpSpeed(PURGE_PUMP_SPEED, lngHandle)
        End If
        enableTimer()

        'SENDS A START CONVERSION BIT AND REPORTS DATA BACK TO THE COMPUTER
        retVal = startZenlerexTransmission(lngHandle)
        ' Reads two bytes at a time. A result of 0 or 4 is treated as a read that may carry data,
        ' and any other result sets ZenlerexFault and ends the loop.
        Do
            BytesCount = 0
            ft_result = FT_Read_Bytes(lngHandle, Zenlerex_Buffer(0), 2, BytesCount)
            If ft_result = 0 Or ft_result = 4 Then
                If BytesCount > 0 Then
                    lowByte = Zenlerex_Buffer(0)
                    highByte = Zenlerex_Buffer(1)
                    ' Little-endian word: the top 4 bits tag the channel and the low 12 bits carry
                    ' the value. For example, bytes 34h and 12h give 1234h, so the tag is 1000h
                    ' (CO2) and the value is 234h = 564.
                    wordValue = CInt(lowByte) + CInt(highByte) * 256
                    realVal = wordValue And CInt(&HF000)
                    subVal = wordValue And CInt(&HFFF)
                    Select Case realVal
                        Case CInt(&H1000)
                            txtLCCCO2.Text = CStr(subVal) 'last calibrated
                            TotalCO2 = TotalCO2 + subVal
                            CO2Count = CO2Count + 1
                        Case CInt(&H2000)

                        Case CInt(&H3000)

                        Case CInt(&H4000)
                            txtLCCBaro.Text = CStr(subVal) 'last calibrated
                            TotalBarPress = TotalBarPress + subVal
                            BarPressCount = BarPressCount + 1
                        Case CInt(&H6000) 'humidity
                            txtLCCHumid.Text = CStr(subVal) 'last calibrated
                            TotalHumid = TotalHumid + subVal
                            HumidCount = HumidCount + 1
                        Case CInt(&H5000) 'temp
                            ' Example: a raw temperature of 100 is stored and shown as 400.
                            subVal = subVal * 4 'Temp converted as nec.
                            txtLCCTemp.Text = CStr(subVal) 'last calibrated
                            TotalTemp = TotalTemp + subVal
                            TempCount = TempCount + 1
                        Case CInt(&H7000) ' not used
                        Case CInt(&HF000)
                        ' An unknown channel tag sets ZenlerexFault, which ends the loop. Calibration
                        ' is then skipped because CalibrationTimedOut is still False.
                        Case Else 'mother of all errors
                            ZenlerexFault = True
                            MsgBox("Communications Error")
                    End Select 'case condition
                End If 'read 2 byte success while
            Else
                ZenlerexFault = True
            End If 'we got communication with the USB
            ' Yielding here is what lets Timer1_Tick and the Stop button run. Without it neither
            ' exit flag could change while the loop runs.
            Application.DoEvents()
        Loop Until (ZenlerexFault Or Me.CalibrationTimedOut Or calStop)

        ' Runs however the loop ended, so transmission stops and the pump is off on timeout, on
        ' Stop and on a fault alike.
        disableTimer()
        stopZenlerexTransmission(lngHandle)
        retVal = setZenlerexPumpSpeed(0, lngHandle)

        ' A Stop click or a fault leaves this flag False, so the zeroing command and the EEPROM
        ' writes happen only after an uninterrupted full-length run.
        If CalibrationTimedOut Then
            Select Case Calib
                Case CalibrationType.ZeroPercentCalibration
                    zeroCO2InNitrogen(lngHandle)
                Case CalibrationType.AirCalibration
                    zeroCO2InAir(lngHandle)
                Case CalibrationType.FourPercentCalibration
                    zeroCO2InFourPercent(lngHandle)
                Case CalibrationType.FivePercentCalibration
                    zeroCO2InFivePercent(lngHandle)
            End Select
            CalibrationTimedOut = False


            Me.GasCalibrationProgressBar.Visible = True
            ' POST_CALIB_PAUSE is 1, so this is a one-second countdown, ending on the first tick
            ' after it passes below zero.
            Me.GasCalibrationProgressBar.Maximum = CInt(POST_CALIB_PAUSE * (1000 / Me.Timer1.Interval))
            Me.GasCalibrationProgressBar.Value = 0
            TimerCountDown = POST_CALIB_PAUSE * 1000
            enableTimer()
            Do
                Application.DoEvents()
            Loop Until CalibrationTimedOut = True 'waiting for the timer


            ' Discards any sample bytes still waiting in the receive buffer after the pause.
            ft_result = FT_Purge(lngHandle, FT_PURGE_RX)


            disableTimer()
            'Update the EEPROM with the new CO2 Results for Audit Trail Purposes

            Me.CO2InternalCalibTextBox.Text = CStr(readCO2CalibrationResult(lngHandle))


            ' Closes lngHandle before the EEPROM block below uses it.
            stopUSBConnection()

            ' The values written are the last samples shown in each text box, not the accumulated
            ' totals. Each box must hold numeric text, since CDbl is applied to it. Nothing is
            ' written unless eepromOpen returns True.
            If eepromOpen(lngHandle) = True Then
                retVal = eepromSetSteering(lngHandle, True)
                writeLCCDate(lngHandle, Me.txtLCCDate.Text)
                writeLCCBaro(lngHandle, CDbl(Me.txtLCCBaro.Text))
                writeLCCTemp(lngHandle, CDbl(Me.txtLCCTemp.Text))
                writeLCCHumid(lngHandle, CDbl(Me.txtLCCHumid.Text))
                writeCO2CalibMethod(lngHandle, Calib)
                eepromClose(lngHandle)
            End If

            MsgBox("CO2 Calibration Complete", MsgBoxStyle.Exclamation, "ZENLEREX Calibration")
        End If ' time out has occured so do the calibration
        ' Reached on every path out of the method, so the toolbar and the radio buttons are
        ' restored whether or not the calibration was applied.
        Me.Toolbar1.Items("GasCalibStartBtn").Enabled = True
        Me.Toolbar1.Items("GasCalibStopBtn").Enabled = False
        Me.Toolbar1.Items("GasCalibTestBtn").Enabled = False
        Me.Toolbar1.Items("GasCalibCloseBtn").Enabled = True
        Me.ZeroPercentRadioButton.Enabled = True
        Me.AirRadioButton.Enabled = True
        Me.FourPercentRadioButton.Enabled = True
        Me.FivePercentRadioButton.Enabled = True
    End Sub
    Private Sub saveCO2Value(ByVal newVal As Double)
        ' Subroutine to keep a list of the last 50 CO2 Values. Each time it
        ' is called it enters a new value in the array. When it is called the
        ' 51st time it first calculates the average & standard deviation, zeros
        ' the counter and starts at the beginning of the array again.

        If numCO2PerBreath >= 50 Then
            numCO2PerBreath = 0
            ' StandardDeviation receives the whole array, slot 0 included, before the count
            ' restarts at 1.
            CO2SD = StandardDeviation(CO2ValPerBreath)
        End If

        ' The count is checked before it is incremented, so values land in slots 1 to 50 and slot
        ' 0 is never written. The array must already be allocated to at least 50, as
        ' cmdGasCalibration_Click does.
        numCO2PerBreath = numCO2PerBreath + 1
        CO2ValPerBreath(numCO2PerBreath) = newVal

    End Sub
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GasCalibStartBtn.Click, GasCalibStopBtn.Click, GasCalibTestBtn.Click, GasCalibCloseBtn.Click
        ' The action is chosen by the button caption, so renaming a caption stops that button's
        ' case from matching.
        Dim Button As System.Windows.Forms.ToolStripItem = eventSender
        Select Case Button.Text
            Case "Start"
                cmdGasCalibration_Click()
            Case "Stop"
                ' The flag must be set before cmdStop_Click so that a running StartCalibration
                ' loop sees it on its next DoEvents pass and exits without applying calibration.
                calStop = True
                cmdStop_Click()
            Case "Test"
                ' nothing
            Case "Close"
                Me.GasCalibrationProgressBar.Value = 0
                Me.GasCalibrationProgressBar.Visible = False
                Me.Close()
        End Select
    End Sub
   
    ''' <summary>
    ''' Reset to False in Load and set True on the first Activated.
    ''' </summary>
    Private HasFormBeenActivatedOnce As Boolean = False
    
    ' add new procedures for a new radio button for calibrating in air

    Private Sub ZeroPercentRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeroPercentRadioButton.CheckedChanged
        ' Each radio handler re-enables Start and shows only the instruction label for its gas,
        ' hiding the other instruction labels and the selection prompt.
        Me.GasCalibStartBtn.Enabled = True
        Me.air_co2_label.Visible = False
        Me.calgas_co2_label.Visible = False
        Me.zero_co2_label.Visible = True
        Me.cal_type_sel_label.Visible = False
        Me.FivePercentInstructionsLabel.Visible = False
    End Sub

    Private Sub AirRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirRadioButton.CheckedChanged
        Me.GasCalibStartBtn.Enabled = True
        Me.calgas_co2_label.Visible = False
        Me.zero_co2_label.Visible = False
        Me.air_co2_label.Visible = True
        Me.cal_type_sel_label.Visible = False
        Me.FivePercentInstructionsLabel.Visible = False
    End Sub
    Private Sub FourPercentRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourPercentRadioButton.CheckedChanged
        Me.GasCalibStartBtn.Enabled = True
        Me.zero_co2_label.Visible = False
        Me.air_co2_label.Visible = False
        Me.calgas_co2_label.Visible = True
        Me.cal_type_sel_label.Visible = False
        Me.FivePercentInstructionsLabel.Visible = False
    End Sub
    Private Sub FivePercentRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FivePercentRadioButton.CheckedChanged
        Me.GasCalibStartBtn.Enabled = True
        Me.zero_co2_label.Visible = False
        Me.air_co2_label.Visible = False
        Me.calgas_co2_label.Visible = False
        Me.cal_type_sel_label.Visible = False
        Me.FivePercentInstructionsLabel.Visible = True
    End Sub

End Class
