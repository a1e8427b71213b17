''' <summary>
''' Shows a chart comparing the current client's saved tests, with one of three views: fuel use
''' (lipid, glucose and RQ), FEO2 or FECO2. Each time the form is activated, it reloads the Test
''' table filtered to the client ID typed on frmClient and redraws the chart for currentGraphType.
''' Toolbar buttons switch that view or print the form to a PDF printer driver. Clicking grid cell
''' content redraws the chart. Only rows selected in DataGridView1 become chart points, and they are
''' plotted in ascending date order.
''' </summary>
Friend Class frmComparison

    Public Enum graphType
        fuelGraph
        feO2Graph
        feCO2Graph
    End Enum

    ''' <summary>
    ''' Set True when the form is activated and False when it loses focus.
    ''' </summary>
    Public fActive As Boolean
    Private incompleteData As Boolean
    Private currentGraphType As graphType

    ''' <summary>
    ''' Runs on every activation, not just the first, so tests saved for the client while the form
    ''' was in the background appear when it is shown again.
    ''' </summary>
    Private Sub frmComparison_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Call loadTest()
        Call drawGraph()
        fActive = True
    End Sub

    Private Sub loadTest()
        Me.TestTableAdapter.Fill(Me.ZenlerexDataSet.Test)
        ' Doubling single quotes keeps an ID containing an apostrophe from breaking the filter
        ' expression: an ID of ab'c gives the filter ClientId = 'ab''c'.
        Me.TestBindingSource.Filter = "ClientId = '" & frmClient.ClientIdTextBox.Text.Replace("'", "''") & "'"
        Me.TestTableAdapter.Fill(Me.ZenlerexDataSet.Test)
        ' Hides the internal test ID column from the user.
        DataGridView1.Columns("TestIdDataGridViewTextBoxColumn").Visible = False
    End Sub

    Private Sub frmComparison_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Me.TestTableAdapter.Fill(Me.ZenlerexDataSet.Test)
        incompleteData = False
        ' Load runs before the first Activated event, so the fuel view is the default on first
        ' display.
        currentGraphType = graphType.fuelGraph
    End Sub

    Private Sub frmComparison_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.LostFocus
        fActive = False
    End Sub

    Private Sub drawFuelComparison()
        Dim dt As Date
        For Each s As DataVisualization.Charting.Series In FuelChart.Series
            s.Points.Clear()
        Next
        ' The X values are strings, so the chart places points in the order they are added;
        ' sorting the grid by date first puts the points in time order.
        DataGridView1.Sort(DateTimeDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Only selected rows with a lipid value are plotted. The non-short-circuit And checks
            ' both conditions.
            If row.Selected And Not IsDBNull(row.Cells("LipidDataGridViewTextBoxColumn").Value) Then
                dt = (CDate(row.Cells("DateTimeDataGridViewTextBoxColumn").Value))

                ' The label has two lines, the short date and then the time, for example "2:05
                ' PM". All three series share this label, so their points line up.
                FuelChart.Series("LipidSeries").Points.AddXY(CDate(dt.Date).ToShortDateString & vbCrLf & (dt.ToString("h:mm tt")), row.Cells("LipidDataGridViewTextBoxColumn").Value)
                FuelChart.Series("GlucoseSeries").Points.AddXY(CDate(dt.Date).ToShortDateString & vbCrLf & (dt.ToString("h:mm tt")), row.Cells("GlucoseDataGridViewTextBoxColumn").Value)
                FuelChart.Series("RQSeries").Points.AddXY(CDate(dt.Date).ToShortDateString & vbCrLf & (dt.ToString("h:mm tt")), row.Cells("RQDataGridViewTextBoxColumn").Value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Chooses the action from the button's caption; any other caption does nothing.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Toolbar1_Button4.Click, _Toolbar1_Button3.Click, _Toolbar1_Button2.Click, _Toolbar1_Button1.Click
        Dim Button As ToolStripItem = CType(eventSender, ToolStripItem)
        Select Case Button.Text
            Case ("PDF")
                Call cmdPDF_Click()
            Case ("Fuel")
                currentGraphType = graphType.fuelGraph
                Call drawGraph()
            Case ("FEO2")
                currentGraphType = graphType.feO2Graph
                Call drawGraph()
            Case ("FECO2")
                currentGraphType = graphType.feCO2Graph
                Call drawGraph()
        End Select
    End Sub

    Private Sub cmdPDF_Click()
        ' The driver object is created through COM by its ProgID. It is set up before the save
        ' dialog opens, so a missing driver stops the export before any prompt.
        Dim PDF As CDIntfEx.CDIntfEx = CType(CreateObject("CDIntfEx.CDIntfEx"), CDIntfEx.CDIntfEx)
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Try
            PDF.DriverInit("ZENLEREX PDF Printer")
        Catch ex As Exception
            MsgBox("PDF Printer Not Available")
            Exit Sub
        End Try

        cDialogSave.Filter = "PDF Files (*.pdf) | *.pdf"
        cDialogSave.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Suggests a name made of surname, first name, "Comparison" and a yyyyMMddHHmm timestamp,
        ' so repeated exports rarely share a name.
        cDialogSave.FileName = frmClient.SNameTextBox.Text & "_" & frmClient.FNameTextBox.Text & "_" & "Comparison" & "_" & CDate(System.DateTime.Now).ToString("yyyyMMddHHmm") & ".pdf"
        If cDialogSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            ' Releases the driver set up above when the user cancels.
            PDF.DriverEnd()
            Exit Sub
        End If

        PDF.FontEmbedding = True
        PDF.SetDefaultConfig()
        ' The driver writes to the file chosen in the dialog.
        PDF.DefaultFileName = cDialogSave.FileName
        PDF.FileNameOptionsEx = 3
        PDF.EnablePrinter("Sample Licensee Ltd", "YOUR-PDF-LICENSE-KEY")
        Me.PrintForm1.PrinterSettings.PrinterName = "ZENLEREX PDF Printer"
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Landscape = True
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 10
        Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 10
        ' Prints the form in landscape to the PDF printer set up above. Afterwards the driver's
        ' file-name option is cleared and the driver is released.
        Me.PrintForm1.Print()
        PDF.FileNameOptions = 0
        PDF.DriverEnd()
    End Sub

    Public Sub DrawFeCO2Comparison()
        For Each s As DataVisualization.Charting.Series In FECO2Chart.Series
            s.Points.Clear()
        Next
        DataGridView1.Sort(DateTimeDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
        Dim dt As Date
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Selected And Not IsDBNull(row.Cells("FECO2DataGridViewTextBoxColumn").Value) Then
                dt = (CDate(row.Cells("DateTimeDataGridViewTextBoxColumn").Value))
                ' The stored value is divided by 100 before plotting, so a value of 350 is shown
                ' as 3.5.
                FECO2Chart.Series("FECO2Series").Points.AddXY(CDate(dt.Date).ToShortDateString & vbCrLf & (dt.ToString("h:mm tt")), CType(row.Cells("FECO2DataGridViewTextBoxColumn").Value / 100, Object))
            End If
        Next
    End Sub

    Public Sub DrawFeO2Comparison()
        For Each s As DataVisualization.Charting.Series In FEO2Chart.Series
            s.Points.Clear()
        Next
        DataGridView1.Sort(DateTimeDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)

        Dim dt As Date
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Selected And Not IsDBNull(row.Cells("FEO2DataGridViewTextBoxColumn").Value) Then
                dt = (CDate(row.Cells("DateTimeDataGridViewTextBoxColumn").Value))
                ' Scaled the same way as FECO2: a stored 2100 is plotted as 21.
                FEO2Chart.Series("FEO2Series").Points.AddXY(CDate(dt.Date).ToShortDateString & vbCrLf & (dt.ToString("h:mm tt")), CType(row.Cells("FEO2DataGridViewTextBoxColumn").Value / 100, Object))
            End If
        Next
    End Sub


    ''' <summary>
    ''' Only one chart is visible at a time. Case Else handles fuelGraph, so any other value also
    ''' falls back to the fuel chart.
    ''' </summary>
    Private Sub drawGraph()
        Select Case currentGraphType
            Case graphType.feCO2Graph
                FECO2Chart.Visible = True
                FEO2Chart.Visible = False
                FuelChart.Visible = False

                DrawFeCO2Comparison()
            Case graphType.feO2Graph
                FECO2Chart.Visible = False
                FEO2Chart.Visible = True
                FuelChart.Visible = False
                DrawFeO2Comparison()
            Case Else
                FECO2Chart.Visible = False
                FEO2Chart.Visible = False
                FuelChart.Visible = True
                Call drawFuelComparison()
        End Select
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Redraws so the chart follows the rows currently selected in the grid.
        Call drawGraph()
    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuelChart.Click

    End Sub

    Private Sub FECO2Chart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FECO2Chart.Click

    End Sub
End Class
