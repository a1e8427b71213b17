''' <summary>
''' The reports of Results (frmCoverLetter): Client Print writes the report HTML the browser shows.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub ClientPrintWritesTheReportAndClosingLeavesTheProgramRunning()
        Dim main = StartAndLogIn(seed:=Sub()
                                           Dim clientId = AddClientWithTests("Smith", #1/10/2026 9:00:00 AM#)
                                           ' a saved questionnaire: nothing answered, Normal RQ page
                                           Dim ds As New zenlerex.zenlerexDataSet
                                           Dim adapter As New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter
                                           adapter.Fill(ds.Test)
                                           Dim test = ds.Test.Select("ClientId = '" & clientId & "'")
                                           test(0)("Questionaires") = New String("-"c, 70) & "0000001"
                                           adapter.Update(test)
                                       End Sub)
        WaitForForm("frmClient")
        Click(main, "MainResultsBtn")
        Dim results = WaitForForm("frmResult")
        ' clicking the test row: the print buttons are not enabled on Results' first showing
        OnUi(results, Sub() DirectCast(results, zenlerex.frmResult).TestDataGridView_CellClick(Nothing, Nothing))
        Assert.NotNull(WaitFor(Function() If(OnUi(results, Function() FindItem(results, "ResultPrintPatientBtn").Enabled), results, Nothing), 20))

        Click(results, "ResultPrintPatientBtn")
        Dim letter = DirectCast(WaitForDialog("frmCoverLetter"), zenlerex.frmCoverLetter)
        ' Under Xvfb no window manager activates the dialog: raise its Activated as one would.
        RaiseActivated(letter)
        Assert.Equal("Print for Patient", OnUi(letter, Function() letter.Text))
        Dim html = IO.File.ReadAllText(letter.FILE_NAME)
        Assert.Contains("Resting Energy Report for", html)
        Assert.Contains("Smith", html)
        Assert.Contains("REP", html)

        OnUi(letter, Sub() letter.Close())
        Assert.NotNull(WaitFor(Function() If(letter.Visible, Nothing, letter), 10))
        Assert.False(IO.File.Exists(letter.FILE_NAME))
        Assert.True(OnUi(results, Function() FindItem(results, "ResultPrintPatientBtn").Enabled))
        Assert.True(OnUi(main, Function() main.Visible))
    End Sub
End Class
