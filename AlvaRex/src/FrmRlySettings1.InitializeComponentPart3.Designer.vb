Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(176, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(12, 13)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "s"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(110, 102)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown18.TabIndex = 11
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(17, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(31, 13)
        Me.Label49.TabIndex = 16
        Me.Label49.Text = "tI>>>"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(16, 74)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 13)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "I>> Threshold"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(17, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 13)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "I>> Sample"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(16, 14)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 13)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "I>>>?"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox16.Controls.Add(Me.ComboBox12)
        Me.GroupBox16.Controls.Add(Me.ComboBox13)
        Me.GroupBox16.Controls.Add(Me.Label53)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox16.Controls.Add(Me.Label54)
        Me.GroupBox16.Controls.Add(Me.Label55)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.RadioButton7)
        Me.GroupBox16.Controls.Add(Me.RadioButton8)
        Me.GroupBox16.Controls.Add(Me.Label64)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox16.Controls.Add(Me.Label65)
        Me.GroupBox16.Controls.Add(Me.Label66)
        Me.GroupBox16.Controls.Add(Me.Label67)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox16.TabIndex = 11
        Me.GroupBox16.TabStop = False
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(110, 133)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown19.TabIndex = 21
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(110, 102)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox12.TabIndex = 10
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(110, 72)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox13.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(176, 166)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(12, 13)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "s"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(110, 164)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown20.TabIndex = 20
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(16, 165)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(19, 13)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "tI>"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(16, 135)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(25, 13)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "ktI>"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(16, 105)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(77, 13)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = "I> IDMT Curve"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(159, 15)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton7.TabIndex = 9
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "No"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(110, 15)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.Text = "Yes"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(176, 42)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(24, 13)
        Me.Label64.TabIndex = 10
        Me.Label64.Text = "x In"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(110, 40)
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown21.TabIndex = 8
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(16, 75)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(73, 13)
        Me.Label65.TabIndex = 5
        Me.Label65.Text = "I> Delay Type"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(16, 45)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(66, 13)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "I> Threshold"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(16, 15)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "I>?"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label68)
        Me.GroupBox17.Controls.Add(Me.Label69)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.Label71)
        Me.GroupBox17.Controls.Add(Me.Label72)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 217)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox17.TabIndex = 9
        Me.GroupBox17.TabStop = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(176, 44)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 13)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "x In"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(176, 74)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(12, 13)
        Me.Label69.TabIndex = 10
        Me.Label69.Text = "s"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(110, 42)
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown22.TabIndex = 11
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(110, 72)
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown23.TabIndex = 11
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(16, 74)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(25, 13)
        Me.Label70.TabIndex = 16
        Me.Label70.Text = "tI>>"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(16, 44)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 15
        Me.Label71.Text = "I>> Threshold"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(16, 14)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 13)
        Me.Label72.TabIndex = 14
        Me.Label72.Text = "I>>?"
        '
        'btnReadFrmRelay
        '
        Me.btnReadFrmRelay.Location = New System.Drawing.Point(14, 516)
        Me.btnReadFrmRelay.Name = "btnReadFrmRelay"
        Me.btnReadFrmRelay.Size = New System.Drawing.Size(149, 27)
        Me.btnReadFrmRelay.TabIndex = 11
        Me.btnReadFrmRelay.Text = "Read Settings From Relay"
        Me.btnReadFrmRelay.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel2.Location = New System.Drawing.Point(406, 552)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(503, 17)
        Me.StatusLabel2.TabIndex = 46
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel3.Location = New System.Drawing.Point(915, 552)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(66, 17)
        Me.StatusLabel3.TabIndex = 47
        Me.StatusLabel3.Text = "Port: Close"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(3, 552)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(398, 17)
        Me.StatusLabel1.TabIndex = 48
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox59)
        Me.TabPage5.Controls.Add(Me.GroupBox40)
        Me.TabPage5.Controls.Add(Me.btnWriteOutputSet)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Controls.Add(Me.GroupBox26)
        Me.TabPage5.Controls.Add(Me.GroupBox25)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(974, 460)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Output"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.ctrOp5RecloserBlock)
        Me.GroupBox59.Controls.Add(Me.ctrOp5RecloserRun)
        Me.GroupBox59.Controls.Add(Me.ctrOp5CBFail)
        Me.GroupBox59.Controls.Add(Me.ctrOp5CBClose)
        Me.GroupBox59.Controls.Add(Me.ctrOp5EFxHigh)
        Me.GroupBox59.Controls.Add(Me.ctrOp5I2High)
        Me.GroupBox59.Controls.Add(Me.ctrOp5I2Low)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Dmd)
        Me.GroupBox59.Controls.Add(Me.ctrOp5CBFP_InclAux)
        Me.GroupBox59.Controls.Add(Me.ctrOp5TCS)
        Me.GroupBox59.Controls.Add(Me.Label328)
        Me.GroupBox59.Controls.Add(Me.ctrOp5CBFP_Dly)
        Me.GroupBox59.Controls.Add(Me.Label329)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Control)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Aux2)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Aux1)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Rst)
        Me.GroupBox59.Controls.Add(Me.Label330)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Thml)
        Me.GroupBox59.Controls.Add(Me.ctrOp5EFHigh)
        Me.GroupBox59.Controls.Add(Me.ctrOp5EFLow)
        Me.GroupBox59.Controls.Add(Me.ctrOp5IxHigh)
        Me.GroupBox59.Controls.Add(Me.ctrOp5Func)
        Me.GroupBox59.Controls.Add(Me.ctrOp5IHigh)
        Me.GroupBox59.Controls.Add(Me.Label331)
        Me.GroupBox59.Controls.Add(Me.ctrOp5ILow)
        Me.GroupBox59.Location = New System.Drawing.Point(717, 17)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(179, 442)
        Me.GroupBox59.TabIndex = 4
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Relay 5"
        Me.GroupBox59.Visible = False
        '
        'ctrOp5RecloserBlock
        '
        Me.ctrOp5RecloserBlock.AutoSize = True
        Me.ctrOp5RecloserBlock.Checked = True
        Me.ctrOp5RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5RecloserBlock.Location = New System.Drawing.Point(75, 220)
        Me.ctrOp5RecloserBlock.Name = "ctrOp5RecloserBlock"
        Me.ctrOp5RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrOp5RecloserBlock.TabIndex = 21
        Me.ctrOp5RecloserBlock.Text = "Recloser Locked"
        Me.ctrOp5RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrOp5RecloserRun
        '
        Me.ctrOp5RecloserRun.AutoSize = True
        Me.ctrOp5RecloserRun.Checked = True
        Me.ctrOp5RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5RecloserRun.Location = New System.Drawing.Point(75, 197)
        Me.ctrOp5RecloserRun.Name = "ctrOp5RecloserRun"
        Me.ctrOp5RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrOp5RecloserRun.TabIndex = 20
        Me.ctrOp5RecloserRun.Text = "Recloser Run"
        Me.ctrOp5RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrOp5CBFail
        '
        Me.ctrOp5CBFail.AutoSize = True
        Me.ctrOp5CBFail.Checked = True
        Me.ctrOp5CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5CBFail.Location = New System.Drawing.Point(75, 174)
        Me.ctrOp5CBFail.Name = "ctrOp5CBFail"
        Me.ctrOp5CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrOp5CBFail.TabIndex = 19
        Me.ctrOp5CBFail.Text = "CB Fail"
        Me.ctrOp5CBFail.UseVisualStyleBackColor = True
        '
        'ctrOp5CBClose
        '
        Me.ctrOp5CBClose.AutoSize = True
        Me.ctrOp5CBClose.Checked = True
        Me.ctrOp5CBClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5CBClose.Location = New System.Drawing.Point(75, 151)
        Me.ctrOp5CBClose.Name = "ctrOp5CBClose"
        Me.ctrOp5CBClose.Size = New System.Drawing.Size(69, 17)
        Me.ctrOp5CBClose.TabIndex = 18
        Me.ctrOp5CBClose.Text = "CB Close"
        Me.ctrOp5CBClose.UseVisualStyleBackColor = True
        '
        'ctrOp5EFxHigh
        '
        Me.ctrOp5EFxHigh.AutoSize = True
        Me.ctrOp5EFxHigh.Checked = True
        Me.ctrOp5EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5EFxHigh.Location = New System.Drawing.Point(15, 220)
        Me.ctrOp5EFxHigh.Name = "ctrOp5EFxHigh"
        Me.ctrOp5EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp5EFxHigh.TabIndex = 9
        Me.ctrOp5EFxHigh.Text = "Io>>>"
        Me.ctrOp5EFxHigh.UseVisualStyleBackColor = True
        Me.ctrOp5EFxHigh.Visible = False
        '
        'ctrOp5I2High
        '
        Me.ctrOp5I2High.AutoSize = True
        Me.ctrOp5I2High.Checked = True
        Me.ctrOp5I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5I2High.Location = New System.Drawing.Point(75, 129)
        Me.ctrOp5I2High.Name = "ctrOp5I2High"
        Me.ctrOp5I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp5I2High.TabIndex = 17
        Me.ctrOp5I2High.Text = "I2>>"
        Me.ctrOp5I2High.UseVisualStyleBackColor = True
        '
        'ctrOp5I2Low
        '
        Me.ctrOp5I2Low.AutoSize = True
        Me.ctrOp5I2Low.Checked = True
        Me.ctrOp5I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5I2Low.Location = New System.Drawing.Point(75, 107)
        Me.ctrOp5I2Low.Name = "ctrOp5I2Low"
        Me.ctrOp5I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp5I2Low.TabIndex = 16
        Me.ctrOp5I2Low.Text = "I2>"
        Me.ctrOp5I2Low.UseVisualStyleBackColor = True
        '
        'ctrOp5Dmd
        '
        Me.ctrOp5Dmd.AutoSize = True
        Me.ctrOp5Dmd.Checked = True
        Me.ctrOp5Dmd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5Dmd.Location = New System.Drawing.Point(15, 358)
        Me.ctrOp5Dmd.Name = "ctrOp5Dmd"
        Me.ctrOp5Dmd.Size = New System.Drawing.Size(95, 17)
        Me.ctrOp5Dmd.TabIndex = 15
        Me.ctrOp5Dmd.Text = "Demand Alarm"
        Me.ctrOp5Dmd.UseVisualStyleBackColor = True
        Me.ctrOp5Dmd.Visible = False
        '
        'ctrOp5CBFP_InclAux
        '
        Me.ctrOp5CBFP_InclAux.AutoSize = True
        Me.ctrOp5CBFP_InclAux.Checked = True
        Me.ctrOp5CBFP_InclAux.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5CBFP_InclAux.Location = New System.Drawing.Point(15, 408)
        Me.ctrOp5CBFP_InclAux.Name = "ctrOp5CBFP_InclAux"
        Me.ctrOp5CBFP_InclAux.Size = New System.Drawing.Size(82, 17)
        Me.ctrOp5CBFP_InclAux.TabIndex = 16
        Me.ctrOp5CBFP_InclAux.Text = "Include Aux"
        Me.ctrOp5CBFP_InclAux.UseVisualStyleBackColor = True
        Me.ctrOp5CBFP_InclAux.Visible = False
        '
        'ctrOp5TCS
        '
        Me.ctrOp5TCS.AutoSize = True
        Me.ctrOp5TCS.Checked = True
        Me.ctrOp5TCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5TCS.Location = New System.Drawing.Point(15, 333)
        Me.ctrOp5TCS.Name = "ctrOp5TCS"
        Me.ctrOp5TCS.Size = New System.Drawing.Size(76, 17)
        Me.ctrOp5TCS.TabIndex = 14
        Me.ctrOp5TCS.Text = "TCS Alarm"
        Me.ctrOp5TCS.UseVisualStyleBackColor = True
        Me.ctrOp5TCS.Visible = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(115, 389)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(12, 13)
        Me.Label328.TabIndex = 37
        Me.Label328.Text = "s"
        Me.Label328.Visible = False
        '
        'ctrOp5CBFP_Dly
        '
        Me.ctrOp5CBFP_Dly.DecimalPlaces = 2
        Me.ctrOp5CBFP_Dly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrOp5CBFP_Dly.Location = New System.Drawing.Point(60, 382)
        Me.ctrOp5CBFP_Dly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrOp5CBFP_Dly.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp5CBFP_Dly.Name = "ctrOp5CBFP_Dly"
        Me.ctrOp5CBFP_Dly.Size = New System.Drawing.Size(50, 20)
        Me.ctrOp5CBFP_Dly.TabIndex = 15
        Me.ctrOp5CBFP_Dly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrOp5CBFP_Dly.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp5CBFP_Dly.Visible = False
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(12, 384)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(34, 13)
        Me.Label329.TabIndex = 35
        Me.Label329.Text = "Delay"
        Me.Label329.Visible = False
        '
        'ctrOp5Control
        '
        Me.ctrOp5Control.AutoSize = True
        Me.ctrOp5Control.Checked = True
        Me.ctrOp5Control.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5Control.Location = New System.Drawing.Point(15, 312)
        Me.ctrOp5Control.Name = "ctrOp5Control"
        Me.ctrOp5Control.Size = New System.Drawing.Size(63, 17)
        Me.ctrOp5Control.TabIndex = 13
        Me.ctrOp5Control.Text = "Remote"
        Me.ctrOp5Control.UseVisualStyleBackColor = True
        Me.ctrOp5Control.Visible = False
        '
        'ctrOp5Aux2
        '
        Me.ctrOp5Aux2.AutoSize = True
        Me.ctrOp5Aux2.Checked = True
        Me.ctrOp5Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5Aux2.Location = New System.Drawing.Point(15, 289)
        Me.ctrOp5Aux2.Name = "ctrOp5Aux2"
        Me.ctrOp5Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp5Aux2.TabIndex = 12
        Me.ctrOp5Aux2.Text = "Aux 2"
        Me.ctrOp5Aux2.UseVisualStyleBackColor = True
        Me.ctrOp5Aux2.Visible = False
        '
        'ctrOp5Aux1
        '
        Me.ctrOp5Aux1.AutoSize = True
        Me.ctrOp5Aux1.Checked = True
        Me.ctrOp5Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5Aux1.Location = New System.Drawing.Point(15, 266)
        Me.ctrOp5Aux1.Name = "ctrOp5Aux1"
        Me.ctrOp5Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp5Aux1.TabIndex = 11
        Me.ctrOp5Aux1.Text = "Aux 1"
        Me.ctrOp5Aux1.UseVisualStyleBackColor = True
        Me.ctrOp5Aux1.Visible = False
        '
        'ctrOp5Rst
        '
        Me.ctrOp5Rst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp5Rst.FormattingEnabled = True
        Me.ctrOp5Rst.Location = New System.Drawing.Point(63, 62)
        Me.ctrOp5Rst.Name = "ctrOp5Rst"
        Me.ctrOp5Rst.Size = New System.Drawing.Size(64, 21)
        Me.ctrOp5Rst.TabIndex = 3
        Me.ctrOp5Rst.Visible = False
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(12, 65)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(35, 13)
        Me.Label330.TabIndex = 25
        Me.Label330.Text = "Reset"
        Me.Label330.Visible = False
        '
        'ctrOp5Thml
        '
        Me.ctrOp5Thml.AutoSize = True
        Me.ctrOp5Thml.Checked = True
        Me.ctrOp5Thml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5Thml.Location = New System.Drawing.Point(15, 243)
        Me.ctrOp5Thml.Name = "ctrOp5Thml"
        Me.ctrOp5Thml.Size = New System.Drawing.Size(116, 17)
        Me.ctrOp5Thml.TabIndex = 10
        Me.ctrOp5Thml.Text = "Thermal OL (Alarm)"
        Me.ctrOp5Thml.UseVisualStyleBackColor = True
        Me.ctrOp5Thml.Visible = False
        '
        'ctrOp5EFHigh
        '
        Me.ctrOp5EFHigh.AutoSize = True
        Me.ctrOp5EFHigh.Checked = True
        Me.ctrOp5EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5EFHigh.Location = New System.Drawing.Point(15, 197)
        Me.ctrOp5EFHigh.Name = "ctrOp5EFHigh"
        Me.ctrOp5EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp5EFHigh.TabIndex = 8
        Me.ctrOp5EFHigh.Text = "Io>>"
        Me.ctrOp5EFHigh.UseVisualStyleBackColor = True
        Me.ctrOp5EFHigh.Visible = False
        '
        'ctrOp5EFLow
        '
        Me.ctrOp5EFLow.AutoSize = True
        Me.ctrOp5EFLow.Checked = True
        Me.ctrOp5EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5EFLow.Location = New System.Drawing.Point(15, 174)
        Me.ctrOp5EFLow.Name = "ctrOp5EFLow"
        Me.ctrOp5EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp5EFLow.TabIndex = 7
        Me.ctrOp5EFLow.Text = "Io>"
        Me.ctrOp5EFLow.UseVisualStyleBackColor = True
        Me.ctrOp5EFLow.Visible = False
        '
        'ctrOp5IxHigh
        '
        Me.ctrOp5IxHigh.AutoSize = True
        Me.ctrOp5IxHigh.Checked = True
        Me.ctrOp5IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5IxHigh.Location = New System.Drawing.Point(15, 151)
        Me.ctrOp5IxHigh.Name = "ctrOp5IxHigh"
        Me.ctrOp5IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp5IxHigh.TabIndex = 6
        Me.ctrOp5IxHigh.Text = "I>>>"
        Me.ctrOp5IxHigh.UseVisualStyleBackColor = True
        Me.ctrOp5IxHigh.Visible = False
        '
        'ctrOp5Func
        '
        Me.ctrOp5Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp5Func.FormattingEnabled = True
        Me.ctrOp5Func.Location = New System.Drawing.Point(63, 28)
        Me.ctrOp5Func.Name = "ctrOp5Func"
        Me.ctrOp5Func.Size = New System.Drawing.Size(81, 21)
        Me.ctrOp5Func.TabIndex = 2
        '
        'ctrOp5IHigh
        '
        Me.ctrOp5IHigh.AutoSize = True
        Me.ctrOp5IHigh.Checked = True
        Me.ctrOp5IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5IHigh.Location = New System.Drawing.Point(15, 129)
        Me.ctrOp5IHigh.Name = "ctrOp5IHigh"
        Me.ctrOp5IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp5IHigh.TabIndex = 5
        Me.ctrOp5IHigh.Text = "I>>"
        Me.ctrOp5IHigh.UseVisualStyleBackColor = True
        Me.ctrOp5IHigh.Visible = False
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(12, 31)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(48, 13)
        Me.Label331.TabIndex = 23
        Me.Label331.Text = "Function"
        '
        'ctrOp5ILow
        '
        Me.ctrOp5ILow.AutoSize = True
        Me.ctrOp5ILow.Checked = True
        Me.ctrOp5ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp5ILow.Location = New System.Drawing.Point(15, 107)
        Me.ctrOp5ILow.Name = "ctrOp5ILow"
        Me.ctrOp5ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrOp5ILow.TabIndex = 4
        Me.ctrOp5ILow.Text = "I>"
        Me.ctrOp5ILow.UseVisualStyleBackColor = True
        Me.ctrOp5ILow.Visible = False
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label190)
        Me.GroupBox40.Controls.Add(Me.ctrIRFYes)
        Me.GroupBox40.Controls.Add(Me.ctrIRFNo)
        Me.GroupBox40.Location = New System.Drawing.Point(20, 380)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(136, 52)
        Me.GroupBox40.TabIndex = 42
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Relay IRF"
        Me.GroupBox40.Visible = False
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(154, 376)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(12, 13)
        Me.Label190.TabIndex = 19
        Me.Label190.Text = "s"
        '
        'ctrIRFYes
        '
        Me.ctrIRFYes.AutoSize = True
        Me.ctrIRFYes.Checked = True
        Me.ctrIRFYes.Location = New System.Drawing.Point(66, 27)
        Me.ctrIRFYes.Name = "ctrIRFYes"
        Me.ctrIRFYes.Size = New System.Drawing.Size(43, 17)
        Me.ctrIRFYes.TabIndex = 40
        Me.ctrIRFYes.TabStop = True
        Me.ctrIRFYes.Text = "Yes"
        Me.ctrIRFYes.UseVisualStyleBackColor = True
        '
        'ctrIRFNo
        '
        Me.ctrIRFNo.AutoSize = True
        Me.ctrIRFNo.Location = New System.Drawing.Point(17, 27)
        Me.ctrIRFNo.Name = "ctrIRFNo"
        Me.ctrIRFNo.Size = New System.Drawing.Size(39, 17)
        Me.ctrIRFNo.TabIndex = 41
        Me.ctrIRFNo.Text = "No"
        Me.ctrIRFNo.UseVisualStyleBackColor = True
        '
        'btnWriteOutputSet
        '
        Me.btnWriteOutputSet.Location = New System.Drawing.Point(841, 428)
        Me.btnWriteOutputSet.Name = "btnWriteOutputSet"
        Me.btnWriteOutputSet.Size = New System.Drawing.Size(122, 26)
        Me.btnWriteOutputSet.TabIndex = 38
        Me.btnWriteOutputSet.Text = "Write Output Settings"
        Me.btnWriteOutputSet.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ctrOp4RecloserBlock)
        Me.GroupBox28.Controls.Add(Me.ctrOp4RecloserRun)
        Me.GroupBox28.Controls.Add(Me.ctrOp4CBFail)
        Me.GroupBox28.Controls.Add(Me.ctrOp4CBClose)
        Me.GroupBox28.Controls.Add(Me.ctrOp4EFxHigh)
        Me.GroupBox28.Controls.Add(Me.ctrOp4I2High)
        Me.GroupBox28.Controls.Add(Me.ctrOp4I2Low)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Dmd)
        Me.GroupBox28.Controls.Add(Me.ctrOp4CBFP_InclAux)
        Me.GroupBox28.Controls.Add(Me.ctrOp4TCS)
        Me.GroupBox28.Controls.Add(Me.Label127)
        Me.GroupBox28.Controls.Add(Me.ctrOp4CBFP_Dly)
        Me.GroupBox28.Controls.Add(Me.Label128)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Control)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Aux2)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Aux1)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Rst)
        Me.GroupBox28.Controls.Add(Me.Label123)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Thml)
        Me.GroupBox28.Controls.Add(Me.ctrOp4EFHigh)
        Me.GroupBox28.Controls.Add(Me.ctrOp4EFLow)
        Me.GroupBox28.Controls.Add(Me.ctrOp4IxHigh)
        Me.GroupBox28.Controls.Add(Me.ctrOp4Func)
        Me.GroupBox28.Controls.Add(Me.ctrOp4IHigh)
        Me.GroupBox28.Controls.Add(Me.Label124)
        Me.GroupBox28.Controls.Add(Me.ctrOp4ILow)
        Me.GroupBox28.Location = New System.Drawing.Point(532, 17)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(179, 442)
        Me.GroupBox28.TabIndex = 3
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Relay 4"
        '
        'ctrOp4RecloserBlock
        '
        Me.ctrOp4RecloserBlock.AutoSize = True
        Me.ctrOp4RecloserBlock.Checked = True
        Me.ctrOp4RecloserBlock.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4RecloserBlock.Location = New System.Drawing.Point(75, 220)
        Me.ctrOp4RecloserBlock.Name = "ctrOp4RecloserBlock"
        Me.ctrOp4RecloserBlock.Size = New System.Drawing.Size(107, 17)
        Me.ctrOp4RecloserBlock.TabIndex = 21
        Me.ctrOp4RecloserBlock.Text = "Recloser Locked"
        Me.ctrOp4RecloserBlock.UseVisualStyleBackColor = True
        '
        'ctrOp4RecloserRun
        '
        Me.ctrOp4RecloserRun.AutoSize = True
        Me.ctrOp4RecloserRun.Checked = True
        Me.ctrOp4RecloserRun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4RecloserRun.Location = New System.Drawing.Point(75, 197)
        Me.ctrOp4RecloserRun.Name = "ctrOp4RecloserRun"
        Me.ctrOp4RecloserRun.Size = New System.Drawing.Size(91, 17)
        Me.ctrOp4RecloserRun.TabIndex = 20
        Me.ctrOp4RecloserRun.Text = "Recloser Run"
        Me.ctrOp4RecloserRun.UseVisualStyleBackColor = True
        '
        'ctrOp4CBFail
        '
        Me.ctrOp4CBFail.AutoSize = True
        Me.ctrOp4CBFail.Checked = True
        Me.ctrOp4CBFail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4CBFail.Location = New System.Drawing.Point(75, 174)
        Me.ctrOp4CBFail.Name = "ctrOp4CBFail"
        Me.ctrOp4CBFail.Size = New System.Drawing.Size(59, 17)
        Me.ctrOp4CBFail.TabIndex = 19
        Me.ctrOp4CBFail.Text = "CB Fail"
        Me.ctrOp4CBFail.UseVisualStyleBackColor = True
        '
        'ctrOp4CBClose
        '
        Me.ctrOp4CBClose.AutoSize = True
        Me.ctrOp4CBClose.Checked = True
        Me.ctrOp4CBClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4CBClose.Location = New System.Drawing.Point(75, 151)
        Me.ctrOp4CBClose.Name = "ctrOp4CBClose"
        Me.ctrOp4CBClose.Size = New System.Drawing.Size(69, 17)
        Me.ctrOp4CBClose.TabIndex = 18
        Me.ctrOp4CBClose.Text = "CB Close"
        Me.ctrOp4CBClose.UseVisualStyleBackColor = True
        '
        'ctrOp4EFxHigh
        '
        Me.ctrOp4EFxHigh.AutoSize = True
        Me.ctrOp4EFxHigh.Checked = True
        Me.ctrOp4EFxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4EFxHigh.Location = New System.Drawing.Point(15, 220)
        Me.ctrOp4EFxHigh.Name = "ctrOp4EFxHigh"
        Me.ctrOp4EFxHigh.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp4EFxHigh.TabIndex = 9
        Me.ctrOp4EFxHigh.Text = "Io>>>"
        Me.ctrOp4EFxHigh.UseVisualStyleBackColor = True
        Me.ctrOp4EFxHigh.Visible = False
        '
        'ctrOp4I2High
        '
        Me.ctrOp4I2High.AutoSize = True
        Me.ctrOp4I2High.Checked = True
        Me.ctrOp4I2High.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4I2High.Location = New System.Drawing.Point(75, 129)
        Me.ctrOp4I2High.Name = "ctrOp4I2High"
        Me.ctrOp4I2High.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp4I2High.TabIndex = 17
        Me.ctrOp4I2High.Text = "I2>>"
        Me.ctrOp4I2High.UseVisualStyleBackColor = True
        '
        'ctrOp4I2Low
        '
        Me.ctrOp4I2Low.AutoSize = True
        Me.ctrOp4I2Low.Checked = True
        Me.ctrOp4I2Low.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4I2Low.Location = New System.Drawing.Point(75, 107)
        Me.ctrOp4I2Low.Name = "ctrOp4I2Low"
        Me.ctrOp4I2Low.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp4I2Low.TabIndex = 16
        Me.ctrOp4I2Low.Text = "I2>"
        Me.ctrOp4I2Low.UseVisualStyleBackColor = True
        '
        'ctrOp4Dmd
        '
        Me.ctrOp4Dmd.AutoSize = True
        Me.ctrOp4Dmd.Checked = True
        Me.ctrOp4Dmd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4Dmd.Location = New System.Drawing.Point(15, 358)
        Me.ctrOp4Dmd.Name = "ctrOp4Dmd"
        Me.ctrOp4Dmd.Size = New System.Drawing.Size(95, 17)
        Me.ctrOp4Dmd.TabIndex = 15
        Me.ctrOp4Dmd.Text = "Demand Alarm"
        Me.ctrOp4Dmd.UseVisualStyleBackColor = True
        Me.ctrOp4Dmd.Visible = False
        '
        'ctrOp4CBFP_InclAux
        '
        Me.ctrOp4CBFP_InclAux.AutoSize = True
        Me.ctrOp4CBFP_InclAux.Checked = True
        Me.ctrOp4CBFP_InclAux.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4CBFP_InclAux.Location = New System.Drawing.Point(15, 408)
        Me.ctrOp4CBFP_InclAux.Name = "ctrOp4CBFP_InclAux"
        Me.ctrOp4CBFP_InclAux.Size = New System.Drawing.Size(82, 17)
        Me.ctrOp4CBFP_InclAux.TabIndex = 16
        Me.ctrOp4CBFP_InclAux.Text = "Include Aux"
        Me.ctrOp4CBFP_InclAux.UseVisualStyleBackColor = True
        Me.ctrOp4CBFP_InclAux.Visible = False
        '
        'ctrOp4TCS
        '
        Me.ctrOp4TCS.AutoSize = True
        Me.ctrOp4TCS.Checked = True
        Me.ctrOp4TCS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4TCS.Location = New System.Drawing.Point(15, 333)
        Me.ctrOp4TCS.Name = "ctrOp4TCS"
        Me.ctrOp4TCS.Size = New System.Drawing.Size(76, 17)
        Me.ctrOp4TCS.TabIndex = 14
        Me.ctrOp4TCS.Text = "TCS Alarm"
        Me.ctrOp4TCS.UseVisualStyleBackColor = True
        Me.ctrOp4TCS.Visible = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(115, 389)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(12, 13)
        Me.Label127.TabIndex = 37
        Me.Label127.Text = "s"
        Me.Label127.Visible = False
        '
        'ctrOp4CBFP_Dly
        '
        Me.ctrOp4CBFP_Dly.DecimalPlaces = 2
        Me.ctrOp4CBFP_Dly.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrOp4CBFP_Dly.Location = New System.Drawing.Point(60, 382)
        Me.ctrOp4CBFP_Dly.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ctrOp4CBFP_Dly.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp4CBFP_Dly.Name = "ctrOp4CBFP_Dly"
        Me.ctrOp4CBFP_Dly.Size = New System.Drawing.Size(50, 20)
        Me.ctrOp4CBFP_Dly.TabIndex = 15
        Me.ctrOp4CBFP_Dly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrOp4CBFP_Dly.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrOp4CBFP_Dly.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(12, 384)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(34, 13)
        Me.Label128.TabIndex = 35
        Me.Label128.Text = "Delay"
        Me.Label128.Visible = False
        '
        'ctrOp4Control
        '
        Me.ctrOp4Control.AutoSize = True
        Me.ctrOp4Control.Checked = True
        Me.ctrOp4Control.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4Control.Location = New System.Drawing.Point(15, 312)
        Me.ctrOp4Control.Name = "ctrOp4Control"
        Me.ctrOp4Control.Size = New System.Drawing.Size(63, 17)
        Me.ctrOp4Control.TabIndex = 13
        Me.ctrOp4Control.Text = "Remote"
        Me.ctrOp4Control.UseVisualStyleBackColor = True
        Me.ctrOp4Control.Visible = False
        '
        'ctrOp4Aux2
        '
        Me.ctrOp4Aux2.AutoSize = True
        Me.ctrOp4Aux2.Checked = True
        Me.ctrOp4Aux2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4Aux2.Location = New System.Drawing.Point(15, 289)
        Me.ctrOp4Aux2.Name = "ctrOp4Aux2"
        Me.ctrOp4Aux2.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp4Aux2.TabIndex = 12
        Me.ctrOp4Aux2.Text = "Aux 2"
        Me.ctrOp4Aux2.UseVisualStyleBackColor = True
        Me.ctrOp4Aux2.Visible = False
        '
        'ctrOp4Aux1
        '
        Me.ctrOp4Aux1.AutoSize = True
        Me.ctrOp4Aux1.Checked = True
        Me.ctrOp4Aux1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4Aux1.Location = New System.Drawing.Point(15, 266)
        Me.ctrOp4Aux1.Name = "ctrOp4Aux1"
        Me.ctrOp4Aux1.Size = New System.Drawing.Size(53, 17)
        Me.ctrOp4Aux1.TabIndex = 11
        Me.ctrOp4Aux1.Text = "Aux 1"
        Me.ctrOp4Aux1.UseVisualStyleBackColor = True
        Me.ctrOp4Aux1.Visible = False
        '
        'ctrOp4Rst
        '
        Me.ctrOp4Rst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp4Rst.FormattingEnabled = True
        Me.ctrOp4Rst.Location = New System.Drawing.Point(63, 62)
        Me.ctrOp4Rst.Name = "ctrOp4Rst"
        Me.ctrOp4Rst.Size = New System.Drawing.Size(64, 21)
        Me.ctrOp4Rst.TabIndex = 3
        Me.ctrOp4Rst.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(12, 65)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(35, 13)
        Me.Label123.TabIndex = 25
        Me.Label123.Text = "Reset"
        Me.Label123.Visible = False
        '
        'ctrOp4Thml
        '
        Me.ctrOp4Thml.AutoSize = True
        Me.ctrOp4Thml.Checked = True
        Me.ctrOp4Thml.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4Thml.Location = New System.Drawing.Point(15, 243)
        Me.ctrOp4Thml.Name = "ctrOp4Thml"
        Me.ctrOp4Thml.Size = New System.Drawing.Size(116, 17)
        Me.ctrOp4Thml.TabIndex = 10
        Me.ctrOp4Thml.Text = "Thermal OL (Alarm)"
        Me.ctrOp4Thml.UseVisualStyleBackColor = True
        Me.ctrOp4Thml.Visible = False
        '
        'ctrOp4EFHigh
        '
        Me.ctrOp4EFHigh.AutoSize = True
        Me.ctrOp4EFHigh.Checked = True
        Me.ctrOp4EFHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4EFHigh.Location = New System.Drawing.Point(15, 197)
        Me.ctrOp4EFHigh.Name = "ctrOp4EFHigh"
        Me.ctrOp4EFHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp4EFHigh.TabIndex = 8
        Me.ctrOp4EFHigh.Text = "Io>>"
        Me.ctrOp4EFHigh.UseVisualStyleBackColor = True
        Me.ctrOp4EFHigh.Visible = False
        '
        'ctrOp4EFLow
        '
        Me.ctrOp4EFLow.AutoSize = True
        Me.ctrOp4EFLow.Checked = True
        Me.ctrOp4EFLow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4EFLow.Location = New System.Drawing.Point(15, 174)
        Me.ctrOp4EFLow.Name = "ctrOp4EFLow"
        Me.ctrOp4EFLow.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp4EFLow.TabIndex = 7
        Me.ctrOp4EFLow.Text = "Io>"
        Me.ctrOp4EFLow.UseVisualStyleBackColor = True
        Me.ctrOp4EFLow.Visible = False
        '
        'ctrOp4IxHigh
        '
        Me.ctrOp4IxHigh.AutoSize = True
        Me.ctrOp4IxHigh.Checked = True
        Me.ctrOp4IxHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4IxHigh.Location = New System.Drawing.Point(15, 151)
        Me.ctrOp4IxHigh.Name = "ctrOp4IxHigh"
        Me.ctrOp4IxHigh.Size = New System.Drawing.Size(47, 17)
        Me.ctrOp4IxHigh.TabIndex = 6
        Me.ctrOp4IxHigh.Text = "I>>>"
        Me.ctrOp4IxHigh.UseVisualStyleBackColor = True
        Me.ctrOp4IxHigh.Visible = False
        '
        'ctrOp4Func
        '
        Me.ctrOp4Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrOp4Func.FormattingEnabled = True
        Me.ctrOp4Func.Location = New System.Drawing.Point(63, 28)
        Me.ctrOp4Func.Name = "ctrOp4Func"
        Me.ctrOp4Func.Size = New System.Drawing.Size(81, 21)
        Me.ctrOp4Func.TabIndex = 2
        '
        'ctrOp4IHigh
        '
        Me.ctrOp4IHigh.AutoSize = True
        Me.ctrOp4IHigh.Checked = True
        Me.ctrOp4IHigh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4IHigh.Location = New System.Drawing.Point(15, 129)
        Me.ctrOp4IHigh.Name = "ctrOp4IHigh"
        Me.ctrOp4IHigh.Size = New System.Drawing.Size(41, 17)
        Me.ctrOp4IHigh.TabIndex = 5
        Me.ctrOp4IHigh.Text = "I>>"
        Me.ctrOp4IHigh.UseVisualStyleBackColor = True
        Me.ctrOp4IHigh.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(12, 31)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(48, 13)
        Me.Label124.TabIndex = 23
        Me.Label124.Text = "Function"
        '
        'ctrOp4ILow
        '
        Me.ctrOp4ILow.AutoSize = True
        Me.ctrOp4ILow.Checked = True
        Me.ctrOp4ILow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrOp4ILow.Location = New System.Drawing.Point(15, 107)
        Me.ctrOp4ILow.Name = "ctrOp4ILow"
        Me.ctrOp4ILow.Size = New System.Drawing.Size(35, 17)
        Me.ctrOp4ILow.TabIndex = 4
        Me.ctrOp4ILow.Text = "I>"
        Me.ctrOp4ILow.UseVisualStyleBackColor = True
        Me.ctrOp4ILow.Visible = False
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.ctrOp3RecloserBlock)
        Me.GroupBox27.Controls.Add(Me.ctrOp3RecloserRun)
        Me.GroupBox27.Controls.Add(Me.ctrOp3CBFail)
        Me.GroupBox27.Controls.Add(Me.ctrOp3CBClose)
        Me.GroupBox27.Controls.Add(Me.ctrOp3EFxHigh)
        Me.GroupBox27.Controls.Add(Me.ctrOp3I2High)
        Me.GroupBox27.Controls.Add(Me.ctrOp3I2Low)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Dmd)
        Me.GroupBox27.Controls.Add(Me.ctrOp3CBFP_InclAux)
        Me.GroupBox27.Controls.Add(Me.ctrOp3TCS)
        Me.GroupBox27.Controls.Add(Me.Label125)
        Me.GroupBox27.Controls.Add(Me.ctrOp3CBFP_Dly)
        Me.GroupBox27.Controls.Add(Me.Label126)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Control)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Aux2)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Aux1)
        Me.GroupBox27.Controls.Add(Me.ctrOp3Rst)
    End Sub

End Class
