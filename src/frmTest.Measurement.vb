' Reads tagged 16-bit words from a USB measuring device, averages the CO2, O2, flow, barometric
' pressure, temperature and humidity samples, and routes the results by startType. With startType
' False (calibration), the averages fill buffers whose means stopCalibration turns into zeroPoint
' and O2Constant, which is then stored through saveO2CalibValue. With startType True (test), flow
' above the zero band fills StrokeFrequency and the per-breath CO2, O2 and flow arrays, which
' saveBreathData reduces to one measurement row before clearing them. These steps share form-level
' fields (counters, totals, zeroPoint, timerText, flTimedout), and StartTransmission loops until
' disableTimer sets flTimedout or a read fails.
Partial Friend Class frmTest
    Inherits System.Windows.Forms.Form

#Region "Eventhandlers"
#Region "Form Control"
#End Region
#End Region

#Region "Methods"
    Private Sub stopCalibration()
        Dim CO2, O2 As Double
        Dim retcode As Boolean

        ' The room gas uses the displayed O2 scaled by the O2Constant still in force, because
        ' O2Constant is only recomputed further down.
        CO2 = CDbl(txtConvertData0.Text)
        O2 = CDbl(txtConvertData1.Text) * O2Constant

        setRoomGas(CO2, O2)
        disableTimer()
        ' Setting the pump speed to 0 stops the pump once sampling has ended; the returned flag is
        ' not used.
        retcode = setZenlerexPumpSpeed(0, lngHandle)
        ' The zero point is the mean of the flow averages collected by saveCalFlowValue during
        ' calibration, so it must be taken before CalFlowVal is cleared below.
        zeroPoint = CShort(mean(CalFlowVal))
        txtZeroPoint.Text = CStr(zeroPoint)
        ' Example: a mean O2 reading of 20.5 gives 20.98 / 20.5 ≈ 1.0234, which becomes both the
        ' stored constant and the displayed correction factor.
        O2Constant = 20.98 / mean(O2ValPerBreath)
        O2CorrFactor = O2Constant
        txtO2Corr.Text = CStr(O2CorrFactor)
        saveO2CalibValue(O2Constant, lngHandle)
        ' The buffers are emptied only after their means have been taken, so the next calibration
        ' or test starts from empty arrays.
        ReDim CalFlowVal(-1)
        ReDim CO2ValPerBreath(-1)
        ReDim O2ValPerBreath(-1)

        ' The chamber temperature and humidity are taken from the last values StartTransmission
        ' displayed, and saveTestResultToDatabase stores them later.
        AmbientTemp = CDbl(CalcTempTextBox.Text)
        AmbientHumidity = CDbl(CalcHumidTextBox.Text)

        TestState = TestStateEnum.CalibrationStopped
        SetButtons(TestState)

    End Sub

    ''' <summary>
    ''' Switches steering on, writes the O2 factor, then switches it off again, all through the
    ''' given device handle.
    ''' </summary>
    Private Sub saveO2CalibValue(o2calib As Double, ecalhandle As Int32)
        Dim getresult As Boolean

        getresult = eepromSetSteering(ecalhandle, True)

        ' If steering cannot be enabled, the form closes and nothing is written.
        If getresult = False Then
            MsgBox("Connection to ZENLEREX has failed")
            Me.Close()
            Exit Sub
        End If

        writeO2CorrectionFactor(ecalhandle, o2calib)

        getresult = eepromSetSteering(ecalhandle, False)

    End Sub

    ''' <summary>
    ''' Both timers restart from a zero timerText; StartTransmission uses timerText to time the
    ''' flush-speed phase and the breath start.
    ''' </summary>
    Private Sub enableTimer()
        timerText = 0
        Timer1.Enabled = True
        timerSample.Enabled = True
    End Sub

    Private Sub disableTimer()
        timerText = 0
        Timer1.Enabled = False
        timerSample.Enabled = False
        ' Setting flTimedout ends the read loop in StartTransmission on its next pass, after
        ' Application.DoEvents lets this run.
        flTimedout = True
    End Sub

    ''' <summary>
    ''' The arguments are passed ByRef but are only read, so the caller's values stay unchanged.
    ''' </summary>
    Private Sub setRoomGas(ByRef CO2 As Double, ByRef O2 As Double)
        normalCO2 = CO2
        normalO2 = O2
    End Sub

    ''' <summary>
    ''' Only the vertical position is reset, so the next drawFlow point restarts from y = 0 plus its
    ''' increment.
    ''' </summary>
    Private Sub resetFlow()
        toPt.y = 0
    End Sub

    ''' <summary>
    ''' X is the value scaled by 800/1000 (500 gives 400), and Y accumulates incrY on each call;
    ''' fromPt keeps the previous point.
    ''' </summary>
    Private Sub drawFlow(ByRef incrY As Short, ByRef Value As Double)
        fromPt.x = toPt.x
        fromPt.y = toPt.y
        toPt.x = CInt((Value) / 1000 * 800)
        toPt.y = toPt.y + incrY
        Chart1.Series("FlowSeries").Points.AddXY(toPt.X, toPt.y)
    End Sub

    Private Sub resetO2()
        O2toPt.y = 0
    End Sub

    ''' <summary>
    ''' X is the value times 33.33 (21 gives 699.93, which CInt rounds to 700), and Y accumulates
    ''' incrY as in drawFlow.
    ''' </summary>
    Private Sub drawO2(ByRef incrY As Short, ByRef Value As Double)
        O2fromPt.x = O2toPt.x
        O2fromPt.y = O2toPt.y
        O2toPt.x = CInt(Value * 33.33)
        O2toPt.y = O2toPt.y + incrY

        Chart1.Series("O2Series").Points.AddXY(O2toPt.X, O2toPt.y)

    End Sub

    Private Sub resetCO2()
        CO2toPt.y = 0
    End Sub

    ''' <summary>
    ''' X is the value times 100 (4.5 gives 450), and Y accumulates incrY as in drawFlow.
    ''' </summary>
    Private Sub drawCO2(ByRef incrY As Short, ByRef Value As Double)
        CO2fromPt.x = CO2toPt.x
        CO2fromPt.y = CO2toPt.y
        CO2toPt.x = CInt(Value * 100)
        CO2toPt.y = CO2toPt.y + incrY

        Chart1.Series("CO2Series").Points.AddXY(CO2toPt.X, CO2toPt.y)

    End Sub

    Private Sub StartTransmission()
        Dim LB As Int32
        Dim ReadData(256) As Byte
        Dim H, L, i As Int32
        Dim retcode, startbit As Int32
        Dim Corrected, CorrectedO2, BaroMbar, LCCBaroMbar As Double
        Dim buf As String
        Dim val0, ExtractVal, val2, val3, Avg As Double
        Dim temp, currentTemp, RH As Double
        Dim VentPosition As Int16
        Dim retval As Boolean
        Dim tecoflag As Boolean
        Dim stopme As Boolean

        VentPosition = 0
        TempCount = 0
        HumidCount = 0
        CO2Count = 0
        O2Count = 0
        FlowCount = 0
        BarPressCount = 0
        stopme = False
        flTimedout = False
        ' All per-channel counters are zeroed before transmission starts, so each average covers
        ' samples from this run only.
        retval = startZenlerexTransmission(lngHandle)
        tecoflag = False

        Do
            i = 0
            ' Each pass requests one two-byte word into ReadData(1) and ReadData(2); i receives
            ' how many bytes actually arrived.
            retcode = FT_Read_Bytes(lngHandle, ReadData(1), 2, i)

            ' Both OK and IO-error results keep the loop running; any other code sets stopme and
            ' ends it.
            If retcode = FT_OK Or retcode = FT_IO_ERROR Then
                If i > 0 Then
                    ' The threshold checks run before the word just read is added, so an average
                    ' fires on the pass after the count reaches 29 (or 30, 150 or 300 for the
                    ' other channels).
                    If CO2Count >= 29 Then
                        'automatically clear the data buffer on full count
                        val0 = TotalCO2 / CO2Count
                        ExtractVal = val0 / 200
                        ' Pressure correction needs a barometric average from this call, because
                        ' BaroMbar is a local. Until one exists, Corrected keeps its earlier
                        ' value, which is 0 on the first pass.
                        If BaroMbar > 0 Then
                            BaroMbar = (((2 * Avg) / 5000 + 0.095) / 0.009) * 10
                            If LCCBaro > 0 Then
                                LCCBaroMbar = (((2 * LCCBaro) / 5000 + 0.095) / 0.009) * 10
                                ' Example: BaroMbar 1003 and LCCBaroMbar 1013 give a factor of 1 -
                                ' (-10 × 0.001) = 1.01, so a reading of 4.5 becomes 4.545.
                                Corrected = (ExtractVal * (1 - ((BaroMbar - LCCBaroMbar) * 0.001)))
                            Else
                                Corrected = (ExtractVal * (1 - ((BaroMbar - 1013) * 0.001)))
                            End If
                        End If
                        rawCO2 = val0
                        txtConvertData0.Text = CStr(ExtractVal)
                        txtCorrValue0.Text = CStr(Corrected)
                        DebugLog.Add("CO2, raw, " & rawCO2.ToString & ", corrected, " & Corrected.ToString & ", " & Now.ToLongTimeString)
                        ReDim Preserve CO2Values(numCO2)
                        CO2Values(numCO2) = Corrected
                        numCO2 += 1
                        CO2Count = 0
                        TotalCO2 = 0
                        ' In calibration mode the uncorrected CO2 value feeds the CO2 buffer, and
                        ' the corrected text is mirrored into txtConvertData4.
                        If startType = False Then
                            txtConvertData4.Text = txtCorrValue0.Text
                            saveCO2Value(ExtractVal)
                        End If
                    End If

                    If O2Count >= Val(30) Then
                        'automatically clear the data buffer on full count
                        val2 = TotalO2 / O2Count
                        ' Example: an average raw value of 2090 gives 20.9, and that is then
                        ' multiplied by the correction factor shown in txtO2Corr.
                        ExtractVal = (val2 / 100) * 1
                        CorrectedO2 = ExtractVal * CDbl(txtO2Corr.Text)

                        rawO2 = val2
                        txtConvertData1.Text = CStr(ExtractVal)
                        ' The checkbox changes only what is shown; O2Values always receives
                        ' CorrectedO2.
                        If chkO2Corr.CheckState = CheckState.Checked Then
                            txtCorrValue1.Text = CStr(CorrectedO2)
                        Else
                            txtCorrValue1.Text = CStr(ExtractVal)
                        End If
                        DebugLog.Add("O2, raw, " & rawO2.ToString & ", corrected, " & CorrectedO2.ToString & ", " & Now.ToLongTimeString)
                        ReDim Preserve O2Values(numO2)
                        O2Values(numO2) = CorrectedO2
                        numO2 += 1
                        O2Count = 0
                        TotalO2 = 0
                        If startType = False Then
                            txtConvertData5.Text = txtCorrValue1.Text
                            saveO2Value(ExtractVal)
                        End If
                    End If

                    If FlowCount >= 29 Then
                        'automatically clear the data buffer on full count
                        val3 = TotalFlow / FlowCount
                        ' Averages at or below zeroPoint are clamped to zeroPoint, so rawFlow and
                        ' the stored flow value never fall below it.
                        If val3 > zeroPoint Then
                            txtConvertData2.Text = CStr(val3)
                            rawFlow = val3
                            newFlowValues = val3
                        Else
                            txtConvertData2.Text = CStr(zeroPoint)
                            rawFlow = zeroPoint
                            newFlowValues = zeroPoint
                        End If
                        DebugLog.Add("Flow, ave, " & val3.ToString & ", as saved, " & txtConvertData2.Text & ", " & Now.ToLongTimeString)
                        ReDim Preserve FlowValues(numFlow)
                        FlowValues(numFlow) = CDbl(txtConvertData2.Text)
                        numFlow += 1
                        If TotalAverageCount >= 30 Then
                            TotalAverageCount = 0
                            TotalFlowSum = 0
                        Else
                            TotalFlowSum += rawFlow
                        End If
                        FlowCount = 0
                        TotalFlow = 0
                        ' Only calibration mode adds the unclamped average to CalFlowVal, from
                        ' which stopCalibration derives zeroPoint.
                        If startType = False Then saveCalFlowValue(val3)
                    End If

                    If BarPressCount >= 150 Then
                        Avg = TotalBarPress / BarPressCount
                        ' Example: Avg 2000 gives ((4000/5000 + 0.095)/0.009) × 10 ≈ 994.4.
                        BaroMbar = (((2 * Avg) / 5000 + 0.095) / 0.009) * 10
                        rawBarPress = Avg
                        txtConvertData3.Text = CStr(BaroMbar)
                        RawBarTextBox.Text = CStr(rawBarPress)
                        buf = "BarPress sum = " & CStr(TotalBarPress) & " count = " & CStr(BarPressCount)
                        DebugLog.Add("BarPress, raw, " & rawBarPress.ToString & ", mbar, " & BaroMbar.ToString & ", " & Now.ToLongTimeString)
                        BarPressCount = 0
                        TotalBarPress = 0
                    End If

                    If TempCount >= Val(300) Then
                        val3 = TotalTemp / TempCount
                        ' Example: a raw average of 7000 gives -40 + 70 - 0 = 30 degrees.
                        temp = -40 + (0.01 * val3) - (0.00000002 * ((val3 - 7000) ^ 2))

                        TotalTemp = TotalTemp / TempCount
                        buf = "Temp sum = " & CStr(TotalTemp) & " count = " & CStr(TempCount)

                        TotalTemp = temp
                        DebugLog.Add("Temp, raw, " & val3.ToString & ", degrees, " & temp.ToString & ", " & Now.ToLongTimeString)
                        TempCount = 0
                        TotalTemp = 0
                        ' tecoflag tells the humidity block below that temp now holds a value from
                        ' this call.
                        tecoflag = True
                    End If

                    If HumidCount >= Val(300) Then
                        val3 = TotalHumid / HumidCount
                        ' Example: a raw value of 1000 gives -2.0468 + 36.7 - 1.5955 ≈ 33.06.
                        RH = -2.0468 + (0.0367 * val3) - (0.0000015955 * val3 * val3)
                        If tecoflag Then 'temp has been read
                            ' Temperature compensation: at 30 degrees with raw 1000, (30 - 25) ×
                            ' (0.01 + 0.08) = 0.45 is added.
                            RH = (((temp - 25) * (0.01 + (0.00008 * val3))) + RH)
                        End If
                        DebugLog.Add("Humidity, raw, " & val3.ToString & ", percent, " & RH.ToString & ", " & Now.ToLongTimeString)
                        TotalHumid = TotalHumid / HumidCount
                        TotalHumid = temp
                        HumidCount = 0
                        TotalHumid = 0
                    End If

                    ' In test mode the CO2 and O2 values currently shown are appended to the
                    ' per-breath arrays on every word read while the last flow average is outside
                    ' the zero band.
                    If startType = True Then
                        If Not withinZeroPoint(CShort(newFlowValues)) Then
                            saveCO2Value(CDbl(txtCorrValue0.Text))
                            saveO2Value(CDbl(txtCorrValue1.Text))
                        End If
                    End If


                    L = ReadData(1)
                    H = ReadData(2)
                    ' Low byte first. Example: L = &H34 and H = &H12 give &H1234, so the tag is
                    ' &H1000 (CO2) and the value is &H234 = 564.
                    LB = L + 256 * H
                    startbit = LB And &HF000
                    ExtractVal = LB And &HFFF
                    Select Case startbit
                        Case &H1000 'CO2 (4096)
                            TotalCO2 = TotalCO2 + (ExtractVal)
                            CO2Count += 1

                        Case &H2000 'O2 (8192)
                            TotalO2 = TotalO2 + (ExtractVal)
                            O2Count += 1

                        Case &H3000 'Flow (12288)
                            TotalFlow += ExtractVal
                            FlowCount += 1
                            ' FlowArray is written after the increment, so it is filled from index
                            ' 1.
                            FlowArray(FlowCount) = CShort(ExtractVal)
                            If ExtractVal >= 4050 Then firstBreath = True
                            If ExtractVal > maxValue Then
                                maxValue = CShort(ExtractVal)
                            End If
                            ' maxValue tracks the peak flow sample; a zero peak falls back to
                            ' zeroPoint so withinZeroPoint has a real value to test.
                            If maxValue = 0 Then
                                maxValue = zeroPoint
                            End If
                            If startType = True Then
                                ' Samples are skipped only when the current one is in the zero
                                ' band while the peak is outside it.
                                If Not (withinZeroPoint(CShort(ExtractVal)) = True And withinZeroPoint(maxValue) = False) Then
                                    belowZeroPoint = False
                                    If rawFlow > (zeroPoint + 3) Then
                                        ' The histogram bin is the last flow average minus
                                        ' (zeroPoint + 3). Example: zeroPoint 2000 and rawFlow
                                        ' 2010 increment StrokeFrequency(7).
                                        Dim StrokeValue As Short = CShort(rawFlow - (zeroPoint + 3))
                                        StrokeFrequency(StrokeValue) += 1
                                        saveFlowValue(rawFlow)
                                    ElseIf ExtractVal < (zeroPoint - 15) Then
                                        belowZeroPoint = True
                                        timerStartBreath = timerText
                                    End If

                                End If
                            Else
                                ' During calibration the flush speed applies while timerText is at
                                ' most 150, and the txtPump0 speed after that. Each speed is sent
                                ' only when it differs from currentPumpSpeed.
                                If Val(timerText) <= 150 Then
                                    If currentPumpSpeed <> CDbl(txtFlushPumpSpeed.Text) Then
                                        retval = setZenlerexPumpSpeed(CShort(txtFlushPumpSpeed.Text), lngHandle)
                                        currentPumpSpeed = CShort(txtFlushPumpSpeed.Text)
                                    End If
                                ElseIf currentPumpSpeed <> CDbl(txtPump0.Text) Then
                                    retval = setZenlerexPumpSpeed(CShort(txtPump0.Text), lngHandle)
                                    currentPumpSpeed = CShort(txtPump0.Text)
                                End If
                            End If

                        Case &H4000 'Bar. Press. (16384)
                            buf = "Bar. Press. =" & CStr(ExtractVal)
                            TotalBarPress = TotalBarPress + ExtractVal
                            BarPressCount += 1

                        Case &H6000 'Humidity (24576)
                            buf = "Humid =" & CStr(ExtractVal)
                            RawHumidTextBox.Text = CStr(ExtractVal)
                            Dim mmHg As Double = (currentTemp - 25) * (0.01 + 0.0008 * ExtractVal)
                            ' The displayed humidity is converted from this single sample, while
                            ' the 300-sample average is handled in the block above.
                            CalcHumidTextBox.Text = (-2.0468 + (0.0367 * ExtractVal) + (-0.0000015955 * ExtractVal * ExtractVal)).ToString("F2")
                            TotalHumid = TotalHumid + ExtractVal
                            HumidCount += 1
                        Case &H5000 'Temp    (20480)
                            ' Raw temperature words are multiplied by 4 before conversion and
                            ' before being added to TotalTemp.
                            ExtractVal = ExtractVal * 4
                            RawTempTextBox.Text = ExtractVal.ToString
                            currentTemp = SHT15TempRawToDegrees(ExtractVal)
                            CalcTempTextBox.Text = currentTemp.ToString("F2")
                            buf = "Temp =" & CStr(ExtractVal)
                            TotalTemp = TotalTemp + ExtractVal
                            TempCount += 1
                        ' Status words and &HF000 words are ignored without reconnecting.
                        Case &H7000 'status (28672)
                        Case &HF000
                        ' An unknown tag restarts the USB link and the transmission, and
                        ' resets all counters.
                        Case Else   'unknown data, reconnect
                            stopZenlerexTransmission(lngHandle)
                            stopUSBConnection()
                            establishUSBConnection((combMachines.Text), lngHandle)
                            TempCount = 0
                            HumidCount = 0
                            CO2Count = 0
                            O2Count = 0
                            FlowCount = 0
                            BarPressCount = 0
                            tecoflag = False
                            retval = startZenlerexTransmission(lngHandle)
                    End Select

                End If
            Else
                stopme = True
            End If
            ' Application.DoEvents lets timer and button events run, which is how disableTimer can
            ' set flTimedout and end the loop.
            Application.DoEvents()
        Loop Until stopme = True Or flTimedout = True
    End Sub

    Private Sub saveTestResultToDatabase()
        TestDataGridView.CurrentRow.Cells("TestTestIdCol").Value = CurrentTestId
        TestDataGridView.CurrentRow.Cells("TestFIO2Col").Value = FIO2
        TestDataGridView.CurrentRow.Cells("TestFICO2Col").Value = FICO2
        ' The barometric text box holds the mbar value computed in StartTransmission; it is scaled
        ' by 0.7501 before being stored.
        TestDataGridView.CurrentRow.Cells("TestBarPressCol").Value = CDbl(txtConvertData3.Text) * 0.7501
        TestDataGridView.CurrentRow.Cells("TestMeasurementDeviceIdCol").Value = zenlerexSerial
        TestDataGridView.CurrentRow.Cells("TestSoftwareVersionCol").Value = Application.ProductVersion
        TestDataGridView.CurrentRow.Cells("TestFirmwareVersionCol").Value = FWVersion
        TestDataGridView.CurrentRow.Cells("TestLastCalibrationDateCol").Value = LCCDate.ToShortDateString
        TestDataGridView.CurrentRow.Cells("TestLastCalibrationTempCol").Value = SHT15TempRawToDegrees(LCCTemp)
        TestDataGridView.CurrentRow.Cells("TestLastCalibrationHumidityCol").Value = SHT15TempHumidityToPercent(LCCHumidity)
        TestDataGridView.CurrentRow.Cells("TestLastCalibrationBaroPressureCol").Value = pressureRawToMMHg(LCCBaro)
        TestDataGridView.CurrentRow.Cells("TestCO2ZeroPointCol").Value = CO2ZeroPoint

        TestDataGridView.CurrentRow.Cells("TestFlowCalibrationConstantCol").Value = CDbl(txtFlowConstant.Text)
        TestDataGridView.CurrentRow.Cells("TestO2CalibrationConstantCol").Value = CDbl(txtO2Corr.Text)
        TestDataGridView.CurrentRow.Cells("TestSensorChamberTempCol").Value = AmbientTemp
        TestDataGridView.CurrentRow.Cells("TestSensorChamberHumidityCol").Value = AmbientHumidity

        ' Pending cell edits are validated and committed to both binding sources first, so
        ' UpdateAll writes them to the database.
        Me.Validate()
        TestBindingSource.EndEdit()
        ZenleRexMeasurementsBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(ZenlerexDataSet)

        Toolbar1.Items("TestSaveBtn").Enabled = False
        Toolbar1.Items("TestCancelBtn").Enabled = False
        Toolbar1.Items("TestAutocalBtn").Enabled = True
        EnableMainToolbarButtons(True)
        TestState = TestStateEnum.TESTPOSTSAVE
        SetButtons(TestState)

    End Sub

    Private Sub EnableMainToolbarButtons(enable As Boolean)
        ' The main toolbar is disabled from autocalibration until the test is saved, cancelled or
        ' has failed.
        testInProgress = Not enable
        ' testInProgress is set to the opposite of enable, so disabling the toolbar marks a test
        ' as running.
        frmMain.Toolbar1.Items("MainClientBtn").Enabled = enable
        frmMain.Toolbar1.Items("MainTestBtn").Enabled = enable
        frmMain.Toolbar1.Items("MainResultsBtn").Enabled = enable
        frmMain.Toolbar1.Items("MainHelpBtn").Enabled = enable
        frmMain.SearchGroupBox.Enabled = enable
        frmMain.mnuFlow.Enabled = enable
        frmMain.mnuGas.Enabled = enable

    End Sub

    ''' <summary>
    ''' Calibration values are kept here; StartTransmission calls this only when startType is False.
    ''' </summary>
    Private Sub saveCalFlowValue(ByVal newVal As Double)
        If startType = True Then
            ' In test mode the index cycles 1 to 29 and then 0, and the array grows only when the
            ' index passes its upper bound.
            If numCalFlow < 29 Then
                numCalFlow += 1
            Else
                numCalFlow = 0
            End If
            If UBound(CalFlowVal) < numCalFlow Then
                ReDim Preserve CalFlowVal(numCalFlow)
            End If
            CalFlowVal(numCalFlow) = CShort(newVal)
        ElseIf startType = False Then
            ' In calibration mode the array is a circular buffer inside its existing bounds. On
            ' each wrap, FlowSD is recomputed from the full buffer before slot 0 is overwritten.
            If numCalFlow > CalFlowVal.GetUpperBound(0) Then
                numCalFlow = 0
                FlowSD = StandardDeviation(CalFlowVal)
            End If
            CalFlowVal(numCalFlow) = CShort(newVal)
            numCalFlow += 1
        End If
    End Sub

    Private Sub saveCO2Value(ByVal newVal As Double)
        If startType = True Then
            ' In test mode every call grows the array by one element. The index wraps to 0 at
            ' 32789, after which ReDim Preserve resizes the array to that index.
            If numCO2PerBreath >= 32789 Then
                numCO2PerBreath = 0
            End If
            ReDim Preserve CO2ValPerBreath(numCO2PerBreath)
            CO2ValPerBreath(numCO2PerBreath) = newVal
            numCO2PerBreath += 1
        ElseIf startType = False Then
            ' In calibration mode the buffer keeps its size, and CO2SD is taken from the full
            ' buffer each time the index wraps.
            If numCO2PerBreath > CO2ValPerBreath.GetUpperBound(0) Then
                numCO2PerBreath = 0
                CO2SD = StandardDeviation(CO2ValPerBreath)
            End If
            CO2ValPerBreath(numCO2PerBreath) = newVal
            numCO2PerBreath += 1
        End If
    End Sub

    Private Sub saveO2Value(ByVal newVal As Double)
        If startType = True Then
            If numO2PerBreath >= 32789 Then
                numO2PerBreath = 0
            End If
            ' In test mode the index is incremented after the write, as in saveCO2Value.
            ReDim Preserve O2ValPerBreath(numO2PerBreath)
            O2ValPerBreath(numO2PerBreath) = newVal
            numO2PerBreath += 1
        ElseIf startType = False Then
            ' As with CO2, O2SD is recomputed from the full buffer before slot 0 is overwritten.
            If numO2PerBreath > O2ValPerBreath.GetUpperBound(0) Then
                numO2PerBreath = 0
                O2SD = StandardDeviation(O2ValPerBreath)
            End If
            O2ValPerBreath(numO2PerBreath) = newVal
            numO2PerBreath += 1
        End If
    End Sub

    ''' <summary>
    ''' Used in test mode only; it grows one element per call and wraps at 32789 like saveCO2Value.
    ''' </summary>
    Private Sub saveFlowValue(ByVal newVal As Double)
        If numFlowPerBreath >= 32789 Then
            numFlowPerBreath = 0
        End If
        ReDim Preserve FlowValPerBreath(numFlowPerBreath)
        FlowValPerBreath(numFlowPerBreath) = newVal
        numFlowPerBreath += 1
    End Sub

    Private Function withinZeroPoint(value As Short) As Boolean
        ' The band is inclusive at ±3. Example: with zeroPoint 2000, the values 1997 to 2003
        ' return True and 2004 returns False.
        If value >= (zeroPoint - 3) And value <= (zeroPoint + 3) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' After this, every per-breath array is empty and its index is 0, so the test-mode save
    ''' methods start from index 0.
    ''' </summary>
    Private Sub resetBreathData()
        numCO2PerBreath = 0
        numO2PerBreath = 0
        numFlowPerBreath = 0

        ReDim CO2ValPerBreath(-1)
        ReDim O2ValPerBreath(-1)
        ReDim FlowValPerBreath(-1)
    End Sub
    Private Sub saveBreathData()
        Dim aveCO2, aveO2, aveFlow, currentTime, minuteVol As Double
        Dim FlowIndex As Short
        Dim i As Int16
        Dim BreathTime As Double
        Dim VCO2, VO2, tidalVolume, VEBTPSValue, VEBTPD, fRR As Double
        Dim pressure, area, gasDensity As Double
        Dim minutevolume As Double

        area = 7.81898 * (10 ^ -5)
        pressure = 0.040146307
        gasDensity = 1.293

        minutevolume = 5.5555555555 * (10 ^ -5)

        ' A breath is recorded only when at least one CO2 sample and one O2 sample were collected
        ' since the last reset.
        If numCO2PerBreath > 0 And numO2PerBreath > 0 Then
            timerStartBreath = timerText
            aveCO2 = mean(CO2ValPerBreath)
            aveO2 = mean(O2ValPerBreath)
            aveFlow = mean(FlowValPerBreath)
            ' The means are taken first because resetBreathData empties the arrays they are
            ' computed from.
            resetBreathData()
            ' If the mean flow is below zeroPoint, no row is added and breathStartTime is kept, so
            ' the next breath's time includes this one.
            If aveFlow >= zeroPoint Then
                FlowIndex = 0
                tidalVolume = 0
                minuteVol = 0
                ' The volume sums each StrokeFrequency bin i weighted by sqrt(2i / (200 × pressure
                ' × gasDensity)) and by the flow constant and fixed factors. The bins come from
                ' the flow handling in StartTransmission.
                For i = 1 To 4050
                    tidalVolume += (CDbl(txtFlowConstant.Text) * area) * Math.Sqrt(2 * i / (200 * pressure * gasDensity)) * 60000 * minutevolume * StrokeFrequency(i)
                Next
                currentTime = GetTickCount()
                ' Elapsed ticks are converted to seconds. Example: 4000 ms gives 4 s, so fRR = 60
                ' / 4 = 15.
                BreathTime = CInt(currentTime - breathStartTime) / 1000
                fRR = 60 / BreathTime
                ' The text-box pressure is multiplied by 0.7501 through implicit string-to-number
                ' conversion, the same scaling used in saveTestResultToDatabase.
                VEBTPSValue = VEBTPS(tidalVolume, BreathTime, 37S, txtConvertData3.Text * 0.7501)
                VEBTPD = VESTPD(VEBTPSValue, txtConvertData3.Text * 0.7501)
                VO2 = VO2STPD(VEBTPD, aveO2, aveCO2, FIO2, FICO2)
                VCO2 = VCO2STPD(VEBTPD, aveO2, aveCO2, FIO2, FICO2)
                ' Clicking the navigator's add button creates the new bound row that the following
                ' cell writes fill.
                BindingNavigatorAddNewItem.PerformClick()
                ' Mono's grid stays on its previous row: make the added (last bound) row current for the
                ' writes below. Mono's grid may show blank rows after the bound ones, so its row count is not used.
                ZenleRexMeasurementsDataGridView.CurrentCell = ZenleRexMeasurementsDataGridView.Rows(ZenleRexMeasurementsBindingSource.Count - 1).Cells("TimeCol")
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("MeasurementIdCol").Value = Guid.NewGuid
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("TestIdCol").Value = CurrentTestId
                ' timerText is divided by 10 before it is stored as the measurement time.
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("TimeCol").Value = timerText / 10
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("SampledTimeCol").Value = BreathTime
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VO2Col").Value = VO2
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("FEO2Col").Value = aveO2
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VCO2Col").Value = VCO2
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("FECO2Col").Value = aveCO2
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("RRCol").Value = fRR
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("RQCol").Value = VCO2 / VO2
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("kCalCol").Value = measuredRMR(VO2, VCO2)
                ZenleRexMeasurementsDataGridView.CurrentRow.Cells("VolExCol").Value = tidalVolume
                DebugLog.Add("Breath Raw, Ave CO2, " & aveCO2.ToString & ", Ave O2, " & aveO2.ToString & ", Ave Flow, " & aveFlow.ToString & ", " & Now.ToLongTimeString)
                DebugLog.Add("Breath Calc, VCO2 STPD, " & VCO2.ToString & ", VO2 STPD, " & VO2.ToString & ", Breath Vol, " & tidalVolume.ToString & ", VEBTPS, " & VEBTPSValue & ", " & Now.ToLongTimeString)
                ' The stroke histogram and breathStartTime are reset only after a row is saved, so
                ' each row covers the interval since the previous saved breath.
                resetStrokeCounter()

                breathStartTime = GetTickCount()
            End If
        End If
    End Sub

#End Region
End Class
