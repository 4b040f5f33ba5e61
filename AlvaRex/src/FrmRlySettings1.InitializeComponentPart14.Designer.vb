Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()


        'Label251
        '
        Me.Label251.TabIndex = 53
        Me.Label251.Text = "Earth Cycles"
        '
        'ctrARtAux2Cyc4_G2
        '
        Me.ctrARtAux2Cyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc4_G2.FormattingEnabled = True
        Me.ctrARtAux2Cyc4_G2.Location = New System.Drawing.Point(339, 224)
        Me.ctrARtAux2Cyc4_G2.Name = "ctrARtAux2Cyc4_G2"
        Me.ctrARtAux2Cyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtAux2Cyc4_G2.TabIndex = 41
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(12, 234)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(71, 13)
        Me.Label252.TabIndex = 51
        Me.Label252.Text = "Phase Cycles"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(215, 224)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(34, 13)
        Me.Label253.TabIndex = 148
        Me.Label253.Text = "tAux2"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(159, 204)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(12, 13)
        Me.Label254.TabIndex = 49
        Me.Label254.Text = "s"
        '
        'ctrARtAux1Cyc1_G2
        '
        Me.ctrARtAux1Cyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc1_G2.FormattingEnabled = True
        Me.ctrARtAux1Cyc1_G2.Location = New System.Drawing.Point(249, 202)
        Me.ctrARtAux1Cyc1_G2.Name = "ctrARtAux1Cyc1_G2"
        Me.ctrARtAux1Cyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc1_G2.TabIndex = 34
        '
        'ctrARInhibitTime_G2
        '
        Me.ctrARInhibitTime_G2.DecimalPlaces = 2
        Me.ctrARInhibitTime_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARInhibitTime_G2.Location = New System.Drawing.Point(98, 202)
        Me.ctrARInhibitTime_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARInhibitTime_G2.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrARInhibitTime_G2.Name = "ctrARInhibitTime_G2"
        Me.ctrARInhibitTime_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARInhibitTime_G2.TabIndex = 7
        Me.ctrARInhibitTime_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARInhibitTime_G2.Value = New Decimal(New Integer() {2, 0, 0, 131072})
        '
        'ctrARtAux1Cyc2_G2
        '
        Me.ctrARtAux1Cyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc2_G2.FormattingEnabled = True
        Me.ctrARtAux1Cyc2_G2.Location = New System.Drawing.Point(279, 202)
        Me.ctrARtAux1Cyc2_G2.Name = "ctrARtAux1Cyc2_G2"
        Me.ctrARtAux1Cyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc2_G2.TabIndex = 35
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(12, 204)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(61, 13)
        Me.Label255.TabIndex = 48
        Me.Label255.Text = "Inhibit Time"
        '
        'ctrARtAux1Cyc3_G2
        '
        Me.ctrARtAux1Cyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc3_G2.FormattingEnabled = True
        Me.ctrARtAux1Cyc3_G2.Location = New System.Drawing.Point(309, 202)
        Me.ctrARtAux1Cyc3_G2.Name = "ctrARtAux1Cyc3_G2"
        Me.ctrARtAux1Cyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux1Cyc3_G2.TabIndex = 36
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(159, 174)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(12, 13)
        Me.Label256.TabIndex = 46
        Me.Label256.Text = "s"
        '
        'ctrARtAux1Cyc4_G2
        '
        Me.ctrARtAux1Cyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux1Cyc4_G2.FormattingEnabled = True
        Me.ctrARtAux1Cyc4_G2.Location = New System.Drawing.Point(339, 202)
        Me.ctrARtAux1Cyc4_G2.Name = "ctrARtAux1Cyc4_G2"
        Me.ctrARtAux1Cyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtAux1Cyc4_G2.TabIndex = 37
        '
        'ctrARReclaimTime_G2
        '
        Me.ctrARReclaimTime_G2.DecimalPlaces = 2
        Me.ctrARReclaimTime_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARReclaimTime_G2.Location = New System.Drawing.Point(98, 172)
        Me.ctrARReclaimTime_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARReclaimTime_G2.Minimum = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.ctrARReclaimTime_G2.Name = "ctrARReclaimTime_G2"
        Me.ctrARReclaimTime_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARReclaimTime_G2.TabIndex = 6
        Me.ctrARReclaimTime_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARReclaimTime_G2.Value = New Decimal(New Integer() {2, 0, 0, 131072})
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(215, 202)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(34, 13)
        Me.Label257.TabIndex = 143
        Me.Label257.Text = "tAux1"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(12, 174)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(71, 13)
        Me.Label258.TabIndex = 45
        Me.Label258.Text = "Reclaim Time"
        '
        'ctrARtEFxHighCyc1_G2
        '
        Me.ctrARtEFxHighCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc1_G2.FormattingEnabled = True
        Me.ctrARtEFxHighCyc1_G2.Location = New System.Drawing.Point(249, 180)
        Me.ctrARtEFxHighCyc1_G2.Name = "ctrARtEFxHighCyc1_G2"
        Me.ctrARtEFxHighCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc1_G2.TabIndex = 30
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(159, 144)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(12, 13)
        Me.Label259.TabIndex = 43
        Me.Label259.Text = "s"
        '
        'ctrARtEFxHighCyc2_G2
        '
        Me.ctrARtEFxHighCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc2_G2.FormattingEnabled = True
        Me.ctrARtEFxHighCyc2_G2.Location = New System.Drawing.Point(279, 180)
        Me.ctrARtEFxHighCyc2_G2.Name = "ctrARtEFxHighCyc2_G2"
        Me.ctrARtEFxHighCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc2_G2.TabIndex = 31
        '
        'ctrARtD4_G2
        '
        Me.ctrARtD4_G2.DecimalPlaces = 2
        Me.ctrARtD4_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD4_G2.Location = New System.Drawing.Point(98, 142)
        Me.ctrARtD4_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD4_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD4_G2.Name = "ctrARtD4_G2"
        Me.ctrARtD4_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD4_G2.TabIndex = 5
        Me.ctrARtD4_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD4_G2.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFxHighCyc3_G2
        '
        Me.ctrARtEFxHighCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc3_G2.FormattingEnabled = True
        Me.ctrARtEFxHighCyc3_G2.Location = New System.Drawing.Point(309, 180)
        Me.ctrARtEFxHighCyc3_G2.Name = "ctrARtEFxHighCyc3_G2"
        Me.ctrARtEFxHighCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc3_G2.TabIndex = 32
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(12, 144)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(79, 13)
        Me.Label260.TabIndex = 42
        Me.Label260.Text = "Dead Time tD4"
        '
        'ctrARtEFxHighCyc4_G2
        '
        Me.ctrARtEFxHighCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc4_G2.FormattingEnabled = True
        Me.ctrARtEFxHighCyc4_G2.Location = New System.Drawing.Point(339, 180)
        Me.ctrARtEFxHighCyc4_G2.Name = "ctrARtEFxHighCyc4_G2"
        Me.ctrARtEFxHighCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFxHighCyc4_G2.TabIndex = 33
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(159, 114)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(12, 13)
        Me.Label261.TabIndex = 40
        Me.Label261.Text = "s"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(215, 179)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(37, 13)
        Me.Label262.TabIndex = 138
        Me.Label262.Text = "tIo>>>"
        '
        'ctrARtD3_G2
        '
        Me.ctrARtD3_G2.DecimalPlaces = 2
        Me.ctrARtD3_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD3_G2.Location = New System.Drawing.Point(98, 112)
        Me.ctrARtD3_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD3_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD3_G2.Name = "ctrARtD3_G2"
        Me.ctrARtD3_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD3_G2.TabIndex = 4
        Me.ctrARtD3_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD3_G2.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFHighCyc1_G2
        '
        Me.ctrARtEFHighCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc1_G2.FormattingEnabled = True
        Me.ctrARtEFHighCyc1_G2.Location = New System.Drawing.Point(249, 158)
        Me.ctrARtEFHighCyc1_G2.Name = "ctrARtEFHighCyc1_G2"
        Me.ctrARtEFHighCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc1_G2.TabIndex = 26
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(12, 114)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(79, 13)
        Me.Label263.TabIndex = 39
        Me.Label263.Text = "Dead Time tD3"
        '
        'ctrARtEFHighCyc2_G2
        '
        Me.ctrARtEFHighCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc2_G2.FormattingEnabled = True
        Me.ctrARtEFHighCyc2_G2.Location = New System.Drawing.Point(279, 158)
        Me.ctrARtEFHighCyc2_G2.Name = "ctrARtEFHighCyc2_G2"
        Me.ctrARtEFHighCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc2_G2.TabIndex = 27
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(159, 84)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(12, 13)
        Me.Label264.TabIndex = 37
        Me.Label264.Text = "s"
        '
        'ctrARtEFHighCyc3_G2
        '
        Me.ctrARtEFHighCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc3_G2.FormattingEnabled = True
        Me.ctrARtEFHighCyc3_G2.Location = New System.Drawing.Point(309, 158)
        Me.ctrARtEFHighCyc3_G2.Name = "ctrARtEFHighCyc3_G2"
        Me.ctrARtEFHighCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc3_G2.TabIndex = 28
        '
        'ctrARtD2_G2
        '
        Me.ctrARtD2_G2.DecimalPlaces = 2
        Me.ctrARtD2_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD2_G2.Location = New System.Drawing.Point(98, 82)
        Me.ctrARtD2_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD2_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD2_G2.Name = "ctrARtD2_G2"
        Me.ctrARtD2_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD2_G2.TabIndex = 3
        Me.ctrARtD2_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD2_G2.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFHighCyc4_G2
        '
        Me.ctrARtEFHighCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc4_G2.FormattingEnabled = True
        Me.ctrARtEFHighCyc4_G2.Location = New System.Drawing.Point(339, 158)
        Me.ctrARtEFHighCyc4_G2.Name = "ctrARtEFHighCyc4_G2"
        Me.ctrARtEFHighCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFHighCyc4_G2.TabIndex = 29
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(12, 84)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(79, 13)
        Me.Label293.TabIndex = 36
        Me.Label293.Text = "Dead Time tD2"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(215, 158)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(31, 13)
        Me.Label294.TabIndex = 133
        Me.Label294.Text = "tIo>>"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(159, 54)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(12, 13)
        Me.Label295.TabIndex = 34
        Me.Label295.Text = "s"
        '
        'ctrARtEFLowCyc1_G2
        '
        Me.ctrARtEFLowCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc1_G2.FormattingEnabled = True
        Me.ctrARtEFLowCyc1_G2.Location = New System.Drawing.Point(249, 136)
        Me.ctrARtEFLowCyc1_G2.Name = "ctrARtEFLowCyc1_G2"
        Me.ctrARtEFLowCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc1_G2.TabIndex = 22
        '
        'ctrARtD1_G2
        '
        Me.ctrARtD1_G2.DecimalPlaces = 2
        Me.ctrARtD1_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD1_G2.Location = New System.Drawing.Point(98, 52)
        Me.ctrARtD1_G2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD1_G2.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD1_G2.Name = "ctrARtD1_G2"
        Me.ctrARtD1_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD1_G2.TabIndex = 2
        Me.ctrARtD1_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD1_G2.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFLowCyc2_G2
        '
        Me.ctrARtEFLowCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc2_G2.FormattingEnabled = True
        Me.ctrARtEFLowCyc2_G2.Location = New System.Drawing.Point(279, 136)
        Me.ctrARtEFLowCyc2_G2.Name = "ctrARtEFLowCyc2_G2"
        Me.ctrARtEFLowCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc2_G2.TabIndex = 23
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(12, 54)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(79, 13)
        Me.Label296.TabIndex = 33
        Me.Label296.Text = "Dead Time tD1"
        '
        'ctrARtEFLowCyc3_G2
        '
        Me.ctrARtEFLowCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc3_G2.FormattingEnabled = True
        Me.ctrARtEFLowCyc3_G2.Location = New System.Drawing.Point(309, 136)
        Me.ctrARtEFLowCyc3_G2.Name = "ctrARtEFLowCyc3_G2"
        Me.ctrARtEFLowCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc3_G2.TabIndex = 24
        '
        'ctrARNo_G2
        '
        Me.ctrARNo_G2.AutoSize = True
        Me.ctrARNo_G2.Location = New System.Drawing.Point(88, 22)
        Me.ctrARNo_G2.Name = "ctrARNo_G2"
        Me.ctrARNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrARNo_G2.TabIndex = 0
        Me.ctrARNo_G2.Text = "No"
        Me.ctrARNo_G2.UseVisualStyleBackColor = True
        '
        'ctrARtEFLowCyc4_G2
        '
        Me.ctrARtEFLowCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc4_G2.FormattingEnabled = True
        Me.ctrARtEFLowCyc4_G2.Location = New System.Drawing.Point(339, 136)
        Me.ctrARtEFLowCyc4_G2.Name = "ctrARtEFLowCyc4_G2"
        Me.ctrARtEFLowCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFLowCyc4_G2.TabIndex = 25
        '
        'ctrARYes_G2
        '
        Me.ctrARYes_G2.AutoSize = True
        Me.ctrARYes_G2.Checked = True
        Me.ctrARYes_G2.Location = New System.Drawing.Point(133, 22)
        Me.ctrARYes_G2.Name = "ctrARYes_G2"
        Me.ctrARYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrARYes_G2.TabIndex = 1
        Me.ctrARYes_G2.TabStop = True
        Me.ctrARYes_G2.Text = "Yes"
        Me.ctrARYes_G2.UseVisualStyleBackColor = True
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(215, 136)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(25, 13)
        Me.Label297.TabIndex = 128
        Me.Label297.Text = "tIo>"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(12, 24)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(69, 13)
        Me.Label298.TabIndex = 29
        Me.Label298.Text = "Autoreclose?"
        '
        'ctrARtIxHighCyc1_G2
        '
        Me.ctrARtIxHighCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc1_G2.FormattingEnabled = True
        Me.ctrARtIxHighCyc1_G2.Location = New System.Drawing.Point(249, 114)
        Me.ctrARtIxHighCyc1_G2.Name = "ctrARtIxHighCyc1_G2"
        Me.ctrARtIxHighCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc1_G2.TabIndex = 18
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(205, 52)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(38, 13)
        Me.Label299.TabIndex = 113
        Me.Label299.Text = "Cycles"
        '
        'ctrARtIxHighCyc2_G2
        '
        Me.ctrARtIxHighCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc2_G2.FormattingEnabled = True
        Me.ctrARtIxHighCyc2_G2.Location = New System.Drawing.Point(279, 114)
        Me.ctrARtIxHighCyc2_G2.Name = "ctrARtIxHighCyc2_G2"
        Me.ctrARtIxHighCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc2_G2.TabIndex = 19
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(215, 72)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(19, 13)
        Me.Label300.TabIndex = 108
        Me.Label300.Text = "tI>"
        '
        'ctrARtIxHighCyc3_G2
        '
        Me.ctrARtIxHighCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc3_G2.FormattingEnabled = True
        Me.ctrARtIxHighCyc3_G2.Location = New System.Drawing.Point(309, 114)
        Me.ctrARtIxHighCyc3_G2.Name = "ctrARtIxHighCyc3_G2"
        Me.ctrARtIxHighCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc3_G2.TabIndex = 20
        '
        'ctrARtILowCyc4_G2
        '
        Me.ctrARtILowCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc4_G2.FormattingEnabled = True
        Me.ctrARtILowCyc4_G2.Location = New System.Drawing.Point(339, 70)
        Me.ctrARtILowCyc4_G2.Name = "ctrARtILowCyc4_G2"
        Me.ctrARtILowCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtILowCyc4_G2.TabIndex = 13
        '
        'ctrARtIxHighCyc4_G2
        '
        Me.ctrARtIxHighCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc4_G2.FormattingEnabled = True
        Me.ctrARtIxHighCyc4_G2.Location = New System.Drawing.Point(339, 114)
        Me.ctrARtIxHighCyc4_G2.Name = "ctrARtIxHighCyc4_G2"
        Me.ctrARtIxHighCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtIxHighCyc4_G2.TabIndex = 21
        '
        'ctrARtILowCyc3_G2
        '
        Me.ctrARtILowCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc3_G2.FormattingEnabled = True
        Me.ctrARtILowCyc3_G2.Location = New System.Drawing.Point(309, 70)
        Me.ctrARtILowCyc3_G2.Name = "ctrARtILowCyc3_G2"
        Me.ctrARtILowCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc3_G2.TabIndex = 12
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(215, 114)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(31, 13)
        Me.Label301.TabIndex = 123
        Me.Label301.Text = "tI>>>"
        '
        'ctrARtILowCyc2_G2
        '
        Me.ctrARtILowCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc2_G2.FormattingEnabled = True
        Me.ctrARtILowCyc2_G2.Location = New System.Drawing.Point(279, 70)
        Me.ctrARtILowCyc2_G2.Name = "ctrARtILowCyc2_G2"
        Me.ctrARtILowCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc2_G2.TabIndex = 11
        '
        'ctrARtIHighCyc1_G2
        '
        Me.ctrARtIHighCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc1_G2.FormattingEnabled = True
        Me.ctrARtIHighCyc1_G2.Location = New System.Drawing.Point(249, 92)
        Me.ctrARtIHighCyc1_G2.Name = "ctrARtIHighCyc1_G2"
        Me.ctrARtIHighCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc1_G2.TabIndex = 14
        '
        'ctrARtILowCyc1_G2
        '
        Me.ctrARtILowCyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc1_G2.FormattingEnabled = True
        Me.ctrARtILowCyc1_G2.Location = New System.Drawing.Point(249, 70)
        Me.ctrARtILowCyc1_G2.Name = "ctrARtILowCyc1_G2"
        Me.ctrARtILowCyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc1_G2.TabIndex = 10
        '
        'ctrARtIHighCyc2_G2
        '
        Me.ctrARtIHighCyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc2_G2.FormattingEnabled = True
        Me.ctrARtIHighCyc2_G2.Location = New System.Drawing.Point(279, 92)
        Me.ctrARtIHighCyc2_G2.Name = "ctrARtIHighCyc2_G2"
        Me.ctrARtIHighCyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc2_G2.TabIndex = 15
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(249, 52)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(13, 13)
        Me.Label302.TabIndex = 114
        Me.Label302.Text = "1"
        '
        'ctrARtIHighCyc3_G2
        '
        Me.ctrARtIHighCyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc3_G2.FormattingEnabled = True
        Me.ctrARtIHighCyc3_G2.Location = New System.Drawing.Point(309, 92)
        Me.ctrARtIHighCyc3_G2.Name = "ctrARtIHighCyc3_G2"
        Me.ctrARtIHighCyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc3_G2.TabIndex = 16
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(279, 52)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(13, 13)
        Me.Label303.TabIndex = 115
        Me.Label303.Text = "2"
        '
        'ctrARtIHighCyc4_G2
        '
        Me.ctrARtIHighCyc4_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc4_G2.FormattingEnabled = True
        Me.ctrARtIHighCyc4_G2.Location = New System.Drawing.Point(339, 92)
        Me.ctrARtIHighCyc4_G2.Name = "ctrARtIHighCyc4_G2"
        Me.ctrARtIHighCyc4_G2.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtIHighCyc4_G2.TabIndex = 17
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(310, 52)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(13, 13)
        Me.Label304.TabIndex = 116
        Me.Label304.Text = "3"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(215, 92)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(25, 13)
        Me.Label305.TabIndex = 118
        Me.Label305.Text = "tI>>"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(341, 52)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(13, 13)
        Me.Label306.TabIndex = 117
        Me.Label306.Text = "4"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(838, 422)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 26)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "Write LED Settings"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.CheckBox113)
        Me.GroupBox64.Controls.Add(Me.CheckBox114)
        Me.GroupBox64.Controls.Add(Me.CheckBox115)
        Me.GroupBox64.Controls.Add(Me.CheckBox116)
        Me.GroupBox64.Controls.Add(Me.CheckBox117)
        Me.GroupBox64.Controls.Add(Me.CheckBox118)
        Me.GroupBox64.Controls.Add(Me.CheckBox119)
        Me.GroupBox64.Controls.Add(Me.CheckBox120)
        Me.GroupBox64.Controls.Add(Me.CheckBox121)
        Me.GroupBox64.Controls.Add(Me.CheckBox122)
        Me.GroupBox64.Controls.Add(Me.CheckBox123)
        Me.GroupBox64.Controls.Add(Me.CheckBox124)
        Me.GroupBox64.Controls.Add(Me.CheckBox125)
        Me.GroupBox64.Controls.Add(Me.RadioButton13)
        Me.GroupBox64.Controls.Add(Me.RadioButton14)
        Me.GroupBox64.Controls.Add(Me.CheckBox126)
        Me.GroupBox64.Controls.Add(Me.Label336)
        Me.GroupBox64.Controls.Add(Me.CheckBox127)
        Me.GroupBox64.Controls.Add(Me.CheckBox128)
        Me.GroupBox64.Controls.Add(Me.CheckBox129)
        Me.GroupBox64.Controls.Add(Me.CheckBox130)
        Me.GroupBox64.Controls.Add(Me.CheckBox131)
        Me.GroupBox64.Controls.Add(Me.CheckBox132)
        Me.GroupBox64.Controls.Add(Me.CheckBox133)
        Me.GroupBox64.Controls.Add(Me.CheckBox134)
        Me.GroupBox64.Controls.Add(Me.CheckBox135)
        Me.GroupBox64.Controls.Add(Me.CheckBox136)
        Me.GroupBox64.Location = New System.Drawing.Point(677, 13)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox64.TabIndex = 4
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "LED 7"
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Checked = True
        Me.CheckBox113.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox113.Location = New System.Drawing.Point(89, 257)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox113.TabIndex = 30
        Me.CheckBox113.Text = "TCS Alarm"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Checked = True
        Me.CheckBox114.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox114.Location = New System.Drawing.Point(89, 235)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox114.TabIndex = 29
        Me.CheckBox114.Text = "Recloser Locked"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Checked = True
        Me.CheckBox115.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox115.Location = New System.Drawing.Point(89, 169)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox115.TabIndex = 26
        Me.CheckBox115.Text = "Thermal OL Trip"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Checked = True
        Me.CheckBox116.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox116.Location = New System.Drawing.Point(89, 213)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox116.TabIndex = 28
        Me.CheckBox116.Text = "Recloser Run"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Checked = True
        Me.CheckBox117.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox117.Location = New System.Drawing.Point(89, 191)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox117.TabIndex = 27
        Me.CheckBox117.Text = "CB Fail"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Checked = True
        Me.CheckBox118.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox118.Location = New System.Drawing.Point(89, 125)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox118.TabIndex = 22
        Me.CheckBox118.Text = "Aux 2"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Checked = True
        Me.CheckBox119.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox119.Location = New System.Drawing.Point(89, 147)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox119.TabIndex = 25
        Me.CheckBox119.Text = "Thermal OL Alarm"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Checked = True
        Me.CheckBox120.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox120.Location = New System.Drawing.Point(89, 81)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox120.TabIndex = 18
        Me.CheckBox120.Text = "Input 2"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Checked = True
        Me.CheckBox121.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox121.Location = New System.Drawing.Point(16, 345)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox121.TabIndex = 16
        Me.CheckBox121.Text = "tI2>>"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Checked = True
        Me.CheckBox122.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox122.Location = New System.Drawing.Point(16, 257)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox122.TabIndex = 12
        Me.CheckBox122.Text = "tIo>>"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Checked = True
        Me.CheckBox123.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox123.Location = New System.Drawing.Point(89, 103)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox123.TabIndex = 21
        Me.CheckBox123.Text = "Aux 1"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Checked = True
        Me.CheckBox124.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox124.Location = New System.Drawing.Point(16, 323)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox124.TabIndex = 15
        Me.CheckBox124.Text = "tI2>"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Checked = True
        Me.CheckBox125.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox125.Location = New System.Drawing.Point(16, 279)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox125.TabIndex = 13
        Me.CheckBox125.Text = "Io>>>"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(65, 25)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.Text = "No"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Location = New System.Drawing.Point(110, 25)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Yes"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Checked = True
        Me.CheckBox126.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox126.Location = New System.Drawing.Point(89, 59)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox126.TabIndex = 17
        Me.CheckBox126.Text = "Input 1"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(13, 27)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(46, 13)
        Me.Label336.TabIndex = 30
        Me.Label336.Text = "Enable?"
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Checked = True
        Me.CheckBox127.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox127.Location = New System.Drawing.Point(16, 169)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox127.TabIndex = 8
        Me.CheckBox127.Text = "tI>>>"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Checked = True
        Me.CheckBox128.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox128.Location = New System.Drawing.Point(16, 301)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox128.TabIndex = 14
        Me.CheckBox128.Text = "tIo>>>"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Checked = True
        Me.CheckBox129.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox129.Location = New System.Drawing.Point(16, 235)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox129.TabIndex = 11
        Me.CheckBox129.Text = "Io>>"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Checked = True
        Me.CheckBox130.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox130.Location = New System.Drawing.Point(16, 213)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox130.TabIndex = 10
        Me.CheckBox130.Text = "tIo>"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Checked = True
        Me.CheckBox131.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox131.Location = New System.Drawing.Point(16, 191)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox131.TabIndex = 9
        Me.CheckBox131.Text = "Io>"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Checked = True
        Me.CheckBox132.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox132.Location = New System.Drawing.Point(16, 147)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox132.TabIndex = 7
        Me.CheckBox132.Text = "I>>>"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Checked = True
        Me.CheckBox133.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox133.Location = New System.Drawing.Point(16, 125)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox133.TabIndex = 6
        Me.CheckBox133.Text = "tI>>"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Checked = True
        Me.CheckBox134.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox134.Location = New System.Drawing.Point(16, 103)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox134.TabIndex = 5
        Me.CheckBox134.Text = "I>>"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Checked = True
        Me.CheckBox135.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox135.Location = New System.Drawing.Point(16, 81)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox135.TabIndex = 4
        Me.CheckBox135.Text = "tI>"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Checked = True
        Me.CheckBox136.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox136.Location = New System.Drawing.Point(16, 59)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(35, 17)
        Me.CheckBox136.TabIndex = 3
        Me.CheckBox136.Text = "I>"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.CheckBox137)
        Me.GroupBox65.Controls.Add(Me.CheckBox138)
        Me.GroupBox65.Controls.Add(Me.CheckBox139)
        Me.GroupBox65.Controls.Add(Me.CheckBox140)
        Me.GroupBox65.Controls.Add(Me.CheckBox141)
        Me.GroupBox65.Controls.Add(Me.CheckBox142)
        Me.GroupBox65.Controls.Add(Me.CheckBox143)
        Me.GroupBox65.Controls.Add(Me.CheckBox144)
        Me.GroupBox65.Controls.Add(Me.CheckBox145)
        Me.GroupBox65.Controls.Add(Me.CheckBox146)
        Me.GroupBox65.Controls.Add(Me.CheckBox147)
        Me.GroupBox65.Controls.Add(Me.CheckBox148)
        Me.GroupBox65.Controls.Add(Me.CheckBox149)
        Me.GroupBox65.Controls.Add(Me.RadioButton15)
        Me.GroupBox65.Controls.Add(Me.RadioButton16)
        Me.GroupBox65.Controls.Add(Me.CheckBox150)
        Me.GroupBox65.Controls.Add(Me.Label337)
        Me.GroupBox65.Controls.Add(Me.CheckBox151)
        Me.GroupBox65.Controls.Add(Me.CheckBox152)
        Me.GroupBox65.Controls.Add(Me.CheckBox153)
        Me.GroupBox65.Controls.Add(Me.CheckBox154)
        Me.GroupBox65.Controls.Add(Me.CheckBox155)
        Me.GroupBox65.Controls.Add(Me.CheckBox156)
        Me.GroupBox65.Controls.Add(Me.CheckBox157)
        Me.GroupBox65.Controls.Add(Me.CheckBox158)
        Me.GroupBox65.Controls.Add(Me.CheckBox159)
        Me.GroupBox65.Controls.Add(Me.CheckBox160)
        Me.GroupBox65.Location = New System.Drawing.Point(456, 13)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(203, 379)
        Me.GroupBox65.TabIndex = 3
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "LED 6"
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Checked = True
        Me.CheckBox137.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox137.Location = New System.Drawing.Point(89, 257)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox137.TabIndex = 30
        Me.CheckBox137.Text = "TCS Alarm"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Checked = True
        Me.CheckBox138.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox138.Location = New System.Drawing.Point(89, 235)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox138.TabIndex = 29
        Me.CheckBox138.Text = "Recloser Locked"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Checked = True
        Me.CheckBox139.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox139.Location = New System.Drawing.Point(89, 169)
        Me.CheckBox139.Name = "CheckBox139"
    End Sub
End Class
