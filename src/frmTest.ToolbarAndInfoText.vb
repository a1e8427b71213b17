' Drives the test screen through the states of TestStateEnum: each toolbar click acts only when
' TestState allows it, moves TestState on, and calls SetButtons so the toolbar matches the new
' state. A flush timer tracks time elapsed since startTime. On timeout it stops the pump, marks
' the test completed or failed depending on whether any measurement rows exist, and drops the USB
' connection. GetInfoText fills the guidance box for the current step, and BuildCreditArray with
' StripCode turns tagged text into per-line formatting. Further handlers export the debug log,
' open anthropometric entry and discard pending edits when the form is deactivated.
Partial Friend Class frmTest
    Inherits System.Windows.Forms.Form

    'Defines if the test method will be faked, when there is no machine connected to the system
    Enum TestStateEnum
        COLLECTANTHROPOMETRIC = 0
        PREAUTOCAL
        AUTOCALRUNNING
        READYTOTEST
        TESTRUNNING
        FLUSHING
        TESTCOMPLETED
        TESTFAILED
        TESTPOSTSAVE
        CalibrationStopped
    End Enum

	Private Sub timerFlush_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles timerFlush.Tick

        'Checks for timeout error
        Dim bSuccessful As Boolean

        ' timerText holds the value computed at the end of the previous tick, so the timeout is
        ' seen one tick late; an elapsed count of 15,000 gives 150 and trips it.
        If timerText >= 150 Then

            ' Stops the pump and records the speed as 0 so currentPumpSpeed matches what was
            ' commanded.
            bSuccessful = modZenlerex.setZenlerexPumpSpeed(0, lngHandle)
            currentPumpSpeed = 0
            ' Disabling the timer makes this block run once; the elapsed-time update below still
            ' runs on this final tick.
            timerFlush.Enabled = False
            Toolbar1.Items("TestStopBtn").Enabled = False

            'if tests have been made then the test is successful
            If Me.ZenleRexMeasurementsDataGridView.RowCount > 0 Then
                ' Any measurement row counts as success, whatever its values.
                TestState = TestStateEnum.TESTCOMPLETED
                SetButtons(TestState)
            Else
                'If the FakeTestIfNoMachine is selected, assign a dummy value to test
                If FakeTestIfNoMachine = True Then
                    ' With no machine, the dummy value in txtConvertData3 lets the run end in
                    ' TESTCOMPLETED, which is the only state in which Save acts.
                    txtConvertData3.Text = "1000"
                    TestState = TestStateEnum.TESTCOMPLETED
                    SetButtons(TestState)
                Else
                    'If no measures have been made then the test fails
                    TestState = TestStateEnum.TESTFAILED
                    SetButtons(TestState)
                End If
            End If

            'This method will manage to disconnect the USB connection
            stopUSBConnection()
        End If

        Dim dStartTime As Integer
        ' Elapsed time is measured from startTime, which this method only reads.
        dStartTime = modDeclaration.GetTickCount - startTime

        ' The division is by 100, so 14,900 elapsed gives 149 and stays below the timeout, while
        ' 15,000 reaches it.
        timerText = (dStartTime / 100)

	End Sub

    ''' <summary>
    ''' One handler serves five buttons and dispatches on the button caption, so a changed caption
    ''' stops that button working; each case acts only in the states it tests for, and clicks in
    ''' other states do nothing.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestAutocalBtn.Click, TestStartBtn.Click, TestStopBtn.Click, TestSaveBtn.Click, TestCancelBtn.Click

        Dim button As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)

        ' The last-use date is stored before it is checked; if the check fails, an information box
        ' (style 64) is shown and End terminates the whole application at once.
        updateLastUseDate()
        If checkLastUseDate() = False Then
            MsgBox("ZENLEREX - Please check your clock setting! Program will exit now.", 64, "ZENLEREX ZENLEREX - V" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision)
            End
        End If

        Select Case button.Text
            Case "Autocalibrate"
                ' Autocalibration is allowed before the first calibration and again when already
                ' ready to test, so the user can recalibrate.
                If TestState = TestStateEnum.PREAUTOCAL Or TestState = TestStateEnum.READYTOTEST Then
                    GetInfoText("Autocalibrate")
                    cmdAutocalibrate_Click()
                End If
            Case "Start Test"
                If TestState = TestStateEnum.READYTOTEST Then
                    ' flTimedout is reset before the test starts so a timeout from an earlier run
                    ' is not carried over.
                    flTimedout = False
                    cmdStartTest_Click()
                    GetInfoText("Test90Sec")
                End If
            Case "Stop Test"
                If TestState = TestStateEnum.TESTRUNNING Then
                    ' The confirmation form is centred over frmMain and shown modelessly, so this
                    ' handler returns at once and the test is not stopped here.
                    frmAreYouSure.StartPosition = FormStartPosition.Manual
                    frmAreYouSure.Location = New System.Drawing.Point(frmMain.Left + (frmMain.Width - frmAreYouSure.Width) / 2, frmMain.Top + (frmMain.Height - frmAreYouSure.Height) / 2)
                    frmAreYouSure.Show()
                End If
            Case "Save"
                If TestState = TestStateEnum.TESTCOMPLETED Then
                    'give data to save procedure
                    saveTestResultToDatabase()
                    GetInfoText("StopTest")
                    'Now we refresh the measurement list into the result screen
                    frmResult.loadTestList(frmClient.ClientDataGridView.CurrentRow.Cells("ClientClientIdCol").Value)
                    EnableMainToolbarButtons(True)
                End If
            Case "Cancel"
                ' Cancelling during autocalibration stops the machine and returns to PREAUTOCAL so
                ' calibration can be started again.
                If TestState = TestStateEnum.AUTOCALRUNNING Then
                    'Now we have stoped the test we must click on stop button on the machine
                    cmdStop_Click()
                    TestState = TestStateEnum.PREAUTOCAL
                    SetButtons(TestState)
                    EnableMainToolbarButtons(True)
                ElseIf TestState = TestStateEnum.TESTCOMPLETED Then
                    Dim answer As Integer
                    ' MessageBox.Show returns a DialogResult that is compared with
                    ' MsgBoxResult.Yes; both enums give Yes the value 6, so a Yes click matches.
                    answer = MessageBox.Show("Are you sure you want to Cancel?", "RennoTor Message", MessageBoxButtons.YesNo)
                    If answer = MsgBoxResult.Yes Then
                        'Delete test row
                        TestState = TestStateEnum.COLLECTANTHROPOMETRIC
                        SetButtons(TestState)
                        GetInfoText("Anthropometric")
                        ' The loop relies on each click removing one bound row (Mono's grid also shows
                        ' blank rows after them, so its row count is not used). The rows leave the
                        ' bound data only, because nothing in this branch writes to the database.
                        While ZenleRexMeasurementsBindingSource.Count > 0
                            ZenleRexMeasurementsBindingNavigator.DeleteItem.PerformClick()
                        End While
                        ' The anthropometric text set above is replaced at once by the test-screen
                        ' guidance, so only the latter stays visible.
                        GetInfoText("TestScreen")
                        EnableMainToolbarButtons(True)
                    End If
                ElseIf TestState = TestStateEnum.TESTFAILED Then
                    ' A failed test has nothing to save, so Cancel goes straight back to
                    ' collecting anthropometric data without asking.
                    TestState = TestStateEnum.COLLECTANTHROPOMETRIC
                    SetButtons(TestState)
                    EnableMainToolbarButtons(True)
                    'Get back information to first status
                    GetInfoText("Anthropometric")
                End If
        End Select

    End Sub

	''' <summary>
	''' Formatting for one line built by BuildCreditArray: bold, italic, font size and alignment,
	''' plus the pause and previous-line flags taken from the &lt;P&gt; and &lt;PL&gt; tags.
	''' </summary>
	Private Structure DisplayFormatCodes
		Dim bBold As Boolean
		Dim bItalic As Boolean
		Dim iFont As Short
		Dim acAlignment As System.Drawing.ContentAlignment
		Dim bPause As Boolean
		Dim bPreviousLine As Boolean
	End Structure
	
    ''' <summary>
    ''' Splits sTextIn at CRLF into the CreditText and CreditCode arrays, one entry per line,
    ''' leaving NumLines as the last index; tags are stripped from each line as its codes are set.
    ''' For "A" &amp; vbCrLf &amp; "B", the first search finds position 2 and stores "A". The next
    ''' search from 4 finds nothing, so the end is taken as 5 and "B" is stored. Text with no CRLF
    ''' at all leaves NumLines at -1 and both arrays untouched. Positions are Short, so input must
    ''' stay within 32,767 characters.
    ''' </summary>
    Private Sub BuildCreditArray(ByRef sTextIn As String)
        Dim iLastLine As Short
        Dim iNextLine As Short

        ' -1 means no lines yet; each loop pass adds one before indexing.
        NumLines = -1
        iLastLine = 1
        iNextLine = InStr(iLastLine, sTextIn, vbCrLf)

        Do While iNextLine <> 0
            NumLines = NumLines + 1

            ReDim Preserve CreditText(NumLines)

            ReDim Preserve CreditCode(NumLines)

            CreditText(NumLines) = Mid(sTextIn, iLastLine, iNextLine - iLastLine)
            ' An alignment tag is removed here and sets the line's alignment, and a line without
            ' one keeps the previous line's alignment.
            If Not StripCode(CreditText(NumLines), "<AL>") Then
                If Not StripCode(CreditText(NumLines), "<AC>") Then
                    If Not StripCode(CreditText(NumLines), "<AR>") Then
                        ' A first line without an alignment tag keeps the structure's default
                        ' alignment.
                        If NumLines > 0 Then
                            CreditCode(NumLines).acAlignment = CreditCode(NumLines - 1).acAlignment
                        End If
                    Else
                        CreditCode(NumLines).acAlignment = System.Drawing.ContentAlignment.TopRight
                    End If
                Else
                    CreditCode(NumLines).acAlignment = System.Drawing.ContentAlignment.TopCenter
                End If
            Else
                CreditCode(NumLines).acAlignment = System.Drawing.ContentAlignment.TopLeft
            End If

            ' IIf evaluates all its arguments, so both <B> and </B> are always stripped, with <B>
            ' winning if both appear. The separate first-line branch avoids reading
            ' CreditCode(-1). Without a tag a line inherits bold from the line before, and the
            ' first line defaults to bold.
            If NumLines > 0 Then
                CreditCode(NumLines).bBold = CBool(IIf(StripCode(CreditText(NumLines), "<B>"), True, IIf(StripCode(CreditText(NumLines), "</B>"), False, IIf(NumLines > 0, CreditCode(NumLines - 1).bBold, True))))
            Else
                CreditCode(NumLines).bBold = CBool(IIf(StripCode(CreditText(NumLines), "<B>"), True, IIf(StripCode(CreditText(NumLines), "</B>"), False, True)))
            End If
            ' Italic follows the same rules as bold, including the first-line default of True.
            If NumLines > 0 Then
                CreditCode(NumLines).bItalic = CBool(IIf(StripCode(CreditText(NumLines), "<I>"), True, IIf(StripCode(CreditText(NumLines), "</I>"), False, IIf(NumLines > 0, CreditCode(NumLines - 1).bItalic, True))))
            Else
                CreditCode(NumLines).bItalic = CBool(IIf(StripCode(CreditText(NumLines), "<I>"), True, IIf(StripCode(CreditText(NumLines), "</I>"), False, True)))
            End If
            CreditCode(NumLines).bPause = StripCode(CreditText(NumLines), "<P>")
            CreditCode(NumLines).bPreviousLine = StripCode(CreditText(NumLines), "<PL>")
            ' A font tag is "<F" plus exactly two digits and ">": "Title<F14>" gives size 14 and
            ' text "Title", with five characters removed. A one-digit size needs a leading zero,
            ' since "<F9>" hands "9>" to CShort, which throws. Lines without a tag inherit the
            ' previous size, and the first defaults to 12.
            If InStr(CreditText(NumLines), "<F") > 0 Then
                CreditCode(NumLines).iFont = CShort(Mid(CreditText(NumLines), InStr(CreditText(NumLines), "<F") + 2, 2))
                CreditText(NumLines) = Strings.Left(CreditText(NumLines), InStr(CreditText(NumLines), "<F") - 1) & Mid(CreditText(NumLines), InStr(CreditText(NumLines), "<F") + 5)
            ElseIf NumLines > 0 Then
                CreditCode(NumLines).iFont = CreditCode(NumLines - 1).iFont
            Else
                CreditCode(NumLines).iFont = 12
            End If


            ' Skips the two CRLF characters to start the next line.
            iLastLine = iNextLine + 2
            iNextLine = InStr(iLastLine, sTextIn, vbCrLf)

            ' When no CRLF follows but text remains, the string's end is used as the line end so
            ' an unterminated final line is still read.
            If iNextLine = 0 And iLastLine <= Len(sTextIn) Then iNextLine = Len(sTextIn) + 1
        Loop
	End Sub
	
	''' <summary>
	''' Removes every occurrence of sCode from sIn in place and returns True if at least one was
	''' found; "x&lt;B&gt;y&lt;B&gt;" becomes "xy" and returns True, while an absent code leaves sIn
	''' unchanged and returns False.
	''' </summary>
	Private Function StripCode(ByRef sIn As String, ByRef sCode As String) As Boolean
		StripCode = False
		Do While InStr(sIn, sCode) > 0
			sIn = Strings.Left(sIn, InStr(sIn, sCode) - 1) & Mid(sIn, InStr(sIn, sCode) + Len(sCode))
			StripCode = True
		Loop 
	End Function
	
    ''' <summary>
    ''' Replaces the guidance box's text with the message for the given step; an unrecognised key
    ''' leaves txtInfo empty, so the box ends up blank.
    ''' </summary>
    Private Sub GetInfoText(ByRef whichCredit As String)
        Dim txtInfo As String = ""

        RTextBox.Clear()

        Select Case whichCredit
            Case "TestScreen"
                txtInfo = "1.  Ensure the ZENLEREX has been turned on for at least 10 minutes." & vbCrLf
                txtInfo = txtInfo & "2.  Ask the client if they have followed the pre-test instructions before commencing the test." & vbCrLf
                txtInfo = txtInfo & "3.  Disconnect the two (2) sample lines from the two ports on the front of the ZENLEREX if connected." & vbCrLf
                txtInfo = txtInfo & "4.  It is a good time for a NEW client to practice their mouth-piece breathing during the " & vbCrLf
                txtInfo = txtInfo & "   Auto-calibration process."
            Case "Autocalibrate"
                txtInfo = "Ensure there is no air flow in the vicinity of the ZENLEREX and sample lines are NOT attached."
            Case "Anthropometric"
                txtInfo = "Click Anthropometric icon and enter client measurements, prior to proceeding with testing."
            Case "AutocalibrateOK"
                txtInfo = "1.  The auto-calibration has been successful and you are now ready to commence the client test." & vbCrLf
                txtInfo = txtInfo & "2.  Connect the (two) sample lines to the correct ZENLEREX ports (blue to blue, green to green)." & vbCrLf
                txtInfo = txtInfo & "3.  Ensure the client is comfortable, has a nose-peg correctly fitted and their lips form a seal around the mouth-piece."

            Case "AutocalibrateNotOK"
                txtInfo = "The auto-calibration process was NOT successful. Repeat the process ensuring no air" & vbCrLf
                txtInfo = txtInfo & "flow anywhere near to the ports on the front of the ZENLEREX unit."

            Case "Test90Sec"
                txtInfo = "1.  Check to make sure a red line appears on the right screen. The red line represents each" & vbCrLf
                txtInfo = txtInfo & "    expired breath. If no red line appears, check the nose-peg is fitted, mouth-piece is" & vbCrLf
                txtInfo = txtInfo & "    connected and sample lines are not blocked." & vbCrLf
                txtInfo = txtInfo & "2.  Check the shape of the red line on the screen. The red line is the ""strength"" of the" & vbCrLf
                txtInfo = txtInfo & "    breath and the shape of the red line should be relatively flat. If the red line is ""spiked""," & vbCrLf
                txtInfo = txtInfo & "    ensure the client is comfortable and prompt the client to relax and breathe as they would normally." & vbCrLf
                txtInfo = txtInfo & "3.  Check the client’s breathing rate (RR). A normal breathing rate is between 5 – 15 breaths per minute." & vbCrLf
                txtInfo = txtInfo & "    If the RR is too high, ensure the client is comfortable and prompt the client to relax and breathe as they" & vbCrLf
                txtInfo = txtInfo & "    would normally."
            Case "Test300Sec"
                txtInfo = "1.  Check the FEO2 and FECO2 scores. If both the values are relatively stable (green and blue lines), STOP the test." & vbCrLf
                txtInfo = txtInfo & "2.  If the FEO2 and FECO2 scores have not stabilised, CONTINUE with the test."
            Case "Test360Sec"
                txtInfo = "If the FEO2 and FECO2 scores have not stabilised, ask the client to remove their mouth-" & vbCrLf
                txtInfo = txtInfo & "piece and ensure that they are comfortable and relaxed. RESUME the test after 30 seconds or when the" & vbCrLf
                txtInfo = txtInfo & "client has relaxed."
            Case "Test480Sec"
                txtInfo = "If the FEO2 and FECO2 scores have not stabilised, STOP the test. Ask the client to remove" & vbCrLf
                txtInfo = txtInfo & "their nose-peg and mouth-piece. To not record a stable test result after 8 minutes of" & vbCrLf
                txtInfo = txtInfo & "testing may suggest that the client is not comfortable or stressed. Discuss with the client" & vbCrLf
                txtInfo = txtInfo & "possible reasons for their stress before deciding whether to repeat the testing procedure."
            Case "StopTest"
                ' txtInfo starts empty, so appending here works like the plain assignment used in
                ' the other cases.
                txtInfo = txtInfo & "Ask the client to remove their nose-peg and mouth-piece." & vbCrLf
                txtInfo = txtInfo & "To add Anthropomentric Data for this test click ""Anthropometric""." & vbCrLf
                txtInfo = txtInfo & "To add notes related to this test click ""Results"" and enter them in the ""Practitioner Summary"" box - click ""Save"" when complete." & vbCrLf
                txtInfo = txtInfo & "To test a different client click ""Client"", select the client then click ""Test"". " & vbCrLf
                txtInfo = txtInfo & "To retest this client click ""Results"" then ""Test""."
            Case Else
        End Select

        ' The font is reset on every call, so each message shows in 10-point bold Tahoma whatever
        ' was set before.
        RTextBox.Font = New Font("Tahoma", 10, FontStyle.Bold)

        RTextBox.Text = txtInfo

    End Sub

    ''' <summary>
    ''' Validate commits the focused control's value, EndEdit pushes the current row into the bound
    ''' table, and UpdateAll then writes the pending changes of ZenlerexDataSet; without EndEdit the
    ''' row being edited would be left out of the save.
    ''' </summary>
    Private Sub ZenleRexMeasurementsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ZenleRexMeasurementsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ZenlerexDataSet)

    End Sub

    Private Sub ZenleRexMeasurementsBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As EventArgs) Handles ZenleRexMeasurementsBindingNavigator.RefreshItems

    End Sub

	''' <summary>
	''' Exports DebugLog to a CSV file the user picks, suggesting Debug_&lt;surname&gt;_&lt;first
	''' name&gt;_yyyyMMdd_HHmm.csv from the selected client and the current time. An existing file
	''' is overwritten; if it cannot be opened, a message is shown and nothing is written. Each
	''' entry goes on its own line as WriteLine renders it.
	''' </summary>
	Private Sub ToolDebugInfoBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestDebugInfoBtn.Click
        Dim sFilename As String


        sFilename = "Debug_" & frmClient.SNameTextBox.Text & "_" & frmClient.FNameTextBox.Text & "_" & Now().ToString("yyyyMMdd_HHmm") & ".csv"
        Me.DebugSaveFileDialog.FileName = sFilename
        Dim writer As System.IO.StreamWriter
        If Me.DebugSaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Try
                writer = New System.IO.StreamWriter(Me.DebugSaveFileDialog.FileName, False)
            Catch ex As Exception
                MsgBox("Error accessing " & Me.DebugSaveFileDialog.FileName & "." & vbCrLf & ex.Message)
                Exit Sub
            End Try

            For Each entry As Object In DebugLog
                writer.WriteLine(entry)
            Next

            writer.Close()
        End If

    End Sub

	''' <summary>
	''' Opens anthropometric entry for currentTestRow, then returns the state to PREAUTOCAL unless
	''' the test was already saved, and shows the autocalibration guidance.
	''' </summary>
	Private Sub TestAnthroBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestAnthroBtn.Click
        frmAnthropometric.InitialiseAndOpen(currentTestRow)

        If TestState <> TestStateEnum.TESTPOSTSAVE Then
            TestState = TestStateEnum.PREAUTOCAL
        End If
		SetButtons(CType(TestState, TestStateEnum))

		GetInfoText("Autocalibrate")

	End Sub

	''' <summary>
	''' Losing focus reverts uncommitted edits on both binding sources.
	''' </summary>
	Private Sub frmTest_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Deactivate
        ZenleRexMeasurementsBindingSource.CancelEdit()
        TestBindingSource.CancelEdit()
	End Sub

End Class
