' Shows the current client's tests in a grid, works out and stores each test's gas-exchange
' results, and runs the result toolbar actions. Load fills the measurement table and filters tests
' by the client id in frmClient. Activated reloads the test list when frmClient raises
' ChangedClientFlag, selects the last test and calls TestDataGridView_CellClick by hand. For a
' long enough test id, CellClick runs calculateTestScore, which uses loadDataData and autoSelect
' to mark samples, averages the marked ones, writes the averages into the current test row and
' saves ZenlerexDataSet through TableAdapterManager. AdminModeLabel.Visible serves as the
' admin-mode flag that Activated reads.
Imports System.Data.OleDb
Imports zenlerex.modDeclaration

Partial Friend Class frmResult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the admin controls, but move and delete are enabled only when the test grid has at
    ''' least one row, so they are never usable on an empty list.
    ''' </summary>
    Public Sub enterAdminMode()
        AdminModeLabel.Visible = True
        ResultMovebtn.Visible = True
        ResultDeletebtn.Visible = True
        'check for rows if no rows disable move/ delete buttons
        If TestDataGridView.RowCount <= 0 Then
            ResultMovebtn.Enabled = False
            ResultDeletebtn.Enabled = False
        Else
            ResultMovebtn.Enabled = True
            ResultDeletebtn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the admin controls and leaves them enabled; because the label is hidden, Activated
    ''' will no longer re-enable move and delete.
    ''' </summary>
    Public Sub enterUserMode()
        AdminModeLabel.Visible = False
        ResultMovebtn.Enabled = True
        ResultMovebtn.Visible = False
        ResultDeletebtn.Enabled = True
        ResultDeletebtn.Visible = False
    End Sub
    Private Sub frmResult_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' KeyPreview lets frmResult_KeyPress see keystrokes before the focused child control does.
        KeyPreview = True
        Me.Dock = DockStyle.Fill
        ' The reload runs only when frmClient has a current row with a non-null gender, but the
        ' flag is cleared either way, so a skipped reload is not retried on the next activation.
        If My.Forms.frmClient.ChangedClientFlag Then 'If user changed client value in client form then refresh screen
            If Not IsNothing(My.Forms.frmClient.ClientDataGridView.CurrentRow) AndAlso Not IsDBNull(My.Forms.frmClient.ClientDataGridView.CurrentRow.Cells("ClientGenderCol").Value) Then
                Call loadTestList(My.Forms.frmClient.ClientDataGridView.CurrentRow.Cells("ClientClientIdCol").Value)
            End If
            My.Forms.frmClient.ChangedClientFlag = False
        End If
        ' With no tests, the client name is still shown and every action that needs a selected
        ' test is disabled.
        If TestDataGridView.RowCount <= 0 Then 'If no tests to display, then disable ordering and selection functions
            lbName.Text = "Name: " + My.Forms.frmClient.FNameTextBox.Text + " " + My.Forms.frmClient.SNameTextBox.Text
            ResultExportResultsBtn.Enabled = False
            txtPractitionerSummary.Enabled = False
            ResultSaveBtn.Enabled = False
            ResultMovebtn.Enabled = False
            ResultDeletebtn.Enabled = False
        Else
            If AdminModeLabel.Visible Then
                ResultMovebtn.Enabled = True
                ResultDeletebtn.Enabled = True
            End If
            ResultSaveBtn.Enabled = True
            ResultExportResultsBtn.Enabled = True
            txtPractitionerSummary.Enabled = True

            ' Setting CurrentCell (column 2 of the last row) moves the current row; CellClick is
            ' then called by hand because a programmatic change does not raise CellClick, and the
            ' handler reads neither argument, so Nothing is passed.
            TestDataGridView.CurrentCell = TestDataGridView(2, TestDataGridView.RowCount - 1)
            TestDataGridView.CurrentCell.Selected = True
            TestDataGridView_CellClick(Nothing, Nothing)

            ' buildReport runs only after the last test has been made current and its results
            ' refreshed.
            buildReport()
        End If
    End Sub

    ''' <summary>
    ''' Scans every row, so when several rows match, the last match becomes current; with no match
    ''' it falls back to the last row. Example: five rows where rows 1 and 3 match gives row 3; no
    ''' match gives row 4. The grid must hold at least one row.
    ''' </summary>
    Public Sub selectByTestId(ByVal testId As String)
        Dim row As Integer
        Dim targetRow As Integer = TestDataGridView.RowCount - 1
        TestDataGridView.ClearSelection()
        For row = 0 To TestDataGridView.RowCount - 1
            ' Each matching row's practitioner cell is also highlighted, so more than one row can
            ' show as selected.
            If TestDataGridView.Rows(row).Cells("ResultTestIdCol").Value = testId Then
                TestDataGridView.Rows(row).Cells("ResultPractitionerCol").Selected = True
                targetRow = row
            End If
        Next row
        TestDataGridView.CurrentCell = TestDataGridView(2, targetRow)
        TestDataGridView.CurrentCell.Selected = True
        TestDataGridView_CellClick(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Character code 12 toggles between frmDebug1 and the pair frmPractionerReport and frmInfo, so
    ''' only one side is visible at a time; every other key passes through.
    ''' </summary>
    Private Sub frmResult_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 12
                If frmDebug1.Visible Then
                    frmDebug1.Visible = False
                    frmPractionerReport.Visible = True
                    frmInfo.Visible = True
                Else
                    frmDebug1.Visible = True
                    frmPractionerReport.Visible = False
                    frmInfo.Visible = False
                End If
            Case Else
                ' No action.
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            'Discard the key stroke.
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Toolbar image indices do not follow button order: Questionnaire takes image 1 and Save takes
    ''' image 0.
    ''' </summary>
    Private Sub frmResult_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ResultSaveBtn.Image = ImageListResultMenu.Images(0)
        ResultPrintPatientBtn.Image = ImageListResultMenu.Images(2)
        ResultPrintPractitionerBtn.Image = ImageListResultMenu.Images(3)
        ResultComparisonBtn.Image = ImageListResultMenu.Images(4)
        ResultQuestionnaireBtn.Image = ImageListResultMenu.Images(1)

        ' The whole measurement table is loaded here; the test table itself is filled later by
        ' loadTestList.
        Me.ZenleRexMeasurementsTableAdapter.Fill(Me.ZenlerexDataSet.ZenleRexMeasurements)
        TestBindingSource.Filter = "ClientId = '" & My.Forms.frmClient.ClientIdTextBox.Text & "'"
        TestDataGridView_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' One handler serves six toolbar buttons and picks a branch by the button's Text, so changing
    ''' a caption changes which branch runs.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ResultQuestionnaireBtn.Click, ResultPrintPatientBtn.Click, ResultPrintPractitionerBtn.Click, ResultSaveBtn.Click, ResultComparisonBtn.Click, ResultAnthropometricBtn.Click
        Dim Button As ToolStripItem = eventSender
        Dim Response As System.Windows.Forms.DialogResult
        Dim row As zenlerexDataSet.TestRow
        Select Case Button.Text
            Case "Save"
                ' EndEdit commits the grid's pending row edit into the DataSet; without it
                ' UpdateAll would not write the current row's changes. (Mono's Validate does nothing.)
                Me.ValidateChildren()
                Me.TestBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(ZenlerexDataSet)
                ResultSaveBtn.Enabled = False
            Case "Questionnaire"
                ' Pending edits are saved before the prompt, so they are written even when the
                ' user answers No.
                TestBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(ZenlerexDataSet)
                Response = MessageBox.Show("Have you entered all Anthropometric Data?" & vbCrLf & "click Yes to proceed to the Questionnaires or No to return.", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Response = DialogResult.No Then 'User clicked cancel.
                    Exit Sub
                End If
                My.Forms.frmResultQuestionnaire.ShowDialog()
            Case "Client Print"
                ' Both print buttons open the same frmCoverLetter dialog; they differ only in the
                ' practitioner flag, whether its first toolbar item is enabled and, for the
                ' practitioner copy, a cleared CheckState.
                My.Forms.frmCoverLetter.Toolbar1.Items(0).Enabled = False
                My.Forms.frmCoverLetter.practitioner = False
                My.Forms.frmCoverLetter.ShowDialog()

            Case "Practitioner Print"
                My.Forms.frmCoverLetter.Toolbar1.Items(0).Enabled = True
                My.Forms.frmCoverLetter.practitioner = True
                My.Forms.frmCoverLetter.CheckState = False
                My.Forms.frmCoverLetter.ShowDialog()

            Case "Comparison"
                My.Forms.frmComparison.Text = "Comparison - " & My.Forms.frmClient.FNameTextBox.Text & " " & My.Forms.frmClient.SNameTextBox.Text
                My.Forms.frmComparison.ShowDialog()
            Case "Anthropometric"
                Try
                    ' DataBoundItem is a DataRowView whose Row is cast to a TestRow; any failure
                    ' here, such as no current row, shows a message and stops before the dialog
                    ' opens.
                    row = TestDataGridView.CurrentRow.DataBoundItem.Row
                Catch ex As Exception
                    MsgBox("Internal error opening anthropometric data")
                    Exit Sub
                End Try
                My.Forms.frmAnthropometric.InitialiseAndOpen(row)
                ' forceRecalc True makes calculateTestScore recompute and save even though
                ' ResultRMRCol already holds a number.
                Call calculateTestScore(True)
        End Select
    End Sub

    ''' <summary>
    ''' The filter is taken from frmClient's ClientIdTextBox, then the test table is refilled; a
    ''' fill error is shown and the method carries on with whatever the table holds.
    ''' </summary>
    Public Sub loadTestList(ByVal ClientId As String)
        TestBindingSource.Filter = "ClientId = '" & My.Forms.frmClient.ClientIdTextBox.Text & "'" 'select tests which are currently being viewed
        Try
            TestTableAdapter.Fill(ZenlerexDataSet.Test)
        Catch ex As Exception
            MsgBox("Database access error" & vbCrLf & "Is database from older ZenleRex software version?  If so please run database update tool." & vbCrLf & ex.Message)
        End Try
        ' Refreshes the panels for the current test after the refill.
        TestDataGridView_CellClick(Nothing, Nothing)
        If TestDataGridView.RowCount > 0 Then 'If no tests to display, then disable ordering and selection functions
            ResultComparisonBtn.Enabled = True
        Else
            ResultComparisonBtn.Enabled = False
            ' With no tests, every result label falls back to a dash placeholder and the
            ' practitioner summary is cleared so nothing from the previous client stays on screen.
            lblREP.Text = "Energy Production (REP) : - kcal"
            lblRQS.Text = "RQ Score : -"
            lblOA.Text = "Oxygen Availability (FEO2) : - %"
            lblCDP.Text = "Carbon Dioxide Production : - %"
            lblBR.Text = "Breathing Rate : - breaths/min"
            lblBV.Text = "Breathing Volume : - Litres/breath"
            txtPractitionerSummary.Text = ""
            ResultQuestionnaireBtn.Enabled = False
            ResultPrintPatientBtn.Enabled = False
            ResultPrintPractitionerBtn.Enabled = False
            ResultAnthropometricBtn.Enabled = False
            InsufficientSamplesLabel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Any change enables Save, including the programmatic text set in TestDataGridView_CellClick,
    ''' which is why that method disables Save again afterwards.
    ''' </summary>
    Private Sub txtPractitionerSummary_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPractitionerSummary.TextChanged
        ResultSaveBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Does nothing for an empty grid or a test id of six characters or fewer, so the panels keep
    ''' their previous content in those cases.
    ''' </summary>
    Public Sub TestDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TestDataGridView.CellClick
        If TestDataGridView.RowCount > 0 Then
            Dim TestId As String = TestDataGridView.CurrentRow.Cells("ResultTestIdCol").Value
            ResultComparisonBtn.Enabled = True
            If Len(TestId) > 6 Then
                Cursor.Current = Cursors.WaitCursor
                chkDeselectAll.CheckState = CheckState.Unchecked
                chkSelectAll.CheckState = CheckState.Unchecked
                ' calculateTestScore sets ResultQuestionnaireBtn.Enabled to True, so the check
                ' below reduces to the length test.
                Call calculateTestScore()
                ResultAnthropometricBtn.Enabled = True
                ResultPrintPatientBtn.Enabled = False
                ResultPrintPractitionerBtn.Enabled = False
                ' Both print buttons are enabled only when the trimmed questionnaire value is
                ' exactly 77 characters long; a 76-character value leaves them disabled.
                If Not IsDBNull(TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value) Then
                    Dim nExists As Integer = Len(Trim(TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value))
                    If nExists = 77 And ResultQuestionnaireBtn.Enabled Then
                        ResultPrintPatientBtn.Enabled = True
                        ResultPrintPractitionerBtn.Enabled = True
                    End If
                End If
                If Not IsDBNull(TestDataGridView.CurrentRow.Cells("ResultPractitionerCol").Value) Then
                    txtPractitionerSummary.Text = TestDataGridView.CurrentRow.Cells("ResultPractitionerCol").Value
                Else
                    txtPractitionerSummary.Text = ""
                End If
                ' Save is switched off after the summary is loaded, undoing the enable raised by
                ' TextChanged, so a freshly loaded test does not look unsaved.
                ResultSaveBtn.Enabled = False
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks each measurement row as used (1) or not (0) in two passes. The first pass collects the
    ''' rows that survive the optional time cutoff and sets each limit to the mean plus or minus
    ''' 1.25 standard deviations. Example: an FeCO2 mean of 4.0 with SD 0.4 gives 3.5 to 4.5. The
    ''' second pass marks a row 0 when it falls outside any enabled limit or before the cutoff.
    ''' </summary>
    Private Sub autoSelect()
        Dim samples As Integer
        Dim FeCO2(), FeO2(), BreathVol(), breathRate() As Double
        Dim avgFeO2, avgBV, avgRR, avgFeCO2 As Double
        Dim RR, curFeO2, curFeCO2 As Double
        Dim SDFeCO2, SDFeO2, SDBV, SDRR As Double
        Dim time As Double
        Dim i As Short
        Dim rowCt As Integer
        Dim SampleOK As Boolean
        Dim BV As Double

        rowCt = RawDataDataGridView.RowCount
        If rowCt <= 0 Then Exit Sub

        ' If the time cutoff drops every row, the arrays keep these rowCt+1 zero entries, and the
        ' statistics are taken over them.
        ReDim FeCO2(rowCt), FeO2(rowCt), BreathVol(rowCt), breathRate(rowCt)

        samples = 0
        For i = 0 To rowCt - 1 Step 1
            time = RawDataDataGridView.Rows(i).Cells("RawTimeCol").Value
            ' GoTo skips the copy and the counter, so only rows at or after the cutoff time enter
            ' the arrays.
            If chkTime.CheckState = CheckState.Checked And time < txtTimeRemove.Text Then GoTo newreading
            ' Growing each array to exactly samples+1 makes its final length equal the number of
            ' kept rows, so mean and StandardDeviation see no trailing empty slots.
            ReDim Preserve FeCO2(samples), FeO2(samples), BreathVol(samples), breathRate(samples)
            FeCO2(samples) = RawDataDataGridView.Rows(i).Cells("RawFECO2Col").Value
            FeO2(samples) = RawDataDataGridView.Rows(i).Cells("RawFEO2Col").Value
            BreathVol(samples) = RawDataDataGridView.Rows(i).Cells("RawVolExCol").Value
            breathRate(samples) = RawDataDataGridView.Rows(i).Cells("RawRRCol").Value
            samples = samples + 1
newreading:
        Next i

        SDFeCO2 = StandardDeviation(FeCO2)
        SDFeO2 = StandardDeviation(FeO2)
        SDBV = StandardDeviation(BreathVol)
        SDRR = StandardDeviation(breathRate)

        avgFeCO2 = mean(FeCO2)
        avgFeO2 = mean(FeO2)
        avgBV = mean(BreathVol)
        avgRR = mean(breathRate)

        Dim FactorCount As Double
        FactorCount = 1.25

        ' The limits go into text boxes, and the second pass reads them back with CDbl, so the
        ' values pass through a string conversion.
        txtFeCO2min.Text = avgFeCO2 - SDFeCO2 * FactorCount
        txtFeCO2max.Text = avgFeCO2 + SDFeCO2 * FactorCount

        txtFeO2min.Text = avgFeO2 - SDFeO2 * FactorCount
        txtFeO2max.Text = avgFeO2 + SDFeO2 * FactorCount

        txtExVolmin.Text = avgBV - SDBV * FactorCount
        txtExVolmax.Text = avgBV + SDBV * FactorCount

        txtRRmin.Text = avgRR - SDRR * FactorCount
        txtRRmax.Text = avgRR + SDRR * FactorCount


        For i = 0 To rowCt - 1 Step 1
            BV = RawDataDataGridView.Rows(i).Cells("RawVolExCol").Value
            curFeO2 = RawDataDataGridView.Rows(i).Cells("RawFEO2Col").Value
            curFeCO2 = RawDataDataGridView.Rows(i).Cells("RawFECO2Col").Value
            RR = RawDataDataGridView.Rows(i).Cells("RawRRCol").Value
            time = RawDataDataGridView.Rows(i).Cells("RawTimeCol").Value
            SampleOK = True
            ' When auto-select is unchecked, every row is marked 1, including rows before the time
            ' cutoff.
            If chkAutoSelect.CheckState = CheckState.Checked Then
                If chkExVol.CheckState = CheckState.Checked And (BV < CDbl(txtExVolmin.Text) Or BV > CDbl(txtExVolmax.Text)) Then
                    SampleOK = False
                End If
                If chkFeCO2.CheckState = CheckState.Checked And (curFeCO2 < CDbl(txtFeCO2min.Text) Or curFeCO2 > CDbl(txtFeCO2max.Text)) Then
                    SampleOK = False
                End If
                If chkFeO2.CheckState = CheckState.Checked And (curFeO2 < CDbl(txtFeO2min.Text) Or curFeO2 > CDbl(txtFeO2max.Text)) Then
                    SampleOK = False
                End If
                If chkRR.CheckState = CheckState.Checked And (RR < CDbl(txtRRmin.Text) Or RR > CDbl(txtRRmax.Text)) Then
                    SampleOK = False
                End If
                ' The cutoff is checked again here because the second pass walks every row,
                ' including those the first pass skipped.
                If chkTime.CheckState = CheckState.Checked And time < CDbl(txtTimeRemove.Text) Then
                    SampleOK = False
                End If
            End If
            If SampleOK Then
                RawDataDataGridView.Rows(i).Cells("RawUserCheckBoxCol").Value = 1
            Else
                RawDataDataGridView.Rows(i).Cells("RawUserCheckBoxCol").Value = 0
            End If
        Next i
    End Sub
    ''' <summary>
    ''' The filter restricts the bound raw-data grid to one test; the fill reloads the whole
    ''' measurement table under that filter.
    ''' </summary>
    Public Sub loadDataData(ByVal TestId As String)
        ZenleRexMeasurementsBindingSource.Filter = "TestId = '" & TestId & "'"
        ZenleRexMeasurementsTableAdapter.Fill(ZenlerexDataSet.ZenleRexMeasurements)
    End Sub
    ''' <summary>
    ''' Recomputes only when forced or when ResultRMRCol is not numeric, so results are worked out
    ''' once and kept in the test row; in either case it enables the questionnaire button and,
    ''' unless no samples are selected, ends with UpdateResultText.
    ''' </summary>
    Public Sub calculateTestScore(Optional ByVal forceRecalc As Boolean = False)
        '3 scenarios when this gets called
        '1. first entry into test (after imported tests)
        'Need to calculate all tests and assign results to cells
        'Need to do this ...
        '   always in first run, and ...
        '   1. UI entering track1 with gender, 2 weight and 3height, 9 female hormone status
        '1a. In UI tests result when height, track 1, 2 available, gender,
        '2. After autoselect, 
        '3. after change of raw data record
        'do not calculate when
        '   1. reentering UI
        '   2. PRE UI start up
        '   3. POST print test result (better to remove from print function)
        Dim f_AGE As Short
        Dim predRMR, GLC_PCT, LPD_PCT As Short
        Dim REP As Integer
        Dim RQ_Score As Double
        Dim respQuot() As Double
        Dim RR_SPO2() As Double
        Dim breathRate() As Double
        Dim respQuotinfo() As TestResultType ' No need to use GetTestResultInfo as already populate test table with info
        Dim NPoints As Short
        Dim AvFeO2 As Double
        Dim AvFeCO2 As Double
        Dim AvRR As Double
        Dim AvgBV As Double
        Dim i As Short
        Dim tsDOB As Date, tsTEST_DATE As Date
        Dim gasOnly() As GasExchangeType
        ResultQuestionnaireBtn.Enabled = True

        If forceRecalc Or Not IsNumeric(TestDataGridView.CurrentRow.Cells("ResultRMRCol").Value) Then
            'REP score
            tsDOB = My.Forms.frmClient.DOBDateTimePicker.Value
            tsTEST_DATE = TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value
            ' Age is taken at the test date, not today, so a test keeps its own predicted RMR.
            f_AGE = CalculateAgeAsOfDate(tsDOB, tsTEST_DATE)

            Dim CurrentHeight As Double
            Dim CurrentWeight As Double
            'Find the latest default weight and height information for the client
            GetLatestWeightHeight(CurrentHeight, CurrentWeight)
            predRMR = predictedRMR(My.Forms.frmClient.combGender.SelectedIndex, CurrentHeight, CurrentWeight, f_AGE)

            Call loadDataData(TestDataGridView.CurrentRow.Cells("ResultTestIdCol").Value) ' load all samples for current test
            chkSelectAll.CheckState = CheckState.Unchecked
            chkDeselectAll.CheckState = CheckState.Unchecked
            ' Auto-select is forced on so that autoSelect applies the limits rather than marking
            ' every row.
            chkAutoSelect.CheckState = CheckState.Checked 'auto select
            Call autoSelect()            ' autoselect to work out which ones to use

            ' NPoints holds the last index used, so -1 after the loop means no row was selected.
            NPoints = -1

            For i = 0 To RawDataDataGridView.RowCount - 1 ' Grid index to data
                ' The checkbox value written by autoSelect is read as a Boolean: 1 includes the
                ' row, 0 skips it.
                If RawDataDataGridView.Rows(i).Cells("RawUserCheckBoxCol").Value Then
                    NPoints = NPoints + 1
                    ReDim Preserve respQuot(NPoints), RR_SPO2(NPoints), respQuotinfo(NPoints), breathRate(NPoints)
                    ' RR_SPO2 collects the FeCO2 column and respQuot the FeO2 column; the per-row
                    ' RQ, kcal and volume values go into respQuotinfo for GasExchange.
                    RR_SPO2(NPoints) = RawDataDataGridView.Rows(i).Cells("RawFECO2Col").Value
                    respQuot(NPoints) = RawDataDataGridView.Rows(i).Cells("RawFEO2Col").Value
                    breathRate(NPoints) = RawDataDataGridView.Rows(i).Cells("RawRRCol").Value
                    respQuotinfo(NPoints).RQ = RawDataDataGridView.Rows(i).Cells("RawRQCol").Value
                    respQuotinfo(NPoints).MRMR = RawDataDataGridView.Rows(i).Cells("RawkCalCol").Value
                    respQuotinfo(NPoints).Breath = RawDataDataGridView.Rows(i).Cells("RawVolExCol").Value
                End If
            Next i

            ' With no selected samples, only the predicted RMR is stored and saved; the other
            ' result cells keep their old values and UpdateResultText is skipped.
            If NPoints = -1 Then
                'none selected so store the predicted value only
                TestDataGridView.CurrentRow.Cells("ResultRMRCol").Value = predRMR
                Me.Validate()
                Me.TestBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(ZenlerexDataSet)
                Exit Sub
            End If

            'call gas exchange equations REP, RQ, DiffO2, DiffCO2
            gasOnly = GasExchange(respQuotinfo) ' returns ABS
            ' Entries 0, 1 and 3 of the GasExchange result are read as the RQ, REP and
            ' breath-volume means.
            REP = CInt(gasOnly(1).mean) 'at std temp & pressure (STP)
            RQ_Score = Math.Round(gasOnly(0).mean, 2) 'keep as a number
            ' RQ is rounded to two decimals and floored at 0 before it is stored and used for
            ' glucose.
            If RQ_Score < 0 Then RQ_Score = 0
            AvFeO2 = mean(respQuot)
            AvFeCO2 = mean(RR_SPO2)
            AvRR = mean(breathRate)
            AvgBV = gasOnly(3).mean

            'set various variables which can only be defined during a calculate test score.
            txtHeight.Text = My.Forms.frmClient.HeightTextBox.Text
            TestDataGridView.CurrentRow.Cells("ResultRMRCol").Value = predRMR
            TestDataGridView.CurrentRow.Cells("ResultREPCol").Value = REP
            TestDataGridView.CurrentRow.Cells("ResultRQCol").Value = RQ_Score
            TestDataGridView.CurrentRow.Cells("ResultFEO2Col").Value = AvFeO2
            TestDataGridView.CurrentRow.Cells("ResultFECO2Col").Value = AvFeCO2
            TestDataGridView.CurrentRow.Cells("ResultBRCol").Value = AvRR
            TestDataGridView.CurrentRow.Cells("ResultBVCol").Value = AvgBV

            'update glucose and lipids
            GLC_PCT = Math.Round(Math.Round(modFunction.getGlucose(RQ_Score), 1))
            If GLC_PCT < 0 Then
                GLC_PCT = 0
            ElseIf GLC_PCT > 100 Then
                GLC_PCT = 100
            End If
            TestDataGridView.CurrentRow.Cells("ResultGlucoseCol").Value = GLC_PCT
            LPD_PCT = 100 - GLC_PCT
            TestDataGridView.CurrentRow.Cells("ResultLipidCol").Value = LPD_PCT
            ' Validate and EndEdit commit the cell edits into the DataSet before UpdateAll writes
            ' them to the database.
            Me.Validate()
            Me.TestBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(ZenlerexDataSet)
        End If

        ' Runs whether or not a recalculation happened, so the labels always reflect the current
        ' test row.
        UpdateResultText()
    End Sub

End Class
