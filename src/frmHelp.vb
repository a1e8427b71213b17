Public Class frmHelp
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = frmMain
        AboutButton.Image = ImageListHelp.Images(2)
        DisplayAboutInfo()

    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus; the about panel is shown once at load,
    ''' not on every activation.
    ''' </summary>
    Private Sub frmHelp_Activate(sender As Object, e As EventArgs) Handles Me.Activated
        Me.Dock = DockStyle.Fill

    End Sub

    Private Sub WebsiteButton_Click(sender As Object, e As EventArgs)
        Me.aboutGroupBox.Visible = False
        HelpBrowser.Navigate("www.contoso-labs.example")
    End Sub

    Private Sub OfflineHelpButton_Click(sender As Object, e As EventArgs)
        HelpBrowser.Stop()
        HelpBrowser.Navigate(Application.StartupPath + "\help.pdf")
        Me.aboutGroupBox.Visible = False
    End Sub

    Private Sub AboutButton_Click(sender As System.Object, e As EventArgs) Handles AboutButton.Click
        DisplayAboutInfo()
    End Sub

    Private Sub DisplayAboutInfo()
        Me.VersionLabel.Text = "Version " & CStr(My.Application.Info.Version.Major) & "." & CStr(My.Application.Info.Version.Minor)
        Me.txtBuild.Text = "Build " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        Me.aboutGroupBox.Visible = True

        ' Show the expiry date
        Me.txtExpiryDate.Text = ExpiryDate.ToShortDateString
        ' Show the allowed machine serial numbers
        Me.txtAllowedMachines.Text = ""

        ' A "UNIVERSAL" entry replaces everything listed before it with "ANY". Entries after it
        ' are still appended, and an empty list leaves the label blank.
        For Each serialNumber As String In AllowedSerialNumberList
            ' Check if Universal serial number was used
            If serialNumber = "UNIVERSAL" Then
                Me.txtAllowedMachines.Text = "ANY"
            Else
                Me.txtAllowedMachines.Text = Me.txtAllowedMachines.Text + serialNumber + Chr(13) + Chr(10)
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.aboutGroupBox.Visible = False
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub FAQButton_Click(sender As Object, e As EventArgs)
        HelpBrowser.Stop()
        HelpBrowser.Navigate(Application.StartupPath + "\FAQS.pdf")
        Me.aboutGroupBox.Visible = False
    End Sub

    Private Sub TroubleshootingButton_Click(sender As Object, e As EventArgs) Handles TroubleshootingButton.Click
        Try
            ' The name is resolved against Application.StartupPath, not the current working
            ' directory. The shell opens it with the associated viewer.
            System.Diagnostics.Process.Start(Application.StartupPath + "\Troubleshooting.pdf")
        Catch ex As Exception
            MsgBox("Error launching document in Acrobat: " & ex.Message)
        End Try
    End Sub

    Private Sub HelpRequestButton_Click(sender As Object, e As EventArgs) Handles HelpRequestButton.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath + "\Help request form.pdf")
        Catch ex As Exception
            MsgBox("Error launching document in Acrobat: " & ex.Message)
        End Try
    End Sub
End Class
