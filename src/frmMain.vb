' Main window of the program. It adds a search group box and a picture to its toolbar, then sends
' toolbar clicks and menu items to the other forms (client list, test, results, help, calibration,
' calculators, password dialogs) and opens PDF documents through the shell. One flag, InAdminMode,
' is set after the admin password dialog returns Yes; it decides whether the Test button works and
' whether Client and Results clicks re-enable the Admin Mode menu item. The Test and Results
' buttons read the current row, weight and height from the frmClient default instance, so a client
' must be selected there first. Closing this window also closes frmWaiting.
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	Private SearchGroupBoxToolStripItem As ToolStripGroupBox
	Private ZenlerexImageToolStripItem As ToolStripPictureBox
	''' <summary>
	''' Set only after a Yes from the admin password dialog and cleared by User Mode; while True,
	''' Client and Results clicks leave the Admin Mode menu item disabled.
	''' </summary>
	Dim InAdminMode As Boolean = False
	
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SearchGroupBoxToolStripItem = New ToolStripGroupBox(SearchGroupBox)
        ' Order matters: the group box goes in at index 3 before the picture is inserted at 0, so
        ' the group box ends up at index 4, behind the picture and the first three original items.
        Me.Toolbar1.Items.Insert(3, SearchGroupBoxToolStripItem)
        ZenlerexImageToolStripItem = New ToolStripPictureBox(PictureBoxZenlerex)
        Me.Toolbar1.Items.Insert(0, ZenlerexImageToolStripItem)
        Dim Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        Me.Text = "RennoTor - " & Version.Major & "." & Version.Minor
        ' This is the same default instance that the toolbar handlers later read the selected row,
        ' weight and height from.
        frmClient.Show()
    End Sub

	Public Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
		Close()
	End Sub
	
	Public Sub mnuFlow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFlow.Click
        frmFlowCalibration.ShowDialog()
	End Sub
	
	Public Sub mnuGas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGas.Click
        frmGasCalibration.ShowDialog()
	End Sub
	
	Public Sub mnuGlucoseCalculator_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGlucoseCalculator.Click
        frmGlucoseCalculator.ShowDialog()
	End Sub
	
	Public Sub mnuRQCalculator_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRQCalculator.Click
        frmRQCalculator.ShowDialog()
	End Sub

    ''' <summary>
    ''' One handler serves four buttons and tells them apart by the clicked item's Text, so a
    ''' changed caption would fall through the Select Case and the click would do nothing.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MainHelpBtn.Click, MainClientBtn.Click, MainTestBtn.Click, MainResultsBtn.Click
        Dim clickedItem As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)
        ' LockWindowUpdate stops this window from repainting while child forms are shown and
        ' activated. Only one window can be locked at a time, so the Finally releases it with
        ' LockWindowUpdate(0) on every exit path, including each early Exit Sub below.
        LockWindowUpdate(Me.Handle.ToInt32)
        Try
            Select Case clickedItem.Text
                Case "Client"
                    ' Gives back the Admin Mode item that a Test click disables, but leaves it off
                    ' while admin mode is already on.
                    If InAdminMode = False Then
                        AdminModeToolStripMenuItem.Enabled = True
                    End If
                    frmClient.Show()
                    frmClient.Activate()
                Case "Test"
                    ' With no selected client row there is nothing to test, and the click is
                    ' dropped without a message.
                    If frmClient.ClientDataGridView.CurrentRow Is Nothing Then
                        Exit Sub
                    End If
                    ' Weight is only checked for being empty, while height goes through Val: "abc"
                    ' or "0" count as missing, but "170cm" gives 170 and passes.
                    If frmClient.WeightTextBox.Text = "" Then
                        MsgBox("Please enter Client's Weight!", vbInformation)
                        frmClient.Activate()
                        Exit Sub
                    End If
                    If Val(frmClient.HeightTextBox.Text) = 0 Then
                        MsgBox("Please enter Client's Height!", vbInformation)
                        frmClient.Activate()
                        Exit Sub
                    End If
                    'initialise test weight
                    frmTest.txtWeight.Text = frmClient.WeightTextBox.Text

                    ' Admin mode cannot be entered while a test is open; a later Client or Results
                    ' click enables the item again.
                    AdminModeToolStripMenuItem.Enabled = False

                    ' The waiting form is shown and repainted at once, so it is visible while
                    ' frmTest is shown and activated in this same handler.
                    Call frmWaiting.Show()
                    Call frmWaiting.Refresh()

                    frmTest.Show()
                    frmTest.Activate()

                    ' Hidden rather than closed so the same instance can be reused; it is closed
                    ' only when this window closes.
                    Call frmWaiting.Hide()
                Case "Results"
                    If frmClient.ClientDataGridView.CurrentRow Is Nothing Then
                        Exit Sub
                    End If
                    ' Results checks height before weight, the reverse of Test, so with both
                    ' missing the message differs between the two buttons.
                    If Val(frmClient.HeightTextBox.Text) = 0 Then
                        MsgBox("Please enter Client's Height!", vbInformation)
                        frmClient.Activate()
                        Exit Sub
                    End If
                    If frmClient.WeightTextBox.Text = "" Then
                        MsgBox("Please enter Client's Weight!", vbInformation)
                        frmClient.Activate()
                        Exit Sub
                    End If

                    If InAdminMode = False Then
                        AdminModeToolStripMenuItem.Enabled = True
                    End If

                    Call frmWaiting.Show()
                    Call frmWaiting.Refresh()

                    frmResult.Show()
                    frmResult.Activate()

                    Call frmWaiting.Hide()
                Case "Help"
                    frmHelp.Show()
                    frmHelp.Activate()
                    ' Leaving here still runs the Finally, so the window lock is released.
                    Exit Sub
            End Select
        Finally
            LockWindowUpdate(0)
        End Try
    End Sub

    ''' <summary>
    ''' Only control characters such as Enter or Backspace reload the client list; printable keys
    ''' just edit the filter text.
    ''' </summary>
    Private Sub txtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NameFilterTextBox.KeyPress
        If Char.IsControl(e.KeyChar) Then
            frmClient.Show()
            frmClient.loadClientList()
            frmClient.Activate()
        End If
    End Sub

    Private Sub txtSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.Click
        frmClient.SNameTextBox.Focus()
        frmClient.Show()
        frmClient.loadClientList()
        frmClient.Activate()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchResetButton.Click
        ' Resets the filter to empty and the last-name option, then shows and reloads the client
        ' list in the same order as the search handlers.
        NameFilterTextBox.Text = ""
        LastNameRadioButton.Checked = True
        frmClient.Show()
        frmClient.loadClientList()
        frmClient.Activate()
    End Sub

    ''' <summary>
    ''' The name is relative, so it resolves against the process's current directory and opens with
    ''' whatever program the shell associates. Any failure is shown in a message box and not
    ''' rethrown.
    ''' </summary>
    Private Sub LaunchPDF(ByVal pdfDocName As String)
        Try
            System.Diagnostics.Process.Start(pdfDocName)

        Catch ex As Exception
            MsgBox("Error launching document in Acrobat: " & ex.Message)
        End Try
    End Sub
    Private Sub ManualToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ManualToolStripMenuItem.Click
        LaunchPDF("ZENLEREX-1301 User Manual.pdf")
    End Sub

    Private Sub EssentialFattyAcidsQuestionnaireToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles EssentialFattyAcidsQuestionnaireToolStripMenuItem.Click
        LaunchPDF("Essential Fatty Acids QA.pdf")
    End Sub

    Private Sub EnergyProfileQuestionnaireToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles EnergyProfileQuestionnaireToolStripMenuItem.Click
        LaunchPDF("Energy Profile.pdf")
    End Sub

    Private Sub PretestEatingAndExerciseToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles PretestEatingAndExerciseToolStripMenuItem.Click
        LaunchPDF("Pre-test eating and exercise.pdf")
    End Sub

    Private Sub ConfidentialQuestionnaireToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ConfidentialQuestionnaireToolStripMenuItem.Click
        LaunchPDF("Confidential Questionnaire.pdf")
    End Sub

    Private Sub CarbohydrateIntoleranceQuestionnaireToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles CarbohydrateIntoleranceQuestionnaireToolStripMenuItem.Click
        LaunchPDF("Carbohydrate Intolerance QA.pdf")
    End Sub

    Private Sub ZENLEREXHelprequestformToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ZENLEREXHelprequestformToolStripMenuItem.Click
        LaunchPDF("Help request form.pdf")
    End Sub

    Private Sub mnuPractitionerDetails_Click(sender As System.Object, e As System.EventArgs) Handles mnuPractitionerDetails.Click
        ' Passing Me makes this window the dialog's owner.
        frmPractitionerDetails.ShowDialog(Me)
    End Sub

    Private Sub CalibrationDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalibrationDetailsToolStripMenuItem.Click
        ' The details are loaded on every opening, before the dialog appears.
        frmCalibDetails.loadDetails()
        frmCalibDetails.ShowDialog()
    End Sub

    Private Sub mnuChangePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeUserPasswordToolStripMenuItem.Click
        ' After the Dispose below, the next use of the default instance creates a fresh form.
        frmChangeUserPassword.ShowDialog(Me)
        frmChangeUserPassword.Dispose() 'under Mono an undisposed dialog, or a message box it owns, fails in its finalizer when the program ends
    End Sub

    Private Sub AdminModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminModeToolStripMenuItem.Click
        ' Each non-Yes result counts as one attempt. Cancel leaves at once. Yes on the third try
        ' still enters admin mode; a third failure instead ends with the message.
        Dim loginAttempts As Integer = 0
        Do Until frmAdminPassword.ShowDialog() = Windows.Forms.DialogResult.Yes
            loginAttempts += 1
            ' DialogResult still holds the value the ShowDialog call in the loop test just
            ' returned.
            If frmAdminPassword.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            ElseIf loginAttempts >= 3 Then
                MsgBox("Too many password attempts.")
                ' Hiding the label before leaving keeps the dialog's next opening from showing it.
                frmAdminPassword.InvalidPasswordLabel.Visible = False
                Exit Sub
            End If
        Loop
        InAdminMode = True
        ' Turning off Test means no new test can start in admin mode. Both frmClient and frmResult
        ' are switched, so the three forms stay in the same mode.
        MainTestBtn.Enabled = False
        AdminModeToolStripMenuItem.Enabled = False
        UserModeToolStripMenuItem.Enabled = True
        frmClient.enterAdminMode()
        frmResult.enterAdminMode()
    End Sub

    Private Sub UserModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserModeToolStripMenuItem.Click
        ' Undoes every change that admin mode made, in the same order.
        InAdminMode = False
        MainTestBtn.Enabled = True
        UserModeToolStripMenuItem.Enabled = False
        AdminModeToolStripMenuItem.Enabled = True
        frmClient.enterUserMode()
        frmResult.enterUserMode()
    End Sub

    Private Sub ChangeAdminPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeAdminPasswordToolStripMenuItem.Click
        frmChangeAdminPassword.ShowDialog()
        frmChangeAdminPassword.Dispose() 'under Mono an undisposed dialog, or a message box it owns, fails in its finalizer when the program ends
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' frmWaiting is only ever hidden after each use, so it is closed here together with the
        ' main window.
        frmWaiting.Close()
    End Sub

End Class
