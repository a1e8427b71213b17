''' <summary>
''' The device jobs (Test, Calibration Details, Flow and Gas Calibration), run against the
''' simulated ZENLEREX device of stubs/modFTDICHIP.vb, fed from the input files in tests/data.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
        Environment.SetEnvironmentVariable("ZENLEREX_DEVICE_FILE", Nothing)
    End Sub

    ''' <summary>Attaches the simulated device, playing a copy of the input file tests/data/name.</summary>
    Private Shared Sub AttachDevice(name As String)
        Dim source = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", name)
        Dim copy = IO.Path.Combine(IO.Path.GetTempPath(), "zenlerex-device-" & Guid.NewGuid.ToString("N") & ".txt")
        IO.File.Copy(source, copy)
        Environment.SetEnvironmentVariable("ZENLEREX_DEVICE_FILE", copy)
    End Sub

    Private Shared Function Text(f As Form, name As String) As String
        Return OnUi(f, Function() f.Controls.Find(name, True)(0).Text)
    End Function

    <Fact>
    Public Sub CalibrationDetailsShowTheDeviceEeprom()
        AttachDevice("device-air.txt")
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.CalibrationDetailsToolStripMenuItem)
        Dim details = WaitForForm("frmCalibDetails")
        Assert.Equal("Serial Number: ZX0000000001", Text(details, "LabelSerialNumber"))
        Assert.Equal("Manufacturing Date: " & CStr(New Date(2015, 1, 1)), Text(details, "LabelManufactureDate"))
    End Sub

    <Fact>
    Public Sub CalibrationWithoutDeviceShowsNoInstrument()
        Environment.SetEnvironmentVariable("ZENLEREX_DEVICE_FILE", IO.Path.Combine(IO.Path.GetTempPath(), "no-such-device.txt"))
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.CalibrationDetailsToolStripMenuItem)
        Answer("Connection to ZENLEREX has failed", "OK")
    End Sub

    <Fact>
    Public Sub TestRecordsABreathRowFromTheDeviceReadingsAndSavesIt()
        AttachDevice("device-test.txt")
        Dim main = StartAndLogIn(seed:=Sub() AddClientWithTests("Device"))
        Click(main, "SearchResetButton")
        Dim clients = WaitForForm("frmClient")
        Assert.NotNull(WaitFor(Function() If(OnUi(clients, Function() DirectCast(clients.Controls.Find("ClientDataGridView", True)(0), DataGridView).CurrentRow IsNot Nothing), clients, Nothing), 10))
        Click(main, "MainTestBtn")
        Dim test = WaitForForm("frmTest")
        Click(test, "TestAnthroBtn")
        Click(WaitForForm("frmAnthropometric"), "AnthropometricOKbtn")
        WaitUntilEnabled(test, "TestAutocalBtn", 10)

        Click(test, "TestAutocalBtn")
        WaitUntilEnabled(test, "TestStartBtn", 120)
        Click(test, "TestStartBtn")
        Dim measurements = DirectCast(test, zenlerex.frmTest).ZenlerexDataSet.ZenleRexMeasurements
        WaitFor(Function() If(OnUi(test, Function() measurements.Rows.Count) >= 2, test, Nothing), 60)
        Click(test, "TestStopBtn")
        Click(WaitForForm("frmAreYouSure"), "AreYouSureYesbtn")
        WaitUntilEnabled(test, "TestSaveBtn", 60)
        Click(test, "TestSaveBtn")

        ' The saved test carries the device's serial number and firmware version from its EEPROM, and
        ' each breath row the gas exchange the program computes from the file's readings.
        Dim data As New zenlerex.zenlerexDataSet()
        Dim saved = WaitFor(Function()
                                Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(data.Test)
                                Call New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter().Fill(data.ZenleRexMeasurements)
                                Return data.Test.Rows.Cast(Of DataRow)().SingleOrDefault(Function(t) data.ZenleRexMeasurements.Rows.Cast(Of DataRow)().Any(Function(m) m("TestId").ToString() = t("TestId").ToString()))
                            End Function, 30)
        Assert.NotNull(saved)
        Assert.Equal("ZX0000000001", saved("MeasurementDeviceID").ToString())
        Assert.Equal("1.00", saved("FirmwareVersion").ToString())
        Dim breaths = data.ZenleRexMeasurements.Rows.Cast(Of DataRow)().Where(Function(m) m("TestId").ToString() = saved("TestId").ToString()).ToList()
        Assert.InRange(breaths.Count, 2, 20)
        For Each breath In breaths
            ' the mean of the breath's own O2 readings: the file's 17.04 %
            Assert.Equal(17.04, CDbl(breath("FEO2")), 3)
            Assert.InRange(CDbl(breath("FECO2")), 3.49, 3.51)
            Assert.InRange(CDbl(breath("RQ")), 0.84, 0.86)
            Assert.InRange(CDbl(breath("RR")), 11.0, 13.0)
            Assert.InRange(CDbl(breath("VO2")), 0.15, 0.35)
            Assert.Equal((3.941 * CDbl(breath("VO2")) + 1.11 * CDbl(breath("VCO2"))) * 1440, CDbl(breath("kCal")), 3)
        Next
    End Sub

    <Fact>
    Public Sub ConstantsGoToTheEepromAsSinglePrecisionBitsAlsoWithAnIntegerPartOfOne()
        ' 1.5 has an integer part of 1 and a fraction that is exact in binary: exponent 127, fraction 1000...
        Dim expected = Convert.ToString(BitConverter.ToInt32(BitConverter.GetBytes(1.5F), 0), 2).PadLeft(32, "0"c)
        Assert.Equal(expected, zenlerex.modDecBinConversion.ConvertDecToBin("1.5"))
    End Sub

    <Fact>
    Public Sub FlowCalibrationWritesTheConstantFoundFromTwoStrokes()
        AttachDevice("device-flow.txt")
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.mnuFlow)
        Dim flow = WaitForForm("frmFlowCalibration")
        Click(flow, "_Toolbar1_Button1")
        Answer("Flow Calibration Complete", "OK", 90)
        ' The strokes were made with constant 1; the program's dead band on the slow stroke finds a little more.
        Dim constant = CDbl(Text(flow, "txtC"))
        Assert.InRange(constant, 1.0, 1.15)
        Click(flow, "_Toolbar1_Button3")
        PickMenu(main, Function(m) m.CalibrationDetailsToolStripMenuItem)
        Dim details = WaitForForm("frmCalibDetails")
        Assert.Equal("Flow Sensor Calibration Value: " & Math.Round(constant, 5).ToString(), Text(details, "LabelFlowSensor"))
    End Sub

    <Fact>
    Public Sub GasCalibrationStoresTheZeroPointDateAndMethod()
        AttachDevice("device-nitrogen.txt")
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.mnuGas)
        Dim gas = WaitForForm("frmGasCalibration")
        ' Under Xvfb no window manager activates the dialog: raise its Activated as one would.
        RaiseActivated(gas)
        Click(gas, "GasCalibStartBtn")
        ' The 300 s sampling and the 1 s pause count the ticks of the form's Timer1: raise them faster.
        Dim timer = DirectCast(gas, zenlerex.frmGasCalibration).Timer1
        Dim onTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim until = DateTime.Now.AddSeconds(120)
        Do Until OpenForms().Any(Function(f) f.GetType().Name = "MessageBoxForm") OrElse DateTime.Now > until
            OnUi(gas, Sub() If timer.Enabled Then onTick.Invoke(timer, {EventArgs.Empty}))
        Loop
        Answer("CO2 Calibration Complete", "OK")
        Click(gas, "GasCalibCloseBtn")
        PickMenu(main, Function(m) m.CalibrationDetailsToolStripMenuItem)
        Dim details = WaitForForm("frmCalibDetails")
        Assert.Equal("Calibration Date: " & CStr(Today), Text(details, "LabelCO2CalibDate"))
        Assert.Equal("Calibration Constant (Zero Point): 0", Text(details, "LabelCO2ZeroPoint"))
        Assert.Equal("CO2 Calibration Technique: Calibrated in 0% CO2 (e.g. N2)", Text(details, "LabelCO2CalibMethod"))
    End Sub
End Class
