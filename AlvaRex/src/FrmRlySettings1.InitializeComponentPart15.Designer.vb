Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.CheckBox139.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox139.TabIndex = 26
        Me.CheckBox139.Text = "Thermal OL Trip"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Checked = True
        Me.CheckBox140.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox140.Location = New System.Drawing.Point(89, 213)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox140.TabIndex = 28
        Me.CheckBox140.Text = "Recloser Run"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Checked = True
        Me.CheckBox141.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox141.Location = New System.Drawing.Point(89, 191)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox141.TabIndex = 27
        Me.CheckBox141.Text = "CB Fail"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Checked = True
        Me.CheckBox142.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox142.Location = New System.Drawing.Point(89, 125)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox142.TabIndex = 22
        Me.CheckBox142.Text = "Aux 2"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Checked = True
        Me.CheckBox143.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox143.Location = New System.Drawing.Point(89, 147)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox143.TabIndex = 25
        Me.CheckBox143.Text = "Thermal OL Alarm"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Checked = True
        Me.CheckBox144.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox144.Location = New System.Drawing.Point(89, 81)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox144.TabIndex = 18
        Me.CheckBox144.Text = "Input 2"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Checked = True
        Me.CheckBox145.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox145.Location = New System.Drawing.Point(16, 345)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox145.TabIndex = 16
        Me.CheckBox145.Text = "tI2>>"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Checked = True
        Me.CheckBox146.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox146.Location = New System.Drawing.Point(16, 257)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox146.TabIndex = 12
        Me.CheckBox146.Text = "tIo>>"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Checked = True
        Me.CheckBox147.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox147.Location = New System.Drawing.Point(89, 103)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox147.TabIndex = 21
        Me.CheckBox147.Text = "Aux 1"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Checked = True
        Me.CheckBox148.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox148.Location = New System.Drawing.Point(16, 323)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox148.TabIndex = 15
        Me.CheckBox148.Text = "tI2>"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Checked = True
        Me.CheckBox149.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox149.Location = New System.Drawing.Point(16, 279)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox149.TabIndex = 13
        Me.CheckBox149.Text = "Io>>>"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(65, 25)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.Text = "No"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(110, 25)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton16.TabIndex = 2
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Yes"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Checked = True
        Me.CheckBox150.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox150.Location = New System.Drawing.Point(89, 59)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox150.TabIndex = 17
        Me.CheckBox150.Text = "Input 1"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(13, 27)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(46, 13)
        Me.Label337.TabIndex = 30
        Me.Label337.Text = "Enable?"
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Checked = True
        Me.CheckBox151.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox151.Location = New System.Drawing.Point(16, 169)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox151.TabIndex = 8
        Me.CheckBox151.Text = "tI>>>"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Checked = True
        Me.CheckBox152.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox152.Location = New System.Drawing.Point(16, 301)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox152.TabIndex = 14
        Me.CheckBox152.Text = "tIo>>>"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Checked = True
        Me.CheckBox153.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox153.Location = New System.Drawing.Point(16, 235)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox153.TabIndex = 11
        Me.CheckBox153.Text = "Io>>"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Checked = True
        Me.CheckBox154.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox154.Location = New System.Drawing.Point(16, 213)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox154.TabIndex = 10
        Me.CheckBox154.Text = "tIo>"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Checked = True
        Me.CheckBox155.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox155.Location = New System.Drawing.Point(16, 191)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox155.TabIndex = 9
        Me.CheckBox155.Text = "Io>"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Checked = True
        Me.CheckBox156.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox156.Location = New System.Drawing.Point(16, 147)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox156.TabIndex = 7
        Me.CheckBox156.Text = "I>>>"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Checked = True
        Me.CheckBox157.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox157.Location = New System.Drawing.Point(16, 125)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox157.TabIndex = 6
        Me.CheckBox157.Text = "tI>>"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Checked = True
        Me.CheckBox158.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox158.Location = New System.Drawing.Point(16, 103)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox158.TabIndex = 5
        Me.CheckBox158.Text = "I>>"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Checked = True
        Me.CheckBox159.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox159.Location = New System.Drawing.Point(16, 81)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox159.TabIndex = 4
        Me.CheckBox159.Text = "tI>"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Checked = True
        Me.CheckBox160.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox160.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox160.TabIndex = 3
        Me.CheckBox160.Text = "I>"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.CheckBox161)
        Me.GroupBox66.Controls.Add(Me.CheckBox162)
        Me.GroupBox66.Controls.Add(Me.CheckBox163)
        Me.GroupBox66.Controls.Add(Me.CheckBox164)
        Me.GroupBox66.Controls.Add(Me.CheckBox165)
        Me.GroupBox66.Controls.Add(Me.CheckBox166)
        Me.GroupBox66.Controls.Add(Me.CheckBox167)
        Me.GroupBox66.Controls.Add(Me.CheckBox168)
        Me.GroupBox66.Controls.Add(Me.CheckBox169)
        Me.GroupBox66.Controls.Add(Me.CheckBox170)
        Me.GroupBox66.Controls.Add(Me.CheckBox171)
        Me.GroupBox66.Controls.Add(Me.CheckBox172)
        Me.GroupBox66.Controls.Add(Me.CheckBox173)
        Me.GroupBox66.Controls.Add(Me.RadioButton17)
        Me.GroupBox66.Controls.Add(Me.RadioButton18)
        Me.GroupBox66.Controls.Add(Me.CheckBox174)
        Me.GroupBox66.Controls.Add(Me.Label338)
        Me.GroupBox66.Controls.Add(Me.CheckBox175)
        Me.GroupBox66.Controls.Add(Me.CheckBox176)
        Me.GroupBox66.Controls.Add(Me.CheckBox177)
        Me.GroupBox66.Controls.Add(Me.CheckBox178)
        Me.GroupBox66.Controls.Add(Me.CheckBox179)
        Me.GroupBox66.Controls.Add(Me.CheckBox180)
        Me.GroupBox66.Controls.Add(Me.CheckBox181)
        Me.GroupBox66.Controls.Add(Me.CheckBox182)
        Me.GroupBox66.Controls.Add(Me.CheckBox183)
        Me.GroupBox66.Controls.Add(Me.CheckBox184)
        Me.GroupBox66.Location = New System.Drawing.Point(234, 13)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox66.TabIndex = 2
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "LED 5"
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Checked = True
        Me.CheckBox161.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox161.Location = New System.Drawing.Point(89, 257)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox161.TabIndex = 30
        Me.CheckBox161.Text = "TCS Alarm"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Checked = True
        Me.CheckBox162.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox162.Location = New System.Drawing.Point(89, 235)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox162.TabIndex = 29
        Me.CheckBox162.Text = "Recloser Locked"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Checked = True
        Me.CheckBox163.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox163.Location = New System.Drawing.Point(89, 169)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox163.TabIndex = 26
        Me.CheckBox163.Text = "Thermal OL Trip"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Checked = True
        Me.CheckBox164.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox164.Location = New System.Drawing.Point(89, 213)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox164.TabIndex = 28
        Me.CheckBox164.Text = "Recloser Run"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Checked = True
        Me.CheckBox165.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox165.Location = New System.Drawing.Point(89, 191)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox165.TabIndex = 27
        Me.CheckBox165.Text = "CB Fail"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Checked = True
        Me.CheckBox166.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox166.Location = New System.Drawing.Point(89, 125)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox166.TabIndex = 22
        Me.CheckBox166.Text = "Aux 2"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Checked = True
        Me.CheckBox167.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox167.Location = New System.Drawing.Point(89, 147)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox167.TabIndex = 25
        Me.CheckBox167.Text = "Thermal OL Alarm"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Checked = True
        Me.CheckBox168.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox168.Location = New System.Drawing.Point(89, 81)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox168.TabIndex = 18
        Me.CheckBox168.Text = "Input 2"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Checked = True
        Me.CheckBox169.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox169.Location = New System.Drawing.Point(16, 345)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox169.TabIndex = 16
        Me.CheckBox169.Text = "tI2>>"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Checked = True
        Me.CheckBox170.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox170.Location = New System.Drawing.Point(16, 257)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox170.TabIndex = 12
        Me.CheckBox170.Text = "tIo>>"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Checked = True
        Me.CheckBox171.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox171.Location = New System.Drawing.Point(89, 103)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox171.TabIndex = 21
        Me.CheckBox171.Text = "Aux 1"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Checked = True
        Me.CheckBox172.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox172.Location = New System.Drawing.Point(16, 323)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox172.TabIndex = 15
        Me.CheckBox172.Text = "tI2>"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Checked = True
        Me.CheckBox173.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox173.Location = New System.Drawing.Point(16, 279)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox173.TabIndex = 13
        Me.CheckBox173.Text = "Io>>>"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(65, 25)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = "No"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(110, 25)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Yes"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Checked = True
        Me.CheckBox174.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox174.Location = New System.Drawing.Point(89, 59)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox174.TabIndex = 17
        Me.CheckBox174.Text = "Input 1"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(13, 27)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(46, 13)
        Me.Label338.TabIndex = 30
        Me.Label338.Text = "Enable?"
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Checked = True
        Me.CheckBox175.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox175.Location = New System.Drawing.Point(16, 169)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox175.TabIndex = 8
        Me.CheckBox175.Text = "tI>>>"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Checked = True
        Me.CheckBox176.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox176.Location = New System.Drawing.Point(16, 301)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox176.TabIndex = 14
        Me.CheckBox176.Text = "tIo>>>"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Checked = True
        Me.CheckBox177.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox177.Location = New System.Drawing.Point(16, 235)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox177.TabIndex = 11
        Me.CheckBox177.Text = "Io>>"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Checked = True
        Me.CheckBox178.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox178.Location = New System.Drawing.Point(16, 213)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox178.TabIndex = 10
        Me.CheckBox178.Text = "tIo>"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Checked = True
        Me.CheckBox179.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox179.Location = New System.Drawing.Point(16, 191)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox179.TabIndex = 9
        Me.CheckBox179.Text = "Io>"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Checked = True
        Me.CheckBox180.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox180.Location = New System.Drawing.Point(16, 147)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox180.TabIndex = 7
        Me.CheckBox180.Text = "I>>>"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Checked = True
        Me.CheckBox181.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox181.Location = New System.Drawing.Point(16, 125)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox181.TabIndex = 6
        Me.CheckBox181.Text = "tI>>"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Checked = True
        Me.CheckBox182.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox182.Location = New System.Drawing.Point(16, 103)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox182.TabIndex = 5
        Me.CheckBox182.Text = "I>>"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Checked = True
        Me.CheckBox183.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox183.Location = New System.Drawing.Point(16, 81)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox183.TabIndex = 4
        Me.CheckBox183.Text = "tI>"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Checked = True
        Me.CheckBox184.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox184.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox184.TabIndex = 3
        Me.CheckBox184.Text = "I>"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(766, 420)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox185.TabIndex = 24
        Me.CheckBox185.Text = "Aux 4"
        Me.CheckBox185.UseVisualStyleBackColor = True
        Me.CheckBox185.Visible = False
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.CheckBox186)
        Me.GroupBox67.Controls.Add(Me.CheckBox187)
        Me.GroupBox67.Controls.Add(Me.CheckBox188)
        Me.GroupBox67.Controls.Add(Me.CheckBox189)
        Me.GroupBox67.Controls.Add(Me.CheckBox190)
        Me.GroupBox67.Controls.Add(Me.CheckBox191)
        Me.GroupBox67.Controls.Add(Me.CheckBox192)
        Me.GroupBox67.Controls.Add(Me.CheckBox193)
        Me.GroupBox67.Controls.Add(Me.CheckBox194)
        Me.GroupBox67.Controls.Add(Me.CheckBox195)
        Me.GroupBox67.Controls.Add(Me.CheckBox196)
        Me.GroupBox67.Controls.Add(Me.CheckBox197)
        Me.GroupBox67.Controls.Add(Me.CheckBox198)
        Me.GroupBox67.Controls.Add(Me.RadioButton19)
        Me.GroupBox67.Controls.Add(Me.RadioButton20)
        Me.GroupBox67.Controls.Add(Me.CheckBox199)
        Me.GroupBox67.Controls.Add(Me.Label339)
        Me.GroupBox67.Controls.Add(Me.CheckBox200)
        Me.GroupBox67.Controls.Add(Me.CheckBox201)
        Me.GroupBox67.Controls.Add(Me.CheckBox202)
        Me.GroupBox67.Controls.Add(Me.CheckBox203)
        Me.GroupBox67.Controls.Add(Me.CheckBox204)
        Me.GroupBox67.Controls.Add(Me.CheckBox205)
        Me.GroupBox67.Controls.Add(Me.CheckBox206)
        Me.GroupBox67.Controls.Add(Me.CheckBox207)
        Me.GroupBox67.Controls.Add(Me.CheckBox208)
        Me.GroupBox67.Controls.Add(Me.CheckBox209)
        Me.GroupBox67.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox67.TabIndex = 1
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "LED 4"
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(89, 257)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox186.TabIndex = 30
        Me.CheckBox186.Text = "TCS Alarm"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(89, 235)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox187.TabIndex = 29
        Me.CheckBox187.Text = "Recloser Locked"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(89, 169)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox188.TabIndex = 26
        Me.CheckBox188.Text = "Thermal OL Trip"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(89, 213)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox189.TabIndex = 28
        Me.CheckBox189.Text = "Recloser Run"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(89, 191)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox190.TabIndex = 27
        Me.CheckBox190.Text = "CB Fail"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(89, 125)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox191.TabIndex = 22
        Me.CheckBox191.Text = "Aux 2"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(89, 147)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox192.TabIndex = 25
        Me.CheckBox192.Text = "Thermal OL Alarm"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(89, 81)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox193.TabIndex = 18
        Me.CheckBox193.Text = "Input 2"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(16, 345)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox194.TabIndex = 16
        Me.CheckBox194.Text = "tI2>>"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(16, 257)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox195.TabIndex = 12
        Me.CheckBox195.Text = "tIo>>"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(89, 103)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox196.TabIndex = 21
        Me.CheckBox196.Text = "Aux 1"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(16, 323)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox197.TabIndex = 15
        Me.CheckBox197.Text = "tI2>"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(16, 279)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox198.TabIndex = 13
        Me.CheckBox198.Text = "Io>>>"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(65, 25)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton19.TabIndex = 1
        Me.RadioButton19.Text = "No"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Checked = True
        Me.RadioButton20.Location = New System.Drawing.Point(110, 25)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton20.TabIndex = 2
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Yes"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(89, 59)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox199.TabIndex = 17
        Me.CheckBox199.Text = "Input 1"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(13, 27)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(46, 13)
        Me.Label339.TabIndex = 30
        Me.Label339.Text = "Enable?"
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(16, 169)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox200.TabIndex = 8
        Me.CheckBox200.Text = "tI>>>"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(16, 301)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox201.TabIndex = 14
        Me.CheckBox201.Text = "tIo>>>"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(16, 235)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox202.TabIndex = 11
        Me.CheckBox202.Text = "Io>>"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(16, 213)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox203.TabIndex = 10
        Me.CheckBox203.Text = "tIo>"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(16, 191)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox204.TabIndex = 9
        Me.CheckBox204.Text = "Io>"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(16, 147)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox205.TabIndex = 7
        Me.CheckBox205.Text = "I>>>"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(16, 125)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox206.TabIndex = 6
        Me.CheckBox206.Text = "tI>>"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(16, 103)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox207.TabIndex = 5
        Me.CheckBox207.Text = "I>>"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(16, 81)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox208.TabIndex = 4
        Me.CheckBox208.Text = "tI>"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox209.TabIndex = 3
        Me.CheckBox209.Text = "I>"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(583, 420)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox210.TabIndex = 24
        Me.CheckBox210.Text = "Aux 4"
        Me.CheckBox210.UseVisualStyleBackColor = True
        Me.CheckBox210.Visible = False
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(78, 398)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox211.TabIndex = 19
        Me.CheckBox211.Text = "Input 3"
        Me.CheckBox211.UseVisualStyleBackColor = True
        Me.CheckBox211.Visible = False
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(766, 398)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox212.TabIndex = 23
        Me.CheckBox212.Text = "Aux 3"
        Me.CheckBox212.UseVisualStyleBackColor = True
        Me.CheckBox212.Visible = False
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(359, 420)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox213.TabIndex = 24
        Me.CheckBox213.Text = "Aux 4"
        Me.CheckBox213.UseVisualStyleBackColor = True
        Me.CheckBox213.Visible = False
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(78, 420)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox214.TabIndex = 20
        Me.CheckBox214.Text = "Input 4"
        Me.CheckBox214.UseVisualStyleBackColor = True
        Me.CheckBox214.Visible = False
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(687, 420)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox215.TabIndex = 20
        Me.CheckBox215.Text = "Input 4"
        Me.CheckBox215.UseVisualStyleBackColor = True
        Me.CheckBox215.Visible = False
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(583, 398)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox216.TabIndex = 23
        Me.CheckBox216.Text = "Aux 3"
        Me.CheckBox216.UseVisualStyleBackColor = True
        Me.CheckBox216.Visible = False
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(687, 398)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox217.TabIndex = 19
        Me.CheckBox217.Text = "Input 3"
        Me.CheckBox217.UseVisualStyleBackColor = True
        Me.CheckBox217.Visible = False
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(151, 420)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox218.TabIndex = 24
        Me.CheckBox218.Text = "Aux 4"
        Me.CheckBox218.UseVisualStyleBackColor = True
        Me.CheckBox218.Visible = False
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(486, 420)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox219.TabIndex = 20
        Me.CheckBox219.Text = "Input 4"
        Me.CheckBox219.UseVisualStyleBackColor = True
        Me.CheckBox219.Visible = False
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(359, 398)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox220.TabIndex = 23
        Me.CheckBox220.Text = "Aux 3"
        Me.CheckBox220.UseVisualStyleBackColor = True
        Me.CheckBox220.Visible = False
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(486, 398)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox221.TabIndex = 19
        Me.CheckBox221.Text = "Input 3"
        Me.CheckBox221.UseVisualStyleBackColor = True
        Me.CheckBox221.Visible = False
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(279, 420)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox222.TabIndex = 20
        Me.CheckBox222.Text = "Input 4"
        Me.CheckBox222.UseVisualStyleBackColor = True
        Me.CheckBox222.Visible = False
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(151, 398)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox223.TabIndex = 23
        Me.CheckBox223.Text = "Aux 3"
        Me.CheckBox223.UseVisualStyleBackColor = True
        Me.CheckBox223.Visible = False
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(279, 398)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox224.TabIndex = 19
        Me.CheckBox224.Text = "Input 3"
        Me.CheckBox224.UseVisualStyleBackColor = True
        Me.CheckBox224.Visible = False
        '
        'BtnChkDefault
        '
        Me.BtnChkDefault.Location = New System.Drawing.Point(220, 515)
        Me.BtnChkDefault.Name = "BtnChkDefault"
        Me.BtnChkDefault.Size = New System.Drawing.Size(101, 34)
        Me.BtnChkDefault.TabIndex = 53
        Me.BtnChkDefault.Text = "Check Default Setting"
        Me.BtnChkDefault.UseVisualStyleBackColor = True
        '
        'BtnChgSerial
        '
        Me.BtnChgSerial.Location = New System.Drawing.Point(433, 516)
        Me.BtnChgSerial.Name = "BtnChgSerial"
        Me.BtnChgSerial.Size = New System.Drawing.Size(101, 34)
        Me.BtnChgSerial.TabIndex = 55
        Me.BtnChgSerial.Text = "Change Serial Number"
        Me.BtnChgSerial.UseVisualStyleBackColor = True
        '
        'BtnWriteDefault
        '
        Me.BtnWriteDefault.Location = New System.Drawing.Point(326, 515)
        Me.BtnWriteDefault.Name = "BtnWriteDefault"
        Me.BtnWriteDefault.Size = New System.Drawing.Size(101, 34)
        Me.BtnWriteDefault.TabIndex = 54
        Me.BtnWriteDefault.Text = "Write Default Setting"
        Me.BtnWriteDefault.UseVisualStyleBackColor = True
        '
        'FrmRlySettings1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(984, 571)
        Me.Controls.Add(Me.BtnChgSerial)
        Me.Controls.Add(Me.BtnWriteDefault)
        Me.Controls.Add(Me.BtnChkDefault)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusLabel1)
    End Sub

End Class
