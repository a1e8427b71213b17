<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRQCalculator
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtRQ As System.Windows.Forms.TextBox
	Public WithEvents labGlucose As System.Windows.Forms.Label
	Public WithEvents labLipid As System.Windows.Forms.Label
	Public WithEvents labLipidValue As System.Windows.Forms.Label
	Public WithEvents labGlucoseValue As System.Windows.Forms.Label
	Public WithEvents FrameResult As System.Windows.Forms.GroupBox
	Public WithEvents labRQ As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRQCalculator))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.txtRQ = New System.Windows.Forms.TextBox()
Me.FrameResult = New System.Windows.Forms.GroupBox()
Me.labGlucose = New System.Windows.Forms.Label()
Me.labLipid = New System.Windows.Forms.Label()
Me.labLipidValue = New System.Windows.Forms.Label()
Me.labGlucoseValue = New System.Windows.Forms.Label()
Me.labRQ = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.FrameResult.SuspendLayout()
Me.SuspendLayout()
'txtRQ
'
Me.txtRQ.AcceptsReturn = True
Me.txtRQ.BackColor = System.Drawing.SystemColors.Window
Me.txtRQ.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtRQ.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtRQ.Location = New System.Drawing.Point(105, 5)
Me.txtRQ.MaxLength = 4
Me.txtRQ.Name = "txtRQ"
Me.txtRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtRQ.Size = New System.Drawing.Size(63, 20)
Me.txtRQ.TabIndex = 7
'
'FrameResult
'
Me.FrameResult.BackColor = System.Drawing.SystemColors.Control
Me.FrameResult.Controls.Add(Me.Label2)
Me.FrameResult.Controls.Add(Me.Label1)
Me.FrameResult.Controls.Add(Me.labGlucose)
Me.FrameResult.Controls.Add(Me.labLipid)
Me.FrameResult.Controls.Add(Me.labLipidValue)
Me.FrameResult.Controls.Add(Me.labGlucoseValue)
Me.FrameResult.ForeColor = System.Drawing.SystemColors.ControlText
Me.FrameResult.Location = New System.Drawing.Point(5, 25)
Me.FrameResult.Name = "FrameResult"
Me.FrameResult.Padding = New System.Windows.Forms.Padding(0)
Me.FrameResult.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.FrameResult.Size = New System.Drawing.Size(186, 87)
Me.FrameResult.TabIndex = 0
Me.FrameResult.TabStop = False
Me.FrameResult.Text = "Result:"
'labGlucose
'
Me.labGlucose.BackColor = System.Drawing.SystemColors.Control
Me.labGlucose.Cursor = System.Windows.Forms.Cursors.Default
Me.labGlucose.ForeColor = System.Drawing.SystemColors.ControlText
Me.labGlucose.Location = New System.Drawing.Point(16, 24)
Me.labGlucose.Name = "labGlucose"
Me.labGlucose.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labGlucose.Size = New System.Drawing.Size(81, 25)
Me.labGlucose.TabIndex = 6
Me.labGlucose.Text = "Glucose"
'labLipid
'
Me.labLipid.BackColor = System.Drawing.SystemColors.Control
Me.labLipid.Cursor = System.Windows.Forms.Cursors.Default
Me.labLipid.ForeColor = System.Drawing.SystemColors.ControlText
Me.labLipid.Location = New System.Drawing.Point(16, 55)
Me.labLipid.Name = "labLipid"
Me.labLipid.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labLipid.Size = New System.Drawing.Size(81, 25)
Me.labLipid.TabIndex = 5
Me.labLipid.Text = "Lipid"
'labLipidValue
'
Me.labLipidValue.BackColor = System.Drawing.SystemColors.Window
Me.labLipidValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.labLipidValue.Cursor = System.Windows.Forms.Cursors.Default
Me.labLipidValue.ForeColor = System.Drawing.SystemColors.WindowText
Me.labLipidValue.Location = New System.Drawing.Point(100, 56)
Me.labLipidValue.Name = "labLipidValue"
Me.labLipidValue.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labLipidValue.Size = New System.Drawing.Size(63, 17)
Me.labLipidValue.TabIndex = 2
'labGlucoseValue
'
Me.labGlucoseValue.BackColor = System.Drawing.SystemColors.Window
Me.labGlucoseValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.labGlucoseValue.Cursor = System.Windows.Forms.Cursors.Default
Me.labGlucoseValue.ForeColor = System.Drawing.SystemColors.WindowText
Me.labGlucoseValue.Location = New System.Drawing.Point(100, 24)
Me.labGlucoseValue.Name = "labGlucoseValue"
Me.labGlucoseValue.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labGlucoseValue.Size = New System.Drawing.Size(63, 17)
Me.labGlucoseValue.TabIndex = 1
'labRQ
'
Me.labRQ.BackColor = System.Drawing.SystemColors.Control
Me.labRQ.Cursor = System.Windows.Forms.Cursors.Default
Me.labRQ.ForeColor = System.Drawing.SystemColors.ControlText
Me.labRQ.Location = New System.Drawing.Point(16, 5)
Me.labRQ.Name = "labRQ"
Me.labRQ.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.labRQ.Size = New System.Drawing.Size(84, 15)
Me.labRQ.TabIndex = 8
Me.labRQ.Text = "RQ:"
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Location = New System.Drawing.Point(166, 26)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(15, 13)
Me.Label1.TabIndex = 7
Me.Label1.Text = "%"
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(165, 59)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(15, 13)
Me.Label2.TabIndex = 8
Me.Label2.Text = "%"
'frmRQCalculator
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(194, 113)
Me.Controls.Add(Me.txtRQ)
Me.Controls.Add(Me.FrameResult)
Me.Controls.Add(Me.labRQ)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(3, 29)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmRQCalculator"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowIcon = False
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "RQ Calculator"
Me.FrameResult.ResumeLayout(False)
Me.FrameResult.PerformLayout()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region 
End Class
