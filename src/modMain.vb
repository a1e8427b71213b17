Module modMain
    'Called by frmSplash once the splash is showing: log in, then open the main window.
    Public Sub Main()
        CreateDatabaseIfMissing()
        Do While frmPassword.ShowDialog() <> DialogResult.Yes  'Cancel ends the program inside frmPassword
        Loop
        frmPassword.Dispose() 'under Mono an undisposed dialog, or a message box it owns, fails in its finalizer when the program ends
        frmMain.Show()
        frmSplash.Close()
    End Sub
End Module
