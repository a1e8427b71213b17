''' <summary>
''' The result questionnaire (frmResultQuestionnaire) opened from Results: yes/no answers kept
''' exclusive and in step on every page that shows the question, the answer code saved with the
''' test and the answers restored when it opens again.
''' </summary>
Public Class QuestionnaireTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub AnswersStayExclusiveAndInStepAreSavedAsTheCodeAndComeBackOnReopening()
        Dim clientId As String = Nothing
        Dim main = StartAndLogIn(seed:=Sub() clientId = AddClientWithTests("Jones", #1/10/2026 9:00:00 AM#))
        WaitForForm("frmClient")
        Click(main, "MainResultsBtn")
        Dim results = DirectCast(WaitForForm("frmResult"), zenlerex.frmResult)
        ' the questionnaire reads the scores Results shows
        Assert.NotNull(WaitFor(Function() If(OnUi(results, Function() results.txtRQS.Text) = "", Nothing, results), 20))

        Dim q = OpenQuestionnaire(results)
        ' REP 1600 is above the predicted RMR + 10 % and RQ 0.84 is normal
        Assert.Equal({"High REP", "Normal RQ"}, OnUi(q, Function() q.TabControl2.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()))
        OnUi(q, Sub()
                    UserClick(q._chkQ_137)   ' question 69 yes
                    UserClick(q._chkQ_138)   ' then no
                    UserClick(q.CheckBox1)   ' question 3 yes on the High REP page
                End Sub)
        Assert.False(OnUi(q, Function() q._chkQ_137.Checked))
        ' the High RQ page's copy of question 3 follows, and no is cleared on both pages
        Assert.True(OnUi(q, Function() q._chkQ_205.Checked))
        Assert.False(OnUi(q, Function() q._chkQ_206.Checked OrElse q.CheckBox2.Checked))

        Click(q, "Command1")
        Dim code = CStr(WaitFor(Function() If(StoredTest(clientId).IsNull("Questionaires"), Nothing, StoredTest(clientId)("Questionaires")), 20))
        Assert.Equal(77, code.Length)
        Assert.Equal("1", code.Substring(2, 1))
        Assert.Equal("0", code.Substring(68, 1))
        Assert.Equal("0100001", code.Substring(70))

        ' opening again clears the boxes, restores the saved answers, then the measurements set
        ' question 3 (RQ not above 0.85) back to no
        q = OpenQuestionnaire(results)
        Assert.True(OnUi(q, Function() q._chkQ_138.Checked AndAlso Not q._chkQ_137.Checked))
        Assert.True(OnUi(q, Function() q.CheckBox2.Checked AndAlso Not q.CheckBox1.Checked))
    End Sub

    Private Function OpenQuestionnaire(results As Form) As zenlerex.frmResultQuestionnaire
        Assert.NotNull(WaitFor(Function() If(OnUi(results, Function() FindItem(results, "ResultQuestionnaireBtn").Enabled), results, Nothing), 20))
        Click(results, "ResultQuestionnaireBtn")
        Answer("Have you entered all Anthropometric Data?", "Yes")
        Return DirectCast(WaitForForm("frmResultQuestionnaire"), zenlerex.frmResultQuestionnaire)
    End Function

    ' A mouse click on a check box: Control.InvokeOnClick, as the click message does.
    Private Sub UserClick(box As CheckBox)
        GetType(Control).GetMethod("InvokeOnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {box, EventArgs.Empty})
    End Sub

    Private Function StoredTest(clientId As String) As DataRow
        Dim ds As New zenlerex.zenlerexDataSet
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(ds.Test)
        Return ds.Test.Select("ClientId = '" & clientId & "'").Single()
    End Function
End Class
