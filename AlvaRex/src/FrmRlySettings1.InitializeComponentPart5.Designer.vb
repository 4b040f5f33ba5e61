Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ctrIp4BlkEFLow
        '
        Me.ctrIp4BlkEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkEFLow.Location = New System.Drawing.Point(23, 300)
        Me.ctrIp4BlkEFLow.Name = "ctrIp4BlkEFLow"
        Me.ctrIp4BlkEFLow.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp4BlkEFLow.TabIndex = 10
        Me.ctrIp4BlkEFLow.Text = "Block Io>"
        Me.ctrIp4BlkEFLow.UseVisualStyleBackColor = True
        Me.ctrIp4BlkEFLow.Visible = False
        '
        'ctrIp4RstTrip
        '
        Me.ctrIp4RstTrip.AutoSize = True
        Me.ctrIp4RstTrip.Checked = True
        Me.ctrIp4RstTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4RstTrip.Location = New System.Drawing.Point(23, 168)
        Me.ctrIp4RstTrip.Name = "ctrIp4RstTrip"
        Me.ctrIp4RstTrip.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp4RstTrip.TabIndex = 5
        Me.ctrIp4RstTrip.Text = "Reset Trip/Alarm"
        Me.ctrIp4RstTrip.UseVisualStyleBackColor = True
        Me.ctrIp4RstTrip.Visible = False
        '
        'ctrIp4BlkIxHigh
        '
        Me.ctrIp4BlkIxHigh.AutoSize = True
        Me.ctrIp4BlkIxHigh.Checked = True
        Me.ctrIp4BlkIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkIxHigh.Location = New System.Drawing.Point(23, 277)
        Me.ctrIp4BlkIxHigh.Name = "ctrIp4BlkIxHigh"
        Me.ctrIp4BlkIxHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp4BlkIxHigh.TabIndex = 9
        Me.ctrIp4BlkIxHigh.Text = "block I>>>"
        Me.ctrIp4BlkIxHigh.UseVisualStyleBackColor = True
        Me.ctrIp4BlkIxHigh.Visible = False
        '
        'ctrIp4Func
        '
        Me.ctrIp4Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp4Func.FormattingEnabled = True
        Me.ctrIp4Func.Location = New System.Drawing.Point(83, 30)
        Me.ctrIp4Func.Name = "ctrIp4Func"
        Me.ctrIp4Func.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp4Func.TabIndex = 1
        '
        'ctrIp4BlkIHigh
        '
        Me.ctrIp4BlkIHigh.AutoSize = True
        Me.ctrIp4BlkIHigh.Checked = True
        Me.ctrIp4BlkIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkIHigh.Location = New System.Drawing.Point(23, 255)
        Me.ctrIp4BlkIHigh.Name = "ctrIp4BlkIHigh"
        Me.ctrIp4BlkIHigh.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp4BlkIHigh.TabIndex = 8
        Me.ctrIp4BlkIHigh.Text = "Block I>>"
        Me.ctrIp4BlkIHigh.UseVisualStyleBackColor = True
        Me.ctrIp4BlkIHigh.Visible = False
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(20, 32)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(48, 13)
        Me.Label327.TabIndex = 23
        Me.Label327.Text = "Function"
        '
        'ctrIp4BlkILow
        '
        Me.ctrIp4BlkILow.AutoSize = True
        Me.ctrIp4BlkILow.Checked = True
        Me.ctrIp4BlkILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkILow.Location = New System.Drawing.Point(23, 228)
        Me.ctrIp4BlkILow.Name = "ctrIp4BlkILow"
        Me.ctrIp4BlkILow.Size = New System.Drawing.Size(65, 17)
        Me.ctrIp4BlkILow.TabIndex = 7
        Me.ctrIp4BlkILow.Text = "Block I>"
        Me.ctrIp4BlkILow.UseVisualStyleBackColor = True
        Me.ctrIp4BlkILow.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkEFxHigh)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkI2High)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkI2Low)
        Me.GroupBox1.Controls.Add(Me.ctrIp3Type)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkThml)
        Me.GroupBox1.Controls.Add(Me.ctrIp3AuxTimer)
        Me.GroupBox1.Controls.Add(Me.Label320)
        Me.GroupBox1.Controls.Add(Me.ctrIp3RstThml)
        Me.GroupBox1.Controls.Add(Me.ctrIp3TCSDly)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkEFHigh)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkEFLow)
        Me.GroupBox1.Controls.Add(Me.ctrIp3RstTrip)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkIxHigh)
        Me.GroupBox1.Controls.Add(Me.ctrIp3Func)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkIHigh)
        Me.GroupBox1.Controls.Add(Me.Label321)
        Me.GroupBox1.Controls.Add(Me.ctrIp3BlkILow)
        Me.GroupBox1.Location = New System.Drawing.Point(485, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(209, 376)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input 3"
        Me.GroupBox1.Visible = False
        '
        'ctrIp3BlkEFxHigh
        '
        Me.ctrIp3BlkEFxHigh.AutoSize = True
        Me.ctrIp3BlkEFxHigh.Checked = True
        Me.ctrIp3BlkEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkEFxHigh.Location = New System.Drawing.Point(116, 290)
        Me.ctrIp3BlkEFxHigh.Name = "ctrIp3BlkEFxHigh"
        Me.ctrIp3BlkEFxHigh.Size = New System.Drawing.Size(82, 17)
        Me.ctrIp3BlkEFxHigh.TabIndex = 12
        Me.ctrIp3BlkEFxHigh.Text = "block Io>>>"
        Me.ctrIp3BlkEFxHigh.UseVisualStyleBackColor = True
        Me.ctrIp3BlkEFxHigh.Visible = False
        '
        'ctrIp3BlkI2High
        '
        Me.ctrIp3BlkI2High.AutoSize = True
        Me.ctrIp3BlkI2High.Checked = True
        Me.ctrIp3BlkI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkI2High.Location = New System.Drawing.Point(117, 255)
        Me.ctrIp3BlkI2High.Name = "ctrIp3BlkI2High"
        Me.ctrIp3BlkI2High.Size = New System.Drawing.Size(77, 17)
        Me.ctrIp3BlkI2High.TabIndex = 15
        Me.ctrIp3BlkI2High.Text = "Block I2>>"
        Me.ctrIp3BlkI2High.UseVisualStyleBackColor = True
        Me.ctrIp3BlkI2High.Visible = False
        '
        'ctrIp3BlkI2Low
        '
        Me.ctrIp3BlkI2Low.AutoSize = True
        Me.ctrIp3BlkI2Low.Checked = True
        Me.ctrIp3BlkI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkI2Low.Location = New System.Drawing.Point(117, 228)
        Me.ctrIp3BlkI2Low.Name = "ctrIp3BlkI2Low"
        Me.ctrIp3BlkI2Low.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp3BlkI2Low.TabIndex = 14
        Me.ctrIp3BlkI2Low.Text = "Block I2>"
        Me.ctrIp3BlkI2Low.UseVisualStyleBackColor = True
        Me.ctrIp3BlkI2Low.Visible = False
        '
        'ctrIp3Type
        '
        Me.ctrIp3Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp3Type.FormattingEnabled = True
        Me.ctrIp3Type.Location = New System.Drawing.Point(83, 70)
        Me.ctrIp3Type.Name = "ctrIp3Type"
        Me.ctrIp3Type.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp3Type.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Aux Timer"
        Me.Label2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "TCS Delay"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(145, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "s"
        Me.Label6.Visible = False
        '
        'ctrIp3BlkThml
        '
        Me.ctrIp3BlkThml.AutoSize = True
        Me.ctrIp3BlkThml.Checked = True
        Me.ctrIp3BlkThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkThml.Location = New System.Drawing.Point(23, 346)
        Me.ctrIp3BlkThml.Name = "ctrIp3BlkThml"
        Me.ctrIp3BlkThml.Size = New System.Drawing.Size(139, 17)
        Me.ctrIp3BlkThml.TabIndex = 13
        Me.ctrIp3BlkThml.Text = "block Thermal Overload"
        Me.ctrIp3BlkThml.UseVisualStyleBackColor = True
        Me.ctrIp3BlkThml.Visible = False
        '
        'ctrIp3AuxTimer
        '
        Me.ctrIp3AuxTimer.DecimalPlaces = 2
        Me.ctrIp3AuxTimer.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp3AuxTimer.Location = New System.Drawing.Point(83, 110)
        Me.ctrIp3AuxTimer.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrIp3AuxTimer.Name = "ctrIp3AuxTimer"
        Me.ctrIp3AuxTimer.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp3AuxTimer.TabIndex = 3
        Me.ctrIp3AuxTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp3AuxTimer.Visible = False
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(145, 140)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(12, 13)
        Me.Label320.TabIndex = 23
        Me.Label320.Text = "s"
        Me.Label320.Visible = False
        '
        'ctrIp3RstThml
        '
        Me.ctrIp3RstThml.AutoSize = True
        Me.ctrIp3RstThml.Checked = True
        Me.ctrIp3RstThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3RstThml.Location = New System.Drawing.Point(23, 191)
        Me.ctrIp3RstThml.Name = "ctrIp3RstThml"
        Me.ctrIp3RstThml.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp3RstThml.TabIndex = 6
        Me.ctrIp3RstThml.Text = "Reset Thermal %"
        Me.ctrIp3RstThml.UseVisualStyleBackColor = True
        Me.ctrIp3RstThml.Visible = False
        '
        'ctrIp3TCSDly
        '
        Me.ctrIp3TCSDly.DecimalPlaces = 2
        Me.ctrIp3TCSDly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp3TCSDly.Location = New System.Drawing.Point(83, 135)
        Me.ctrIp3TCSDly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrIp3TCSDly.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp3TCSDly.Name = "ctrIp3TCSDly"
        Me.ctrIp3TCSDly.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp3TCSDly.TabIndex = 4
        Me.ctrIp3TCSDly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp3TCSDly.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp3TCSDly.Visible = False
        '
        'ctrIp3BlkEFHigh
        '
        Me.ctrIp3BlkEFHigh.AutoSize = True
        Me.ctrIp3BlkEFHigh.Checked = True
        Me.ctrIp3BlkEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkEFHigh.Location = New System.Drawing.Point(23, 323)
        Me.ctrIp3BlkEFHigh.Name = "ctrIp3BlkEFHigh"
        Me.ctrIp3BlkEFHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp3BlkEFHigh.TabIndex = 11
        Me.ctrIp3BlkEFHigh.Text = "block Io>>"
        Me.ctrIp3BlkEFHigh.UseVisualStyleBackColor = True
        Me.ctrIp3BlkEFHigh.Visible = False
        '
        'ctrIp3BlkEFLow
        '
        Me.ctrIp3BlkEFLow.AutoSize = True
        Me.ctrIp3BlkEFLow.Checked = True
        Me.ctrIp3BlkEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkEFLow.Location = New System.Drawing.Point(23, 300)
        Me.ctrIp3BlkEFLow.Name = "ctrIp3BlkEFLow"
        Me.ctrIp3BlkEFLow.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp3BlkEFLow.TabIndex = 10
        Me.ctrIp3BlkEFLow.Text = "Block Io>"
        Me.ctrIp3BlkEFLow.UseVisualStyleBackColor = True
        Me.ctrIp3BlkEFLow.Visible = False
        '
        'ctrIp3RstTrip
        '
        Me.ctrIp3RstTrip.AutoSize = True
        Me.ctrIp3RstTrip.Checked = True
        Me.ctrIp3RstTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3RstTrip.Location = New System.Drawing.Point(23, 168)
        Me.ctrIp3RstTrip.Name = "ctrIp3RstTrip"
        Me.ctrIp3RstTrip.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp3RstTrip.TabIndex = 5
        Me.ctrIp3RstTrip.Text = "Reset Trip/Alarm"
        Me.ctrIp3RstTrip.UseVisualStyleBackColor = True
        Me.ctrIp3RstTrip.Visible = False
        '
        'ctrIp3BlkIxHigh
        '
        Me.ctrIp3BlkIxHigh.AutoSize = True
        Me.ctrIp3BlkIxHigh.Checked = True
        Me.ctrIp3BlkIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkIxHigh.Location = New System.Drawing.Point(23, 277)
        Me.ctrIp3BlkIxHigh.Name = "ctrIp3BlkIxHigh"
        Me.ctrIp3BlkIxHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp3BlkIxHigh.TabIndex = 9
        Me.ctrIp3BlkIxHigh.Text = "block I>>>"
        Me.ctrIp3BlkIxHigh.UseVisualStyleBackColor = True
        Me.ctrIp3BlkIxHigh.Visible = False
        '
        'ctrIp3Func
        '
        Me.ctrIp3Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp3Func.FormattingEnabled = True
        Me.ctrIp3Func.Location = New System.Drawing.Point(83, 30)
        Me.ctrIp3Func.Name = "ctrIp3Func"
        Me.ctrIp3Func.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp3Func.TabIndex = 1
        '
        'ctrIp3BlkIHigh
        '
        Me.ctrIp3BlkIHigh.AutoSize = True
        Me.ctrIp3BlkIHigh.Checked = True
        Me.ctrIp3BlkIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkIHigh.Location = New System.Drawing.Point(23, 255)
        Me.ctrIp3BlkIHigh.Name = "ctrIp3BlkIHigh"
        Me.ctrIp3BlkIHigh.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp3BlkIHigh.TabIndex = 8
        Me.ctrIp3BlkIHigh.Text = "Block I>>"
        Me.ctrIp3BlkIHigh.UseVisualStyleBackColor = True
        Me.ctrIp3BlkIHigh.Visible = False
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(20, 32)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(48, 13)
        Me.Label321.TabIndex = 23
        Me.Label321.Text = "Function"
        '
        'ctrIp3BlkILow
        '
        Me.ctrIp3BlkILow.AutoSize = True
        Me.ctrIp3BlkILow.Checked = True
        Me.ctrIp3BlkILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp3BlkILow.Location = New System.Drawing.Point(23, 228)
        Me.ctrIp3BlkILow.Name = "ctrIp3BlkILow"
        Me.ctrIp3BlkILow.Size = New System.Drawing.Size(65, 17)
        Me.ctrIp3BlkILow.TabIndex = 7
        Me.ctrIp3BlkILow.Text = "Block I>"
        Me.ctrIp3BlkILow.UseVisualStyleBackColor = True
        Me.ctrIp3BlkILow.Visible = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkEFxHigh)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkI2High)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkI2Low)
        Me.GroupBox24.Controls.Add(Me.ctrIp2Type)
        Me.GroupBox24.Controls.Add(Me.Label188)
        Me.GroupBox24.Controls.Add(Me.Label103)
        Me.GroupBox24.Controls.Add(Me.Label105)
        Me.GroupBox24.Controls.Add(Me.Label107)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkThml)
        Me.GroupBox24.Controls.Add(Me.ctrIp2AuxTimer)
        Me.GroupBox24.Controls.Add(Me.Label108)
        Me.GroupBox24.Controls.Add(Me.ctrIp2RstThml)
        Me.GroupBox24.Controls.Add(Me.ctrIp2TCSDly)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkEFHigh)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkEFLow)
        Me.GroupBox24.Controls.Add(Me.ctrIp2RstTrip)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkIxHigh)
        Me.GroupBox24.Controls.Add(Me.ctrIp2Func)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkIHigh)
        Me.GroupBox24.Controls.Add(Me.Label110)
        Me.GroupBox24.Controls.Add(Me.ctrIp2BlkILow)
        Me.GroupBox24.Location = New System.Drawing.Point(258, 26)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(209, 376)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Input 2"
        '
        'ctrIp2BlkEFxHigh
        '
        Me.ctrIp2BlkEFxHigh.AutoSize = True
        Me.ctrIp2BlkEFxHigh.Checked = True
        Me.ctrIp2BlkEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkEFxHigh.Location = New System.Drawing.Point(116, 290)
        Me.ctrIp2BlkEFxHigh.Name = "ctrIp2BlkEFxHigh"
        Me.ctrIp2BlkEFxHigh.Size = New System.Drawing.Size(82, 17)
        Me.ctrIp2BlkEFxHigh.TabIndex = 12
        Me.ctrIp2BlkEFxHigh.Text = "block Io>>>"
        Me.ctrIp2BlkEFxHigh.UseVisualStyleBackColor = True
        Me.ctrIp2BlkEFxHigh.Visible = False
        '
        'ctrIp2BlkI2High
        '
        Me.ctrIp2BlkI2High.AutoSize = True
        Me.ctrIp2BlkI2High.Checked = True
        Me.ctrIp2BlkI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkI2High.Location = New System.Drawing.Point(117, 255)
        Me.ctrIp2BlkI2High.Name = "ctrIp2BlkI2High"
        Me.ctrIp2BlkI2High.Size = New System.Drawing.Size(77, 17)
        Me.ctrIp2BlkI2High.TabIndex = 15
        Me.ctrIp2BlkI2High.Text = "Block I2>>"
        Me.ctrIp2BlkI2High.UseVisualStyleBackColor = True
        Me.ctrIp2BlkI2High.Visible = False
        '
        'ctrIp2BlkI2Low
        '
        Me.ctrIp2BlkI2Low.AutoSize = True
        Me.ctrIp2BlkI2Low.Checked = True
        Me.ctrIp2BlkI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkI2Low.Location = New System.Drawing.Point(117, 228)
        Me.ctrIp2BlkI2Low.Name = "ctrIp2BlkI2Low"
        Me.ctrIp2BlkI2Low.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp2BlkI2Low.TabIndex = 14
        Me.ctrIp2BlkI2Low.Text = "Block I2>"
        Me.ctrIp2BlkI2Low.UseVisualStyleBackColor = True
        Me.ctrIp2BlkI2Low.Visible = False
        '
        'ctrIp2Type
        '
        Me.ctrIp2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp2Type.FormattingEnabled = True
        Me.ctrIp2Type.Location = New System.Drawing.Point(83, 70)
        Me.ctrIp2Type.Name = "ctrIp2Type"
        Me.ctrIp2Type.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp2Type.TabIndex = 2
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(36, 72)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(31, 13)
        Me.Label188.TabIndex = 26
        Me.Label188.Text = "Type"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(20, 112)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(54, 13)
        Me.Label103.TabIndex = 13
        Me.Label103.Text = "Aux Timer"
        Me.Label103.Visible = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(20, 138)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(58, 13)
        Me.Label105.TabIndex = 22
        Me.Label105.Text = "TCS Delay"
        Me.Label105.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(145, 112)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(12, 13)
        Me.Label107.TabIndex = 19
        Me.Label107.Text = "s"
        Me.Label107.Visible = False
        '
        'ctrIp2BlkThml
        '
        Me.ctrIp2BlkThml.AutoSize = True
        Me.ctrIp2BlkThml.Checked = True
        Me.ctrIp2BlkThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkThml.Location = New System.Drawing.Point(23, 346)
        Me.ctrIp2BlkThml.Name = "ctrIp2BlkThml"
        Me.ctrIp2BlkThml.Size = New System.Drawing.Size(139, 17)
        Me.ctrIp2BlkThml.TabIndex = 13
        Me.ctrIp2BlkThml.Text = "block Thermal Overload"
        Me.ctrIp2BlkThml.UseVisualStyleBackColor = True
        Me.ctrIp2BlkThml.Visible = False
        '
        'ctrIp2AuxTimer
        '
        Me.ctrIp2AuxTimer.DecimalPlaces = 2
        Me.ctrIp2AuxTimer.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp2AuxTimer.Location = New System.Drawing.Point(83, 110)
        Me.ctrIp2AuxTimer.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrIp2AuxTimer.Name = "ctrIp2AuxTimer"
        Me.ctrIp2AuxTimer.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp2AuxTimer.TabIndex = 3
        Me.ctrIp2AuxTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp2AuxTimer.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(145, 140)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(12, 13)
        Me.Label108.TabIndex = 23
        Me.Label108.Text = "s"
        Me.Label108.Visible = False
        '
        'ctrIp2RstThml
        '
        Me.ctrIp2RstThml.AutoSize = True
        Me.ctrIp2RstThml.Checked = True
        Me.ctrIp2RstThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2RstThml.Location = New System.Drawing.Point(23, 191)
        Me.ctrIp2RstThml.Name = "ctrIp2RstThml"
        Me.ctrIp2RstThml.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp2RstThml.TabIndex = 6
        Me.ctrIp2RstThml.Text = "Reset Thermal %"
        Me.ctrIp2RstThml.UseVisualStyleBackColor = True
        Me.ctrIp2RstThml.Visible = False
        '
        'ctrIp2TCSDly
        '
        Me.ctrIp2TCSDly.DecimalPlaces = 2
        Me.ctrIp2TCSDly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp2TCSDly.Location = New System.Drawing.Point(83, 135)
        Me.ctrIp2TCSDly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrIp2TCSDly.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp2TCSDly.Name = "ctrIp2TCSDly"
        Me.ctrIp2TCSDly.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp2TCSDly.TabIndex = 4
        Me.ctrIp2TCSDly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp2TCSDly.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp2TCSDly.Visible = False
        '
        'ctrIp2BlkEFHigh
        '
        Me.ctrIp2BlkEFHigh.AutoSize = True
        Me.ctrIp2BlkEFHigh.Checked = True
        Me.ctrIp2BlkEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkEFHigh.Location = New System.Drawing.Point(23, 323)
        Me.ctrIp2BlkEFHigh.Name = "ctrIp2BlkEFHigh"
        Me.ctrIp2BlkEFHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp2BlkEFHigh.TabIndex = 11
        Me.ctrIp2BlkEFHigh.Text = "block Io>>"
        Me.ctrIp2BlkEFHigh.UseVisualStyleBackColor = True
        Me.ctrIp2BlkEFHigh.Visible = False
        '
        'ctrIp2BlkEFLow
        '
        Me.ctrIp2BlkEFLow.AutoSize = True
        Me.ctrIp2BlkEFLow.Checked = True
        Me.ctrIp2BlkEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkEFLow.Location = New System.Drawing.Point(23, 300)
        Me.ctrIp2BlkEFLow.Name = "ctrIp2BlkEFLow"
        Me.ctrIp2BlkEFLow.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp2BlkEFLow.TabIndex = 10
        Me.ctrIp2BlkEFLow.Text = "Block Io>"
        Me.ctrIp2BlkEFLow.UseVisualStyleBackColor = True
        Me.ctrIp2BlkEFLow.Visible = False
        '
        'ctrIp2RstTrip
        '
        Me.ctrIp2RstTrip.AutoSize = True
        Me.ctrIp2RstTrip.Checked = True
        Me.ctrIp2RstTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2RstTrip.Location = New System.Drawing.Point(23, 168)
        Me.ctrIp2RstTrip.Name = "ctrIp2RstTrip"
        Me.ctrIp2RstTrip.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp2RstTrip.TabIndex = 5
        Me.ctrIp2RstTrip.Text = "Reset Trip/Alarm"
        Me.ctrIp2RstTrip.UseVisualStyleBackColor = True
        Me.ctrIp2RstTrip.Visible = False
        '
        'ctrIp2BlkIxHigh
        '
        Me.ctrIp2BlkIxHigh.AutoSize = True
        Me.ctrIp2BlkIxHigh.Checked = True
        Me.ctrIp2BlkIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkIxHigh.Location = New System.Drawing.Point(23, 277)
        Me.ctrIp2BlkIxHigh.Name = "ctrIp2BlkIxHigh"
        Me.ctrIp2BlkIxHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp2BlkIxHigh.TabIndex = 9
        Me.ctrIp2BlkIxHigh.Text = "block I>>>"
        Me.ctrIp2BlkIxHigh.UseVisualStyleBackColor = True
        Me.ctrIp2BlkIxHigh.Visible = False
        '
        'ctrIp2Func
        '
        Me.ctrIp2Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp2Func.FormattingEnabled = True
        Me.ctrIp2Func.Location = New System.Drawing.Point(83, 30)
        Me.ctrIp2Func.Name = "ctrIp2Func"
        Me.ctrIp2Func.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp2Func.TabIndex = 1
        '
        'ctrIp2BlkIHigh
        '
        Me.ctrIp2BlkIHigh.AutoSize = True
        Me.ctrIp2BlkIHigh.Checked = True
        Me.ctrIp2BlkIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkIHigh.Location = New System.Drawing.Point(23, 255)
        Me.ctrIp2BlkIHigh.Name = "ctrIp2BlkIHigh"
        Me.ctrIp2BlkIHigh.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp2BlkIHigh.TabIndex = 8
        Me.ctrIp2BlkIHigh.Text = "Block I>>"
        Me.ctrIp2BlkIHigh.UseVisualStyleBackColor = True
        Me.ctrIp2BlkIHigh.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(20, 32)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 13)
        Me.Label110.TabIndex = 23
        Me.Label110.Text = "Function"
        '
        'ctrIp2BlkILow
        '
        Me.ctrIp2BlkILow.AutoSize = True
        Me.ctrIp2BlkILow.Checked = True
        Me.ctrIp2BlkILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp2BlkILow.Location = New System.Drawing.Point(23, 228)
        Me.ctrIp2BlkILow.Name = "ctrIp2BlkILow"
        Me.ctrIp2BlkILow.Size = New System.Drawing.Size(65, 17)
        Me.ctrIp2BlkILow.TabIndex = 7
        Me.ctrIp2BlkILow.Text = "Block I>"
        Me.ctrIp2BlkILow.UseVisualStyleBackColor = True
        Me.ctrIp2BlkILow.Visible = False
        '
        'btnWriteInputSet
        '
        Me.btnWriteInputSet.Location = New System.Drawing.Point(841, 428)
        Me.btnWriteInputSet.Name = "btnWriteInputSet"
        Me.btnWriteInputSet.Size = New System.Drawing.Size(122, 26)
        Me.btnWriteInputSet.TabIndex = 13
        Me.btnWriteInputSet.Text = "Write Input Settings"
        Me.btnWriteInputSet.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkEFxHigh)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkI2High)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkI2Low)
        Me.GroupBox23.Controls.Add(Me.ctrIp1Type)
        Me.GroupBox23.Controls.Add(Me.Label186)
        Me.GroupBox23.Controls.Add(Me.Label102)
        Me.GroupBox23.Controls.Add(Me.Label104)
        Me.GroupBox23.Controls.Add(Me.Label99)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkThml)
        Me.GroupBox23.Controls.Add(Me.ctrIp1AuxTimer)
        Me.GroupBox23.Controls.Add(Me.Label106)
        Me.GroupBox23.Controls.Add(Me.ctrIp1RstThml)
        Me.GroupBox23.Controls.Add(Me.ctrIp1TCSDly)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkEFHigh)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkEFLow)
        Me.GroupBox23.Controls.Add(Me.ctrIp1RstTrip)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkIxHigh)
        Me.GroupBox23.Controls.Add(Me.ctrIp1Func)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkIHigh)
        Me.GroupBox23.Controls.Add(Me.Label109)
        Me.GroupBox23.Controls.Add(Me.ctrIp1BlkILow)
        Me.GroupBox23.Location = New System.Drawing.Point(31, 26)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(209, 378)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Input 1"
        '
        'ctrIp1BlkEFxHigh
        '
        Me.ctrIp1BlkEFxHigh.AutoSize = True
        Me.ctrIp1BlkEFxHigh.Checked = True
        Me.ctrIp1BlkEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkEFxHigh.Location = New System.Drawing.Point(108, 281)
        Me.ctrIp1BlkEFxHigh.Name = "ctrIp1BlkEFxHigh"
        Me.ctrIp1BlkEFxHigh.Size = New System.Drawing.Size(82, 17)
        Me.ctrIp1BlkEFxHigh.TabIndex = 12
        Me.ctrIp1BlkEFxHigh.Text = "block Io>>>"
        Me.ctrIp1BlkEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrIp1BlkI2High
        '
        Me.ctrIp1BlkI2High.AutoSize = True
        Me.ctrIp1BlkI2High.Checked = True
        Me.ctrIp1BlkI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkI2High.Location = New System.Drawing.Point(108, 255)
        Me.ctrIp1BlkI2High.Name = "ctrIp1BlkI2High"
        Me.ctrIp1BlkI2High.Size = New System.Drawing.Size(77, 17)
        Me.ctrIp1BlkI2High.TabIndex = 15
        Me.ctrIp1BlkI2High.Text = "Block I2>>"
        Me.ctrIp1BlkI2High.UseVisualStyleBackColor = True
        '
        'ctrIp1BlkI2Low
        '
        Me.ctrIp1BlkI2Low.AutoSize = True
        Me.ctrIp1BlkI2Low.Checked = True
        Me.ctrIp1BlkI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkI2Low.Location = New System.Drawing.Point(108, 228)
        Me.ctrIp1BlkI2Low.Name = "ctrIp1BlkI2Low"
        Me.ctrIp1BlkI2Low.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp1BlkI2Low.TabIndex = 14
        Me.ctrIp1BlkI2Low.Text = "Block I2>"
        Me.ctrIp1BlkI2Low.UseVisualStyleBackColor = True
        '
        'ctrIp1Type
        '
        Me.ctrIp1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp1Type.FormattingEnabled = True
        Me.ctrIp1Type.Location = New System.Drawing.Point(83, 70)
        Me.ctrIp1Type.Name = "ctrIp1Type"
        Me.ctrIp1Type.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp1Type.TabIndex = 2
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(36, 72)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(31, 13)
        Me.Label186.TabIndex = 24
        Me.Label186.Text = "Type"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(20, 112)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(54, 13)
        Me.Label102.TabIndex = 13
        Me.Label102.Text = "Aux Timer"
        Me.Label102.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(19, 140)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(58, 13)
        Me.Label104.TabIndex = 22
        Me.Label104.Text = "TCS Delay"
        Me.Label104.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(145, 112)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(12, 13)
        Me.Label99.TabIndex = 19
        Me.Label99.Text = "s"
        Me.Label99.Visible = False
        '
        'ctrIp1BlkThml
        '
        Me.ctrIp1BlkThml.AutoSize = True
        Me.ctrIp1BlkThml.Checked = True
        Me.ctrIp1BlkThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkThml.Location = New System.Drawing.Point(23, 346)
        Me.ctrIp1BlkThml.Name = "ctrIp1BlkThml"
        Me.ctrIp1BlkThml.Size = New System.Drawing.Size(139, 17)
        Me.ctrIp1BlkThml.TabIndex = 13
        Me.ctrIp1BlkThml.Text = "block Thermal Overload"
        Me.ctrIp1BlkThml.UseVisualStyleBackColor = True
        Me.ctrIp1BlkThml.Visible = False
        '
        'ctrIp1AuxTimer
        '
        Me.ctrIp1AuxTimer.DecimalPlaces = 2
        Me.ctrIp1AuxTimer.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp1AuxTimer.Location = New System.Drawing.Point(83, 110)
        Me.ctrIp1AuxTimer.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrIp1AuxTimer.Name = "ctrIp1AuxTimer"
        Me.ctrIp1AuxTimer.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp1AuxTimer.TabIndex = 3
        Me.ctrIp1AuxTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp1AuxTimer.Visible = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(144, 140)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(12, 13)
        Me.Label106.TabIndex = 23
        Me.Label106.Text = "s"
        Me.Label106.Visible = False
        '
        'ctrIp1RstThml
        '
        Me.ctrIp1RstThml.AutoSize = True
        Me.ctrIp1RstThml.Checked = True
        Me.ctrIp1RstThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1RstThml.Location = New System.Drawing.Point(23, 191)
        Me.ctrIp1RstThml.Name = "ctrIp1RstThml"
        Me.ctrIp1RstThml.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp1RstThml.TabIndex = 6
        Me.ctrIp1RstThml.Text = "Reset Thermal %"
        Me.ctrIp1RstThml.UseVisualStyleBackColor = True
        Me.ctrIp1RstThml.Visible = False
        '
        'ctrIp1TCSDly
        '
        Me.ctrIp1TCSDly.DecimalPlaces = 2
        Me.ctrIp1TCSDly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp1TCSDly.Location = New System.Drawing.Point(83, 138)
        Me.ctrIp1TCSDly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrIp1TCSDly.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp1TCSDly.Name = "ctrIp1TCSDly"
        Me.ctrIp1TCSDly.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp1TCSDly.TabIndex = 4
        Me.ctrIp1TCSDly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp1TCSDly.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp1TCSDly.Visible = False
        '
        'ctrIp1BlkEFHigh
        '
        Me.ctrIp1BlkEFHigh.AutoSize = True
        Me.ctrIp1BlkEFHigh.Checked = True
        Me.ctrIp1BlkEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkEFHigh.Location = New System.Drawing.Point(23, 323)
        Me.ctrIp1BlkEFHigh.Name = "ctrIp1BlkEFHigh"
        Me.ctrIp1BlkEFHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp1BlkEFHigh.TabIndex = 11
        Me.ctrIp1BlkEFHigh.Text = "block Io>>"
        Me.ctrIp1BlkEFHigh.UseVisualStyleBackColor = True
        Me.ctrIp1BlkEFHigh.Visible = False
        '
        'ctrIp1BlkEFLow
        '
        Me.ctrIp1BlkEFLow.AutoSize = True
        Me.ctrIp1BlkEFLow.Checked = True
        Me.ctrIp1BlkEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkEFLow.Location = New System.Drawing.Point(23, 300)
        Me.ctrIp1BlkEFLow.Name = "ctrIp1BlkEFLow"
        Me.ctrIp1BlkEFLow.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp1BlkEFLow.TabIndex = 10
        Me.ctrIp1BlkEFLow.Text = "Block Io>"
        Me.ctrIp1BlkEFLow.UseVisualStyleBackColor = True
        Me.ctrIp1BlkEFLow.Visible = False
        '
        'ctrIp1RstTrip
        '
        Me.ctrIp1RstTrip.AutoSize = True
        Me.ctrIp1RstTrip.Checked = True
        Me.ctrIp1RstTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1RstTrip.Location = New System.Drawing.Point(23, 168)
        Me.ctrIp1RstTrip.Name = "ctrIp1RstTrip"
        Me.ctrIp1RstTrip.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp1RstTrip.TabIndex = 5
        Me.ctrIp1RstTrip.Text = "Reset Trip/Alarm"
        Me.ctrIp1RstTrip.UseVisualStyleBackColor = True
        Me.ctrIp1RstTrip.Visible = False
        '
        'ctrIp1BlkIxHigh
        '
        Me.ctrIp1BlkIxHigh.AutoSize = True
        Me.ctrIp1BlkIxHigh.Checked = True
        Me.ctrIp1BlkIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkIxHigh.Location = New System.Drawing.Point(23, 277)
        Me.ctrIp1BlkIxHigh.Name = "ctrIp1BlkIxHigh"
        Me.ctrIp1BlkIxHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp1BlkIxHigh.TabIndex = 9
        Me.ctrIp1BlkIxHigh.Text = "block I>>>"
        Me.ctrIp1BlkIxHigh.UseVisualStyleBackColor = True
        Me.ctrIp1BlkIxHigh.Visible = False
        '
        'ctrIp1Func
        '
        Me.ctrIp1Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp1Func.FormattingEnabled = True
        Me.ctrIp1Func.Location = New System.Drawing.Point(83, 30)
        Me.ctrIp1Func.Name = "ctrIp1Func"
        Me.ctrIp1Func.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp1Func.TabIndex = 1
        '
        'ctrIp1BlkIHigh
        '
        Me.ctrIp1BlkIHigh.AutoSize = True
        Me.ctrIp1BlkIHigh.Checked = True
        Me.ctrIp1BlkIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkIHigh.Location = New System.Drawing.Point(23, 255)
        Me.ctrIp1BlkIHigh.Name = "ctrIp1BlkIHigh"
        Me.ctrIp1BlkIHigh.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp1BlkIHigh.TabIndex = 8
        Me.ctrIp1BlkIHigh.Text = "Block I>>"
        Me.ctrIp1BlkIHigh.UseVisualStyleBackColor = True
        Me.ctrIp1BlkIHigh.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(20, 32)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 13)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "Function"
        '
        'ctrIp1BlkILow
        '
        Me.ctrIp1BlkILow.AutoSize = True
        Me.ctrIp1BlkILow.Checked = True
        Me.ctrIp1BlkILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp1BlkILow.Location = New System.Drawing.Point(23, 228)
        Me.ctrIp1BlkILow.Name = "ctrIp1BlkILow"
        Me.ctrIp1BlkILow.Size = New System.Drawing.Size(65, 17)
        Me.ctrIp1BlkILow.TabIndex = 7
        Me.ctrIp1BlkILow.Text = "Block I>"
        Me.ctrIp1BlkILow.UseVisualStyleBackColor = True
        Me.ctrIp1BlkILow.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox44)
        Me.TabPage3.Controls.Add(Me.GroupBox31)
        Me.TabPage3.Controls.Add(Me.btnWriteProGrp2Set)
        Me.TabPage3.Controls.Add(Me.GroupBox34)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(974, 460)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Protection Group 2 pg1"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.GroupBox45)
        Me.GroupBox44.Controls.Add(Me.GroupBox46)
        Me.GroupBox44.Location = New System.Drawing.Point(496, 7)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(239, 320)
        Me.GroupBox44.TabIndex = 25
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Negative Sequence Overcurrent"
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.ctrI2LowTMS_G2)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowIDMTCurve_G2)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowDlyType_G2)
        Me.GroupBox45.Controls.Add(Me.Label203)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowDly_G2)
        Me.GroupBox45.Controls.Add(Me.Label204)
        Me.GroupBox45.Controls.Add(Me.Label205)
        Me.GroupBox45.Controls.Add(Me.Label206)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowNo_G2)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowYes_G2)
        Me.GroupBox45.Controls.Add(Me.Label207)
        Me.GroupBox45.Controls.Add(Me.ctrI2LowThreshold_G2)
        Me.GroupBox45.Controls.Add(Me.Label208)
        Me.GroupBox45.Controls.Add(Me.Label209)
        Me.GroupBox45.Controls.Add(Me.Label210)
        Me.GroupBox45.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox45.TabIndex = 3
        Me.GroupBox45.TabStop = False
        '
        'ctrI2LowTMS_G2
        '
        Me.ctrI2LowTMS_G2.DecimalPlaces = 2
        Me.ctrI2LowTMS_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowTMS_G2.Location = New System.Drawing.Point(98, 133)
        Me.ctrI2LowTMS_G2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrI2LowTMS_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowTMS_G2.Name = "ctrI2LowTMS_G2"
        Me.ctrI2LowTMS_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowTMS_G2.TabIndex = 4
        Me.ctrI2LowTMS_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrI2LowTMS_G2.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ctrI2LowIDMTCurve_G2
        '
        Me.ctrI2LowIDMTCurve_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrI2LowIDMTCurve_G2.FormattingEnabled = True
        Me.ctrI2LowIDMTCurve_G2.Location = New System.Drawing.Point(98, 102)
        Me.ctrI2LowIDMTCurve_G2.Name = "ctrI2LowIDMTCurve_G2"
        Me.ctrI2LowIDMTCurve_G2.Size = New System.Drawing.Size(118, 21)
        Me.ctrI2LowIDMTCurve_G2.TabIndex = 3
        '
        'ctrI2LowDlyType_G2
        '
        Me.ctrI2LowDlyType_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrI2LowDlyType_G2.FormattingEnabled = True
        Me.ctrI2LowDlyType_G2.Location = New System.Drawing.Point(98, 72)
        Me.ctrI2LowDlyType_G2.Name = "ctrI2LowDlyType_G2"
        Me.ctrI2LowDlyType_G2.Size = New System.Drawing.Size(97, 21)
        Me.ctrI2LowDlyType_G2.TabIndex = 2
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(160, 165)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(12, 13)
        Me.Label203.TabIndex = 19
        Me.Label203.Text = "s"
        '
        'ctrI2LowDly_G2
        '
        Me.ctrI2LowDly_G2.DecimalPlaces = 2
        Me.ctrI2LowDly_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrI2LowDly_G2.Location = New System.Drawing.Point(98, 163)
        Me.ctrI2LowDly_G2.Name = "ctrI2LowDly_G2"
        Me.ctrI2LowDly_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrI2LowDly_G2.TabIndex = 5
        Me.ctrI2LowDly_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(12, 165)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(25, 13)
        Me.Label204.TabIndex = 13
        Me.Label204.Text = "tI2>"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(12, 135)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(31, 13)
        Me.Label205.TabIndex = 12
        Me.Label205.Text = "ktI2>"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(12, 105)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(83, 13)
        Me.Label206.TabIndex = 11
        Me.Label206.Text = "I2> IDMT Curve"
        '
        'ctrI2LowNo_G2
        '
        Me.ctrI2LowNo_G2.AutoSize = True
        Me.ctrI2LowNo_G2.Location = New System.Drawing.Point(98, 13)
        Me.ctrI2LowNo_G2.Name = "ctrI2LowNo_G2"
        Me.ctrI2LowNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrI2LowNo_G2.TabIndex = 0
        Me.ctrI2LowNo_G2.Text = "No"
        Me.ctrI2LowNo_G2.UseVisualStyleBackColor = True
    End Sub
End Class
