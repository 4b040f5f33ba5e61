Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.ctrLED1_EFLow.Text = "Io>"
        Me.ctrLED1_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED1_IxHigh
        '
        Me.ctrLED1_IxHigh.AutoSize = True
        Me.ctrLED1_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED1_IxHigh.Name = "ctrLED1_IxHigh"
        Me.ctrLED1_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED1_IxHigh.TabIndex = 7
        Me.ctrLED1_IxHigh.Text = "I>>>"
        Me.ctrLED1_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_tIHigh
        '
        Me.ctrLED1_tIHigh.AutoSize = True
        Me.ctrLED1_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED1_tIHigh.Name = "ctrLED1_tIHigh"
        Me.ctrLED1_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED1_tIHigh.TabIndex = 6
        Me.ctrLED1_tIHigh.Text = "tI>>"
        Me.ctrLED1_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_IHigh
        '
        Me.ctrLED1_IHigh.AutoSize = True
        Me.ctrLED1_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED1_IHigh.Name = "ctrLED1_IHigh"
        Me.ctrLED1_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED1_IHigh.TabIndex = 5
        Me.ctrLED1_IHigh.Text = "I>>"
        Me.ctrLED1_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED1_tILow
        '
        Me.ctrLED1_tILow.AutoSize = True
        Me.ctrLED1_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED1_tILow.Name = "ctrLED1_tILow"
        Me.ctrLED1_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED1_tILow.TabIndex = 4
        Me.ctrLED1_tILow.Text = "tI>"
        Me.ctrLED1_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED1_ILow
        '
        Me.ctrLED1_ILow.AutoSize = True
        Me.ctrLED1_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED1_ILow.Name = "ctrLED1_ILow"
        Me.ctrLED1_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED1_ILow.TabIndex = 3
        Me.ctrLED1_ILow.Text = "I>"
        Me.ctrLED1_ILow.UseVisualStyleBackColor = True
        '
        'ctrLED3_Aux4
        '
        Me.ctrLED3_Aux4.AutoSize = True
        Me.ctrLED3_Aux4.Location = New System.Drawing.Point(583, 420)
        Me.ctrLED3_Aux4.Name = "ctrLED3_Aux4"
        Me.ctrLED3_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED3_Aux4.TabIndex = 24
        Me.ctrLED3_Aux4.Text = "Aux 4"
        Me.ctrLED3_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED3_Aux4.Visible = False
        '
        'ctrLED4_Aux3
        '
        Me.ctrLED4_Aux3.AutoSize = True
        Me.ctrLED4_Aux3.Location = New System.Drawing.Point(766, 398)
        Me.ctrLED4_Aux3.Name = "ctrLED4_Aux3"
        Me.ctrLED4_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED4_Aux3.TabIndex = 23
        Me.ctrLED4_Aux3.Text = "Aux 3"
        Me.ctrLED4_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED4_Aux3.Visible = False
        '
        'ctrLED2_Aux4
        '
        Me.ctrLED2_Aux4.AutoSize = True
        Me.ctrLED2_Aux4.Location = New System.Drawing.Point(359, 420)
        Me.ctrLED2_Aux4.Name = "ctrLED2_Aux4"
        Me.ctrLED2_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED2_Aux4.TabIndex = 24
        Me.ctrLED2_Aux4.Text = "Aux 4"
        Me.ctrLED2_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED2_Aux4.Visible = False
        '
        'ctrLED3_Aux3
        '
        Me.ctrLED3_Aux3.AutoSize = True
        Me.ctrLED3_Aux3.Location = New System.Drawing.Point(583, 398)
        Me.ctrLED3_Aux3.Name = "ctrLED3_Aux3"
        Me.ctrLED3_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED3_Aux3.TabIndex = 23
        Me.ctrLED3_Aux3.Text = "Aux 3"
        Me.ctrLED3_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED3_Aux3.Visible = False
        '
        'ctrLED1_Aux4
        '
        Me.ctrLED1_Aux4.AutoSize = True
        Me.ctrLED1_Aux4.Location = New System.Drawing.Point(151, 420)
        Me.ctrLED1_Aux4.Name = "ctrLED1_Aux4"
        Me.ctrLED1_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED1_Aux4.TabIndex = 24
        Me.ctrLED1_Aux4.Text = "Aux 4"
        Me.ctrLED1_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED1_Aux4.Visible = False
        '
        'ctrLED2_Aux3
        '
        Me.ctrLED2_Aux3.AutoSize = True
        Me.ctrLED2_Aux3.Location = New System.Drawing.Point(359, 398)
        Me.ctrLED2_Aux3.Name = "ctrLED2_Aux3"
        Me.ctrLED2_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED2_Aux3.TabIndex = 23
        Me.ctrLED2_Aux3.Text = "Aux 3"
        Me.ctrLED2_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED2_Aux3.Visible = False
        '
        'ctrLED1_Aux3
        '
        Me.ctrLED1_Aux3.AutoSize = True
        Me.ctrLED1_Aux3.Location = New System.Drawing.Point(151, 398)
        Me.ctrLED1_Aux3.Name = "ctrLED1_Aux3"
        Me.ctrLED1_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED1_Aux3.TabIndex = 23
        Me.ctrLED1_Aux3.Text = "Aux 3"
        Me.ctrLED1_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED1_Aux3.Visible = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.ctrLED8_Aux4)
        Me.TabPage9.Controls.Add(Me.ctrLED7_Aux4)
        Me.TabPage9.Controls.Add(Me.ctrLED8_Aux3)
        Me.TabPage9.Controls.Add(Me.ctrLED6_Aux4)
        Me.TabPage9.Controls.Add(Me.ctrLED7_Aux3)
        Me.TabPage9.Controls.Add(Me.ctrLED5_Aux4)
        Me.TabPage9.Controls.Add(Me.ctrLED6_Aux3)
        Me.TabPage9.Controls.Add(Me.ctrLED5_Aux3)
        Me.TabPage9.Controls.Add(Me.GroupBox60)
        Me.TabPage9.Controls.Add(Me.GroupBox61)
        Me.TabPage9.Controls.Add(Me.GroupBox62)
        Me.TabPage9.Controls.Add(Me.GroupBox63)
        Me.TabPage9.Controls.Add(Me.btnWriteLED58Set)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(974, 460)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "LED 5-8"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'ctrLED8_Aux4
        '
        Me.ctrLED8_Aux4.AutoSize = True
        Me.ctrLED8_Aux4.Location = New System.Drawing.Point(719, 420)
        Me.ctrLED8_Aux4.Name = "ctrLED8_Aux4"
        Me.ctrLED8_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED8_Aux4.TabIndex = 63
        Me.ctrLED8_Aux4.Text = "Aux 4"
        Me.ctrLED8_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED8_Aux4.Visible = False
        '
        'ctrLED7_Aux4
        '
        Me.ctrLED7_Aux4.AutoSize = True
        Me.ctrLED7_Aux4.Location = New System.Drawing.Point(536, 420)
        Me.ctrLED7_Aux4.Name = "ctrLED7_Aux4"
        Me.ctrLED7_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED7_Aux4.TabIndex = 65
        Me.ctrLED7_Aux4.Text = "Aux 4"
        Me.ctrLED7_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED7_Aux4.Visible = False
        '
        'ctrLED8_Aux3
        '
        Me.ctrLED8_Aux3.AutoSize = True
        Me.ctrLED8_Aux3.Location = New System.Drawing.Point(719, 398)
        Me.ctrLED8_Aux3.Name = "ctrLED8_Aux3"
        Me.ctrLED8_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED8_Aux3.TabIndex = 61
        Me.ctrLED8_Aux3.Text = "Aux 3"
        Me.ctrLED8_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED8_Aux3.Visible = False
        '
        'ctrLED6_Aux4
        '
        Me.ctrLED6_Aux4.AutoSize = True
        Me.ctrLED6_Aux4.Location = New System.Drawing.Point(312, 420)
        Me.ctrLED6_Aux4.Name = "ctrLED6_Aux4"
        Me.ctrLED6_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED6_Aux4.TabIndex = 66
        Me.ctrLED6_Aux4.Text = "Aux 4"
        Me.ctrLED6_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED6_Aux4.Visible = False
        '
        'ctrLED7_Aux3
        '
        Me.ctrLED7_Aux3.AutoSize = True
        Me.ctrLED7_Aux3.Location = New System.Drawing.Point(536, 398)
        Me.ctrLED7_Aux3.Name = "ctrLED7_Aux3"
        Me.ctrLED7_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED7_Aux3.TabIndex = 60
        Me.ctrLED7_Aux3.Text = "Aux 3"
        Me.ctrLED7_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED7_Aux3.Visible = False
        '
        'ctrLED5_Aux4
        '
        Me.ctrLED5_Aux4.AutoSize = True
        Me.ctrLED5_Aux4.Location = New System.Drawing.Point(104, 420)
        Me.ctrLED5_Aux4.Name = "ctrLED5_Aux4"
        Me.ctrLED5_Aux4.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED5_Aux4.TabIndex = 64
        Me.ctrLED5_Aux4.Text = "Aux 4"
        Me.ctrLED5_Aux4.UseVisualStyleBackColor = True
        Me.ctrLED5_Aux4.Visible = False
        '
        'ctrLED6_Aux3
        '
        Me.ctrLED6_Aux3.AutoSize = True
        Me.ctrLED6_Aux3.Location = New System.Drawing.Point(312, 398)
        Me.ctrLED6_Aux3.Name = "ctrLED6_Aux3"
        Me.ctrLED6_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED6_Aux3.TabIndex = 59
        Me.ctrLED6_Aux3.Text = "Aux 3"
        Me.ctrLED6_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED6_Aux3.Visible = False
        '
        'ctrLED5_Aux3
        '
        Me.ctrLED5_Aux3.AutoSize = True
        Me.ctrLED5_Aux3.Location = New System.Drawing.Point(104, 398)
        Me.ctrLED5_Aux3.Name = "ctrLED5_Aux3"
        Me.ctrLED5_Aux3.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED5_Aux3.TabIndex = 62
        Me.ctrLED5_Aux3.Text = "Aux 3"
        Me.ctrLED5_Aux3.UseVisualStyleBackColor = True
        Me.ctrLED5_Aux3.Visible = False
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.ctrLED8_TCSAlarm)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_RecloserBlock)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_ThmlOLTrip)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_RecloserRun)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_CBFail)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Aux2)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_ThmlOLAlrm)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Input2)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tI2High)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Input4)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tEFHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Aux1)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Input3)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tI2Low)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_EFxHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8No)
        Me.GroupBox60.Controls.Add(Me.ctrLED8Yes)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_Input1)
        Me.GroupBox60.Controls.Add(Me.Label332)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tIxHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tEFxHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_EFHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tEFLow)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_EFLow)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_IxHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tIHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_IHigh)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_tILow)
        Me.GroupBox60.Controls.Add(Me.ctrLED8_ILow)
        Me.GroupBox60.Location = New System.Drawing.Point(677, 13)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox60.TabIndex = 4
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "LED 8"
        '
        'ctrLED8_TCSAlarm
        '
        Me.ctrLED8_TCSAlarm.AutoSize = True
        Me.ctrLED8_TCSAlarm.Location = New System.Drawing.Point(89, 301)
        Me.ctrLED8_TCSAlarm.Name = "ctrLED8_TCSAlarm"
        Me.ctrLED8_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED8_TCSAlarm.TabIndex = 30
        Me.ctrLED8_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED8_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED8_RecloserBlock
        '
        Me.ctrLED8_RecloserBlock.AutoSize = True
        Me.ctrLED8_RecloserBlock.Location = New System.Drawing.Point(89, 279)
        Me.ctrLED8_RecloserBlock.Name = "ctrLED8_RecloserBlock"
        Me.ctrLED8_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED8_RecloserBlock.TabIndex = 29
        Me.ctrLED8_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED8_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED8_ThmlOLTrip
        '
        Me.ctrLED8_ThmlOLTrip.AutoSize = True
        Me.ctrLED8_ThmlOLTrip.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED8_ThmlOLTrip.Name = "ctrLED8_ThmlOLTrip"
        Me.ctrLED8_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED8_ThmlOLTrip.TabIndex = 26
        Me.ctrLED8_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED8_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED8_RecloserRun
        '
        Me.ctrLED8_RecloserRun.AutoSize = True
        Me.ctrLED8_RecloserRun.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED8_RecloserRun.Name = "ctrLED8_RecloserRun"
        Me.ctrLED8_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED8_RecloserRun.TabIndex = 28
        Me.ctrLED8_RecloserRun.Text = "Recloser Run"
        Me.ctrLED8_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED8_CBFail
        '
        Me.ctrLED8_CBFail.AutoSize = True
        Me.ctrLED8_CBFail.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED8_CBFail.Name = "ctrLED8_CBFail"
        Me.ctrLED8_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED8_CBFail.TabIndex = 27
        Me.ctrLED8_CBFail.Text = "CB Fail"
        Me.ctrLED8_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED8_Aux2
        '
        Me.ctrLED8_Aux2.AutoSize = True
        Me.ctrLED8_Aux2.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED8_Aux2.Name = "ctrLED8_Aux2"
        Me.ctrLED8_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED8_Aux2.TabIndex = 22
        Me.ctrLED8_Aux2.Text = "Aux 2"
        Me.ctrLED8_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED8_ThmlOLAlrm
        '
        Me.ctrLED8_ThmlOLAlrm.AutoSize = True
        Me.ctrLED8_ThmlOLAlrm.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED8_ThmlOLAlrm.Name = "ctrLED8_ThmlOLAlrm"
        Me.ctrLED8_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED8_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED8_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED8_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED8_Input2
        '
        Me.ctrLED8_Input2.AutoSize = True
        Me.ctrLED8_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED8_Input2.Name = "ctrLED8_Input2"
        Me.ctrLED8_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED8_Input2.TabIndex = 18
        Me.ctrLED8_Input2.Text = "Input 2"
        Me.ctrLED8_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED8_tI2High
        '
        Me.ctrLED8_tI2High.AutoSize = True
        Me.ctrLED8_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED8_tI2High.Name = "ctrLED8_tI2High"
        Me.ctrLED8_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED8_tI2High.TabIndex = 16
        Me.ctrLED8_tI2High.Text = "tI2>>"
        Me.ctrLED8_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED8_Input4
        '
        Me.ctrLED8_Input4.AutoSize = True
        Me.ctrLED8_Input4.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED8_Input4.Name = "ctrLED8_Input4"
        Me.ctrLED8_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED8_Input4.TabIndex = 20
        Me.ctrLED8_Input4.Text = "Input 4"
        Me.ctrLED8_Input4.UseVisualStyleBackColor = True
        '
        'ctrLED8_tEFHigh
        '
        Me.ctrLED8_tEFHigh.AutoSize = True
        Me.ctrLED8_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED8_tEFHigh.Name = "ctrLED8_tEFHigh"
        Me.ctrLED8_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED8_tEFHigh.TabIndex = 12
        Me.ctrLED8_tEFHigh.Text = "tIo>>"
        Me.ctrLED8_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_Aux1
        '
        Me.ctrLED8_Aux1.AutoSize = True
        Me.ctrLED8_Aux1.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED8_Aux1.Name = "ctrLED8_Aux1"
        Me.ctrLED8_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED8_Aux1.TabIndex = 21
        Me.ctrLED8_Aux1.Text = "Aux 1"
        Me.ctrLED8_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED8_Input3
        '
        Me.ctrLED8_Input3.AutoSize = True
        Me.ctrLED8_Input3.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED8_Input3.Name = "ctrLED8_Input3"
        Me.ctrLED8_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED8_Input3.TabIndex = 19
        Me.ctrLED8_Input3.Text = "Input 3"
        Me.ctrLED8_Input3.UseVisualStyleBackColor = True
        '
        'ctrLED8_tI2Low
        '
        Me.ctrLED8_tI2Low.AutoSize = True
        Me.ctrLED8_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED8_tI2Low.Name = "ctrLED8_tI2Low"
        Me.ctrLED8_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED8_tI2Low.TabIndex = 15
        Me.ctrLED8_tI2Low.Text = "tI2>"
        Me.ctrLED8_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED8_EFxHigh
        '
        Me.ctrLED8_EFxHigh.AutoSize = True
        Me.ctrLED8_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED8_EFxHigh.Name = "ctrLED8_EFxHigh"
        Me.ctrLED8_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED8_EFxHigh.TabIndex = 13
        Me.ctrLED8_EFxHigh.Text = "Io>>>"
        Me.ctrLED8_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8No
        '
        Me.ctrLED8No.AutoSize = True
        Me.ctrLED8No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED8No.Name = "ctrLED8No"
        Me.ctrLED8No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED8No.TabIndex = 1
        Me.ctrLED8No.Text = "No"
        Me.ctrLED8No.UseVisualStyleBackColor = True
        '
        'ctrLED8Yes
        '
        Me.ctrLED8Yes.AutoSize = True
        Me.ctrLED8Yes.Checked = True
        Me.ctrLED8Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED8Yes.Name = "ctrLED8Yes"
        Me.ctrLED8Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED8Yes.TabIndex = 2
        Me.ctrLED8Yes.TabStop = True
        Me.ctrLED8Yes.Text = "Yes"
        Me.ctrLED8Yes.UseVisualStyleBackColor = True
        '
        'ctrLED8_Input1
        '
        Me.ctrLED8_Input1.AutoSize = True
        Me.ctrLED8_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED8_Input1.Name = "ctrLED8_Input1"
        Me.ctrLED8_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED8_Input1.TabIndex = 17
        Me.ctrLED8_Input1.Text = "Input 1"
        Me.ctrLED8_Input1.UseVisualStyleBackColor = True
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(13, 27)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(46, 13)
        Me.Label332.TabIndex = 30
        Me.Label332.Text = "Enable?"
        '
        'ctrLED8_tIxHigh
        '
        Me.ctrLED8_tIxHigh.AutoSize = True
        Me.ctrLED8_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED8_tIxHigh.Name = "ctrLED8_tIxHigh"
        Me.ctrLED8_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED8_tIxHigh.TabIndex = 8
        Me.ctrLED8_tIxHigh.Text = "tI>>>"
        Me.ctrLED8_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_tEFxHigh
        '
        Me.ctrLED8_tEFxHigh.AutoSize = True
        Me.ctrLED8_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED8_tEFxHigh.Name = "ctrLED8_tEFxHigh"
        Me.ctrLED8_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED8_tEFxHigh.TabIndex = 14
        Me.ctrLED8_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED8_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_EFHigh
        '
        Me.ctrLED8_EFHigh.AutoSize = True
        Me.ctrLED8_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED8_EFHigh.Name = "ctrLED8_EFHigh"
        Me.ctrLED8_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED8_EFHigh.TabIndex = 11
        Me.ctrLED8_EFHigh.Text = "Io>>"
        Me.ctrLED8_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_tEFLow
        '
        Me.ctrLED8_tEFLow.AutoSize = True
        Me.ctrLED8_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED8_tEFLow.Name = "ctrLED8_tEFLow"
        Me.ctrLED8_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED8_tEFLow.TabIndex = 10
        Me.ctrLED8_tEFLow.Text = "tIo>"
        Me.ctrLED8_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED8_EFLow
        '
        Me.ctrLED8_EFLow.AutoSize = True
        Me.ctrLED8_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED8_EFLow.Name = "ctrLED8_EFLow"
        Me.ctrLED8_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED8_EFLow.TabIndex = 9
        Me.ctrLED8_EFLow.Text = "Io>"
        Me.ctrLED8_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED8_IxHigh
        '
        Me.ctrLED8_IxHigh.AutoSize = True
        Me.ctrLED8_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED8_IxHigh.Name = "ctrLED8_IxHigh"
        Me.ctrLED8_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED8_IxHigh.TabIndex = 7
        Me.ctrLED8_IxHigh.Text = "I>>>"
        Me.ctrLED8_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_tIHigh
        '
        Me.ctrLED8_tIHigh.AutoSize = True
        Me.ctrLED8_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED8_tIHigh.Name = "ctrLED8_tIHigh"
        Me.ctrLED8_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED8_tIHigh.TabIndex = 6
        Me.ctrLED8_tIHigh.Text = "tI>>"
        Me.ctrLED8_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_IHigh
        '
        Me.ctrLED8_IHigh.AutoSize = True
        Me.ctrLED8_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED8_IHigh.Name = "ctrLED8_IHigh"
        Me.ctrLED8_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED8_IHigh.TabIndex = 5
        Me.ctrLED8_IHigh.Text = "I>>"
        Me.ctrLED8_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED8_tILow
        '
        Me.ctrLED8_tILow.AutoSize = True
        Me.ctrLED8_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED8_tILow.Name = "ctrLED8_tILow"
        Me.ctrLED8_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED8_tILow.TabIndex = 4
        Me.ctrLED8_tILow.Text = "tI>"
        Me.ctrLED8_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED8_ILow
        '
        Me.ctrLED8_ILow.AutoSize = True
        Me.ctrLED8_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED8_ILow.Name = "ctrLED8_ILow"
        Me.ctrLED8_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED8_ILow.TabIndex = 3
        Me.ctrLED8_ILow.Text = "I>"
        Me.ctrLED8_ILow.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.ctrLED7_TCSAlarm)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_RecloserBlock)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_ThmlOLTrip)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_RecloserRun)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_CBFail)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Aux2)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_ThmlOLAlrm)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Input2)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tI2High)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tEFHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Aux1)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tI2Low)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_EFxHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Input4)
        Me.GroupBox61.Controls.Add(Me.ctrLED7No)
        Me.GroupBox61.Controls.Add(Me.ctrLED7Yes)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Input3)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_Input1)
        Me.GroupBox61.Controls.Add(Me.Label333)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tIxHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tEFxHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_EFHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tEFLow)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_EFLow)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_IxHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tIHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_IHigh)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_tILow)
        Me.GroupBox61.Controls.Add(Me.ctrLED7_ILow)
        Me.GroupBox61.Location = New System.Drawing.Point(456, 13)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox61.TabIndex = 3
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "LED 7"
        '
        'ctrLED7_TCSAlarm
        '
        Me.ctrLED7_TCSAlarm.AutoSize = True
        Me.ctrLED7_TCSAlarm.Location = New System.Drawing.Point(89, 301)
        Me.ctrLED7_TCSAlarm.Name = "ctrLED7_TCSAlarm"
        Me.ctrLED7_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED7_TCSAlarm.TabIndex = 30
        Me.ctrLED7_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED7_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED7_RecloserBlock
        '
        Me.ctrLED7_RecloserBlock.AutoSize = True
        Me.ctrLED7_RecloserBlock.Location = New System.Drawing.Point(89, 279)
        Me.ctrLED7_RecloserBlock.Name = "ctrLED7_RecloserBlock"
        Me.ctrLED7_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED7_RecloserBlock.TabIndex = 29
        Me.ctrLED7_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED7_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED7_ThmlOLTrip
        '
        Me.ctrLED7_ThmlOLTrip.AutoSize = True
        Me.ctrLED7_ThmlOLTrip.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED7_ThmlOLTrip.Name = "ctrLED7_ThmlOLTrip"
        Me.ctrLED7_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED7_ThmlOLTrip.TabIndex = 26
        Me.ctrLED7_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED7_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED7_RecloserRun
        '
        Me.ctrLED7_RecloserRun.AutoSize = True
        Me.ctrLED7_RecloserRun.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED7_RecloserRun.Name = "ctrLED7_RecloserRun"
        Me.ctrLED7_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED7_RecloserRun.TabIndex = 28
        Me.ctrLED7_RecloserRun.Text = "Recloser Run"
        Me.ctrLED7_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED7_CBFail
        '
        Me.ctrLED7_CBFail.AutoSize = True
        Me.ctrLED7_CBFail.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED7_CBFail.Name = "ctrLED7_CBFail"
        Me.ctrLED7_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED7_CBFail.TabIndex = 27
        Me.ctrLED7_CBFail.Text = "CB Fail"
        Me.ctrLED7_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED7_Aux2
        '
        Me.ctrLED7_Aux2.AutoSize = True
        Me.ctrLED7_Aux2.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED7_Aux2.Name = "ctrLED7_Aux2"
        Me.ctrLED7_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED7_Aux2.TabIndex = 22
        Me.ctrLED7_Aux2.Text = "Aux 2"
        Me.ctrLED7_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED7_ThmlOLAlrm
        '
        Me.ctrLED7_ThmlOLAlrm.AutoSize = True
        Me.ctrLED7_ThmlOLAlrm.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED7_ThmlOLAlrm.Name = "ctrLED7_ThmlOLAlrm"
        Me.ctrLED7_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED7_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED7_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED7_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED7_Input2
        '
        Me.ctrLED7_Input2.AutoSize = True
        Me.ctrLED7_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED7_Input2.Name = "ctrLED7_Input2"
        Me.ctrLED7_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED7_Input2.TabIndex = 18
        Me.ctrLED7_Input2.Text = "Input 2"
        Me.ctrLED7_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED7_tI2High
        '
        Me.ctrLED7_tI2High.AutoSize = True
        Me.ctrLED7_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED7_tI2High.Name = "ctrLED7_tI2High"
        Me.ctrLED7_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED7_tI2High.TabIndex = 16
        Me.ctrLED7_tI2High.Text = "tI2>>"
        Me.ctrLED7_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED7_tEFHigh
        '
        Me.ctrLED7_tEFHigh.AutoSize = True
        Me.ctrLED7_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED7_tEFHigh.Name = "ctrLED7_tEFHigh"
        Me.ctrLED7_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED7_tEFHigh.TabIndex = 12
        Me.ctrLED7_tEFHigh.Text = "tIo>>"
        Me.ctrLED7_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_Aux1
        '
        Me.ctrLED7_Aux1.AutoSize = True
        Me.ctrLED7_Aux1.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED7_Aux1.Name = "ctrLED7_Aux1"
        Me.ctrLED7_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED7_Aux1.TabIndex = 21
        Me.ctrLED7_Aux1.Text = "Aux 1"
        Me.ctrLED7_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED7_tI2Low
        '
        Me.ctrLED7_tI2Low.AutoSize = True
        Me.ctrLED7_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED7_tI2Low.Name = "ctrLED7_tI2Low"
        Me.ctrLED7_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED7_tI2Low.TabIndex = 15
        Me.ctrLED7_tI2Low.Text = "tI2>"
        Me.ctrLED7_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED7_EFxHigh
        '
        Me.ctrLED7_EFxHigh.AutoSize = True
        Me.ctrLED7_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED7_EFxHigh.Name = "ctrLED7_EFxHigh"
        Me.ctrLED7_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED7_EFxHigh.TabIndex = 13
        Me.ctrLED7_EFxHigh.Text = "Io>>>"
        Me.ctrLED7_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_Input4
        '
        Me.ctrLED7_Input4.AutoSize = True
        Me.ctrLED7_Input4.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED7_Input4.Name = "ctrLED7_Input4"
        Me.ctrLED7_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED7_Input4.TabIndex = 20
        Me.ctrLED7_Input4.Text = "Input 4"
        Me.ctrLED7_Input4.UseVisualStyleBackColor = True
        '
        'ctrLED7No
        '
        Me.ctrLED7No.AutoSize = True
        Me.ctrLED7No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED7No.Name = "ctrLED7No"
        Me.ctrLED7No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED7No.TabIndex = 1
        Me.ctrLED7No.Text = "No"
        Me.ctrLED7No.UseVisualStyleBackColor = True
        '
        'ctrLED7Yes
        '
        Me.ctrLED7Yes.AutoSize = True
        Me.ctrLED7Yes.Checked = True
        Me.ctrLED7Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED7Yes.Name = "ctrLED7Yes"
        Me.ctrLED7Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED7Yes.TabIndex = 2
        Me.ctrLED7Yes.TabStop = True
        Me.ctrLED7Yes.Text = "Yes"
        Me.ctrLED7Yes.UseVisualStyleBackColor = True
        '
        'ctrLED7_Input3
        '
        Me.ctrLED7_Input3.AutoSize = True
        Me.ctrLED7_Input3.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED7_Input3.Name = "ctrLED7_Input3"
        Me.ctrLED7_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED7_Input3.TabIndex = 19
        Me.ctrLED7_Input3.Text = "Input 3"
        Me.ctrLED7_Input3.UseVisualStyleBackColor = True
        '
        'ctrLED7_Input1
        '
        Me.ctrLED7_Input1.AutoSize = True
        Me.ctrLED7_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED7_Input1.Name = "ctrLED7_Input1"
        Me.ctrLED7_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED7_Input1.TabIndex = 17
        Me.ctrLED7_Input1.Text = "Input 1"
        Me.ctrLED7_Input1.UseVisualStyleBackColor = True
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(13, 27)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(46, 13)
        Me.Label333.TabIndex = 30
        Me.Label333.Text = "Enable?"
        '
        'ctrLED7_tIxHigh
        '
        Me.ctrLED7_tIxHigh.AutoSize = True
        Me.ctrLED7_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED7_tIxHigh.Name = "ctrLED7_tIxHigh"
        Me.ctrLED7_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED7_tIxHigh.TabIndex = 8
        Me.ctrLED7_tIxHigh.Text = "tI>>>"
        Me.ctrLED7_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_tEFxHigh
        '
        Me.ctrLED7_tEFxHigh.AutoSize = True
        Me.ctrLED7_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED7_tEFxHigh.Name = "ctrLED7_tEFxHigh"
        Me.ctrLED7_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED7_tEFxHigh.TabIndex = 14
        Me.ctrLED7_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED7_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_EFHigh
        '
        Me.ctrLED7_EFHigh.AutoSize = True
        Me.ctrLED7_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED7_EFHigh.Name = "ctrLED7_EFHigh"
        Me.ctrLED7_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED7_EFHigh.TabIndex = 11
        Me.ctrLED7_EFHigh.Text = "Io>>"
        Me.ctrLED7_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_tEFLow
        '
        Me.ctrLED7_tEFLow.AutoSize = True
        Me.ctrLED7_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED7_tEFLow.Name = "ctrLED7_tEFLow"
        Me.ctrLED7_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED7_tEFLow.TabIndex = 10
        Me.ctrLED7_tEFLow.Text = "tIo>"
        Me.ctrLED7_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED7_EFLow
        '
        Me.ctrLED7_EFLow.AutoSize = True
        Me.ctrLED7_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED7_EFLow.Name = "ctrLED7_EFLow"
        Me.ctrLED7_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED7_EFLow.TabIndex = 9
        Me.ctrLED7_EFLow.Text = "Io>"
        Me.ctrLED7_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED7_IxHigh
        '
        Me.ctrLED7_IxHigh.AutoSize = True
        Me.ctrLED7_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED7_IxHigh.Name = "ctrLED7_IxHigh"
        Me.ctrLED7_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED7_IxHigh.TabIndex = 7
        Me.ctrLED7_IxHigh.Text = "I>>>"
        Me.ctrLED7_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_tIHigh
        '
        Me.ctrLED7_tIHigh.AutoSize = True
        Me.ctrLED7_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED7_tIHigh.Name = "ctrLED7_tIHigh"
        Me.ctrLED7_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED7_tIHigh.TabIndex = 6
        Me.ctrLED7_tIHigh.Text = "tI>>"
        Me.ctrLED7_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_IHigh
        '
        Me.ctrLED7_IHigh.AutoSize = True
        Me.ctrLED7_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED7_IHigh.Name = "ctrLED7_IHigh"
        Me.ctrLED7_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED7_IHigh.TabIndex = 5
        Me.ctrLED7_IHigh.Text = "I>>"
        Me.ctrLED7_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED7_tILow
        '
        Me.ctrLED7_tILow.AutoSize = True
        Me.ctrLED7_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED7_tILow.Name = "ctrLED7_tILow"
        Me.ctrLED7_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED7_tILow.TabIndex = 4
        Me.ctrLED7_tILow.Text = "tI>"
        Me.ctrLED7_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED7_ILow
        '
        Me.ctrLED7_ILow.AutoSize = True
        Me.ctrLED7_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED7_ILow.Name = "ctrLED7_ILow"
        Me.ctrLED7_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED7_ILow.TabIndex = 3
        Me.ctrLED7_ILow.Text = "I>"
        Me.ctrLED7_ILow.UseVisualStyleBackColor = True
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.ctrLED6_TCSAlarm)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_RecloserBlock)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_ThmlOLTrip)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_RecloserRun)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_CBFail)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Aux2)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_ThmlOLAlrm)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Input2)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tI2High)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tEFHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Aux1)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tI2Low)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_EFxHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6No)
        Me.GroupBox62.Controls.Add(Me.ctrLED6Yes)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Input1)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Input4)
        Me.GroupBox62.Controls.Add(Me.Label334)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tIxHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_Input3)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tEFxHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_EFHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tEFLow)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_EFLow)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_IxHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tIHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_IHigh)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_tILow)
        Me.GroupBox62.Controls.Add(Me.ctrLED6_ILow)
        Me.GroupBox62.Location = New System.Drawing.Point(234, 13)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox62.TabIndex = 2
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "LED 6"
        '
        'ctrLED6_TCSAlarm
        '
        Me.ctrLED6_TCSAlarm.AutoSize = True
        Me.ctrLED6_TCSAlarm.Location = New System.Drawing.Point(89, 301)
        Me.ctrLED6_TCSAlarm.Name = "ctrLED6_TCSAlarm"
        Me.ctrLED6_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED6_TCSAlarm.TabIndex = 30
        Me.ctrLED6_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED6_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED6_RecloserBlock
        '
        Me.ctrLED6_RecloserBlock.AutoSize = True
        Me.ctrLED6_RecloserBlock.Location = New System.Drawing.Point(89, 279)
        Me.ctrLED6_RecloserBlock.Name = "ctrLED6_RecloserBlock"
        Me.ctrLED6_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED6_RecloserBlock.TabIndex = 29
        Me.ctrLED6_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED6_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED6_ThmlOLTrip
        '
        Me.ctrLED6_ThmlOLTrip.AutoSize = True
        Me.ctrLED6_ThmlOLTrip.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED6_ThmlOLTrip.Name = "ctrLED6_ThmlOLTrip"
        Me.ctrLED6_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED6_ThmlOLTrip.TabIndex = 26
        Me.ctrLED6_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED6_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED6_RecloserRun
        '
        Me.ctrLED6_RecloserRun.AutoSize = True
        Me.ctrLED6_RecloserRun.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED6_RecloserRun.Name = "ctrLED6_RecloserRun"
        Me.ctrLED6_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED6_RecloserRun.TabIndex = 28
        Me.ctrLED6_RecloserRun.Text = "Recloser Run"
        Me.ctrLED6_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED6_CBFail
        '
        Me.ctrLED6_CBFail.AutoSize = True
        Me.ctrLED6_CBFail.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED6_CBFail.Name = "ctrLED6_CBFail"
        Me.ctrLED6_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED6_CBFail.TabIndex = 27
        Me.ctrLED6_CBFail.Text = "CB Fail"
        Me.ctrLED6_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED6_Aux2
        '
        Me.ctrLED6_Aux2.AutoSize = True
        Me.ctrLED6_Aux2.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED6_Aux2.Name = "ctrLED6_Aux2"
        Me.ctrLED6_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED6_Aux2.TabIndex = 22
        Me.ctrLED6_Aux2.Text = "Aux 2"
        Me.ctrLED6_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED6_ThmlOLAlrm
        '
        Me.ctrLED6_ThmlOLAlrm.AutoSize = True
        Me.ctrLED6_ThmlOLAlrm.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED6_ThmlOLAlrm.Name = "ctrLED6_ThmlOLAlrm"
        Me.ctrLED6_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED6_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED6_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED6_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED6_Input2
        '
        Me.ctrLED6_Input2.AutoSize = True
        Me.ctrLED6_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED6_Input2.Name = "ctrLED6_Input2"
        Me.ctrLED6_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED6_Input2.TabIndex = 18
        Me.ctrLED6_Input2.Text = "Input 2"
        Me.ctrLED6_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED6_tI2High
        '
        Me.ctrLED6_tI2High.AutoSize = True
        Me.ctrLED6_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED6_tI2High.Name = "ctrLED6_tI2High"
        Me.ctrLED6_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED6_tI2High.TabIndex = 16
        Me.ctrLED6_tI2High.Text = "tI2>>"
        Me.ctrLED6_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED6_tEFHigh
        '
        Me.ctrLED6_tEFHigh.AutoSize = True
        Me.ctrLED6_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED6_tEFHigh.Name = "ctrLED6_tEFHigh"
        Me.ctrLED6_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED6_tEFHigh.TabIndex = 12
        Me.ctrLED6_tEFHigh.Text = "tIo>>"
        Me.ctrLED6_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_Aux1
        '
        Me.ctrLED6_Aux1.AutoSize = True
        Me.ctrLED6_Aux1.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED6_Aux1.Name = "ctrLED6_Aux1"
        Me.ctrLED6_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED6_Aux1.TabIndex = 21
        Me.ctrLED6_Aux1.Text = "Aux 1"
        Me.ctrLED6_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED6_tI2Low
        '
        Me.ctrLED6_tI2Low.AutoSize = True
        Me.ctrLED6_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED6_tI2Low.Name = "ctrLED6_tI2Low"
        Me.ctrLED6_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED6_tI2Low.TabIndex = 15
        Me.ctrLED6_tI2Low.Text = "tI2>"
        Me.ctrLED6_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED6_EFxHigh
        '
        Me.ctrLED6_EFxHigh.AutoSize = True
        Me.ctrLED6_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED6_EFxHigh.Name = "ctrLED6_EFxHigh"
        Me.ctrLED6_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED6_EFxHigh.TabIndex = 13
        Me.ctrLED6_EFxHigh.Text = "Io>>>"
        Me.ctrLED6_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6No
        '
        Me.ctrLED6No.AutoSize = True
        Me.ctrLED6No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED6No.Name = "ctrLED6No"
        Me.ctrLED6No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED6No.TabIndex = 1
        Me.ctrLED6No.Text = "No"
        Me.ctrLED6No.UseVisualStyleBackColor = True
        '
        'ctrLED6Yes
        '
        Me.ctrLED6Yes.AutoSize = True
        Me.ctrLED6Yes.Checked = True
        Me.ctrLED6Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED6Yes.Name = "ctrLED6Yes"
        Me.ctrLED6Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED6Yes.TabIndex = 2
        Me.ctrLED6Yes.TabStop = True
        Me.ctrLED6Yes.Text = "Yes"
        Me.ctrLED6Yes.UseVisualStyleBackColor = True
        '
        'ctrLED6_Input1
        '
        Me.ctrLED6_Input1.AutoSize = True
        Me.ctrLED6_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED6_Input1.Name = "ctrLED6_Input1"
        Me.ctrLED6_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED6_Input1.TabIndex = 17
        Me.ctrLED6_Input1.Text = "Input 1"
        Me.ctrLED6_Input1.UseVisualStyleBackColor = True
        '
        'ctrLED6_Input4
        '
        Me.ctrLED6_Input4.AutoSize = True
        Me.ctrLED6_Input4.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED6_Input4.Name = "ctrLED6_Input4"
        Me.ctrLED6_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED6_Input4.TabIndex = 20
        Me.ctrLED6_Input4.Text = "Input 4"
        Me.ctrLED6_Input4.UseVisualStyleBackColor = True
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(13, 27)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(46, 13)
        Me.Label334.TabIndex = 30
        Me.Label334.Text = "Enable?"
        '
        'ctrLED6_tIxHigh
        '
        Me.ctrLED6_tIxHigh.AutoSize = True
        Me.ctrLED6_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED6_tIxHigh.Name = "ctrLED6_tIxHigh"
        Me.ctrLED6_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED6_tIxHigh.TabIndex = 8
        Me.ctrLED6_tIxHigh.Text = "tI>>>"
    End Sub
End Class
