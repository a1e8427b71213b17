<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TroubleshootingButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpRequestButton = New System.Windows.Forms.ToolStripButton()
        Me.AboutButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ForwardButton = New System.Windows.Forms.ToolStripButton()
        Me.BackButton = New System.Windows.Forms.ToolStripButton()
        Me.StopButton = New System.Windows.Forms.ToolStripButton()
        Me.RefreshButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpBrowser = New System.Windows.Forms.WebBrowser()
        Me.ImageListHelp = New System.Windows.Forms.ImageList(Me.components)
        Me.aboutGroupBox = New System.Windows.Forms.GroupBox()
        Me.txtBuild = New System.Windows.Forms.Label()
        Me.txtAllowedMachines = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtExpiryDate = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.aboutGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TroubleshootingButton, Me.HelpRequestButton, Me.AboutButton, Me.ToolStripSeparator1, Me.ForwardButton, Me.BackButton, Me.StopButton, Me.RefreshButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(830, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TroubleshootingButton
        '
        Me.TroubleshootingButton.BackColor = System.Drawing.SystemColors.Control
        Me.TroubleshootingButton.Image = CType(resources.GetObject("TroubleshootingButton.Image"), System.Drawing.Image)
        Me.TroubleshootingButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TroubleshootingButton.Name = "TroubleshootingButton"
        Me.TroubleshootingButton.Size = New System.Drawing.Size(115, 22)
        Me.TroubleshootingButton.Text = "Troubleshooting"
        '
        'HelpRequestButton
        '
        Me.HelpRequestButton.BackColor = System.Drawing.SystemColors.Control
        Me.HelpRequestButton.Image = CType(resources.GetObject("HelpRequestButton.Image"), System.Drawing.Image)
        Me.HelpRequestButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpRequestButton.Name = "HelpRequestButton"
        Me.HelpRequestButton.Size = New System.Drawing.Size(128, 22)
        Me.HelpRequestButton.Text = "Help Request Form"
        '
        'AboutButton
        '
        Me.AboutButton.BackColor = System.Drawing.SystemColors.Control
        Me.AboutButton.Image = CType(resources.GetObject("AboutButton.Image"), System.Drawing.Image)
        Me.AboutButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(60, 22)
        Me.AboutButton.Text = "About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(150, 0, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Visible = False
        '
        'ForwardButton
        '
        Me.ForwardButton.Image = CType(resources.GetObject("ForwardButton.Image"), System.Drawing.Image)
        Me.ForwardButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Size = New System.Drawing.Size(70, 22)
        Me.ForwardButton.Text = "Forward"
        Me.ForwardButton.Visible = False
        '
        'BackButton
        '
        Me.BackButton.Image = CType(resources.GetObject("BackButton.Image"), System.Drawing.Image)
        Me.BackButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(52, 22)
        Me.BackButton.Text = "Back"
        Me.BackButton.Visible = False
        '
        'StopButton
        '
        Me.StopButton.Image = CType(resources.GetObject("StopButton.Image"), System.Drawing.Image)
        Me.StopButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(51, 22)
        Me.StopButton.Text = "Stop"
        Me.StopButton.Visible = False
        '
        'RefreshButton
        '
        Me.RefreshButton.Image = CType(resources.GetObject("RefreshButton.Image"), System.Drawing.Image)
        Me.RefreshButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(66, 22)
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.Visible = False
        '
        'HelpBrowser
        '
        Me.HelpBrowser.AllowWebBrowserDrop = False
        Me.HelpBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpBrowser.Location = New System.Drawing.Point(0, 25)
        Me.HelpBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.HelpBrowser.Name = "HelpBrowser"
        Me.HelpBrowser.Size = New System.Drawing.Size(830, 668)
        Me.HelpBrowser.TabIndex = 1
        '
        'ImageListHelp
        '
        Me.ImageListHelp.ImageStream = CType(resources.GetObject("ImageListHelp.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListHelp.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListHelp.Images.SetKeyName(0, "")
        Me.ImageListHelp.Images.SetKeyName(1, "")
        Me.ImageListHelp.Images.SetKeyName(2, "")
        '
        'aboutGroupBox
        '
        Me.aboutGroupBox.BackColor = System.Drawing.SystemColors.Info
        Me.aboutGroupBox.Controls.Add(Me.txtBuild)
        Me.aboutGroupBox.Controls.Add(Me.txtAllowedMachines)
        Me.aboutGroupBox.Controls.Add(Me.Label5)
        Me.aboutGroupBox.Controls.Add(Me.txtExpiryDate)
        Me.aboutGroupBox.Controls.Add(Me.Label4)
        Me.aboutGroupBox.Controls.Add(Me.Label3)
        Me.aboutGroupBox.Controls.Add(Me.Label2)
        Me.aboutGroupBox.Controls.Add(Me.VersionLabel)
        Me.aboutGroupBox.Controls.Add(Me.Label1)
        Me.aboutGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aboutGroupBox.Location = New System.Drawing.Point(0, 25)
        Me.aboutGroupBox.Name = "aboutGroupBox"
        Me.aboutGroupBox.Size = New System.Drawing.Size(830, 668)
        Me.aboutGroupBox.TabIndex = 2
        Me.aboutGroupBox.TabStop = False
        Me.aboutGroupBox.Text = "About"
        Me.aboutGroupBox.Visible = False
        '
        'txtBuild
        '
        Me.txtBuild.AutoSize = True
        Me.txtBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuild.Location = New System.Drawing.Point(390, 153)
        Me.txtBuild.Name = "txtBuild"
        Me.txtBuild.Size = New System.Drawing.Size(38, 16)
        Me.txtBuild.TabIndex = 8
        Me.txtBuild.Text = "Build"
        '
        'txtAllowedMachines
        '
        Me.txtAllowedMachines.AutoSize = True
        Me.txtAllowedMachines.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllowedMachines.Location = New System.Drawing.Point(337, 331)
        Me.txtAllowedMachines.Name = "txtAllowedMachines"
        Me.txtAllowedMachines.Size = New System.Drawing.Size(165, 24)
        Me.txtAllowedMachines.TabIndex = 7
        Me.txtAllowedMachines.Text = "Allowed Machines"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(293, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(259, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "For use with ZENLEREX machines:"
        '
        'txtExpiryDate
        '
        Me.txtExpiryDate.AutoSize = True
        Me.txtExpiryDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpiryDate.Location = New System.Drawing.Point(490, 262)
        Me.txtExpiryDate.Name = "txtExpiryDate"
        Me.txtExpiryDate.Size = New System.Drawing.Size(106, 24)
        Me.txtExpiryDate.TabIndex = 5
        Me.txtExpiryDate.Text = "Expiry Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(236, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Software Licence valid until"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(315, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(172, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "© Contoso Labs 2016"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(262, 187)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(262, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "by  Contoso Labs"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(268, 147)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(116, 24)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "version label"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(631, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ECHealth - Practitioner Software for use with ZENLEREX"
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 693)
        Me.Controls.Add(Me.aboutGroupBox)
        Me.Controls.Add(Me.HelpBrowser)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Help"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.aboutGroupBox.ResumeLayout(False)
        Me.aboutGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents AboutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ForwardButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BackButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StopButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents ImageListHelp As System.Windows.Forms.ImageList
    Friend WithEvents aboutGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtExpiryDate As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAllowedMachines As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBuild As System.Windows.Forms.Label
    Friend WithEvents HelpRequestButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TroubleshootingButton As System.Windows.Forms.ToolStripButton
End Class
