Partial Class frmResultQuestionnaire
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.CheckBox18.Location = New System.Drawing.Point(404, 140)
		Me.CheckBox18.Name = "CheckBox18"
		Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox18.Size = New System.Drawing.Size(40, 17)
		Me.CheckBox18.TabIndex = 244
		Me.CheckBox18.Text = "No"
		Me.CheckBox18.UseVisualStyleBackColor = False
		Me.Label81.BackColor = System.Drawing.SystemColors.Control
		Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label81.Location = New System.Drawing.Point(4, 12)
		Me.Label81.Name = "Label81"
		Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label81.Size = New System.Drawing.Size(245, 13)
		Me.Label81.TabIndex = 270
		Me.Label81.Text = "Poor mitochondrial efficiency"
		Me.Label82.BackColor = System.Drawing.SystemColors.Control
		Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label82.Location = New System.Drawing.Point(4, 28)
		Me.Label82.Name = "Label82"
		Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label82.Size = New System.Drawing.Size(261, 17)
		Me.Label82.TabIndex = 269
		Me.Label82.Text = "1.  Was the RQ score higher than normal?"
		Me.Label83.BackColor = System.Drawing.SystemColors.Control
		Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label83.Location = New System.Drawing.Point(4, 44)
		Me.Label83.Name = "Label83"
		Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label83.Size = New System.Drawing.Size(310, 16)
		Me.Label83.TabIndex = 268
		Me.Label83.Text = "2.  Did the client score highly in the EFA questionnaire?"
		Me.Label84.BackColor = System.Drawing.SystemColors.Control
		Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label84.Location = New System.Drawing.Point(4, 61)
		Me.Label84.Name = "Label84"
		Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label84.Size = New System.Drawing.Size(249, 13)
		Me.Label84.TabIndex = 267
		Me.Label84.Text = "3.  Are sex hormone levels likely to be reduced?"
		Me.Label85.BackColor = System.Drawing.SystemColors.Control
		Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label85.Location = New System.Drawing.Point(4, 77)
		Me.Label85.Name = "Label85"
		Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label85.Size = New System.Drawing.Size(253, 13)
		Me.Label85.TabIndex = 266
		Me.Label85.Text = "4.  Does the client have low iron levels?"
		Me.Label86.BackColor = System.Drawing.SystemColors.Control
		Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label86.Location = New System.Drawing.Point(4, 93)
		Me.Label86.Name = "Label86"
		Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label86.Size = New System.Drawing.Size(329, 13)
		Me.Label86.TabIndex = 265
		Me.Label86.Text = "5.  Has the patient been exposed to heavy metals or pesticides?"
		Me.Label87.BackColor = System.Drawing.SystemColors.Control
		Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label87.Location = New System.Drawing.Point(4, 109)
		Me.Label87.Name = "Label87"
		Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label87.Size = New System.Drawing.Size(362, 13)
		Me.Label87.TabIndex = 264
		Me.Label87.Text = "6.  Does the client work close to high levels of electromagnetic radiation?"
		Me.Label88.BackColor = System.Drawing.SystemColors.Control
		Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label88.Location = New System.Drawing.Point(4, 125)
		Me.Label88.Name = "Label88"
		Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label88.Size = New System.Drawing.Size(269, 13)
		Me.Label88.TabIndex = 263
		Me.Label88.Text = "7.  Is the client taking any medication?"
		Me.Label89.BackColor = System.Drawing.SystemColors.Control
		Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label89.Location = New System.Drawing.Point(4, 141)
		Me.Label89.Name = "Label89"
		Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label89.Size = New System.Drawing.Size(269, 13)
		Me.Label89.TabIndex = 262
		Me.Label89.Text = "8. Does the Krebs Cycle require investigation?"
		Me.Frame12.BackColor = System.Drawing.SystemColors.Control
		Me.Frame12.Controls.Add(_chkQ_39)
		Me.Frame12.Controls.Add(_chkQ_40)
		Me.Frame12.Controls.Add(_chkQ_41)
		Me.Frame12.Controls.Add(_chkQ_42)
		Me.Frame12.Controls.Add(_chkQ_43)
		Me.Frame12.Controls.Add(_chkQ_44)
		Me.Frame12.Controls.Add(Label35)
		Me.Frame12.Controls.Add(Label34)
		Me.Frame12.Controls.Add(Label33)
		Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame12.Location = New System.Drawing.Point(12, 16)
		Me.Frame12.Name = "Frame12"
		Me.Frame12.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame12.Size = New System.Drawing.Size(653, 72)
		Me.Frame12.TabIndex = 83
		Me.Frame12.TabStop = False
		Me._chkQ_39.AutoSize = True
		Me._chkQ_39.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_39.Enabled = False
		Me._chkQ_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_39, CType(39, Short))
		Me._chkQ_39.Location = New System.Drawing.Point(276, 12)
		Me._chkQ_39.Name = "_chkQ_39"
		Me._chkQ_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_39.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_39.TabIndex = 89
		Me._chkQ_39.Text = "Yes"
		Me._chkQ_39.UseVisualStyleBackColor = False
		Me._chkQ_40.AutoSize = True
		Me._chkQ_40.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_40.Enabled = False
		Me._chkQ_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_40, CType(40, Short))
		Me._chkQ_40.Location = New System.Drawing.Point(320, 12)
		Me._chkQ_40.Name = "_chkQ_40"
		Me._chkQ_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_40.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_40.TabIndex = 88
		Me._chkQ_40.Text = "No"
		Me._chkQ_40.UseVisualStyleBackColor = False
		Me._chkQ_41.AutoSize = True
		Me._chkQ_41.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_41.Enabled = False
		Me._chkQ_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_41, CType(41, Short))
		Me._chkQ_41.Location = New System.Drawing.Point(276, 28)
		Me._chkQ_41.Name = "_chkQ_41"
		Me._chkQ_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_41.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_41.TabIndex = 87
		Me._chkQ_41.Text = "Yes"
		Me._chkQ_41.UseVisualStyleBackColor = False
		Me._chkQ_42.AutoSize = True
		Me._chkQ_42.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_42.Enabled = False
		Me._chkQ_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_42, CType(42, Short))
		Me._chkQ_42.Location = New System.Drawing.Point(320, 28)
		Me._chkQ_42.Name = "_chkQ_42"
		Me._chkQ_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_42.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_42.TabIndex = 86
		Me._chkQ_42.Text = "No"
		Me._chkQ_42.UseVisualStyleBackColor = False
		Me._chkQ_43.AutoSize = True
		Me._chkQ_43.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_43.Enabled = False
		Me._chkQ_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_43, CType(43, Short))
		Me._chkQ_43.Location = New System.Drawing.Point(276, 44)
		Me._chkQ_43.Name = "_chkQ_43"
		Me._chkQ_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_43.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_43.TabIndex = 85
		Me._chkQ_43.Text = "Yes"
		Me._chkQ_43.UseVisualStyleBackColor = False
		Me._chkQ_44.AutoSize = True
		Me._chkQ_44.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_44.Enabled = False
		Me._chkQ_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_44, CType(44, Short))
		Me._chkQ_44.Location = New System.Drawing.Point(320, 44)
		Me._chkQ_44.Name = "_chkQ_44"
		Me._chkQ_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_44.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_44.TabIndex = 84
		Me._chkQ_44.Text = "No"
		Me._chkQ_44.UseVisualStyleBackColor = False
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(4, 12)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(245, 17)
		Me.Label35.TabIndex = 92
		Me.Label35.Text = "1. High expired volume? "
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(4, 28)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(261, 17)
		Me.Label34.TabIndex = 91
		Me.Label34.Text = "2. Good mitochondrial efficiency?"
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(4, 44)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(249, 13)
		Me.Label33.TabIndex = 90
		Me.Label33.Text = "3. Fast breathing rate?"
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Frame9)
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(4, 291)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(677, 213)
		Me.Frame8.TabIndex = 59
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Client"
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Controls.Add(_chkQ_61)
		Me.Frame9.Controls.Add(_chkQ_62)
		Me.Frame9.Controls.Add(_chkQ_47)
		Me.Frame9.Controls.Add(_chkQ_48)
		Me.Frame9.Controls.Add(_chkQ_58)
		Me.Frame9.Controls.Add(_chkQ_57)
		Me.Frame9.Controls.Add(_chkQ_56)
		Me.Frame9.Controls.Add(_chkQ_55)
		Me.Frame9.Controls.Add(_chkQ_54)
		Me.Frame9.Controls.Add(_chkQ_53)
		Me.Frame9.Controls.Add(_chkQ_52)
		Me.Frame9.Controls.Add(_chkQ_51)
		Me.Frame9.Controls.Add(_chkQ_50)
		Me.Frame9.Controls.Add(_chkQ_49)
		Me.Frame9.Controls.Add(_chkQ_46)
		Me.Frame9.Controls.Add(_chkQ_45)
		Me.Frame9.Controls.Add(_chkQ_60)
		Me.Frame9.Controls.Add(_chkQ_59)
		Me.Frame9.Controls.Add(Label26)
		Me.Frame9.Controls.Add(Label71)
		Me.Frame9.Controls.Add(Label27)
		Me.Frame9.Controls.Add(Label25)
		Me.Frame9.Controls.Add(Label24)
		Me.Frame9.Controls.Add(Label23)
		Me.Frame9.Controls.Add(Label22)
		Me.Frame9.Controls.Add(Label21)
		Me.Frame9.Controls.Add(Label20)
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(12, 20)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(649, 181)
		Me.Frame9.TabIndex = 60
		Me.Frame9.TabStop = False
		Me._chkQ_61.AutoSize = True
		Me._chkQ_61.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_61, CType(61, Short))
		Me._chkQ_61.Location = New System.Drawing.Point(360, 152)
		Me._chkQ_61.Name = "_chkQ_61"
		Me._chkQ_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_61.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_61.TabIndex = 239
		Me._chkQ_61.Text = "Yes"
		Me._chkQ_61.UseVisualStyleBackColor = False
		Me._chkQ_62.AutoSize = True
		Me._chkQ_62.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_62, CType(62, Short))
		Me._chkQ_62.Location = New System.Drawing.Point(404, 152)
		Me._chkQ_62.Name = "_chkQ_62"
		Me._chkQ_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_62.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_62.TabIndex = 238
		Me._chkQ_62.Text = "No"
		Me._chkQ_62.UseVisualStyleBackColor = False
		Me._chkQ_47.AutoSize = True
		Me._chkQ_47.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_47, CType(47, Short))
		Me._chkQ_47.Location = New System.Drawing.Point(360, 28)
		Me._chkQ_47.Name = "_chkQ_47"
		Me._chkQ_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_47.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_47.TabIndex = 235
		Me._chkQ_47.Text = "Yes"
		Me._chkQ_47.UseVisualStyleBackColor = False
		Me._chkQ_48.AutoSize = True
		Me._chkQ_48.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_48, CType(48, Short))
		Me._chkQ_48.Location = New System.Drawing.Point(404, 28)
		Me._chkQ_48.Name = "_chkQ_48"
		Me._chkQ_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_48.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_48.TabIndex = 234
		Me._chkQ_48.Text = "No"
		Me._chkQ_48.UseVisualStyleBackColor = False
		Me._chkQ_58.AutoSize = True
		Me._chkQ_58.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_58, CType(58, Short))
		Me._chkQ_58.Location = New System.Drawing.Point(404, 119)
		Me._chkQ_58.Name = "_chkQ_58"
		Me._chkQ_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_58.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_58.TabIndex = 74
		Me._chkQ_58.Text = "No"
		Me._chkQ_58.UseVisualStyleBackColor = False
		Me._chkQ_57.AutoSize = True
		Me._chkQ_57.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_57, CType(57, Short))
		Me._chkQ_57.Location = New System.Drawing.Point(360, 119)
		Me._chkQ_57.Name = "_chkQ_57"
		Me._chkQ_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_57.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_57.TabIndex = 73
		Me._chkQ_57.Text = "Yes"
		Me._chkQ_57.UseVisualStyleBackColor = False
		Me._chkQ_56.AutoSize = True
		Me._chkQ_56.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_56, CType(56, Short))
		Me._chkQ_56.Location = New System.Drawing.Point(404, 103)
		Me._chkQ_56.Name = "_chkQ_56"
		Me._chkQ_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_56.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_56.TabIndex = 72
		Me._chkQ_56.Text = "No"
		Me._chkQ_56.UseVisualStyleBackColor = False
		Me._chkQ_55.AutoSize = True
		Me._chkQ_55.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_55, CType(55, Short))
		Me._chkQ_55.Location = New System.Drawing.Point(360, 103)
		Me._chkQ_55.Name = "_chkQ_55"
		Me._chkQ_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_55.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_55.TabIndex = 71
		Me._chkQ_55.Text = "Yes"
		Me._chkQ_55.UseVisualStyleBackColor = False
		Me._chkQ_54.AutoSize = True
		Me._chkQ_54.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_54, CType(54, Short))
		Me._chkQ_54.Location = New System.Drawing.Point(404, 87)
		Me._chkQ_54.Name = "_chkQ_54"
		Me._chkQ_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_54.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_54.TabIndex = 70
		Me._chkQ_54.Text = "No"
		Me._chkQ_54.UseVisualStyleBackColor = False
		Me._chkQ_53.AutoSize = True
		Me._chkQ_53.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_53, CType(53, Short))
		Me._chkQ_53.Location = New System.Drawing.Point(360, 87)
		Me._chkQ_53.Name = "_chkQ_53"
		Me._chkQ_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_53.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_53.TabIndex = 69
		Me._chkQ_53.Text = "Yes"
		Me._chkQ_53.UseVisualStyleBackColor = False
		Me._chkQ_52.AutoSize = True
		Me._chkQ_52.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_52, CType(52, Short))
		Me._chkQ_52.Location = New System.Drawing.Point(404, 60)
		Me._chkQ_52.Name = "_chkQ_52"
		Me._chkQ_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_52.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_52.TabIndex = 68
		Me._chkQ_52.Text = "No"
		Me._chkQ_52.UseVisualStyleBackColor = False
		Me._chkQ_51.AutoSize = True
		Me._chkQ_51.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_51, CType(51, Short))
		Me._chkQ_51.Location = New System.Drawing.Point(360, 60)
		Me._chkQ_51.Name = "_chkQ_51"
		Me._chkQ_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_51.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_51.TabIndex = 67
		Me._chkQ_51.Text = "Yes"
		Me._chkQ_51.UseVisualStyleBackColor = False
		Me._chkQ_50.AutoSize = True
		Me._chkQ_50.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_50, CType(50, Short))
		Me._chkQ_50.Location = New System.Drawing.Point(404, 44)
		Me._chkQ_50.Name = "_chkQ_50"
		Me._chkQ_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_50.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_50.TabIndex = 66
		Me._chkQ_50.Text = "No"
		Me._chkQ_50.UseVisualStyleBackColor = False
		Me._chkQ_49.AutoSize = True
		Me._chkQ_49.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_49, CType(49, Short))
		Me._chkQ_49.Location = New System.Drawing.Point(360, 44)
		Me._chkQ_49.Name = "_chkQ_49"
		Me._chkQ_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_49.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_49.TabIndex = 65
		Me._chkQ_49.Text = "Yes"
		Me._chkQ_49.UseVisualStyleBackColor = False
		Me._chkQ_46.AutoSize = True
		Me._chkQ_46.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_46, CType(46, Short))
		Me._chkQ_46.Location = New System.Drawing.Point(404, 12)
		Me._chkQ_46.Name = "_chkQ_46"
		Me._chkQ_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_46.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_46.TabIndex = 64
		Me._chkQ_46.Text = "No"
		Me._chkQ_46.UseVisualStyleBackColor = False
		Me._chkQ_45.AutoSize = True
		Me._chkQ_45.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_45, CType(45, Short))
		Me._chkQ_45.Location = New System.Drawing.Point(360, 12)
		Me._chkQ_45.Name = "_chkQ_45"
		Me._chkQ_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_45.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_45.TabIndex = 63
		Me._chkQ_45.Text = "Yes"
		Me._chkQ_45.UseVisualStyleBackColor = False
		Me._chkQ_60.AutoSize = True
		Me._chkQ_60.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_60, CType(60, Short))
		Me._chkQ_60.Location = New System.Drawing.Point(404, 135)
		Me._chkQ_60.Name = "_chkQ_60"
		Me._chkQ_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_60.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_60.TabIndex = 62
		Me._chkQ_60.Text = "No"
		Me._chkQ_60.UseVisualStyleBackColor = False
		Me._chkQ_59.AutoSize = True
		Me._chkQ_59.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_59, CType(59, Short))
		Me._chkQ_59.Location = New System.Drawing.Point(360, 135)
		Me._chkQ_59.Name = "_chkQ_59"
		Me._chkQ_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_59.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_59.TabIndex = 61
		Me._chkQ_59.Text = "Yes"
		Me._chkQ_59.UseVisualStyleBackColor = False
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(4, 44)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(341, 17)
		Me.Label26.TabIndex = 237
		Me.Label26.Text = "3. Have you eaten in the past four hours?"
		Me.Label71.BackColor = System.Drawing.SystemColors.Control
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label71.Location = New System.Drawing.Point(4, 28)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(341, 17)
		Me.Label71.TabIndex = 236
		Me.Label71.Text = "2. Have you had coffee, tea or soft drink in past four hours?"
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(4, 12)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(345, 17)
		Me.Label27.TabIndex = 81
		Me.Label27.Text = "1. Have you smoked a cigarette in the past four hours?"
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(4, 60)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(349, 27)
		Me.Label25.TabIndex = 80
		Me.Label25.Text = "4. Have you performed any activity in the past twelve hours that would increase y" &
	"our body temperature?"
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(4, 87)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(349, 17)
		Me.Label24.TabIndex = 79
		Me.Label24.Text = "5. Are you feeling hotter than normal?"
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(4, 103)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(337, 17)
		Me.Label23.TabIndex = 78
		Me.Label23.Text = "6. Are you taking medication or supplements?"
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(4, 119)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(329, 17)
		Me.Label22.TabIndex = 77
		Me.Label22.Text = "7. Do you have a known thyroid problem?"
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(4, 135)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(329, 17)
		Me.Label21.TabIndex = 76
		Me.Label21.Text = "8. Have you recently been sick?"
		Me.Label20.AutoSize = True
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(4, 151)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(197, 13)
		Me.Label20.TabIndex = 75
		Me.Label20.Text = "9. Are you currently stressed or anxious?"
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Frame5)
		Me.Frame2.Controls.Add(Frame1)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(3, 8)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(701, 520)
		Me.Frame2.TabIndex = 1
		Me.Frame2.TabStop = False
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Frame6)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(4, 240)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(685, 177)
		Me.Frame5.TabIndex = 29
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Client"
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(_chkQ_35)
		Me.Frame6.Controls.Add(_chkQ_36)
		Me.Frame6.Controls.Add(_chkQ_37)
		Me.Frame6.Controls.Add(_chkQ_38)
		Me.Frame6.Controls.Add(_chkQ_21)
		Me.Frame6.Controls.Add(_chkQ_22)
		Me.Frame6.Controls.Add(_chkQ_23)
		Me.Frame6.Controls.Add(_chkQ_24)
		Me.Frame6.Controls.Add(_chkQ_25)
		Me.Frame6.Controls.Add(_chkQ_26)
		Me.Frame6.Controls.Add(_chkQ_27)
		Me.Frame6.Controls.Add(_chkQ_28)
		Me.Frame6.Controls.Add(_chkQ_29)
		Me.Frame6.Controls.Add(_chkQ_30)
		Me.Frame6.Controls.Add(_chkQ_31)
		Me.Frame6.Controls.Add(_chkQ_32)
		Me.Frame6.Controls.Add(_chkQ_33)
		Me.Frame6.Controls.Add(_chkQ_34)
		Me.Frame6.Controls.Add(Label18)
		Me.Frame6.Controls.Add(Label17)
		Me.Frame6.Controls.Add(Label16)
		Me.Frame6.Controls.Add(Label15)
		Me.Frame6.Controls.Add(Label14)
		Me.Frame6.Controls.Add(Label13)
		Me.Frame6.Controls.Add(Label12)
		Me.Frame6.Controls.Add(Label11)
		Me.Frame6.Controls.Add(Label10)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(12, 12)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(657, 161)
		Me.Frame6.TabIndex = 30
		Me.Frame6.TabStop = False
		Me._chkQ_35.AutoSize = True
		Me._chkQ_35.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_35, CType(35, Short))
		Me._chkQ_35.Location = New System.Drawing.Point(360, 124)
		Me._chkQ_35.Name = "_chkQ_35"
		Me._chkQ_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_35.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_35.TabIndex = 57
		Me._chkQ_35.Text = "Yes"
		Me._chkQ_35.UseVisualStyleBackColor = False
		Me._chkQ_36.AutoSize = True
		Me._chkQ_36.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_36, CType(36, Short))
		Me._chkQ_36.Location = New System.Drawing.Point(404, 124)
		Me._chkQ_36.Name = "_chkQ_36"
		Me._chkQ_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_36.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_36.TabIndex = 56
		Me._chkQ_36.Text = "No"
		Me._chkQ_36.UseVisualStyleBackColor = False
		Me._chkQ_37.AutoSize = True
		Me._chkQ_37.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_37, CType(37, Short))
		Me._chkQ_37.Location = New System.Drawing.Point(360, 140)
		Me._chkQ_37.Name = "_chkQ_37"
		Me._chkQ_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_37.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_37.TabIndex = 55
		Me._chkQ_37.Text = "Yes"
		Me._chkQ_37.UseVisualStyleBackColor = False
		Me._chkQ_38.AutoSize = True
		Me._chkQ_38.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_38, CType(38, Short))
		Me._chkQ_38.Location = New System.Drawing.Point(404, 140)
		Me._chkQ_38.Name = "_chkQ_38"
		Me._chkQ_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_38.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_38.TabIndex = 54
		Me._chkQ_38.Text = "No"
		Me._chkQ_38.UseVisualStyleBackColor = False
		Me._chkQ_21.AutoSize = True
		Me._chkQ_21.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_21, CType(21, Short))
		Me._chkQ_21.Location = New System.Drawing.Point(360, 12)
		Me._chkQ_21.Name = "_chkQ_21"
		Me._chkQ_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_21.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_21.TabIndex = 53
		Me._chkQ_21.Text = "Yes"
		Me._chkQ_21.UseVisualStyleBackColor = False
		Me._chkQ_22.AutoSize = True
		Me._chkQ_22.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_22, CType(22, Short))
		Me._chkQ_22.Location = New System.Drawing.Point(404, 12)
		Me._chkQ_22.Name = "_chkQ_22"
		Me._chkQ_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_22.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_22.TabIndex = 52
		Me._chkQ_22.Text = "No"
		Me._chkQ_22.UseVisualStyleBackColor = False
		Me._chkQ_23.AutoSize = True
		Me._chkQ_23.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_23, CType(23, Short))
		Me._chkQ_23.Location = New System.Drawing.Point(360, 28)
		Me._chkQ_23.Name = "_chkQ_23"
		Me._chkQ_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_23.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_23.TabIndex = 51
		Me._chkQ_23.Text = "Yes"
		Me._chkQ_23.UseVisualStyleBackColor = False
		Me._chkQ_24.AutoSize = True
		Me._chkQ_24.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_24, CType(24, Short))
		Me._chkQ_24.Location = New System.Drawing.Point(404, 28)
		Me._chkQ_24.Name = "_chkQ_24"
		Me._chkQ_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_24.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_24.TabIndex = 50
		Me._chkQ_24.Text = "No"
		Me._chkQ_24.UseVisualStyleBackColor = False
		Me._chkQ_25.AutoSize = True
		Me._chkQ_25.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_25, CType(25, Short))
		Me._chkQ_25.Location = New System.Drawing.Point(360, 44)
		Me._chkQ_25.Name = "_chkQ_25"
		Me._chkQ_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_25.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_25.TabIndex = 49
		Me._chkQ_25.Text = "Yes"
		Me._chkQ_25.UseVisualStyleBackColor = False
		Me._chkQ_26.AutoSize = True
		Me._chkQ_26.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_26, CType(26, Short))
		Me._chkQ_26.Location = New System.Drawing.Point(404, 44)
		Me._chkQ_26.Name = "_chkQ_26"
		Me._chkQ_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_26.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_26.TabIndex = 48
		Me._chkQ_26.Text = "No"
		Me._chkQ_26.UseVisualStyleBackColor = False
		Me._chkQ_27.AutoSize = True
		Me._chkQ_27.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_27, CType(27, Short))
		Me._chkQ_27.Location = New System.Drawing.Point(360, 60)
		Me._chkQ_27.Name = "_chkQ_27"
		Me._chkQ_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_27.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_27.TabIndex = 47
		Me._chkQ_27.Text = "Yes"
		Me._chkQ_27.UseVisualStyleBackColor = False
		Me._chkQ_28.AutoSize = True
		Me._chkQ_28.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_28, CType(28, Short))
		Me._chkQ_28.Location = New System.Drawing.Point(404, 60)
		Me._chkQ_28.Name = "_chkQ_28"
		Me._chkQ_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_28.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_28.TabIndex = 46
		Me._chkQ_28.Text = "No"
		Me._chkQ_28.UseVisualStyleBackColor = False
		Me._chkQ_29.AutoSize = True
		Me._chkQ_29.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_29, CType(29, Short))
		Me._chkQ_29.Location = New System.Drawing.Point(360, 76)
		Me._chkQ_29.Name = "_chkQ_29"
		Me._chkQ_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_29.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_29.TabIndex = 45
		Me._chkQ_29.Text = "Yes"
		Me._chkQ_29.UseVisualStyleBackColor = False
		Me._chkQ_30.AutoSize = True
		Me._chkQ_30.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_30, CType(30, Short))
		Me._chkQ_30.Location = New System.Drawing.Point(404, 76)
		Me._chkQ_30.Name = "_chkQ_30"
		Me._chkQ_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_30.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_30.TabIndex = 44
		Me._chkQ_30.Text = "No"
		Me._chkQ_30.UseVisualStyleBackColor = False
		Me._chkQ_31.AutoSize = True
		Me._chkQ_31.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_31, CType(31, Short))
		Me._chkQ_31.Location = New System.Drawing.Point(360, 92)
		Me._chkQ_31.Name = "_chkQ_31"
		Me._chkQ_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_31.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_31.TabIndex = 43
		Me._chkQ_31.Text = "Yes"
		Me._chkQ_31.UseVisualStyleBackColor = False
		Me._chkQ_32.AutoSize = True
		Me._chkQ_32.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_32, CType(32, Short))
		Me._chkQ_32.Location = New System.Drawing.Point(404, 92)
		Me._chkQ_32.Name = "_chkQ_32"
		Me._chkQ_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_32.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_32.TabIndex = 42
		Me._chkQ_32.Text = "No"
		Me._chkQ_32.UseVisualStyleBackColor = False
		Me._chkQ_33.AutoSize = True
		Me._chkQ_33.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_33, CType(33, Short))
		Me._chkQ_33.Location = New System.Drawing.Point(360, 108)
		Me._chkQ_33.Name = "_chkQ_33"
		Me._chkQ_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_33.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_33.TabIndex = 41
		Me._chkQ_33.Text = "Yes"
		Me._chkQ_33.UseVisualStyleBackColor = False
		Me._chkQ_34.AutoSize = True
		Me._chkQ_34.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_34, CType(34, Short))
		Me._chkQ_34.Location = New System.Drawing.Point(404, 108)
		Me._chkQ_34.Name = "_chkQ_34"
		Me._chkQ_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_34.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_34.TabIndex = 40
		Me._chkQ_34.Text = "No"
		Me._chkQ_34.UseVisualStyleBackColor = False
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(4, 140)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(301, 13)
		Me.Label18.TabIndex = 39
		Me.Label18.Text = "9. Are you menopausal or menstruating (female)?"
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(4, 124)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(365, 17)
		Me.Label17.TabIndex = 38
		Me.Label17.Text = "8. Are you excessively tired in the mornings?"
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(4, 108)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(329, 17)
		Me.Label16.TabIndex = 37
		Me.Label16.Text = "7. Have you been excessively stressed recently?"
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(4, 92)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(329, 17)
		Me.Label15.TabIndex = 36
		Me.Label15.Text = "6. Do you have a known thyroid problem?"
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(4, 76)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(337, 17)
		Me.Label14.TabIndex = 35
		Me.Label14.Text = "5. Are you taking medication?"
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(4, 60)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(365, 17)
		Me.Label13.TabIndex = 34
		Me.Label13.Text = "4. Have you recently lost muscle mass or weight in the last month?"
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(4, 44)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(273, 17)
		Me.Label12.TabIndex = 33
		Me.Label12.Text = "3. Have you recently followed a diet?"
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
	End Sub
#End Region 
End Class
