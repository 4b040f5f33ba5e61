Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.ctrARReclaimTime_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARReclaimTime_G1.TabIndex = 6
        Me.ctrARReclaimTime_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARReclaimTime_G1.Value = New Decimal(New Integer() {2, 0, 0, 131072})
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(215, 202)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(34, 13)
        Me.Label266.TabIndex = 143
        Me.Label266.Text = "tAux1"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(12, 174)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(71, 13)
        Me.Label283.TabIndex = 45
        Me.Label283.Text = "Reclaim Time"
        '
        'ctrARtEFxHighCyc1_G1
        '
        Me.ctrARtEFxHighCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc1_G1.FormattingEnabled = True
        Me.ctrARtEFxHighCyc1_G1.Location = New System.Drawing.Point(249, 180)
        Me.ctrARtEFxHighCyc1_G1.Name = "ctrARtEFxHighCyc1_G1"
        Me.ctrARtEFxHighCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc1_G1.TabIndex = 30
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(159, 144)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(12, 13)
        Me.Label284.TabIndex = 43
        Me.Label284.Text = "s"
        '
        'ctrARtEFxHighCyc2_G1
        '
        Me.ctrARtEFxHighCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc2_G1.FormattingEnabled = True
        Me.ctrARtEFxHighCyc2_G1.Location = New System.Drawing.Point(279, 180)
        Me.ctrARtEFxHighCyc2_G1.Name = "ctrARtEFxHighCyc2_G1"
        Me.ctrARtEFxHighCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc2_G1.TabIndex = 31
        '
        'ctrARtD4_G1
        '
        Me.ctrARtD4_G1.DecimalPlaces = 2
        Me.ctrARtD4_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD4_G1.Location = New System.Drawing.Point(98, 142)
        Me.ctrARtD4_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD4_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD4_G1.Name = "ctrARtD4_G1"
        Me.ctrARtD4_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD4_G1.TabIndex = 5
        Me.ctrARtD4_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD4_G1.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFxHighCyc3_G1
        '
        Me.ctrARtEFxHighCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc3_G1.FormattingEnabled = True
        Me.ctrARtEFxHighCyc3_G1.Location = New System.Drawing.Point(309, 180)
        Me.ctrARtEFxHighCyc3_G1.Name = "ctrARtEFxHighCyc3_G1"
        Me.ctrARtEFxHighCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFxHighCyc3_G1.TabIndex = 32
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(12, 144)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(79, 13)
        Me.Label285.TabIndex = 42
        Me.Label285.Text = "Dead Time tD4"
        '
        'ctrARtEFxHighCyc4_G1
        '
        Me.ctrARtEFxHighCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFxHighCyc4_G1.FormattingEnabled = True
        Me.ctrARtEFxHighCyc4_G1.Location = New System.Drawing.Point(339, 180)
        Me.ctrARtEFxHighCyc4_G1.Name = "ctrARtEFxHighCyc4_G1"
        Me.ctrARtEFxHighCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFxHighCyc4_G1.TabIndex = 33
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(159, 114)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(12, 13)
        Me.Label286.TabIndex = 40
        Me.Label286.Text = "s"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(215, 179)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(37, 13)
        Me.Label267.TabIndex = 138
        Me.Label267.Text = "tIo>>>"
        '
        'ctrARtD3_G1
        '
        Me.ctrARtD3_G1.DecimalPlaces = 2
        Me.ctrARtD3_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD3_G1.Location = New System.Drawing.Point(98, 112)
        Me.ctrARtD3_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD3_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD3_G1.Name = "ctrARtD3_G1"
        Me.ctrARtD3_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD3_G1.TabIndex = 4
        Me.ctrARtD3_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD3_G1.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFHighCyc1_G1
        '
        Me.ctrARtEFHighCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc1_G1.FormattingEnabled = True
        Me.ctrARtEFHighCyc1_G1.Location = New System.Drawing.Point(249, 158)
        Me.ctrARtEFHighCyc1_G1.Name = "ctrARtEFHighCyc1_G1"
        Me.ctrARtEFHighCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc1_G1.TabIndex = 26
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(12, 114)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(79, 13)
        Me.Label287.TabIndex = 39
        Me.Label287.Text = "Dead Time tD3"
        '
        'ctrARtEFHighCyc2_G1
        '
        Me.ctrARtEFHighCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc2_G1.FormattingEnabled = True
        Me.ctrARtEFHighCyc2_G1.Location = New System.Drawing.Point(279, 158)
        Me.ctrARtEFHighCyc2_G1.Name = "ctrARtEFHighCyc2_G1"
        Me.ctrARtEFHighCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc2_G1.TabIndex = 27
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(159, 84)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(12, 13)
        Me.Label288.TabIndex = 37
        Me.Label288.Text = "s"
        '
        'ctrARtEFHighCyc3_G1
        '
        Me.ctrARtEFHighCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc3_G1.FormattingEnabled = True
        Me.ctrARtEFHighCyc3_G1.Location = New System.Drawing.Point(309, 158)
        Me.ctrARtEFHighCyc3_G1.Name = "ctrARtEFHighCyc3_G1"
        Me.ctrARtEFHighCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFHighCyc3_G1.TabIndex = 28
        '
        'ctrARtD2_G1
        '
        Me.ctrARtD2_G1.DecimalPlaces = 2
        Me.ctrARtD2_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD2_G1.Location = New System.Drawing.Point(98, 82)
        Me.ctrARtD2_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD2_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD2_G1.Name = "ctrARtD2_G1"
        Me.ctrARtD2_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD2_G1.TabIndex = 3
        Me.ctrARtD2_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD2_G1.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFHighCyc4_G1
        '
        Me.ctrARtEFHighCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFHighCyc4_G1.FormattingEnabled = True
        Me.ctrARtEFHighCyc4_G1.Location = New System.Drawing.Point(339, 158)
        Me.ctrARtEFHighCyc4_G1.Name = "ctrARtEFHighCyc4_G1"
        Me.ctrARtEFHighCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFHighCyc4_G1.TabIndex = 29
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(12, 84)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(79, 13)
        Me.Label289.TabIndex = 36
        Me.Label289.Text = "Dead Time tD2"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(215, 158)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(31, 13)
        Me.Label268.TabIndex = 133
        Me.Label268.Text = "tIo>>"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(159, 54)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(12, 13)
        Me.Label290.TabIndex = 34
        Me.Label290.Text = "s"
        '
        'ctrARtEFLowCyc1_G1
        '
        Me.ctrARtEFLowCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc1_G1.FormattingEnabled = True
        Me.ctrARtEFLowCyc1_G1.Location = New System.Drawing.Point(249, 136)
        Me.ctrARtEFLowCyc1_G1.Name = "ctrARtEFLowCyc1_G1"
        Me.ctrARtEFLowCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc1_G1.TabIndex = 22
        '
        'ctrARtD1_G1
        '
        Me.ctrARtD1_G1.DecimalPlaces = 2
        Me.ctrARtD1_G1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrARtD1_G1.Location = New System.Drawing.Point(98, 52)
        Me.ctrARtD1_G1.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.ctrARtD1_G1.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.ctrARtD1_G1.Name = "ctrARtD1_G1"
        Me.ctrARtD1_G1.Size = New System.Drawing.Size(60, 20)
        Me.ctrARtD1_G1.TabIndex = 2
        Me.ctrARtD1_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARtD1_G1.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'ctrARtEFLowCyc2_G1
        '
        Me.ctrARtEFLowCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc2_G1.FormattingEnabled = True
        Me.ctrARtEFLowCyc2_G1.Location = New System.Drawing.Point(279, 136)
        Me.ctrARtEFLowCyc2_G1.Name = "ctrARtEFLowCyc2_G1"
        Me.ctrARtEFLowCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc2_G1.TabIndex = 23
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(12, 54)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(79, 13)
        Me.Label291.TabIndex = 33
        Me.Label291.Text = "Dead Time tD1"
        '
        'ctrARtEFLowCyc3_G1
        '
        Me.ctrARtEFLowCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc3_G1.FormattingEnabled = True
        Me.ctrARtEFLowCyc3_G1.Location = New System.Drawing.Point(309, 136)
        Me.ctrARtEFLowCyc3_G1.Name = "ctrARtEFLowCyc3_G1"
        Me.ctrARtEFLowCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtEFLowCyc3_G1.TabIndex = 24
        '
        'ctrARNo_G1
        '
        Me.ctrARNo_G1.AutoSize = True
        Me.ctrARNo_G1.Location = New System.Drawing.Point(88, 22)
        Me.ctrARNo_G1.Name = "ctrARNo_G1"
        Me.ctrARNo_G1.Size = New System.Drawing.Size(39, 17)
        Me.ctrARNo_G1.TabIndex = 0
        Me.ctrARNo_G1.Text = "No"
        Me.ctrARNo_G1.UseVisualStyleBackColor = True
        '
        'ctrARtEFLowCyc4_G1
        '
        Me.ctrARtEFLowCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtEFLowCyc4_G1.FormattingEnabled = True
        Me.ctrARtEFLowCyc4_G1.Location = New System.Drawing.Point(339, 136)
        Me.ctrARtEFLowCyc4_G1.Name = "ctrARtEFLowCyc4_G1"
        Me.ctrARtEFLowCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtEFLowCyc4_G1.TabIndex = 25
        '
        'ctrARYes_G1
        '
        Me.ctrARYes_G1.AutoSize = True
        Me.ctrARYes_G1.Checked = True
        Me.ctrARYes_G1.Location = New System.Drawing.Point(133, 22)
        Me.ctrARYes_G1.Name = "ctrARYes_G1"
        Me.ctrARYes_G1.Size = New System.Drawing.Size(43, 17)
        Me.ctrARYes_G1.TabIndex = 1
        Me.ctrARYes_G1.TabStop = True
        Me.ctrARYes_G1.Text = "Yes"
        Me.ctrARYes_G1.UseVisualStyleBackColor = True
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(215, 136)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(25, 13)
        Me.Label269.TabIndex = 128
        Me.Label269.Text = "tIo>"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(12, 24)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(69, 13)
        Me.Label292.TabIndex = 29
        Me.Label292.Text = "Autoreclose?"
        '
        'ctrARtIxHighCyc1_G1
        '
        Me.ctrARtIxHighCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc1_G1.FormattingEnabled = True
        Me.ctrARtIxHighCyc1_G1.Location = New System.Drawing.Point(249, 114)
        Me.ctrARtIxHighCyc1_G1.Name = "ctrARtIxHighCyc1_G1"
        Me.ctrARtIxHighCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc1_G1.TabIndex = 18
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(205, 52)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(38, 13)
        Me.Label276.TabIndex = 113
        Me.Label276.Text = "Cycles"
        '
        'ctrARtIxHighCyc2_G1
        '
        Me.ctrARtIxHighCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc2_G1.FormattingEnabled = True
        Me.ctrARtIxHighCyc2_G1.Location = New System.Drawing.Point(279, 114)
        Me.ctrARtIxHighCyc2_G1.Name = "ctrARtIxHighCyc2_G1"
        Me.ctrARtIxHighCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc2_G1.TabIndex = 19
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(215, 72)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(19, 13)
        Me.Label277.TabIndex = 108
        Me.Label277.Text = "tI>"
        '
        'ctrARtIxHighCyc3_G1
        '
        Me.ctrARtIxHighCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc3_G1.FormattingEnabled = True
        Me.ctrARtIxHighCyc3_G1.Location = New System.Drawing.Point(309, 114)
        Me.ctrARtIxHighCyc3_G1.Name = "ctrARtIxHighCyc3_G1"
        Me.ctrARtIxHighCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIxHighCyc3_G1.TabIndex = 20
        '
        'ctrARtILowCyc4_G1
        '
        Me.ctrARtILowCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc4_G1.FormattingEnabled = True
        Me.ctrARtILowCyc4_G1.Location = New System.Drawing.Point(339, 70)
        Me.ctrARtILowCyc4_G1.Name = "ctrARtILowCyc4_G1"
        Me.ctrARtILowCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtILowCyc4_G1.TabIndex = 13
        '
        'ctrARtIxHighCyc4_G1
        '
        Me.ctrARtIxHighCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIxHighCyc4_G1.FormattingEnabled = True
        Me.ctrARtIxHighCyc4_G1.Location = New System.Drawing.Point(339, 114)
        Me.ctrARtIxHighCyc4_G1.Name = "ctrARtIxHighCyc4_G1"
        Me.ctrARtIxHighCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtIxHighCyc4_G1.TabIndex = 21
        '
        'ctrARtILowCyc3_G1
        '
        Me.ctrARtILowCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc3_G1.FormattingEnabled = True
        Me.ctrARtILowCyc3_G1.Location = New System.Drawing.Point(309, 70)
        Me.ctrARtILowCyc3_G1.Name = "ctrARtILowCyc3_G1"
        Me.ctrARtILowCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc3_G1.TabIndex = 12
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(215, 114)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(31, 13)
        Me.Label270.TabIndex = 123
        Me.Label270.Text = "tI>>>"
        '
        'ctrARtILowCyc2_G1
        '
        Me.ctrARtILowCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc2_G1.FormattingEnabled = True
        Me.ctrARtILowCyc2_G1.Location = New System.Drawing.Point(279, 70)
        Me.ctrARtILowCyc2_G1.Name = "ctrARtILowCyc2_G1"
        Me.ctrARtILowCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc2_G1.TabIndex = 11
        '
        'ctrARtIHighCyc1_G1
        '
        Me.ctrARtIHighCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc1_G1.FormattingEnabled = True
        Me.ctrARtIHighCyc1_G1.Location = New System.Drawing.Point(249, 92)
        Me.ctrARtIHighCyc1_G1.Name = "ctrARtIHighCyc1_G1"
        Me.ctrARtIHighCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc1_G1.TabIndex = 14
        '
        'ctrARtILowCyc1_G1
        '
        Me.ctrARtILowCyc1_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtILowCyc1_G1.FormattingEnabled = True
        Me.ctrARtILowCyc1_G1.Location = New System.Drawing.Point(249, 70)
        Me.ctrARtILowCyc1_G1.Name = "ctrARtILowCyc1_G1"
        Me.ctrARtILowCyc1_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtILowCyc1_G1.TabIndex = 10
        '
        'ctrARtIHighCyc2_G1
        '
        Me.ctrARtIHighCyc2_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc2_G1.FormattingEnabled = True
        Me.ctrARtIHighCyc2_G1.Location = New System.Drawing.Point(279, 92)
        Me.ctrARtIHighCyc2_G1.Name = "ctrARtIHighCyc2_G1"
        Me.ctrARtIHighCyc2_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc2_G1.TabIndex = 15
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(249, 52)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(13, 13)
        Me.Label275.TabIndex = 114
        Me.Label275.Text = "1"
        '
        'ctrARtIHighCyc3_G1
        '
        Me.ctrARtIHighCyc3_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc3_G1.FormattingEnabled = True
        Me.ctrARtIHighCyc3_G1.Location = New System.Drawing.Point(309, 92)
        Me.ctrARtIHighCyc3_G1.Name = "ctrARtIHighCyc3_G1"
        Me.ctrARtIHighCyc3_G1.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtIHighCyc3_G1.TabIndex = 16
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(279, 52)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(13, 13)
        Me.Label274.TabIndex = 115
        Me.Label274.Text = "2"
        '
        'ctrARtIHighCyc4_G1
        '
        Me.ctrARtIHighCyc4_G1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtIHighCyc4_G1.FormattingEnabled = True
        Me.ctrARtIHighCyc4_G1.Location = New System.Drawing.Point(339, 92)
        Me.ctrARtIHighCyc4_G1.Name = "ctrARtIHighCyc4_G1"
        Me.ctrARtIHighCyc4_G1.Size = New System.Drawing.Size(31, 21)
        Me.ctrARtIHighCyc4_G1.TabIndex = 17
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(310, 52)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(13, 13)
        Me.Label273.TabIndex = 116
        Me.Label273.Text = "3"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(215, 92)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(25, 13)
        Me.Label271.TabIndex = 118
        Me.Label271.Text = "tI>>"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(341, 52)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(13, 13)
        Me.Label272.TabIndex = 117
        Me.Label272.Text = "4"
        '
        'btnWriteProGrp1Set_pg2
        '
        Me.btnWriteProGrp1Set_pg2.Location = New System.Drawing.Point(754, 428)
        Me.btnWriteProGrp1Set_pg2.Name = "btnWriteProGrp1Set_pg2"
        Me.btnWriteProGrp1Set_pg2.Size = New System.Drawing.Size(209, 26)
        Me.btnWriteProGrp1Set_pg2.TabIndex = 106
        Me.btnWriteProGrp1Set_pg2.Text = "Write Protection Group 1 pg2 Settings"
        Me.btnWriteProGrp1Set_pg2.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox29)
        Me.TabPage8.Controls.Add(Me.btnWriteProGrp2Set_pg2)
        Me.TabPage8.Controls.Add(Me.GroupBox57)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(974, 460)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Protection Group 2 pg2"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(238, 215)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Thermal Overload"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ctrThml_T_G2)
        Me.GroupBox30.Controls.Add(Me.Label131)
        Me.GroupBox30.Controls.Add(Me.Label132)
        Me.GroupBox30.Controls.Add(Me.Label133)
        Me.GroupBox30.Controls.Add(Me.Label134)
        Me.GroupBox30.Controls.Add(Me.Label135)
        Me.GroupBox30.Controls.Add(Me.ctrThml_k_G2)
        Me.GroupBox30.Controls.Add(Me.Label136)
        Me.GroupBox30.Controls.Add(Me.ctrThml_Trip_G2)
        Me.GroupBox30.Controls.Add(Me.Label137)
        Me.GroupBox30.Controls.Add(Me.ctrThml_Alrm_G2)
        Me.GroupBox30.Controls.Add(Me.Label138)
        Me.GroupBox30.Controls.Add(Me.Label139)
        Me.GroupBox30.Controls.Add(Me.Label140)
        Me.GroupBox30.Controls.Add(Me.ctrThmlNo_G2)
        Me.GroupBox30.Controls.Add(Me.ctrThmlYes_G2)
        Me.GroupBox30.Controls.Add(Me.Label141)
        Me.GroupBox30.Controls.Add(Me.ctrThmlThreshold_G2)
        Me.GroupBox30.Controls.Add(Me.Label142)
        Me.GroupBox30.Controls.Add(Me.Label143)
        Me.GroupBox30.Controls.Add(Me.Label144)
        Me.GroupBox30.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        '
        'ctrThml_T_G2
        '
        Me.ctrThml_T_G2.Location = New System.Drawing.Point(109, 73)
        Me.ctrThml_T_G2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_T_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrThml_T_G2.Name = "ctrThml_T_G2"
        Me.ctrThml_T_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_T_G2.TabIndex = 3
        Me.ctrThml_T_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_T_G2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label131.Location = New System.Drawing.Point(16, 136)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(13, 13)
        Me.Label131.TabIndex = 25
        Me.Label131.Text = "q"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label132.Location = New System.Drawing.Point(24, 75)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(13, 13)
        Me.Label132.TabIndex = 25
        Me.Label132.Text = "q"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label133.Location = New System.Drawing.Point(21, 46)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(13, 13)
        Me.Label133.TabIndex = 24
        Me.Label133.Text = "q"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(171, 75)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(23, 13)
        Me.Label134.TabIndex = 21
        Me.Label134.Text = "min"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(171, 135)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(15, 13)
        Me.Label135.TabIndex = 20
        Me.Label135.Text = "%"
        '
        'ctrThml_k_G2
        '
        Me.ctrThml_k_G2.DecimalPlaces = 2
        Me.ctrThml_k_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrThml_k_G2.Location = New System.Drawing.Point(109, 103)
        Me.ctrThml_k_G2.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.ctrThml_k_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ctrThml_k_G2.Name = "ctrThml_k_G2"
        Me.ctrThml_k_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_k_G2.TabIndex = 4
        Me.ctrThml_k_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_k_G2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label136.Location = New System.Drawing.Point(17, 165)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(13, 13)
        Me.Label136.TabIndex = 23
        Me.Label136.Text = "q"
        '
        'ctrThml_Trip_G2
        '
        Me.ctrThml_Trip_G2.Location = New System.Drawing.Point(109, 133)
        Me.ctrThml_Trip_G2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_Trip_G2.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ctrThml_Trip_G2.Name = "ctrThml_Trip_G2"
        Me.ctrThml_Trip_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_Trip_G2.TabIndex = 5
        Me.ctrThml_Trip_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_Trip_G2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(171, 165)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(15, 13)
        Me.Label137.TabIndex = 19
        Me.Label137.Text = "%"
        '
        'ctrThml_Alrm_G2
        '
        Me.ctrThml_Alrm_G2.Location = New System.Drawing.Point(109, 163)
        Me.ctrThml_Alrm_G2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ctrThml_Alrm_G2.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ctrThml_Alrm_G2.Name = "ctrThml_Alrm_G2"
        Me.ctrThml_Alrm_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrThml_Alrm_G2.TabIndex = 6
        Me.ctrThml_Alrm_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThml_Alrm_G2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(28, 165)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(33, 13)
        Me.Label138.TabIndex = 13
        Me.Label138.Text = "Alarm"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(25, 135)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(25, 13)
        Me.Label139.TabIndex = 12
        Me.Label139.Text = "Trip"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(16, 105)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 13)
        Me.Label140.TabIndex = 11
        Me.Label140.Text = "k"
        '
        'ctrThmlNo_G2
        '
        Me.ctrThmlNo_G2.AutoSize = True
        Me.ctrThmlNo_G2.Location = New System.Drawing.Point(130, 13)
        Me.ctrThmlNo_G2.Name = "ctrThmlNo_G2"
        Me.ctrThmlNo_G2.Size = New System.Drawing.Size(39, 17)
        Me.ctrThmlNo_G2.TabIndex = 0
        Me.ctrThmlNo_G2.Text = "No"
        Me.ctrThmlNo_G2.UseVisualStyleBackColor = True
        '
        'ctrThmlYes_G2
        '
        Me.ctrThmlYes_G2.AutoSize = True
        Me.ctrThmlYes_G2.Checked = True
        Me.ctrThmlYes_G2.Location = New System.Drawing.Point(175, 13)
        Me.ctrThmlYes_G2.Name = "ctrThmlYes_G2"
        Me.ctrThmlYes_G2.Size = New System.Drawing.Size(43, 17)
        Me.ctrThmlYes_G2.TabIndex = 1
        Me.ctrThmlYes_G2.TabStop = True
        Me.ctrThmlYes_G2.Text = "Yes"
        Me.ctrThmlYes_G2.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(172, 45)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(24, 13)
        Me.Label141.TabIndex = 10
        Me.Label141.Text = "x In"
        '
        'ctrThmlThreshold_G2
        '
        Me.ctrThmlThreshold_G2.DecimalPlaces = 2
        Me.ctrThmlThreshold_G2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ctrThmlThreshold_G2.Location = New System.Drawing.Point(109, 43)
        Me.ctrThmlThreshold_G2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ctrThmlThreshold_G2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrThmlThreshold_G2.Name = "ctrThmlThreshold_G2"
        Me.ctrThmlThreshold_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrThmlThreshold_G2.TabIndex = 2
        Me.ctrThmlThreshold_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrThmlThreshold_G2.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(16, 75)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(14, 13)
        Me.Label142.TabIndex = 5
        Me.Label142.Text = "T"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(16, 45)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(78, 13)
        Me.Label143.TabIndex = 1
        Me.Label143.Text = "I    > Threshold"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(16, 15)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(97, 13)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Thermal Overload?"
        '
        'btnWriteProGrp2Set_pg2
        '
        Me.btnWriteProGrp2Set_pg2.Location = New System.Drawing.Point(754, 428)
        Me.btnWriteProGrp2Set_pg2.Name = "btnWriteProGrp2Set_pg2"
        Me.btnWriteProGrp2Set_pg2.Size = New System.Drawing.Size(209, 26)
        Me.btnWriteProGrp2Set_pg2.TabIndex = 25
        Me.btnWriteProGrp2Set_pg2.Text = "Write Protection Group 2 pg2 Settings"
        Me.btnWriteProGrp2Set_pg2.UseVisualStyleBackColor = True
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label308)
        Me.GroupBox57.Controls.Add(Me.Label309)
        Me.GroupBox57.Controls.Add(Me.Label310)
        Me.GroupBox57.Controls.Add(Me.Label311)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux2Cyc1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrAREarthCyc_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux2Cyc2_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARPhaseCyc_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux2Cyc3_G2)
        Me.GroupBox57.Controls.Add(Me.Label251)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux2Cyc4_G2)
        Me.GroupBox57.Controls.Add(Me.Label252)
        Me.GroupBox57.Controls.Add(Me.Label253)
        Me.GroupBox57.Controls.Add(Me.Label254)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux1Cyc1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARInhibitTime_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux1Cyc2_G2)
        Me.GroupBox57.Controls.Add(Me.Label255)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux1Cyc3_G2)
        Me.GroupBox57.Controls.Add(Me.Label256)
        Me.GroupBox57.Controls.Add(Me.ctrARtAux1Cyc4_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARReclaimTime_G2)
        Me.GroupBox57.Controls.Add(Me.Label257)
        Me.GroupBox57.Controls.Add(Me.Label258)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFxHighCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.Label259)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFxHighCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtD4_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFxHighCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.Label260)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFxHighCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.Label261)
        Me.GroupBox57.Controls.Add(Me.Label262)
        Me.GroupBox57.Controls.Add(Me.ctrARtD3_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFHighCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.Label263)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFHighCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.Label264)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFHighCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtD2_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFHighCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.Label293)
        Me.GroupBox57.Controls.Add(Me.Label294)
        Me.GroupBox57.Controls.Add(Me.Label295)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFLowCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtD1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFLowCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.Label296)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFLowCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARNo_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtEFLowCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARYes_G2)
        Me.GroupBox57.Controls.Add(Me.Label297)
        Me.GroupBox57.Controls.Add(Me.Label298)
        Me.GroupBox57.Controls.Add(Me.ctrARtIxHighCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.Label299)
        Me.GroupBox57.Controls.Add(Me.ctrARtIxHighCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.Label300)
        Me.GroupBox57.Controls.Add(Me.ctrARtIxHighCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtILowCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtIxHighCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtILowCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.Label301)
        Me.GroupBox57.Controls.Add(Me.ctrARtILowCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtIHighCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtILowCyc1_G2)
        Me.GroupBox57.Controls.Add(Me.ctrARtIHighCyc2_G2)
        Me.GroupBox57.Controls.Add(Me.Label302)
        Me.GroupBox57.Controls.Add(Me.ctrARtIHighCyc3_G2)
        Me.GroupBox57.Controls.Add(Me.Label303)
        Me.GroupBox57.Controls.Add(Me.ctrARtIHighCyc4_G2)
        Me.GroupBox57.Controls.Add(Me.Label304)
        Me.GroupBox57.Controls.Add(Me.Label305)
        Me.GroupBox57.Controls.Add(Me.Label306)
        Me.GroupBox57.Location = New System.Drawing.Point(250, 6)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(460, 336)
        Me.GroupBox57.TabIndex = 2
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Autoreclose"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(217, 255)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(75, 13)
        Me.Label308.TabIndex = 156
        Me.Label308.Text = "Cycles setting:"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(217, 305)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(100, 13)
        Me.Label309.TabIndex = 155
        Me.Label309.Text = "2: No trip on pickup"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(217, 289)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(181, 13)
        Me.Label310.TabIndex = 154
        Me.Label310.Text = "1: Tripping, followed by reclose cycle"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(217, 273)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(234, 13)
        Me.Label311.TabIndex = 153
        Me.Label311.Text = "0: Recloser will move to lock status after tripping"
        '
        'ctrARtAux2Cyc1_G2
        '
        Me.ctrARtAux2Cyc1_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc1_G2.FormattingEnabled = True
        Me.ctrARtAux2Cyc1_G2.Location = New System.Drawing.Point(249, 224)
        Me.ctrARtAux2Cyc1_G2.Name = "ctrARtAux2Cyc1_G2"
        Me.ctrARtAux2Cyc1_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc1_G2.TabIndex = 38
        '
        'ctrAREarthCyc_G2
        '
        Me.ctrAREarthCyc_G2.Location = New System.Drawing.Point(98, 262)
        Me.ctrAREarthCyc_G2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ctrAREarthCyc_G2.Name = "ctrAREarthCyc_G2"
        Me.ctrAREarthCyc_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrAREarthCyc_G2.TabIndex = 9
        Me.ctrAREarthCyc_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrAREarthCyc_G2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ctrARtAux2Cyc2_G2
        '
        Me.ctrARtAux2Cyc2_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc2_G2.FormattingEnabled = True
        Me.ctrARtAux2Cyc2_G2.Location = New System.Drawing.Point(279, 224)
        Me.ctrARtAux2Cyc2_G2.Name = "ctrARtAux2Cyc2_G2"
        Me.ctrARtAux2Cyc2_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc2_G2.TabIndex = 39
        '
        'ctrARPhaseCyc_G2
        '
        Me.ctrARPhaseCyc_G2.Location = New System.Drawing.Point(98, 232)
        Me.ctrARPhaseCyc_G2.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ctrARPhaseCyc_G2.Name = "ctrARPhaseCyc_G2"
        Me.ctrARPhaseCyc_G2.Size = New System.Drawing.Size(60, 20)
        Me.ctrARPhaseCyc_G2.TabIndex = 8
        Me.ctrARPhaseCyc_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrARPhaseCyc_G2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ctrARtAux2Cyc3_G2
        '
        Me.ctrARtAux2Cyc3_G2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrARtAux2Cyc3_G2.FormattingEnabled = True
        Me.ctrARtAux2Cyc3_G2.Location = New System.Drawing.Point(309, 224)
        Me.ctrARtAux2Cyc3_G2.Name = "ctrARtAux2Cyc3_G2"
        Me.ctrARtAux2Cyc3_G2.Size = New System.Drawing.Size(30, 21)
        Me.ctrARtAux2Cyc3_G2.TabIndex = 40
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(12, 264)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(66, 13)
    End Sub
End Class
