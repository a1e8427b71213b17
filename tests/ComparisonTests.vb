''' <summary>
''' Compare tests (Results ▸ Comparison): the Fuel, FEO2 and FECO2 charts of the client's tests.
''' </summary>
Public Class ComparisonTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub ComparisonChartsTheSelectedTestsInDateOrder()
        ' saved newest first: the charts must put them in date order
        Dim main = StartAndLogIn(seed:=Sub() AddClientWithTests("Compare", #3/9/2026 10:30:00 AM#, #3/2/2026 9:00:00 AM#))
        Click(main, "SearchResetButton")
        Dim clients = WaitForForm("frmClient")
        WaitFor(Function() If(OnUi(clients, Function() DirectCast(clients.Controls.Find("ClientDataGridView", True)(0), DataGridView).CurrentRow IsNot Nothing), clients, Nothing), 10)
        ' Results scores the tests it shows (the first and the last), which the comparison needs
        Click(main, "MainResultsBtn")
        Click(WaitForForm("frmResult"), "ResultComparisonBtn")
        Dim comparison = DirectCast(WaitForForm("frmComparison"), zenlerex.frmComparison)
        Dim grid = comparison.DataGridView1

        ' pick one test, then add the other, redrawing each time as a click in the list does
        OnUi(comparison, Sub() grid.Rows(0).Selected = True)
        Click(comparison, "Fuel")
        OnUi(comparison, Sub() grid.Rows(1).Selected = True)
        Click(comparison, "Fuel")
        Dim lipid = Points(comparison, comparison.FuelChart, "LipidSeries")
        Dim glucose = Points(comparison, comparison.FuelChart, "GlucoseSeries")
        Dim rq = Points(comparison, comparison.FuelChart, "RQSeries")
        Click(comparison, "FEO2")
        Dim feo2 = Points(comparison, comparison.FEO2Chart, "FEO2Series")
        Click(comparison, "FECO2")
        Dim feco2 = Points(comparison, comparison.FECO2Chart, "FECO2Series")
        Assert.True(OnUi(comparison, Function() comparison.FECO2Chart.Visible AndAlso Not comparison.FuelChart.Visible))

        Dim data As New zenlerex.zenlerexDataSet()
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(data.Test)
        Dim tests = data.Tables("Test").Rows.Cast(Of DataRow)().OrderBy(Function(t) CDate(t("DateTime"))).ToList()
        Assert.Equal(tests.Select(Function(t) CDbl(t("Lipid"))), lipid.Select(Function(p) p.YValues(0)))
        Assert.Equal(tests.Select(Function(t) CDbl(t("Glucose"))), glucose.Select(Function(p) p.YValues(0)))
        Assert.Equal(tests.Select(Function(t) CDbl(t("RQ"))), rq.Select(Function(p) p.YValues(0)))
        Assert.Equal(tests.Select(Function(t) CDbl(t("FeO2")) / 100), feo2.Select(Function(p) p.YValues(0)))
        Assert.Equal(tests.Select(Function(t) CDbl(t("FeCO2")) / 100), feco2.Select(Function(p) p.YValues(0)))
    End Sub

    Private Shared Function Points(f As Form, chart As DataVisualization.Charting.Chart, series As String) As List(Of DataVisualization.Charting.DataPoint)
        Return OnUi(f, Function() chart.Series(series).Points.ToList())
    End Function
End Class
