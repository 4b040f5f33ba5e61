Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'ctrIHighThreshold_G2
        '
        Me.ctrIHighThreshold_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ctrIHighThreshold_G2.Name = "ctrIHighThreshold_G2"
        Me.ctrIHighThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrIHighThreshold_G2.TabIndex = 1
        Me.ctrIHighThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIHighThreshold_G2.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrIHighDly_G2
        '
        Me.ctrIHighDly_G2.DecimalPlaces = 2
        Me.ctrIHighDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIHighDly_G2.Location = New System.Drawing.Point(96, 72)
        Me.ctrIHighDly_G2.Name = "ctrIHighDly_G2"
        Me.ctrIHighDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrIHighDly_G2.TabIndex = 2
        Me.ctrIHighDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(12, 74)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(25, 13)
        Me.Label174.TabIndex = 16
        Me.Label174.Text = "tI>>"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(12, 44)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(72, 13)
        Me.Label175.TabIndex = 15
        Me.Label175.Text = "I>> Threshold"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(12, 14)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(28, 13)
        Me.Label176.TabIndex = 14
        Me.Label176.Text = "I>>?"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox41)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Controls.Add(Me.btnWriteProGrp1Set)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(974, 460)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Protection Group 1 pg1"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.GroupBox42)
        Me.GroupBox41.Controls.Add(Me.GroupBox43)
        Me.GroupBox41.Location = New System.Drawing.Point(496, 7)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(239, 320)
        Me.GroupBox41.TabIndex = 11
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Negative Sequence Overcurrent"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.ctrI2LowTMS_G1)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowIDMTCurve_G1)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowDlyType_G1)
        Me.GroupBox42.Controls.Add(Me.Label189)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowDly_G1)
        Me.GroupBox42.Controls.Add(Me.Label191)
        Me.GroupBox42.Controls.Add(Me.Label192)
        Me.GroupBox42.Controls.Add(Me.Label193)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowNo_G1)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowYes_G1)
        Me.GroupBox42.Controls.Add(Me.Label194)
        Me.GroupBox42.Controls.Add(Me.ctrI2LowThreshold_G1)
        Me.GroupBox42.Controls.Add(Me.Label195)
        Me.GroupBox42.Controls.Add(Me.Label196)
        Me.GroupBox42.Controls.Add(Me.Label197)
        Me.GroupBox42.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox42.TabIndex = 3
        Me.GroupBox42.TabStop = False
        '
        'ctrI2LowTMS_G1
        '
        Me.ctrI2LowTMS_G1.DecimalPlaces = 2
        Me.ctrI2LowTMS_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowTMS_G1.Location = New System.Drawing.Point(98, 133)
        Me.ctrI2LowTMS_G1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrI2LowTMS_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowTMS_G1.Name = "ctrI2LowTMS_G1"
        Me.ctrI2LowTMS_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowTMS_G1.TabIndex = 4
        Me.ctrI2LowTMS_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2LowTMS_G1.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrI2LowIDMTCurve_G1
        '
        Me.ctrI2LowIDMTCurve_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrI2LowIDMTCurve_G1.FormattingEnabled = True
        Me.ctrI2LowIDMTCurve_G1.Location = New System.Drawing.Point(98, 102)
        Me.ctrI2LowIDMTCurve_G1.Name = "ctrI2LowIDMTCurve_G1"
        Me.ctrI2LowIDMTCurve_G1.Size = New System.Drawing.Size(118, 21)
        Me.ctrI2LowIDMTCurve_G1.TabIndex = 3
        '
        'ctrI2LowDlyType_G1
        '
        Me.ctrI2LowDlyType_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrI2LowDlyType_G1.FormattingEnabled = True
        Me.ctrI2LowDlyType_G1.Location = New System.Drawing.Point(98, 72)
        Me.ctrI2LowDlyType_G1.Name = "ctrI2LowDlyType_G1"
        Me.ctrI2LowDlyType_G1.Size = New System.Drawing.Size(97, 21)
        Me.ctrI2LowDlyType_G1.TabIndex = 2
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(160, 165)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(12, 13)
        Me.Label189.TabIndex = 19
        Me.Label189.Text = "s"
        '
        'ctrI2LowDly_G1
        '
        Me.ctrI2LowDly_G1.DecimalPlaces = 2
        Me.ctrI2LowDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowDly_G1.Location = New System.Drawing.Point(98, 163)
        Me.ctrI2LowDly_G1.Name = "ctrI2LowDly_G1"
        Me.ctrI2LowDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowDly_G1.TabIndex = 5
        Me.ctrI2LowDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(12, 165)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(25, 13)
        Me.Label191.TabIndex = 13
        Me.Label191.Text = "tI2>"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(12, 135)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(31, 13)
        Me.Label192.TabIndex = 12
        Me.Label192.Text = "ktI2>"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(12, 105)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(83, 13)
        Me.Label193.TabIndex = 11
        Me.Label193.Text = "I2> IDMT Curve"
        '
        'ctrI2LowNo_G1
        '
        Me.ctrI2LowNo_G1.AutoSize = True
        Me.ctrI2LowNo_G1.Location = New System.Drawing.Point(98, 13)
        Me.ctrI2LowNo_G1.Name = "ctrI2LowNo_G1"
        Me.ctrI2LowNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrI2LowNo_G1.TabIndex = 0
        Me.ctrI2LowNo_G1.Text = "No"
        Me.ctrI2LowNo_G1.UseVisualStyleBackColor = True
        '
        'ctrI2LowYes_G1
        '
        Me.ctrI2LowYes_G1.AutoSize = True
        Me.ctrI2LowYes_G1.Checked = True
        Me.ctrI2LowYes_G1.Location = New System.Drawing.Point(147, 13)
        Me.ctrI2LowYes_G1.Name = "ctrI2LowYes_G1"
        Me.ctrI2LowYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrI2LowYes_G1.TabIndex = 0
        Me.ctrI2LowYes_G1.TabStop = True
        Me.ctrI2LowYes_G1.Text = "Yes"
        Me.ctrI2LowYes_G1.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(159, 45)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(24, 13)
        Me.Label194.TabIndex = 10
        Me.Label194.Text = "x In"
        '
        'ctrI2LowThreshold_G1
        '
        Me.ctrI2LowThreshold_G1.DecimalPlaces = 2
        Me.ctrI2LowThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowThreshold_G1.Location = New System.Drawing.Point(98, 43)
        Me.ctrI2LowThreshold_G1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrI2LowThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrI2LowThreshold_G1.Name = "ctrI2LowThreshold_G1"
        Me.ctrI2LowThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowThreshold_G1.TabIndex = 1
        Me.ctrI2LowThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2LowThreshold_G1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(12, 75)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(79, 13)
        Me.Label195.TabIndex = 5
        Me.Label195.Text = "I2> Delay Type"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(12, 45)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(72, 13)
        Me.Label196.TabIndex = 1
        Me.Label196.Text = "I2> Threshold"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(12, 15)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(28, 13)
        Me.Label197.TabIndex = 0
        Me.Label197.Text = "I2>?"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.ctrI2HighNo_G1)
        Me.GroupBox43.Controls.Add(Me.ctrI2HighYes_G1)
        Me.GroupBox43.Controls.Add(Me.Label198)
        Me.GroupBox43.Controls.Add(Me.Label199)
        Me.GroupBox43.Controls.Add(Me.ctrI2HighThreshold_G1)
        Me.GroupBox43.Controls.Add(Me.ctrI2HighDly_G1)
        Me.GroupBox43.Controls.Add(Me.Label200)
        Me.GroupBox43.Controls.Add(Me.Label201)
        Me.GroupBox43.Controls.Add(Me.Label202)
        Me.GroupBox43.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox43.TabIndex = 4
        Me.GroupBox43.TabStop = False
        '
        'ctrI2HighNo_G1
        '
        Me.ctrI2HighNo_G1.AutoSize = True
        Me.ctrI2HighNo_G1.Location = New System.Drawing.Point(98, 12)
        Me.ctrI2HighNo_G1.Name = "ctrI2HighNo_G1"
        Me.ctrI2HighNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrI2HighNo_G1.TabIndex = 0
        Me.ctrI2HighNo_G1.Text = "No"
        Me.ctrI2HighNo_G1.UseVisualStyleBackColor = True
        '
        'ctrI2HighYes_G1
        '
        Me.ctrI2HighYes_G1.AutoSize = True
        Me.ctrI2HighYes_G1.Checked = True
        Me.ctrI2HighYes_G1.Location = New System.Drawing.Point(147, 12)
        Me.ctrI2HighYes_G1.Name = "ctrI2HighYes_G1"
        Me.ctrI2HighYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrI2HighYes_G1.TabIndex = 0
        Me.ctrI2HighYes_G1.TabStop = True
        Me.ctrI2HighYes_G1.Text = "Yes"
        Me.ctrI2HighYes_G1.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(159, 44)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(24, 13)
        Me.Label198.TabIndex = 12
        Me.Label198.Text = "x In"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(160, 74)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(12, 13)
        Me.Label199.TabIndex = 10
        Me.Label199.Text = "s"
        '
        'ctrI2HighThreshold_G1
        '
        Me.ctrI2HighThreshold_G1.DecimalPlaces = 2
        Me.ctrI2HighThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2HighThreshold_G1.Location = New System.Drawing.Point(98, 42)
        Me.ctrI2HighThreshold_G1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrI2HighThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrI2HighThreshold_G1.Name = "ctrI2HighThreshold_G1"
        Me.ctrI2HighThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2HighThreshold_G1.TabIndex = 1
        Me.ctrI2HighThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2HighThreshold_G1.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrI2HighDly_G1
        '
        Me.ctrI2HighDly_G1.DecimalPlaces = 2
        Me.ctrI2HighDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2HighDly_G1.Location = New System.Drawing.Point(98, 72)
        Me.ctrI2HighDly_G1.Name = "ctrI2HighDly_G1"
        Me.ctrI2HighDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2HighDly_G1.TabIndex = 2
        Me.ctrI2HighDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(12, 74)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(31, 13)
        Me.Label200.TabIndex = 16
        Me.Label200.Text = "tI2>>"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(12, 44)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(78, 13)
        Me.Label201.TabIndex = 15
        Me.Label201.Text = "I2>> Threshold"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(12, 14)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(34, 13)
        Me.Label202.TabIndex = 14
        Me.Label202.Text = "I2>>?"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.GroupBox47)
        Me.GroupBox18.Controls.Add(Me.GroupBox20)
        Me.GroupBox18.Controls.Add(Me.GroupBox21)
        Me.GroupBox18.Location = New System.Drawing.Point(251, 7)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(239, 446)
        Me.GroupBox18.TabIndex = 10
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Earth Fault"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.Label217)
        Me.GroupBox47.Controls.Add(Me.ctrEFxHighThreshold_G1)
        Me.GroupBox47.Controls.Add(Me.ctrEFxHighSample_G1)
        Me.GroupBox47.Controls.Add(Me.ctrEFxHighNo_G1)
        Me.GroupBox47.Controls.Add(Me.ctrEFxHighYes_G1)
        Me.GroupBox47.Controls.Add(Me.Label218)
        Me.GroupBox47.Controls.Add(Me.ctrEFxHighDly_G1)
        Me.GroupBox47.Controls.Add(Me.Label219)
        Me.GroupBox47.Controls.Add(Me.Label220)
        Me.GroupBox47.Controls.Add(Me.Label221)
        Me.GroupBox47.Controls.Add(Me.Label222)
        Me.GroupBox47.Location = New System.Drawing.Point(6, 307)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox47.TabIndex = 5
        Me.GroupBox47.TabStop = False
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(157, 76)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(30, 13)
        Me.Label217.TabIndex = 23
        Me.Label217.Text = "x Ion"
        '
        'ctrEFxHighThreshold_G1
        '
        Me.ctrEFxHighThreshold_G1.DecimalPlaces = 2
        Me.ctrEFxHighThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFxHighThreshold_G1.Location = New System.Drawing.Point(96, 74)
        Me.ctrEFxHighThreshold_G1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrEFxHighThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrEFxHighThreshold_G1.Name = "ctrEFxHighThreshold_G1"
        Me.ctrEFxHighThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFxHighThreshold_G1.TabIndex = 6
        Me.ctrEFxHighThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFxHighThreshold_G1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ctrEFxHighSample_G1
        '
        Me.ctrEFxHighSample_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFxHighSample_G1.FormattingEnabled = True
        Me.ctrEFxHighSample_G1.Location = New System.Drawing.Point(96, 43)
        Me.ctrEFxHighSample_G1.Name = "ctrEFxHighSample_G1"
        Me.ctrEFxHighSample_G1.Size = New System.Drawing.Size(60, 21)
        Me.ctrEFxHighSample_G1.TabIndex = 5
        '
        'ctrEFxHighNo_G1
        '
        Me.ctrEFxHighNo_G1.AutoSize = True
        Me.ctrEFxHighNo_G1.Location = New System.Drawing.Point(96, 14)
        Me.ctrEFxHighNo_G1.Name = "ctrEFxHighNo_G1"
        Me.ctrEFxHighNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFxHighNo_G1.TabIndex = 3
        Me.ctrEFxHighNo_G1.Text = "No"
        Me.ctrEFxHighNo_G1.UseVisualStyleBackColor = True
        '
        'ctrEFxHighYes_G1
        '
        Me.ctrEFxHighYes_G1.AutoSize = True
        Me.ctrEFxHighYes_G1.Checked = True
        Me.ctrEFxHighYes_G1.Location = New System.Drawing.Point(141, 14)
        Me.ctrEFxHighYes_G1.Name = "ctrEFxHighYes_G1"
        Me.ctrEFxHighYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFxHighYes_G1.TabIndex = 4
        Me.ctrEFxHighYes_G1.TabStop = True
        Me.ctrEFxHighYes_G1.Text = "Yes"
        Me.ctrEFxHighYes_G1.UseVisualStyleBackColor = True
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(157, 106)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(12, 13)
        Me.Label218.TabIndex = 10
        Me.Label218.Text = "s"
        '
        'ctrEFxHighDly_G1
        '
        Me.ctrEFxHighDly_G1.DecimalPlaces = 2
        Me.ctrEFxHighDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFxHighDly_G1.Location = New System.Drawing.Point(96, 104)
        Me.ctrEFxHighDly_G1.Name = "ctrEFxHighDly_G1"
        Me.ctrEFxHighDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFxHighDly_G1.TabIndex = 7
        Me.ctrEFxHighDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(13, 106)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(37, 13)
        Me.Label219.TabIndex = 16
        Me.Label219.Text = "tIo>>>"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(12, 76)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(78, 13)
        Me.Label220.TabIndex = 18
        Me.Label220.Text = "Io>> Threshold"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(13, 46)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(66, 13)
        Me.Label221.TabIndex = 16
        Me.Label221.Text = "Io>> Sample"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(12, 16)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(40, 13)
        Me.Label222.TabIndex = 17
        Me.Label222.Text = "Io>>>?"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ctrEFLowTMS_G1)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowIDMTCurve_G1)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowDlyType_G1)
        Me.GroupBox20.Controls.Add(Me.Label80)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowDly_G1)
        Me.GroupBox20.Controls.Add(Me.Label81)
        Me.GroupBox20.Controls.Add(Me.Label82)
        Me.GroupBox20.Controls.Add(Me.Label83)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowNo_G1)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowYes_G1)
        Me.GroupBox20.Controls.Add(Me.Label84)
        Me.GroupBox20.Controls.Add(Me.ctrEFLowThreshold_G1)
        Me.GroupBox20.Controls.Add(Me.Label85)
        Me.GroupBox20.Controls.Add(Me.Label86)
        Me.GroupBox20.Controls.Add(Me.Label87)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        '
        'ctrEFLowTMS_G1
        '
        Me.ctrEFLowTMS_G1.DecimalPlaces = 2
        Me.ctrEFLowTMS_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowTMS_G1.Location = New System.Drawing.Point(98, 133)
        Me.ctrEFLowTMS_G1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrEFLowTMS_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowTMS_G1.Name = "ctrEFLowTMS_G1"
        Me.ctrEFLowTMS_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowTMS_G1.TabIndex = 4
        Me.ctrEFLowTMS_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFLowTMS_G1.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrEFLowIDMTCurve_G1
        '
        Me.ctrEFLowIDMTCurve_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFLowIDMTCurve_G1.FormattingEnabled = True
        Me.ctrEFLowIDMTCurve_G1.Location = New System.Drawing.Point(98, 102)
        Me.ctrEFLowIDMTCurve_G1.Name = "ctrEFLowIDMTCurve_G1"
        Me.ctrEFLowIDMTCurve_G1.Size = New System.Drawing.Size(118, 21)
        Me.ctrEFLowIDMTCurve_G1.TabIndex = 3
        '
        'ctrEFLowDlyType_G1
        '
        Me.ctrEFLowDlyType_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFLowDlyType_G1.FormattingEnabled = True
        Me.ctrEFLowDlyType_G1.Location = New System.Drawing.Point(98, 72)
        Me.ctrEFLowDlyType_G1.Name = "ctrEFLowDlyType_G1"
        Me.ctrEFLowDlyType_G1.Size = New System.Drawing.Size(97, 21)
        Me.ctrEFLowDlyType_G1.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(160, 165)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(12, 13)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "s"
        '
        'ctrEFLowDly_G1
        '
        Me.ctrEFLowDly_G1.DecimalPlaces = 2
        Me.ctrEFLowDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowDly_G1.Location = New System.Drawing.Point(98, 163)
        Me.ctrEFLowDly_G1.Name = "ctrEFLowDly_G1"
        Me.ctrEFLowDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowDly_G1.TabIndex = 5
        Me.ctrEFLowDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(12, 165)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(25, 13)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "tIo>"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(12, 135)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(31, 13)
        Me.Label82.TabIndex = 12
        Me.Label82.Text = "ktIo>"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(12, 105)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(83, 13)
        Me.Label83.TabIndex = 11
        Me.Label83.Text = "Io> IDMT Curve"
        '
        'ctrEFLowNo_G1
        '
        Me.ctrEFLowNo_G1.AutoSize = True
        Me.ctrEFLowNo_G1.Location = New System.Drawing.Point(98, 13)
        Me.ctrEFLowNo_G1.Name = "ctrEFLowNo_G1"
        Me.ctrEFLowNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFLowNo_G1.TabIndex = 0
        Me.ctrEFLowNo_G1.Text = "No"
        Me.ctrEFLowNo_G1.UseVisualStyleBackColor = True
        '
        'ctrEFLowYes_G1
        '
        Me.ctrEFLowYes_G1.AutoSize = True
        Me.ctrEFLowYes_G1.Checked = True
        Me.ctrEFLowYes_G1.Location = New System.Drawing.Point(147, 13)
        Me.ctrEFLowYes_G1.Name = "ctrEFLowYes_G1"
        Me.ctrEFLowYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFLowYes_G1.TabIndex = 0
        Me.ctrEFLowYes_G1.TabStop = True
        Me.ctrEFLowYes_G1.Text = "Yes"
        Me.ctrEFLowYes_G1.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(159, 45)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 13)
        Me.Label84.TabIndex = 10
        Me.Label84.Text = "x Ion"
        '
        'ctrEFLowThreshold_G1
        '
        Me.ctrEFLowThreshold_G1.DecimalPlaces = 2
        Me.ctrEFLowThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowThreshold_G1.Location = New System.Drawing.Point(98, 43)
        Me.ctrEFLowThreshold_G1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ctrEFLowThreshold_G1.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrEFLowThreshold_G1.Name = "ctrEFLowThreshold_G1"
        Me.ctrEFLowThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowThreshold_G1.TabIndex = 1
        Me.ctrEFLowThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFLowThreshold_G1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(12, 75)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(79, 13)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "Io> Delay Type"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(12, 45)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(72, 13)
        Me.Label86.TabIndex = 1
        Me.Label86.Text = "Io> Threshold"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(12, 15)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(28, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Io>?"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ctrEFHighNo_G1)
        Me.GroupBox21.Controls.Add(Me.ctrEFHighYes_G1)
        Me.GroupBox21.Controls.Add(Me.Label88)
        Me.GroupBox21.Controls.Add(Me.Label89)
        Me.GroupBox21.Controls.Add(Me.ctrEFHighThreshold_G1)
        Me.GroupBox21.Controls.Add(Me.ctrEFHighDly_G1)
        Me.GroupBox21.Controls.Add(Me.Label90)
        Me.GroupBox21.Controls.Add(Me.Label91)
        Me.GroupBox21.Controls.Add(Me.Label92)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox21.TabIndex = 4
        Me.GroupBox21.TabStop = False
        '
        'ctrEFHighNo_G1
        '
        Me.ctrEFHighNo_G1.AutoSize = True
        Me.ctrEFHighNo_G1.Location = New System.Drawing.Point(98, 12)
        Me.ctrEFHighNo_G1.Name = "ctrEFHighNo_G1"
        Me.ctrEFHighNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFHighNo_G1.TabIndex = 0
        Me.ctrEFHighNo_G1.Text = "No"
        Me.ctrEFHighNo_G1.UseVisualStyleBackColor = True
        '
        'ctrEFHighYes_G1
        '
        Me.ctrEFHighYes_G1.AutoSize = True
        Me.ctrEFHighYes_G1.Checked = True
        Me.ctrEFHighYes_G1.Location = New System.Drawing.Point(147, 12)
        Me.ctrEFHighYes_G1.Name = "ctrEFHighYes_G1"
        Me.ctrEFHighYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFHighYes_G1.TabIndex = 0
        Me.ctrEFHighYes_G1.TabStop = True
        Me.ctrEFHighYes_G1.Text = "Yes"
        Me.ctrEFHighYes_G1.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(159, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 13)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "x Ion"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(160, 74)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(12, 13)
        Me.Label89.TabIndex = 10
        Me.Label89.Text = "s"
        '
        'ctrEFHighThreshold_G1
        '
        Me.ctrEFHighThreshold_G1.DecimalPlaces = 2
        Me.ctrEFHighThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFHighThreshold_G1.Location = New System.Drawing.Point(98, 42)
        Me.ctrEFHighThreshold_G1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrEFHighThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrEFHighThreshold_G1.Name = "ctrEFHighThreshold_G1"
        Me.ctrEFHighThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFHighThreshold_G1.TabIndex = 1
        Me.ctrEFHighThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFHighThreshold_G1.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrEFHighDly_G1
        '
        Me.ctrEFHighDly_G1.DecimalPlaces = 2
        Me.ctrEFHighDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFHighDly_G1.Location = New System.Drawing.Point(98, 72)
        Me.ctrEFHighDly_G1.Name = "ctrEFHighDly_G1"
        Me.ctrEFHighDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFHighDly_G1.TabIndex = 2
        Me.ctrEFHighDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(12, 74)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(31, 13)
        Me.Label90.TabIndex = 16
        Me.Label90.Text = "tIo>>"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(12, 44)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(78, 13)
        Me.Label91.TabIndex = 15
        Me.Label91.Text = "Io>> Threshold"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(12, 14)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(34, 13)
        Me.Label92.TabIndex = 14
        Me.Label92.Text = "Io>>?"
        '
        'btnWriteProGrp1Set
        '
        Me.btnWriteProGrp1Set.Location = New System.Drawing.Point(754, 428)
        Me.btnWriteProGrp1Set.Name = "btnWriteProGrp1Set"
        Me.btnWriteProGrp1Set.Size = New System.Drawing.Size(209, 26)
        Me.btnWriteProGrp1Set.TabIndex = 20
        Me.btnWriteProGrp1Set.Text = "Write Protection Group 1 pg1 Settings"
        Me.btnWriteProGrp1Set.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(239, 446)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Phase Overcurrent"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.ctrIxHighThreshold_G1)
        Me.GroupBox8.Controls.Add(Me.ctrIxHighSample_G1)
        Me.GroupBox8.Controls.Add(Me.ctrIxHighNo_G1)
        Me.GroupBox8.Controls.Add(Me.ctrIxHighYes_G1)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.ctrIxHighDly_G1)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 307)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(157, 76)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 13)
        Me.Label73.TabIndex = 23
        Me.Label73.Text = "x In"
        '
        'ctrIxHighThreshold_G1
        '
        Me.ctrIxHighThreshold_G1.DecimalPlaces = 2
        Me.ctrIxHighThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIxHighThreshold_G1.Location = New System.Drawing.Point(96, 74)
        Me.ctrIxHighThreshold_G1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrIxHighThreshold_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ctrIxHighThreshold_G1.Name = "ctrIxHighThreshold_G1"
        Me.ctrIxHighThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrIxHighThreshold_G1.TabIndex = 6
        Me.ctrIxHighThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIxHighThreshold_G1.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrIxHighSample_G1
        '
        Me.ctrIxHighSample_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIxHighSample_G1.FormattingEnabled = True
        Me.ctrIxHighSample_G1.Location = New System.Drawing.Point(96, 43)
        Me.ctrIxHighSample_G1.Name = "ctrIxHighSample_G1"
        Me.ctrIxHighSample_G1.Size = New System.Drawing.Size(60, 21)
        Me.ctrIxHighSample_G1.TabIndex = 5
        '
        'ctrIxHighNo_G1
        '
        Me.ctrIxHighNo_G1.AutoSize = True
        Me.ctrIxHighNo_G1.Location = New System.Drawing.Point(96, 14)
        Me.ctrIxHighNo_G1.Name = "ctrIxHighNo_G1"
        Me.ctrIxHighNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrIxHighNo_G1.TabIndex = 3
        Me.ctrIxHighNo_G1.Text = "No"
        Me.ctrIxHighNo_G1.UseVisualStyleBackColor = True
        '
        'ctrIxHighYes_G1
        '
        Me.ctrIxHighYes_G1.AutoSize = True
        Me.ctrIxHighYes_G1.Checked = True
        Me.ctrIxHighYes_G1.Location = New System.Drawing.Point(141, 14)
        Me.ctrIxHighYes_G1.Name = "ctrIxHighYes_G1"
        Me.ctrIxHighYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrIxHighYes_G1.TabIndex = 4
        Me.ctrIxHighYes_G1.TabStop = True
        Me.ctrIxHighYes_G1.Text = "Yes"
        Me.ctrIxHighYes_G1.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(157, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(12, 13)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "s"
        '
        'ctrIxHighDly_G1
        '
        Me.ctrIxHighDly_G1.DecimalPlaces = 2
        Me.ctrIxHighDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIxHighDly_G1.Location = New System.Drawing.Point(96, 104)
        Me.ctrIxHighDly_G1.Name = "ctrIxHighDly_G1"
        Me.ctrIxHighDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrIxHighDly_G1.TabIndex = 7
        Me.ctrIxHighDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(13, 106)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 13)
        Me.Label41.TabIndex = 16
        Me.Label41.Text = "tI>>>"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 76)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 13)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "I>> Threshold"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(13, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 13)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "I>> Sample"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(12, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "I>>>?"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ctrILowTms_G1)
        Me.GroupBox9.Controls.Add(Me.ctrILowIDMTCurve_G1)
        Me.GroupBox9.Controls.Add(Me.ctrILowDlyType_G1)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.ctrILowDly_G1)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.ctrILowNo_G1)
        Me.GroupBox9.Controls.Add(Me.ctrILowYes_G1)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.ctrILowThreshold_G1)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'ctrILowTms_G1
        '
        Me.ctrILowTms_G1.DecimalPlaces = 2
        Me.ctrILowTms_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowTms_G1.Location = New System.Drawing.Point(96, 133)
        Me.ctrILowTms_G1.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.ctrILowTms_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowTms_G1.Name = "ctrILowTms_G1"
        Me.ctrILowTms_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowTms_G1.TabIndex = 6
        Me.ctrILowTms_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrILowTms_G1.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrILowIDMTCurve_G1
        '
        Me.ctrILowIDMTCurve_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrILowIDMTCurve_G1.FormattingEnabled = True
        Me.ctrILowIDMTCurve_G1.Location = New System.Drawing.Point(96, 102)
        Me.ctrILowIDMTCurve_G1.Name = "ctrILowIDMTCurve_G1"

    End Sub

End Class
