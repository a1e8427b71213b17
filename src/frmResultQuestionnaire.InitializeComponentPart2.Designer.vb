Partial Class frmResultQuestionnaire
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me._chkQ_118.Name = "_chkQ_118"
		Me._chkQ_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_118.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_118.TabIndex = 179
		Me._chkQ_118.Text = "No"
		Me._chkQ_118.UseVisualStyleBackColor = False
		Me._chkQ_121.AutoSize = True
		Me._chkQ_121.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_121, CType(121, Short))
		Me._chkQ_121.Location = New System.Drawing.Point(366, 93)
		Me._chkQ_121.Name = "_chkQ_121"
		Me._chkQ_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_121.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_121.TabIndex = 176
		Me._chkQ_121.Text = "Yes"
		Me._chkQ_121.UseVisualStyleBackColor = False
		Me._chkQ_122.AutoSize = True
		Me._chkQ_122.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_122, CType(122, Short))
		Me._chkQ_122.Location = New System.Drawing.Point(410, 93)
		Me._chkQ_122.Name = "_chkQ_122"
		Me._chkQ_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_122.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_122.TabIndex = 175
		Me._chkQ_122.Text = "No"
		Me._chkQ_122.UseVisualStyleBackColor = False
		Me._chkQ_123.AutoSize = True
		Me._chkQ_123.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_123, CType(123, Short))
		Me._chkQ_123.Location = New System.Drawing.Point(366, 109)
		Me._chkQ_123.Name = "_chkQ_123"
		Me._chkQ_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_123.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_123.TabIndex = 174
		Me._chkQ_123.Text = "Yes"
		Me._chkQ_123.UseVisualStyleBackColor = False
		Me._chkQ_124.AutoSize = True
		Me._chkQ_124.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_124, CType(124, Short))
		Me._chkQ_124.Location = New System.Drawing.Point(410, 109)
		Me._chkQ_124.Name = "_chkQ_124"
		Me._chkQ_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_124.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_124.TabIndex = 173
		Me._chkQ_124.Text = "No"
		Me._chkQ_124.UseVisualStyleBackColor = False
		Me.Label65.BackColor = System.Drawing.SystemColors.Control
		Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label65.Location = New System.Drawing.Point(4, 169)
		Me.Label65.Name = "Label65"
		Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label65.Size = New System.Drawing.Size(329, 17)
		Me.Label65.TabIndex = 210
		Me.Label65.Text = "9. Do you feel low in energy and exhausted?"
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(4, 153)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(329, 17)
		Me.Label64.TabIndex = 207
		Me.Label64.Text = "8. Are you taking any medications (e.g. contraceptive, insulin)?  "
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(4, 125)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(329, 28)
		Me.Label61.TabIndex = 196
		Me.Label61.Text = "7. Do you feel light-headed, low in energy and slightly irritable if not regularl" & _
			"y eating carbohydrates?"
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(4, 109)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(329, 17)
		Me.Label60.TabIndex = 195
		Me.Label60.Text = "6. Do you have to eat in the mornings?"
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(4, 93)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(329, 17)
		Me.Label59.TabIndex = 194
		Me.Label59.Text = "5. Are you having difficulty losing weight?"
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(4, 76)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(349, 17)
		Me.Label57.TabIndex = 192
		Me.Label57.Text = "4. Are you diabetic?"
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(4, 60)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(349, 17)
		Me.Label54.TabIndex = 191
		Me.Label54.Text = "3. Have you fasted for more than 12 hours?"
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(4, 28)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(341, 32)
		Me.Label47.TabIndex = 190
		Me.Label47.Text = "2. Have you performed sustained high intensity exercise in the last 24 hours?"
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(4, 12)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(345, 17)
		Me.Label46.TabIndex = 189
		Me.Label46.Text = "1. Are you eating a very low carbohydrate or ketogenic diet?"
		Me.Frame14.BackColor = System.Drawing.SystemColors.Control
		Me.Frame14.Controls.Add(Me.Frame26)
		Me.Frame14.Controls.Add(Me.Frame24)
		Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame14.Location = New System.Drawing.Point(3, 3)
		Me.Frame14.Name = "Frame14"
		Me.Frame14.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame14.Size = New System.Drawing.Size(701, 517)
		Me.Frame14.TabIndex = 95
		Me.Frame14.TabStop = False
		Me.Frame26.BackColor = System.Drawing.SystemColors.Control
		Me.Frame26.Controls.Add(Me.Frame27)
		Me.Frame26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame26.Location = New System.Drawing.Point(0, 0)
		Me.Frame26.Name = "Frame26"
		Me.Frame26.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame26.Size = New System.Drawing.Size(689, 98)
		Me.Frame26.TabIndex = 163
		Me.Frame26.TabStop = False
		Me.Frame26.Text = "Practitioner"
		Me.Frame27.BackColor = System.Drawing.SystemColors.Control
		Me.Frame27.Controls.Add(Me.Label55)
		Me.Frame27.Controls.Add(Me._chkQ_91)
		Me.Frame27.Controls.Add(Me._chkQ_92)
		Me.Frame27.Controls.Add(Me._chkQ_93)
		Me.Frame27.Controls.Add(Me._chkQ_94)
		Me.Frame27.Controls.Add(Me.Label56)
		Me.Frame27.Controls.Add(Me.Label48)
		Me.Frame27.Controls.Add(Me._chkQ_105)
		Me.Frame27.Controls.Add(Me._chkQ_106)
		Me.Frame27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame27.Location = New System.Drawing.Point(12, 20)
		Me.Frame27.Name = "Frame27"
		Me.Frame27.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame27.Size = New System.Drawing.Size(661, 75)
		Me.Frame27.TabIndex = 164
		Me.Frame27.TabStop = False
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(4, 33)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(261, 17)
		Me.Label55.TabIndex = 169
		Me.Label55.Text = "2. Is the mean FECO2 score below normal?"
		Me._chkQ_91.AutoSize = True
		Me._chkQ_91.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_91.Enabled = False
		Me._chkQ_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_91, CType(91, Short))
		Me._chkQ_91.Location = New System.Drawing.Point(370, 12)
		Me._chkQ_91.Name = "_chkQ_91"
		Me._chkQ_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_91.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_91.TabIndex = 168
		Me._chkQ_91.Text = "Yes"
		Me._chkQ_91.UseVisualStyleBackColor = False
		Me._chkQ_92.AutoSize = True
		Me._chkQ_92.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_92.Enabled = False
		Me._chkQ_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_92, CType(92, Short))
		Me._chkQ_92.Location = New System.Drawing.Point(414, 12)
		Me._chkQ_92.Name = "_chkQ_92"
		Me._chkQ_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_92.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_92.TabIndex = 167
		Me._chkQ_92.Text = "No"
		Me._chkQ_92.UseVisualStyleBackColor = False
		Me._chkQ_93.AutoSize = True
		Me._chkQ_93.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_93.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_93.Enabled = False
		Me._chkQ_93.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_93, CType(93, Short))
		Me._chkQ_93.Location = New System.Drawing.Point(370, 33)
		Me._chkQ_93.Name = "_chkQ_93"
		Me._chkQ_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_93.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_93.TabIndex = 166
		Me._chkQ_93.Text = "Yes"
		Me._chkQ_93.UseVisualStyleBackColor = False
		Me._chkQ_94.AutoSize = True
		Me._chkQ_94.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_94.Enabled = False
		Me._chkQ_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_94, CType(94, Short))
		Me._chkQ_94.Location = New System.Drawing.Point(414, 33)
		Me._chkQ_94.Name = "_chkQ_94"
		Me._chkQ_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_94.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_94.TabIndex = 165
		Me._chkQ_94.Text = "No"
		Me._chkQ_94.UseVisualStyleBackColor = False
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(4, 12)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(269, 25)
		Me.Label56.TabIndex = 170
		Me.Label56.Text = "1. Is the mean FECO2 score above normal?"
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(4, 53)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(365, 17)
		Me.Label48.TabIndex = 157
		Me.Label48.Text = "3. Did the client score highly in the Carbohydrate Intolerance questionnaire?"
		Me._chkQ_105.AutoSize = True
		Me._chkQ_105.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_105, CType(105, Short))
		Me._chkQ_105.Location = New System.Drawing.Point(370, 53)
		Me._chkQ_105.Name = "_chkQ_105"
		Me._chkQ_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_105.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_105.TabIndex = 155
		Me._chkQ_105.Text = "Yes"
		Me._chkQ_105.UseVisualStyleBackColor = False
		Me._chkQ_106.AutoSize = True
		Me._chkQ_106.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_106, CType(106, Short))
		Me._chkQ_106.Location = New System.Drawing.Point(414, 53)
		Me._chkQ_106.Name = "_chkQ_106"
		Me._chkQ_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_106.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_106.TabIndex = 156
		Me._chkQ_106.Text = "No"
		Me._chkQ_106.UseVisualStyleBackColor = False
		Me.Frame24.BackColor = System.Drawing.SystemColors.Control
		Me.Frame24.Controls.Add(Me.Frame25)
		Me.Frame24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame24.Location = New System.Drawing.Point(0, 104)
		Me.Frame24.Name = "Frame24"
		Me.Frame24.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame24.Size = New System.Drawing.Size(689, 263)
		Me.Frame24.TabIndex = 143
		Me.Frame24.TabStop = False
		Me.Frame24.Text = "Client"
		Me.Frame25.BackColor = System.Drawing.SystemColors.Control
		Me.Frame25.Controls.Add(Me.CheckBox21)
		Me.Frame25.Controls.Add(Me.CheckBox19)
		Me.Frame25.Controls.Add(Me.CheckBox22)
		Me.Frame25.Controls.Add(Me.ChkBox_LowRQMale8No)
		Me.Frame25.Controls.Add(Me.Label91)
		Me.Frame25.Controls.Add(Me.CheckBox20)
		Me.Frame25.Controls.Add(Me.ChkBox_LowRQMale8Yes)
		Me.Frame25.Controls.Add(Me.Label90)
		Me.Frame25.Controls.Add(Me.ChkBox_LowRQMale7No)
		Me.Frame25.Controls.Add(Me.Label79)
		Me.Frame25.Controls.Add(Me.Label80)
		Me.Frame25.Controls.Add(Me.ChkBox_LowRQMale7Yes)
		Me.Frame25.Controls.Add(Me._chkQ_104)
		Me.Frame25.Controls.Add(Me._chkQ_103)
		Me.Frame25.Controls.Add(Me._chkQ_102)
		Me.Frame25.Controls.Add(Me._chkQ_101)
		Me.Frame25.Controls.Add(Me._chkQ_100)
		Me.Frame25.Controls.Add(Me._chkQ_99)
		Me.Frame25.Controls.Add(Me._chkQ_98)
		Me.Frame25.Controls.Add(Me._chkQ_97)
		Me.Frame25.Controls.Add(Me._chkQ_96)
		Me.Frame25.Controls.Add(Me._chkQ_95)
		Me.Frame25.Controls.Add(Me.Label53)
		Me.Frame25.Controls.Add(Me.Label52)
		Me.Frame25.Controls.Add(Me.Label51)
		Me.Frame25.Controls.Add(Me.Label50)
		Me.Frame25.Controls.Add(Me.Label49)
		Me.Frame25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame25.Location = New System.Drawing.Point(12, 20)
		Me.Frame25.Name = "Frame25"
		Me.Frame25.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame25.Size = New System.Drawing.Size(657, 223)
		Me.Frame25.TabIndex = 144
		Me.Frame25.TabStop = False
		Me.CheckBox21.AutoSize = True
		Me.CheckBox21.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox21.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox21.Location = New System.Drawing.Point(371, 152)
		Me.CheckBox21.Name = "CheckBox21"
		Me.CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox21.Size = New System.Drawing.Size(44, 17)
		Me.CheckBox21.TabIndex = 209
		Me.CheckBox21.Text = "Yes"
		Me.CheckBox21.UseVisualStyleBackColor = False
		Me.CheckBox19.AutoSize = True
		Me.CheckBox19.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox19.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox19.Location = New System.Drawing.Point(371, 107)
		Me.CheckBox19.Name = "CheckBox19"
		Me.CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox19.Size = New System.Drawing.Size(44, 17)
		Me.CheckBox19.TabIndex = 197
		Me.CheckBox19.Text = "Yes"
		Me.CheckBox19.UseVisualStyleBackColor = False
		Me.CheckBox22.AutoSize = True
		Me.CheckBox22.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox22.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox22.Location = New System.Drawing.Point(415, 152)
		Me.CheckBox22.Name = "CheckBox22"
		Me.CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox22.Size = New System.Drawing.Size(40, 17)
		Me.CheckBox22.TabIndex = 208
		Me.CheckBox22.Text = "No"
		Me.CheckBox22.UseVisualStyleBackColor = False
		Me.ChkBox_LowRQMale8No.AutoSize = True
		Me.ChkBox_LowRQMale8No.BackColor = System.Drawing.SystemColors.Control
		Me.ChkBox_LowRQMale8No.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkBox_LowRQMale8No.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkBox_LowRQMale8No.Location = New System.Drawing.Point(415, 129)
		Me.ChkBox_LowRQMale8No.Name = "ChkBox_LowRQMale8No"
		Me.ChkBox_LowRQMale8No.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkBox_LowRQMale8No.Size = New System.Drawing.Size(40, 17)
		Me.ChkBox_LowRQMale8No.TabIndex = 202
		Me.ChkBox_LowRQMale8No.Text = "No"
		Me.ChkBox_LowRQMale8No.UseVisualStyleBackColor = False
		Me.Label91.BackColor = System.Drawing.SystemColors.Control
		Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label91.Location = New System.Drawing.Point(4, 152)
		Me.Label91.Name = "Label91"
		Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label91.Size = New System.Drawing.Size(329, 17)
		Me.Label91.TabIndex = 210
		Me.Label91.Text = "8. Are you taking any medications (e.g. insulin)?  "
		Me.CheckBox20.AutoSize = True
		Me.CheckBox20.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox20.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox20.Location = New System.Drawing.Point(415, 107)
		Me.CheckBox20.Name = "CheckBox20"
		Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox20.Size = New System.Drawing.Size(40, 17)
		Me.CheckBox20.TabIndex = 196
		Me.CheckBox20.Text = "No"
		Me.CheckBox20.UseVisualStyleBackColor = False
		Me.ChkBox_LowRQMale8Yes.AutoSize = True
		Me.ChkBox_LowRQMale8Yes.BackColor = System.Drawing.SystemColors.Control
		Me.ChkBox_LowRQMale8Yes.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkBox_LowRQMale8Yes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkBox_LowRQMale8Yes.Location = New System.Drawing.Point(371, 129)
		Me.ChkBox_LowRQMale8Yes.Name = "ChkBox_LowRQMale8Yes"
		Me.ChkBox_LowRQMale8Yes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkBox_LowRQMale8Yes.Size = New System.Drawing.Size(44, 17)
		Me.ChkBox_LowRQMale8Yes.TabIndex = 201
		Me.ChkBox_LowRQMale8Yes.Text = "Yes"
		Me.ChkBox_LowRQMale8Yes.UseVisualStyleBackColor = False
		Me.Label90.BackColor = System.Drawing.SystemColors.Control
		Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label90.Location = New System.Drawing.Point(4, 107)
		Me.Label90.Name = "Label90"
		Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label90.Size = New System.Drawing.Size(329, 17)
		Me.Label90.TabIndex = 198
		Me.Label90.Text = "6. Do you have to eat in the mornings?"
		Me.ChkBox_LowRQMale7No.AutoSize = True
		Me.ChkBox_LowRQMale7No.BackColor = System.Drawing.SystemColors.Control
		Me.ChkBox_LowRQMale7No.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkBox_LowRQMale7No.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkBox_LowRQMale7No.Location = New System.Drawing.Point(415, 89)
		Me.ChkBox_LowRQMale7No.Name = "ChkBox_LowRQMale7No"
		Me.ChkBox_LowRQMale7No.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkBox_LowRQMale7No.Size = New System.Drawing.Size(40, 17)
		Me.ChkBox_LowRQMale7No.TabIndex = 200
		Me.ChkBox_LowRQMale7No.Text = "No"
		Me.ChkBox_LowRQMale7No.UseVisualStyleBackColor = False
		Me.Label79.BackColor = System.Drawing.SystemColors.Control
		Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label79.Location = New System.Drawing.Point(4, 124)
		Me.Label79.Name = "Label79"
		Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label79.Size = New System.Drawing.Size(329, 28)
		Me.Label79.TabIndex = 198
		Me.Label79.Text = "7. Do you feel light-headed, low in energy and slightly irritable if not regularl" & _
			"y eating carbohydrates?"
		Me.Label80.BackColor = System.Drawing.SystemColors.Control
		Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label80.Location = New System.Drawing.Point(4, 90)
		Me.Label80.Name = "Label80"
		Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label80.Size = New System.Drawing.Size(329, 17)
		Me.Label80.TabIndex = 197
		Me.Label80.Text = "5. Are you having difficulty losing weight?"
		Me.ChkBox_LowRQMale7Yes.AutoSize = True
		Me.ChkBox_LowRQMale7Yes.BackColor = System.Drawing.SystemColors.Control
		Me.ChkBox_LowRQMale7Yes.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkBox_LowRQMale7Yes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkBox_LowRQMale7Yes.Location = New System.Drawing.Point(371, 89)
		Me.ChkBox_LowRQMale7Yes.Name = "ChkBox_LowRQMale7Yes"
		Me.ChkBox_LowRQMale7Yes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkBox_LowRQMale7Yes.Size = New System.Drawing.Size(44, 17)
		Me.ChkBox_LowRQMale7Yes.TabIndex = 199
		Me.ChkBox_LowRQMale7Yes.Text = "Yes"
		Me.ChkBox_LowRQMale7Yes.UseVisualStyleBackColor = False
		Me._chkQ_104.AutoSize = True
		Me._chkQ_104.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_104, CType(104, Short))
		Me._chkQ_104.Location = New System.Drawing.Point(415, 169)
		Me._chkQ_104.Name = "_chkQ_104"
		Me._chkQ_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_104.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_104.TabIndex = 154
		Me._chkQ_104.Text = "No"
		Me._chkQ_104.UseVisualStyleBackColor = False
		Me._chkQ_103.AutoSize = True
		Me._chkQ_103.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_103, CType(103, Short))
		Me._chkQ_103.Location = New System.Drawing.Point(371, 169)
		Me._chkQ_103.Name = "_chkQ_103"
		Me._chkQ_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_103.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_103.TabIndex = 153
		Me._chkQ_103.Text = "Yes"
		Me._chkQ_103.UseVisualStyleBackColor = False
		Me._chkQ_102.AutoSize = True
		Me._chkQ_102.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_102, CType(102, Short))
		Me._chkQ_102.Location = New System.Drawing.Point(415, 72)
		Me._chkQ_102.Name = "_chkQ_102"
		Me._chkQ_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_102.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_102.TabIndex = 152
		Me._chkQ_102.Text = "No"
		Me._chkQ_102.UseVisualStyleBackColor = False
		Me._chkQ_101.AutoSize = True
		Me._chkQ_101.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_101, CType(101, Short))
		Me._chkQ_101.Location = New System.Drawing.Point(371, 72)
		Me._chkQ_101.Name = "_chkQ_101"
		Me._chkQ_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_101.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_101.TabIndex = 151
		Me._chkQ_101.Text = "Yes"
		Me._chkQ_101.UseVisualStyleBackColor = False
		Me._chkQ_100.AutoSize = True
		Me._chkQ_100.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_100, CType(100, Short))
		Me._chkQ_100.Location = New System.Drawing.Point(415, 56)
		Me._chkQ_100.Name = "_chkQ_100"
		Me._chkQ_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_100.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_100.TabIndex = 150
		Me._chkQ_100.Text = "No"
		Me._chkQ_100.UseVisualStyleBackColor = False
		Me._chkQ_99.AutoSize = True
		Me._chkQ_99.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_99.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_99, CType(99, Short))
		Me._chkQ_99.Location = New System.Drawing.Point(371, 56)
		Me._chkQ_99.Name = "_chkQ_99"
		Me._chkQ_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_99.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_99.TabIndex = 149
		Me._chkQ_99.Text = "Yes"
		Me._chkQ_99.UseVisualStyleBackColor = False
		Me._chkQ_98.AutoSize = True
		Me._chkQ_98.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_98.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_98, CType(98, Short))
		Me._chkQ_98.Location = New System.Drawing.Point(415, 32)
		Me._chkQ_98.Name = "_chkQ_98"
		Me._chkQ_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_98.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_98.TabIndex = 148
		Me._chkQ_98.Text = "No"
		Me._chkQ_98.UseVisualStyleBackColor = False
		Me._chkQ_97.AutoSize = True
		Me._chkQ_97.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_97.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_97, CType(97, Short))
		Me._chkQ_97.Location = New System.Drawing.Point(371, 32)
		Me._chkQ_97.Name = "_chkQ_97"
		Me._chkQ_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_97.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_97.TabIndex = 147
		Me._chkQ_97.Text = "Yes"
		Me._chkQ_97.UseVisualStyleBackColor = False
		Me._chkQ_96.AutoSize = True
		Me._chkQ_96.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_96, CType(96, Short))
		Me._chkQ_96.Location = New System.Drawing.Point(415, 12)
		Me._chkQ_96.Name = "_chkQ_96"
		Me._chkQ_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_96.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_96.TabIndex = 146
		Me._chkQ_96.Text = "No"
		Me._chkQ_96.UseVisualStyleBackColor = False
		Me._chkQ_95.AutoSize = True
		Me._chkQ_95.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_95, CType(95, Short))
		Me._chkQ_95.Location = New System.Drawing.Point(371, 12)
		Me._chkQ_95.Name = "_chkQ_95"
		Me._chkQ_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_95.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_95.TabIndex = 145
		Me._chkQ_95.Text = "Yes"
		Me._chkQ_95.UseVisualStyleBackColor = False
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(4, 12)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(345, 17)
		Me.Label53.TabIndex = 162
		Me.Label53.Text = "1. Are you eating a very low carbohydrate or ketogenic diet?"
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(4, 28)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(341, 29)
		Me.Label52.TabIndex = 161
		Me.Label52.Text = "2. Have you performed sustained high intensity exercise in the last 24 hours?"
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(4, 56)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(349, 17)
		Me.Label51.TabIndex = 160
		Me.Label51.Text = "3. Have you fasted for more than 12 hours?"
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(4, 72)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(349, 17)
		Me.Label50.TabIndex = 159
		Me.Label50.Text = "4. Are you diabetic?"
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(4, 169)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(337, 17)
		Me.Label49.TabIndex = 158
		Me.Label49.Text = "9. Do you feel low in energy and exhausted?"
		Me.Frame13.BackColor = System.Drawing.SystemColors.Control
		Me.Frame13.Controls.Add(Me.Frame20)
		Me.Frame13.Controls.Add(Me.Frame22)
		Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame13.Location = New System.Drawing.Point(0, 0)
		Me.Frame13.Name = "Frame13"
		Me.Frame13.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame13.Size = New System.Drawing.Size(701, 534)
		Me.Frame13.TabIndex = 94
		Me.Frame13.TabStop = False
		Me.Frame20.BackColor = System.Drawing.SystemColors.Control
		Me.Frame20.Controls.Add(Me.Frame21)
		Me.Frame20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame20.Location = New System.Drawing.Point(4, 257)
		Me.Frame20.Name = "Frame20"
		Me.Frame20.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame20.Size = New System.Drawing.Size(689, 184)
		Me.Frame20.TabIndex = 109
		Me.Frame20.TabStop = False
		Me.Frame20.Text = "Client"
		Me.Frame21.BackColor = System.Drawing.SystemColors.Control
		Me.Frame21.Controls.Add(Me.Label30)
		Me.Frame21.Controls.Add(Me._chkQ_75)
		Me.Frame21.Controls.Add(Me._chkQ_76)
		Me.Frame21.Controls.Add(Me._chkQ_77)
		Me.Frame21.Controls.Add(Me._chkQ_78)
		Me.Frame21.Controls.Add(Me._chkQ_79)
		Me.Frame21.Controls.Add(Me._chkQ_80)
		Me.Frame21.Controls.Add(Me._chkQ_81)
		Me.Frame21.Controls.Add(Me._chkQ_82)
		Me.Frame21.Controls.Add(Me._chkQ_83)
		Me.Frame21.Controls.Add(Me._chkQ_84)
		Me.Frame21.Controls.Add(Me._chkQ_85)
		Me.Frame21.Controls.Add(Me._chkQ_86)
		Me.Frame21.Controls.Add(Me._chkQ_87)
		Me.Frame21.Controls.Add(Me._chkQ_88)
		Me.Frame21.Controls.Add(Me.Label42)
		Me.Frame21.Controls.Add(Me.Label41)
		Me.Frame21.Controls.Add(Me.Label39)
		Me.Frame21.Controls.Add(Me.Label38)
		Me.Frame21.Controls.Add(Me.Label31)
		Me.Frame21.Controls.Add(Me.Label29)
		Me.Frame21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame21.Location = New System.Drawing.Point(12, 12)
		Me.Frame21.Name = "Frame21"
		Me.Frame21.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame21.Size = New System.Drawing.Size(657, 169)
		Me.Frame21.TabIndex = 110
		Me.Frame21.TabStop = False
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(4, 36)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(341, 29)
		Me.Label30.TabIndex = 128
		Me.Label30.Text = "2. Do you normally consume a high percentage of carbohydrate per day?"
		Me._chkQ_75.AutoSize = True
		Me._chkQ_75.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_75.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_75, CType(75, Short))
		Me._chkQ_75.Location = New System.Drawing.Point(375, 12)
		Me._chkQ_75.Name = "_chkQ_75"
		Me._chkQ_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_75.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_75.TabIndex = 124
		Me._chkQ_75.Text = "Yes"
		Me._chkQ_75.UseVisualStyleBackColor = False
		Me._chkQ_76.AutoSize = True
		Me._chkQ_76.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_76.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_76, CType(76, Short))
		Me._chkQ_76.Location = New System.Drawing.Point(419, 12)
		Me._chkQ_76.Name = "_chkQ_76"
		Me._chkQ_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_76.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_76.TabIndex = 123
		Me._chkQ_76.Text = "No"
		Me._chkQ_76.UseVisualStyleBackColor = False
		Me._chkQ_77.AutoSize = True
		Me._chkQ_77.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_77.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_77, CType(77, Short))
		Me._chkQ_77.Location = New System.Drawing.Point(375, 40)
		Me._chkQ_77.Name = "_chkQ_77"
		Me._chkQ_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_77.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_77.TabIndex = 122
		Me._chkQ_77.Text = "Yes"
		Me._chkQ_77.UseVisualStyleBackColor = False
		Me._chkQ_78.AutoSize = True
		Me._chkQ_78.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_78.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_78, CType(78, Short))
		Me._chkQ_78.Location = New System.Drawing.Point(419, 40)
		Me._chkQ_78.Name = "_chkQ_78"
		Me._chkQ_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_78.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_78.TabIndex = 121
		Me._chkQ_78.Text = "No"
		Me._chkQ_78.UseVisualStyleBackColor = False
		Me._chkQ_79.AutoSize = True
		Me._chkQ_79.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_79, CType(79, Short))
		Me._chkQ_79.Location = New System.Drawing.Point(375, 64)
		Me._chkQ_79.Name = "_chkQ_79"
		Me._chkQ_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_79.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_79.TabIndex = 120
		Me._chkQ_79.Text = "Yes"
		Me._chkQ_79.UseVisualStyleBackColor = False
		Me._chkQ_80.AutoSize = True
		Me._chkQ_80.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_80, CType(80, Short))
		Me._chkQ_80.Location = New System.Drawing.Point(419, 64)
		Me._chkQ_80.Name = "_chkQ_80"
		Me._chkQ_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_80.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_80.TabIndex = 119
		Me._chkQ_80.Text = "No"
		Me._chkQ_80.UseVisualStyleBackColor = False
		Me._chkQ_81.AutoSize = True
		Me._chkQ_81.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_81.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_81, CType(81, Short))
		Me._chkQ_81.Location = New System.Drawing.Point(375, 80)
		Me._chkQ_81.Name = "_chkQ_81"
		Me._chkQ_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_81.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_81.TabIndex = 118
		Me._chkQ_81.Text = "Yes"
		Me._chkQ_81.UseVisualStyleBackColor = False
		Me._chkQ_82.AutoSize = True
		Me._chkQ_82.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_82, CType(82, Short))
		Me._chkQ_82.Location = New System.Drawing.Point(419, 80)
		Me._chkQ_82.Name = "_chkQ_82"
		Me._chkQ_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_82.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_82.TabIndex = 117
		Me._chkQ_82.Text = "No"
		Me._chkQ_82.UseVisualStyleBackColor = False
		Me._chkQ_83.AutoSize = True
		Me._chkQ_83.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_83, CType(83, Short))
		Me._chkQ_83.Location = New System.Drawing.Point(375, 96)
		Me._chkQ_83.Name = "_chkQ_83"
		Me._chkQ_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_83.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_83.TabIndex = 116
		Me._chkQ_83.Text = "Yes"
		Me._chkQ_83.UseVisualStyleBackColor = False
		Me._chkQ_84.AutoSize = True
		Me._chkQ_84.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_84.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_84.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_84, CType(84, Short))
		Me._chkQ_84.Location = New System.Drawing.Point(419, 96)
		Me._chkQ_84.Name = "_chkQ_84"
		Me._chkQ_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_84.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_84.TabIndex = 115
		Me._chkQ_84.Text = "No"
		Me._chkQ_84.UseVisualStyleBackColor = False
		Me._chkQ_85.AutoSize = True
		Me._chkQ_85.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_85.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_85, CType(85, Short))
		Me._chkQ_85.Location = New System.Drawing.Point(375, 112)
		Me._chkQ_85.Name = "_chkQ_85"
		Me._chkQ_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_85.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_85.TabIndex = 114
		Me._chkQ_85.Text = "Yes"
		Me._chkQ_85.UseVisualStyleBackColor = False
		Me._chkQ_86.AutoSize = True
		Me._chkQ_86.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_86, CType(86, Short))
		Me._chkQ_86.Location = New System.Drawing.Point(419, 112)
		Me._chkQ_86.Name = "_chkQ_86"
		Me._chkQ_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_86.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_86.TabIndex = 113
		Me._chkQ_86.Text = "No"
		Me._chkQ_86.UseVisualStyleBackColor = False
		Me._chkQ_87.AutoSize = True
		Me._chkQ_87.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_87, CType(87, Short))
		Me._chkQ_87.Location = New System.Drawing.Point(375, 128)
		Me._chkQ_87.Name = "_chkQ_87"
		Me._chkQ_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_87.Size = New System.Drawing.Size(44, 17)
		Me._chkQ_87.TabIndex = 112
		Me._chkQ_87.Text = "Yes"
		Me._chkQ_87.UseVisualStyleBackColor = False
		Me._chkQ_88.AutoSize = True
		Me._chkQ_88.BackColor = System.Drawing.SystemColors.Control
		Me._chkQ_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._chkQ_88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkQ.SetIndex(_chkQ_88, CType(88, Short))
		Me._chkQ_88.Location = New System.Drawing.Point(419, 128)
		Me._chkQ_88.Name = "_chkQ_88"
		Me._chkQ_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chkQ_88.Size = New System.Drawing.Size(40, 17)
		Me._chkQ_88.TabIndex = 111
		Me._chkQ_88.Text = "No"
		Me._chkQ_88.UseVisualStyleBackColor = False
		Me.Label42.AutoSize = True
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(4, 128)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(244, 13)
		Me.Label42.TabIndex = 134
		Me.Label42.Text = "7. Have you been diagnosed with PCOS (female)?"
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Location = New System.Drawing.Point(4, 112)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(329, 17)
		Me.Label41.TabIndex = 133
		Me.Label41.Text = "6. Are you menopausal or menstruating (female)?"
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(4, 96)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(337, 17)
		Me.Label39.TabIndex = 131
		Me.Label39.Text = "5. Are you taking any medication?"
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(4, 80)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
#End Region 
End Class
