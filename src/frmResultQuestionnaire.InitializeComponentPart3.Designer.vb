Partial Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'Label38
        '
        Me.Label38.Size = New System.Drawing.Size(349, 17)
        Me.Label38.TabIndex = 130
        Me.Label38.Text = "4. Are you currently stressed or anxious?"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(4, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(349, 17)
        Me.Label31.TabIndex = 129
        Me.Label31.Text = "3. Do you often feel sleepy or drowsy after eating?"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(4, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(341, 33)
        Me.Label29.TabIndex = 127
        Me.Label29.Text = "1. Over the past 24 hours, has your carbohydrate intake been more than 50% of the" & _
            " total intake? "
        '
        'Frame22
        '
        Me.Frame22.BackColor = System.Drawing.SystemColors.Control
        Me.Frame22.Controls.Add(Me.Frame23)
        Me.Frame22.Controls.Add(Me.Frame17)
        Me.Frame22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame22.Location = New System.Drawing.Point(4, 8)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame22.Size = New System.Drawing.Size(689, 243)
        Me.Frame22.TabIndex = 135
        Me.Frame22.TabStop = False
        Me.Frame22.Text = "Practitioner"
        '
        'Frame23
        '
        Me.Frame23.BackColor = System.Drawing.SystemColors.Control
        Me.Frame23.Controls.Add(Me._chkQ_72)
        Me.Frame23.Controls.Add(Me._chkQ_89)
        Me.Frame23.Controls.Add(Me._chkQ_71)
        Me.Frame23.Controls.Add(Me._chkQ_70)
        Me.Frame23.Controls.Add(Me._chkQ_90)
        Me.Frame23.Controls.Add(Me._chkQ_69)
        Me.Frame23.Controls.Add(Me.Label44)
        Me.Frame23.Controls.Add(Me.Label43)
        Me.Frame23.Controls.Add(Me.Label40)
        Me.Frame23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame23.Location = New System.Drawing.Point(12, 12)
        Me.Frame23.Name = "Frame23"
        Me.Frame23.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame23.Size = New System.Drawing.Size(661, 66)
        Me.Frame23.TabIndex = 136
        Me.Frame23.TabStop = False
        '
        '_chkQ_72
        '
        Me._chkQ_72.AutoSize = True
        Me._chkQ_72.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_72.Enabled = False
        Me._chkQ_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_72, CType(72, Short))
        Me._chkQ_72.Location = New System.Drawing.Point(419, 27)
        Me._chkQ_72.Name = "_chkQ_72"
        Me._chkQ_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_72.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_72.TabIndex = 140
        Me._chkQ_72.Text = "No"
        Me._chkQ_72.UseVisualStyleBackColor = False
        '
        '_chkQ_89
        '
        Me._chkQ_89.AutoSize = True
        Me._chkQ_89.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_89, CType(89, Short))
        Me._chkQ_89.Location = New System.Drawing.Point(375, 44)
        Me._chkQ_89.Name = "_chkQ_89"
        Me._chkQ_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_89.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_89.TabIndex = 126
        Me._chkQ_89.Text = "Yes"
        Me._chkQ_89.UseVisualStyleBackColor = False
        '
        '_chkQ_71
        '
        Me._chkQ_71.AutoSize = True
        Me._chkQ_71.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_71.Enabled = False
        Me._chkQ_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_71, CType(71, Short))
        Me._chkQ_71.Location = New System.Drawing.Point(375, 27)
        Me._chkQ_71.Name = "_chkQ_71"
        Me._chkQ_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_71.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_71.TabIndex = 139
        Me._chkQ_71.Text = "Yes"
        Me._chkQ_71.UseVisualStyleBackColor = False
        '
        '_chkQ_70
        '
        Me._chkQ_70.AutoSize = True
        Me._chkQ_70.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_70.Enabled = False
        Me._chkQ_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_70, CType(70, Short))
        Me._chkQ_70.Location = New System.Drawing.Point(419, 11)
        Me._chkQ_70.Name = "_chkQ_70"
        Me._chkQ_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_70.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_70.TabIndex = 138
        Me._chkQ_70.Text = "No"
        Me._chkQ_70.UseVisualStyleBackColor = False
        '
        '_chkQ_90
        '
        Me._chkQ_90.AutoSize = True
        Me._chkQ_90.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_90, CType(90, Short))
        Me._chkQ_90.Location = New System.Drawing.Point(419, 44)
        Me._chkQ_90.Name = "_chkQ_90"
        Me._chkQ_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_90.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_90.TabIndex = 125
        Me._chkQ_90.Text = "No"
        Me._chkQ_90.UseVisualStyleBackColor = False
        '
        '_chkQ_69
        '
        Me._chkQ_69.AutoSize = True
        Me._chkQ_69.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_69.Enabled = False
        Me._chkQ_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_69, CType(69, Short))
        Me._chkQ_69.Location = New System.Drawing.Point(375, 11)
        Me._chkQ_69.Name = "_chkQ_69"
        Me._chkQ_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_69.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_69.TabIndex = 137
        Me._chkQ_69.Text = "Yes"
        Me._chkQ_69.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(4, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(261, 17)
        Me.Label44.TabIndex = 142
        Me.Label44.Text = "2. Is the FECO2 score lower than normal?"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(4, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(245, 17)
        Me.Label43.TabIndex = 141
        Me.Label43.Text = "1. Is the FECO2 score higher than normal?"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(4, 45)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(373, 17)
        Me.Label40.TabIndex = 132
        Me.Label40.Text = "3. Did the client score highly on the Carbohydrate Intolerance questionnaire?"
        '
        'Frame17
        '
        Me.Frame17.BackColor = System.Drawing.SystemColors.Control
        Me.Frame17.Controls.Add(Me._chkQ_205)
        Me.Frame17.Controls.Add(Me._chkQ_206)
        Me.Frame17.Controls.Add(Me._chkQ_207)
        Me.Frame17.Controls.Add(Me._chkQ_208)
        Me.Frame17.Controls.Add(Me._chkQ_209)
        Me.Frame17.Controls.Add(Me._chkQ_210)
        Me.Frame17.Controls.Add(Me._chkQ_211)
        Me.Frame17.Controls.Add(Me._chkQ_212)
        Me.Frame17.Controls.Add(Me._chkQ_213)
        Me.Frame17.Controls.Add(Me._chkQ_214)
        Me.Frame17.Controls.Add(Me._chkQ_215)
        Me.Frame17.Controls.Add(Me._chkQ_216)
        Me.Frame17.Controls.Add(Me._chkQ_217)
        Me.Frame17.Controls.Add(Me._chkQ_218)
        Me.Frame17.Controls.Add(Me._chkQ_74)
        Me.Frame17.Controls.Add(Me._chkQ_73)
        Me.Frame17.Controls.Add(Me._chkQ_219)
        Me.Frame17.Controls.Add(Me._chkQ_220)
        Me.Frame17.Controls.Add(Me.Label78)
        Me.Frame17.Controls.Add(Me.Label77)
        Me.Frame17.Controls.Add(Me.Label76)
        Me.Frame17.Controls.Add(Me.Label75)
        Me.Frame17.Controls.Add(Me.Label74)
        Me.Frame17.Controls.Add(Me.Label73)
        Me.Frame17.Controls.Add(Me.Label72)
        Me.Frame17.Controls.Add(Me.Label45)
        Me.Frame17.Controls.Add(Me.Label28)
        Me.Frame17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame17.Location = New System.Drawing.Point(12, 73)
        Me.Frame17.Name = "Frame17"
        Me.Frame17.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame17.Size = New System.Drawing.Size(661, 167)
        Me.Frame17.TabIndex = 243
        Me.Frame17.TabStop = False
        '
        '_chkQ_205
        '
        Me._chkQ_205.AutoSize = True
        Me._chkQ_205.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_205.Enabled = False
        Me._chkQ_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_205, CType(205, Short))
        Me._chkQ_205.Location = New System.Drawing.Point(375, 27)
        Me._chkQ_205.Name = "_chkQ_205"
        Me._chkQ_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_205.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_205.TabIndex = 261
        Me._chkQ_205.Text = "Yes"
        Me._chkQ_205.UseVisualStyleBackColor = False
        '
        '_chkQ_206
        '
        Me._chkQ_206.AutoSize = True
        Me._chkQ_206.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_206.Enabled = False
        Me._chkQ_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_206, CType(206, Short))
        Me._chkQ_206.Location = New System.Drawing.Point(419, 27)
        Me._chkQ_206.Name = "_chkQ_206"
        Me._chkQ_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_206.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_206.TabIndex = 260
        Me._chkQ_206.Text = "No"
        Me._chkQ_206.UseVisualStyleBackColor = False
        '
        '_chkQ_207
        '
        Me._chkQ_207.AutoSize = True
        Me._chkQ_207.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_207, CType(207, Short))
        Me._chkQ_207.Location = New System.Drawing.Point(375, 43)
        Me._chkQ_207.Name = "_chkQ_207"
        Me._chkQ_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_207.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_207.TabIndex = 259
        Me._chkQ_207.Text = "Yes"
        Me._chkQ_207.UseVisualStyleBackColor = False
        '
        '_chkQ_208
        '
        Me._chkQ_208.AutoSize = True
        Me._chkQ_208.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_208, CType(208, Short))
        Me._chkQ_208.Location = New System.Drawing.Point(419, 43)
        Me._chkQ_208.Name = "_chkQ_208"
        Me._chkQ_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_208.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_208.TabIndex = 258
        Me._chkQ_208.Text = "No"
        Me._chkQ_208.UseVisualStyleBackColor = False
        '
        '_chkQ_209
        '
        Me._chkQ_209.AutoSize = True
        Me._chkQ_209.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_209, CType(209, Short))
        Me._chkQ_209.Location = New System.Drawing.Point(375, 59)
        Me._chkQ_209.Name = "_chkQ_209"
        Me._chkQ_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_209.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_209.TabIndex = 257
        Me._chkQ_209.Text = "Yes"
        Me._chkQ_209.UseVisualStyleBackColor = False
        '
        '_chkQ_210
        '
        Me._chkQ_210.AutoSize = True
        Me._chkQ_210.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_210, CType(210, Short))
        Me._chkQ_210.Location = New System.Drawing.Point(419, 59)
        Me._chkQ_210.Name = "_chkQ_210"
        Me._chkQ_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_210.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_210.TabIndex = 256
        Me._chkQ_210.Text = "No"
        Me._chkQ_210.UseVisualStyleBackColor = False
        '
        '_chkQ_211
        '
        Me._chkQ_211.AutoSize = True
        Me._chkQ_211.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_211, CType(211, Short))
        Me._chkQ_211.Location = New System.Drawing.Point(375, 75)
        Me._chkQ_211.Name = "_chkQ_211"
        Me._chkQ_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_211.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_211.TabIndex = 255
        Me._chkQ_211.Text = "Yes"
        Me._chkQ_211.UseVisualStyleBackColor = False
        '
        '_chkQ_212
        '
        Me._chkQ_212.AutoSize = True
        Me._chkQ_212.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_212, CType(212, Short))
        Me._chkQ_212.Location = New System.Drawing.Point(419, 75)
        Me._chkQ_212.Name = "_chkQ_212"
        Me._chkQ_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_212.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_212.TabIndex = 254
        Me._chkQ_212.Text = "No"
        Me._chkQ_212.UseVisualStyleBackColor = False
        '
        '_chkQ_213
        '
        Me._chkQ_213.AutoSize = True
        Me._chkQ_213.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_213, CType(213, Short))
        Me._chkQ_213.Location = New System.Drawing.Point(375, 91)
        Me._chkQ_213.Name = "_chkQ_213"
        Me._chkQ_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_213.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_213.TabIndex = 253
        Me._chkQ_213.Text = "Yes"
        Me._chkQ_213.UseVisualStyleBackColor = False
        '
        '_chkQ_214
        '
        Me._chkQ_214.AutoSize = True
        Me._chkQ_214.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_214, CType(214, Short))
        Me._chkQ_214.Location = New System.Drawing.Point(419, 91)
        Me._chkQ_214.Name = "_chkQ_214"
        Me._chkQ_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_214.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_214.TabIndex = 252
        Me._chkQ_214.Text = "No"
        Me._chkQ_214.UseVisualStyleBackColor = False
        '
        '_chkQ_215
        '
        Me._chkQ_215.AutoSize = True
        Me._chkQ_215.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_215, CType(215, Short))
        Me._chkQ_215.Location = New System.Drawing.Point(375, 107)
        Me._chkQ_215.Name = "_chkQ_215"
        Me._chkQ_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_215.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_215.TabIndex = 251
        Me._chkQ_215.Text = "Yes"
        Me._chkQ_215.UseVisualStyleBackColor = False
        '
        '_chkQ_216
        '
        Me._chkQ_216.AutoSize = True
        Me._chkQ_216.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_216, CType(216, Short))
        Me._chkQ_216.Location = New System.Drawing.Point(419, 107)
        Me._chkQ_216.Name = "_chkQ_216"
        Me._chkQ_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_216.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_216.TabIndex = 250
        Me._chkQ_216.Text = "No"
        Me._chkQ_216.UseVisualStyleBackColor = False
        '
        '_chkQ_217
        '
        Me._chkQ_217.AutoSize = True
        Me._chkQ_217.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_217, CType(217, Short))
        Me._chkQ_217.Location = New System.Drawing.Point(375, 123)
        Me._chkQ_217.Name = "_chkQ_217"
        Me._chkQ_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_217.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_217.TabIndex = 249
        Me._chkQ_217.Text = "Yes"
        Me._chkQ_217.UseVisualStyleBackColor = False
        '
        '_chkQ_218
        '
        Me._chkQ_218.AutoSize = True
        Me._chkQ_218.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_218, CType(218, Short))
        Me._chkQ_218.Location = New System.Drawing.Point(419, 123)
        Me._chkQ_218.Name = "_chkQ_218"
        Me._chkQ_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_218.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_218.TabIndex = 248
        Me._chkQ_218.Text = "No"
        Me._chkQ_218.UseVisualStyleBackColor = False
        '
        '_chkQ_74
        '
        Me._chkQ_74.AutoSize = True
        Me._chkQ_74.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_74.Enabled = False
        Me._chkQ_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_74, CType(74, Short))
        Me._chkQ_74.Location = New System.Drawing.Point(419, 11)
        Me._chkQ_74.Name = "_chkQ_74"
        Me._chkQ_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_74.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_74.TabIndex = 247
        Me._chkQ_74.Text = "No"
        Me._chkQ_74.UseVisualStyleBackColor = False
        '
        '_chkQ_73
        '
        Me._chkQ_73.AutoSize = True
        Me._chkQ_73.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_73.Enabled = False
        Me._chkQ_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_73, CType(73, Short))
        Me._chkQ_73.Location = New System.Drawing.Point(375, 11)
        Me._chkQ_73.Name = "_chkQ_73"
        Me._chkQ_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_73.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_73.TabIndex = 246
        Me._chkQ_73.Text = "Yes"
        Me._chkQ_73.UseVisualStyleBackColor = False
        '
        '_chkQ_219
        '
        Me._chkQ_219.AutoSize = True
        Me._chkQ_219.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_219, CType(219, Short))
        Me._chkQ_219.Location = New System.Drawing.Point(375, 139)
        Me._chkQ_219.Name = "_chkQ_219"
        Me._chkQ_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_219.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_219.TabIndex = 245
        Me._chkQ_219.Text = "Yes"
        Me._chkQ_219.UseVisualStyleBackColor = False
        '
        '_chkQ_220
        '
        Me._chkQ_220.AutoSize = True
        Me._chkQ_220.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_220, CType(220, Short))
        Me._chkQ_220.Location = New System.Drawing.Point(419, 139)
        Me._chkQ_220.Name = "_chkQ_220"
        Me._chkQ_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_220.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_220.TabIndex = 244
        Me._chkQ_220.Text = "No"
        Me._chkQ_220.UseVisualStyleBackColor = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(4, 12)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(245, 13)
        Me.Label78.TabIndex = 270
        Me.Label78.Text = "Poor mitochondrial efficiency"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(4, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(261, 17)
        Me.Label77.TabIndex = 269
        Me.Label77.Text = "1.  Was the RQ score higher than normal?"
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.SystemColors.Control
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(4, 44)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(310, 16)
        Me.Label76.TabIndex = 268
        Me.Label76.Text = "2.  Did the client score highly in the EFA questionnaire?"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.SystemColors.Control
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(4, 60)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(249, 13)
        Me.Label75.TabIndex = 267
        Me.Label75.Text = "3.  Are sex hormone levels likely to be reduced?"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(4, 76)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(253, 13)
        Me.Label74.TabIndex = 266
        Me.Label74.Text = "4.  Does the client have low iron levels?"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(4, 92)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(329, 13)
        Me.Label73.TabIndex = 265
        Me.Label73.Text = "5.  Has the patient been exposed to heavy metals or pesticides?"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(4, 108)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(362, 13)
        Me.Label72.TabIndex = 264
        Me.Label72.Text = "6.  Does the client work close to high levels of electromagnetic radiation?"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(4, 124)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(269, 13)
        Me.Label45.TabIndex = 263
        Me.Label45.Text = "7.  Is the client taking any medication?"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(4, 140)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(269, 13)
        Me.Label28.TabIndex = 262
        Me.Label28.Text = "8. Does the Krebs Cycle require investigation?"
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me.Frame19)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(0, 3)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(701, 537)
        Me.Frame11.TabIndex = 93
        Me.Frame11.TabStop = False
        '
        'Frame19
        '
        Me.Frame19.BackColor = System.Drawing.SystemColors.Control
        Me.Frame19.Controls.Add(Me.Frame18)
        Me.Frame19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame19.Location = New System.Drawing.Point(8, 16)
        Me.Frame19.Name = "Frame19"
        Me.Frame19.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame19.Size = New System.Drawing.Size(681, 101)
        Me.Frame19.TabIndex = 98
        Me.Frame19.TabStop = False
        Me.Frame19.Text = "Client"
        '
        'Frame18
        '
        Me.Frame18.BackColor = System.Drawing.SystemColors.Control
        Me.Frame18.Controls.Add(Me._chkQ_68)
        Me.Frame18.Controls.Add(Me._chkQ_67)
        Me.Frame18.Controls.Add(Me._chkQ_66)
        Me.Frame18.Controls.Add(Me._chkQ_65)
        Me.Frame18.Controls.Add(Me._chkQ_64)
        Me.Frame18.Controls.Add(Me._chkQ_63)
        Me.Frame18.Controls.Add(Me.Label32)
        Me.Frame18.Controls.Add(Me.Label36)
        Me.Frame18.Controls.Add(Me.Label37)
        Me.Frame18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame18.Location = New System.Drawing.Point(8, 16)
        Me.Frame18.Name = "Frame18"
        Me.Frame18.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame18.Size = New System.Drawing.Size(661, 77)
        Me.Frame18.TabIndex = 99
        Me.Frame18.TabStop = False
        '
        '_chkQ_68
        '
        Me._chkQ_68.AutoSize = True
        Me._chkQ_68.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_68, CType(68, Short))
        Me._chkQ_68.Location = New System.Drawing.Point(344, 48)
        Me._chkQ_68.Name = "_chkQ_68"
        Me._chkQ_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_68.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_68.TabIndex = 105
        Me._chkQ_68.Text = "No"
        Me._chkQ_68.UseVisualStyleBackColor = False
        '
        '_chkQ_67
        '
        Me._chkQ_67.AutoSize = True
        Me._chkQ_67.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_67, CType(67, Short))
        Me._chkQ_67.Location = New System.Drawing.Point(300, 48)
        Me._chkQ_67.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me._chkQ_67.Name = "_chkQ_67"
        Me._chkQ_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_67.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_67.TabIndex = 104
        Me._chkQ_67.Text = "Yes"
        Me._chkQ_67.UseVisualStyleBackColor = False
        '
        '_chkQ_66
        '
        Me._chkQ_66.AutoSize = True
        Me._chkQ_66.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_66, CType(66, Short))
        Me._chkQ_66.Location = New System.Drawing.Point(344, 32)
        Me._chkQ_66.Name = "_chkQ_66"
        Me._chkQ_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_66.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_66.TabIndex = 103
        Me._chkQ_66.Text = "No"
        Me._chkQ_66.UseVisualStyleBackColor = False
        '
        '_chkQ_65
        '
        Me._chkQ_65.AutoSize = True
        Me._chkQ_65.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_65, CType(65, Short))
        Me._chkQ_65.Location = New System.Drawing.Point(300, 32)
        Me._chkQ_65.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me._chkQ_65.Name = "_chkQ_65"
        Me._chkQ_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_65.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_65.TabIndex = 102
        Me._chkQ_65.Text = "Yes"
        Me._chkQ_65.UseVisualStyleBackColor = False
        '
        '_chkQ_64
        '
        Me._chkQ_64.AutoSize = True
        Me._chkQ_64.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_64, CType(64, Short))
        Me._chkQ_64.Location = New System.Drawing.Point(344, 16)
        Me._chkQ_64.Name = "_chkQ_64"
        Me._chkQ_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_64.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_64.TabIndex = 101
        Me._chkQ_64.Text = "No"
        Me._chkQ_64.UseVisualStyleBackColor = False
        '
        '_chkQ_63
        '
        Me._chkQ_63.AutoSize = True
        Me._chkQ_63.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_63, CType(63, Short))
        Me._chkQ_63.Location = New System.Drawing.Point(300, 16)
        Me._chkQ_63.Name = "_chkQ_63"
        Me._chkQ_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_63.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_63.TabIndex = 100
        Me._chkQ_63.Text = "Yes"
        Me._chkQ_63.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(4, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(289, 13)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "3. Are you having difficulty losing weight?"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(4, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(293, 25)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "2. Do you store your fat predominantly on the abdomen?"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(4, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(289, 17)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "1. Do you generally experience symptoms of low energy?"
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.Frame10)
        Me.Frame7.Controls.Add(Me.Frame8)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(-4, 3)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(714, 552)
        Me.Frame7.TabIndex = 58
        Me.Frame7.TabStop = False
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.GroupBox1)
        Me.Frame10.Controls.Add(Me.Frame12)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(4, 11)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(677, 274)
        Me.Frame10.TabIndex = 82
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Practitioner"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox14)
        Me.GroupBox1.Controls.Add(Me.CheckBox15)
        Me.GroupBox1.Controls.Add(Me.CheckBox16)
        Me.GroupBox1.Controls.Add(Me.CheckBox17)
        Me.GroupBox1.Controls.Add(Me.CheckBox18)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(653, 173)
        Me.GroupBox1.TabIndex = 244
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(360, 27)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox1.TabIndex = 261
        Me.CheckBox1.Text = "Yes"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(404, 27)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox2.TabIndex = 260
        Me.CheckBox2.Text = "No"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(360, 43)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox3.TabIndex = 259
        Me.CheckBox3.Text = "Yes"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(404, 43)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox4.TabIndex = 258
        Me.CheckBox4.Text = "No"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox5.Location = New System.Drawing.Point(360, 60)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox5.TabIndex = 257
        Me.CheckBox5.Text = "Yes"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox6.Location = New System.Drawing.Point(404, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox6.TabIndex = 256
        Me.CheckBox6.Text = "No"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox7.Location = New System.Drawing.Point(360, 76)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox7.TabIndex = 255
        Me.CheckBox7.Text = "Yes"
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox8.Location = New System.Drawing.Point(404, 76)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox8.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox8.TabIndex = 254
        Me.CheckBox8.Text = "No"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox9.Location = New System.Drawing.Point(360, 92)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox9.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox9.TabIndex = 253
        Me.CheckBox9.Text = "Yes"
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox10.Location = New System.Drawing.Point(404, 92)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox10.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox10.TabIndex = 252
        Me.CheckBox10.Text = "No"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox11.Location = New System.Drawing.Point(360, 108)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox11.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox11.TabIndex = 251
        Me.CheckBox11.Text = "Yes"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox12.Location = New System.Drawing.Point(404, 108)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox12.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox12.TabIndex = 250
        Me.CheckBox12.Text = "No"
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox13.Location = New System.Drawing.Point(360, 124)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox13.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox13.TabIndex = 249
        Me.CheckBox13.Text = "Yes"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox14.Location = New System.Drawing.Point(404, 124)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox14.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox14.TabIndex = 248
        Me.CheckBox14.Text = "No"
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox15.Location = New System.Drawing.Point(404, 11)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox15.Size = New System.Drawing.Size(40, 17)
        Me.CheckBox15.TabIndex = 247
        Me.CheckBox15.Text = "No"
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox16.Enabled = False
        Me.CheckBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox16.Location = New System.Drawing.Point(360, 11)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox16.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox16.TabIndex = 246
        Me.CheckBox16.Text = "Yes"
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox17.Location = New System.Drawing.Point(360, 140)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox17.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox17.TabIndex = 245
        Me.CheckBox17.Text = "Yes"
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox18.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
