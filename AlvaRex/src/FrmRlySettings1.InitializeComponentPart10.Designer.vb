Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.ctrLED4_IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED4_IxHigh.Name = "ctrLED4_IxHigh"
        Me.ctrLED4_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED4_IxHigh.TabIndex = 7
        Me.ctrLED4_IxHigh.Text = "I>>>"
        Me.ctrLED4_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_tIHigh
        '
        Me.ctrLED4_tIHigh.AutoSize = True
        Me.ctrLED4_tIHigh.Checked = True
        Me.ctrLED4_tIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED4_tIHigh.Name = "ctrLED4_tIHigh"
        Me.ctrLED4_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED4_tIHigh.TabIndex = 6
        Me.ctrLED4_tIHigh.Text = "tI>>"
        Me.ctrLED4_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_IHigh
        '
        Me.ctrLED4_IHigh.AutoSize = True
        Me.ctrLED4_IHigh.Checked = True
        Me.ctrLED4_IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED4_IHigh.Name = "ctrLED4_IHigh"
        Me.ctrLED4_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED4_IHigh.TabIndex = 5
        Me.ctrLED4_IHigh.Text = "I>>"
        Me.ctrLED4_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED4_tILow
        '
        Me.ctrLED4_tILow.AutoSize = True
        Me.ctrLED4_tILow.Checked = True
        Me.ctrLED4_tILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED4_tILow.Name = "ctrLED4_tILow"
        Me.ctrLED4_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED4_tILow.TabIndex = 4
        Me.ctrLED4_tILow.Text = "tI>"
        Me.ctrLED4_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED4_ILow
        '
        Me.ctrLED4_ILow.AutoSize = True
        Me.ctrLED4_ILow.Checked = True
        Me.ctrLED4_ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED4_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED4_ILow.Name = "ctrLED4_ILow"
        Me.ctrLED4_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED4_ILow.TabIndex = 3
        Me.ctrLED4_ILow.Text = "I>"
        Me.ctrLED4_ILow.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.ctrLED3_TCSAlarm)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_RecloserBlock)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_ThmlOLTrip)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_RecloserRun)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_CBFail)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Aux2)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_ThmlOLAlrm)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Input2)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tI2High)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tEFHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Aux1)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tI2Low)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_EFxHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Input4)
        Me.GroupBox51.Controls.Add(Me.ctrLED3No)
        Me.GroupBox51.Controls.Add(Me.ctrLED3Yes)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Input3)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_Input1)
        Me.GroupBox51.Controls.Add(Me.Label231)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tIxHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tEFxHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_EFHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tEFLow)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_EFLow)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_IxHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tIHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_IHigh)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_tILow)
        Me.GroupBox51.Controls.Add(Me.ctrLED3_ILow)
        Me.GroupBox51.Location = New System.Drawing.Point(456, 13)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox51.TabIndex = 3
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "LED 3"
        '
        'ctrLED3_TCSAlarm
        '
        Me.ctrLED3_TCSAlarm.AutoSize = True
        Me.ctrLED3_TCSAlarm.Checked = True
        Me.ctrLED3_TCSAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_TCSAlarm.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED3_TCSAlarm.Name = "ctrLED3_TCSAlarm"
        Me.ctrLED3_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED3_TCSAlarm.TabIndex = 30
        Me.ctrLED3_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED3_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED3_RecloserBlock
        '
        Me.ctrLED3_RecloserBlock.AutoSize = True
        Me.ctrLED3_RecloserBlock.Checked = True
        Me.ctrLED3_RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_RecloserBlock.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED3_RecloserBlock.Name = "ctrLED3_RecloserBlock"
        Me.ctrLED3_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED3_RecloserBlock.TabIndex = 29
        Me.ctrLED3_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED3_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED3_ThmlOLTrip
        '
        Me.ctrLED3_ThmlOLTrip.AutoSize = True
        Me.ctrLED3_ThmlOLTrip.Checked = True
        Me.ctrLED3_ThmlOLTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_ThmlOLTrip.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED3_ThmlOLTrip.Name = "ctrLED3_ThmlOLTrip"
        Me.ctrLED3_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED3_ThmlOLTrip.TabIndex = 26
        Me.ctrLED3_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED3_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED3_RecloserRun
        '
        Me.ctrLED3_RecloserRun.AutoSize = True
        Me.ctrLED3_RecloserRun.Checked = True
        Me.ctrLED3_RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_RecloserRun.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED3_RecloserRun.Name = "ctrLED3_RecloserRun"
        Me.ctrLED3_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED3_RecloserRun.TabIndex = 28
        Me.ctrLED3_RecloserRun.Text = "Recloser Run"
        Me.ctrLED3_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED3_CBFail
        '
        Me.ctrLED3_CBFail.AutoSize = True
        Me.ctrLED3_CBFail.Checked = True
        Me.ctrLED3_CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_CBFail.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED3_CBFail.Name = "ctrLED3_CBFail"
        Me.ctrLED3_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED3_CBFail.TabIndex = 27
        Me.ctrLED3_CBFail.Text = "CB Fail"
        Me.ctrLED3_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED3_Aux2
        '
        Me.ctrLED3_Aux2.AutoSize = True
        Me.ctrLED3_Aux2.Checked = True
        Me.ctrLED3_Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_Aux2.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED3_Aux2.Name = "ctrLED3_Aux2"
        Me.ctrLED3_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED3_Aux2.TabIndex = 22
        Me.ctrLED3_Aux2.Text = "Aux 2"
        Me.ctrLED3_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED3_ThmlOLAlrm
        '
        Me.ctrLED3_ThmlOLAlrm.AutoSize = True
        Me.ctrLED3_ThmlOLAlrm.Checked = True
        Me.ctrLED3_ThmlOLAlrm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_ThmlOLAlrm.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED3_ThmlOLAlrm.Name = "ctrLED3_ThmlOLAlrm"
        Me.ctrLED3_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED3_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED3_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED3_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED3_Input2
        '
        Me.ctrLED3_Input2.AutoSize = True
        Me.ctrLED3_Input2.Checked = True
        Me.ctrLED3_Input2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED3_Input2.Name = "ctrLED3_Input2"
        Me.ctrLED3_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED3_Input2.TabIndex = 18
        Me.ctrLED3_Input2.Text = "Input 2"
        Me.ctrLED3_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED3_tI2High
        '
        Me.ctrLED3_tI2High.AutoSize = True
        Me.ctrLED3_tI2High.Checked = True
        Me.ctrLED3_tI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED3_tI2High.Name = "ctrLED3_tI2High"
        Me.ctrLED3_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED3_tI2High.TabIndex = 16
        Me.ctrLED3_tI2High.Text = "tI2>>"
        Me.ctrLED3_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED3_tEFHigh
        '
        Me.ctrLED3_tEFHigh.AutoSize = True
        Me.ctrLED3_tEFHigh.Checked = True
        Me.ctrLED3_tEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED3_tEFHigh.Name = "ctrLED3_tEFHigh"
        Me.ctrLED3_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED3_tEFHigh.TabIndex = 12
        Me.ctrLED3_tEFHigh.Text = "tIo>>"
        Me.ctrLED3_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_Aux1
        '
        Me.ctrLED3_Aux1.AutoSize = True
        Me.ctrLED3_Aux1.Checked = True
        Me.ctrLED3_Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_Aux1.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED3_Aux1.Name = "ctrLED3_Aux1"
        Me.ctrLED3_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED3_Aux1.TabIndex = 21
        Me.ctrLED3_Aux1.Text = "Aux 1"
        Me.ctrLED3_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED3_tI2Low
        '
        Me.ctrLED3_tI2Low.AutoSize = True
        Me.ctrLED3_tI2Low.Checked = True
        Me.ctrLED3_tI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED3_tI2Low.Name = "ctrLED3_tI2Low"
        Me.ctrLED3_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED3_tI2Low.TabIndex = 15
        Me.ctrLED3_tI2Low.Text = "tI2>"
        Me.ctrLED3_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED3_EFxHigh
        '
        Me.ctrLED3_EFxHigh.AutoSize = True
        Me.ctrLED3_EFxHigh.Checked = True
        Me.ctrLED3_EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED3_EFxHigh.Name = "ctrLED3_EFxHigh"
        Me.ctrLED3_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED3_EFxHigh.TabIndex = 13
        Me.ctrLED3_EFxHigh.Text = "Io>>>"
        Me.ctrLED3_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_Input4
        '
        Me.ctrLED3_Input4.AutoSize = True
        Me.ctrLED3_Input4.Location = New System.Drawing.Point(106, 346)
        Me.ctrLED3_Input4.Name = "ctrLED3_Input4"
        Me.ctrLED3_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED3_Input4.TabIndex = 20
        Me.ctrLED3_Input4.Text = "Input 4"
        Me.ctrLED3_Input4.UseVisualStyleBackColor = True
        Me.ctrLED3_Input4.Visible = False
        '
        'ctrLED3No
        '
        Me.ctrLED3No.AutoSize = True
        Me.ctrLED3No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED3No.Name = "ctrLED3No"
        Me.ctrLED3No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED3No.TabIndex = 1
        Me.ctrLED3No.Text = "No"
        Me.ctrLED3No.UseVisualStyleBackColor = True
        '
        'ctrLED3Yes
        '
        Me.ctrLED3Yes.AutoSize = True
        Me.ctrLED3Yes.Checked = True
        Me.ctrLED3Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED3Yes.Name = "ctrLED3Yes"
        Me.ctrLED3Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED3Yes.TabIndex = 2
        Me.ctrLED3Yes.TabStop = True
        Me.ctrLED3Yes.Text = "Yes"
        Me.ctrLED3Yes.UseVisualStyleBackColor = True
        '
        'ctrLED3_Input3
        '
        Me.ctrLED3_Input3.AutoSize = True
        Me.ctrLED3_Input3.Location = New System.Drawing.Point(106, 323)
        Me.ctrLED3_Input3.Name = "ctrLED3_Input3"
        Me.ctrLED3_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED3_Input3.TabIndex = 19
        Me.ctrLED3_Input3.Text = "Input 3"
        Me.ctrLED3_Input3.UseVisualStyleBackColor = True
        Me.ctrLED3_Input3.Visible = False
        '
        'ctrLED3_Input1
        '
        Me.ctrLED3_Input1.AutoSize = True
        Me.ctrLED3_Input1.Checked = True
        Me.ctrLED3_Input1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED3_Input1.Name = "ctrLED3_Input1"
        Me.ctrLED3_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED3_Input1.TabIndex = 17
        Me.ctrLED3_Input1.Text = "Input 1"
        Me.ctrLED3_Input1.UseVisualStyleBackColor = True
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(13, 27)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(46, 13)
        Me.Label231.TabIndex = 30
        Me.Label231.Text = "Enable?"
        '
        'ctrLED3_tIxHigh
        '
        Me.ctrLED3_tIxHigh.AutoSize = True
        Me.ctrLED3_tIxHigh.Checked = True
        Me.ctrLED3_tIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED3_tIxHigh.Name = "ctrLED3_tIxHigh"
        Me.ctrLED3_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED3_tIxHigh.TabIndex = 8
        Me.ctrLED3_tIxHigh.Text = "tI>>>"
        Me.ctrLED3_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_tEFxHigh
        '
        Me.ctrLED3_tEFxHigh.AutoSize = True
        Me.ctrLED3_tEFxHigh.Checked = True
        Me.ctrLED3_tEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED3_tEFxHigh.Name = "ctrLED3_tEFxHigh"
        Me.ctrLED3_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED3_tEFxHigh.TabIndex = 14
        Me.ctrLED3_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED3_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_EFHigh
        '
        Me.ctrLED3_EFHigh.AutoSize = True
        Me.ctrLED3_EFHigh.Checked = True
        Me.ctrLED3_EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED3_EFHigh.Name = "ctrLED3_EFHigh"
        Me.ctrLED3_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED3_EFHigh.TabIndex = 11
        Me.ctrLED3_EFHigh.Text = "Io>>"
        Me.ctrLED3_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_tEFLow
        '
        Me.ctrLED3_tEFLow.AutoSize = True
        Me.ctrLED3_tEFLow.Checked = True
        Me.ctrLED3_tEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED3_tEFLow.Name = "ctrLED3_tEFLow"
        Me.ctrLED3_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED3_tEFLow.TabIndex = 10
        Me.ctrLED3_tEFLow.Text = "tIo>"
        Me.ctrLED3_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED3_EFLow
        '
        Me.ctrLED3_EFLow.AutoSize = True
        Me.ctrLED3_EFLow.Checked = True
        Me.ctrLED3_EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED3_EFLow.Name = "ctrLED3_EFLow"
        Me.ctrLED3_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED3_EFLow.TabIndex = 9
        Me.ctrLED3_EFLow.Text = "Io>"
        Me.ctrLED3_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED3_IxHigh
        '
        Me.ctrLED3_IxHigh.AutoSize = True
        Me.ctrLED3_IxHigh.Checked = True
        Me.ctrLED3_IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED3_IxHigh.Name = "ctrLED3_IxHigh"
        Me.ctrLED3_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED3_IxHigh.TabIndex = 7
        Me.ctrLED3_IxHigh.Text = "I>>>"
        Me.ctrLED3_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_tIHigh
        '
        Me.ctrLED3_tIHigh.AutoSize = True
        Me.ctrLED3_tIHigh.Checked = True
        Me.ctrLED3_tIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED3_tIHigh.Name = "ctrLED3_tIHigh"
        Me.ctrLED3_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED3_tIHigh.TabIndex = 6
        Me.ctrLED3_tIHigh.Text = "tI>>"
        Me.ctrLED3_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_IHigh
        '
        Me.ctrLED3_IHigh.AutoSize = True
        Me.ctrLED3_IHigh.Checked = True
        Me.ctrLED3_IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED3_IHigh.Name = "ctrLED3_IHigh"
        Me.ctrLED3_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED3_IHigh.TabIndex = 5
        Me.ctrLED3_IHigh.Text = "I>>"
        Me.ctrLED3_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED3_tILow
        '
        Me.ctrLED3_tILow.AutoSize = True
        Me.ctrLED3_tILow.Checked = True
        Me.ctrLED3_tILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED3_tILow.Name = "ctrLED3_tILow"
        Me.ctrLED3_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED3_tILow.TabIndex = 4
        Me.ctrLED3_tILow.Text = "tI>"
        Me.ctrLED3_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED3_ILow
        '
        Me.ctrLED3_ILow.AutoSize = True
        Me.ctrLED3_ILow.Checked = True
        Me.ctrLED3_ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED3_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED3_ILow.Name = "ctrLED3_ILow"
        Me.ctrLED3_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED3_ILow.TabIndex = 3
        Me.ctrLED3_ILow.Text = "I>"
        Me.ctrLED3_ILow.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.ctrLED2_TCSAlarm)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_RecloserBlock)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_ThmlOLTrip)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_RecloserRun)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_CBFail)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Aux2)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_ThmlOLAlrm)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Input2)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tI2High)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tEFHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Aux1)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tI2Low)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_EFxHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2No)
        Me.GroupBox50.Controls.Add(Me.ctrLED2Yes)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Input1)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Input4)
        Me.GroupBox50.Controls.Add(Me.Label230)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tIxHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_Input3)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tEFxHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_EFHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tEFLow)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_EFLow)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_IxHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tIHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_IHigh)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_tILow)
        Me.GroupBox50.Controls.Add(Me.ctrLED2_ILow)
        Me.GroupBox50.Location = New System.Drawing.Point(234, 13)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox50.TabIndex = 2
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "LED 2"
        '
        'ctrLED2_TCSAlarm
        '
        Me.ctrLED2_TCSAlarm.AutoSize = True
        Me.ctrLED2_TCSAlarm.Checked = True
        Me.ctrLED2_TCSAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_TCSAlarm.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED2_TCSAlarm.Name = "ctrLED2_TCSAlarm"
        Me.ctrLED2_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED2_TCSAlarm.TabIndex = 30
        Me.ctrLED2_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED2_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED2_RecloserBlock
        '
        Me.ctrLED2_RecloserBlock.AutoSize = True
        Me.ctrLED2_RecloserBlock.Checked = True
        Me.ctrLED2_RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_RecloserBlock.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED2_RecloserBlock.Name = "ctrLED2_RecloserBlock"
        Me.ctrLED2_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED2_RecloserBlock.TabIndex = 29
        Me.ctrLED2_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED2_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED2_ThmlOLTrip
        '
        Me.ctrLED2_ThmlOLTrip.AutoSize = True
        Me.ctrLED2_ThmlOLTrip.Checked = True
        Me.ctrLED2_ThmlOLTrip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_ThmlOLTrip.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED2_ThmlOLTrip.Name = "ctrLED2_ThmlOLTrip"
        Me.ctrLED2_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED2_ThmlOLTrip.TabIndex = 26
        Me.ctrLED2_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED2_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED2_RecloserRun
        '
        Me.ctrLED2_RecloserRun.AutoSize = True
        Me.ctrLED2_RecloserRun.Checked = True
        Me.ctrLED2_RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_RecloserRun.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED2_RecloserRun.Name = "ctrLED2_RecloserRun"
        Me.ctrLED2_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED2_RecloserRun.TabIndex = 28
        Me.ctrLED2_RecloserRun.Text = "Recloser Run"
        Me.ctrLED2_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED2_CBFail
        '
        Me.ctrLED2_CBFail.AutoSize = True
        Me.ctrLED2_CBFail.Checked = True
        Me.ctrLED2_CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_CBFail.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED2_CBFail.Name = "ctrLED2_CBFail"
        Me.ctrLED2_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED2_CBFail.TabIndex = 27
        Me.ctrLED2_CBFail.Text = "CB Fail"
        Me.ctrLED2_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED2_Aux2
        '
        Me.ctrLED2_Aux2.AutoSize = True
        Me.ctrLED2_Aux2.Checked = True
        Me.ctrLED2_Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_Aux2.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED2_Aux2.Name = "ctrLED2_Aux2"
        Me.ctrLED2_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED2_Aux2.TabIndex = 22
        Me.ctrLED2_Aux2.Text = "Aux 2"
        Me.ctrLED2_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED2_ThmlOLAlrm
        '
        Me.ctrLED2_ThmlOLAlrm.AutoSize = True
        Me.ctrLED2_ThmlOLAlrm.Checked = True
        Me.ctrLED2_ThmlOLAlrm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_ThmlOLAlrm.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED2_ThmlOLAlrm.Name = "ctrLED2_ThmlOLAlrm"
        Me.ctrLED2_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED2_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED2_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED2_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED2_Input2
        '
        Me.ctrLED2_Input2.AutoSize = True
        Me.ctrLED2_Input2.Checked = True
        Me.ctrLED2_Input2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED2_Input2.Name = "ctrLED2_Input2"
        Me.ctrLED2_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED2_Input2.TabIndex = 18
        Me.ctrLED2_Input2.Text = "Input 2"
        Me.ctrLED2_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED2_tI2High
        '
        Me.ctrLED2_tI2High.AutoSize = True
        Me.ctrLED2_tI2High.Checked = True
        Me.ctrLED2_tI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED2_tI2High.Name = "ctrLED2_tI2High"
        Me.ctrLED2_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED2_tI2High.TabIndex = 16
        Me.ctrLED2_tI2High.Text = "tI2>>"
        Me.ctrLED2_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED2_tEFHigh
        '
        Me.ctrLED2_tEFHigh.AutoSize = True
        Me.ctrLED2_tEFHigh.Checked = True
        Me.ctrLED2_tEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED2_tEFHigh.Name = "ctrLED2_tEFHigh"
        Me.ctrLED2_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED2_tEFHigh.TabIndex = 12
        Me.ctrLED2_tEFHigh.Text = "tIo>>"
        Me.ctrLED2_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_Aux1
        '
        Me.ctrLED2_Aux1.AutoSize = True
        Me.ctrLED2_Aux1.Checked = True
        Me.ctrLED2_Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_Aux1.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED2_Aux1.Name = "ctrLED2_Aux1"
        Me.ctrLED2_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED2_Aux1.TabIndex = 21
        Me.ctrLED2_Aux1.Text = "Aux 1"
        Me.ctrLED2_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED2_tI2Low
        '
        Me.ctrLED2_tI2Low.AutoSize = True
        Me.ctrLED2_tI2Low.Checked = True
        Me.ctrLED2_tI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED2_tI2Low.Name = "ctrLED2_tI2Low"
        Me.ctrLED2_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED2_tI2Low.TabIndex = 15
        Me.ctrLED2_tI2Low.Text = "tI2>"
        Me.ctrLED2_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED2_EFxHigh
        '
        Me.ctrLED2_EFxHigh.AutoSize = True
        Me.ctrLED2_EFxHigh.Checked = True
        Me.ctrLED2_EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED2_EFxHigh.Name = "ctrLED2_EFxHigh"
        Me.ctrLED2_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED2_EFxHigh.TabIndex = 13
        Me.ctrLED2_EFxHigh.Text = "Io>>>"
        Me.ctrLED2_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2No
        '
        Me.ctrLED2No.AutoSize = True
        Me.ctrLED2No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED2No.Name = "ctrLED2No"
        Me.ctrLED2No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED2No.TabIndex = 1
        Me.ctrLED2No.Text = "No"
        Me.ctrLED2No.UseVisualStyleBackColor = True
        '
        'ctrLED2Yes
        '
        Me.ctrLED2Yes.AutoSize = True
        Me.ctrLED2Yes.Checked = True
        Me.ctrLED2Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED2Yes.Name = "ctrLED2Yes"
        Me.ctrLED2Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED2Yes.TabIndex = 2
        Me.ctrLED2Yes.TabStop = True
        Me.ctrLED2Yes.Text = "Yes"
        Me.ctrLED2Yes.UseVisualStyleBackColor = True
        '
        'ctrLED2_Input1
        '
        Me.ctrLED2_Input1.AutoSize = True
        Me.ctrLED2_Input1.Checked = True
        Me.ctrLED2_Input1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED2_Input1.Name = "ctrLED2_Input1"
        Me.ctrLED2_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED2_Input1.TabIndex = 17
        Me.ctrLED2_Input1.Text = "Input 1"
        Me.ctrLED2_Input1.UseVisualStyleBackColor = True
        '
        'ctrLED2_Input4
        '
        Me.ctrLED2_Input4.AutoSize = True
        Me.ctrLED2_Input4.Location = New System.Drawing.Point(102, 346)
        Me.ctrLED2_Input4.Name = "ctrLED2_Input4"
        Me.ctrLED2_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED2_Input4.TabIndex = 20
        Me.ctrLED2_Input4.Text = "Input 4"
        Me.ctrLED2_Input4.UseVisualStyleBackColor = True
        Me.ctrLED2_Input4.Visible = False
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(13, 27)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(46, 13)
        Me.Label230.TabIndex = 30
        Me.Label230.Text = "Enable?"
        '
        'ctrLED2_tIxHigh
        '
        Me.ctrLED2_tIxHigh.AutoSize = True
        Me.ctrLED2_tIxHigh.Checked = True
        Me.ctrLED2_tIxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED2_tIxHigh.Name = "ctrLED2_tIxHigh"
        Me.ctrLED2_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED2_tIxHigh.TabIndex = 8
        Me.ctrLED2_tIxHigh.Text = "tI>>>"
        Me.ctrLED2_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_Input3
        '
        Me.ctrLED2_Input3.AutoSize = True
        Me.ctrLED2_Input3.Location = New System.Drawing.Point(102, 323)
        Me.ctrLED2_Input3.Name = "ctrLED2_Input3"
        Me.ctrLED2_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED2_Input3.TabIndex = 19
        Me.ctrLED2_Input3.Text = "Input 3"
        Me.ctrLED2_Input3.UseVisualStyleBackColor = True
        Me.ctrLED2_Input3.Visible = False
        '
        'ctrLED2_tEFxHigh
        '
        Me.ctrLED2_tEFxHigh.AutoSize = True
        Me.ctrLED2_tEFxHigh.Checked = True
        Me.ctrLED2_tEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED2_tEFxHigh.Name = "ctrLED2_tEFxHigh"
        Me.ctrLED2_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED2_tEFxHigh.TabIndex = 14
        Me.ctrLED2_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED2_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_EFHigh
        '
        Me.ctrLED2_EFHigh.AutoSize = True
        Me.ctrLED2_EFHigh.Checked = True
        Me.ctrLED2_EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED2_EFHigh.Name = "ctrLED2_EFHigh"
        Me.ctrLED2_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED2_EFHigh.TabIndex = 11
        Me.ctrLED2_EFHigh.Text = "Io>>"
        Me.ctrLED2_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_tEFLow
        '
        Me.ctrLED2_tEFLow.AutoSize = True
        Me.ctrLED2_tEFLow.Checked = True
        Me.ctrLED2_tEFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED2_tEFLow.Name = "ctrLED2_tEFLow"
        Me.ctrLED2_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED2_tEFLow.TabIndex = 10
        Me.ctrLED2_tEFLow.Text = "tIo>"
        Me.ctrLED2_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED2_EFLow
        '
        Me.ctrLED2_EFLow.AutoSize = True
        Me.ctrLED2_EFLow.Checked = True
        Me.ctrLED2_EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED2_EFLow.Name = "ctrLED2_EFLow"
        Me.ctrLED2_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED2_EFLow.TabIndex = 9
        Me.ctrLED2_EFLow.Text = "Io>"
        Me.ctrLED2_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED2_IxHigh
        '
        Me.ctrLED2_IxHigh.AutoSize = True
        Me.ctrLED2_IxHigh.Checked = True
        Me.ctrLED2_IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED2_IxHigh.Name = "ctrLED2_IxHigh"
        Me.ctrLED2_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED2_IxHigh.TabIndex = 7
        Me.ctrLED2_IxHigh.Text = "I>>>"
        Me.ctrLED2_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_tIHigh
        '
        Me.ctrLED2_tIHigh.AutoSize = True
        Me.ctrLED2_tIHigh.Checked = True
        Me.ctrLED2_tIHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED2_tIHigh.Name = "ctrLED2_tIHigh"
        Me.ctrLED2_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED2_tIHigh.TabIndex = 6
        Me.ctrLED2_tIHigh.Text = "tI>>"
        Me.ctrLED2_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_IHigh
        '
        Me.ctrLED2_IHigh.AutoSize = True
        Me.ctrLED2_IHigh.Checked = True
        Me.ctrLED2_IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED2_IHigh.Name = "ctrLED2_IHigh"
        Me.ctrLED2_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED2_IHigh.TabIndex = 5
        Me.ctrLED2_IHigh.Text = "I>>"
        Me.ctrLED2_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED2_tILow
        '
        Me.ctrLED2_tILow.AutoSize = True
        Me.ctrLED2_tILow.Checked = True
        Me.ctrLED2_tILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED2_tILow.Name = "ctrLED2_tILow"
        Me.ctrLED2_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED2_tILow.TabIndex = 4
        Me.ctrLED2_tILow.Text = "tI>"
        Me.ctrLED2_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED2_ILow
        '
        Me.ctrLED2_ILow.AutoSize = True
        Me.ctrLED2_ILow.Checked = True
        Me.ctrLED2_ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrLED2_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED2_ILow.Name = "ctrLED2_ILow"
        Me.ctrLED2_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED2_ILow.TabIndex = 3
        Me.ctrLED2_ILow.Text = "I>"
        Me.ctrLED2_ILow.UseVisualStyleBackColor = True
        '
        'ctrLED4_Aux4
        '
        Me.ctrLED4_Aux4.AutoSize = True
        Me.ctrLED4_Aux4.Location = New System.Drawing.Point(766, 420)
        Me.ctrLED4_Aux4.Name = "ctrLED4_Aux4"
        Me.ctrLED4_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED4_Aux4.TabIndex = 24
        Me.ctrLED4_Aux4.Text = "Aux 4"
        Me.ctrLED4_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED4_Aux4.Visible = False
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.ctrLED1_TCSAlarm)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_RecloserBlock)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_ThmlOLTrip)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_RecloserRun)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_CBFail)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Aux2)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_ThmlOLAlrm)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Input3)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Input2)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Input4)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tI2High)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tEFHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Aux1)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tI2Low)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_EFxHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1No)
        Me.GroupBox49.Controls.Add(Me.ctrLED1Yes)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_Input1)
        Me.GroupBox49.Controls.Add(Me.Label229)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tIxHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tEFxHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_EFHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tEFLow)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_EFLow)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_IxHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tIHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_IHigh)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_tILow)
        Me.GroupBox49.Controls.Add(Me.ctrLED1_ILow)
        Me.GroupBox49.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox49.TabIndex = 1
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "LED 1"
        '
        'ctrLED1_TCSAlarm
        '
        Me.ctrLED1_TCSAlarm.AutoSize = True
        Me.ctrLED1_TCSAlarm.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED1_TCSAlarm.Name = "ctrLED1_TCSAlarm"
        Me.ctrLED1_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED1_TCSAlarm.TabIndex = 30
        Me.ctrLED1_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED1_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED1_RecloserBlock
        '
        Me.ctrLED1_RecloserBlock.AutoSize = True
        Me.ctrLED1_RecloserBlock.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED1_RecloserBlock.Name = "ctrLED1_RecloserBlock"
        Me.ctrLED1_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED1_RecloserBlock.TabIndex = 29
        Me.ctrLED1_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED1_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED1_ThmlOLTrip
        '
        Me.ctrLED1_ThmlOLTrip.AutoSize = True
        Me.ctrLED1_ThmlOLTrip.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED1_ThmlOLTrip.Name = "ctrLED1_ThmlOLTrip"
        Me.ctrLED1_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED1_ThmlOLTrip.TabIndex = 26
        Me.ctrLED1_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED1_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED1_RecloserRun
        '
        Me.ctrLED1_RecloserRun.AutoSize = True
        Me.ctrLED1_RecloserRun.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED1_RecloserRun.Name = "ctrLED1_RecloserRun"
        Me.ctrLED1_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED1_RecloserRun.TabIndex = 28
        Me.ctrLED1_RecloserRun.Text = "Recloser Run"
        Me.ctrLED1_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED1_CBFail
        '
        Me.ctrLED1_CBFail.AutoSize = True
        Me.ctrLED1_CBFail.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED1_CBFail.Name = "ctrLED1_CBFail"
        Me.ctrLED1_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED1_CBFail.TabIndex = 27
        Me.ctrLED1_CBFail.Text = "CB Fail"
        Me.ctrLED1_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED1_Aux2
        '
        Me.ctrLED1_Aux2.AutoSize = True
        Me.ctrLED1_Aux2.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED1_Aux2.Name = "ctrLED1_Aux2"
        Me.ctrLED1_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED1_Aux2.TabIndex = 22
        Me.ctrLED1_Aux2.Text = "Aux 2"
        Me.ctrLED1_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED1_ThmlOLAlrm
        '
        Me.ctrLED1_ThmlOLAlrm.AutoSize = True
        Me.ctrLED1_ThmlOLAlrm.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED1_ThmlOLAlrm.Name = "ctrLED1_ThmlOLAlrm"
        Me.ctrLED1_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED1_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED1_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED1_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED1_Input3
        '
        Me.ctrLED1_Input3.AutoSize = True
        Me.ctrLED1_Input3.Location = New System.Drawing.Point(94, 323)
        Me.ctrLED1_Input3.Name = "ctrLED1_Input3"
        Me.ctrLED1_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED1_Input3.TabIndex = 19
        Me.ctrLED1_Input3.Text = "Input 3"
        Me.ctrLED1_Input3.UseVisualStyleBackColor = True
        Me.ctrLED1_Input3.Visible = False
        '
        'ctrLED1_Input2
        '
        Me.ctrLED1_Input2.AutoSize = True
        Me.ctrLED1_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED1_Input2.Name = "ctrLED1_Input2"
        Me.ctrLED1_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED1_Input2.TabIndex = 18
        Me.ctrLED1_Input2.Text = "Input 2"
        Me.ctrLED1_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED1_Input4
        '
        Me.ctrLED1_Input4.AutoSize = True
        Me.ctrLED1_Input4.Location = New System.Drawing.Point(94, 346)
        Me.ctrLED1_Input4.Name = "ctrLED1_Input4"
        Me.ctrLED1_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED1_Input4.TabIndex = 20
        Me.ctrLED1_Input4.Text = "Input 4"
        Me.ctrLED1_Input4.UseVisualStyleBackColor = True
        Me.ctrLED1_Input4.Visible = False
        '
        'ctrLED1_tI2High
        '
        Me.ctrLED1_tI2High.AutoSize = True
        Me.ctrLED1_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED1_tI2High.Name = "ctrLED1_tI2High"
        Me.ctrLED1_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED1_tI2High.TabIndex = 16
        Me.ctrLED1_tI2High.Text = "tI2>>"
        Me.ctrLED1_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED1_tEFHigh
        '
        Me.ctrLED1_tEFHigh.AutoSize = True
        Me.ctrLED1_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED1_tEFHigh.Name = "ctrLED1_tEFHigh"
        Me.ctrLED1_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED1_tEFHigh.TabIndex = 12
        Me.ctrLED1_tEFHigh.Text = "tIo>>"
        Me.ctrLED1_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_Aux1
        '
        Me.ctrLED1_Aux1.AutoSize = True
        Me.ctrLED1_Aux1.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED1_Aux1.Name = "ctrLED1_Aux1"
        Me.ctrLED1_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED1_Aux1.TabIndex = 21
        Me.ctrLED1_Aux1.Text = "Aux 1"
        Me.ctrLED1_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED1_tI2Low
        '
        Me.ctrLED1_tI2Low.AutoSize = True
        Me.ctrLED1_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED1_tI2Low.Name = "ctrLED1_tI2Low"
        Me.ctrLED1_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED1_tI2Low.TabIndex = 15
        Me.ctrLED1_tI2Low.Text = "tI2>"
        Me.ctrLED1_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED1_EFxHigh
        '
        Me.ctrLED1_EFxHigh.AutoSize = True
        Me.ctrLED1_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED1_EFxHigh.Name = "ctrLED1_EFxHigh"
        Me.ctrLED1_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED1_EFxHigh.TabIndex = 13
        Me.ctrLED1_EFxHigh.Text = "Io>>>"
        Me.ctrLED1_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1No
        '
        Me.ctrLED1No.AutoSize = True
        Me.ctrLED1No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED1No.Name = "ctrLED1No"
        Me.ctrLED1No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED1No.TabIndex = 1
        Me.ctrLED1No.Text = "No"
        Me.ctrLED1No.UseVisualStyleBackColor = True
        '
        'ctrLED1Yes
        '
        Me.ctrLED1Yes.AutoSize = True
        Me.ctrLED1Yes.Checked = True
        Me.ctrLED1Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED1Yes.Name = "ctrLED1Yes"
        Me.ctrLED1Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED1Yes.TabIndex = 2
        Me.ctrLED1Yes.TabStop = True
        Me.ctrLED1Yes.Text = "Yes"
        Me.ctrLED1Yes.UseVisualStyleBackColor = True
        '
        'ctrLED1_Input1
        '
        Me.ctrLED1_Input1.AutoSize = True
        Me.ctrLED1_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED1_Input1.Name = "ctrLED1_Input1"
        Me.ctrLED1_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED1_Input1.TabIndex = 17
        Me.ctrLED1_Input1.Text = "Input 1"
        Me.ctrLED1_Input1.UseVisualStyleBackColor = True
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(13, 27)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(46, 13)
        Me.Label229.TabIndex = 30
        Me.Label229.Text = "Enable?"
        '
        'ctrLED1_tIxHigh
        '
        Me.ctrLED1_tIxHigh.AutoSize = True
        Me.ctrLED1_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED1_tIxHigh.Name = "ctrLED1_tIxHigh"
        Me.ctrLED1_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED1_tIxHigh.TabIndex = 8
        Me.ctrLED1_tIxHigh.Text = "tI>>>"
        Me.ctrLED1_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_tEFxHigh
        '
        Me.ctrLED1_tEFxHigh.AutoSize = True
        Me.ctrLED1_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED1_tEFxHigh.Name = "ctrLED1_tEFxHigh"
        Me.ctrLED1_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED1_tEFxHigh.TabIndex = 14
        Me.ctrLED1_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED1_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_EFHigh
        '
        Me.ctrLED1_EFHigh.AutoSize = True
        Me.ctrLED1_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED1_EFHigh.Name = "ctrLED1_EFHigh"
        Me.ctrLED1_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED1_EFHigh.TabIndex = 11
        Me.ctrLED1_EFHigh.Text = "Io>>"
        Me.ctrLED1_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_tEFLow
        '
        Me.ctrLED1_tEFLow.AutoSize = True
        Me.ctrLED1_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED1_tEFLow.Name = "ctrLED1_tEFLow"
        Me.ctrLED1_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED1_tEFLow.TabIndex = 10
        Me.ctrLED1_tEFLow.Text = "tIo>"
        Me.ctrLED1_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED1_EFLow
        '
        Me.ctrLED1_EFLow.AutoSize = True
        Me.ctrLED1_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED1_EFLow.Name = "ctrLED1_EFLow"
        Me.ctrLED1_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED1_EFLow.TabIndex = 9
    End Sub
End Class
