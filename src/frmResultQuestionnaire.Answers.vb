' Keeps the yes and no answer check boxes of a questionnaire consistent and converts their states
' to and from a fixed-format string held in the current row of frmResult's results grid.
' YesCheckBoxes and NoCheckBoxes map each box to a question number, and several boxes may share
' one number, so a change to one box is copied to every box on that side with the same number.
' Saving builds the string for questions 1 to 70 plus seven tab-page flags, writes it to the grid
' cell, commits it through the table adapter manager, closes this form and enables further buttons
' on frmResult. Restoring reads the same cell back into the boxes.
Partial Friend Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form

    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' These boxes, like the numbered CheckBox fields, get their yes or no role and question number
    ''' only from the YesCheckBoxes and NoCheckBoxes maps, not from their names.
    ''' </summary>
    Public WithEvents ChkBox_LowRQMale8No As System.Windows.Forms.CheckBox
    Public WithEvents ChkBox_LowRQMale8Yes As System.Windows.Forms.CheckBox
    Public WithEvents ChkBox_LowRQMale7No As System.Windows.Forms.CheckBox
    Public WithEvents ChkBox_LowRQMale7Yes As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents Label86 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Public WithEvents Label90 As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared handler for every answer box. For example, ticking a yes box numbered 5 ticks every
    ''' yes box numbered 5 and clears every no box numbered 5. Unticking it unticks the other yes
    ''' boxes numbered 5 but leaves the no boxes alone, so a question can end up with no answer.
    ''' Each Checked assignment that really changes a box raises this handler again for that box.
    ''' Because all the boxes are driven to the same state, the nested calls stop once they agree.
    ''' </summary>
    Private Sub chkQ_CheckStateChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles chkQ.CheckStateChanged, CheckBox1.CheckStateChanged, CheckBox10.CheckStateChanged, CheckBox11.CheckStateChanged, CheckBox12.CheckStateChanged, CheckBox13.CheckStateChanged, CheckBox14.CheckStateChanged, CheckBox15.CheckStateChanged, CheckBox16.CheckStateChanged, CheckBox17.CheckStateChanged, CheckBox18.CheckStateChanged, CheckBox19.CheckStateChanged, CheckBox2.CheckStateChanged, CheckBox20.CheckStateChanged, CheckBox21.CheckStateChanged, CheckBox22.CheckStateChanged, CheckBox3.CheckStateChanged, CheckBox4.CheckStateChanged, CheckBox5.CheckStateChanged, CheckBox6.CheckStateChanged, CheckBox7.CheckStateChanged, CheckBox8.CheckStateChanged, CheckBox9.CheckStateChanged, ChkBox_LowRQMale7No.CheckStateChanged, ChkBox_LowRQMale7Yes.CheckStateChanged, ChkBox_LowRQMale8No.CheckStateChanged, ChkBox_LowRQMale8Yes.CheckStateChanged
        Dim yesChecked As Boolean = False
        Dim noChecked As Boolean = False
        Dim index As Short
        Dim chkQ As CheckBox

        ' Guards against the handler being wired to a non-CheckBox. It reports the problem and
        ' does nothing else.
        If TypeOf (eventSender) Is CheckBox Then
            chkQ = eventSender
        Else
            MsgBox("Internal Error: CheckStateChange called without Checkbox")
            Exit Sub
        End If

        ' The yes map is checked first, so a box present in both maps acts as a yes box. A box
        ' found in neither map leaves both flags False and nothing changes.
        If YesCheckBoxes.TryGetValue(eventSender, index) Then
            yesChecked = True
        ElseIf NoCheckBoxes.TryGetValue(eventSender, index) Then
            noChecked = True
        End If

        If yesChecked Then
            For Each YesCheckKeyValue As KeyValuePair(Of CheckBox, Short) In YesCheckBoxes
                If YesCheckKeyValue.Value = index Then
                    YesCheckKeyValue.Key.Checked = chkQ.Checked
                End If
            Next
            For Each NoCheckKeyValue As KeyValuePair(Of CheckBox, Short) In NoCheckBoxes
                ' Opposite boxes are cleared only when the sender became checked. Unchecking never
                ' checks the other side.
                If NoCheckKeyValue.Value = index And chkQ.Checked = True Then
                    NoCheckKeyValue.Key.Checked = False
                End If
            Next
        ElseIf noChecked Then
            For Each NoCheckKeyValue As KeyValuePair(Of CheckBox, Short) In NoCheckBoxes
                If NoCheckKeyValue.Value = index Then
                    NoCheckKeyValue.Key.Checked = chkQ.Checked
                End If
            Next
            For Each YesCheckKeyValue As KeyValuePair(Of CheckBox, Short) In YesCheckBoxes
                If YesCheckKeyValue.Value = index And chkQ.Checked = True Then
                    YesCheckKeyValue.Key.Checked = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The order matters. The string is built while the boxes still exist, before Close. Validate
    ''' commits any pending edit on this form. The cell write needs frmResult to have a current row.
    ''' EndEdit pushes the value into the binding source before UpdateAll writes the data set back.
    ''' </summary>
    Private Sub Command1_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Command1.Click
        Dim questionnaireData As String = ""

        GenerateQuestionnaireString(questionnaireData)

        Me.Validate()
        frmResult.ZenlerexDataSet.GetChanges()

        frmResult.TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value = questionnaireData

        frmResult.TestBindingSource.EndEdit()
        frmResult.TableAdapterManager.UpdateAll(frmResult.ZenlerexDataSet)
        Me.Close()

        frmResult.ResultAnthropometricBtn.Enabled = True

        frmResult.ResultPrintPatientBtn.Enabled = True
        frmResult.ResultPrintPractitionerBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Appends one character per question from 1 to 70: "1" for yes, "0" for no, "-" for neither.
    ''' For example, question 1 yes, question 2 no and the rest blank gives "10" followed by 68
    ''' dashes. Yes wins if both sides are checked. When several boxes share a number, the last one
    ''' enumerated decides the value.
    ''' </summary>
    Private Sub GenerateQuestionnaireString(ByRef questionnaireData As String)
        Dim isYesChk As Boolean
        Dim isNoChk As Boolean

        Dim i As Integer = 1
        While i <= 70
            isYesChk = False
            For Each YesCheckKeyValue As KeyValuePair(Of CheckBox, Short) In YesCheckBoxes
                If YesCheckKeyValue.Value = i Then
                    isYesChk = YesCheckKeyValue.Key.Checked
                End If
            Next
            isNoChk = False
            For Each NoCheckKeyValue As KeyValuePair(Of CheckBox, Short) In NoCheckBoxes
                If NoCheckKeyValue.Value = i Then
                    isNoChk = NoCheckKeyValue.Key.Checked
                End If
            Next
            If isYesChk Then
                questionnaireData = questionnaireData & "1"
            ElseIf isNoChk Then
                questionnaireData = questionnaireData & "0"
            Else
                questionnaireData = questionnaireData & "-"
            End If
            i = i + 1
        End While

        ' Positions 71 to 77 record whether each result tab page is currently attached to a
        ' parent, as "1", or removed, as "0". The fixed order is LowRE, HighRE, NormalRE, HighRQ,
        ' LowRQMale, LowRQFemale, NormalRQ. Any reader of the string depends on this order.
        If IsNothing(Me.LowRETabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
        If IsNothing(Me.HighRETabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
        If IsNothing(Me.NormalRETabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If

        If IsNothing(Me.HighRQTabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
        If IsNothing(Me.LowRQMaleTabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
        If IsNothing(Me.LowRQFemaleTabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
        If IsNothing(Me.NormalRQTabPage.Parent) Then
            questionnaireData = questionnaireData & "0"
        Else
            questionnaireData = questionnaireData & "1"
        End If
    End Sub

    ''' <summary>
    ''' The argument is ignored because it is replaced at once by the grid cell's value. Only
    ''' positions 1 to 70 are read back. The tab-page flags are not applied here.
    ''' </summary>
    Private Sub RestoreQuestionnaireData(ByVal questionnaireData As String)
        questionnaireData = frmResult.TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value
        Dim i As Integer = 1
        While i <= 70
            For Each YesCheckKeyValue As KeyValuePair(Of CheckBox, Short) In YesCheckBoxes
                If YesCheckKeyValue.Value = i Then
                    ' Mid returns an empty string past the end of a short value. Such questions,
                    ' like those marked "-", end up with both boxes cleared.
                    If Mid(questionnaireData, i, 1) = "1" Then
                        ' Each change here raises the shared handler, which also updates the other
                        ' boxes with the same number.
                        YesCheckKeyValue.Key.Checked = True
                    Else
                        YesCheckKeyValue.Key.Checked = False
                    End If
                End If
            Next
            For Each NoCheckKeyValue As KeyValuePair(Of CheckBox, Short) In NoCheckBoxes
                If NoCheckKeyValue.Value = i Then
                    If Mid(questionnaireData, i, 1) = "0" Then
                        NoCheckKeyValue.Key.Checked = True
                    Else
                        NoCheckKeyValue.Key.Checked = False
                    End If
                End If
            Next

            i = i + 1
        End While
    End Sub
End Class
