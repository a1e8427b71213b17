Public Class frmAreYouSure

    ' This form is shown modeless by the Stop Test button, so the test keeps reading data while
    ' the question is open.
    Private Sub AreYouSureYesbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureYesbtn.Click
        frmTest.cmdEndTest()
        Me.Close()
    End Sub

    Private Sub AreYouSureNobtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureNobtn.Click
        Me.Close()
    End Sub
End Class
