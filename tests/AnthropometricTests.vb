''' <summary>
''' The anthropometric data of a test (frmAnthropometric) through its three callers: the
''' Anthropometric step of a test, the Anthropometric button on Results and the practitioner
''' report; and stopping a running test through frmAreYouSure, then cancelling it.
''' </summary>
Public Class AnthropometricTests
    Implements IDisposable

    ' The simulated device: still room air for Autocalibrate, then a breath every 5 seconds.
    Private Const DeviceInput As String =
        "[autocal] hold" & vbLf &
        "0 8 2098 2000 2042 1627 1209" & vbLf &
        "[test] loop" & vbLf &
        "0 700 1704 2000 2042 1627 1209" & vbLf &
        "1 700 1704 1799 2042 1627 1209" & vbLf &
        "2 700 1704 2000 2042 1627 1209" & vbLf &
        "3.5 700 1704 2090 2042 1627 1209" & vbLf &
        "5 700 1704 2000 2042 1627 1209" & vbLf

    Private deviceFile As String

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
        Environment.SetEnvironmentVariable("ZENLEREX_DEVICE_FILE", Nothing)
        If deviceFile IsNot Nothing Then IO.File.Delete(deviceFile)
    End Sub

    <Fact>
    Public Sub TestScreenAnthropometricStepStopTestAsksFirstAndCancelDiscardsTheTest()
        deviceFile = IO.Path.GetTempFileName()
        IO.File.WriteAllText(deviceFile, DeviceInput)
        Environment.SetEnvironmentVariable("ZENLEREX_DEVICE_FILE", deviceFile)
        StartAndLogIn()
        StopProgram()
        Dim clientId = AddClient()
        Dim main = LogInAgain()
        Click(main, "MainTestBtn")
        Dim test = WaitForForm("frmTest")

        Click(test, "TestAnthroBtn")
        Dim anthro = WaitForDialog("frmAnthropometric")
        OnUi(anthro, Sub()
                         anthro.Controls("WeightTextBox").Text = "72.5"
                         anthro.Controls("WaistCircumferenceTextBox").Text = "81"
                     End Sub)
        Click(anthro, "AnthropometricOKbtn")
        WaitUntilEnabled(test, "TestAutocalBtn", 10)

        Click(test, "TestAutocalBtn")
        WaitUntilEnabled(test, "TestStartBtn", 120)
        Click(test, "TestStartBtn")
        WaitUntilEnabled(test, "TestStopBtn", 10)
        ' A breath is complete every 5 seconds after the first 10; Mono's grid shows blank rows after two.
        Dim breaths = DirectCast(test, zenlerex.frmTest).ZenleRexMeasurementsBindingSource
        Assert.NotNull(WaitFor(Function() If(OnUi(test, Function() breaths.Count) >= 2, test, Nothing), 60))
        ' Coming back to the window mid-test (its Activated, as a window manager raises it) leaves the test running.
        RaiseActivated(test)
        Assert.True(OnUi(test, Function() FindItem(test, "TestStopBtn").Enabled), "Activated must not restart a running test")

        Click(test, "TestStopBtn")
        Click(WaitForForm("frmAreYouSure"), "AreYouSureNobtn")
        WaitFor(Function() If(OpenForms().Any(Function(f) f.Name = "frmAreYouSure" AndAlso f.Visible), Nothing, test), 10)
        Assert.True(OnUi(test, Function() FindItem(test, "TestStopBtn").Enabled), "No must leave the test running")

        Click(test, "TestStopBtn")
        Click(WaitForForm("frmAreYouSure"), "AreYouSureYesbtn")
        WaitUntilEnabled(test, "TestCancelBtn", 60)
        ' OK wrote the entered values into the new test's row
        Dim testRow = OnUi(test, Function() DirectCast(DirectCast(test, zenlerex.frmTest).TestBindingSource.Current, DataRowView))
        Assert.Equal({72.5, 81.0}, {CDbl(testRow("Weight")), CDbl(testRow("WaistCircumference"))})
        Assert.True(CBool(testRow("AnthropometricData")))

        ' Cancel discards the test's breath rows, writes nothing and goes back to the Anthropometric step.
        Click(test, "TestCancelBtn")
        Answer("Are you sure you want to Cancel?", "Yes")
        WaitUntilEnabled(main, "MainResultsBtn")
        Assert.Equal(0, OnUi(test, Function() breaths.Count))
        Assert.True(OnUi(test, Function() FindItem(test, "TestAnthroBtn").Enabled AndAlso Not FindItem(test, "TestSaveBtn").Enabled))
        Assert.Empty(SavedTests(clientId))
    End Sub

    <Fact>
    Public Sub ResultsAnthropometricButtonSavesTheDataAndRecomputesTheScore()
        StartAndLogIn()
        StopProgram()
        Dim clientId = AddClient()
        AddTest(clientId, Now.AddDays(-1), Nothing)
        Dim main = LogInAgain()
        Click(main, "MainResultsBtn")
        Dim result = WaitForForm("frmResult")
        Dim rmrBefore = CDbl(WaitFor(Function() If(SavedTests(clientId).Single().IsNull("RMR"), Nothing, SavedTests(clientId).Single()("RMR")), 20))

        Click(result, "ResultAnthropometricBtn")
        Dim anthro = WaitForDialog("frmAnthropometric")
        Assert.Contains("Anthropometric Data recorded", OnUi(anthro, Function() anthro.Controls("InitialDateLabel").Text))
        OnUi(anthro, Sub()
                         anthro.Controls("WeightTextBox").Text = "110"
                         anthro.Controls("HipCircumferenceTextBox").Text = "102"
                     End Sub)
        Click(anthro, "AnthropometricOKbtn")

        Dim saved = WaitFor(Function() SavedTests(clientId).FirstOrDefault(Function(r) Not r.IsNull("Weight")), 20)
        Assert.NotNull(saved)
        Assert.Equal(110.0, CDbl(saved("Weight")))
        Assert.Equal(102.0, CDbl(saved("HipCircumference")))
        Assert.True(CBool(saved("AnthropometricData")))
        Assert.True(CDbl(saved("RMR")) > rmrBefore, "the predicted RMR must follow the new weight")
    End Sub

    <Fact>
    Public Sub PractitionerReportShowsInitialPreviousAndCurrentAnthropometricData()
        StartAndLogIn()
        StopProgram()
        Dim clientId = AddClient()
        AddTest(clientId, #1/5/2024 2:30:00 PM#, 90.0)
        AddTest(clientId, #2/6/2024 10:00:00 AM#, 85.0)
        AddTest(clientId, #2/20/2024 10:00:00 AM#, Nothing)
        ' Results opens on the last test, the one reported on.
        AddTest(clientId, #3/2/2024 9:15:00 AM#, 80.0, New String("-"c, 70) & "0010000")
        Dim main = LogInAgain()
        Click(main, "MainResultsBtn")
        Dim result = WaitForForm("frmResult")
        WaitUntilEnabled(result, "ResultPrintPractitionerBtn", 20)

        ' The report as Practitioner Print builds it (frmCoverLetter's Activated), with only the
        ' Anthropometric Data section ticked.
        Dim report = OnUi(result, Function()
                                      Dim letter As String = ""
                                      zenlerex.modReport.updateReport(letter, True, False, False, False, True)
                                      Return letter
                                  End Function)

        Dim table = report.Substring(report.IndexOf("<h2>Anthropometric Data</h2>"))
        Assert.Contains("<tr><td>Date</td><td><center>05/01/2024</td><td><center>06/02/2024</td><td><center>02/03/2024</td></tr>", table)
        Assert.Contains("<tr><td>Time</td><td><center>02:30:00 PM</td><td><center>10:00:00 AM</td><td><center>09:15:00 AM</td></tr>", table)
        Assert.Contains("<tr><td>Weight (kg)</td><td><center>90</td><td><center>85</td><td><center>80</td></tr>", table)
        Assert.Contains("<tr><td>Waist Circumference</td><td><center>-</td><td><center>-</td><td><center>-</td></tr>", table)
    End Sub

    ' A client of 70 kg and 170 cm, saved through the program's own table adapter.
    Private Function AddClient() As String
        Dim data As New zenlerex.zenlerexDataSet()
        Dim client = data.Client.NewRow()
        client("ClientId") = Guid.NewGuid.ToString
        client("SName") = "Tester"
        client("FName") = "Anna"
        client("Gender") = 1
        client("DOB") = #1/1/1970#
        client("Address1") = "1 Main Street"
        client("InActiveCard") = False
        client("Weight") = 70
        client("Height") = 170
        data.Client.Rows.Add(client)
        Call New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter().Update(New DataRow() {client})
        Return CStr(client("ClientId"))
    End Function

    ' Starts the program again on the same data file and logs in with the user password.
    Private Function LogInAgain() As Form
        StartProgram()
        Dim login = WaitForDialog("frmPassword")
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "userpass1")
        Click(login, "OKButton")
        Return WaitForForm("frmMain")
    End Function

    ' A test without breath data; a weight makes it a test with anthropometric data.
    Private Function AddTest(clientId As String, testDate As Date, weight As Double?, Optional questionnaire As String = Nothing) As String
        Dim data As New zenlerex.zenlerexDataSet()
        Dim test = data.Test.NewRow()
        test("TestId") = Guid.NewGuid.ToString
        test("ClientId") = clientId
        test("DateTime") = testDate
        test("AnthropometricData") = weight.HasValue
        If weight.HasValue Then test("Weight") = weight.Value
        If questionnaire IsNot Nothing Then test("Questionaires") = questionnaire
        data.Test.Rows.Add(test)
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Update(New DataRow() {test})
        Return CStr(test("TestId"))
    End Function

    Private Function SavedTests(clientId As String) As List(Of DataRow)
        Dim data As New zenlerex.zenlerexDataSet()
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(data.Test)
        Return data.Test.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("ClientId")) = clientId).ToList()
    End Function
End Class
