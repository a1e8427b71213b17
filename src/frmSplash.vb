''' <summary>
''' Shows itself during its own load, then hands control to Main.
''' </summary>
Friend Class frmSplash


    Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Main()

    End Sub

End Class
