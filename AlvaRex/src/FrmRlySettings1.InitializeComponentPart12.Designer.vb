Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.ctrLED6_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_Input3
        '
        Me.ctrLED6_Input3.AutoSize = True
        Me.ctrLED6_Input3.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED6_Input3.Name = "ctrLED6_Input3"
        Me.ctrLED6_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED6_Input3.TabIndex = 19
        Me.ctrLED6_Input3.Text = "Input 3"
        Me.ctrLED6_Input3.UseVisualStyleBackColor = True
        '
        'ctrLED6_tEFxHigh
        '
        Me.ctrLED6_tEFxHigh.AutoSize = True
        Me.ctrLED6_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED6_tEFxHigh.Name = "ctrLED6_tEFxHigh"
        Me.ctrLED6_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED6_tEFxHigh.TabIndex = 14
        Me.ctrLED6_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED6_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_EFHigh
        '
        Me.ctrLED6_EFHigh.AutoSize = True
        Me.ctrLED6_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED6_EFHigh.Name = "ctrLED6_EFHigh"
        Me.ctrLED6_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED6_EFHigh.TabIndex = 11
        Me.ctrLED6_EFHigh.Text = "Io>>"
        Me.ctrLED6_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_tEFLow
        '
        Me.ctrLED6_tEFLow.AutoSize = True
        Me.ctrLED6_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED6_tEFLow.Name = "ctrLED6_tEFLow"
        Me.ctrLED6_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED6_tEFLow.TabIndex = 10
        Me.ctrLED6_tEFLow.Text = "tIo>"
        Me.ctrLED6_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED6_EFLow
        '
        Me.ctrLED6_EFLow.AutoSize = True
        Me.ctrLED6_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED6_EFLow.Name = "ctrLED6_EFLow"
        Me.ctrLED6_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED6_EFLow.TabIndex = 9
        Me.ctrLED6_EFLow.Text = "Io>"
        Me.ctrLED6_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED6_IxHigh
        '
        Me.ctrLED6_IxHigh.AutoSize = True
        Me.ctrLED6_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED6_IxHigh.Name = "ctrLED6_IxHigh"
        Me.ctrLED6_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED6_IxHigh.TabIndex = 7
        Me.ctrLED6_IxHigh.Text = "I>>>"
        Me.ctrLED6_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_tIHigh
        '
        Me.ctrLED6_tIHigh.AutoSize = True
        Me.ctrLED6_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED6_tIHigh.Name = "ctrLED6_tIHigh"
        Me.ctrLED6_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED6_tIHigh.TabIndex = 6
        Me.ctrLED6_tIHigh.Text = "tI>>"
        Me.ctrLED6_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_IHigh
        '
        Me.ctrLED6_IHigh.AutoSize = True
        Me.ctrLED6_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED6_IHigh.Name = "ctrLED6_IHigh"
        Me.ctrLED6_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED6_IHigh.TabIndex = 5
        Me.ctrLED6_IHigh.Text = "I>>"
        Me.ctrLED6_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED6_tILow
        '
        Me.ctrLED6_tILow.AutoSize = True
        Me.ctrLED6_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED6_tILow.Name = "ctrLED6_tILow"
        Me.ctrLED6_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED6_tILow.TabIndex = 4
        Me.ctrLED6_tILow.Text = "tI>"
        Me.ctrLED6_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED6_ILow
        '
        Me.ctrLED6_ILow.AutoSize = True
        Me.ctrLED6_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED6_ILow.Name = "ctrLED6_ILow"
        Me.ctrLED6_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED6_ILow.TabIndex = 3
        Me.ctrLED6_ILow.Text = "I>"
        Me.ctrLED6_ILow.UseVisualStyleBackColor = True
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.ctrLED5_TCSAlarm)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_RecloserBlock)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_ThmlOLTrip)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_RecloserRun)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_CBFail)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Aux2)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_ThmlOLAlrm)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Input3)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Input2)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Input4)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tI2High)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tEFHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Aux1)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tI2Low)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_EFxHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5No)
        Me.GroupBox63.Controls.Add(Me.ctrLED5Yes)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_Input1)
        Me.GroupBox63.Controls.Add(Me.Label335)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tIxHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tEFxHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_EFHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tEFLow)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_EFLow)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_IxHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tIHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_IHigh)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_tILow)
        Me.GroupBox63.Controls.Add(Me.ctrLED5_ILow)
        Me.GroupBox63.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox63.TabIndex = 1
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "LED 5"
        '
        'ctrLED5_TCSAlarm
        '
        Me.ctrLED5_TCSAlarm.AutoSize = True
        Me.ctrLED5_TCSAlarm.Location = New System.Drawing.Point(89, 301)
        Me.ctrLED5_TCSAlarm.Name = "ctrLED5_TCSAlarm"
        Me.ctrLED5_TCSAlarm.Size = New System.Drawing.Size(76, 17)
        Me.ctrLED5_TCSAlarm.TabIndex = 30
        Me.ctrLED5_TCSAlarm.Text = "TCS Alarm"
        Me.ctrLED5_TCSAlarm.UseVisualStyleBackColor = True
        '
        'ctrLED5_RecloserBlock
        '
        Me.ctrLED5_RecloserBlock.AutoSize = True
        Me.ctrLED5_RecloserBlock.Location = New System.Drawing.Point(89, 279)
        Me.ctrLED5_RecloserBlock.Name = "ctrLED5_RecloserBlock"
        Me.ctrLED5_RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrLED5_RecloserBlock.TabIndex = 29
        Me.ctrLED5_RecloserBlock.Text = "Recloser Locked"
        Me.ctrLED5_RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrLED5_ThmlOLTrip
        '
        Me.ctrLED5_ThmlOLTrip.AutoSize = True
        Me.ctrLED5_ThmlOLTrip.Location = New System.Drawing.Point(89, 213)
        Me.ctrLED5_ThmlOLTrip.Name = "ctrLED5_ThmlOLTrip"
        Me.ctrLED5_ThmlOLTrip.Size = New System.Drawing.Size(102, 17)
        Me.ctrLED5_ThmlOLTrip.TabIndex = 26
        Me.ctrLED5_ThmlOLTrip.Text = "Thermal OL Trip"
        Me.ctrLED5_ThmlOLTrip.UseVisualStyleBackColor = True
        '
        'ctrLED5_RecloserRun
        '
        Me.ctrLED5_RecloserRun.AutoSize = True
        Me.ctrLED5_RecloserRun.Location = New System.Drawing.Point(89, 257)
        Me.ctrLED5_RecloserRun.Name = "ctrLED5_RecloserRun"
        Me.ctrLED5_RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrLED5_RecloserRun.TabIndex = 28
        Me.ctrLED5_RecloserRun.Text = "Recloser Run"
        Me.ctrLED5_RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrLED5_CBFail
        '
        Me.ctrLED5_CBFail.AutoSize = True
        Me.ctrLED5_CBFail.Location = New System.Drawing.Point(89, 235)
        Me.ctrLED5_CBFail.Name = "ctrLED5_CBFail"
        Me.ctrLED5_CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED5_CBFail.TabIndex = 27
        Me.ctrLED5_CBFail.Text = "CB Fail"
        Me.ctrLED5_CBFail.UseVisualStyleBackColor = True
        '
        'ctrLED5_Aux2
        '
        Me.ctrLED5_Aux2.AutoSize = True
        Me.ctrLED5_Aux2.Location = New System.Drawing.Point(89, 169)
        Me.ctrLED5_Aux2.Name = "ctrLED5_Aux2"
        Me.ctrLED5_Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED5_Aux2.TabIndex = 22
        Me.ctrLED5_Aux2.Text = "Aux 2"
        Me.ctrLED5_Aux2.UseVisualStyleBackColor = True
        '
        'ctrLED5_ThmlOLAlrm
        '
        Me.ctrLED5_ThmlOLAlrm.AutoSize = True
        Me.ctrLED5_ThmlOLAlrm.Location = New System.Drawing.Point(89, 191)
        Me.ctrLED5_ThmlOLAlrm.Name = "ctrLED5_ThmlOLAlrm"
        Me.ctrLED5_ThmlOLAlrm.Size = New System.Drawing.Size(110, 17)
        Me.ctrLED5_ThmlOLAlrm.TabIndex = 25
        Me.ctrLED5_ThmlOLAlrm.Text = "Thermal OL Alarm"
        Me.ctrLED5_ThmlOLAlrm.UseVisualStyleBackColor = True
        '
        'ctrLED5_Input3
        '
        Me.ctrLED5_Input3.AutoSize = True
        Me.ctrLED5_Input3.Location = New System.Drawing.Point(89, 103)
        Me.ctrLED5_Input3.Name = "ctrLED5_Input3"
        Me.ctrLED5_Input3.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED5_Input3.TabIndex = 19
        Me.ctrLED5_Input3.Text = "Input 3"
        Me.ctrLED5_Input3.UseVisualStyleBackColor = True
        '
        'ctrLED5_Input2
        '
        Me.ctrLED5_Input2.AutoSize = True
        Me.ctrLED5_Input2.Location = New System.Drawing.Point(89, 81)
        Me.ctrLED5_Input2.Name = "ctrLED5_Input2"
        Me.ctrLED5_Input2.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED5_Input2.TabIndex = 18
        Me.ctrLED5_Input2.Text = "Input 2"
        Me.ctrLED5_Input2.UseVisualStyleBackColor = True
        '
        'ctrLED5_Input4
        '
        Me.ctrLED5_Input4.AutoSize = True
        Me.ctrLED5_Input4.Location = New System.Drawing.Point(89, 125)
        Me.ctrLED5_Input4.Name = "ctrLED5_Input4"
        Me.ctrLED5_Input4.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED5_Input4.TabIndex = 20
        Me.ctrLED5_Input4.Text = "Input 4"
        Me.ctrLED5_Input4.UseVisualStyleBackColor = True
        '
        'ctrLED5_tI2High
        '
        Me.ctrLED5_tI2High.AutoSize = True
        Me.ctrLED5_tI2High.Location = New System.Drawing.Point(16, 345)
        Me.ctrLED5_tI2High.Name = "ctrLED5_tI2High"
        Me.ctrLED5_tI2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED5_tI2High.TabIndex = 16
        Me.ctrLED5_tI2High.Text = "tI2>>"
        Me.ctrLED5_tI2High.UseVisualStyleBackColor = True
        '
        'ctrLED5_tEFHigh
        '
        Me.ctrLED5_tEFHigh.AutoSize = True
        Me.ctrLED5_tEFHigh.Location = New System.Drawing.Point(16, 257)
        Me.ctrLED5_tEFHigh.Name = "ctrLED5_tEFHigh"
        Me.ctrLED5_tEFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED5_tEFHigh.TabIndex = 12
        Me.ctrLED5_tEFHigh.Text = "tIo>>"
        Me.ctrLED5_tEFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_Aux1
        '
        Me.ctrLED5_Aux1.AutoSize = True
        Me.ctrLED5_Aux1.Location = New System.Drawing.Point(89, 147)
        Me.ctrLED5_Aux1.Name = "ctrLED5_Aux1"
        Me.ctrLED5_Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED5_Aux1.TabIndex = 21
        Me.ctrLED5_Aux1.Text = "Aux 1"
        Me.ctrLED5_Aux1.UseVisualStyleBackColor = True
        '
        'ctrLED5_tI2Low
        '
        Me.ctrLED5_tI2Low.AutoSize = True
        Me.ctrLED5_tI2Low.Location = New System.Drawing.Point(16, 323)
        Me.ctrLED5_tI2Low.Name = "ctrLED5_tI2Low"
        Me.ctrLED5_tI2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED5_tI2Low.TabIndex = 15
        Me.ctrLED5_tI2Low.Text = "tI2>"
        Me.ctrLED5_tI2Low.UseVisualStyleBackColor = True
        '
        'ctrLED5_EFxHigh
        '
        Me.ctrLED5_EFxHigh.AutoSize = True
        Me.ctrLED5_EFxHigh.Location = New System.Drawing.Point(16, 279)
        Me.ctrLED5_EFxHigh.Name = "ctrLED5_EFxHigh"
        Me.ctrLED5_EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrLED5_EFxHigh.TabIndex = 13
        Me.ctrLED5_EFxHigh.Text = "Io>>>"
        Me.ctrLED5_EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5No
        '
        Me.ctrLED5No.AutoSize = True
        Me.ctrLED5No.Location = New System.Drawing.Point(65, 25)
        Me.ctrLED5No.Name = "ctrLED5No"
        Me.ctrLED5No.Size = New System.Drawing.Size(39, 17)
        Me.ctrLED5No.TabIndex = 1
        Me.ctrLED5No.Text = "No"
        Me.ctrLED5No.UseVisualStyleBackColor = True
        '
        'ctrLED5Yes
        '
        Me.ctrLED5Yes.AutoSize = True
        Me.ctrLED5Yes.Checked = True
        Me.ctrLED5Yes.Location = New System.Drawing.Point(110, 25)
        Me.ctrLED5Yes.Name = "ctrLED5Yes"
        Me.ctrLED5Yes.Size = New System.Drawing.Size(43, 17)
        Me.ctrLED5Yes.TabIndex = 2
        Me.ctrLED5Yes.TabStop = True
        Me.ctrLED5Yes.Text = "Yes"
        Me.ctrLED5Yes.UseVisualStyleBackColor = True
        '
        'ctrLED5_Input1
        '
        Me.ctrLED5_Input1.AutoSize = True
        Me.ctrLED5_Input1.Location = New System.Drawing.Point(89, 59)
        Me.ctrLED5_Input1.Name = "ctrLED5_Input1"
        Me.ctrLED5_Input1.Size = New System.Drawing.Size(59, 17)
        Me.ctrLED5_Input1.TabIndex = 17
        Me.ctrLED5_Input1.Text = "Input 1"
        Me.ctrLED5_Input1.UseVisualStyleBackColor = True
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(13, 27)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(46, 13)
        Me.Label335.TabIndex = 30
        Me.Label335.Text = "Enable?"
        '
        'ctrLED5_tIxHigh
        '
        Me.ctrLED5_tIxHigh.AutoSize = True
        Me.ctrLED5_tIxHigh.Location = New System.Drawing.Point(16, 169)
        Me.ctrLED5_tIxHigh.Name = "ctrLED5_tIxHigh"
        Me.ctrLED5_tIxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrLED5_tIxHigh.TabIndex = 8
        Me.ctrLED5_tIxHigh.Text = "tI>>>"
        Me.ctrLED5_tIxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_tEFxHigh
        '
        Me.ctrLED5_tEFxHigh.AutoSize = True
        Me.ctrLED5_tEFxHigh.Location = New System.Drawing.Point(16, 301)
        Me.ctrLED5_tEFxHigh.Name = "ctrLED5_tEFxHigh"
        Me.ctrLED5_tEFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrLED5_tEFxHigh.TabIndex = 14
        Me.ctrLED5_tEFxHigh.Text = "tIo>>>"
        Me.ctrLED5_tEFxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_EFHigh
        '
        Me.ctrLED5_EFHigh.AutoSize = True
        Me.ctrLED5_EFHigh.Location = New System.Drawing.Point(16, 235)
        Me.ctrLED5_EFHigh.Name = "ctrLED5_EFHigh"
        Me.ctrLED5_EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED5_EFHigh.TabIndex = 11
        Me.ctrLED5_EFHigh.Text = "Io>>"
        Me.ctrLED5_EFHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_tEFLow
        '
        Me.ctrLED5_tEFLow.AutoSize = True
        Me.ctrLED5_tEFLow.Location = New System.Drawing.Point(16, 213)
        Me.ctrLED5_tEFLow.Name = "ctrLED5_tEFLow"
        Me.ctrLED5_tEFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED5_tEFLow.TabIndex = 10
        Me.ctrLED5_tEFLow.Text = "tIo>"
        Me.ctrLED5_tEFLow.UseVisualStyleBackColor = True
        '
        'ctrLED5_EFLow
        '
        Me.ctrLED5_EFLow.AutoSize = True
        Me.ctrLED5_EFLow.Location = New System.Drawing.Point(16, 191)
        Me.ctrLED5_EFLow.Name = "ctrLED5_EFLow"
        Me.ctrLED5_EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED5_EFLow.TabIndex = 9
        Me.ctrLED5_EFLow.Text = "Io>"
        Me.ctrLED5_EFLow.UseVisualStyleBackColor = True
        '
        'ctrLED5_IxHigh
        '
        Me.ctrLED5_IxHigh.AutoSize = True
        Me.ctrLED5_IxHigh.Location = New System.Drawing.Point(16, 147)
        Me.ctrLED5_IxHigh.Name = "ctrLED5_IxHigh"
        Me.ctrLED5_IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrLED5_IxHigh.TabIndex = 7
        Me.ctrLED5_IxHigh.Text = "I>>>"
        Me.ctrLED5_IxHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_tIHigh
        '
        Me.ctrLED5_tIHigh.AutoSize = True
        Me.ctrLED5_tIHigh.Location = New System.Drawing.Point(16, 125)
        Me.ctrLED5_tIHigh.Name = "ctrLED5_tIHigh"
        Me.ctrLED5_tIHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrLED5_tIHigh.TabIndex = 6
        Me.ctrLED5_tIHigh.Text = "tI>>"
        Me.ctrLED5_tIHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_IHigh
        '
        Me.ctrLED5_IHigh.AutoSize = True
        Me.ctrLED5_IHigh.Location = New System.Drawing.Point(16, 103)
        Me.ctrLED5_IHigh.Name = "ctrLED5_IHigh"
        Me.ctrLED5_IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrLED5_IHigh.TabIndex = 5
        Me.ctrLED5_IHigh.Text = "I>>"
        Me.ctrLED5_IHigh.UseVisualStyleBackColor = True
        '
        'ctrLED5_tILow
        '
        Me.ctrLED5_tILow.AutoSize = True
        Me.ctrLED5_tILow.Location = New System.Drawing.Point(16, 81)
        Me.ctrLED5_tILow.Name = "ctrLED5_tILow"
        Me.ctrLED5_tILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrLED5_tILow.TabIndex = 4
        Me.ctrLED5_tILow.Text = "tI>"
        Me.ctrLED5_tILow.UseVisualStyleBackColor = True
        '
        'ctrLED5_ILow
        '
        Me.ctrLED5_ILow.AutoSize = True
        Me.ctrLED5_ILow.Location = New System.Drawing.Point(16, 59)
        Me.ctrLED5_ILow.Name = "ctrLED5_ILow"
        Me.ctrLED5_ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrLED5_ILow.TabIndex = 3
        Me.ctrLED5_ILow.Text = "I>"
        Me.ctrLED5_ILow.UseVisualStyleBackColor = True
        '
        'btnWriteLED58Set
        '
        Me.btnWriteLED58Set.Location = New System.Drawing.Point(838, 428)
        Me.btnWriteLED58Set.Name = "btnWriteLED58Set"
        Me.btnWriteLED58Set.Size = New System.Drawing.Size(125, 26)
        Me.btnWriteLED58Set.TabIndex = 58
        Me.btnWriteLED58Set.Text = "Write LED 5-8 Settings"
        Me.btnWriteLED58Set.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox55)
        Me.TabPage7.Controls.Add(Me.btnWriteProGrp1Set_pg2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(974, 460)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Protection Group 1 pg2"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.GroupBox22)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(238, 215)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Thermal Overload"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ctrThml_T_G1)
        Me.GroupBox22.Controls.Add(Me.Label101)
        Me.GroupBox22.Controls.Add(Me.Label100)
        Me.GroupBox22.Controls.Add(Me.Label98)
        Me.GroupBox22.Controls.Add(Me.Label96)
        Me.GroupBox22.Controls.Add(Me.Label95)
        Me.GroupBox22.Controls.Add(Me.ctrThml_k_G1)
        Me.GroupBox22.Controls.Add(Me.Label97)
        Me.GroupBox22.Controls.Add(Me.ctrThml_Trip_G1)
        Me.GroupBox22.Controls.Add(Me.Label74)
        Me.GroupBox22.Controls.Add(Me.ctrThml_Alrm_G1)
        Me.GroupBox22.Controls.Add(Me.Label75)
        Me.GroupBox22.Controls.Add(Me.Label76)
        Me.GroupBox22.Controls.Add(Me.Label77)
        Me.GroupBox22.Controls.Add(Me.ctrThmlNo_G1)
        Me.GroupBox22.Controls.Add(Me.ctrThmlYes_G1)
        Me.GroupBox22.Controls.Add(Me.Label78)
        Me.GroupBox22.Controls.Add(Me.ctrThmlThreshold_G1)
        Me.GroupBox22.Controls.Add(Me.Label79)
        Me.GroupBox22.Controls.Add(Me.Label93)
        Me.GroupBox22.Controls.Add(Me.Label94)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox22.TabIndex = 5
        Me.GroupBox22.TabStop = False
        '
        'ctrThml_T_G1
        '
        Me.ctrThml_T_G1.Location = New System.Drawing.Point(109, 73)
        Me.ctrThml_T_G1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_T_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrThml_T_G1.Name = "ctrThml_T_G1"
        Me.ctrThml_T_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_T_G1.TabIndex = 3
        Me.ctrThml_T_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_T_G1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label101.Location = New System.Drawing.Point(16, 136)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(13, 13)
        Me.Label101.TabIndex = 25
        Me.Label101.Text = "q"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label100.Location = New System.Drawing.Point(24, 75)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(13, 13)
        Me.Label100.TabIndex = 25
        Me.Label100.Text = "q"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label98.Location = New System.Drawing.Point(21, 46)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(13, 13)
        Me.Label98.TabIndex = 24
        Me.Label98.Text = "q"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(171, 75)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(23, 13)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "min"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(171, 135)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(15, 13)
        Me.Label95.TabIndex = 20
        Me.Label95.Text = "%"
        '
        'ctrThml_k_G1
        '
        Me.ctrThml_k_G1.DecimalPlaces = 2
        Me.ctrThml_k_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrThml_k_G1.Location = New System.Drawing.Point(109, 103)
        Me.ctrThml_k_G1.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.ctrThml_k_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrThml_k_G1.Name = "ctrThml_k_G1"
        Me.ctrThml_k_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_k_G1.TabIndex = 4
        Me.ctrThml_k_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_k_G1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label97.Location = New System.Drawing.Point(17, 165)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(13, 13)
        Me.Label97.TabIndex = 23
        Me.Label97.Text = "q"
        '
        'ctrThml_Trip_G1
        '
        Me.ctrThml_Trip_G1.Location = New System.Drawing.Point(109, 133)
        Me.ctrThml_Trip_G1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_Trip_G1.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ctrThml_Trip_G1.Name = "ctrThml_Trip_G1"
        Me.ctrThml_Trip_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_Trip_G1.TabIndex = 5
        Me.ctrThml_Trip_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_Trip_G1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(171, 165)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(15, 13)
        Me.Label74.TabIndex = 19
        Me.Label74.Text = "%"
        '
        'ctrThml_Alrm_G1
        '
        Me.ctrThml_Alrm_G1.Location = New System.Drawing.Point(109, 163)
        Me.ctrThml_Alrm_G1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_Alrm_G1.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ctrThml_Alrm_G1.Name = "ctrThml_Alrm_G1"
        Me.ctrThml_Alrm_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_Alrm_G1.TabIndex = 6
        Me.ctrThml_Alrm_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_Alrm_G1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(28, 165)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(33, 13)
        Me.Label75.TabIndex = 13
        Me.Label75.Text = "Alarm"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(25, 135)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(25, 13)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "Trip"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(16, 105)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(13, 13)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "k"
        '
        'ctrThmlNo_G1
        '
        Me.ctrThmlNo_G1.AutoSize = True
        Me.ctrThmlNo_G1.Location = New System.Drawing.Point(130, 13)
        Me.ctrThmlNo_G1.Name = "ctrThmlNo_G1"
        Me.ctrThmlNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrThmlNo_G1.TabIndex = 0
        Me.ctrThmlNo_G1.Text = "No"
        Me.ctrThmlNo_G1.UseVisualStyleBackColor = True
        '
        'ctrThmlYes_G1
        '
        Me.ctrThmlYes_G1.AutoSize = True
        Me.ctrThmlYes_G1.Checked = True
        Me.ctrThmlYes_G1.Location = New System.Drawing.Point(175, 13)
        Me.ctrThmlYes_G1.Name = "ctrThmlYes_G1"
        Me.ctrThmlYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrThmlYes_G1.TabIndex = 1
        Me.ctrThmlYes_G1.TabStop = True
        Me.ctrThmlYes_G1.Text = "Yes"
        Me.ctrThmlYes_G1.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(172, 45)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 13)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "x In"
        '
        'ctrThmlThreshold_G1
        '
        Me.ctrThmlThreshold_G1.DecimalPlaces = 2
        Me.ctrThmlThreshold_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrThmlThreshold_G1.Location = New System.Drawing.Point(109, 43)
        Me.ctrThmlThreshold_G1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ctrThmlThreshold_G1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrThmlThreshold_G1.Name = "ctrThmlThreshold_G1"
        Me.ctrThmlThreshold_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrThmlThreshold_G1.TabIndex = 2
        Me.ctrThmlThreshold_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThmlThreshold_G1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(16, 75)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 13)
        Me.Label79.TabIndex = 5
        Me.Label79.Text = "T"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(16, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(78, 13)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "I    > Threshold"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(16, 15)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(97, 13)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "Thermal Overload?"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Label307)
        Me.GroupBox55.Controls.Add(Me.Label250)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux2Cyc1_G1)
        Me.GroupBox55.Controls.Add(Me.Label249)
        Me.GroupBox55.Controls.Add(Me.ctrAREarthCyc_G1)
        Me.GroupBox55.Controls.Add(Me.Label248)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux2Cyc2_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARPhaseCyc_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux2Cyc3_G1)
        Me.GroupBox55.Controls.Add(Me.Label278)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux2Cyc4_G1)
        Me.GroupBox55.Controls.Add(Me.Label279)
        Me.GroupBox55.Controls.Add(Me.Label265)
        Me.GroupBox55.Controls.Add(Me.Label280)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux1Cyc1_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARInhibitTime_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux1Cyc2_G1)
        Me.GroupBox55.Controls.Add(Me.Label281)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux1Cyc3_G1)
        Me.GroupBox55.Controls.Add(Me.Label282)
        Me.GroupBox55.Controls.Add(Me.ctrARtAux1Cyc4_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARReclaimTime_G1)
        Me.GroupBox55.Controls.Add(Me.Label266)
        Me.GroupBox55.Controls.Add(Me.Label283)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFxHighCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.Label284)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFxHighCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtD4_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFxHighCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.Label285)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFxHighCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.Label286)
        Me.GroupBox55.Controls.Add(Me.Label267)
        Me.GroupBox55.Controls.Add(Me.ctrARtD3_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFHighCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.Label287)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFHighCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.Label288)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFHighCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtD2_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFHighCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.Label289)
        Me.GroupBox55.Controls.Add(Me.Label268)
        Me.GroupBox55.Controls.Add(Me.Label290)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFLowCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtD1_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFLowCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.Label291)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFLowCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARNo_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtEFLowCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARYes_G1)
        Me.GroupBox55.Controls.Add(Me.Label269)
        Me.GroupBox55.Controls.Add(Me.Label292)
        Me.GroupBox55.Controls.Add(Me.ctrARtIxHighCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.Label276)
        Me.GroupBox55.Controls.Add(Me.ctrARtIxHighCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.Label277)
        Me.GroupBox55.Controls.Add(Me.ctrARtIxHighCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtILowCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtIxHighCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtILowCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.Label270)
        Me.GroupBox55.Controls.Add(Me.ctrARtILowCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtIHighCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtILowCyc1_G1)
        Me.GroupBox55.Controls.Add(Me.ctrARtIHighCyc2_G1)
        Me.GroupBox55.Controls.Add(Me.Label275)
        Me.GroupBox55.Controls.Add(Me.ctrARtIHighCyc3_G1)
        Me.GroupBox55.Controls.Add(Me.Label274)
        Me.GroupBox55.Controls.Add(Me.ctrARtIHighCyc4_G1)
        Me.GroupBox55.Controls.Add(Me.Label273)
        Me.GroupBox55.Controls.Add(Me.Label271)
        Me.GroupBox55.Controls.Add(Me.Label272)
        Me.GroupBox55.Location = New System.Drawing.Point(250, 6)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(460, 336)
        Me.GroupBox55.TabIndex = 2
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Autoreclose"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Enabled = False
        Me.Label307.Location = New System.Drawing.Point(217, 255)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(75, 13)
        Me.Label307.TabIndex = 152
        Me.Label307.Text = "Cycles setting:"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(217, 305)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(100, 13)
        Me.Label250.TabIndex = 151
        Me.Label250.Text = "2: No trip on pickup"
        '
        'ctrARtAux2Cyc1_G1
        '
        Me.ctrARtAux2Cyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc1_G1.FormattingEnabled = True
        Me.ctrARtAux2Cyc1_G1.Location = New System.Drawing.Point(249, 224)
        Me.ctrARtAux2Cyc1_G1.Name = "ctrARtAux2Cyc1_G1"
        Me.ctrARtAux2Cyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc1_G1.TabIndex = 38
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(217, 289)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(181, 13)
        Me.Label249.TabIndex = 150
        Me.Label249.Text = "1: Tripping, followed by reclose cycle"
        '
        'ctrAREarthCyc_G1
        '
        Me.ctrAREarthCyc_G1.Location = New System.Drawing.Point(98, 262)
        Me.ctrAREarthCyc_G1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ctrAREarthCyc_G1.Name = "ctrAREarthCyc_G1"
        Me.ctrAREarthCyc_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrAREarthCyc_G1.TabIndex = 9
        Me.ctrAREarthCyc_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrAREarthCyc_G1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(217, 273)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(234, 13)
        Me.Label248.TabIndex = 149
        Me.Label248.Text = "0: Recloser will move to lock status after tripping"
        '
        'ctrARtAux2Cyc2_G1
        '
        Me.ctrARtAux2Cyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc2_G1.FormattingEnabled = True
        Me.ctrARtAux2Cyc2_G1.Location = New System.Drawing.Point(279, 224)
        Me.ctrARtAux2Cyc2_G1.Name = "ctrARtAux2Cyc2_G1"
        Me.ctrARtAux2Cyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc2_G1.TabIndex = 39
        '
        'ctrARPhaseCyc_G1
        '
        Me.ctrARPhaseCyc_G1.Location = New System.Drawing.Point(98, 232)
        Me.ctrARPhaseCyc_G1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ctrARPhaseCyc_G1.Name = "ctrARPhaseCyc_G1"
        Me.ctrARPhaseCyc_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARPhaseCyc_G1.TabIndex = 8
        Me.ctrARPhaseCyc_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARPhaseCyc_G1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ctrARtAux2Cyc3_G1
        '
        Me.ctrARtAux2Cyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc3_G1.FormattingEnabled = True
        Me.ctrARtAux2Cyc3_G1.Location = New System.Drawing.Point(309, 224)
        Me.ctrARtAux2Cyc3_G1.Name = "ctrARtAux2Cyc3_G1"
        Me.ctrARtAux2Cyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc3_G1.TabIndex = 40
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(12, 264)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(66, 13)
        Me.Label278.TabIndex = 53
        Me.Label278.Text = "Earth Cycles"
        '
        'ctrARtAux2Cyc4_G1
        '
        Me.ctrARtAux2Cyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc4_G1.FormattingEnabled = True
        Me.ctrARtAux2Cyc4_G1.Location = New System.Drawing.Point(339, 224)
        Me.ctrARtAux2Cyc4_G1.Name = "ctrARtAux2Cyc4_G1"
        Me.ctrARtAux2Cyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtAux2Cyc4_G1.TabIndex = 41
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(12, 234)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(71, 13)
        Me.Label279.TabIndex = 51
        Me.Label279.Text = "Phase Cycles"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(215, 224)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(34, 13)
        Me.Label265.TabIndex = 148
        Me.Label265.Text = "tAux2"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(159, 204)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(12, 13)
        Me.Label280.TabIndex = 49
        Me.Label280.Text = "s"
        '
        'ctrARtAux1Cyc1_G1
        '
        Me.ctrARtAux1Cyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc1_G1.FormattingEnabled = True
        Me.ctrARtAux1Cyc1_G1.Location = New System.Drawing.Point(249, 202)
        Me.ctrARtAux1Cyc1_G1.Name = "ctrARtAux1Cyc1_G1"
        Me.ctrARtAux1Cyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc1_G1.TabIndex = 34
        '
        'ctrARInhibitTime_G1
        '
        Me.ctrARInhibitTime_G1.DecimalPlaces = 2
        Me.ctrARInhibitTime_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARInhibitTime_G1.Location = New System.Drawing.Point(98, 202)
        Me.ctrARInhibitTime_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARInhibitTime_G1.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrARInhibitTime_G1.Name = "ctrARInhibitTime_G1"
        Me.ctrARInhibitTime_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARInhibitTime_G1.TabIndex = 7
        Me.ctrARInhibitTime_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARInhibitTime_G1.Value = New Decimal(New Integer() {2, 0, 0, 131072})
        '
        'ctrARtAux1Cyc2_G1
        '
        Me.ctrARtAux1Cyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc2_G1.FormattingEnabled = True
        Me.ctrARtAux1Cyc2_G1.Location = New System.Drawing.Point(279, 202)
        Me.ctrARtAux1Cyc2_G1.Name = "ctrARtAux1Cyc2_G1"
        Me.ctrARtAux1Cyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc2_G1.TabIndex = 35
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(12, 204)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(61, 13)
        Me.Label281.TabIndex = 48
        Me.Label281.Text = "Inhibit Time"
        '
        'ctrARtAux1Cyc3_G1
        '
        Me.ctrARtAux1Cyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc3_G1.FormattingEnabled = True
        Me.ctrARtAux1Cyc3_G1.Location = New System.Drawing.Point(309, 202)
        Me.ctrARtAux1Cyc3_G1.Name = "ctrARtAux1Cyc3_G1"
        Me.ctrARtAux1Cyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc3_G1.TabIndex = 36
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(159, 174)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(12, 13)
        Me.Label282.TabIndex = 46
        Me.Label282.Text = "s"
        '
        'ctrARtAux1Cyc4_G1
        '
        Me.ctrARtAux1Cyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc4_G1.FormattingEnabled = True
        Me.ctrARtAux1Cyc4_G1.Location = New System.Drawing.Point(339, 202)
        Me.ctrARtAux1Cyc4_G1.Name = "ctrARtAux1Cyc4_G1"
        Me.ctrARtAux1Cyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtAux1Cyc4_G1.TabIndex = 37
        '
        'ctrARReclaimTime_G1
        '
        Me.ctrARReclaimTime_G1.DecimalPlaces = 2
        Me.ctrARReclaimTime_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARReclaimTime_G1.Location = New System.Drawing.Point(98, 172)
        Me.ctrARReclaimTime_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARReclaimTime_G1.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrARReclaimTime_G1.Name = "ctrARReclaimTime_G1"
    End Sub

End Class
