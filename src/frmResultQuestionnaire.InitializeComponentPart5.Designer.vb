Partial Class frmResultQuestionnaire
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResultQuestionnaire))
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(4, 28)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(341, 17)
		Me.Label11.TabIndex = 32
		Me.Label11.Text = "2. Are you eating less than 3 times per day?"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(4, 12)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(345, 17)
		Me.Label10.TabIndex = 31
		Me.Label10.Text = "1. Have you smoked a cigarette in the past twelve hours?"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Frame3)
		Me.Frame1.Controls.Add(Frame4)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(4, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(685, 221)
		Me.Frame1.TabIndex = 2
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Practitioner"
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(_chkQ_1)
		Me.Frame3.Controls.Add(_chkQ_2)
		Me.Frame3.Controls.Add(Label1)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(12, 20)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(661, 33)
		Me.Frame3.TabIndex = 5
		Me.Frame3.TabStop = False
		'
		'_chkQ_1
		'
		Me._chkQ_1.AutoSize = True
		Me._chkQ_1.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_1.Enabled = False
		Me._chkQ_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_1, CType(1, Short))
		Me._chkQ_1.Location = New System.Drawing.Point(360, 11)
		Me._chkQ_1.Name = "_chkQ_1"
		Me._chkQ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_1.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_1.TabIndex = 228
		Me._chkQ_1.Text = "Yes"
		Me._chkQ_1.UseVisualStyleBackColor = False
		'
		'_chkQ_2
		'
		Me._chkQ_2.AutoSize = True
		Me._chkQ_2.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_2.Enabled = False
		Me._chkQ_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_2, CType(2, Short))
		Me._chkQ_2.Location = New System.Drawing.Point(404, 11)
		Me._chkQ_2.Margin = New System.Windows.Forms.Padding(0)
		Me._chkQ_2.Name = "_chkQ_2"
		Me._chkQ_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_2.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_2.TabIndex = 227
		Me._chkQ_2.Text = "No"
		Me._chkQ_2.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(4, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(221, 13)
		Me.Label1.TabIndex = 6
		Me.Label1.Text = "Lower than normal expired volume? (ExVol)"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(_chkQ_20)
		Me.Frame4.Controls.Add(_chkQ_19)
		Me.Frame4.Controls.Add(_chkQ_3)
		Me.Frame4.Controls.Add(_chkQ_4)
		Me.Frame4.Controls.Add(_chkQ_18)
		Me.Frame4.Controls.Add(_chkQ_17)
		Me.Frame4.Controls.Add(_chkQ_16)
		Me.Frame4.Controls.Add(_chkQ_15)
		Me.Frame4.Controls.Add(_chkQ_14)
		Me.Frame4.Controls.Add(_chkQ_13)
		Me.Frame4.Controls.Add(_chkQ_12)
		Me.Frame4.Controls.Add(_chkQ_11)
		Me.Frame4.Controls.Add(_chkQ_10)
		Me.Frame4.Controls.Add(_chkQ_9)
		Me.Frame4.Controls.Add(_chkQ_8)
		Me.Frame4.Controls.Add(_chkQ_7)
		Me.Frame4.Controls.Add(_chkQ_6)
		Me.Frame4.Controls.Add(_chkQ_5)
		Me.Frame4.Controls.Add(Label70)
		Me.Frame4.Controls.Add(Label9)
		Me.Frame4.Controls.Add(Label8)
		Me.Frame4.Controls.Add(Label7)
		Me.Frame4.Controls.Add(Label6)
		Me.Frame4.Controls.Add(Label5)
		Me.Frame4.Controls.Add(Label4)
		Me.Frame4.Controls.Add(Label3)
		Me.Frame4.Controls.Add(Label2)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(12, 44)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(661, 173)
		Me.Frame4.TabIndex = 3
		Me.Frame4.TabStop = False
		'
		'_chkQ_20
		'
		Me._chkQ_20.AutoSize = True
		Me._chkQ_20.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_20, CType(20, Short))
		Me._chkQ_20.Location = New System.Drawing.Point(404, 140)
		Me._chkQ_20.Name = "_chkQ_20"
		Me._chkQ_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_20.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_20.TabIndex = 233
		Me._chkQ_20.Text = "No"
		Me._chkQ_20.UseVisualStyleBackColor = False
		'
		'_chkQ_19
		'
		Me._chkQ_19.AutoSize = True
		Me._chkQ_19.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_19, CType(19, Short))
		Me._chkQ_19.Location = New System.Drawing.Point(360, 140)
		Me._chkQ_19.Name = "_chkQ_19"
		Me._chkQ_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_19.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_19.TabIndex = 232
		Me._chkQ_19.Text = "Yes"
		Me._chkQ_19.UseVisualStyleBackColor = False
		'
		'_chkQ_3
		'
		Me._chkQ_3.AutoSize = True
		Me._chkQ_3.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_3.Enabled = False
		Me._chkQ_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_3, CType(3, Short))
		Me._chkQ_3.Location = New System.Drawing.Point(360, 11)
		Me._chkQ_3.Name = "_chkQ_3"
		Me._chkQ_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_3.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_3.TabIndex = 230
		Me._chkQ_3.Text = "Yes"
		Me._chkQ_3.UseVisualStyleBackColor = False
		'
		'_chkQ_4
		'
		Me._chkQ_4.AutoSize = True
		Me._chkQ_4.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_4.Enabled = False
		Me._chkQ_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_4, CType(4, Short))
		Me._chkQ_4.Location = New System.Drawing.Point(404, 11)
		Me._chkQ_4.Name = "_chkQ_4"
		Me._chkQ_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_4.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_4.TabIndex = 229
		Me._chkQ_4.Text = "No"
		Me._chkQ_4.UseVisualStyleBackColor = False
		'
		'_chkQ_18
		'
		Me._chkQ_18.AutoSize = True
		Me._chkQ_18.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_18, CType(18, Short))
		Me._chkQ_18.Location = New System.Drawing.Point(404, 124)
		Me._chkQ_18.Margin = New System.Windows.Forms.Padding(0)
		Me._chkQ_18.Name = "_chkQ_18"
		Me._chkQ_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_18.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_18.TabIndex = 28
		Me._chkQ_18.Text = "No"
		Me._chkQ_18.UseVisualStyleBackColor = False
		'
		'_chkQ_17
		'
		Me._chkQ_17.AutoSize = True
		Me._chkQ_17.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_17, CType(17, Short))
		Me._chkQ_17.Location = New System.Drawing.Point(360, 124)
		Me._chkQ_17.Name = "_chkQ_17"
		Me._chkQ_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_17.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_17.TabIndex = 27
		Me._chkQ_17.Text = "Yes"
		Me._chkQ_17.UseVisualStyleBackColor = False
		'
		'_chkQ_16
		'
		Me._chkQ_16.AutoSize = True
		Me._chkQ_16.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_16, CType(16, Short))
		Me._chkQ_16.Location = New System.Drawing.Point(404, 108)
		Me._chkQ_16.Margin = New System.Windows.Forms.Padding(0)
		Me._chkQ_16.Name = "_chkQ_16"
		Me._chkQ_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_16.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_16.TabIndex = 26
		Me._chkQ_16.Text = "No"
		Me._chkQ_16.UseVisualStyleBackColor = False
		'
		'_chkQ_15
		'
		Me._chkQ_15.AutoSize = True
		Me._chkQ_15.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_15, CType(15, Short))
		Me._chkQ_15.Location = New System.Drawing.Point(360, 108)
		Me._chkQ_15.Name = "_chkQ_15"
		Me._chkQ_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_15.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_15.TabIndex = 25
		Me._chkQ_15.Text = "Yes"
		Me._chkQ_15.UseVisualStyleBackColor = False
		'
		'_chkQ_14
		'
		Me._chkQ_14.AutoSize = True
		Me._chkQ_14.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_14, CType(14, Short))
		Me._chkQ_14.Location = New System.Drawing.Point(404, 92)
		Me._chkQ_14.Name = "_chkQ_14"
		Me._chkQ_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_14.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_14.TabIndex = 24
		Me._chkQ_14.Text = "No"
		Me._chkQ_14.UseVisualStyleBackColor = False
		'
		'_chkQ_13
		'
		Me._chkQ_13.AutoSize = True
		Me._chkQ_13.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_13, CType(13, Short))
		Me._chkQ_13.Location = New System.Drawing.Point(360, 92)
		Me._chkQ_13.Name = "_chkQ_13"
		Me._chkQ_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_13.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_13.TabIndex = 23
		Me._chkQ_13.Text = "Yes"
		Me._chkQ_13.UseVisualStyleBackColor = False
		'
		'_chkQ_12
		'
		Me._chkQ_12.AutoSize = True
		Me._chkQ_12.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_12, CType(12, Short))
		Me._chkQ_12.Location = New System.Drawing.Point(404, 76)
		Me._chkQ_12.Name = "_chkQ_12"
		Me._chkQ_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_12.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_12.TabIndex = 22
		Me._chkQ_12.Text = "No"
		Me._chkQ_12.UseVisualStyleBackColor = False
		'
		'_chkQ_11
		'
		Me._chkQ_11.AutoSize = True
		Me._chkQ_11.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_11, CType(11, Short))
		Me._chkQ_11.Location = New System.Drawing.Point(360, 76)
		Me._chkQ_11.Name = "_chkQ_11"
		Me._chkQ_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_11.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_11.TabIndex = 21
		Me._chkQ_11.Text = "Yes"
		Me._chkQ_11.UseVisualStyleBackColor = False
		'
		'_chkQ_10
		'
		Me._chkQ_10.AutoSize = True
		Me._chkQ_10.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_10, CType(10, Short))
		Me._chkQ_10.Location = New System.Drawing.Point(404, 60)
		Me._chkQ_10.Name = "_chkQ_10"
		Me._chkQ_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_10.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_10.TabIndex = 20
		Me._chkQ_10.Text = "No"
		Me._chkQ_10.UseVisualStyleBackColor = False
		'
		'_chkQ_9
		'
		Me._chkQ_9.AutoSize = True
		Me._chkQ_9.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_9, CType(9, Short))
		Me._chkQ_9.Location = New System.Drawing.Point(360, 60)
		Me._chkQ_9.Name = "_chkQ_9"
		Me._chkQ_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_9.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_9.TabIndex = 19
		Me._chkQ_9.Text = "Yes"
		Me._chkQ_9.UseVisualStyleBackColor = False
		'
		'_chkQ_8
		'
		Me._chkQ_8.AutoSize = True
		Me._chkQ_8.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_8, CType(8, Short))
		Me._chkQ_8.Location = New System.Drawing.Point(404, 43)
		Me._chkQ_8.Name = "_chkQ_8"
		Me._chkQ_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_8.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_8.TabIndex = 18
		Me._chkQ_8.Text = "No"
		Me._chkQ_8.UseVisualStyleBackColor = False
		'
		'_chkQ_7
		'
		Me._chkQ_7.AutoSize = True
		Me._chkQ_7.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_7, CType(7, Short))
		Me._chkQ_7.Location = New System.Drawing.Point(360, 43)
		Me._chkQ_7.Name = "_chkQ_7"
		Me._chkQ_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_7.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_7.TabIndex = 17
		Me._chkQ_7.Text = "Yes"
		Me._chkQ_7.UseVisualStyleBackColor = False
		'
		'_chkQ_6
		'
		Me._chkQ_6.AutoSize = True
		Me._chkQ_6.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_6.Enabled = False
		Me._chkQ_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_6, CType(6, Short))
		Me._chkQ_6.Location = New System.Drawing.Point(404, 27)
		Me._chkQ_6.Name = "_chkQ_6"
		Me._chkQ_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_6.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_6.TabIndex = 16
		Me._chkQ_6.Text = "No"
		Me._chkQ_6.UseVisualStyleBackColor = False
		'
		'_chkQ_5
		'
		Me._chkQ_5.AutoSize = True
		Me._chkQ_5.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_5.Enabled = False
		Me._chkQ_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(Me._chkQ_5, CType(5, Short))
		Me._chkQ_5.Location = New System.Drawing.Point(360, 27)
		Me._chkQ_5.Name = "_chkQ_5"
		Me._chkQ_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_5.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_5.TabIndex = 15
		Me._chkQ_5.Text = "Yes"
		Me._chkQ_5.UseVisualStyleBackColor = False
		'
		'Label70
		'
		Me.Label70.BackColor = System.Drawing.SystemColors.Control
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label70.Location = New System.Drawing.Point(4, 141)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(269, 13)
		Me.Label70.TabIndex = 231
		Me.Label70.Text = "8.  Does the Krebs Cycle require investigation?"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(4, 125)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(269, 13)
		Me.Label9.TabIndex = 14
		Me.Label9.Text = "7.  Is the client taking any medication?"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(4, 109)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(365, 13)
		Me.Label8.TabIndex = 13
		Me.Label8.Text = "6.  Does the client work close to high levels of electromagnetic radiation?"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(4, 93)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(365, 13)
		Me.Label7.TabIndex = 12
		Me.Label7.Text = "5.  Has the client been exposed to heavy metals or pesticides?"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(4, 77)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(253, 13)
		Me.Label6.TabIndex = 11
		Me.Label6.Text = "4.  Does the client have low iron levels?"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(4, 61)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(249, 13)
		Me.Label5.TabIndex = 10
		Me.Label5.Text = "3.  Are sex hormone levels likely to be reduced?"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(4, 45)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(285, 15)
		Me.Label4.TabIndex = 9
		Me.Label4.Text = "2.  Did the client score highly in the EFA questionnaire?"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(4, 28)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(269, 17)
		Me.Label3.TabIndex = 8
		Me.Label3.Text = "1.  Was the RQ score higher than normal?"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(4, 12)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(245, 13)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Poor mitochondrial efficiency"
		'
		'TabControl2
		'
		Me.TabControl2.Controls.Add(LowRETabPage)
		Me.TabControl2.Controls.Add(HighRETabPage)
		Me.TabControl2.Controls.Add(NormalRETabPage)
		Me.TabControl2.Controls.Add(HighRQTabPage)
		Me.TabControl2.Controls.Add(LowRQMaleTabPage)
		Me.TabControl2.Controls.Add(LowRQFemaleTabPage)
		Me.TabControl2.Controls.Add(NormalRQTabPage)
		Me.TabControl2.Location = New System.Drawing.Point(17, 12)
		Me.TabControl2.Multiline = True
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(703, 560)
		Me.TabControl2.TabIndex = 99
		'
		'LowRETabPage
		'
		Me.LowRETabPage.Controls.Add(Frame2)
		Me.LowRETabPage.Location = New System.Drawing.Point(4, 22)
		Me.LowRETabPage.Name = "LowRETabPage"
		Me.LowRETabPage.Size = New System.Drawing.Size(695, 534)
		Me.LowRETabPage.TabIndex = 4
		Me.LowRETabPage.Text = "Low REP"
		Me.LowRETabPage.UseVisualStyleBackColor = True
		'
		'HighRETabPage
		'
		Me.HighRETabPage.Controls.Add(Frame7)
		Me.HighRETabPage.Location = New System.Drawing.Point(4, 22)
		Me.HighRETabPage.Name = "HighRETabPage"
		Me.HighRETabPage.Size = New System.Drawing.Size(695, 534)
		Me.HighRETabPage.TabIndex = 5
		Me.HighRETabPage.Text = "High REP"
		Me.HighRETabPage.UseVisualStyleBackColor = True
		'
		'NormalRETabPage
		'
		Me.NormalRETabPage.Controls.Add(Frame11)
		Me.NormalRETabPage.Location = New System.Drawing.Point(4, 22)
		Me.NormalRETabPage.Name = "NormalRETabPage"
		Me.NormalRETabPage.Size = New System.Drawing.Size(695, 534)
		Me.NormalRETabPage.TabIndex = 6
		Me.NormalRETabPage.Text = "Expected REP"
		Me.NormalRETabPage.UseVisualStyleBackColor = True
		'
		'HighRQTabPage
		'
		Me.HighRQTabPage.Controls.Add(Frame13)
		Me.HighRQTabPage.Location = New System.Drawing.Point(4, 22)
		Me.HighRQTabPage.Name = "HighRQTabPage"
		Me.HighRQTabPage.Padding = New System.Windows.Forms.Padding(3)
		Me.HighRQTabPage.Size = New System.Drawing.Size(695, 534)
		Me.HighRQTabPage.TabIndex = 0
		Me.HighRQTabPage.Text = "High RQ"
		Me.HighRQTabPage.UseVisualStyleBackColor = True
		'
		'LowRQMaleTabPage
		'
		Me.LowRQMaleTabPage.Controls.Add(Frame14)
		Me.LowRQMaleTabPage.Location = New System.Drawing.Point(4, 22)
		Me.LowRQMaleTabPage.Name = "LowRQMaleTabPage"
		Me.LowRQMaleTabPage.Padding = New System.Windows.Forms.Padding(3)
		Me.LowRQMaleTabPage.Size = New System.Drawing.Size(695, 534)
		Me.LowRQMaleTabPage.TabIndex = 1
		Me.LowRQMaleTabPage.Text = "Low RQ - Male"
		Me.LowRQMaleTabPage.UseVisualStyleBackColor = True
		'
		'LowRQFemaleTabPage
		'
		Me.LowRQFemaleTabPage.Controls.Add(Frame28)
		Me.LowRQFemaleTabPage.Controls.Add(Frame15)
		Me.LowRQFemaleTabPage.Location = New System.Drawing.Point(4, 22)
		Me.LowRQFemaleTabPage.Name = "LowRQFemaleTabPage"
		Me.LowRQFemaleTabPage.Size = New System.Drawing.Size(695, 534)
		Me.LowRQFemaleTabPage.TabIndex = 2
		Me.LowRQFemaleTabPage.Text = "Low RQ - Female"
		Me.LowRQFemaleTabPage.UseVisualStyleBackColor = True
		'
		'NormalRQTabPage
		'
		Me.NormalRQTabPage.Controls.Add(Frame16)
		Me.NormalRQTabPage.Location = New System.Drawing.Point(4, 22)
		Me.NormalRQTabPage.Name = "NormalRQTabPage"
		Me.NormalRQTabPage.Size = New System.Drawing.Size(695, 534)
		Me.NormalRQTabPage.TabIndex = 3
		Me.NormalRQTabPage.Text = "Normal RQ"
		Me.NormalRQTabPage.UseVisualStyleBackColor = True
		'
		'frmResultQuestionnaire
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(719, 609)
		Me.ControlBox = False
		Me.Controls.Add(TabControl2)
		Me.Controls.Add(Command1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmResultQuestionnaire"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Questionnaire"
		Me.Frame16.ResumeLayout(False)
		Me.Frame34.ResumeLayout(False)
		Me.Frame35.ResumeLayout(False)
		Me.Frame35.PerformLayout()
		Me.Frame32.ResumeLayout(False)
		Me.Frame33.ResumeLayout(False)
		Me.Frame33.PerformLayout()
		Me.Frame15.ResumeLayout(False)
		Me.Frame30.ResumeLayout(False)
		Me.Frame31.ResumeLayout(False)
		Me.Frame31.PerformLayout()
		Me.Frame28.ResumeLayout(False)
		Me.Frame29.ResumeLayout(False)
		Me.Frame29.PerformLayout()
		Me.Frame14.ResumeLayout(False)
		Me.Frame26.ResumeLayout(False)
		Me.Frame27.ResumeLayout(False)
		Me.Frame27.PerformLayout()
		Me.Frame24.ResumeLayout(False)
		Me.Frame25.ResumeLayout(False)
		Me.Frame25.PerformLayout()
		Me.Frame13.ResumeLayout(False)
		Me.Frame20.ResumeLayout(False)
		Me.Frame21.ResumeLayout(False)
		Me.Frame21.PerformLayout()
		Me.Frame22.ResumeLayout(False)
		Me.Frame23.ResumeLayout(False)
		Me.Frame23.PerformLayout()
		Me.Frame17.ResumeLayout(False)
		Me.Frame17.PerformLayout()
		Me.Frame11.ResumeLayout(False)
		Me.Frame19.ResumeLayout(False)
		Me.Frame18.ResumeLayout(False)
		Me.Frame18.PerformLayout()
		Me.Frame7.ResumeLayout(False)
		Me.Frame10.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.Frame12.ResumeLayout(False)
		Me.Frame12.PerformLayout()
		Me.Frame8.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame5.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		Me.Frame6.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		CType(Me.chkQ, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl2.ResumeLayout(False)
		Me.LowRETabPage.ResumeLayout(False)
		Me.HighRETabPage.ResumeLayout(False)
		Me.NormalRETabPage.ResumeLayout(False)
		Me.HighRQTabPage.ResumeLayout(False)
		Me.LowRQMaleTabPage.ResumeLayout(False)
		Me.LowRQFemaleTabPage.ResumeLayout(False)
		Me.NormalRQTabPage.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
