Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'ctrI2LowYes_G2
        '
        Me.ctrI2LowYes_G2.AutoSize = True
        Me.ctrI2LowYes_G2.Checked = True
        Me.ctrI2LowYes_G2.Location = New System.Drawing.Point(147, 13)
        Me.ctrI2LowYes_G2.Name = "ctrI2LowYes_G2"
        Me.ctrI2LowYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrI2LowYes_G2.TabIndex = 0
        Me.ctrI2LowYes_G2.TabStop = True
        Me.ctrI2LowYes_G2.Text = "Yes"
        Me.ctrI2LowYes_G2.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(159, 45)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(24, 13)
        Me.Label207.TabIndex = 10
        Me.Label207.Text = "x In"
        '
        'ctrI2LowThreshold_G2
        '
        Me.ctrI2LowThreshold_G2.DecimalPlaces = 2
        Me.ctrI2LowThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowThreshold_G2.Location = New System.Drawing.Point(98, 43)
        Me.ctrI2LowThreshold_G2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrI2LowThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrI2LowThreshold_G2.Name = "ctrI2LowThreshold_G2"
        Me.ctrI2LowThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowThreshold_G2.TabIndex = 1
        Me.ctrI2LowThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2LowThreshold_G2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(12, 75)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(79, 13)
        Me.Label208.TabIndex = 5
        Me.Label208.Text = "I2> Delay Type"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(12, 45)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(72, 13)
        Me.Label209.TabIndex = 1
        Me.Label209.Text = "I2> Threshold"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(12, 15)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(28, 13)
        Me.Label210.TabIndex = 0
        Me.Label210.Text = "I2>?"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.ctrI2HighNo_G2)
        Me.GroupBox46.Controls.Add(Me.ctrI2HighYes_G2)
        Me.GroupBox46.Controls.Add(Me.Label211)
        Me.GroupBox46.Controls.Add(Me.Label212)
        Me.GroupBox46.Controls.Add(Me.ctrI2HighThreshold_G2)
        Me.GroupBox46.Controls.Add(Me.ctrI2HighDly_G2)
        Me.GroupBox46.Controls.Add(Me.Label213)
        Me.GroupBox46.Controls.Add(Me.Label214)
        Me.GroupBox46.Controls.Add(Me.Label215)
        Me.GroupBox46.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox46.TabIndex = 4
        Me.GroupBox46.TabStop = False
        '
        'ctrI2HighNo_G2
        '
        Me.ctrI2HighNo_G2.AutoSize = True
        Me.ctrI2HighNo_G2.Location = New System.Drawing.Point(98, 12)
        Me.ctrI2HighNo_G2.Name = "ctrI2HighNo_G2"
        Me.ctrI2HighNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrI2HighNo_G2.TabIndex = 0
        Me.ctrI2HighNo_G2.Text = "No"
        Me.ctrI2HighNo_G2.UseVisualStyleBackColor = True
        '
        'ctrI2HighYes_G2
        '
        Me.ctrI2HighYes_G2.AutoSize = True
        Me.ctrI2HighYes_G2.Checked = True
        Me.ctrI2HighYes_G2.Location = New System.Drawing.Point(147, 12)
        Me.ctrI2HighYes_G2.Name = "ctrI2HighYes_G2"
        Me.ctrI2HighYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrI2HighYes_G2.TabIndex = 0
        Me.ctrI2HighYes_G2.TabStop = True
        Me.ctrI2HighYes_G2.Text = "Yes"
        Me.ctrI2HighYes_G2.UseVisualStyleBackColor = True
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(159, 44)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(24, 13)
        Me.Label211.TabIndex = 12
        Me.Label211.Text = "x In"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(160, 74)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(12, 13)
        Me.Label212.TabIndex = 10
        Me.Label212.Text = "s"
        '
        'ctrI2HighThreshold_G2
        '
        Me.ctrI2HighThreshold_G2.DecimalPlaces = 2
        Me.ctrI2HighThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2HighThreshold_G2.Location = New System.Drawing.Point(98, 42)
        Me.ctrI2HighThreshold_G2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrI2HighThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrI2HighThreshold_G2.Name = "ctrI2HighThreshold_G2"
        Me.ctrI2HighThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2HighThreshold_G2.TabIndex = 1
        Me.ctrI2HighThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2HighThreshold_G2.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrI2HighDly_G2
        '
        Me.ctrI2HighDly_G2.DecimalPlaces = 2
        Me.ctrI2HighDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2HighDly_G2.Location = New System.Drawing.Point(98, 72)
        Me.ctrI2HighDly_G2.Name = "ctrI2HighDly_G2"
        Me.ctrI2HighDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2HighDly_G2.TabIndex = 2
        Me.ctrI2HighDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(12, 74)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(31, 13)
        Me.Label213.TabIndex = 16
        Me.Label213.Text = "tI2>>"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(12, 44)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(78, 13)
        Me.Label214.TabIndex = 15
        Me.Label214.Text = "I2>> Threshold"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(12, 14)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(34, 13)
        Me.Label215.TabIndex = 14
        Me.Label215.Text = "I2>>?"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.GroupBox48)
        Me.GroupBox31.Controls.Add(Me.GroupBox32)
        Me.GroupBox31.Controls.Add(Me.GroupBox33)
        Me.GroupBox31.Location = New System.Drawing.Point(251, 7)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(239, 445)
        Me.GroupBox31.TabIndex = 22
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Earth Fault"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Label223)
        Me.GroupBox48.Controls.Add(Me.ctrEFxHighThreshold_G2)
        Me.GroupBox48.Controls.Add(Me.ctrEFxHighSample_G2)
        Me.GroupBox48.Controls.Add(Me.ctrEFxHighNo_G2)
        Me.GroupBox48.Controls.Add(Me.ctrEFxHighYes_G2)
        Me.GroupBox48.Controls.Add(Me.Label224)
        Me.GroupBox48.Controls.Add(Me.ctrEFxHighDly_G2)
        Me.GroupBox48.Controls.Add(Me.Label225)
        Me.GroupBox48.Controls.Add(Me.Label226)
        Me.GroupBox48.Controls.Add(Me.Label227)
        Me.GroupBox48.Controls.Add(Me.Label228)
        Me.GroupBox48.Location = New System.Drawing.Point(6, 307)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox48.TabIndex = 6
        Me.GroupBox48.TabStop = False
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(157, 76)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(30, 13)
        Me.Label223.TabIndex = 23
        Me.Label223.Text = "x Ion"
        '
        'ctrEFxHighThreshold_G2
        '
        Me.ctrEFxHighThreshold_G2.DecimalPlaces = 2
        Me.ctrEFxHighThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFxHighThreshold_G2.Location = New System.Drawing.Point(96, 74)
        Me.ctrEFxHighThreshold_G2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrEFxHighThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrEFxHighThreshold_G2.Name = "ctrEFxHighThreshold_G2"
        Me.ctrEFxHighThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFxHighThreshold_G2.TabIndex = 6
        Me.ctrEFxHighThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFxHighThreshold_G2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ctrEFxHighSample_G2
        '
        Me.ctrEFxHighSample_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFxHighSample_G2.FormattingEnabled = True
        Me.ctrEFxHighSample_G2.Location = New System.Drawing.Point(96, 43)
        Me.ctrEFxHighSample_G2.Name = "ctrEFxHighSample_G2"
        Me.ctrEFxHighSample_G2.Size = New System.Drawing.Size(60, 21)
        Me.ctrEFxHighSample_G2.TabIndex = 5
        '
        'ctrEFxHighNo_G2
        '
        Me.ctrEFxHighNo_G2.AutoSize = True
        Me.ctrEFxHighNo_G2.Location = New System.Drawing.Point(96, 14)
        Me.ctrEFxHighNo_G2.Name = "ctrEFxHighNo_G2"
        Me.ctrEFxHighNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFxHighNo_G2.TabIndex = 3
        Me.ctrEFxHighNo_G2.Text = "No"
        Me.ctrEFxHighNo_G2.UseVisualStyleBackColor = True
        '
        'ctrEFxHighYes_G2
        '
        Me.ctrEFxHighYes_G2.AutoSize = True
        Me.ctrEFxHighYes_G2.Checked = True
        Me.ctrEFxHighYes_G2.Location = New System.Drawing.Point(141, 14)
        Me.ctrEFxHighYes_G2.Name = "ctrEFxHighYes_G2"
        Me.ctrEFxHighYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFxHighYes_G2.TabIndex = 4
        Me.ctrEFxHighYes_G2.TabStop = True
        Me.ctrEFxHighYes_G2.Text = "Yes"
        Me.ctrEFxHighYes_G2.UseVisualStyleBackColor = True
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(157, 106)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(12, 13)
        Me.Label224.TabIndex = 10
        Me.Label224.Text = "s"
        '
        'ctrEFxHighDly_G2
        '
        Me.ctrEFxHighDly_G2.DecimalPlaces = 2
        Me.ctrEFxHighDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFxHighDly_G2.Location = New System.Drawing.Point(96, 104)
        Me.ctrEFxHighDly_G2.Name = "ctrEFxHighDly_G2"
        Me.ctrEFxHighDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFxHighDly_G2.TabIndex = 7
        Me.ctrEFxHighDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(13, 106)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(37, 13)
        Me.Label225.TabIndex = 16
        Me.Label225.Text = "tIo>>>"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(12, 76)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(78, 13)
        Me.Label226.TabIndex = 18
        Me.Label226.Text = "Io>> Threshold"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(13, 46)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(66, 13)
        Me.Label227.TabIndex = 16
        Me.Label227.Text = "Io>> Sample"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(12, 16)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(40, 13)
        Me.Label228.TabIndex = 17
        Me.Label228.Text = "Io>>>?"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ctrEFLowTms_G2)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowIDMTCurve_G2)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowDlyType_G2)
        Me.GroupBox32.Controls.Add(Me.Label145)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowDly_G2)
        Me.GroupBox32.Controls.Add(Me.Label146)
        Me.GroupBox32.Controls.Add(Me.Label147)
        Me.GroupBox32.Controls.Add(Me.Label148)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowNo_G2)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowYes_G2)
        Me.GroupBox32.Controls.Add(Me.Label149)
        Me.GroupBox32.Controls.Add(Me.ctrEFLowThreshold_G2)
        Me.GroupBox32.Controls.Add(Me.Label150)
        Me.GroupBox32.Controls.Add(Me.Label151)
        Me.GroupBox32.Controls.Add(Me.Label152)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox32.TabIndex = 3
        Me.GroupBox32.TabStop = False
        '
        'ctrEFLowTms_G2
        '
        Me.ctrEFLowTms_G2.DecimalPlaces = 2
        Me.ctrEFLowTms_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowTms_G2.Location = New System.Drawing.Point(98, 133)
        Me.ctrEFLowTms_G2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrEFLowTms_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowTms_G2.Name = "ctrEFLowTms_G2"
        Me.ctrEFLowTms_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowTms_G2.TabIndex = 4
        Me.ctrEFLowTms_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFLowTms_G2.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrEFLowIDMTCurve_G2
        '
        Me.ctrEFLowIDMTCurve_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFLowIDMTCurve_G2.FormattingEnabled = True
        Me.ctrEFLowIDMTCurve_G2.Location = New System.Drawing.Point(98, 102)
        Me.ctrEFLowIDMTCurve_G2.Name = "ctrEFLowIDMTCurve_G2"
        Me.ctrEFLowIDMTCurve_G2.Size = New System.Drawing.Size(118, 21)
        Me.ctrEFLowIDMTCurve_G2.TabIndex = 3
        '
        'ctrEFLowDlyType_G2
        '
        Me.ctrEFLowDlyType_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrEFLowDlyType_G2.FormattingEnabled = True
        Me.ctrEFLowDlyType_G2.Location = New System.Drawing.Point(98, 72)
        Me.ctrEFLowDlyType_G2.Name = "ctrEFLowDlyType_G2"
        Me.ctrEFLowDlyType_G2.Size = New System.Drawing.Size(97, 21)
        Me.ctrEFLowDlyType_G2.TabIndex = 2
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(160, 165)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(12, 13)
        Me.Label145.TabIndex = 19
        Me.Label145.Text = "s"
        '
        'ctrEFLowDly_G2
        '
        Me.ctrEFLowDly_G2.DecimalPlaces = 2
        Me.ctrEFLowDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowDly_G2.Location = New System.Drawing.Point(98, 163)
        Me.ctrEFLowDly_G2.Name = "ctrEFLowDly_G2"
        Me.ctrEFLowDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowDly_G2.TabIndex = 5
        Me.ctrEFLowDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(12, 165)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(25, 13)
        Me.Label146.TabIndex = 13
        Me.Label146.Text = "tIo>"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(12, 135)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(31, 13)
        Me.Label147.TabIndex = 12
        Me.Label147.Text = "ktIo>"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(12, 105)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(83, 13)
        Me.Label148.TabIndex = 11
        Me.Label148.Text = "Io> IDMT Curve"
        '
        'ctrEFLowNo_G2
        '
        Me.ctrEFLowNo_G2.AutoSize = True
        Me.ctrEFLowNo_G2.Location = New System.Drawing.Point(98, 13)
        Me.ctrEFLowNo_G2.Name = "ctrEFLowNo_G2"
        Me.ctrEFLowNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFLowNo_G2.TabIndex = 0
        Me.ctrEFLowNo_G2.Text = "No"
        Me.ctrEFLowNo_G2.UseVisualStyleBackColor = True
        '
        'ctrEFLowYes_G2
        '
        Me.ctrEFLowYes_G2.AutoSize = True
        Me.ctrEFLowYes_G2.Checked = True
        Me.ctrEFLowYes_G2.Location = New System.Drawing.Point(147, 13)
        Me.ctrEFLowYes_G2.Name = "ctrEFLowYes_G2"
        Me.ctrEFLowYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFLowYes_G2.TabIndex = 0
        Me.ctrEFLowYes_G2.TabStop = True
        Me.ctrEFLowYes_G2.Text = "Yes"
        Me.ctrEFLowYes_G2.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(159, 45)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(30, 13)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "x Ion"
        '
        'ctrEFLowThreshold_G2
        '
        Me.ctrEFLowThreshold_G2.DecimalPlaces = 2
        Me.ctrEFLowThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFLowThreshold_G2.Location = New System.Drawing.Point(98, 43)
        Me.ctrEFLowThreshold_G2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ctrEFLowThreshold_G2.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrEFLowThreshold_G2.Name = "ctrEFLowThreshold_G2"
        Me.ctrEFLowThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFLowThreshold_G2.TabIndex = 1
        Me.ctrEFLowThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFLowThreshold_G2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(12, 75)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(79, 13)
        Me.Label150.TabIndex = 5
        Me.Label150.Text = "Io> Delay Type"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(12, 45)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(72, 13)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Io> Threshold"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(12, 15)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(28, 13)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "Io>?"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.ctrEFHighNo_G2)
        Me.GroupBox33.Controls.Add(Me.ctrEFHighYes_G2)
        Me.GroupBox33.Controls.Add(Me.Label153)
        Me.GroupBox33.Controls.Add(Me.Label154)
        Me.GroupBox33.Controls.Add(Me.ctrEFHighThreshold_G2)
        Me.GroupBox33.Controls.Add(Me.ctrEFHighDly_G2)
        Me.GroupBox33.Controls.Add(Me.Label155)
        Me.GroupBox33.Controls.Add(Me.Label156)
        Me.GroupBox33.Controls.Add(Me.Label157)
        Me.GroupBox33.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox33.TabIndex = 4
        Me.GroupBox33.TabStop = False
        '
        'ctrEFHighNo_G2
        '
        Me.ctrEFHighNo_G2.AutoSize = True
        Me.ctrEFHighNo_G2.Location = New System.Drawing.Point(98, 12)
        Me.ctrEFHighNo_G2.Name = "ctrEFHighNo_G2"
        Me.ctrEFHighNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrEFHighNo_G2.TabIndex = 0
        Me.ctrEFHighNo_G2.Text = "No"
        Me.ctrEFHighNo_G2.UseVisualStyleBackColor = True
        '
        'ctrEFHighYes_G2
        '
        Me.ctrEFHighYes_G2.AutoSize = True
        Me.ctrEFHighYes_G2.Checked = True
        Me.ctrEFHighYes_G2.Location = New System.Drawing.Point(147, 12)
        Me.ctrEFHighYes_G2.Name = "ctrEFHighYes_G2"
        Me.ctrEFHighYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrEFHighYes_G2.TabIndex = 0
        Me.ctrEFHighYes_G2.TabStop = True
        Me.ctrEFHighYes_G2.Text = "Yes"
        Me.ctrEFHighYes_G2.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(159, 44)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(30, 13)
        Me.Label153.TabIndex = 12
        Me.Label153.Text = "x Ion"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(160, 74)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(12, 13)
        Me.Label154.TabIndex = 10
        Me.Label154.Text = "s"
        '
        'ctrEFHighThreshold_G2
        '
        Me.ctrEFHighThreshold_G2.DecimalPlaces = 2
        Me.ctrEFHighThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFHighThreshold_G2.Location = New System.Drawing.Point(98, 42)
        Me.ctrEFHighThreshold_G2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrEFHighThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrEFHighThreshold_G2.Name = "ctrEFHighThreshold_G2"
        Me.ctrEFHighThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFHighThreshold_G2.TabIndex = 1
        Me.ctrEFHighThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrEFHighThreshold_G2.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrEFHighDly_G2
        '
        Me.ctrEFHighDly_G2.DecimalPlaces = 2
        Me.ctrEFHighDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrEFHighDly_G2.Location = New System.Drawing.Point(98, 72)
        Me.ctrEFHighDly_G2.Name = "ctrEFHighDly_G2"
        Me.ctrEFHighDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrEFHighDly_G2.TabIndex = 2
        Me.ctrEFHighDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(12, 74)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(31, 13)
        Me.Label155.TabIndex = 16
        Me.Label155.Text = "tIo>>"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(12, 44)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(78, 13)
        Me.Label156.TabIndex = 15
        Me.Label156.Text = "Io>> Threshold"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(12, 14)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(34, 13)
        Me.Label157.TabIndex = 14
        Me.Label157.Text = "Io>>?"
        '
        'btnWriteProGrp2Set
        '
        Me.btnWriteProGrp2Set.Location = New System.Drawing.Point(754, 428)
        Me.btnWriteProGrp2Set.Name = "btnWriteProGrp2Set"
        Me.btnWriteProGrp2Set.Size = New System.Drawing.Size(209, 26)
        Me.btnWriteProGrp2Set.TabIndex = 24
        Me.btnWriteProGrp2Set.Text = "Write Protection Group 2 pg1 Settings"
        Me.btnWriteProGrp2Set.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.GroupBox35)
        Me.GroupBox34.Controls.Add(Me.GroupBox36)
        Me.GroupBox34.Controls.Add(Me.GroupBox37)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(239, 446)
        Me.GroupBox34.TabIndex = 21
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Phase Overcurrent"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label158)
        Me.GroupBox35.Controls.Add(Me.ctrIxHighThreshold_G2)
        Me.GroupBox35.Controls.Add(Me.ctrIxHighSample_G2)
        Me.GroupBox35.Controls.Add(Me.ctrIxHighNo_G2)
        Me.GroupBox35.Controls.Add(Me.ctrIxHighYes_G2)
        Me.GroupBox35.Controls.Add(Me.Label159)
        Me.GroupBox35.Controls.Add(Me.ctrIxHighDly_G2)
        Me.GroupBox35.Controls.Add(Me.Label160)
        Me.GroupBox35.Controls.Add(Me.Label161)
        Me.GroupBox35.Controls.Add(Me.Label162)
        Me.GroupBox35.Controls.Add(Me.Label163)
        Me.GroupBox35.Location = New System.Drawing.Point(6, 307)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox35.TabIndex = 2
        Me.GroupBox35.TabStop = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(157, 76)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(24, 13)
        Me.Label158.TabIndex = 23
        Me.Label158.Text = "x In"
        '
        'ctrIxHighThreshold_G2
        '
        Me.ctrIxHighThreshold_G2.DecimalPlaces = 2
        Me.ctrIxHighThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIxHighThreshold_G2.Location = New System.Drawing.Point(96, 74)
        Me.ctrIxHighThreshold_G2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrIxHighThreshold_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ctrIxHighThreshold_G2.Name = "ctrIxHighThreshold_G2"
        Me.ctrIxHighThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrIxHighThreshold_G2.TabIndex = 6
        Me.ctrIxHighThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIxHighThreshold_G2.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrIxHighSample_G2
        '
        Me.ctrIxHighSample_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIxHighSample_G2.FormattingEnabled = True
        Me.ctrIxHighSample_G2.Location = New System.Drawing.Point(96, 43)
        Me.ctrIxHighSample_G2.Name = "ctrIxHighSample_G2"
        Me.ctrIxHighSample_G2.Size = New System.Drawing.Size(60, 21)
        Me.ctrIxHighSample_G2.TabIndex = 5
        '
        'ctrIxHighNo_G2
        '
        Me.ctrIxHighNo_G2.AutoSize = True
        Me.ctrIxHighNo_G2.Location = New System.Drawing.Point(96, 14)
        Me.ctrIxHighNo_G2.Name = "ctrIxHighNo_G2"
        Me.ctrIxHighNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrIxHighNo_G2.TabIndex = 3
        Me.ctrIxHighNo_G2.Text = "No"
        Me.ctrIxHighNo_G2.UseVisualStyleBackColor = True
        '
        'ctrIxHighYes_G2
        '
        Me.ctrIxHighYes_G2.AutoSize = True
        Me.ctrIxHighYes_G2.Checked = True
        Me.ctrIxHighYes_G2.Location = New System.Drawing.Point(141, 14)
        Me.ctrIxHighYes_G2.Name = "ctrIxHighYes_G2"
        Me.ctrIxHighYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrIxHighYes_G2.TabIndex = 4
        Me.ctrIxHighYes_G2.TabStop = True
        Me.ctrIxHighYes_G2.Text = "Yes"
        Me.ctrIxHighYes_G2.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(157, 106)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(12, 13)
        Me.Label159.TabIndex = 10
        Me.Label159.Text = "s"
        '
        'ctrIxHighDly_G2
        '
        Me.ctrIxHighDly_G2.DecimalPlaces = 2
        Me.ctrIxHighDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIxHighDly_G2.Location = New System.Drawing.Point(96, 104)
        Me.ctrIxHighDly_G2.Name = "ctrIxHighDly_G2"
        Me.ctrIxHighDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrIxHighDly_G2.TabIndex = 7
        Me.ctrIxHighDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(13, 106)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(31, 13)
        Me.Label160.TabIndex = 16
        Me.Label160.Text = "tI>>>"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(12, 76)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(72, 13)
        Me.Label161.TabIndex = 18
        Me.Label161.Text = "I>> Threshold"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(13, 46)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(60, 13)
        Me.Label162.TabIndex = 16
        Me.Label162.Text = "I>> Sample"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(12, 16)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(34, 13)
        Me.Label163.TabIndex = 17
        Me.Label163.Text = "I>>>?"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.ctrILowTms_G2)
        Me.GroupBox36.Controls.Add(Me.ctrILowIDMTCurve_G2)
        Me.GroupBox36.Controls.Add(Me.ctrILowDlyType_G2)
        Me.GroupBox36.Controls.Add(Me.Label164)
        Me.GroupBox36.Controls.Add(Me.ctrILowDly_G2)
        Me.GroupBox36.Controls.Add(Me.Label165)
        Me.GroupBox36.Controls.Add(Me.Label166)
        Me.GroupBox36.Controls.Add(Me.Label167)
        Me.GroupBox36.Controls.Add(Me.ctrILowNo_G2)
        Me.GroupBox36.Controls.Add(Me.ctrILowYes_G2)
        Me.GroupBox36.Controls.Add(Me.Label168)
        Me.GroupBox36.Controls.Add(Me.ctrILowThreshold_G2)
        Me.GroupBox36.Controls.Add(Me.Label169)
        Me.GroupBox36.Controls.Add(Me.Label170)
        Me.GroupBox36.Controls.Add(Me.Label171)
        Me.GroupBox36.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        '
        'ctrILowTms_G2
        '
        Me.ctrILowTms_G2.DecimalPlaces = 2
        Me.ctrILowTms_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowTms_G2.Location = New System.Drawing.Point(96, 133)
        Me.ctrILowTms_G2.Maximum = New Decimal(New Integer() {100, 0, 0, 131072})
        Me.ctrILowTms_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowTms_G2.Name = "ctrILowTms_G2"
        Me.ctrILowTms_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowTms_G2.TabIndex = 6
        Me.ctrILowTms_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrILowTms_G2.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrILowIDMTCurve_G2
        '
        Me.ctrILowIDMTCurve_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrILowIDMTCurve_G2.FormattingEnabled = True
        Me.ctrILowIDMTCurve_G2.Location = New System.Drawing.Point(96, 102)
        Me.ctrILowIDMTCurve_G2.Name = "ctrILowIDMTCurve_G2"
        Me.ctrILowIDMTCurve_G2.Size = New System.Drawing.Size(118, 21)
        Me.ctrILowIDMTCurve_G2.TabIndex = 5
        '
        'ctrILowDlyType_G2
        '
        Me.ctrILowDlyType_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrILowDlyType_G2.FormattingEnabled = True
        Me.ctrILowDlyType_G2.Location = New System.Drawing.Point(96, 72)
        Me.ctrILowDlyType_G2.Name = "ctrILowDlyType_G2"
        Me.ctrILowDlyType_G2.Size = New System.Drawing.Size(97, 21)
        Me.ctrILowDlyType_G2.TabIndex = 4
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(158, 165)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(12, 13)
        Me.Label164.TabIndex = 19
        Me.Label164.Text = "s"
        '
        'ctrILowDly_G2
        '
        Me.ctrILowDly_G2.DecimalPlaces = 2
        Me.ctrILowDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowDly_G2.Location = New System.Drawing.Point(96, 163)
        Me.ctrILowDly_G2.Name = "ctrILowDly_G2"
        Me.ctrILowDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowDly_G2.TabIndex = 7
        Me.ctrILowDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(12, 165)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(19, 13)
        Me.Label165.TabIndex = 13
        Me.Label165.Text = "tI>"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(12, 135)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(25, 13)
        Me.Label166.TabIndex = 12
        Me.Label166.Text = "ktI>"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(12, 105)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(77, 13)
        Me.Label167.TabIndex = 11
        Me.Label167.Text = "I> IDMT Curve"
        '
        'ctrILowNo_G2
        '
        Me.ctrILowNo_G2.AutoSize = True
        Me.ctrILowNo_G2.Location = New System.Drawing.Point(96, 13)
        Me.ctrILowNo_G2.Name = "ctrILowNo_G2"
        Me.ctrILowNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrILowNo_G2.TabIndex = 1
        Me.ctrILowNo_G2.TabStop = True
        Me.ctrILowNo_G2.Text = "No"
        Me.ctrILowNo_G2.UseVisualStyleBackColor = True
        '
        'ctrILowYes_G2
        '
        Me.ctrILowYes_G2.AutoSize = True
        Me.ctrILowYes_G2.Checked = True
        Me.ctrILowYes_G2.Location = New System.Drawing.Point(141, 13)
        Me.ctrILowYes_G2.Name = "ctrILowYes_G2"
        Me.ctrILowYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrILowYes_G2.TabIndex = 2
        Me.ctrILowYes_G2.TabStop = True
        Me.ctrILowYes_G2.Text = "Yes"
        Me.ctrILowYes_G2.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(158, 45)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(24, 13)
        Me.Label168.TabIndex = 10
        Me.Label168.Text = "x In"
        '
        'ctrILowThreshold_G2
        '
        Me.ctrILowThreshold_G2.DecimalPlaces = 2
        Me.ctrILowThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowThreshold_G2.Location = New System.Drawing.Point(96, 43)
        Me.ctrILowThreshold_G2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ctrILowThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrILowThreshold_G2.Name = "ctrILowThreshold_G2"
        Me.ctrILowThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowThreshold_G2.TabIndex = 3
        Me.ctrILowThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrILowThreshold_G2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(12, 75)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(73, 13)
        Me.Label169.TabIndex = 5
        Me.Label169.Text = "I> Delay Type"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(12, 45)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(66, 13)
        Me.Label170.TabIndex = 1
        Me.Label170.Text = "I> Threshold"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(12, 15)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(22, 13)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "I>?"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ctrIHighNo_G2)
        Me.GroupBox37.Controls.Add(Me.ctrIHighYes_G2)
        Me.GroupBox37.Controls.Add(Me.Label172)
        Me.GroupBox37.Controls.Add(Me.Label173)
        Me.GroupBox37.Controls.Add(Me.ctrIHighThreshold_G2)
        Me.GroupBox37.Controls.Add(Me.ctrIHighDly_G2)
        Me.GroupBox37.Controls.Add(Me.Label174)
        Me.GroupBox37.Controls.Add(Me.Label175)
        Me.GroupBox37.Controls.Add(Me.Label176)
        Me.GroupBox37.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox37.TabIndex = 1
        Me.GroupBox37.TabStop = False
        '
        'ctrIHighNo_G2
        '
        Me.ctrIHighNo_G2.AutoSize = True
        Me.ctrIHighNo_G2.Location = New System.Drawing.Point(96, 12)
        Me.ctrIHighNo_G2.Name = "ctrIHighNo_G2"
        Me.ctrIHighNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrIHighNo_G2.TabIndex = 0
        Me.ctrIHighNo_G2.Text = "No"
        Me.ctrIHighNo_G2.UseVisualStyleBackColor = True
        '
        'ctrIHighYes_G2
        '
        Me.ctrIHighYes_G2.AutoSize = True
        Me.ctrIHighYes_G2.Checked = True
        Me.ctrIHighYes_G2.Location = New System.Drawing.Point(141, 12)
        Me.ctrIHighYes_G2.Name = "ctrIHighYes_G2"
        Me.ctrIHighYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrIHighYes_G2.TabIndex = 0
        Me.ctrIHighYes_G2.TabStop = True
        Me.ctrIHighYes_G2.Text = "Yes"
        Me.ctrIHighYes_G2.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(157, 44)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(24, 13)
        Me.Label172.TabIndex = 12
        Me.Label172.Text = "x In"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(158, 74)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(12, 13)
        Me.Label173.TabIndex = 10
        Me.Label173.Text = "s"
        '
        'ctrIHighThreshold_G2
        '
        Me.ctrIHighThreshold_G2.DecimalPlaces = 2
        Me.ctrIHighThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIHighThreshold_G2.Location = New System.Drawing.Point(96, 42)
        Me.ctrIHighThreshold_G2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
    End Sub
End Class
