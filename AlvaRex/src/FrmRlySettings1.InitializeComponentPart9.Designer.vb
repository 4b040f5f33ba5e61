Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'ctrDistPreTime
        '
        Me.ctrDistPreTime.Location = New System.Drawing.Point(110, 84)
        Me.ctrDistPreTime.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrDistPreTime.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrDistPreTime.Name = "ctrDistPreTime"
        Me.ctrDistPreTime.Size = New System.Drawing.Size(60, 20)
        Me.ctrDistPreTime.TabIndex = 9
        Me.ctrDistPreTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrDistPreTime.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(16, 86)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(49, 13)
        Me.Label236.TabIndex = 25
        Me.Label236.Text = "Pre-Time"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_IEFxHigh)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_I2High)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_I2Low)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_Thermal)
        Me.GroupBox38.Controls.Add(Me.Label183)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_IEFHigh)
        Me.GroupBox38.Controls.Add(Me.Label184)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_IEFLow)
        Me.GroupBox38.Controls.Add(Me.ctrCLPULevel)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_IxHigh)
        Me.GroupBox38.Controls.Add(Me.ctrCLPUDelay)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_IHigh)
        Me.GroupBox38.Controls.Add(Me.ctrCLPU_ILow)
        Me.GroupBox38.Controls.Add(Me.Label179)
        Me.GroupBox38.Controls.Add(Me.Label185)
        Me.GroupBox38.Location = New System.Drawing.Point(494, 161)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(224, 200)
        Me.GroupBox38.TabIndex = 8
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Cold Load Pickup"
        '
        'ctrCLPU_IEFxHigh
        '
        Me.ctrCLPU_IEFxHigh.AutoSize = True
        Me.ctrCLPU_IEFxHigh.Checked = True
        Me.ctrCLPU_IEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_IEFxHigh.Location = New System.Drawing.Point(110, 87)
        Me.ctrCLPU_IEFxHigh.Name = "ctrCLPU_IEFxHigh"
        Me.ctrCLPU_IEFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrCLPU_IEFxHigh.TabIndex = 23
        Me.ctrCLPU_IEFxHigh.Text = "Io>>>"
        Me.ctrCLPU_IEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrCLPU_I2High
        '
        Me.ctrCLPU_I2High.AutoSize = True
        Me.ctrCLPU_I2High.Checked = True
        Me.ctrCLPU_I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_I2High.Location = New System.Drawing.Point(110, 152)
        Me.ctrCLPU_I2High.Name = "ctrCLPU_I2High"
        Me.ctrCLPU_I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrCLPU_I2High.TabIndex = 28
        Me.ctrCLPU_I2High.Text = "I2>>"
        Me.ctrCLPU_I2High.UseVisualStyleBackColor = True
        '
        'ctrCLPU_I2Low
        '
        Me.ctrCLPU_I2Low.AutoSize = True
        Me.ctrCLPU_I2Low.Checked = True
        Me.ctrCLPU_I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_I2Low.Location = New System.Drawing.Point(110, 130)
        Me.ctrCLPU_I2Low.Name = "ctrCLPU_I2Low"
        Me.ctrCLPU_I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrCLPU_I2Low.TabIndex = 27
        Me.ctrCLPU_I2Low.Text = "I2>"
        Me.ctrCLPU_I2Low.UseVisualStyleBackColor = True
        '
        'ctrCLPU_Thermal
        '
        Me.ctrCLPU_Thermal.AutoSize = True
        Me.ctrCLPU_Thermal.Checked = True
        Me.ctrCLPU_Thermal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_Thermal.Location = New System.Drawing.Point(110, 108)
        Me.ctrCLPU_Thermal.Name = "ctrCLPU_Thermal"
        Me.ctrCLPU_Thermal.Size = New System.Drawing.Size(110, 17)
        Me.ctrCLPU_Thermal.TabIndex = 24
        Me.ctrCLPU_Thermal.Text = "Thermal Overload"
        Me.ctrCLPU_Thermal.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(16, 24)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(64, 13)
        Me.Label183.TabIndex = 22
        Me.Label183.Text = "CLPU Level"
        '
        'ctrCLPU_IEFHigh
        '
        Me.ctrCLPU_IEFHigh.AutoSize = True
        Me.ctrCLPU_IEFHigh.Checked = True
        Me.ctrCLPU_IEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_IEFHigh.Location = New System.Drawing.Point(22, 175)
        Me.ctrCLPU_IEFHigh.Name = "ctrCLPU_IEFHigh"
        Me.ctrCLPU_IEFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrCLPU_IEFHigh.TabIndex = 22
        Me.ctrCLPU_IEFHigh.Text = "Io>>"
        Me.ctrCLPU_IEFHigh.UseVisualStyleBackColor = True
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(172, 55)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(12, 13)
        Me.Label184.TabIndex = 26
        Me.Label184.Text = "s"
        '
        'ctrCLPU_IEFLow
        '
        Me.ctrCLPU_IEFLow.AutoSize = True
        Me.ctrCLPU_IEFLow.Checked = True
        Me.ctrCLPU_IEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_IEFLow.Location = New System.Drawing.Point(22, 153)
        Me.ctrCLPU_IEFLow.Name = "ctrCLPU_IEFLow"
        Me.ctrCLPU_IEFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrCLPU_IEFLow.TabIndex = 21
        Me.ctrCLPU_IEFLow.Text = "Io>"
        Me.ctrCLPU_IEFLow.UseVisualStyleBackColor = True
        '
        'ctrCLPULevel
        '
        Me.ctrCLPULevel.Location = New System.Drawing.Point(110, 22)
        Me.ctrCLPULevel.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ctrCLPULevel.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ctrCLPULevel.Name = "ctrCLPULevel"
        Me.ctrCLPULevel.Size = New System.Drawing.Size(60, 20)
        Me.ctrCLPULevel.TabIndex = 16
        Me.ctrCLPULevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCLPULevel.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ctrCLPU_IxHigh
        '
        Me.ctrCLPU_IxHigh.AutoSize = True
        Me.ctrCLPU_IxHigh.Checked = True
        Me.ctrCLPU_IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_IxHigh.Location = New System.Drawing.Point(22, 131)
        Me.ctrCLPU_IxHigh.Name = "ctrCLPU_IxHigh"
        Me.ctrCLPU_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrCLPU_IxHigh.TabIndex = 20
        Me.ctrCLPU_IxHigh.Text = "I>>>"
        Me.ctrCLPU_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrCLPUDelay
        '
        Me.ctrCLPUDelay.DecimalPlaces = 2
        Me.ctrCLPUDelay.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrCLPUDelay.Location = New System.Drawing.Point(110, 53)
        Me.ctrCLPUDelay.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrCLPUDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrCLPUDelay.Name = "ctrCLPUDelay"
        Me.ctrCLPUDelay.Size = New System.Drawing.Size(60, 20)
        Me.ctrCLPUDelay.TabIndex = 17
        Me.ctrCLPUDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrCLPUDelay.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ctrCLPU_IHigh
        '
        Me.ctrCLPU_IHigh.AutoSize = True
        Me.ctrCLPU_IHigh.Checked = True
        Me.ctrCLPU_IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_IHigh.Location = New System.Drawing.Point(22, 109)
        Me.ctrCLPU_IHigh.Name = "ctrCLPU_IHigh"
        Me.ctrCLPU_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrCLPU_IHigh.TabIndex = 19
        Me.ctrCLPU_IHigh.Text = "I>>"
        Me.ctrCLPU_IHigh.UseVisualStyleBackColor = True
        '
        'ctrCLPU_ILow
        '
        Me.ctrCLPU_ILow.AutoSize = True
        Me.ctrCLPU_ILow.Checked = True
        Me.ctrCLPU_ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrCLPU_ILow.Location = New System.Drawing.Point(22, 87)
        Me.ctrCLPU_ILow.Name = "ctrCLPU_ILow"
        Me.ctrCLPU_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrCLPU_ILow.TabIndex = 18
        Me.ctrCLPU_ILow.Text = "I>"
        Me.ctrCLPU_ILow.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(172, 24)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(15, 13)
        Me.Label179.TabIndex = 23
        Me.Label179.Text = "%"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(16, 55)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(54, 13)
        Me.Label185.TabIndex = 25
        Me.Label185.Text = "CLPU tCL"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(694, 387)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(23, 13)
        Me.Label178.TabIndex = 12
        Me.Label178.Text = "min"
        '
        'ctrTimeWindow
        '
        Me.ctrTimeWindow.Location = New System.Drawing.Point(650, 385)
        Me.ctrTimeWindow.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ctrTimeWindow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrTimeWindow.Name = "ctrTimeWindow"
        Me.ctrTimeWindow.Size = New System.Drawing.Size(42, 20)
        Me.ctrTimeWindow.TabIndex = 9
        Me.ctrTimeWindow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrTimeWindow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(498, 366)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(194, 13)
        Me.Label177.TabIndex = 18
        Me.Label177.Text = "Time Window for Measurements display"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ctrDmdNo)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.ctrDmdYes)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.ctrtIdmdDly)
        Me.GroupBox5.Controls.Add(Me.ctrIdmdThreshold)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Location = New System.Drawing.Point(732, 302)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(224, 120)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Demand Alarm"
        '
        'ctrDmdNo
        '
        Me.ctrDmdNo.AutoSize = True
        Me.ctrDmdNo.Location = New System.Drawing.Point(110, 26)
        Me.ctrDmdNo.Name = "ctrDmdNo"
        Me.ctrDmdNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrDmdNo.TabIndex = 12
        Me.ctrDmdNo.Text = "No"
        Me.ctrDmdNo.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(172, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 13)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "s"
        '
        'ctrDmdYes
        '
        Me.ctrDmdYes.AutoSize = True
        Me.ctrDmdYes.Checked = True
        Me.ctrDmdYes.Location = New System.Drawing.Point(157, 26)
        Me.ctrDmdYes.Name = "ctrDmdYes"
        Me.ctrDmdYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrDmdYes.TabIndex = 13
        Me.ctrDmdYes.TabStop = True
        Me.ctrDmdYes.Text = "Yes"
        Me.ctrDmdYes.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(172, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "x In"
        '
        'ctrtIdmdDly
        '
        Me.ctrtIdmdDly.DecimalPlaces = 2
        Me.ctrtIdmdDly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrtIdmdDly.Location = New System.Drawing.Point(110, 88)
        Me.ctrtIdmdDly.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.ctrtIdmdDly.Minimum = New Decimal(New Integer() {3, 0, 0, 131072})
        Me.ctrtIdmdDly.Name = "ctrtIdmdDly"
        Me.ctrtIdmdDly.Size = New System.Drawing.Size(60, 20)
        Me.ctrtIdmdDly.TabIndex = 15
        Me.ctrtIdmdDly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrtIdmdDly.Value = New Decimal(New Integer() {3, 0, 0, 131072})
        '
        'ctrIdmdThreshold
        '
        Me.ctrIdmdThreshold.DecimalPlaces = 2
        Me.ctrIdmdThreshold.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIdmdThreshold.Location = New System.Drawing.Point(110, 57)
        Me.ctrIdmdThreshold.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ctrIdmdThreshold.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIdmdThreshold.Name = "ctrIdmdThreshold"
        Me.ctrIdmdThreshold.Size = New System.Drawing.Size(60, 20)
        Me.ctrIdmdThreshold.TabIndex = 14
        Me.ctrIdmdThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIdmdThreshold.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "tIdemand>"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Idemand>"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Demand Alarm?"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label129)
        Me.GroupBox4.Controls.Add(Me.ctrLCDOnTime)
        Me.GroupBox4.Controls.Add(Me.ctrRstScroll)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.ctrLCDBrightness)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(258, 106)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 120)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Display"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(180, 28)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(23, 13)
        Me.Label129.TabIndex = 8
        Me.Label129.Text = "min"
        '
        'ctrLCDOnTime
        '
        Me.ctrLCDOnTime.Location = New System.Drawing.Point(136, 26)
        Me.ctrLCDOnTime.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ctrLCDOnTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrLCDOnTime.Name = "ctrLCDOnTime"
        Me.ctrLCDOnTime.Size = New System.Drawing.Size(42, 20)
        Me.ctrLCDOnTime.TabIndex = 9
        Me.ctrLCDOnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrLCDOnTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ctrRstScroll
        '
        Me.ctrRstScroll.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrRstScroll.FormattingEnabled = True
        Me.ctrRstScroll.Location = New System.Drawing.Point(136, 87)
        Me.ctrRstScroll.Name = "ctrRstScroll"
        Me.ctrRstScroll.Size = New System.Drawing.Size(60, 21)
        Me.ctrRstScroll.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = """CLEAR"" button Scroll?"
        '
        'ctrLCDBrightness
        '
        Me.ctrLCDBrightness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrLCDBrightness.FormattingEnabled = True
        Me.ctrLCDBrightness.Location = New System.Drawing.Point(136, 56)
        Me.ctrLCDBrightness.Name = "ctrLCDBrightness"
        Me.ctrLCDBrightness.Size = New System.Drawing.Size(67, 21)
        Me.ctrLCDBrightness.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "LCD Brightness"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "LCD On Time"
        '
        'btnWriteConfSet
        '
        Me.btnWriteConfSet.Location = New System.Drawing.Point(796, 428)
        Me.btnWriteConfSet.Name = "btnWriteConfSet"
        Me.btnWriteConfSet.Size = New System.Drawing.Size(167, 26)
        Me.btnWriteConfSet.TabIndex = 12
        Me.btnWriteConfSet.Text = "Write Configuration Settings"
        Me.btnWriteConfSet.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ctrSettingGrp)
        Me.GroupBox3.Controls.Add(Me.ctrChangeGrp)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(258, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 90)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Group Select"
        '
        'ctrSettingGrp
        '
        Me.ctrSettingGrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrSettingGrp.FormattingEnabled = True
        Me.ctrSettingGrp.Location = New System.Drawing.Point(136, 56)
        Me.ctrSettingGrp.Name = "ctrSettingGrp"
        Me.ctrSettingGrp.Size = New System.Drawing.Size(60, 21)
        Me.ctrSettingGrp.TabIndex = 8
        '
        'ctrChangeGrp
        '
        Me.ctrChangeGrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrChangeGrp.FormattingEnabled = True
        Me.ctrChangeGrp.Location = New System.Drawing.Point(136, 25)
        Me.ctrChangeGrp.Name = "ctrChangeGrp"
        Me.ctrChangeGrp.Size = New System.Drawing.Size(60, 21)
        Me.ctrChangeGrp.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Setting Group"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Change Group by"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(183, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Hz"
        '
        'ctrFreq
        '
        Me.ctrFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrFreq.FormattingEnabled = True
        Me.ctrFreq.Location = New System.Drawing.Point(132, 11)
        Me.ctrFreq.Name = "ctrFreq"
        Me.ctrFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ctrFreq.Size = New System.Drawing.Size(49, 21)
        Me.ctrFreq.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Line Frequency"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox39)
        Me.GroupBox2.Controls.Add(Me.ctrReadTime)
        Me.GroupBox2.Controls.Add(Me.ctrReadDate)
        Me.GroupBox2.Controls.Add(Me.Label182)
        Me.GroupBox2.Controls.Add(Me.Label181)
        Me.GroupBox2.Controls.Add(Me.ctrTimeFormat)
        Me.GroupBox2.Controls.Add(Me.ctrDateFormat)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 198)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 247)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Date && Time"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label187)
        Me.GroupBox39.Controls.Add(Me.btnSynAllRelay)
        Me.GroupBox39.Controls.Add(Me.ctrSynTime)
        Me.GroupBox39.Controls.Add(Me.Label180)
        Me.GroupBox39.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(197, 116)
        Me.GroupBox39.TabIndex = 0
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "PC Date && Time"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Black
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(155, 26)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(11, 16)
        Me.Label187.TabIndex = 26
        Me.Label187.Tag = ""
        Me.Label187.Text = " "
        '
        'btnSynAllRelay
        '
        Me.btnSynAllRelay.Location = New System.Drawing.Point(18, 79)
        Me.btnSynAllRelay.Name = "btnSynAllRelay"
        Me.btnSynAllRelay.Size = New System.Drawing.Size(141, 26)
        Me.btnSynAllRelay.TabIndex = 25
        Me.btnSynAllRelay.Text = "Synchronize All Relay"
        Me.btnSynAllRelay.UseVisualStyleBackColor = True
        '
        'ctrSynTime
        '
        Me.ctrSynTime.AutoSize = True
        Me.ctrSynTime.Location = New System.Drawing.Point(18, 52)
        Me.ctrSynTime.Name = "ctrSynTime"
        Me.ctrSynTime.Size = New System.Drawing.Size(126, 17)
        Me.ctrSynTime.TabIndex = 4
        Me.ctrSynTime.Text = "Synchronize to Relay"
        Me.ctrSynTime.UseVisualStyleBackColor = True
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(15, 25)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(65, 13)
        Me.Label180.TabIndex = 5
        Me.Label180.Text = "Date && Time"
        '
        'ctrReadTime
        '
        Me.ctrReadTime.AutoSize = True
        Me.ctrReadTime.Location = New System.Drawing.Point(101, 157)
        Me.ctrReadTime.Name = "ctrReadTime"
        Me.ctrReadTime.Size = New System.Drawing.Size(88, 13)
        Me.ctrReadTime.TabIndex = 22
        Me.ctrReadTime.Text = "Last Read Time: "
        '
        'ctrReadDate
        '
        Me.ctrReadDate.AutoSize = True
        Me.ctrReadDate.Location = New System.Drawing.Point(100, 141)
        Me.ctrReadDate.Name = "ctrReadDate"
        Me.ctrReadDate.Size = New System.Drawing.Size(88, 13)
        Me.ctrReadDate.TabIndex = 21
        Me.ctrReadDate.Text = "Last Read Date: "
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(16, 157)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(88, 13)
        Me.Label182.TabIndex = 20
        Me.Label182.Text = "Last Read Time: "
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(16, 141)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(88, 13)
        Me.Label181.TabIndex = 19
        Me.Label181.Text = "Last Read Date: "
        '
        'ctrTimeFormat
        '
        Me.ctrTimeFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrTimeFormat.FormattingEnabled = True
        Me.ctrTimeFormat.Location = New System.Drawing.Point(103, 212)
        Me.ctrTimeFormat.Name = "ctrTimeFormat"
        Me.ctrTimeFormat.Size = New System.Drawing.Size(74, 21)
        Me.ctrTimeFormat.TabIndex = 6
        '
        'ctrDateFormat
        '
        Me.ctrDateFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrDateFormat.FormattingEnabled = True
        Me.ctrDateFormat.Location = New System.Drawing.Point(103, 182)
        Me.ctrDateFormat.Name = "ctrDateFormat"
        Me.ctrDateFormat.Size = New System.Drawing.Size(113, 21)
        Me.ctrDateFormat.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Time Format"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Date Format"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(2, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(982, 486)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.btnWriteLEDSet)
        Me.TabPage6.Controls.Add(Me.GroupBox52)
        Me.TabPage6.Controls.Add(Me.GroupBox51)
        Me.TabPage6.Controls.Add(Me.GroupBox50)
        Me.TabPage6.Controls.Add(Me.ctrLED4_Aux4)
        Me.TabPage6.Controls.Add(Me.GroupBox49)
        Me.TabPage6.Controls.Add(Me.ctrLED3_Aux4)
        Me.TabPage6.Controls.Add(Me.ctrLED4_Aux3)
        Me.TabPage6.Controls.Add(Me.ctrLED2_Aux4)
        Me.TabPage6.Controls.Add(Me.ctrLED3_Aux3)
        Me.TabPage6.Controls.Add(Me.ctrLED1_Aux4)
        Me.TabPage6.Controls.Add(Me.ctrLED2_Aux3)
        Me.TabPage6.Controls.Add(Me.ctrLED1_Aux3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(974, 460)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "LED 1-4"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'btnWriteLEDSet
        '
        Me.btnWriteLEDSet.Location = New System.Drawing.Point(838, 428)
        Me.btnWriteLEDSet.Name = "btnWriteLEDSet"
        Me.btnWriteLEDSet.Size = New System.Drawing.Size(125, 26)
        Me.btnWriteLEDSet.TabIndex = 58
        Me.btnWriteLEDSet.Text = "Write LED 1-4 Settings"
        Me.btnWriteLEDSet.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.ctrLED4_TCSAlarm)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_RecloserBlock)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_ThmlOLTrip)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_RecloserRun)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_CBFail)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Aux2)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_ThmlOLAlrm)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Input2)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tI2High)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Input4)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tEFHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Aux1)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Input3)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tI2Low)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_EFxHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4No)
        Me.GroupBox52.Controls.Add(Me.ctrLED4Yes)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_Input1)
        Me.GroupBox52.Controls.Add(Me.Label232)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tIxHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tEFxHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_EFHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tEFLow)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_EFLow)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_IxHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tIHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_IHigh)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_tILow)
        Me.GroupBox52.Controls.Add(Me.ctrLED4_ILow)
        Me.GroupBox52.Location = New System.Drawing.Point(677, 13)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox52.TabIndex = 4
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "LED 4"
        '
        'ctrLED4_TCSAlarm
        '
        Me.ctrLED4_TCSAlarm.AutoSize = True
        Me.ctrLED4_TCSAlarm.Checked = True
        Me.ctrLED4_TCSAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_TCSAlarm.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED4_TCSAlarm.Name = "ctrLED4_TCSAlarm"
        Me.ctrLED4_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED4_TCSAlarm.TabIndex = 30
        Me.ctrLED4_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED4_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED4_RecloserBlock
        '
        Me.ctrLED4_RecloserBlock.AutoSize = True
        Me.ctrLED4_RecloserBlock.Checked = True
        Me.ctrLED4_RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_RecloserBlock.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED4_RecloserBlock.Name = "ctrLED4_RecloserBlock"
        Me.ctrLED4_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED4_RecloserBlock.TabIndex = 29
        Me.ctrLED4_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED4_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED4_ThmlOLTrip
        '
        Me.ctrLED4_ThmlOLTrip.AutoSize = True
        Me.ctrLED4_ThmlOLTrip.Checked = True
        Me.ctrLED4_ThmlOLTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_ThmlOLTrip.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED4_ThmlOLTrip.Name = "ctrLED4_ThmlOLTrip"
        Me.ctrLED4_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED4_ThmlOLTrip.TabIndex = 26
        Me.ctrLED4_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED4_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED4_RecloserRun
        '
        Me.ctrLED4_RecloserRun.AutoSize = True
        Me.ctrLED4_RecloserRun.Checked = True
        Me.ctrLED4_RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_RecloserRun.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED4_RecloserRun.Name = "ctrLED4_RecloserRun"
        Me.ctrLED4_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED4_RecloserRun.TabIndex = 28
        Me.ctrLED4_RecloserRun.Text = "Recloser Run"
        Me.ctrLED4_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED4_CBFail
        '
        Me.ctrLED4_CBFail.AutoSize = True
        Me.ctrLED4_CBFail.Checked = True
        Me.ctrLED4_CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_CBFail.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED4_CBFail.Name = "ctrLED4_CBFail"
        Me.ctrLED4_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED4_CBFail.TabIndex = 27
        Me.ctrLED4_CBFail.Text = "CB Fail"
        Me.ctrLED4_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED4_Aux2
        '
        Me.ctrLED4_Aux2.AutoSize = True
        Me.ctrLED4_Aux2.Checked = True
        Me.ctrLED4_Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_Aux2.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED4_Aux2.Name = "ctrLED4_Aux2"
        Me.ctrLED4_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED4_Aux2.TabIndex = 22
        Me.ctrLED4_Aux2.Text = "Aux 2"
        Me.ctrLED4_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED4_ThmlOLAlrm
        '
        Me.ctrLED4_ThmlOLAlrm.AutoSize = True
        Me.ctrLED4_ThmlOLAlrm.Checked = True
        Me.ctrLED4_ThmlOLAlrm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_ThmlOLAlrm.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED4_ThmlOLAlrm.Name = "ctrLED4_ThmlOLAlrm"
        Me.ctrLED4_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED4_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED4_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED4_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED4_Input2
        '
        Me.ctrLED4_Input2.AutoSize = True
        Me.ctrLED4_Input2.Checked = True
        Me.ctrLED4_Input2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED4_Input2.Name = "ctrLED4_Input2"
        Me.ctrLED4_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED4_Input2.TabIndex = 18
        Me.ctrLED4_Input2.Text = "Input 2"
        Me.ctrLED4_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED4_tI2High
        '
        Me.ctrLED4_tI2High.AutoSize = True
        Me.ctrLED4_tI2High.Checked = True
        Me.ctrLED4_tI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED4_tI2High.Name = "ctrLED4_tI2High"
        Me.ctrLED4_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED4_tI2High.TabIndex = 16
        Me.ctrLED4_tI2High.Text = "tI2>>"
        Me.ctrLED4_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED4_Input4
        '
        Me.ctrLED4_Input4.AutoSize = True
        Me.ctrLED4_Input4.Location = New System.Drawing.Point(110, 345)
        Me.ctrLED4_Input4.Name = "ctrLED4_Input4"
        Me.ctrLED4_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED4_Input4.TabIndex = 20
        Me.ctrLED4_Input4.Text = "Input 4"
        Me.ctrLED4_Input4.UseVisualStyleBackColor = True
        Me.ctrLED4_Input4.Visible = False
        '
        'ctrLED4_tEFHigh
        '
        Me.ctrLED4_tEFHigh.AutoSize = True
        Me.ctrLED4_tEFHigh.Checked = True
        Me.ctrLED4_tEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED4_tEFHigh.Name = "ctrLED4_tEFHigh"
        Me.ctrLED4_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED4_tEFHigh.TabIndex = 12
        Me.ctrLED4_tEFHigh.Text = "tIo>>"
        Me.ctrLED4_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_Aux1
        '
        Me.ctrLED4_Aux1.AutoSize = True
        Me.ctrLED4_Aux1.Checked = True
        Me.ctrLED4_Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_Aux1.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED4_Aux1.Name = "ctrLED4_Aux1"
        Me.ctrLED4_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED4_Aux1.TabIndex = 21
        Me.ctrLED4_Aux1.Text = "Aux 1"
        Me.ctrLED4_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED4_Input3
        '
        Me.ctrLED4_Input3.AutoSize = True
        Me.ctrLED4_Input3.Location = New System.Drawing.Point(110, 323)
        Me.ctrLED4_Input3.Name = "ctrLED4_Input3"
        Me.ctrLED4_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED4_Input3.TabIndex = 19
        Me.ctrLED4_Input3.Text = "Input 3"
        Me.ctrLED4_Input3.UseVisualStyleBackColor = True
        Me.ctrLED4_Input3.Visible = False
        '
        'ctrLED4_tI2Low
        '
        Me.ctrLED4_tI2Low.AutoSize = True
        Me.ctrLED4_tI2Low.Checked = True
        Me.ctrLED4_tI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED4_tI2Low.Name = "ctrLED4_tI2Low"
        Me.ctrLED4_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED4_tI2Low.TabIndex = 15
        Me.ctrLED4_tI2Low.Text = "tI2>"
        Me.ctrLED4_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED4_EFxHigh
        '
        Me.ctrLED4_EFxHigh.AutoSize = True
        Me.ctrLED4_EFxHigh.Checked = True
        Me.ctrLED4_EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED4_EFxHigh.Name = "ctrLED4_EFxHigh"
        Me.ctrLED4_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED4_EFxHigh.TabIndex = 13
        Me.ctrLED4_EFxHigh.Text = "Io>>>"
        Me.ctrLED4_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4No
        '
        Me.ctrLED4No.AutoSize = True
        Me.ctrLED4No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED4No.Name = "ctrLED4No"
        Me.ctrLED4No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED4No.TabIndex = 1
        Me.ctrLED4No.Text = "No"
        Me.ctrLED4No.UseVisualStyleBackColor = True
        '
        'ctrLED4Yes
        '
        Me.ctrLED4Yes.AutoSize = True
        Me.ctrLED4Yes.Checked = True
        Me.ctrLED4Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED4Yes.Name = "ctrLED4Yes"
        Me.ctrLED4Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED4Yes.TabIndex = 2
        Me.ctrLED4Yes.TabStop = True
        Me.ctrLED4Yes.Text = "Yes"
        Me.ctrLED4Yes.UseVisualStyleBackColor = True
        '
        'ctrLED4_Input1
        '
        Me.ctrLED4_Input1.AutoSize = True
        Me.ctrLED4_Input1.Checked = True
        Me.ctrLED4_Input1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED4_Input1.Name = "ctrLED4_Input1"
        Me.ctrLED4_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED4_Input1.TabIndex = 17
        Me.ctrLED4_Input1.Text = "Input 1"
        Me.ctrLED4_Input1.UseVisualStyleBackColor = True
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(13, 27)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(46, 13)
        Me.Label232.TabIndex = 30
        Me.Label232.Text = "Enable?"
        '
        'ctrLED4_tIxHigh
        '
        Me.ctrLED4_tIxHigh.AutoSize = True
        Me.ctrLED4_tIxHigh.Checked = True
        Me.ctrLED4_tIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED4_tIxHigh.Name = "ctrLED4_tIxHigh"
        Me.ctrLED4_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED4_tIxHigh.TabIndex = 8
        Me.ctrLED4_tIxHigh.Text = "tI>>>"
        Me.ctrLED4_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_tEFxHigh
        '
        Me.ctrLED4_tEFxHigh.AutoSize = True
        Me.ctrLED4_tEFxHigh.Checked = True
        Me.ctrLED4_tEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED4_tEFxHigh.Name = "ctrLED4_tEFxHigh"
        Me.ctrLED4_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED4_tEFxHigh.TabIndex = 14
        Me.ctrLED4_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED4_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_EFHigh
        '
        Me.ctrLED4_EFHigh.AutoSize = True
        Me.ctrLED4_EFHigh.Checked = True
        Me.ctrLED4_EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED4_EFHigh.Name = "ctrLED4_EFHigh"
        Me.ctrLED4_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED4_EFHigh.TabIndex = 11
        Me.ctrLED4_EFHigh.Text = "Io>>"
        Me.ctrLED4_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_tEFLow
        '
        Me.ctrLED4_tEFLow.AutoSize = True
        Me.ctrLED4_tEFLow.Checked = True
        Me.ctrLED4_tEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED4_tEFLow.Name = "ctrLED4_tEFLow"
        Me.ctrLED4_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED4_tEFLow.TabIndex = 10
        Me.ctrLED4_tEFLow.Text = "tIo>"
        Me.ctrLED4_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED4_EFLow
        '
        Me.ctrLED4_EFLow.AutoSize = True
        Me.ctrLED4_EFLow.Checked = True
        Me.ctrLED4_EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED4_EFLow.Name = "ctrLED4_EFLow"
        Me.ctrLED4_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED4_EFLow.TabIndex = 9
        Me.ctrLED4_EFLow.Text = "Io>"
        Me.ctrLED4_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED4_IxHigh
        '
        Me.ctrLED4_IxHigh.AutoSize = True
        Me.ctrLED4_IxHigh.Checked = True
    End Sub

End Class
