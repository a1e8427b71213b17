' Shows the rating of the selected test, handles sample selection, and writes results to CSV.
' UpdateResultText reads the current row of TestDataGridView and the client fields on frmClient.
' It rates each measurement into a band and writes the labels and text boxes. The three selection
' checkboxes and the recalc button all call calculateTestScore(True), so the score is rebuilt
' after any change to which raw samples are selected. The two export handlers open a file through
' ExportResultsSaveFileDialog. One writes the current test with its raw samples, and the other
' writes one summary line per selected test.
Imports System.ComponentModel

Imports System.Data.SqlClient

Partial Class frmResult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the result labels and rating boxes from the current test row. With no rows, or with a
    ''' non-numeric REP, it puts dashes in the labels, disables the toolbar and report, and returns
    ''' before any rating box is touched, so those boxes keep their earlier text.
    ''' </summary>
    Public Sub UpdateResultText()

        ' The name is built from frmClient each time, so it follows whatever client that form is
        ' showing when this runs.
        lbName.Text = "Name: " & frmClient.FNameTextBox.Text & " " & frmClient.SNameTextBox.Text

        ' With an empty grid there is no current row to read, so the method has to return before
        ' any cell access below.
        If TestDataGridView.RowCount = 0 Then
            Toolbar1.Enabled = False
            frmPractionerReport.Enabled = False
            lblREP.Text = "Energy Production (REP) : - kcal"
            lblRQS.Text = "RQ Score : -"
            lblOA.Text = "Oxygen Availability (FEO2) : - %"
            lblCDP.Text = "Carbon Dioxide Production : - %"
            lblBR.Text = "Breathing Rate : - breaths/min"
            lblBV.Text = "Breathing Volume : - Litres/breath"
            Toolbar1.Items(1).Enabled = False


            Exit Sub
        End If

        ' A REP cell that is not numeric, such as a database null for a test without enough
        ' samples, shows InsufficientSamplesLabel and leaves the figures as dashes.
        If Not IsNumeric(TestDataGridView.CurrentRow.Cells.Item("ResultREPCol").Value) Then
            InsufficientSamplesLabel.Show()
            Toolbar1.Enabled = False
            frmPractionerReport.Enabled = False
            lblREP.Text = "Energy Production (REP) : - kcal"
            lblRQS.Text = "RQ Score : -"
            lblOA.Text = "Oxygen Availability (FEO2) : - %"
            lblCDP.Text = "Carbon Dioxide Production : - %"
            lblBR.Text = "Breathing Rate : - breaths/min"
            lblBV.Text = "Breathing Volume : - Litres/breath"
            Toolbar1.Items(1).Enabled = False

            Exit Sub
        Else
            InsufficientSamplesLabel.Hide()
        End If

        InsufficientSamplesLabel.Hide()

        ' Re-enables the toolbar and report that an earlier empty or insufficient pass may have
        ' disabled.
        Toolbar1.Enabled = True
        frmPractionerReport.Enabled = True

        Dim lbl As Label
        Dim RMR As Short
        Dim REP As Integer
        Dim RQ As Double
        Dim FEO2, FEco2, BR, BV As Double

        Dim Gen As Integer
        ' Cell values are converted implicitly to the declared types, so REP becomes an Integer
        ' and RMR a Short before they are compared.
        RMR = TestDataGridView.CurrentRow.Cells.Item("ResultRMRCol").Value
        REP = TestDataGridView.CurrentRow.Cells.Item("ResultREPCol").Value
        RQ = TestDataGridView.CurrentRow.Cells.Item("ResultRQCol").Value
        FEO2 = TestDataGridView.CurrentRow.Cells.Item("ResultFEO2Col").Value
        FEco2 = TestDataGridView.CurrentRow.Cells.Item("ResultFECO2Col").Value
        BR = TestDataGridView.CurrentRow.Cells.Item("ResultBRCol").Value
        BV = TestDataGridView.CurrentRow.Cells.Item("ResultBVCol").Value
        ' SelectedIndex is -1 when no gender is chosen, and that value is written to txtGender as
        ' text.
        Gen = frmClient.combGender.SelectedIndex
        txtGender.Text = Gen.ToString

        lblREP.Text = "Energy Production (REP) : " & REP & " kcal"
        lbl = lblREP
        ' txtREP is cleared first, so a REP within 10% of RMR leaves it blank. For example, RMR
        ' 1500 gives limits of 1650 and 1350: REP 1700 is High, 1300 is Low, and 1400 stays blank.
        txtREP.Text = ""
        txtMeasuredRMR.Text = REP
        If REP > RMR * 1.1 Then
            txtREP.Text = "High"
        End If
        If REP < RMR * 0.9 Then
            txtREP.Text = "Low"
        End If

        lblRQS.Text = "RQ Score : " & RQ
        lbl = lblRQS
        ' The RQ bands cover every value: below 0.75 or above 0.95 is Poor, and 0.75 to 0.8
        ' inclusive is the best band. For example, 0.82 falls in the 0.8 to 0.85 test and gives
        ' Above Average.
        If RQ >= 0.75 And RQ <= 0.8 Then
            txtRQS.Text = RQ
            txtRQSR.Text = "High"
        End If
        If RQ > 0.8 And RQ <= 0.85 Then
            txtRQS.Text = RQ
            txtRQSR.Text = "Above Average"
        End If
        If RQ > 0.85 And RQ <= 0.9 Then
            txtRQS.Text = RQ
            txtRQSR.Text = "Average"
        End If
        If RQ > 0.9 And RQ <= 0.95 Then
            txtRQS.Text = RQ
            txtRQSR.Text = "Below Average"
        End If
        If RQ < 0.75 Or RQ > 0.95 Then
            txtRQS.Text = RQ
            txtRQSR.Text = "Poor"
        End If
        ' F2 rounds the label to two decimals, so 16.456 shows as 16.46. txtFEO2 gets the
        ' unformatted value.
        lblOA.Text = "Oxygen Availability (FEO2) : " & FEO2.ToString("F2") & " %"
        lbl = lblOA
        txtFEO2.Text = FEO2
        ' Lower exhaled oxygen rates higher, from High below 15 down to Poor above 18.
        If FEO2 < 15 Then
            txtOA.Text = "High"
        End If
        ' The bounds are inclusive at the top, so exactly 16 is Above Average and 16.01 is
        ' Average.
        If FEO2 >= 15 And FEO2 <= 16 Then
            txtOA.Text = "Above Average"
        End If
        If FEO2 > 16 And FEO2 <= 17 Then
            txtOA.Text = "Average"
        End If
        If FEO2 > 17 And FEO2 <= 18 Then
            txtOA.Text = "Below Average"
        End If
        If FEO2 > 18 Then
            txtOA.Text = "Poor"
        End If

        lblCDP.Text = "Carbon Dioxide Production : " & FEco2.ToString("F2") & " %"
        lbl = lblCDP
        txtFECO2.Text = FEco2
        ' Carbon dioxide is Poor at both ends (3 or less, or above 5), and the best band is
        ' above 4.5 up to 5.
        If FEco2 <= 3 Then
            txtCDP.Text = "Poor"
        End If
        If FEco2 > 3 And FEco2 <= 3.5 Then
            txtCDP.Text = "Below Average"
        End If
        ' For example, 4.0 is Average, 4.8 is Above Average, and 5.2 falls through to the last
        ' test as Poor.
        If FEco2 > 3.5 And FEco2 <= 4.5 Then
            txtCDP.Text = "Average"
        End If
        If FEco2 > 4.5 And FEco2 <= 5 Then
            txtCDP.Text = "Above Average"
        End If
        If FEco2 > 5 Then
            txtCDP.Text = "Poor"
        End If

        lblBR.Text = "Breathing Rate : " & BR.ToString("F2") & " breaths/min"
        lbl = lblBR
        txtBreathingRate.Text = BR
        ' Breathing rate is Poor at both ends, below 3 or above 20. The range 16 to 20 inclusive
        ' rates highest. For example, 12 breaths/min is Average and 18 is Above Average.
        If BR < 3 Then
            txtBR.Text = "Poor"
        End If
        If BR >= 3 And BR < 5 Then
            txtBR.Text = "Below Average"
        End If
        If BR >= 5 And BR < 16 Then
            txtBR.Text = "Average"
        End If
        If BR >= 16 And BR <= 20 Then
            txtBR.Text = "Above Average"
        End If
        If BR > 20 Then
            txtBR.Text = "Poor"
        End If

        lblBV.Text = "Breathing Volume : " & BV.ToString("F2") & " Litres/breath"
        txtExVol.Text = BV
        lbl = lblBV
        ' Larger volume rates higher. For example, 0.9 is High, 0.5 is Average and 0.2 is Poor.
        If BV > 0.85 Then
            txtBV.Text = "High"
        End If
        If BV > 0.65 And BV <= 0.85 Then
            txtBV.Text = "Above Average"
        End If
        If BV > 0.45 And BV <= 0.65 Then
            txtBV.Text = "Average"
        End If
        If BV > 0.35 And BV <= 0.45 Then
            txtBV.Text = "Below Average"
        End If
        If BV < 0.35 Then
            txtBV.Text = "Poor"
        End If
    End Sub

    ''' <summary>
    ''' Checking auto-select unchecks the other two boxes before selecting. Their handlers act only
    ''' on Checked, so unchecking them here does not start another recalculation.
    ''' </summary>
    Private Sub chkAutoSelect_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAutoSelect.CheckStateChanged
        If chkAutoSelect.CheckState = System.Windows.Forms.CheckState.Checked Then
            chkSelectAll.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkDeselectAll.CheckState = System.Windows.Forms.CheckState.Unchecked
            autoSelect()
            calculateTestScore(True)

        End If
    End Sub

    ''' <summary>
    ''' changeStatus runs before the other boxes are unchecked. Their handlers do nothing on
    ''' uncheck, so the score is recalculated once, with every sample selected.
    ''' </summary>
    Private Sub chkSelectAll_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSelectAll.CheckStateChanged
        If chkSelectAll.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' -1 is the numeric value of True in Visual Basic, so every raw row's user checkbox is
            ' set.
            changeStatus(-1)
            chkDeselectAll.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkAutoSelect.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    Private Sub chkDeselectAll_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDeselectAll.CheckStateChanged
        If chkDeselectAll.CheckState = System.Windows.Forms.CheckState.Checked Then
            changeStatus(0)
            chkSelectAll.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkAutoSelect.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Writes the same status into the user checkbox cell of every raw row. It then recalculates
    ''' once, after the loop, instead of once per row.
    ''' </summary>
    Private Sub changeStatus(ByVal Status As Short)
        Dim i As Short
        For i = 0 To RawDataDataGridView.RowCount - 1
            RawDataDataGridView.Rows(i).Cells("RawUserCheckBoxCol").Value = Status
        Next
        calculateTestScore(True)
    End Sub

    Private Sub TestBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited and EndEdit pushes the row into ZenlerexDataSet.
        ' Without them the pending edit would not be among the changes UpdateAll writes.
        Me.Validate()
        Me.TestBindingSource.EndEdit()
        ' UpdateAll sends the added, changed and deleted rows of ZenlerexDataSet to the database
        ' through the adapter manager.
        Me.TableAdapterManager.UpdateAll(ZenlerexDataSet)

    End Sub

    Private Sub ResultExportResultsBtn_Click(sender As System.Object, e As System.EventArgs) Handles ResultExportResultsBtn.Click

        ' Called with the current test's id before the file dialog opens, ahead of anything read
        ' from RawDataDataGridView.
        loadDataData(TestDataGridView.CurrentRow.Cells.Item("ResultTestIdCol").Value)

        ' The default name is surname_firstname_Result_ followed by the test time as
        ' yyyyMMdd_HHmm, so exports of different tests get different names.
        Dim defaultFilename As String = frmClient.SNameTextBox.Text & "_" & frmClient.FNameTextBox.Text & "_Result_" & CDate(TestDataGridView.CurrentRow.Cells.Item("ResultDateTimeCol").Value).ToString("yyyyMMdd_HHmm") & ".csv"
        ExportResultsSaveFileDialog.FileName = defaultFilename

        If ExportResultsSaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim sw As System.IO.StreamWriter
            Try
                ' False overwrites any existing file. If the file cannot be opened, a message is
                ' shown and nothing is written.
                sw = New System.IO.StreamWriter(ExportResultsSaveFileDialog.FileName, False)
            Catch ex As Exception
                MsgBox("Error accessing " & ExportResultsSaveFileDialog.FileName & "." & vbCrLf & ex.Message)
                Exit Sub
            End Try

            ' The header block has one name-value pair per line, taken from the current test row.
            ' Values are written as they stand, without quoting.
            sw.WriteLine("Name, " & frmClient.FNameTextBox.Text & " " & frmClient.SNameTextBox.Text)
            sw.WriteLine("Test Date, " & TestDataGridView.CurrentRow.Cells.Item("ResultDateTimeCol").Value)
            sw.WriteLine("Energy Production (REP), " & TestDataGridView.CurrentRow.Cells.Item("ResultREPCol").Value)
            sw.WriteLine("RQ Score, " & TestDataGridView.CurrentRow.Cells.Item("ResultRQCol").Value)
            sw.WriteLine("Oxygen Availability (FEO2), " & TestDataGridView.CurrentRow.Cells.Item("ResultFeO2Col").Value)
            sw.WriteLine("Carbon Dioxide Production, " & TestDataGridView.CurrentRow.Cells.Item("ResultFeCO2Col").Value)
            sw.WriteLine("Breathing Rate, " & TestDataGridView.CurrentRow.Cells.Item("ResultBRCol").Value)
            sw.WriteLine("Breathing Volume, " & TestDataGridView.CurrentRow.Cells.Item("ResultBVCol").Value)
            sw.WriteLine("Measurement Device ID, " & TestDataGridView.CurrentRow.Cells.Item("ResultMeasurementDeviceIDCol").Value)
            sw.WriteLine("Software Version, " & TestDataGridView.CurrentRow.Cells.Item("ResultSoftwareVersionCol").Value)
            sw.WriteLine("Firmware Version, " & TestDataGridView.CurrentRow.Cells.Item("ResultFirmwareVersionCol").Value)
            sw.WriteLine("Last CO2 Calibration Date, " & TestDataGridView.CurrentRow.Cells.Item("ResultLastCalibrationDateCol").Value)
            sw.WriteLine("Last CO2 Calibration: Temperature, " & TestDataGridView.CurrentRow.Cells.Item("ResultLastCalibrationTempCol").Value)
            sw.WriteLine("Last CO2 Calibration: Humidity, " & TestDataGridView.CurrentRow.Cells.Item("ResultLastCalibrationHumidityCol").Value)
            sw.WriteLine("Last CO2 Calibration: Barometric Pressure, " & TestDataGridView.CurrentRow.Cells.Item("ResultLastCalibrationBaroPressureCol").Value)
            sw.WriteLine("CO2 Sensor Zero Point, " & TestDataGridView.CurrentRow.Cells.Item("ResultCO2ZeroPointCol").Value)
            sw.WriteLine("O2 Autocalibration Constant, " & TestDataGridView.CurrentRow.Cells.Item("ResultO2CalibrationConstantCol").Value)
            sw.WriteLine("Flow Calibration Constant , " & TestDataGridView.CurrentRow.Cells.Item("ResultFlowCalibrationConstantCol").Value)
            sw.WriteLine("Ambient Sensor Chamber Temperature , " & TestDataGridView.CurrentRow.Cells.Item("ResultSensorChamberTempCol").Value)
            sw.WriteLine("Ambient Sensor Chamber Humidity , " & TestDataGridView.CurrentRow.Cells.Item("ResultSensorChamberHumidityCol").Value)
            sw.WriteLine()

            ' Sorting by time writes the raw samples in time order. The sort also changes the
            ' order shown in the grid.
            RawDataDataGridView.Sort(RawTimeCol, System.ComponentModel.ListSortDirection.Ascending)


            ' IsFirst stops a separator before the first field. Only visible columns are written,
            ' and each is headed by its DataPropertyName instead of its caption.
            Dim IsFirst As Boolean = True
            Dim col As Integer
            For col = 0 To RawDataDataGridView.Columns.Count - 1
                If RawDataDataGridView.Columns(col).Visible Then
                    If IsFirst Then
                        IsFirst = False
                    Else
                        sw.Write(", ")
                    End If

                    sw.Write(RawDataDataGridView.Columns(col).DataPropertyName)
                End If
            Next
            sw.WriteLine()

            ' The cell Visible check matches the column check above, so each value lines up under
            ' its header.
            For Each dr As DataGridViewRow In RawDataDataGridView.Rows
                IsFirst = True
                For col = 0 To dr.Cells.Count - 1
                    If dr.Cells(col).Visible Then
                        If IsFirst Then
                            IsFirst = False
                        Else
                            sw.Write(", ")
                        End If

                        sw.Write(dr.Cells(col).Value)
                    End If
                Next col
                sw.WriteLine()
            Next dr

            ' Close flushes the buffered text to disk. Without it, the end of the file could be
            ' lost.
            sw.Close()

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the score from the current sample selection without changing which samples are
    ''' selected.
    ''' </summary>
    Private Sub RecalcButton_Click(sender As System.Object, e As System.EventArgs) Handles RecalcButton.Click
        calculateTestScore(True)
    End Sub

    ''' <summary>
    ''' Returns weight and height through its ByRef arguments. It starts from the frmClient text
    ''' boxes and, when the test row is flagged as having anthropometric data, prefers the row's own
    ''' values. It falls back to the previous anthropometric record before the test time, and then
    ''' to the client values.
    ''' </summary>
    Private Sub GetLatestWeightHeight(ByRef weight As Double, ByRef height As Double)
        weight = frmClient.WeightTextBox.Text
        height = frmClient.HeightTextBox.Text
        ' The flag cell is read as a Boolean. When it is false, both results stay at the client
        ' form values.
        If TestDataGridView.CurrentRow.Cells.Item("ResultAnthropometricDataCol").Value Then
            Try
                weight = TestDataGridView.CurrentRow.Cells.Item("ResultWeightCol").Value
            Catch ex As Exception
                ' Reached when the row's weight cannot be converted, for example when the cell
                ' holds a database null.
                Dim clientId As String = TestDataGridView.CurrentRow.Cells.Item("ResultClientIdCol").Value
                Dim resultDateTime As Date = TestDataGridView.CurrentRow.Cells.Item("ResultDateTimeCol").Value
                Dim preData As System.Data.DataRow
                ' Passes the client id and the test time, and gets back any earlier record in
                ' preData.
                frmAnthropometric.FindPreviousAnthropometricData(clientId, resultDateTime, preData)

                ' With no earlier record found, weight keeps the frmClient value set at the top.
                If Not IsNothing(preData) Then
                    Try
                        weight = preData.Item("Weight")
                    Catch ex1 As Exception
                        weight = frmClient.WeightTextBox.Text
                    End Try
                End If
            End Try
        End If
        ' Height follows the same steps as weight, with its own lookup of the earlier record.
        If TestDataGridView.CurrentRow.Cells.Item("ResultAnthropometricDataCol").Value Then
            Try
                height = TestDataGridView.CurrentRow.Cells.Item("ResultHeightCol").Value
            Catch ex As Exception
                Dim clientId As String = TestDataGridView.CurrentRow.Cells.Item("ResultClientIdCol").Value
                Dim resultDateTime As Date = TestDataGridView.CurrentRow.Cells.Item("ResultDateTimeCol").Value
                Dim preData As System.Data.DataRow
                frmAnthropometric.FindPreviousAnthropometricData(clientId, resultDateTime, preData)

                If Not IsNothing(preData) Then
                    Try
                        height = preData.Item("Height")
                    Catch ex1 As Exception
                        height = frmClient.HeightTextBox.Text
                    End Try
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes one CSV line for each selected test row, after a name line and a single header row.
    ''' </summary>
    Private Sub ResultExportMultiBtn_Click(sender As System.Object, e As System.EventArgs) Handles ResultExportMultiBtn.Click
        Dim currentTestDate As Date = TestDataGridView.CurrentRow.Cells.Item("ResultDateTimeCol").Value

        ' The default name uses the current time, not a test time, because the file can hold
        ' several tests.
        Dim defaultFilename As String = frmClient.SNameTextBox.Text & "_" & frmClient.FNameTextBox.Text & "_Multiple_" & DateTime.Now.ToString("yyyyMMddHHmm") & ".csv"
        ExportResultsSaveFileDialog.FileName = defaultFilename

        If ExportResultsSaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim sw As System.IO.StreamWriter
            Try
                sw = New System.IO.StreamWriter(ExportResultsSaveFileDialog.FileName, False)
            Catch ex As Exception
                MsgBox("Error accessing " & ExportResultsSaveFileDialog.FileName & "." & vbCrLf & ex.Message)
                Exit Sub
            End Try

            sw.WriteLine("Name, " & frmClient.FNameTextBox.Text & " " & frmClient.SNameTextBox.Text)
            sw.WriteLine()

            ' Each header name ends with a comma, and each data field below does too. Both lines
            ' end with a trailing comma, so their field counts stay equal.
            sw.Write("DateTime,")
            sw.Write("REP,")
            sw.Write("RQ,")
            sw.Write("FEO2,")
            sw.Write("FECO2,")
            sw.Write("BR,")
            sw.Write("BV,")
            sw.Write("PractitionerSummary,")
            sw.Write("MeasurementDeviceID,")
            sw.Write("SoftwareVersion,")
            sw.Write("FirmwareVersion,")
            sw.Write("LastCalibrationDate,")
            sw.Write("LastCalibrationTemp,")
            sw.Write("LastCalibrationHumidity,")
            sw.Write("LastCalibrationBaroPressure,")
            sw.Write("CO2ZeroPoint,")
            sw.Write("O2CalibrationConstant,")
            sw.Write("FlowCalibrationConstant,")
            sw.Write("SensorChamberTemp,")
            sw.Write("SensorChamberHumidity,")
            sw.Write("Height,")
            sw.Write("Weight,")
            sw.Write("WaistCircumference,")
            sw.Write("HipCircumference,")
            sw.Write("LeftThigh,")
            sw.Write("RightThigh,")
            sw.Write("LeftmidBicep,")
            sw.Write("RightMidBicep,")
            sw.Write("BodyFat,")
            sw.Write("BodyFatPercent,")
            sw.Write("ActiveTissueMass,")
            sw.Write("ActiveTissueMassPercent,")
            sw.Write("Hydration,")
            sw.Write("TotalBodyNumber,")
            sw.Write("NeckCircumference,")
            sw.Write("WaistToHipRatio,")
            sw.Write("FastingPeriod,")

            sw.WriteLine()


            ' Only selected rows are written, so a single selected row gives a one-test file.
            For Each dr As DataGridViewRow In TestDataGridView.SelectedRows()
                sw.Write(dr.Cells.Item("ResultDateTimeCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultREPCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultRQCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultFeO2Col").Value & ",")
                sw.Write(dr.Cells.Item("ResultFeCO2Col").Value & ",")
                sw.Write(dr.Cells.Item("ResultBRCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultBVCol").Value & ",")

                ' A missing practitioner summary is written as an empty field.
                If IsDBNull(dr.Cells.Item("ResultPractitionerCol").Value) Then
                    sw.Write(",")
                Else
                    ' The summary is quoted, with inner quotes doubled and line breaks turned into
                    ' a pipe, so it stays one field on one line. For example, say "rest" becomes
                    ' "say ""rest""".
                    sw.Write("""" & Replace(Replace(dr.Cells.Item("ResultPractitionerCol").Value, """", """"""), vbCrLf, "|") & """" & ",")
                End If

                sw.Write(dr.Cells.Item("ResultMeasurementDeviceIDCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultSoftwareVersionCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultFirmwareVersionCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLastCalibrationDateCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLastCalibrationTempCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLastCalibrationHumidityCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLastCalibrationBaroPressureCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultCO2ZeroPointCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultO2CalibrationConstantCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultFlowCalibrationConstantCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultSensorChamberTempCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultSensorChamberHumidityCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultHeightCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultWeightCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultWaistCircumferenceCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultHipCircumferenceCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLeftThighCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultRightThighCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultLeftmidBicepCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultRightMidBicepCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultBodyFatCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultBodyFatPercentCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultActiveTissueMassCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultActiveTissueMassPercentCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultHydrationCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultTotalBodyNumberCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultNeckCircumferenceCol").Value & ",")
                sw.Write(dr.Cells.Item("ResultWaistToHipRatioCol").Value & ",")
                ' The field order here must match the header names written above, one for one.
                sw.Write(dr.Cells.Item("ResultFastingPeriodCol").Value & ",")
                sw.WriteLine()
            Next dr

            sw.WriteLine()

            ' Closing flushes the file. The blank line before it ends the data block.
            sw.Close()

        End If

    End Sub

End Class
