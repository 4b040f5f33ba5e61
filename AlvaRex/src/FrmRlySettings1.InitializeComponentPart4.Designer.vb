Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.GroupBox27.Controls.Add(Me.Label120)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Thml)
        Me.GroupBox27.Controls.Add(Me.ctrOp3EFHigh)
        Me.GroupBox27.Controls.Add(Me.ctrOp3EFLow)
        Me.GroupBox27.Controls.Add(Me.ctrOp3IxHigh)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Func)
        Me.GroupBox27.Controls.Add(Me.ctrOp3IHigh)
        Me.GroupBox27.Controls.Add(Me.Label121)
        Me.GroupBox27.Controls.Add(Me.ctrOp3ILow)
        Me.GroupBox27.Location = New System.Drawing.Point(347, 17)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(179, 442)
        Me.GroupBox27.TabIndex = 2
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Relay 3"
        '
        'ctrOp3RecloserBlock
        '
        Me.ctrOp3RecloserBlock.AutoSize = True
        Me.ctrOp3RecloserBlock.Checked = True
        Me.ctrOp3RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3RecloserBlock.Location = New System.Drawing.Point(75, 220)
        Me.ctrOp3RecloserBlock.Name = "ctrOp3RecloserBlock"
        Me.ctrOp3RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrOp3RecloserBlock.TabIndex = 19
        Me.ctrOp3RecloserBlock.Text = "Recloser Locked"
        Me.ctrOp3RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrOp3RecloserRun
        '
        Me.ctrOp3RecloserRun.AutoSize = True
        Me.ctrOp3RecloserRun.Checked = True
        Me.ctrOp3RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3RecloserRun.Location = New System.Drawing.Point(75, 197)
        Me.ctrOp3RecloserRun.Name = "ctrOp3RecloserRun"
        Me.ctrOp3RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrOp3RecloserRun.TabIndex = 18
        Me.ctrOp3RecloserRun.Text = "Recloser Run"
        Me.ctrOp3RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrOp3CBFail
        '
        Me.ctrOp3CBFail.AutoSize = True
        Me.ctrOp3CBFail.Checked = True
        Me.ctrOp3CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3CBFail.Location = New System.Drawing.Point(75, 174)
        Me.ctrOp3CBFail.Name = "ctrOp3CBFail"
        Me.ctrOp3CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrOp3CBFail.TabIndex = 17
        Me.ctrOp3CBFail.Text = "CB Fail"
        Me.ctrOp3CBFail.UseVisualStyleBackColor = True
        '
        'ctrOp3CBClose
        '
        Me.ctrOp3CBClose.AutoSize = True
        Me.ctrOp3CBClose.Checked = True
        Me.ctrOp3CBClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3CBClose.Location = New System.Drawing.Point(75, 151)
        Me.ctrOp3CBClose.Name = "ctrOp3CBClose"
        Me.ctrOp3CBClose.Size = New System.Drawing.Size(69, 17)
        Me.ctrOp3CBClose.TabIndex = 16
        Me.ctrOp3CBClose.Text = "CB Close"
        Me.ctrOp3CBClose.UseVisualStyleBackColor = True
        '
        'ctrOp3EFxHigh
        '
        Me.ctrOp3EFxHigh.AutoSize = True
        Me.ctrOp3EFxHigh.Checked = True
        Me.ctrOp3EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3EFxHigh.Location = New System.Drawing.Point(15, 220)
        Me.ctrOp3EFxHigh.Name = "ctrOp3EFxHigh"
        Me.ctrOp3EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp3EFxHigh.TabIndex = 7
        Me.ctrOp3EFxHigh.Text = "Io>>>"
        Me.ctrOp3EFxHigh.UseVisualStyleBackColor = True
        Me.ctrOp3EFxHigh.Visible = False
        '
        'ctrOp3I2High
        '
        Me.ctrOp3I2High.AutoSize = True
        Me.ctrOp3I2High.Checked = True
        Me.ctrOp3I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3I2High.Location = New System.Drawing.Point(75, 129)
        Me.ctrOp3I2High.Name = "ctrOp3I2High"
        Me.ctrOp3I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp3I2High.TabIndex = 15
        Me.ctrOp3I2High.Text = "I2>>"
        Me.ctrOp3I2High.UseVisualStyleBackColor = True
        '
        'ctrOp3I2Low
        '
        Me.ctrOp3I2Low.AutoSize = True
        Me.ctrOp3I2Low.Checked = True
        Me.ctrOp3I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3I2Low.Location = New System.Drawing.Point(75, 107)
        Me.ctrOp3I2Low.Name = "ctrOp3I2Low"
        Me.ctrOp3I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp3I2Low.TabIndex = 14
        Me.ctrOp3I2Low.Text = "I2>"
        Me.ctrOp3I2Low.UseVisualStyleBackColor = True
        '
        'ctrOp3Dmd
        '
        Me.ctrOp3Dmd.AutoSize = True
        Me.ctrOp3Dmd.Checked = True
        Me.ctrOp3Dmd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3Dmd.Location = New System.Drawing.Point(15, 358)
        Me.ctrOp3Dmd.Name = "ctrOp3Dmd"
        Me.ctrOp3Dmd.Size = New System.Drawing.Size(95, 17)
        Me.ctrOp3Dmd.TabIndex = 13
        Me.ctrOp3Dmd.Text = "Demand Alarm"
        Me.ctrOp3Dmd.UseVisualStyleBackColor = True
        Me.ctrOp3Dmd.Visible = False
        '
        'ctrOp3CBFP_InclAux
        '
        Me.ctrOp3CBFP_InclAux.AutoSize = True
        Me.ctrOp3CBFP_InclAux.Checked = True
        Me.ctrOp3CBFP_InclAux.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3CBFP_InclAux.Location = New System.Drawing.Point(15, 408)
        Me.ctrOp3CBFP_InclAux.Name = "ctrOp3CBFP_InclAux"
        Me.ctrOp3CBFP_InclAux.Size = New System.Drawing.Size(82, 17)
        Me.ctrOp3CBFP_InclAux.TabIndex = 14
        Me.ctrOp3CBFP_InclAux.Text = "Include Aux"
        Me.ctrOp3CBFP_InclAux.UseVisualStyleBackColor = True
        Me.ctrOp3CBFP_InclAux.Visible = False
        '
        'ctrOp3TCS
        '
        Me.ctrOp3TCS.AutoSize = True
        Me.ctrOp3TCS.Checked = True
        Me.ctrOp3TCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3TCS.Location = New System.Drawing.Point(15, 333)
        Me.ctrOp3TCS.Name = "ctrOp3TCS"
        Me.ctrOp3TCS.Size = New System.Drawing.Size(76, 17)
        Me.ctrOp3TCS.TabIndex = 12
        Me.ctrOp3TCS.Text = "TCS Alarm"
        Me.ctrOp3TCS.UseVisualStyleBackColor = True
        Me.ctrOp3TCS.Visible = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(112, 386)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(12, 13)
        Me.Label125.TabIndex = 37
        Me.Label125.Text = "s"
        Me.Label125.Visible = False
        '
        'ctrOp3CBFP_Dly
        '
        Me.ctrOp3CBFP_Dly.DecimalPlaces = 2
        Me.ctrOp3CBFP_Dly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrOp3CBFP_Dly.Location = New System.Drawing.Point(60, 382)
        Me.ctrOp3CBFP_Dly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrOp3CBFP_Dly.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp3CBFP_Dly.Name = "ctrOp3CBFP_Dly"
        Me.ctrOp3CBFP_Dly.Size = New System.Drawing.Size(50, 20)
        Me.ctrOp3CBFP_Dly.TabIndex = 13
        Me.ctrOp3CBFP_Dly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrOp3CBFP_Dly.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp3CBFP_Dly.Visible = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(12, 384)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(34, 13)
        Me.Label126.TabIndex = 35
        Me.Label126.Text = "Delay"
        Me.Label126.Visible = False
        '
        'ctrOp3Control
        '
        Me.ctrOp3Control.AutoSize = True
        Me.ctrOp3Control.Checked = True
        Me.ctrOp3Control.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3Control.Location = New System.Drawing.Point(15, 312)
        Me.ctrOp3Control.Name = "ctrOp3Control"
        Me.ctrOp3Control.Size = New System.Drawing.Size(63, 17)
        Me.ctrOp3Control.TabIndex = 11
        Me.ctrOp3Control.Text = "Remote"
        Me.ctrOp3Control.UseVisualStyleBackColor = True
        Me.ctrOp3Control.Visible = False
        '
        'ctrOp3Aux2
        '
        Me.ctrOp3Aux2.AutoSize = True
        Me.ctrOp3Aux2.Checked = True
        Me.ctrOp3Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3Aux2.Location = New System.Drawing.Point(15, 289)
        Me.ctrOp3Aux2.Name = "ctrOp3Aux2"
        Me.ctrOp3Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp3Aux2.TabIndex = 10
        Me.ctrOp3Aux2.Text = "Aux 2"
        Me.ctrOp3Aux2.UseVisualStyleBackColor = True
        Me.ctrOp3Aux2.Visible = False
        '
        'ctrOp3Aux1
        '
        Me.ctrOp3Aux1.AutoSize = True
        Me.ctrOp3Aux1.Checked = True
        Me.ctrOp3Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3Aux1.Location = New System.Drawing.Point(15, 266)
        Me.ctrOp3Aux1.Name = "ctrOp3Aux1"
        Me.ctrOp3Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp3Aux1.TabIndex = 9
        Me.ctrOp3Aux1.Text = "Aux 1"
        Me.ctrOp3Aux1.UseVisualStyleBackColor = True
        Me.ctrOp3Aux1.Visible = False
        '
        'ctrOp3Rst
        '
        Me.ctrOp3Rst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp3Rst.FormattingEnabled = True
        Me.ctrOp3Rst.Location = New System.Drawing.Point(63, 62)
        Me.ctrOp3Rst.Name = "ctrOp3Rst"
        Me.ctrOp3Rst.Size = New System.Drawing.Size(64, 21)
        Me.ctrOp3Rst.TabIndex = 1
        Me.ctrOp3Rst.Visible = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(12, 65)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 13)
        Me.Label120.TabIndex = 25
        Me.Label120.Text = "Reset"
        Me.Label120.Visible = False
        '
        'ctrOp3Thml
        '
        Me.ctrOp3Thml.AutoSize = True
        Me.ctrOp3Thml.Checked = True
        Me.ctrOp3Thml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3Thml.Location = New System.Drawing.Point(15, 243)
        Me.ctrOp3Thml.Name = "ctrOp3Thml"
        Me.ctrOp3Thml.Size = New System.Drawing.Size(116, 17)
        Me.ctrOp3Thml.TabIndex = 8
        Me.ctrOp3Thml.Text = "Thermal OL (Alarm)"
        Me.ctrOp3Thml.UseVisualStyleBackColor = True
        Me.ctrOp3Thml.Visible = False
        '
        'ctrOp3EFHigh
        '
        Me.ctrOp3EFHigh.AutoSize = True
        Me.ctrOp3EFHigh.Checked = True
        Me.ctrOp3EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3EFHigh.Location = New System.Drawing.Point(15, 197)
        Me.ctrOp3EFHigh.Name = "ctrOp3EFHigh"
        Me.ctrOp3EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp3EFHigh.TabIndex = 6
        Me.ctrOp3EFHigh.Text = "Io>>"
        Me.ctrOp3EFHigh.UseVisualStyleBackColor = True
        Me.ctrOp3EFHigh.Visible = False
        '
        'ctrOp3EFLow
        '
        Me.ctrOp3EFLow.AutoSize = True
        Me.ctrOp3EFLow.Checked = True
        Me.ctrOp3EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3EFLow.Location = New System.Drawing.Point(15, 174)
        Me.ctrOp3EFLow.Name = "ctrOp3EFLow"
        Me.ctrOp3EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp3EFLow.TabIndex = 5
        Me.ctrOp3EFLow.Text = "Io>"
        Me.ctrOp3EFLow.UseVisualStyleBackColor = True
        Me.ctrOp3EFLow.Visible = False
        '
        'ctrOp3IxHigh
        '
        Me.ctrOp3IxHigh.AutoSize = True
        Me.ctrOp3IxHigh.Checked = True
        Me.ctrOp3IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3IxHigh.Location = New System.Drawing.Point(15, 151)
        Me.ctrOp3IxHigh.Name = "ctrOp3IxHigh"
        Me.ctrOp3IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp3IxHigh.TabIndex = 4
        Me.ctrOp3IxHigh.Text = "I>>>"
        Me.ctrOp3IxHigh.UseVisualStyleBackColor = True
        Me.ctrOp3IxHigh.Visible = False
        '
        'ctrOp3Func
        '
        Me.ctrOp3Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp3Func.FormattingEnabled = True
        Me.ctrOp3Func.Location = New System.Drawing.Point(63, 28)
        Me.ctrOp3Func.Name = "ctrOp3Func"
        Me.ctrOp3Func.Size = New System.Drawing.Size(81, 21)
        Me.ctrOp3Func.TabIndex = 0
        '
        'ctrOp3IHigh
        '
        Me.ctrOp3IHigh.AutoSize = True
        Me.ctrOp3IHigh.Checked = True
        Me.ctrOp3IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3IHigh.Location = New System.Drawing.Point(15, 129)
        Me.ctrOp3IHigh.Name = "ctrOp3IHigh"
        Me.ctrOp3IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp3IHigh.TabIndex = 3
        Me.ctrOp3IHigh.Text = "I>>"
        Me.ctrOp3IHigh.UseVisualStyleBackColor = True
        Me.ctrOp3IHigh.Visible = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(12, 31)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(48, 13)
        Me.Label121.TabIndex = 23
        Me.Label121.Text = "Function"
        '
        'ctrOp3ILow
        '
        Me.ctrOp3ILow.AutoSize = True
        Me.ctrOp3ILow.Checked = True
        Me.ctrOp3ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp3ILow.Location = New System.Drawing.Point(15, 107)
        Me.ctrOp3ILow.Name = "ctrOp3ILow"
        Me.ctrOp3ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrOp3ILow.TabIndex = 2
        Me.ctrOp3ILow.Text = "I>"
        Me.ctrOp3ILow.UseVisualStyleBackColor = True
        Me.ctrOp3ILow.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ctrOp2RecloserBlock)
        Me.GroupBox26.Controls.Add(Me.ctrOp2RecloserRun)
        Me.GroupBox26.Controls.Add(Me.ctrOp2CBFail)
        Me.GroupBox26.Controls.Add(Me.ctrOp2CBClose)
        Me.GroupBox26.Controls.Add(Me.ctrOp2EFxHigh)
        Me.GroupBox26.Controls.Add(Me.ctrOp2I2High)
        Me.GroupBox26.Controls.Add(Me.ctrOp2I2Low)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Control)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Aux2)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Dmd)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Aux1)
        Me.GroupBox26.Controls.Add(Me.ctrOp2CBFP_InclAux)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Rst)
        Me.GroupBox26.Controls.Add(Me.ctrOp2TCS)
        Me.GroupBox26.Controls.Add(Me.Label117)
        Me.GroupBox26.Controls.Add(Me.Label112)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Thml)
        Me.GroupBox26.Controls.Add(Me.ctrOp2CBFP_Dly)
        Me.GroupBox26.Controls.Add(Me.ctrOp2EFHigh)
        Me.GroupBox26.Controls.Add(Me.Label111)
        Me.GroupBox26.Controls.Add(Me.ctrOp2EFLow)
        Me.GroupBox26.Controls.Add(Me.ctrOp2IxHigh)
        Me.GroupBox26.Controls.Add(Me.ctrOp2Func)
        Me.GroupBox26.Controls.Add(Me.ctrOp2IHigh)
        Me.GroupBox26.Controls.Add(Me.Label118)
        Me.GroupBox26.Controls.Add(Me.ctrOp2ILow)
        Me.GroupBox26.Location = New System.Drawing.Point(162, 17)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(179, 442)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Relay 2"
        '
        'ctrOp2RecloserBlock
        '
        Me.ctrOp2RecloserBlock.AutoSize = True
        Me.ctrOp2RecloserBlock.Checked = True
        Me.ctrOp2RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2RecloserBlock.Location = New System.Drawing.Point(75, 220)
        Me.ctrOp2RecloserBlock.Name = "ctrOp2RecloserBlock"
        Me.ctrOp2RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrOp2RecloserBlock.TabIndex = 19
        Me.ctrOp2RecloserBlock.Text = "Recloser Locked"
        Me.ctrOp2RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrOp2RecloserRun
        '
        Me.ctrOp2RecloserRun.AutoSize = True
        Me.ctrOp2RecloserRun.Checked = True
        Me.ctrOp2RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2RecloserRun.Location = New System.Drawing.Point(75, 197)
        Me.ctrOp2RecloserRun.Name = "ctrOp2RecloserRun"
        Me.ctrOp2RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrOp2RecloserRun.TabIndex = 18
        Me.ctrOp2RecloserRun.Text = "Recloser Run"
        Me.ctrOp2RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrOp2CBFail
        '
        Me.ctrOp2CBFail.AutoSize = True
        Me.ctrOp2CBFail.Checked = True
        Me.ctrOp2CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2CBFail.Location = New System.Drawing.Point(75, 174)
        Me.ctrOp2CBFail.Name = "ctrOp2CBFail"
        Me.ctrOp2CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrOp2CBFail.TabIndex = 17
        Me.ctrOp2CBFail.Text = "CB Fail"
        Me.ctrOp2CBFail.UseVisualStyleBackColor = True
        '
        'ctrOp2CBClose
        '
        Me.ctrOp2CBClose.AutoSize = True
        Me.ctrOp2CBClose.Checked = True
        Me.ctrOp2CBClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2CBClose.Location = New System.Drawing.Point(75, 151)
        Me.ctrOp2CBClose.Name = "ctrOp2CBClose"
        Me.ctrOp2CBClose.Size = New System.Drawing.Size(69, 17)
        Me.ctrOp2CBClose.TabIndex = 16
        Me.ctrOp2CBClose.Text = "CB Close"
        Me.ctrOp2CBClose.UseVisualStyleBackColor = True
        '
        'ctrOp2EFxHigh
        '
        Me.ctrOp2EFxHigh.AutoSize = True
        Me.ctrOp2EFxHigh.Checked = True
        Me.ctrOp2EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2EFxHigh.Location = New System.Drawing.Point(16, 220)
        Me.ctrOp2EFxHigh.Name = "ctrOp2EFxHigh"
        Me.ctrOp2EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp2EFxHigh.TabIndex = 7
        Me.ctrOp2EFxHigh.Text = "Io>>>"
        Me.ctrOp2EFxHigh.UseVisualStyleBackColor = True
        Me.ctrOp2EFxHigh.Visible = False
        '
        'ctrOp2I2High
        '
        Me.ctrOp2I2High.AutoSize = True
        Me.ctrOp2I2High.Checked = True
        Me.ctrOp2I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2I2High.Location = New System.Drawing.Point(75, 129)
        Me.ctrOp2I2High.Name = "ctrOp2I2High"
        Me.ctrOp2I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp2I2High.TabIndex = 15
        Me.ctrOp2I2High.Text = "I2>>"
        Me.ctrOp2I2High.UseVisualStyleBackColor = True
        '
        'ctrOp2I2Low
        '
        Me.ctrOp2I2Low.AutoSize = True
        Me.ctrOp2I2Low.Checked = True
        Me.ctrOp2I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2I2Low.Location = New System.Drawing.Point(75, 107)
        Me.ctrOp2I2Low.Name = "ctrOp2I2Low"
        Me.ctrOp2I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp2I2Low.TabIndex = 14
        Me.ctrOp2I2Low.Text = "I2>"
        Me.ctrOp2I2Low.UseVisualStyleBackColor = True
        '
        'ctrOp2Control
        '
        Me.ctrOp2Control.AutoSize = True
        Me.ctrOp2Control.Checked = True
        Me.ctrOp2Control.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2Control.Location = New System.Drawing.Point(15, 312)
        Me.ctrOp2Control.Name = "ctrOp2Control"
        Me.ctrOp2Control.Size = New System.Drawing.Size(63, 17)
        Me.ctrOp2Control.TabIndex = 11
        Me.ctrOp2Control.Text = "Remote"
        Me.ctrOp2Control.UseVisualStyleBackColor = True
        Me.ctrOp2Control.Visible = False
        '
        'ctrOp2Aux2
        '
        Me.ctrOp2Aux2.AutoSize = True
        Me.ctrOp2Aux2.Checked = True
        Me.ctrOp2Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2Aux2.Location = New System.Drawing.Point(15, 289)
        Me.ctrOp2Aux2.Name = "ctrOp2Aux2"
        Me.ctrOp2Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp2Aux2.TabIndex = 10
        Me.ctrOp2Aux2.Text = "Aux 2"
        Me.ctrOp2Aux2.UseVisualStyleBackColor = True
        Me.ctrOp2Aux2.Visible = False
        '
        'ctrOp2Dmd
        '
        Me.ctrOp2Dmd.AutoSize = True
        Me.ctrOp2Dmd.Checked = True
        Me.ctrOp2Dmd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2Dmd.Location = New System.Drawing.Point(15, 358)
        Me.ctrOp2Dmd.Name = "ctrOp2Dmd"
        Me.ctrOp2Dmd.Size = New System.Drawing.Size(95, 17)
        Me.ctrOp2Dmd.TabIndex = 13
        Me.ctrOp2Dmd.Text = "Demand Alarm"
        Me.ctrOp2Dmd.UseVisualStyleBackColor = True
        Me.ctrOp2Dmd.Visible = False
        '
        'ctrOp2Aux1
        '
        Me.ctrOp2Aux1.AutoSize = True
        Me.ctrOp2Aux1.Checked = True
        Me.ctrOp2Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2Aux1.Location = New System.Drawing.Point(15, 266)
        Me.ctrOp2Aux1.Name = "ctrOp2Aux1"
        Me.ctrOp2Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp2Aux1.TabIndex = 9
        Me.ctrOp2Aux1.Text = "Aux 1"
        Me.ctrOp2Aux1.UseVisualStyleBackColor = True
        Me.ctrOp2Aux1.Visible = False
        '
        'ctrOp2CBFP_InclAux
        '
        Me.ctrOp2CBFP_InclAux.AutoSize = True
        Me.ctrOp2CBFP_InclAux.Checked = True
        Me.ctrOp2CBFP_InclAux.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2CBFP_InclAux.Location = New System.Drawing.Point(15, 408)
        Me.ctrOp2CBFP_InclAux.Name = "ctrOp2CBFP_InclAux"
        Me.ctrOp2CBFP_InclAux.Size = New System.Drawing.Size(82, 17)
        Me.ctrOp2CBFP_InclAux.TabIndex = 14
        Me.ctrOp2CBFP_InclAux.Text = "Include Aux"
        Me.ctrOp2CBFP_InclAux.UseVisualStyleBackColor = True
        Me.ctrOp2CBFP_InclAux.Visible = False
        '
        'ctrOp2Rst
        '
        Me.ctrOp2Rst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp2Rst.FormattingEnabled = True
        Me.ctrOp2Rst.Location = New System.Drawing.Point(63, 62)
        Me.ctrOp2Rst.Name = "ctrOp2Rst"
        Me.ctrOp2Rst.Size = New System.Drawing.Size(64, 21)
        Me.ctrOp2Rst.TabIndex = 1
        Me.ctrOp2Rst.Visible = False
        '
        'ctrOp2TCS
        '
        Me.ctrOp2TCS.AutoSize = True
        Me.ctrOp2TCS.Checked = True
        Me.ctrOp2TCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2TCS.Location = New System.Drawing.Point(15, 333)
        Me.ctrOp2TCS.Name = "ctrOp2TCS"
        Me.ctrOp2TCS.Size = New System.Drawing.Size(76, 17)
        Me.ctrOp2TCS.TabIndex = 12
        Me.ctrOp2TCS.Text = "TCS Alarm"
        Me.ctrOp2TCS.UseVisualStyleBackColor = True
        Me.ctrOp2TCS.Visible = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(12, 65)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(35, 13)
        Me.Label117.TabIndex = 25
        Me.Label117.Text = "Reset"
        Me.Label117.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(114, 384)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(12, 13)
        Me.Label112.TabIndex = 26
        Me.Label112.Text = "s"
        Me.Label112.Visible = False
        '
        'ctrOp2Thml
        '
        Me.ctrOp2Thml.AutoSize = True
        Me.ctrOp2Thml.Checked = True
        Me.ctrOp2Thml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2Thml.Location = New System.Drawing.Point(15, 243)
        Me.ctrOp2Thml.Name = "ctrOp2Thml"
        Me.ctrOp2Thml.Size = New System.Drawing.Size(116, 17)
        Me.ctrOp2Thml.TabIndex = 8
        Me.ctrOp2Thml.Text = "Thermal OL (Alarm)"
        Me.ctrOp2Thml.UseVisualStyleBackColor = True
        Me.ctrOp2Thml.Visible = False
        '
        'ctrOp2CBFP_Dly
        '
        Me.ctrOp2CBFP_Dly.DecimalPlaces = 2
        Me.ctrOp2CBFP_Dly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrOp2CBFP_Dly.Location = New System.Drawing.Point(63, 382)
        Me.ctrOp2CBFP_Dly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrOp2CBFP_Dly.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp2CBFP_Dly.Name = "ctrOp2CBFP_Dly"
        Me.ctrOp2CBFP_Dly.Size = New System.Drawing.Size(50, 20)
        Me.ctrOp2CBFP_Dly.TabIndex = 13
        Me.ctrOp2CBFP_Dly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrOp2CBFP_Dly.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp2CBFP_Dly.Visible = False
        '
        'ctrOp2EFHigh
        '
        Me.ctrOp2EFHigh.AutoSize = True
        Me.ctrOp2EFHigh.Checked = True
        Me.ctrOp2EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2EFHigh.Location = New System.Drawing.Point(15, 197)
        Me.ctrOp2EFHigh.Name = "ctrOp2EFHigh"
        Me.ctrOp2EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp2EFHigh.TabIndex = 6
        Me.ctrOp2EFHigh.Text = "Io>>"
        Me.ctrOp2EFHigh.UseVisualStyleBackColor = True
        Me.ctrOp2EFHigh.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(12, 384)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(34, 13)
        Me.Label111.TabIndex = 13
        Me.Label111.Text = "Delay"
        Me.Label111.Visible = False
        '
        'ctrOp2EFLow
        '
        Me.ctrOp2EFLow.AutoSize = True
        Me.ctrOp2EFLow.Checked = True
        Me.ctrOp2EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2EFLow.Location = New System.Drawing.Point(15, 174)
        Me.ctrOp2EFLow.Name = "ctrOp2EFLow"
        Me.ctrOp2EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp2EFLow.TabIndex = 5
        Me.ctrOp2EFLow.Text = "Io>"
        Me.ctrOp2EFLow.UseVisualStyleBackColor = True
        Me.ctrOp2EFLow.Visible = False
        '
        'ctrOp2IxHigh
        '
        Me.ctrOp2IxHigh.AutoSize = True
        Me.ctrOp2IxHigh.Checked = True
        Me.ctrOp2IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2IxHigh.Location = New System.Drawing.Point(15, 151)
        Me.ctrOp2IxHigh.Name = "ctrOp2IxHigh"
        Me.ctrOp2IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp2IxHigh.TabIndex = 4
        Me.ctrOp2IxHigh.Text = "I>>>"
        Me.ctrOp2IxHigh.UseVisualStyleBackColor = True
        Me.ctrOp2IxHigh.Visible = False
        '
        'ctrOp2Func
        '
        Me.ctrOp2Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp2Func.FormattingEnabled = True
        Me.ctrOp2Func.Location = New System.Drawing.Point(63, 28)
        Me.ctrOp2Func.Name = "ctrOp2Func"
        Me.ctrOp2Func.Size = New System.Drawing.Size(81, 21)
        Me.ctrOp2Func.TabIndex = 0
        '
        'ctrOp2IHigh
        '
        Me.ctrOp2IHigh.AutoSize = True
        Me.ctrOp2IHigh.Checked = True
        Me.ctrOp2IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2IHigh.Location = New System.Drawing.Point(15, 129)
        Me.ctrOp2IHigh.Name = "ctrOp2IHigh"
        Me.ctrOp2IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp2IHigh.TabIndex = 3
        Me.ctrOp2IHigh.Text = "I>>"
        Me.ctrOp2IHigh.UseVisualStyleBackColor = True
        Me.ctrOp2IHigh.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(12, 31)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(48, 13)
        Me.Label118.TabIndex = 23
        Me.Label118.Text = "Function"
        '
        'ctrOp2ILow
        '
        Me.ctrOp2ILow.AutoSize = True
        Me.ctrOp2ILow.Checked = True
        Me.ctrOp2ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp2ILow.Location = New System.Drawing.Point(15, 107)
        Me.ctrOp2ILow.Name = "ctrOp2ILow"
        Me.ctrOp2ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrOp2ILow.TabIndex = 2
        Me.ctrOp2ILow.Text = "I>"
        Me.ctrOp2ILow.UseVisualStyleBackColor = True
        Me.ctrOp2ILow.Visible = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ctrOp1EFxHigh)
        Me.GroupBox25.Controls.Add(Me.ctrOp1I2High)
        Me.GroupBox25.Controls.Add(Me.ctrOp1I2Low)
        Me.GroupBox25.Controls.Add(Me.Label130)
        Me.GroupBox25.Controls.Add(Me.Label113)
        Me.GroupBox25.Controls.Add(Me.ctrOp1Control)
        Me.GroupBox25.Controls.Add(Me.ctrOp1Aux2)
        Me.GroupBox25.Controls.Add(Me.ctrOp1Aux1)
        Me.GroupBox25.Controls.Add(Me.ctrOp1Rst)
        Me.GroupBox25.Controls.Add(Me.Label116)
        Me.GroupBox25.Controls.Add(Me.ctrOp1Thml)
        Me.GroupBox25.Controls.Add(Me.ctrOp1EFHigh)
        Me.GroupBox25.Controls.Add(Me.ctrOp1EFLow)
        Me.GroupBox25.Controls.Add(Me.ctrOp1IxHigh)
        Me.GroupBox25.Controls.Add(Me.ctrOp1IHigh)
        Me.GroupBox25.Controls.Add(Me.Label115)
        Me.GroupBox25.Controls.Add(Me.ctrOp1ILow)
        Me.GroupBox25.Location = New System.Drawing.Point(20, 17)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(136, 352)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Relay 1"
        '
        'ctrOp1EFxHigh
        '
        Me.ctrOp1EFxHigh.AutoSize = True
        Me.ctrOp1EFxHigh.Checked = True
        Me.ctrOp1EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1EFxHigh.Location = New System.Drawing.Point(15, 220)
        Me.ctrOp1EFxHigh.Name = "ctrOp1EFxHigh"
        Me.ctrOp1EFxHigh.Size = New System.Drawing.Size(56, 17)
        Me.ctrOp1EFxHigh.TabIndex = 8
        Me.ctrOp1EFxHigh.Text = "tIo>>>"
        Me.ctrOp1EFxHigh.UseVisualStyleBackColor = True
        '
        'ctrOp1I2High
        '
        Me.ctrOp1I2High.AutoSize = True
        Me.ctrOp1I2High.Checked = True
        Me.ctrOp1I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1I2High.Location = New System.Drawing.Point(72, 129)
        Me.ctrOp1I2High.Name = "ctrOp1I2High"
        Me.ctrOp1I2High.Size = New System.Drawing.Size(50, 17)
        Me.ctrOp1I2High.TabIndex = 14
        Me.ctrOp1I2High.Text = "tI2>>"
        Me.ctrOp1I2High.UseVisualStyleBackColor = True
        '
        'ctrOp1I2Low
        '
        Me.ctrOp1I2Low.AutoSize = True
        Me.ctrOp1I2Low.Checked = True
        Me.ctrOp1I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1I2Low.Location = New System.Drawing.Point(72, 107)
        Me.ctrOp1I2Low.Name = "ctrOp1I2Low"
        Me.ctrOp1I2Low.Size = New System.Drawing.Size(44, 17)
        Me.ctrOp1I2Low.TabIndex = 13
        Me.ctrOp1I2Low.Text = "tI2>"
        Me.ctrOp1I2Low.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(63, 31)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(29, 13)
        Me.Label130.TabIndex = 1
        Me.Label130.Text = "Trip"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(154, 376)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(12, 13)
        Me.Label113.TabIndex = 19
        Me.Label113.Text = "s"
        '
        'ctrOp1Control
        '
        Me.ctrOp1Control.AutoSize = True
        Me.ctrOp1Control.Checked = True
        Me.ctrOp1Control.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1Control.Location = New System.Drawing.Point(15, 312)
        Me.ctrOp1Control.Name = "ctrOp1Control"
        Me.ctrOp1Control.Size = New System.Drawing.Size(63, 17)
        Me.ctrOp1Control.TabIndex = 12
        Me.ctrOp1Control.Text = "Remote"
        Me.ctrOp1Control.UseVisualStyleBackColor = True
        '
        'ctrOp1Aux2
        '
        Me.ctrOp1Aux2.AutoSize = True
        Me.ctrOp1Aux2.Checked = True
        Me.ctrOp1Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1Aux2.Location = New System.Drawing.Point(15, 289)
        Me.ctrOp1Aux2.Name = "ctrOp1Aux2"
        Me.ctrOp1Aux2.Size = New System.Drawing.Size(56, 17)
        Me.ctrOp1Aux2.TabIndex = 11
        Me.ctrOp1Aux2.Text = "tAux 2"
        Me.ctrOp1Aux2.UseVisualStyleBackColor = True
        '
        'ctrOp1Aux1
        '
        Me.ctrOp1Aux1.AutoSize = True
        Me.ctrOp1Aux1.Checked = True
        Me.ctrOp1Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1Aux1.Location = New System.Drawing.Point(15, 266)
        Me.ctrOp1Aux1.Name = "ctrOp1Aux1"
        Me.ctrOp1Aux1.Size = New System.Drawing.Size(56, 17)
        Me.ctrOp1Aux1.TabIndex = 10
        Me.ctrOp1Aux1.Text = "tAux 1"
        Me.ctrOp1Aux1.UseVisualStyleBackColor = True
        '
        'ctrOp1Rst
        '
        Me.ctrOp1Rst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp1Rst.FormattingEnabled = True
        Me.ctrOp1Rst.Location = New System.Drawing.Point(63, 62)
        Me.ctrOp1Rst.Name = "ctrOp1Rst"
        Me.ctrOp1Rst.Size = New System.Drawing.Size(64, 21)
        Me.ctrOp1Rst.TabIndex = 2
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(12, 65)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(35, 13)
        Me.Label116.TabIndex = 25
        Me.Label116.Text = "Reset"
        '
        'ctrOp1Thml
        '
        Me.ctrOp1Thml.AutoSize = True
        Me.ctrOp1Thml.Checked = True
        Me.ctrOp1Thml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1Thml.Location = New System.Drawing.Point(15, 243)
        Me.ctrOp1Thml.Name = "ctrOp1Thml"
        Me.ctrOp1Thml.Size = New System.Drawing.Size(81, 17)
        Me.ctrOp1Thml.TabIndex = 9
        Me.ctrOp1Thml.Text = "Thermal OL"
        Me.ctrOp1Thml.UseVisualStyleBackColor = True
        '
        'ctrOp1EFHigh
        '
        Me.ctrOp1EFHigh.AutoSize = True
        Me.ctrOp1EFHigh.Checked = True
        Me.ctrOp1EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1EFHigh.Location = New System.Drawing.Point(15, 197)
        Me.ctrOp1EFHigh.Name = "ctrOp1EFHigh"
        Me.ctrOp1EFHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrOp1EFHigh.TabIndex = 7
        Me.ctrOp1EFHigh.Text = "tIo>>"
        Me.ctrOp1EFHigh.UseVisualStyleBackColor = True
        '
        'ctrOp1EFLow
        '
        Me.ctrOp1EFLow.AutoSize = True
        Me.ctrOp1EFLow.Checked = True
        Me.ctrOp1EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1EFLow.Location = New System.Drawing.Point(15, 174)
        Me.ctrOp1EFLow.Name = "ctrOp1EFLow"
        Me.ctrOp1EFLow.Size = New System.Drawing.Size(44, 17)
        Me.ctrOp1EFLow.TabIndex = 6
        Me.ctrOp1EFLow.Text = "tIo>"
        Me.ctrOp1EFLow.UseVisualStyleBackColor = True
        '
        'ctrOp1IxHigh
        '
        Me.ctrOp1IxHigh.AutoSize = True
        Me.ctrOp1IxHigh.Checked = True
        Me.ctrOp1IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1IxHigh.Location = New System.Drawing.Point(15, 151)
        Me.ctrOp1IxHigh.Name = "ctrOp1IxHigh"
        Me.ctrOp1IxHigh.Size = New System.Drawing.Size(50, 17)
        Me.ctrOp1IxHigh.TabIndex = 5
        Me.ctrOp1IxHigh.Text = "tI>>>"
        Me.ctrOp1IxHigh.UseVisualStyleBackColor = True
        '
        'ctrOp1IHigh
        '
        Me.ctrOp1IHigh.AutoSize = True
        Me.ctrOp1IHigh.Checked = True
        Me.ctrOp1IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1IHigh.Location = New System.Drawing.Point(15, 129)
        Me.ctrOp1IHigh.Name = "ctrOp1IHigh"
        Me.ctrOp1IHigh.Size = New System.Drawing.Size(44, 17)
        Me.ctrOp1IHigh.TabIndex = 4
        Me.ctrOp1IHigh.Text = "tI>>"
        Me.ctrOp1IHigh.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(12, 31)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 13)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "Function"
        '
        'ctrOp1ILow
        '
        Me.ctrOp1ILow.AutoSize = True
        Me.ctrOp1ILow.Checked = True
        Me.ctrOp1ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp1ILow.Location = New System.Drawing.Point(15, 107)
        Me.ctrOp1ILow.Name = "ctrOp1ILow"
        Me.ctrOp1ILow.Size = New System.Drawing.Size(38, 17)
        Me.ctrOp1ILow.TabIndex = 3
        Me.ctrOp1ILow.Text = "tI>"
        Me.ctrOp1ILow.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox58)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.GroupBox24)
        Me.TabPage4.Controls.Add(Me.btnWriteInputSet)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(974, 460)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Input"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkEFxHigh)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkI2High)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkI2Low)
        Me.GroupBox58.Controls.Add(Me.ctrIp4Type)
        Me.GroupBox58.Controls.Add(Me.Label322)
        Me.GroupBox58.Controls.Add(Me.Label323)
        Me.GroupBox58.Controls.Add(Me.Label324)
        Me.GroupBox58.Controls.Add(Me.Label325)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkThml)
        Me.GroupBox58.Controls.Add(Me.ctrIp4AuxTimer)
        Me.GroupBox58.Controls.Add(Me.Label326)
        Me.GroupBox58.Controls.Add(Me.ctrIp4RstThml)
        Me.GroupBox58.Controls.Add(Me.ctrIp4TCSDly)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkEFHigh)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkEFLow)
        Me.GroupBox58.Controls.Add(Me.ctrIp4RstTrip)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkIxHigh)
        Me.GroupBox58.Controls.Add(Me.ctrIp4Func)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkIHigh)
        Me.GroupBox58.Controls.Add(Me.Label327)
        Me.GroupBox58.Controls.Add(Me.ctrIp4BlkILow)
        Me.GroupBox58.Location = New System.Drawing.Point(712, 26)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(209, 376)
        Me.GroupBox58.TabIndex = 4
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Input 4"
        Me.GroupBox58.Visible = False
        '
        'ctrIp4BlkEFxHigh
        '
        Me.ctrIp4BlkEFxHigh.AutoSize = True
        Me.ctrIp4BlkEFxHigh.Checked = True
        Me.ctrIp4BlkEFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkEFxHigh.Location = New System.Drawing.Point(116, 290)
        Me.ctrIp4BlkEFxHigh.Name = "ctrIp4BlkEFxHigh"
        Me.ctrIp4BlkEFxHigh.Size = New System.Drawing.Size(82, 17)
        Me.ctrIp4BlkEFxHigh.TabIndex = 12
        Me.ctrIp4BlkEFxHigh.Text = "block Io>>>"
        Me.ctrIp4BlkEFxHigh.UseVisualStyleBackColor = True
        Me.ctrIp4BlkEFxHigh.Visible = False
        '
        'ctrIp4BlkI2High
        '
        Me.ctrIp4BlkI2High.AutoSize = True
        Me.ctrIp4BlkI2High.Checked = True
        Me.ctrIp4BlkI2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkI2High.Location = New System.Drawing.Point(117, 255)
        Me.ctrIp4BlkI2High.Name = "ctrIp4BlkI2High"
        Me.ctrIp4BlkI2High.Size = New System.Drawing.Size(77, 17)
        Me.ctrIp4BlkI2High.TabIndex = 15
        Me.ctrIp4BlkI2High.Text = "Block I2>>"
        Me.ctrIp4BlkI2High.UseVisualStyleBackColor = True
        Me.ctrIp4BlkI2High.Visible = False
        '
        'ctrIp4BlkI2Low
        '
        Me.ctrIp4BlkI2Low.AutoSize = True
        Me.ctrIp4BlkI2Low.Checked = True
        Me.ctrIp4BlkI2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkI2Low.Location = New System.Drawing.Point(117, 228)
        Me.ctrIp4BlkI2Low.Name = "ctrIp4BlkI2Low"
        Me.ctrIp4BlkI2Low.Size = New System.Drawing.Size(71, 17)
        Me.ctrIp4BlkI2Low.TabIndex = 14
        Me.ctrIp4BlkI2Low.Text = "Block I2>"
        Me.ctrIp4BlkI2Low.UseVisualStyleBackColor = True
        Me.ctrIp4BlkI2Low.Visible = False
        '
        'ctrIp4Type
        '
        Me.ctrIp4Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrIp4Type.FormattingEnabled = True
        Me.ctrIp4Type.Location = New System.Drawing.Point(83, 70)
        Me.ctrIp4Type.Name = "ctrIp4Type"
        Me.ctrIp4Type.Size = New System.Drawing.Size(115, 21)
        Me.ctrIp4Type.TabIndex = 2
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(36, 72)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(31, 13)
        Me.Label322.TabIndex = 26
        Me.Label322.Text = "Type"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(20, 112)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(54, 13)
        Me.Label323.TabIndex = 13
        Me.Label323.Text = "Aux Timer"
        Me.Label323.Visible = False
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(20, 138)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(58, 13)
        Me.Label324.TabIndex = 22
        Me.Label324.Text = "TCS Delay"
        Me.Label324.Visible = False
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(145, 112)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(12, 13)
        Me.Label325.TabIndex = 19
        Me.Label325.Text = "s"
        Me.Label325.Visible = False
        '
        'ctrIp4BlkThml
        '
        Me.ctrIp4BlkThml.AutoSize = True
        Me.ctrIp4BlkThml.Checked = True
        Me.ctrIp4BlkThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkThml.Location = New System.Drawing.Point(23, 346)
        Me.ctrIp4BlkThml.Name = "ctrIp4BlkThml"
        Me.ctrIp4BlkThml.Size = New System.Drawing.Size(139, 17)
        Me.ctrIp4BlkThml.TabIndex = 13
        Me.ctrIp4BlkThml.Text = "block Thermal Overload"
        Me.ctrIp4BlkThml.UseVisualStyleBackColor = True
        Me.ctrIp4BlkThml.Visible = False
        '
        'ctrIp4AuxTimer
        '
        Me.ctrIp4AuxTimer.DecimalPlaces = 2
        Me.ctrIp4AuxTimer.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp4AuxTimer.Location = New System.Drawing.Point(83, 110)
        Me.ctrIp4AuxTimer.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrIp4AuxTimer.Name = "ctrIp4AuxTimer"
        Me.ctrIp4AuxTimer.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp4AuxTimer.TabIndex = 3
        Me.ctrIp4AuxTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp4AuxTimer.Visible = False
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(145, 140)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(12, 13)
        Me.Label326.TabIndex = 23
        Me.Label326.Text = "s"
        Me.Label326.Visible = False
        '
        'ctrIp4RstThml
        '
        Me.ctrIp4RstThml.AutoSize = True
        Me.ctrIp4RstThml.Checked = True
        Me.ctrIp4RstThml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4RstThml.Location = New System.Drawing.Point(23, 191)
        Me.ctrIp4RstThml.Name = "ctrIp4RstThml"
        Me.ctrIp4RstThml.Size = New System.Drawing.Size(106, 17)
        Me.ctrIp4RstThml.TabIndex = 6
        Me.ctrIp4RstThml.Text = "Reset Thermal %"
        Me.ctrIp4RstThml.UseVisualStyleBackColor = True
        Me.ctrIp4RstThml.Visible = False
        '
        'ctrIp4TCSDly
        '
        Me.ctrIp4TCSDly.DecimalPlaces = 2
        Me.ctrIp4TCSDly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrIp4TCSDly.Location = New System.Drawing.Point(83, 135)
        Me.ctrIp4TCSDly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrIp4TCSDly.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp4TCSDly.Name = "ctrIp4TCSDly"
        Me.ctrIp4TCSDly.Size = New System.Drawing.Size(60, 20)
        Me.ctrIp4TCSDly.TabIndex = 4
        Me.ctrIp4TCSDly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrIp4TCSDly.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrIp4TCSDly.Visible = False
        '
        'ctrIp4BlkEFHigh
        '
        Me.ctrIp4BlkEFHigh.AutoSize = True
        Me.ctrIp4BlkEFHigh.Checked = True
        Me.ctrIp4BlkEFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrIp4BlkEFHigh.Location = New System.Drawing.Point(23, 323)
        Me.ctrIp4BlkEFHigh.Name = "ctrIp4BlkEFHigh"
        Me.ctrIp4BlkEFHigh.Size = New System.Drawing.Size(76, 17)
        Me.ctrIp4BlkEFHigh.TabIndex = 11
        Me.ctrIp4BlkEFHigh.Text = "block Io>>"
        Me.ctrIp4BlkEFHigh.UseVisualStyleBackColor = True
        Me.ctrIp4BlkEFHigh.Visible = False
        '
        'ctrIp4BlkEFLow
        '
        Me.ctrIp4BlkEFLow.AutoSize = True
        Me.ctrIp4BlkEFLow.Checked = True
    End Sub
End Class
