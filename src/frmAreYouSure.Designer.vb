<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreYouSure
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
        Me.AreYouSureLabel = New System.Windows.Forms.Label()
        Me.AreYouSureYesbtn = New System.Windows.Forms.Button()
        Me.AreYouSureNobtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AreYouSureLabel
        '
        Me.AreYouSureLabel.Location = New System.Drawing.Point(12, 20)
        Me.AreYouSureLabel.Name = "AreYouSureLabel"
        Me.AreYouSureLabel.Size = New System.Drawing.Size(260, 40)
        Me.AreYouSureLabel.TabIndex = 2
        Me.AreYouSureLabel.Text = "Are you sure you want to stop the test?"
        Me.AreYouSureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AreYouSureYesbtn
        '
        Me.AreYouSureYesbtn.Location = New System.Drawing.Point(61, 75)
        Me.AreYouSureYesbtn.Name = "AreYouSureYesbtn"
        Me.AreYouSureYesbtn.Size = New System.Drawing.Size(75, 23)
        Me.AreYouSureYesbtn.TabIndex = 0
        Me.AreYouSureYesbtn.Text = "Yes"
        Me.AreYouSureYesbtn.UseVisualStyleBackColor = True
        '
        'AreYouSureNobtn
        '
        Me.AreYouSureNobtn.Location = New System.Drawing.Point(148, 75)
        Me.AreYouSureNobtn.Name = "AreYouSureNobtn"
        Me.AreYouSureNobtn.Size = New System.Drawing.Size(75, 23)
        Me.AreYouSureNobtn.TabIndex = 1
        Me.AreYouSureNobtn.Text = "No"
        Me.AreYouSureNobtn.UseVisualStyleBackColor = True
        '
        'frmAreYouSure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.AreYouSureNobtn
        Me.ClientSize = New System.Drawing.Size(284, 115)
        Me.Controls.Add(Me.AreYouSureNobtn)
        Me.Controls.Add(Me.AreYouSureYesbtn)
        Me.Controls.Add(Me.AreYouSureLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreYouSure"
        Me.ShowInTaskbar = False
        Me.Text = "Stop Test"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AreYouSureLabel As System.Windows.Forms.Label
    Friend WithEvents AreYouSureYesbtn As System.Windows.Forms.Button
    Friend WithEvents AreYouSureNobtn As System.Windows.Forms.Button
End Class
