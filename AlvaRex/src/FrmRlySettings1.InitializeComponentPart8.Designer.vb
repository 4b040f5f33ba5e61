Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        '
        'ctrILowIDMTCurve_G1
        '
        Me.ctrILowIDMTCurve_G1.Size = New System.Drawing.Size(118, 21)
        Me.ctrILowIDMTCurve_G1.TabIndex = 5
        '
        'ctrILowDlyType_G1
        '
        Me.ctrILowDlyType_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrILowDlyType_G1.FormattingEnabled = True
        Me.ctrILowDlyType_G1.Location = New System.Drawing.Point(96, 72)
        Me.ctrILowDlyType_G1.Name = "ctrILowDlyType_G1"
        Me.ctrILowDlyType_G1.Size = New System.Drawing.Size(97, 21)
        Me.ctrILowDlyType_G1.TabIndex = 4
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(158, 165)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(12, 13)
        Me.Label48.TabIndex = 19
        Me.Label48.Text = "s"
        '
        'ctrILowDly_G1
        '
        Me.ctrILowDly_G1.DecimalPlaces = 2
        Me.ctrILowDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowDly_G1.Location = New System.Drawing.Point(96, 163)
        Me.ctrILowDly_G1.Name = "ctrILowDly_G1"
        Me.ctrILowDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowDly_G1.TabIndex = 7
        Me.ctrILowDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 165)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(19, 13)
        Me.Label56.TabIndex = 13
        Me.Label56.Text = "tI>"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(12, 135)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(25, 13)
        Me.Label57.TabIndex = 12
        Me.Label57.Text = "ktI>"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(12, 105)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(77, 13)
        Me.Label58.TabIndex = 11
        Me.Label58.Text = "I> IDMT Curve"
        '
        'ctrILowNo_G1
        '
        Me.ctrILowNo_G1.AutoSize = True
        Me.ctrILowNo_G1.Location = New System.Drawing.Point(96, 13)
        Me.ctrILowNo_G1.Name = "ctrILowNo_G1"
        Me.ctrILowNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrILowNo_G1.TabIndex = 1
        Me.ctrILowNo_G1.TabStop = True
        Me.ctrILowNo_G1.Text = "No"
        Me.ctrILowNo_G1.UseVisualStyleBackColor = True
        '
        'ctrILowYes_G1
        '
        Me.ctrILowYes_G1.AutoSize = True
        Me.ctrILowYes_G1.Checked = True
        Me.ctrILowYes_G1.Location = New System.Drawing.Point(141, 13)
        Me.ctrILowYes_G1.Name = "ctrILowYes_G1"
        Me.ctrILowYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrILowYes_G1.TabIndex = 2
        Me.ctrILowYes_G1.TabStop = True
        Me.ctrILowYes_G1.Text = "Yes"
        Me.ctrILowYes_G1.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(158, 45)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 13)
        Me.Label60.TabIndex = 10
        Me.Label60.Text = "x In"
        '
        'ctrILowThreshold_G1
        '
        Me.ctrILowThreshold_G1.DecimalPlaces = 2
        Me.ctrILowThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrILowThreshold_G1.Location = New System.Drawing.Point(96, 43)
        Me.ctrILowThreshold_G1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ctrILowThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrILowThreshold_G1.Name = "ctrILowThreshold_G1"
        Me.ctrILowThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrILowThreshold_G1.TabIndex = 3
        Me.ctrILowThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrILowThreshold_G1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(12, 75)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(73, 13)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "I> Delay Type"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(12, 45)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(66, 13)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "I> Threshold"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 13)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "I>?"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ctrIHighNo_G1)
        Me.GroupBox7.Controls.Add(Me.ctrIHighYes_G1)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.ctrIHighThreshold_G1)
        Me.GroupBox7.Controls.Add(Me.ctrIHighDly_G1)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 204)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'ctrIHighNo_G1
        '
        Me.ctrIHighNo_G1.AutoSize = True
        Me.ctrIHighNo_G1.Location = New System.Drawing.Point(96, 12)
        Me.ctrIHighNo_G1.Name = "ctrIHighNo_G1"
        Me.ctrIHighNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrIHighNo_G1.TabIndex = 0
        Me.ctrIHighNo_G1.Text = "No"
        Me.ctrIHighNo_G1.UseVisualStyleBackColor = True
        '
        'ctrIHighYes_G1
        '
        Me.ctrIHighYes_G1.AutoSize = True
        Me.ctrIHighYes_G1.Checked = True
        Me.ctrIHighYes_G1.Location = New System.Drawing.Point(141, 12)
        Me.ctrIHighYes_G1.Name = "ctrIHighYes_G1"
        Me.ctrIHighYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrIHighYes_G1.TabIndex = 0
        Me.ctrIHighYes_G1.TabStop = True
        Me.ctrIHighYes_G1.Text = "Yes"
        Me.ctrIHighYes_G1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(157, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "x In"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(158, 74)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(12, 13)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "s"
        '
        'ctrIHighThreshold_G1
        '
        Me.ctrIHighThreshold_G1.DecimalPlaces = 2
        Me.ctrIHighThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIHighThreshold_G1.Location = New System.Drawing.Point(96, 42)
        Me.ctrIHighThreshold_G1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ctrIHighThreshold_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ctrIHighThreshold_G1.Name = "ctrIHighThreshold_G1"
        Me.ctrIHighThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrIHighThreshold_G1.TabIndex = 1
        Me.ctrIHighThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIHighThreshold_G1.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'ctrIHighDly_G1
        '
        Me.ctrIHighDly_G1.DecimalPlaces = 2
        Me.ctrIHighDly_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIHighDly_G1.Location = New System.Drawing.Point(96, 72)
        Me.ctrIHighDly_G1.Name = "ctrIHighDly_G1"
        Me.ctrIHighDly_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrIHighDly_G1.TabIndex = 2
        Me.ctrIHighDly_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 74)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 13)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "tI>>"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 44)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "I>> Threshold"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(12, 14)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 13)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "I>>?"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox68)
        Me.TabPage1.Controls.Add(Me.Label216)
        Me.TabPage1.Controls.Add(Me.Label340)
        Me.TabPage1.Controls.Add(Me.GroupBox56)
        Me.TabPage1.Controls.Add(Me.GroupBox54)
        Me.TabPage1.Controls.Add(Me.GroupBox53)
        Me.TabPage1.Controls.Add(Me.GroupBox38)
        Me.TabPage1.Controls.Add(Me.Label178)
        Me.TabPage1.Controls.Add(Me.ctrTimeWindow)
        Me.TabPage1.Controls.Add(Me.Label177)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.btnWriteConfSet)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ctrFreq)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(974, 460)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Configuration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.ctrInrBlkNo)
        Me.GroupBox68.Controls.Add(Me.ctrInrBlkYes)
        Me.GroupBox68.Controls.Add(Me.Label345)
        Me.GroupBox68.Controls.Add(Me.ctrInr_IEFHigh)
        Me.GroupBox68.Controls.Add(Me.ctrInr_I2High)
        Me.GroupBox68.Controls.Add(Me.ctrInr_I2Low)
        Me.GroupBox68.Controls.Add(Me.ctrInr_IEFxHigh)
        Me.GroupBox68.Controls.Add(Me.Label341)
        Me.GroupBox68.Controls.Add(Me.Label342)
        Me.GroupBox68.Controls.Add(Me.ctrInr_IEFLow)
        Me.GroupBox68.Controls.Add(Me.ctrInrH2Ratio)
        Me.GroupBox68.Controls.Add(Me.ctrInr_IxHigh)
        Me.GroupBox68.Controls.Add(Me.ctrInrtReset)
        Me.GroupBox68.Controls.Add(Me.ctrInr_IHigh)
        Me.GroupBox68.Controls.Add(Me.ctrInr_ILow)
        Me.GroupBox68.Controls.Add(Me.Label343)
        Me.GroupBox68.Controls.Add(Me.Label344)
        Me.GroupBox68.Location = New System.Drawing.Point(258, 237)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(224, 208)
        Me.GroupBox68.TabIndex = 6
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "Inrush Blocking"
        '
        'ctrInrBlkNo
        '
        Me.ctrInrBlkNo.AutoSize = True
        Me.ctrInrBlkNo.Location = New System.Drawing.Point(110, 26)
        Me.ctrInrBlkNo.Name = "ctrInrBlkNo"
        Me.ctrInrBlkNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrInrBlkNo.TabIndex = 0
        Me.ctrInrBlkNo.Text = "No"
        Me.ctrInrBlkNo.UseVisualStyleBackColor = True
        '
        'ctrInrBlkYes
        '
        Me.ctrInrBlkYes.AutoSize = True
        Me.ctrInrBlkYes.Checked = True
        Me.ctrInrBlkYes.Location = New System.Drawing.Point(157, 26)
        Me.ctrInrBlkYes.Name = "ctrInrBlkYes"
        Me.ctrInrBlkYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrInrBlkYes.TabIndex = 1
        Me.ctrInrBlkYes.TabStop = True
        Me.ctrInrBlkYes.Text = "Yes"
        Me.ctrInrBlkYes.UseVisualStyleBackColor = True
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(16, 28)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(86, 13)
        Me.Label345.TabIndex = 29
        Me.Label345.Text = "Inrush Blocking?"
        '
        'ctrInr_IEFHigh
        '
        Me.ctrInr_IEFHigh.AutoSize = True
        Me.ctrInr_IEFHigh.Location = New System.Drawing.Point(110, 119)
        Me.ctrInr_IEFHigh.Name = "ctrInr_IEFHigh"
        Me.ctrInr_IEFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrInr_IEFHigh.TabIndex = 23
        Me.ctrInr_IEFHigh.Text = "Io>>"
        Me.ctrInr_IEFHigh.UseVisualStyleBackColor = True
        '
        'ctrInr_I2High
        '
        Me.ctrInr_I2High.AutoSize = True
        Me.ctrInr_I2High.Location = New System.Drawing.Point(110, 184)
        Me.ctrInr_I2High.Name = "ctrInr_I2High"
        Me.ctrInr_I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrInr_I2High.TabIndex = 28
        Me.ctrInr_I2High.Text = "I2>>"
        Me.ctrInr_I2High.UseVisualStyleBackColor = True
        '
        'ctrInr_I2Low
        '
        Me.ctrInr_I2Low.AutoSize = True
        Me.ctrInr_I2Low.Location = New System.Drawing.Point(110, 162)
        Me.ctrInr_I2Low.Name = "ctrInr_I2Low"
        Me.ctrInr_I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrInr_I2Low.TabIndex = 27
        Me.ctrInr_I2Low.Text = "I2>"
        Me.ctrInr_I2Low.UseVisualStyleBackColor = True
        '
        'ctrInr_IEFxHigh
        '
        Me.ctrInr_IEFxHigh.AutoSize = True
        Me.ctrInr_IEFxHigh.Location = New System.Drawing.Point(110, 140)
        Me.ctrInr_IEFxHigh.Name = "ctrInr_IEFxHigh"
        Me.ctrInr_IEFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrInr_IEFxHigh.TabIndex = 24
        Me.ctrInr_IEFxHigh.Text = "Io>>>"
        Me.ctrInr_IEFxHigh.UseVisualStyleBackColor = True
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(16, 56)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(81, 13)
        Me.Label341.TabIndex = 22
        Me.Label341.Text = "Inrush H2 Ratio"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(172, 87)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(12, 13)
        Me.Label342.TabIndex = 26
        Me.Label342.Text = "s"
        '
        'ctrInr_IEFLow
        '
        Me.ctrInr_IEFLow.AutoSize = True
        Me.ctrInr_IEFLow.Location = New System.Drawing.Point(22, 185)
        Me.ctrInr_IEFLow.Name = "ctrInr_IEFLow"
        Me.ctrInr_IEFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrInr_IEFLow.TabIndex = 21
        Me.ctrInr_IEFLow.Text = "Io>"
        Me.ctrInr_IEFLow.UseVisualStyleBackColor = True
        '
        'ctrInrH2Ratio
        '
        Me.ctrInrH2Ratio.DecimalPlaces = 1
        Me.ctrInrH2Ratio.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrInrH2Ratio.Location = New System.Drawing.Point(110, 54)
        Me.ctrInrH2Ratio.Maximum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.ctrInrH2Ratio.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrInrH2Ratio.Name = "ctrInrH2Ratio"
        Me.ctrInrH2Ratio.Size = New System.Drawing.Size(60, 20)
        Me.ctrInrH2Ratio.TabIndex = 2
        Me.ctrInrH2Ratio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrInrH2Ratio.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ctrInr_IxHigh
        '
        Me.ctrInr_IxHigh.AutoSize = True
        Me.ctrInr_IxHigh.Location = New System.Drawing.Point(22, 163)
        Me.ctrInr_IxHigh.Name = "ctrInr_IxHigh"
        Me.ctrInr_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrInr_IxHigh.TabIndex = 20
        Me.ctrInr_IxHigh.Text = "I>>>"
        Me.ctrInr_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrInrtReset
        '
        Me.ctrInrtReset.DecimalPlaces = 2
        Me.ctrInrtReset.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrInrtReset.Location = New System.Drawing.Point(110, 85)
        Me.ctrInrtReset.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ctrInrtReset.Name = "ctrInrtReset"
        Me.ctrInrtReset.Size = New System.Drawing.Size(60, 20)
        Me.ctrInrtReset.TabIndex = 3
        Me.ctrInrtReset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrInrtReset.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ctrInr_IHigh
        '
        Me.ctrInr_IHigh.AutoSize = True
        Me.ctrInr_IHigh.Location = New System.Drawing.Point(22, 141)
        Me.ctrInr_IHigh.Name = "ctrInr_IHigh"
        Me.ctrInr_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrInr_IHigh.TabIndex = 19
        Me.ctrInr_IHigh.Text = "I>>"
        Me.ctrInr_IHigh.UseVisualStyleBackColor = True
        '
        'ctrInr_ILow
        '
        Me.ctrInr_ILow.AutoSize = True
        Me.ctrInr_ILow.Location = New System.Drawing.Point(22, 119)
        Me.ctrInr_ILow.Name = "ctrInr_ILow"
        Me.ctrInr_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrInr_ILow.TabIndex = 18
        Me.ctrInr_ILow.Text = "I>"
        Me.ctrInr_ILow.UseVisualStyleBackColor = True
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(172, 56)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(15, 13)
        Me.Label343.TabIndex = 23
        Me.Label343.Text = "%"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(16, 87)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(70, 13)
        Me.Label344.TabIndex = 25
        Me.Label344.Text = "Inrush tReset"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(500, 397)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(51, 13)
        Me.Label216.TabIndex = 52
        Me.Label216.Text = "Label216"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(500, 410)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(69, 17)
        Me.Label340.TabIndex = 51
        Me.Label340.Text = "Label340"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.ctrECTSec)
        Me.GroupBox56.Controls.Add(Me.ctrLCTSec)
        Me.GroupBox56.Controls.Add(Me.ctrECTPri)
        Me.GroupBox56.Controls.Add(Me.ctrLCTPri)
        Me.GroupBox56.Controls.Add(Me.Label312)
        Me.GroupBox56.Controls.Add(Me.Label317)
        Me.GroupBox56.Controls.Add(Me.Label316)
        Me.GroupBox56.Controls.Add(Me.Label313)
        Me.GroupBox56.Controls.Add(Me.Label314)
        Me.GroupBox56.Controls.Add(Me.Label319)
        Me.GroupBox56.Controls.Add(Me.Label315)
        Me.GroupBox56.Controls.Add(Me.Label318)
        Me.GroupBox56.Location = New System.Drawing.Point(19, 33)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(224, 154)
        Me.GroupBox56.TabIndex = 1
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "CT Ratio"
        '
        'ctrECTSec
        '
        Me.ctrECTSec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrECTSec.FormattingEnabled = True
        Me.ctrECTSec.Location = New System.Drawing.Point(167, 118)
        Me.ctrECTSec.Name = "ctrECTSec"
        Me.ctrECTSec.Size = New System.Drawing.Size(35, 21)
        Me.ctrECTSec.TabIndex = 5
        '
        'ctrLCTSec
        '
        Me.ctrLCTSec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrLCTSec.FormattingEnabled = True
        Me.ctrLCTSec.Location = New System.Drawing.Point(167, 56)
        Me.ctrLCTSec.Name = "ctrLCTSec"
        Me.ctrLCTSec.Size = New System.Drawing.Size(35, 21)
        Me.ctrLCTSec.TabIndex = 3
        '
        'ctrECTPri
        '
        Me.ctrECTPri.Location = New System.Drawing.Point(148, 88)
        Me.ctrECTPri.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ctrECTPri.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrECTPri.Name = "ctrECTPri"
        Me.ctrECTPri.Size = New System.Drawing.Size(54, 20)
        Me.ctrECTPri.TabIndex = 4
        Me.ctrECTPri.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrECTPri.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ctrLCTPri
        '
        Me.ctrLCTPri.Location = New System.Drawing.Point(148, 27)
        Me.ctrLCTPri.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ctrLCTPri.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrLCTPri.Name = "ctrLCTPri"
        Me.ctrLCTPri.Size = New System.Drawing.Size(54, 20)
        Me.ctrLCTPri.TabIndex = 2
        Me.ctrLCTPri.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrLCTPri.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(204, 121)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(14, 13)
        Me.Label312.TabIndex = 24
        Me.Label312.Text = "A"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(204, 28)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(14, 13)
        Me.Label317.TabIndex = 3
        Me.Label317.Text = "A"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(204, 90)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(14, 13)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "A"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(204, 59)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(14, 13)
        Me.Label313.TabIndex = 22
        Me.Label313.Text = "A"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(16, 121)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(124, 13)
        Me.Label314.TabIndex = 20
        Me.Label314.Text = "Earth CT Secondary, Ion"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(16, 28)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(91, 13)
        Me.Label319.TabIndex = 0
        Me.Label319.Text = "Phase CT Primary"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(16, 59)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(123, 13)
        Me.Label315.TabIndex = 19
        Me.Label315.Text = "Phase CT Secondary, In"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(16, 90)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(86, 13)
        Me.Label318.TabIndex = 1
        Me.Label318.Text = "Earth CT Primary"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Panel4)
        Me.GroupBox54.Controls.Add(Me.Panel3)
        Me.GroupBox54.Controls.Add(Me.Panel2)
        Me.GroupBox54.Controls.Add(Me.Panel1)
        Me.GroupBox54.Controls.Add(Me.ctr_n)
        Me.GroupBox54.Controls.Add(Me.Label243)
        Me.GroupBox54.Location = New System.Drawing.Point(732, 7)
        Me.GroupBox54.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(224, 287)
        Me.GroupBox54.TabIndex = 10
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "CB Alarm"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label246)
        Me.Panel4.Controls.Add(Me.Label247)
        Me.Panel4.Controls.Add(Me.Label245)
        Me.Panel4.Controls.Add(Me.Label242)
        Me.Panel4.Controls.Add(Me.ctrCBEAmpsNo)
        Me.Panel4.Controls.Add(Me.ctrCBEAmpsYes)
        Me.Panel4.Controls.Add(Me.Label244)
        Me.Panel4.Controls.Add(Me.ctrCBEAmps)
        Me.Panel4.Location = New System.Drawing.Point(8, 196)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(193, 59)
        Me.Panel4.TabIndex = 29
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(41, 27)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(10, 12)
        Me.Label246.TabIndex = 45
        Me.Label246.Text = "n"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(7, 34)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(40, 13)
        Me.Label247.TabIndex = 44
        Me.Label247.Text = "ƩAmps"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(41, 1)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(10, 12)
        Me.Label245.TabIndex = 43
        Me.Label245.Text = "n"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(7, 8)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(58, 13)
        Me.Label242.TabIndex = 41
        Me.Label242.Text = "ƩAmps    ?"
        '
        'ctrCBEAmpsNo
        '
        Me.ctrCBEAmpsNo.AutoSize = True
        Me.ctrCBEAmpsNo.Location = New System.Drawing.Point(93, 6)
        Me.ctrCBEAmpsNo.Name = "ctrCBEAmpsNo"
        Me.ctrCBEAmpsNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrCBEAmpsNo.TabIndex = 38
        Me.ctrCBEAmpsNo.Text = "No"
        Me.ctrCBEAmpsNo.UseVisualStyleBackColor = True
        '
        'ctrCBEAmpsYes
        '
        Me.ctrCBEAmpsYes.AutoSize = True
        Me.ctrCBEAmpsYes.Checked = True
        Me.ctrCBEAmpsYes.Location = New System.Drawing.Point(142, 6)
        Me.ctrCBEAmpsYes.Name = "ctrCBEAmpsYes"
        Me.ctrCBEAmpsYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrCBEAmpsYes.TabIndex = 37
        Me.ctrCBEAmpsYes.TabStop = True
        Me.ctrCBEAmpsYes.Text = "Yes"
        Me.ctrCBEAmpsYes.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(154, 34)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(23, 13)
        Me.Label244.TabIndex = 40
        Me.Label244.Text = "MA"
        '
        'ctrCBEAmps
        '
        Me.ctrCBEAmps.Location = New System.Drawing.Point(93, 32)
        Me.ctrCBEAmps.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.ctrCBEAmps.Name = "ctrCBEAmps"
        Me.ctrCBEAmps.Size = New System.Drawing.Size(60, 20)
        Me.ctrCBEAmps.TabIndex = 39
        Me.ctrCBEAmps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCBEAmps.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ctrCBOperationNo)
        Me.Panel3.Controls.Add(Me.Label240)
        Me.Panel3.Controls.Add(Me.ctrCBOperationYes)
        Me.Panel3.Controls.Add(Me.Label241)
        Me.Panel3.Controls.Add(Me.ctrCBOperation)
        Me.Panel3.Location = New System.Drawing.Point(8, 138)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(193, 59)
        Me.Panel3.TabIndex = 28
        '
        'ctrCBOperationNo
        '
        Me.ctrCBOperationNo.AutoSize = True
        Me.ctrCBOperationNo.Location = New System.Drawing.Point(93, 6)
        Me.ctrCBOperationNo.Name = "ctrCBOperationNo"
        Me.ctrCBOperationNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrCBOperationNo.TabIndex = 32
        Me.ctrCBOperationNo.Text = "No"
        Me.ctrCBOperationNo.UseVisualStyleBackColor = True
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(7, 8)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(81, 13)
        Me.Label240.TabIndex = 35
        Me.Label240.Text = "CB Operations?"
        '
        'ctrCBOperationYes
        '
        Me.ctrCBOperationYes.AutoSize = True
        Me.ctrCBOperationYes.Checked = True
        Me.ctrCBOperationYes.Location = New System.Drawing.Point(142, 6)
        Me.ctrCBOperationYes.Name = "ctrCBOperationYes"
        Me.ctrCBOperationYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrCBOperationYes.TabIndex = 31
        Me.ctrCBOperationYes.TabStop = True
        Me.ctrCBOperationYes.Text = "Yes"
        Me.ctrCBOperationYes.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(7, 34)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(75, 13)
        Me.Label241.TabIndex = 36
        Me.Label241.Text = "CB Operations"
        '
        'ctrCBOperation
        '
        Me.ctrCBOperation.Location = New System.Drawing.Point(93, 32)
        Me.ctrCBOperation.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ctrCBOperation.Name = "ctrCBOperation"
        Me.ctrCBOperation.Size = New System.Drawing.Size(60, 20)
        Me.ctrCBOperation.TabIndex = 33
        Me.ctrCBOperation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCBOperation.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ctrCBCloseNo)
        Me.Panel2.Controls.Add(Me.Label237)
        Me.Panel2.Controls.Add(Me.ctrCBCloseYes)
        Me.Panel2.Controls.Add(Me.Label238)
        Me.Panel2.Controls.Add(Me.Label239)
        Me.Panel2.Controls.Add(Me.ctrCBCloseTime)
        Me.Panel2.Location = New System.Drawing.Point(8, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(193, 59)
        Me.Panel2.TabIndex = 27
        '
        'ctrCBCloseNo
        '
        Me.ctrCBCloseNo.AutoSize = True
        Me.ctrCBCloseNo.Location = New System.Drawing.Point(93, 4)
        Me.ctrCBCloseNo.Name = "ctrCBCloseNo"
        Me.ctrCBCloseNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrCBCloseNo.TabIndex = 26
        Me.ctrCBCloseNo.Text = "No"
        Me.ctrCBCloseNo.UseVisualStyleBackColor = True
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(7, 6)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(82, 13)
        Me.Label237.TabIndex = 29
        Me.Label237.Text = "CB Close Time?"
        '
        'ctrCBCloseYes
        '
        Me.ctrCBCloseYes.AutoSize = True
        Me.ctrCBCloseYes.Checked = True
        Me.ctrCBCloseYes.Location = New System.Drawing.Point(142, 4)
        Me.ctrCBCloseYes.Name = "ctrCBCloseYes"
        Me.ctrCBCloseYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrCBCloseYes.TabIndex = 25
        Me.ctrCBCloseYes.TabStop = True
        Me.ctrCBCloseYes.Text = "Yes"
        Me.ctrCBCloseYes.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(7, 32)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(76, 13)
        Me.Label238.TabIndex = 30
        Me.Label238.Text = "CB Close Time"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(154, 32)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(12, 13)
        Me.Label239.TabIndex = 28
        Me.Label239.Text = "s"
        '
        'ctrCBCloseTime
        '
        Me.ctrCBCloseTime.DecimalPlaces = 2
        Me.ctrCBCloseTime.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrCBCloseTime.Location = New System.Drawing.Point(93, 30)
        Me.ctrCBCloseTime.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrCBCloseTime.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrCBCloseTime.Name = "ctrCBCloseTime"
        Me.ctrCBCloseTime.Size = New System.Drawing.Size(60, 20)
        Me.ctrCBCloseTime.TabIndex = 27
        Me.ctrCBCloseTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCBCloseTime.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Controls.Add(Me.ctrCBOpenTime)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.ctrCBOpenYes)
        Me.Panel1.Controls.Add(Me.ctrCBOpenNo)
        Me.Panel1.Location = New System.Drawing.Point(8, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(193, 59)
        Me.Panel1.TabIndex = 26
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(7, 6)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(82, 13)
        Me.Label122.TabIndex = 23
        Me.Label122.Text = "CB Open Time?"
        '
        'ctrCBOpenTime
        '
        Me.ctrCBOpenTime.DecimalPlaces = 2
        Me.ctrCBOpenTime.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrCBOpenTime.Location = New System.Drawing.Point(93, 30)
        Me.ctrCBOpenTime.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrCBOpenTime.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrCBOpenTime.Name = "ctrCBOpenTime"
        Me.ctrCBOpenTime.Size = New System.Drawing.Size(60, 20)
        Me.ctrCBOpenTime.TabIndex = 21
        Me.ctrCBOpenTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCBOpenTime.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(154, 32)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(12, 13)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "s"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(7, 32)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(76, 13)
        Me.Label119.TabIndex = 24
        Me.Label119.Text = "CB Open Time"
        '
        'ctrCBOpenYes
        '
        Me.ctrCBOpenYes.AutoSize = True
        Me.ctrCBOpenYes.Checked = True
        Me.ctrCBOpenYes.Location = New System.Drawing.Point(142, 4)
        Me.ctrCBOpenYes.Name = "ctrCBOpenYes"
        Me.ctrCBOpenYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrCBOpenYes.TabIndex = 19
        Me.ctrCBOpenYes.TabStop = True
        Me.ctrCBOpenYes.Text = "Yes"
        Me.ctrCBOpenYes.UseVisualStyleBackColor = True
        '
        'ctrCBOpenNo
        '
        Me.ctrCBOpenNo.AutoSize = True
        Me.ctrCBOpenNo.Location = New System.Drawing.Point(93, 4)
        Me.ctrCBOpenNo.Name = "ctrCBOpenNo"
        Me.ctrCBOpenNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrCBOpenNo.TabIndex = 20
        Me.ctrCBOpenNo.Text = "No"
        Me.ctrCBOpenNo.UseVisualStyleBackColor = True
        '
        'ctr_n
        '
        Me.ctr_n.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctr_n.FormattingEnabled = True
        Me.ctr_n.Location = New System.Drawing.Point(102, 257)
        Me.ctr_n.Name = "ctr_n"
        Me.ctr_n.Size = New System.Drawing.Size(60, 21)
        Me.ctr_n.TabIndex = 40
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(16, 260)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(13, 13)
        Me.Label243.TabIndex = 47
        Me.Label243.Text = "n"
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.ctrDistRecNo)
        Me.GroupBox53.Controls.Add(Me.ctrDistRecTrigger)
        Me.GroupBox53.Controls.Add(Me.Label235)
        Me.GroupBox53.Controls.Add(Me.Label233)
        Me.GroupBox53.Controls.Add(Me.Label234)
        Me.GroupBox53.Controls.Add(Me.ctrDistPreTime)
        Me.GroupBox53.Controls.Add(Me.Label236)
        Me.GroupBox53.Location = New System.Drawing.Point(494, 7)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(224, 144)
        Me.GroupBox53.TabIndex = 7
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Disturbance Record"
        '
        'ctrDistRecNo
        '
        Me.ctrDistRecNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrDistRecNo.FormattingEnabled = True
        Me.ctrDistRecNo.Location = New System.Drawing.Point(19, 47)
        Me.ctrDistRecNo.Name = "ctrDistRecNo"
        Me.ctrDistRecNo.Size = New System.Drawing.Size(95, 21)
        Me.ctrDistRecNo.TabIndex = 8
        '
        'ctrDistRecTrigger
        '
        Me.ctrDistRecTrigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrDistRecTrigger.FormattingEnabled = True
        Me.ctrDistRecTrigger.Location = New System.Drawing.Point(110, 110)
        Me.ctrDistRecTrigger.Name = "ctrDistRecTrigger"
        Me.ctrDistRecTrigger.Size = New System.Drawing.Size(86, 21)
        Me.ctrDistRecTrigger.TabIndex = 10
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(16, 112)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(78, 13)
        Me.Label235.TabIndex = 28
        Me.Label235.Text = "Record Trigger"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(16, 24)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(126, 13)
        Me.Label233.TabIndex = 22
        Me.Label233.Text = "Records number && length"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(172, 86)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(12, 13)
        Me.Label234.TabIndex = 26
        Me.Label234.Text = "s"
        '
        'ctrDistPreTime
        '
        Me.ctrDistPreTime.DecimalPlaces = 1
        Me.ctrDistPreTime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    End Sub

End Class
