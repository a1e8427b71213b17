''' <summary>
''' Lets the user view and edit the body-measurement values of one test row, set beside the same
''' client's first and latest earlier tests that have such data. Initialise must run first: it keeps
''' the row, fills the seventeen boxes from it and looks up the two earlier tests. The OK handler
''' validates every box, writes the numbers back into that row and sets its AnthropometricData flag.
''' The column list and the three control-array functions are matched by position, so the same index
''' means the same measurement everywhere.
''' </summary>
Public Class frmAnthropometric

    ' The Test columns shown on this form, in the same order as the boxes and labels below.
    Private ReadOnly anthropometricColumns() As String = {"Weight", "Height", "WaistCircumference", "HipCircumference", "NeckCircumference", "WaistToHipRatio", "LeftMidBicep", "RightMidBicep", "LeftThigh", "RightThigh", "BodyFatPercent", "BodyFat", "ActiveTissueMassPercent", "ActiveTissueMass", "Hydration", "TotalBodyNumber", "FastingPeriod"}

    ''' <summary>
    ''' Set by Initialise and written by the OK handler, so OK works only after Initialise has run.
    ''' </summary>
    Private currentTestRow As zenlerexDataSet.TestRow

    ''' <summary>
    ''' Built fresh on each call; element i must stay in step with anthropometricColumns(i).
    ''' </summary>
    Private Function CurrentTextBoxes() As TextBox()
        Return New TextBox() {WeightTextBox, HeightTextBox, WaistCircumferenceTextBox, HipCircumferenceTextBox, NeckCircumferenceTextBox, WaistToHipRatioTextBox, LeftMidBicepTextBox, RightMidBicepTextBox, LeftThighTextBox, RightThighTextBox, BodyFatPercentTextBox, BodyFatTextBox, ActiveTissueMassPercentTextBox, ActiveTissueMassTextBox, HydrationTextBox, TotalBodyNumberTextBox, FastingPeriodTextBox}
    End Function

    Private Function InitialLabels() As Label()
        Return New Label() {InitialWeightLabel, InitialHeightLabel, InitialWaistLabel, InitialHipLabel, InitialNeckLabel, InitialWaistHipRatioLabel, InitialLeftBicepLabel, InitialRightBicepLabel, InitialLeftThighLabel, InitialRightThighLabel, InitialBodyFatPercentLabel, InitialBodyFatLabel, InitialATMPercentLabel, InitialATMLabel, InitialHydrationLabel, InitialTotalBodyNumberLabel, InitialFastingPeriodLabel}
    End Function

    Private Function PreviousLabels() As Label()
        Return New Label() {PreviousWeightLabel, PreviousHeightLabel, PreviousWaistLabel, PreviousHipLabel, PreviousNeckLabel, PreviousWaistHipRatioLabel, PreviousLeftBicepLabel, PreviousRightBicepLabel, PreviousLeftThighLabel, PreviousRightThighLabel, PreviousBodyFatPercentLabel, PreviousBodyFatLabel, PreviousATMPercentLabel, PreviousATMLabel, PreviousHydrationLabel, PreviousTotalBodyNumberLabel, PreviousFastingPeriodLabel}
    End Function

    ''' <summary>
    ''' Shows the anthropometric data of the test modally. OK writes the entered values into the
    ''' row itself; the caller saves the row.
    ''' </summary>
    Public Sub InitialiseAndOpen(ByVal row As zenlerexDataSet.TestRow)
        Initialise(row)
        ' Blocks until either button's Close; no DialogResult is read, because the edited row
        ' itself carries the outcome.
        Me.ShowDialog()
        ' The flag has no default and the results screen reads it as a Boolean, so a test closed
        ' without OK still gets one.
        If row.IsNull("AnthropometricData") Then
            row.AnthropometricData = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the boxes with the test's values and the Initial and Previous labels with the
    ''' client's first and latest earlier tests that have anthropometric data. The form is not shown.
    ''' </summary>
    Public Sub Initialise(ByVal row As zenlerexDataSet.TestRow)
        Dim initialData As DataRow = Nothing
        Dim previousData As DataRow = Nothing
        Dim boxes() As TextBox = CurrentTextBoxes()

        currentTestRow = row
        ' Null columns give empty boxes, which OK turns back into DBNull, so unset values stay
        ' unset.
        For i As Integer = 0 To anthropometricColumns.Length - 1
            If row.IsNull(anthropometricColumns(i)) Then
                boxes(i).Text = ""
            Else
                boxes(i).Text = CStr(row(anthropometricColumns(i)))
            End If
        Next

        ' Example: tests flagged True on 1 Jan and 9 Mar, one flagged False on 5 Feb, and this
        ' test on 20 Mar give Initial 1 Jan and Previous 9 Mar.
        FindEarlierAnthropometricData(row.ClientId, row.DateTime, initialData, previousData)

        If IsNothing(initialData) Then
            InitialDateLabel.Text = "No Anthropometric Data recorded"
            InitialTimeLabel.Text = "-"
        Else
            InitialDateLabel.Text = CDate(initialData("DateTime")).ToString("dd/MM/yyyy")
            ' "hh" with "tt" gives a 12-hour clock, such as 02:05:00 PM.
            InitialTimeLabel.Text = CDate(initialData("DateTime")).ToString("hh:mm:ss tt")
        End If
        If IsNothing(previousData) Then
            PreviousDateLabel.Text = "-"
            PreviousTimeLabel.Text = "-"
        Else
            PreviousDateLabel.Text = CDate(previousData("DateTime")).ToString("dd/MM/yyyy")
            PreviousTimeLabel.Text = CDate(previousData("DateTime")).ToString("hh:mm:ss tt")
        End If
        FillLabels(InitialLabels(), initialData)
        FillLabels(PreviousLabels(), previousData)
    End Sub

    Private Sub FillLabels(ByVal labels() As Label, ByVal data As DataRow)
        For i As Integer = 0 To anthropometricColumns.Length - 1
            ' A missing earlier test and a null column both show "-".
            If IsNothing(data) OrElse data.IsNull(anthropometricColumns(i)) Then
                labels(i).Text = "-"
            Else
                labels(i).Text = CStr(data(anthropometricColumns(i)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns in preData the client's latest test before resultDateTime that has anthropometric
    ''' data, or Nothing.
    ''' </summary>
    Public Sub FindPreviousAnthropometricData(ByVal clientId As String, ByVal resultDateTime As Date, ByRef preData As DataRow)
        ' The first test is found as well but discarded; only the latest is passed back.
        Dim initialData As DataRow = Nothing
        FindEarlierAnthropometricData(clientId, resultDateTime, initialData, preData)
    End Sub

    ''' <summary>
    ''' Reads the tests from the database and finds the client's first and latest tests before
    ''' resultDateTime that have anthropometric data.
    ''' </summary>
    Private Sub FindEarlierAnthropometricData(ByVal clientId As String, ByVal resultDateTime As Date, ByRef initialData As DataRow, ByRef previousData As DataRow)
        initialData = Nothing
        previousData = Nothing
        ' Reloads the whole Test table from the database on every call, so earlier tests are seen
        ' as saved, not as edited in memory.
        TestTableAdapter.Fill(ZenlerexDataSet.Test)
        For Each testRow As zenlerexDataSet.TestRow In ZenlerexDataSet.Test.Rows
            ' The strict "<" leaves out the current test itself and any test with the same
            ' timestamp.
            If testRow.ClientId = clientId AndAlso Not testRow.IsNull("AnthropometricData") AndAlso testRow.DateTime < resultDateTime Then
                If testRow.AnthropometricData Then
                    ' With only one qualifying test, it becomes both initial and previous.
                    If IsNothing(initialData) OrElse testRow.DateTime < initialData("DateTime") Then
                        initialData = testRow
                    End If
                    If IsNothing(previousData) OrElse testRow.DateTime > previousData("DateTime") Then
                        previousData = testRow
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub AnthropometricOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnthropometricOKbtn.Click
        Dim boxes() As TextBox = CurrentTextBoxes()
        Dim dataEntered As Boolean = False

        For Each box As TextBox In boxes
            ' Every box is checked before any column is written, so one bad box leaves the row
            ' unchanged.
            If box.Text.Trim <> "" And Not IsNumeric(box.Text) Then
                MsgBox(Status("103"))
                ' Puts focus on the first invalid box so it can be corrected.
                box.Select()
                Exit Sub
            End If
        Next
        ' An empty box clears the value of that column.
        For i As Integer = 0 To anthropometricColumns.Length - 1
            If boxes(i).Text.Trim = "" Then
                currentTestRow(anthropometricColumns(i)) = DBNull.Value
            Else
                ' The IsNumeric check above lets CDbl convert this text.
                currentTestRow(anthropometricColumns(i)) = CDbl(boxes(i).Text)
                dataEntered = True
            End If
        Next
        ' True if at least one box holds a number. A test whose boxes are all empty gets False,
        ' and FindEarlierAnthropometricData then skips it.
        currentTestRow.AnthropometricData = dataEntered
        Me.Close()
    End Sub

    Private Sub AnthropometricCancelbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnthropometricCancelbtn.Click
        Me.Close()
    End Sub

    Private Sub AnthropometricTextBox_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WeightTextBox.KeyPress, HeightTextBox.KeyPress, WaistCircumferenceTextBox.KeyPress, HipCircumferenceTextBox.KeyPress, NeckCircumferenceTextBox.KeyPress, WaistToHipRatioTextBox.KeyPress, LeftMidBicepTextBox.KeyPress, RightMidBicepTextBox.KeyPress, LeftThighTextBox.KeyPress, RightThighTextBox.KeyPress, BodyFatPercentTextBox.KeyPress, BodyFatTextBox.KeyPress, ActiveTissueMassPercentTextBox.KeyPress, ActiveTissueMassTextBox.KeyPress, HydrationTextBox.KeyPress, TotalBodyNumberTextBox.KeyPress, FastingPeriodTextBox.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The returned code replaces the typed character; 0 means the key is rejected.
        KeyAscii = modKey.keyIsNumeric(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Marking the event handled stops the rejected key from reaching the box.
            eventArgs.Handled = True
        End If
    End Sub
End Class
