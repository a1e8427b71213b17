''' <summary>
''' Drives the Results screen for a seeded client: scoring a test and storing its scores, saving
''' practitioner notes, moving and deleting tests in Admin Mode, and exporting to CSV. Each test
''' starts the program through StartAndLogIn and opens Results, then acts on the UI thread. Its
''' checks fill fresh zenlerexDataSet tables through the table adapters, so they see what was
''' written to the database rather than the form's bound data. WaitUntil turns a condition that does
''' not hold within 20 into a TimeoutException naming what was expected, and Dispose stops the
''' program after each test.
''' </summary>
Public Class ResultsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    Private Function OpenResults(ByRef clientId As String, ParamArray testDates As Date()) As Form
        ' A ByRef parameter cannot be used inside a lambda, so the seed writes the new client's id
        ' to this local, which is then copied out to clientId.
        Dim id As String = Nothing
        ' Calling with no dates gives the client one test dated 10 January 2026.
        If testDates.Length = 0 Then testDates = {#1/10/2026 9:00:00 AM#}
        Dim main = StartAndLogIn(seed:=Sub() id = AddClientWithTests("Smith", testDates))
        clientId = id
        WaitForForm("frmClient")
        Click(main, "MainResultsBtn")
        Return WaitForForm("frmResult")
    End Function

    Private Function StoredTests(clientId As String) As DataRow()
        Dim ds As New zenlerex.zenlerexDataSet
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(ds.Test)
        ' The id is put into the filter expression between single quotes.
        Return ds.Test.Select("ClientId = '" & clientId & "'")
    End Function

    Private Function StoredTest(clientId As String) As DataRow
        ' Single throws unless the client has exactly one stored test.
        Return StoredTests(clientId).Single()
    End Function

    Private Function StoredMeasurementCount() As Integer
        Dim ds As New zenlerex.zenlerexDataSet
        Call New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter().Fill(ds.ZenleRexMeasurements)
        ' Counts breath rows across all tests, so callers compare before and after rather than
        ' expecting a per-test figure.
        Return ds.ZenleRexMeasurements.Count
    End Function

    Private Sub WaitUntil(f As Form, condition As Func(Of Boolean), what As String)
        If WaitFor(Function() If(OnUi(f, condition), f, Nothing), 20) Is Nothing Then Throw New TimeoutException(what)
    End Sub

    <Fact>
    Public Sub ViewingATestScoresItAndStoresTheScores()
        Dim clientId As String = Nothing
        Dim results = OpenResults(clientId)
        Dim lblREP = results.Controls.Find("lblREP", True)(0)
        ' The label is polled because scoring finishes after the form appears.
        Assert.NotNull(WaitFor(Function() If(OnUi(results, Function() lblREP.Text).Contains("1600"), lblREP, Nothing), 20))

        Dim test = StoredTest(clientId)
        Assert.Equal(1600, CInt(test("REP")))
        Assert.Equal(0.84, CDbl(test("RQ")), 2)
        ' Glucose and Lipid are stored as shares that add up to exactly 100.
        Assert.Equal(100.0, CDbl(test("Glucose")) + CDbl(test("Lipid")))
        Assert.True(CDbl(test("RMR")) > 1000)
        ' breaths in the first two minutes are not used
        Dim ds As New zenlerex.zenlerexDataSet
        Call New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter().Fill(ds.ZenleRexMeasurements)
        ' Breaths with Time below 120 are never marked as used. The next assertion requires at
        ' least one later breath that is used.
        Assert.All(ds.ZenleRexMeasurements.Select("Time < 120"), Sub(m) Assert.False(CBool(m("UserData"))))
        Assert.Contains(ds.ZenleRexMeasurements.Select("Time >= 120"), Function(m) CBool(m("UserData")))
    End Sub

    <Fact>
    Public Sub PractitionerNotesAreSavedWithTheTest()
        Dim clientId As String = Nothing
        Dim results = OpenResults(clientId)
        Dim summary = results.Controls.Find("txtPractitionerSummary", True)(0)
        Dim lblREP = results.Controls.Find("lblREP", True)(0)
        WaitUntil(results, Function() summary.Enabled AndAlso lblREP.Text.Contains("1600"), "the test is not shown")
        OnUi(results, Sub() summary.Text = "Eats late; retest in spring")
        Click(results, "ResultSaveBtn")
        ' Save becoming disabled signals that the write has happened, so the database is read only
        ' after it.
        WaitUntil(results, Function() Not FindItem(results, "ResultSaveBtn").Enabled, "Save stays enabled")
        Assert.Equal("Eats late; retest in spring", StoredTest(clientId)("PractitionerSummary"))
    End Sub

    <Fact>
    Public Sub AdminMovesATestToAnotherClientAndDeletesOne()
        Dim fromId As String = Nothing, toId As String = Nothing
        Dim main = StartAndLogIn(seed:=Sub()
                                           toId = AddClientWithTests("Adams")
                                           ' Adams is seeded with no dates, and Brown with two
                                           ' tests a month apart.
                                           fromId = AddClientWithTests("Brown", #1/10/2026 9:00:00 AM#, #2/10/2026 9:00:00 AM#)
                                       End Sub)
        Dim clients = WaitForForm("frmClient")
        EnterAdminMode(main)
        ' Column 1 of the client grid holds the surname, and its Index is the row that
        ' SelectClientRow takes.
        Dim brownRow = OnUi(clients, Function() DirectCast(clients.Controls.Find("ClientDataGridView", True)(0), DataGridView).Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Brown").Index)
        SelectClientRow(clients, brownRow)
        Click(main, "MainResultsBtn")
        Dim results = WaitForForm("frmResult")
        Dim testGrid = DirectCast(results.Controls.Find("TestDataGridView", True)(0), DataGridView)
        WaitUntil(results, Function() testGrid.RowCount = 2, "Brown's two tests are not listed")

        ' move the current (latest) test to Adams
        Click(results, "ResultMovebtn")
        Dim move = WaitForForm("frmMoveTest")
        Dim moveGrid = DirectCast(move.Controls.Find("ClientDataGridView", True)(0), DataGridView)
        WaitUntil(move, Function() moveGrid.RowCount = 2, "the move list does not show both clients")
        OnUiAsync(move, Sub()
                            ' In the move dialog's grid the surname is in column 0. OnCellClick,
                            ' invoked by reflection, raises CellClick as a mouse click would,
                            ' which is what enables OK.
                            Dim adams = moveGrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Adams")
                            moveGrid.CurrentCell = adams.Cells(0)
                            moveGrid.GetType().GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(moveGrid, {New DataGridViewCellEventArgs(0, adams.Index)})
                        End Sub)
        WaitUntil(move, Function() move.Controls.Find("OK_Button", True)(0).Enabled, "OK stays disabled")
        Click(move, "OK_Button")
        WaitFor(Function() If(move.Visible, Nothing, move), 10)
        ' StoredTest(toId) succeeds only if Adams now has exactly one test. That test is Brown's
        ' later one, dated 10 February, and Brown keeps the 10 January test.
        Assert.Equal(#2/10/2026 9:00:00 AM#, CDate(StoredTest(toId)("DateTime")))
        Assert.Equal(#1/10/2026 9:00:00 AM#, CDate(StoredTest(fromId)("DateTime")))

        ' delete Brown's remaining test with its breaths; No keeps it
        WaitUntil(results, Function() testGrid.RowCount = 1, "the moved test is still listed")
        Dim before = StoredMeasurementCount()
        Click(results, "ResultDeletebtn")
        ' Answering No leaves the test in place, as the next line checks.
        Answer("Are you sure?", "No")
        Assert.Single(StoredTests(fromId))
        Click(results, "ResultDeletebtn")
        Answer("Are you sure?", "Yes")
        WaitUntil(results, Function() testGrid.RowCount = 0, "the deleted test is still listed")
        Assert.Empty(StoredTests(fromId))
        ' Deleting the test also removes its breath rows: 60 fewer rows in the table.
        Assert.Equal(before - 60, StoredMeasurementCount())
    End Sub

    <Fact>
    Public Sub ExportWritesOneTestWithItsBreathsAndSeveralTestsOneLineEach()
        Dim clientId As String = Nothing
        Dim results = OpenResults(clientId, #12/10/2025 9:00:00 AM#, #1/10/2026 9:00:00 AM#)
        Dim lblREP = results.Controls.Find("lblREP", True)(0)
        ' With two tests, the latest one, 10 January 2026 with REP 1700, is the one shown.
        WaitUntil(results, Function() lblREP.Text.Contains("1700"), "the latest test is not shown")
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "export-" & Guid.NewGuid.ToString("N") & ".csv")
        Click(results, "ResultExportResultsBtn")
        Dim lines = ExportTo(results, file)
        Assert.Equal("Name, Ann Smith", lines(0))
        Assert.Contains("Energy Production (REP), 1700", lines)
        Assert.Contains("RQ Score, 0.88", lines)
        ' a header line, then one line per breath
        Dim header = Array.FindIndex(lines, Function(l) l.Contains("FEO2") AndAlso l.Contains("Time"))
        Assert.True(header > 0)
        ' Every non-blank line after the header is a breath, 60 in all.
        Assert.Equal(60, lines.Skip(header + 1).Count(Function(l) l.Trim() <> ""))

        Dim testGrid = DirectCast(results.Controls.Find("TestDataGridView", True)(0), DataGridView)
        ' Selecting both rows makes the multi-test export write one line per test.
        OnUi(results, Sub() testGrid.SelectAll())
        Dim multiFile = IO.Path.Combine(IO.Path.GetTempPath(), "export-" & Guid.NewGuid.ToString("N") & ".csv")
        Click(results, "ResultExportMultiBtn")
        lines = ExportTo(results, multiFile)
        Assert.Equal("Name, Ann Smith", lines(0))
        Assert.StartsWith("DateTime,REP,RQ,", lines(2))
        Assert.Equal(2, lines.Skip(3).Count(Function(l) l.Trim() <> ""))
    End Sub

    ''' <summary>Answers the export's file dialog and reads the file once Results' click handler, which writes it, has ended.</summary>
    Private Shared Function ExportTo(results As Form, file As String) As String()
        SaveAs(file)
        ' The empty delegate does nothing itself. OnUi returns only when the UI thread reaches it,
        ' which is after the export's click handler has finished writing the file.
        OnUi(results, Sub()
                      End Sub)
        Return IO.File.ReadAllLines(file)
    End Function
End Class
