Partial Class FrmRlyStatus1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ControlTripToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteCloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartDistRcrdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_IL2_Avg = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_I0_Avg = New System.Windows.Forms.Label()
        Me.lbl_IL1_Avg = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_IL3_Avg = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_I0_Max = New System.Windows.Forms.Label()
        Me.lbl_IL1_Max = New System.Windows.Forms.Label()
        Me.lbl_IL3_Max = New System.Windows.Forms.Label()
        Me.lbl_IL2_Max = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbl_IL2 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbl_I0 = New System.Windows.Forms.Label()
        Me.lbl_IL1 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lbl_IL3 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.btnRstMaxAvg = New System.Windows.Forms.Button()
        Me.lbl_Thermal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRstThml = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_Rly5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Rly4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Rly1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_Rly3 = New System.Windows.Forms.Label()
        Me.lbl_Rly2 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_Input4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_Input3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_Input1 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbl_Input2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lbl_Freq = New System.Windows.Forms.Label()
        Me.lbl_TripLED = New System.Windows.Forms.Label()
        Me.lbl_AlrmLED = New System.Windows.Forms.Label()
        Me.ctrAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ctrAutoUpdateInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteSelectedRCRD = New System.Windows.Forms.Button()
        Me.btnDeleteAllRCRD = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClearSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.BtnUpdateStatus = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lbl_ActiveGrp = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.StatusLabel3 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusLabel1 = New System.Windows.Forms.Label()
        Me.lbl_Rlystatus = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_I2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_LED1 = New System.Windows.Forms.Label()
        Me.lbl_LED2 = New System.Windows.Forms.Label()
        Me.lbl_LED3 = New System.Windows.Forms.Label()
        Me.lbl_LED4 = New System.Windows.Forms.Label()
        Me.lbl_Rlystatus2 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btnRstCBOperations = New System.Windows.Forms.Button()
        Me.lbl_cb_n3 = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I3_unit = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I3 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lbl_cb_n2 = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I2_unit = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I2 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lbl_cb_n1 = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I1_unit = New System.Windows.Forms.Label()
        Me.lbl_EAmps_I1 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbl_cb_operations = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_cb_closing_time = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_cb_opening_time = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbl_LED8 = New System.Windows.Forms.Label()
        Me.lbl_LED7 = New System.Windows.Forms.Label()
        Me.lbl_LED6 = New System.Windows.Forms.Label()
        Me.lbl_LED5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ctrAutoUpdateInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(824, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveRecordsToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem15})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'SaveRecordsToolStripMenuItem
        '
        Me.SaveRecordsToolStripMenuItem.Enabled = False
        Me.SaveRecordsToolStripMenuItem.Name = "SaveRecordsToolStripMenuItem"
        Me.SaveRecordsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaveRecordsToolStripMenuItem.Text = "&Export Records..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem15.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator5, Me.ControlTripToolStripMenuItem, Me.RemoteCloseMenuItem, Me.StartDistRcrdToolStripMenuItem, Me.CommunicationSettingToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(204, 6)
        '
        'ControlTripToolStripMenuItem
        '
        Me.ControlTripToolStripMenuItem.Name = "ControlTripToolStripMenuItem"
        Me.ControlTripToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ControlTripToolStripMenuItem.Text = "Remote Trip..."
        '
        'RemoteCloseMenuItem
        '
        Me.RemoteCloseMenuItem.Name = "RemoteCloseMenuItem"
        Me.RemoteCloseMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RemoteCloseMenuItem.Text = "Remote CB Close..."
        '
        'StartDistRcrdToolStripMenuItem
        '
        Me.StartDistRcrdToolStripMenuItem.Name = "StartDistRcrdToolStripMenuItem"
        Me.StartDistRcrdToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.StartDistRcrdToolStripMenuItem.Text = "Start Disturbance Record..."
        '
        'CommunicationSettingToolStripMenuItem
        '
        Me.CommunicationSettingToolStripMenuItem.Name = "CommunicationSettingToolStripMenuItem"
        Me.CommunicationSettingToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CommunicationSettingToolStripMenuItem.Text = "Communication Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AboutToolStripMenuItem.Text = "About AlvaRex"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_IL2_Avg)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.lbl_I0_Avg)
        Me.GroupBox1.Controls.Add(Me.lbl_IL1_Avg)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.lbl_IL3_Avg)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 145)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 127)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Average"
        '
        'lbl_IL2_Avg
        '
        Me.lbl_IL2_Avg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL2_Avg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL2_Avg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL2_Avg.Location = New System.Drawing.Point(45, 48)
        Me.lbl_IL2_Avg.Name = "lbl_IL2_Avg"
        Me.lbl_IL2_Avg.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL2_Avg.TabIndex = 22
        Me.lbl_IL2_Avg.Text = "0.00"
        Me.lbl_IL2_Avg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(95, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 18)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "A"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(95, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 18)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "A"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(95, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 18)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "A"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(95, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 18)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "A"
        '
        'lbl_I0_Avg
        '
        Me.lbl_I0_Avg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_I0_Avg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_I0_Avg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I0_Avg.Location = New System.Drawing.Point(45, 96)
        Me.lbl_I0_Avg.Name = "lbl_I0_Avg"
        Me.lbl_I0_Avg.Size = New System.Drawing.Size(50, 20)
        Me.lbl_I0_Avg.TabIndex = 28
        Me.lbl_I0_Avg.Text = "0.00"
        Me.lbl_I0_Avg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IL1_Avg
        '
        Me.lbl_IL1_Avg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL1_Avg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL1_Avg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL1_Avg.Location = New System.Drawing.Point(45, 24)
        Me.lbl_IL1_Avg.Name = "lbl_IL1_Avg"
        Me.lbl_IL1_Avg.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL1_Avg.TabIndex = 19
        Me.lbl_IL1_Avg.Text = "0.00"
        Me.lbl_IL1_Avg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(11, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 18)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "IL1: "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(20, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 18)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Io: "
        '
        'lbl_IL3_Avg
        '
        Me.lbl_IL3_Avg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL3_Avg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL3_Avg.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL3_Avg.Location = New System.Drawing.Point(45, 72)
        Me.lbl_IL3_Avg.Name = "lbl_IL3_Avg"
        Me.lbl_IL3_Avg.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL3_Avg.TabIndex = 25
        Me.lbl_IL3_Avg.Text = "0.00"
        Me.lbl_IL3_Avg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 18)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "IL2: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(11, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 18)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "IL3: "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_I0_Max)
        Me.GroupBox2.Controls.Add(Me.lbl_IL1_Max)
        Me.GroupBox2.Controls.Add(Me.lbl_IL3_Max)
        Me.GroupBox2.Controls.Add(Me.lbl_IL2_Max)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 128)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Maximum"
        '
        'lbl_I0_Max
        '
        Me.lbl_I0_Max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_I0_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_I0_Max.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I0_Max.Location = New System.Drawing.Point(45, 96)
        Me.lbl_I0_Max.Name = "lbl_I0_Max"
        Me.lbl_I0_Max.Size = New System.Drawing.Size(50, 20)
        Me.lbl_I0_Max.TabIndex = 28
        Me.lbl_I0_Max.Text = "0.00"
        Me.lbl_I0_Max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IL1_Max
        '
        Me.lbl_IL1_Max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL1_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL1_Max.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL1_Max.Location = New System.Drawing.Point(45, 24)
        Me.lbl_IL1_Max.Name = "lbl_IL1_Max"
        Me.lbl_IL1_Max.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL1_Max.TabIndex = 19
        Me.lbl_IL1_Max.Text = "0.00"
        Me.lbl_IL1_Max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IL3_Max
        '
        Me.lbl_IL3_Max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL3_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL3_Max.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL3_Max.Location = New System.Drawing.Point(45, 72)
        Me.lbl_IL3_Max.Name = "lbl_IL3_Max"
        Me.lbl_IL3_Max.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL3_Max.TabIndex = 25
        Me.lbl_IL3_Max.Text = "0.00"
        Me.lbl_IL3_Max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IL2_Max
        '
        Me.lbl_IL2_Max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL2_Max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL2_Max.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL2_Max.Location = New System.Drawing.Point(45, 48)
        Me.lbl_IL2_Max.Name = "lbl_IL2_Max"
        Me.lbl_IL2_Max.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL2_Max.TabIndex = 22
        Me.lbl_IL2_Max.Text = "0.00"
        Me.lbl_IL2_Max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(95, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 18)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "A"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(95, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 18)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(95, 72)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 18)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "A"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(95, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 18)
        Me.Label34.TabIndex = 23
        Me.Label34.Text = "A"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 18)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "IL1: "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 18)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Io: "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(11, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 18)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "IL2: "
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(11, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 18)
        Me.Label35.TabIndex = 24
        Me.Label35.Text = "IL3: "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.lbl_IL2)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.lbl_I0)
        Me.GroupBox3.Controls.Add(Me.lbl_IL1)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.lbl_IL3)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(190, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(144, 129)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Real Time"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(95, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 18)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "A"
        '
        'lbl_IL2
        '
        Me.lbl_IL2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL2.Location = New System.Drawing.Point(45, 48)
        Me.lbl_IL2.Name = "lbl_IL2"
        Me.lbl_IL2.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL2.TabIndex = 22
        Me.lbl_IL2.Text = "0.00"
        Me.lbl_IL2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(95, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 18)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = "A"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(95, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 18)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "A"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(95, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 18)
        Me.Label45.TabIndex = 26
        Me.Label45.Text = "A"
        '
        'lbl_I0
        '
        Me.lbl_I0.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_I0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_I0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I0.Location = New System.Drawing.Point(45, 96)
        Me.lbl_I0.Name = "lbl_I0"
        Me.lbl_I0.Size = New System.Drawing.Size(50, 20)
        Me.lbl_I0.TabIndex = 28
        Me.lbl_I0.Text = "0.00"
        Me.lbl_I0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_IL1
        '
        Me.lbl_IL1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL1.Location = New System.Drawing.Point(45, 24)
        Me.lbl_IL1.Name = "lbl_IL1"
        Me.lbl_IL1.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL1.TabIndex = 19
        Me.lbl_IL1.Text = "0.00"
        Me.lbl_IL1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(11, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(37, 18)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "IL1: "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(20, 96)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 18)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Io: "
        '
        'lbl_IL3
        '
        Me.lbl_IL3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_IL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_IL3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_IL3.Location = New System.Drawing.Point(45, 72)
        Me.lbl_IL3.Name = "lbl_IL3"
        Me.lbl_IL3.Size = New System.Drawing.Size(50, 20)
        Me.lbl_IL3.TabIndex = 25
        Me.lbl_IL3.Text = "0.00"
        Me.lbl_IL3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 18)
        Me.Label44.TabIndex = 21
        Me.Label44.Text = "IL2: "
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(11, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 18)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "IL3: "
        '
        'btnRstMaxAvg
        '
        Me.btnRstMaxAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRstMaxAvg.Location = New System.Drawing.Point(14, 293)
        Me.btnRstMaxAvg.Name = "btnRstMaxAvg"
        Me.btnRstMaxAvg.Size = New System.Drawing.Size(118, 37)
        Me.btnRstMaxAvg.TabIndex = 20
        Me.btnRstMaxAvg.Text = "Reset Maximum and Average Current"
        Me.btnRstMaxAvg.UseVisualStyleBackColor = True
        '
        'lbl_Thermal
        '
        Me.lbl_Thermal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_Thermal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Thermal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Thermal.Location = New System.Drawing.Point(79, 51)
        Me.lbl_Thermal.Name = "lbl_Thermal"
        Me.lbl_Thermal.Size = New System.Drawing.Size(47, 22)
        Me.lbl_Thermal.TabIndex = 22
        Me.lbl_Thermal.Text = "100"
        Me.lbl_Thermal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 18)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Thermal capacity:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(126, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 18)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "%"
        '
        'btnRstThml
        '
        Me.btnRstThml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRstThml.Location = New System.Drawing.Point(15, 95)
        Me.btnRstThml.Name = "btnRstThml"
        Me.btnRstThml.Size = New System.Drawing.Size(111, 29)
        Me.btnRstThml.TabIndex = 24
        Me.btnRstThml.Text = "Reset Thermal"
        Me.btnRstThml.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.lbl_Rly5)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.lbl_Rly4)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.lbl_Rly1)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.lbl_Rly3)
        Me.GroupBox4.Controls.Add(Me.lbl_Rly2)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(341, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(153, 153)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Output"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 18)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Relay 5:"
        '
        'lbl_Rly5
        '
        Me.lbl_Rly5.AutoSize = True
        Me.lbl_Rly5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rly5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rly5.Location = New System.Drawing.Point(77, 120)
        Me.lbl_Rly5.Name = "lbl_Rly5"
        Me.lbl_Rly5.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Rly5.TabIndex = 31
        Me.lbl_Rly5.Text = "Off"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 18)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Relay 4:"
        '
        'lbl_Rly4
        '
        Me.lbl_Rly4.AutoSize = True
        Me.lbl_Rly4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rly4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rly4.Location = New System.Drawing.Point(77, 96)
        Me.lbl_Rly4.Name = "lbl_Rly4"
        Me.lbl_Rly4.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Rly4.TabIndex = 29
        Me.lbl_Rly4.Text = "Off"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 18)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Relay 1:"
        '
        'lbl_Rly1
        '
        Me.lbl_Rly1.AutoSize = True
        Me.lbl_Rly1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rly1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rly1.Location = New System.Drawing.Point(77, 24)
        Me.lbl_Rly1.Name = "lbl_Rly1"
        Me.lbl_Rly1.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Rly1.TabIndex = 20
        Me.lbl_Rly1.Text = "On"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(11, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 18)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Relay 2:"
        '
        'lbl_Rly3
        '
        Me.lbl_Rly3.AutoSize = True
        Me.lbl_Rly3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rly3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rly3.Location = New System.Drawing.Point(77, 72)
        Me.lbl_Rly3.Name = "lbl_Rly3"
        Me.lbl_Rly3.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Rly3.TabIndex = 26
        Me.lbl_Rly3.Text = "Off"
        '
        'lbl_Rly2
        '
        Me.lbl_Rly2.AutoSize = True
        Me.lbl_Rly2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rly2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rly2.Location = New System.Drawing.Point(77, 48)
        Me.lbl_Rly2.Name = "lbl_Rly2"
        Me.lbl_Rly2.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Rly2.TabIndex = 23
        Me.lbl_Rly2.Text = "Off"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(11, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 18)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "Relay 3:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.lbl_Input4)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.lbl_Input3)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.lbl_Input1)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.lbl_Input2)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(341, 189)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(153, 129)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Input"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 18)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Input 4:"
        '
        'lbl_Input4
        '
        Me.lbl_Input4.AutoSize = True
        Me.lbl_Input4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Input4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Input4.Location = New System.Drawing.Point(77, 96)
        Me.lbl_Input4.Name = "lbl_Input4"
        Me.lbl_Input4.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Input4.TabIndex = 27
        Me.lbl_Input4.Text = "Off"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 18)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Input 3:"
        '
        'lbl_Input3
        '
        Me.lbl_Input3.AutoSize = True
        Me.lbl_Input3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Input3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Input3.Location = New System.Drawing.Point(77, 72)
        Me.lbl_Input3.Name = "lbl_Input3"
        Me.lbl_Input3.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Input3.TabIndex = 25
        Me.lbl_Input3.Text = "Off"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Input 1:"
        '
        'lbl_Input1
        '
        Me.lbl_Input1.AutoSize = True
        Me.lbl_Input1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Input1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Input1.Location = New System.Drawing.Point(77, 24)
        Me.lbl_Input1.Name = "lbl_Input1"
        Me.lbl_Input1.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Input1.TabIndex = 20
        Me.lbl_Input1.Text = "On"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(11, 48)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 18)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = "Input 2:"
        '
        'lbl_Input2
        '
        Me.lbl_Input2.AutoSize = True
        Me.lbl_Input2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Input2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Input2.Location = New System.Drawing.Point(77, 48)
        Me.lbl_Input2.Name = "lbl_Input2"
        Me.lbl_Input2.Size = New System.Drawing.Size(30, 20)
        Me.lbl_Input2.TabIndex = 23
        Me.lbl_Input2.Text = "Off"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 17)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Frequency: "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(160, 132)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(26, 18)
        Me.Label53.TabIndex = 29
        Me.Label53.Text = "Hz"
        '
        'lbl_Freq
        '
        Me.lbl_Freq.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_Freq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Freq.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Freq.Location = New System.Drawing.Point(105, 131)
        Me.lbl_Freq.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl_Freq.Name = "lbl_Freq"
        Me.lbl_Freq.Size = New System.Drawing.Size(56, 20)
        Me.lbl_Freq.TabIndex = 30
        Me.lbl_Freq.Text = "50.00"
        Me.lbl_Freq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_TripLED
        '
        Me.lbl_TripLED.BackColor = System.Drawing.Color.Red
        Me.lbl_TripLED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TripLED.ForeColor = System.Drawing.Color.White
        Me.lbl_TripLED.Location = New System.Drawing.Point(29, 29)
        Me.lbl_TripLED.Name = "lbl_TripLED"
        Me.lbl_TripLED.Size = New System.Drawing.Size(105, 23)
        Me.lbl_TripLED.TabIndex = 31
        Me.lbl_TripLED.Text = "TRIP"
        Me.lbl_TripLED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_AlrmLED
        '
        Me.lbl_AlrmLED.BackColor = System.Drawing.Color.Yellow
        Me.lbl_AlrmLED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AlrmLED.ForeColor = System.Drawing.Color.Black
        Me.lbl_AlrmLED.Location = New System.Drawing.Point(29, 56)
        Me.lbl_AlrmLED.Name = "lbl_AlrmLED"
        Me.lbl_AlrmLED.Size = New System.Drawing.Size(105, 23)
        Me.lbl_AlrmLED.TabIndex = 32
        Me.lbl_AlrmLED.Text = "ALARM/START"
        Me.lbl_AlrmLED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctrAutoUpdate
        '
        Me.ctrAutoUpdate.AutoSize = True
        Me.ctrAutoUpdate.Location = New System.Drawing.Point(11, 72)
        Me.ctrAutoUpdate.Name = "ctrAutoUpdate"
        Me.ctrAutoUpdate.Size = New System.Drawing.Size(86, 18)
        Me.ctrAutoUpdate.TabIndex = 33
        Me.ctrAutoUpdate.Text = "Auto Update"
        Me.ctrAutoUpdate.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(106, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 14)
        Me.Label57.TabIndex = 34
        Me.Label57.Text = "s"
        '
        'ctrAutoUpdateInterval
        '
        Me.ctrAutoUpdateInterval.DecimalPlaces = 1
        Me.ctrAutoUpdateInterval.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ctrAutoUpdateInterval.Location = New System.Drawing.Point(56, 95)
        Me.ctrAutoUpdateInterval.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.ctrAutoUpdateInterval.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ctrAutoUpdateInterval.Name = "ctrAutoUpdateInterval"
        Me.ctrAutoUpdateInterval.Size = New System.Drawing.Size(48, 20)
        Me.ctrAutoUpdateInterval.TabIndex = 35
        Me.ctrAutoUpdateInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ctrAutoUpdateInterval.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 97)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 14)
        Me.Label58.TabIndex = 36
        Me.Label58.Text = "Interval"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnDeleteSelectedRCRD)
        Me.GroupBox6.Controls.Add(Me.btnDeleteAllRCRD)
        Me.GroupBox6.Controls.Add(Me.ListBox1)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(501, 32)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(313, 260)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Alarm Records"
        '
        'btnDeleteSelectedRCRD
        '
        Me.btnDeleteSelectedRCRD.Enabled = False
        Me.btnDeleteSelectedRCRD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteSelectedRCRD.Location = New System.Drawing.Point(24, 224)
        Me.btnDeleteSelectedRCRD.Name = "btnDeleteSelectedRCRD"
        Me.btnDeleteSelectedRCRD.Size = New System.Drawing.Size(100, 29)
        Me.btnDeleteSelectedRCRD.TabIndex = 46
        Me.btnDeleteSelectedRCRD.Text = "Clear Selected"
        Me.btnDeleteSelectedRCRD.UseVisualStyleBackColor = True
        '
        'btnDeleteAllRCRD
        '
        Me.btnDeleteAllRCRD.Enabled = False
        Me.btnDeleteAllRCRD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAllRCRD.Location = New System.Drawing.Point(207, 224)
        Me.btnDeleteAllRCRD.Name = "btnDeleteAllRCRD"
        Me.btnDeleteAllRCRD.Size = New System.Drawing.Size(100, 29)
        Me.btnDeleteAllRCRD.TabIndex = 42
        Me.btnDeleteAllRCRD.Text = "Clear All"
        Me.btnDeleteAllRCRD.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(6, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(301, 191)
        Me.ListBox1.TabIndex = 33
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearSelectedToolStripMenuItem, Me.ExportRecordsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 48)
        '
        'ClearSelectedToolStripMenuItem
        '
        Me.ClearSelectedToolStripMenuItem.Name = "ClearSelectedToolStripMenuItem"
        Me.ClearSelectedToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ClearSelectedToolStripMenuItem.Text = "Clear Selected"
        Me.ClearSelectedToolStripMenuItem.Visible = False
        '
        'ExportRecordsToolStripMenuItem
        '
        Me.ExportRecordsToolStripMenuItem.Enabled = False
        Me.ExportRecordsToolStripMenuItem.Name = "ExportRecordsToolStripMenuItem"
        Me.ExportRecordsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ExportRecordsToolStripMenuItem.Text = "&Export Records..."
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(341, 497)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(149, 33)
        Me.TextBox2.TabIndex = 41
        Me.TextBox2.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.BtnUpdateStatus)
        Me.GroupBox7.Controls.Add(Me.ctrAutoUpdate)
        Me.GroupBox7.Controls.Add(Me.ctrAutoUpdateInterval)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(12, 389)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(134, 129)
        Me.GroupBox7.TabIndex = 40
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Update From Relay"
        '
        'BtnUpdateStatus
        '
        Me.BtnUpdateStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdateStatus.Location = New System.Drawing.Point(15, 19)
        Me.BtnUpdateStatus.Name = "BtnUpdateStatus"
        Me.BtnUpdateStatus.Size = New System.Drawing.Size(104, 36)
        Me.BtnUpdateStatus.TabIndex = 41
        Me.BtnUpdateStatus.Text = "Update Now"
        Me.BtnUpdateStatus.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(12, 160)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(99, 17)
        Me.Label59.TabIndex = 42
        Me.Label59.Text = "Active Group: "
        '
        'lbl_ActiveGrp
        '
        Me.lbl_ActiveGrp.AutoSize = True
        Me.lbl_ActiveGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_ActiveGrp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ActiveGrp.Location = New System.Drawing.Point(107, 160)
        Me.lbl_ActiveGrp.Name = "lbl_ActiveGrp"
        Me.lbl_ActiveGrp.Size = New System.Drawing.Size(19, 20)
        Me.lbl_ActiveGrp.TabIndex = 43
        Me.lbl_ActiveGrp.Text = "1"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(232, 521)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 13)
        Me.Label61.TabIndex = 44
        Me.Label61.Text = "Label61"
        Me.Label61.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.lbl_Thermal)
        Me.GroupBox8.Controls.Add(Me.btnRstThml)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(341, 321)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(153, 137)
        Me.GroupBox8.TabIndex = 27
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Thermal"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnRstMaxAvg)
        Me.GroupBox9.Controls.Add(Me.GroupBox2)
        Me.GroupBox9.Controls.Add(Me.GroupBox1)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(189, 168)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(145, 350)
        Me.GroupBox9.TabIndex = 30
        Me.GroupBox9.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lbl_TripLED)
        Me.GroupBox10.Controls.Add(Me.lbl_AlrmLED)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(12, 32)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(170, 89)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Relay Status"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'StatusLabel2
        '
        Me.StatusLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel2.Location = New System.Drawing.Point(357, 540)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(393, 17)
        Me.StatusLabel2.TabIndex = 45
        Me.StatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel3
        '
        Me.StatusLabel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel3.Location = New System.Drawing.Point(755, 540)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(66, 17)
        Me.StatusLabel3.TabIndex = 46
        Me.StatusLabel3.Text = "Port: Close"
        Me.StatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 5000
        '
        'StatusLabel1
        '
        Me.StatusLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StatusLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel1.Location = New System.Drawing.Point(3, 540)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(350, 17)
        Me.StatusLabel1.TabIndex = 47
        Me.StatusLabel1.Text = "Ready"
        Me.StatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Rlystatus
        '
        Me.lbl_Rlystatus.BackColor = System.Drawing.Color.Red
        Me.lbl_Rlystatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rlystatus.ForeColor = System.Drawing.Color.White
        Me.lbl_Rlystatus.Location = New System.Drawing.Point(12, 296)
        Me.lbl_Rlystatus.Name = "lbl_Rlystatus"
        Me.lbl_Rlystatus.Size = New System.Drawing.Size(134, 43)
        Me.lbl_Rlystatus.TabIndex = 48
        Me.lbl_Rlystatus.Text = "Status"
        Me.lbl_Rlystatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(424, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 18)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "A"
        '
        'lbl_I2
        '
        Me.lbl_I2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_I2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_I2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_I2.Location = New System.Drawing.Point(374, 464)
        Me.lbl_I2.Name = "lbl_I2"
        Me.lbl_I2.Size = New System.Drawing.Size(50, 20)
        Me.lbl_I2.TabIndex = 50
        Me.lbl_I2.Text = "0.00"
        Me.lbl_I2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(340, 464)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 18)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "I2:"
        '
        'lbl_LED1
        '
        Me.lbl_LED1.BackColor = System.Drawing.Color.Red
        Me.lbl_LED1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED1.ForeColor = System.Drawing.Color.White
        Me.lbl_LED1.Location = New System.Drawing.Point(24, 187)
        Me.lbl_LED1.Name = "lbl_LED1"
        Me.lbl_LED1.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED1.TabIndex = 52
        Me.lbl_LED1.Text = "LED1"
        Me.lbl_LED1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED2
        '
        Me.lbl_LED2.BackColor = System.Drawing.Color.Red
        Me.lbl_LED2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED2.ForeColor = System.Drawing.Color.White
        Me.lbl_LED2.Location = New System.Drawing.Point(24, 213)
        Me.lbl_LED2.Name = "lbl_LED2"
        Me.lbl_LED2.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED2.TabIndex = 53
        Me.lbl_LED2.Text = "LED2"
        Me.lbl_LED2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED3
        '
        Me.lbl_LED3.BackColor = System.Drawing.Color.Red
        Me.lbl_LED3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED3.ForeColor = System.Drawing.Color.White
        Me.lbl_LED3.Location = New System.Drawing.Point(24, 239)
        Me.lbl_LED3.Name = "lbl_LED3"
        Me.lbl_LED3.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED3.TabIndex = 54
        Me.lbl_LED3.Text = "LED3"
        Me.lbl_LED3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED4
        '
        Me.lbl_LED4.BackColor = System.Drawing.Color.Red
        Me.lbl_LED4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED4.ForeColor = System.Drawing.Color.White
        Me.lbl_LED4.Location = New System.Drawing.Point(24, 265)
        Me.lbl_LED4.Name = "lbl_LED4"
        Me.lbl_LED4.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED4.TabIndex = 55
        Me.lbl_LED4.Text = "LED4"
        Me.lbl_LED4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Rlystatus2
        '
        Me.lbl_Rlystatus2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_Rlystatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Rlystatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Rlystatus2.ForeColor = System.Drawing.Color.Black
        Me.lbl_Rlystatus2.Location = New System.Drawing.Point(12, 347)
        Me.lbl_Rlystatus2.Name = "lbl_Rlystatus2"
        Me.lbl_Rlystatus2.Size = New System.Drawing.Size(149, 34)
        Me.lbl_Rlystatus2.TabIndex = 60
        Me.lbl_Rlystatus2.Text = "Status2"
        Me.lbl_Rlystatus2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.btnRstCBOperations)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_n3)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I3_unit)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I3)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_n2)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I2_unit)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I2)
        Me.GroupBox11.Controls.Add(Me.Label48)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_n1)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I1_unit)
        Me.GroupBox11.Controls.Add(Me.lbl_EAmps_I1)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_operations)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_closing_time)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Controls.Add(Me.lbl_cb_opening_time)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(501, 303)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(255, 227)
        Me.GroupBox11.TabIndex = 61
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "CB Monitoring"
        '
        'btnRstCBOperations
        '
        Me.btnRstCBOperations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRstCBOperations.Location = New System.Drawing.Point(14, 179)
        Me.btnRstCBOperations.Name = "btnRstCBOperations"
        Me.btnRstCBOperations.Size = New System.Drawing.Size(100, 36)
        Me.btnRstCBOperations.TabIndex = 53
        Me.btnRstCBOperations.Text = "Reset CB Value"
        Me.btnRstCBOperations.UseVisualStyleBackColor = True
        '
        'lbl_cb_n3
        '
        Me.lbl_cb_n3.AutoSize = True
        Me.lbl_cb_n3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_n3.Location = New System.Drawing.Point(63, 137)
        Me.lbl_cb_n3.Name = "lbl_cb_n3"
        Me.lbl_cb_n3.Size = New System.Drawing.Size(14, 15)
        Me.lbl_cb_n3.TabIndex = 52
        Me.lbl_cb_n3.Text = "n"
        '
        'lbl_EAmps_I3_unit
        '
        Me.lbl_EAmps_I3_unit.AutoSize = True
        Me.lbl_EAmps_I3_unit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I3_unit.Location = New System.Drawing.Point(214, 143)
        Me.lbl_EAmps_I3_unit.Name = "lbl_EAmps_I3_unit"
        Me.lbl_EAmps_I3_unit.Size = New System.Drawing.Size(19, 18)
        Me.lbl_EAmps_I3_unit.TabIndex = 51
        Me.lbl_EAmps_I3_unit.Text = "A"
        '
        'lbl_EAmps_I3
        '
        Me.lbl_EAmps_I3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_EAmps_I3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_EAmps_I3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I3.Location = New System.Drawing.Point(149, 143)
        Me.lbl_EAmps_I3.Name = "lbl_EAmps_I3"
        Me.lbl_EAmps_I3.Size = New System.Drawing.Size(67, 20)
        Me.lbl_EAmps_I3.TabIndex = 50
        Me.lbl_EAmps_I3.Text = "0"
        Me.lbl_EAmps_I3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(11, 144)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 18)
        Me.Label55.TabIndex = 49
        Me.Label55.Text = "ƩAmps   I3:"
        '
        'lbl_cb_n2
        '
        Me.lbl_cb_n2.AutoSize = True
        Me.lbl_cb_n2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_n2.Location = New System.Drawing.Point(63, 113)
        Me.lbl_cb_n2.Name = "lbl_cb_n2"
        Me.lbl_cb_n2.Size = New System.Drawing.Size(14, 15)
        Me.lbl_cb_n2.TabIndex = 48
        Me.lbl_cb_n2.Text = "n"
        '
        'lbl_EAmps_I2_unit
        '
        Me.lbl_EAmps_I2_unit.AutoSize = True
        Me.lbl_EAmps_I2_unit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I2_unit.Location = New System.Drawing.Point(214, 119)
        Me.lbl_EAmps_I2_unit.Name = "lbl_EAmps_I2_unit"
        Me.lbl_EAmps_I2_unit.Size = New System.Drawing.Size(19, 18)
        Me.lbl_EAmps_I2_unit.TabIndex = 47
        Me.lbl_EAmps_I2_unit.Text = "A"
        '
        'lbl_EAmps_I2
        '
        Me.lbl_EAmps_I2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_EAmps_I2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_EAmps_I2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I2.Location = New System.Drawing.Point(149, 119)
        Me.lbl_EAmps_I2.Name = "lbl_EAmps_I2"
        Me.lbl_EAmps_I2.Size = New System.Drawing.Size(67, 20)
        Me.lbl_EAmps_I2.TabIndex = 46
        Me.lbl_EAmps_I2.Text = "0"
        Me.lbl_EAmps_I2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(11, 120)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(87, 18)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "ƩAmps   I2:"
        '
        'lbl_cb_n1
        '
        Me.lbl_cb_n1.AutoSize = True
        Me.lbl_cb_n1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_n1.Location = New System.Drawing.Point(63, 90)
        Me.lbl_cb_n1.Name = "lbl_cb_n1"
        Me.lbl_cb_n1.Size = New System.Drawing.Size(14, 15)
        Me.lbl_cb_n1.TabIndex = 44
        Me.lbl_cb_n1.Text = "n"
        '
        'lbl_EAmps_I1_unit
        '
        Me.lbl_EAmps_I1_unit.AutoSize = True
        Me.lbl_EAmps_I1_unit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I1_unit.Location = New System.Drawing.Point(214, 95)
        Me.lbl_EAmps_I1_unit.Name = "lbl_EAmps_I1_unit"
        Me.lbl_EAmps_I1_unit.Size = New System.Drawing.Size(19, 18)
        Me.lbl_EAmps_I1_unit.TabIndex = 28
        Me.lbl_EAmps_I1_unit.Text = "A"
        '
        'lbl_EAmps_I1
        '
        Me.lbl_EAmps_I1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_EAmps_I1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_EAmps_I1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_EAmps_I1.Location = New System.Drawing.Point(149, 95)
        Me.lbl_EAmps_I1.Name = "lbl_EAmps_I1"
        Me.lbl_EAmps_I1.Size = New System.Drawing.Size(67, 20)
        Me.lbl_EAmps_I1.TabIndex = 27
        Me.lbl_EAmps_I1.Text = "0"
        Me.lbl_EAmps_I1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(11, 96)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(87, 18)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "ƩAmps   I1:"
        '
        'lbl_cb_operations
        '
        Me.lbl_cb_operations.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_cb_operations.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_cb_operations.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_operations.Location = New System.Drawing.Point(149, 71)
        Me.lbl_cb_operations.Name = "lbl_cb_operations"
        Me.lbl_cb_operations.Size = New System.Drawing.Size(67, 20)
        Me.lbl_cb_operations.TabIndex = 25
        Me.lbl_cb_operations.Text = "0"
        Me.lbl_cb_operations.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(11, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 18)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "CB Operations:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(214, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 18)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "ms"
        '
        'lbl_cb_closing_time
        '
        Me.lbl_cb_closing_time.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_cb_closing_time.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_cb_closing_time.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_closing_time.Location = New System.Drawing.Point(149, 47)
        Me.lbl_cb_closing_time.Name = "lbl_cb_closing_time"
        Me.lbl_cb_closing_time.Size = New System.Drawing.Size(67, 20)
        Me.lbl_cb_closing_time.TabIndex = 22
        Me.lbl_cb_closing_time.Text = "0"
        Me.lbl_cb_closing_time.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 18)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "CB Closing Time:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(214, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 18)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "ms"
        '
        'lbl_cb_opening_time
        '
        Me.lbl_cb_opening_time.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl_cb_opening_time.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_cb_opening_time.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cb_opening_time.Location = New System.Drawing.Point(149, 23)
        Me.lbl_cb_opening_time.Name = "lbl_cb_opening_time"
        Me.lbl_cb_opening_time.Size = New System.Drawing.Size(67, 20)
        Me.lbl_cb_opening_time.TabIndex = 19
        Me.lbl_cb_opening_time.Text = "0"
        Me.lbl_cb_opening_time.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(136, 18)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "CB Opening Time:"
        '
        'lbl_LED8
        '
        Me.lbl_LED8.BackColor = System.Drawing.Color.Red
        Me.lbl_LED8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED8.ForeColor = System.Drawing.Color.White
        Me.lbl_LED8.Location = New System.Drawing.Point(76, 265)
        Me.lbl_LED8.Name = "lbl_LED8"
        Me.lbl_LED8.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED8.TabIndex = 65
        Me.lbl_LED8.Text = "LED8"
        Me.lbl_LED8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED7
        '
        Me.lbl_LED7.BackColor = System.Drawing.Color.Red
        Me.lbl_LED7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED7.ForeColor = System.Drawing.Color.White
        Me.lbl_LED7.Location = New System.Drawing.Point(76, 239)
        Me.lbl_LED7.Name = "lbl_LED7"
        Me.lbl_LED7.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED7.TabIndex = 64
        Me.lbl_LED7.Text = "LED7"
        Me.lbl_LED7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED6
        '
        Me.lbl_LED6.BackColor = System.Drawing.Color.Red
        Me.lbl_LED6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED6.ForeColor = System.Drawing.Color.White
        Me.lbl_LED6.Location = New System.Drawing.Point(76, 213)
        Me.lbl_LED6.Name = "lbl_LED6"
        Me.lbl_LED6.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED6.TabIndex = 63
        Me.lbl_LED6.Text = "LED6"
        Me.lbl_LED6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LED5
        '
        Me.lbl_LED5.BackColor = System.Drawing.Color.Red
        Me.lbl_LED5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LED5.ForeColor = System.Drawing.Color.White
        Me.lbl_LED5.Location = New System.Drawing.Point(76, 187)
        Me.lbl_LED5.Name = "lbl_LED5"
        Me.lbl_LED5.Size = New System.Drawing.Size(40, 20)
        Me.lbl_LED5.TabIndex = 62
        Me.lbl_LED5.Text = "LED5"
        Me.lbl_LED5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(769, 464)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 36)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "Hide"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmRlyStatus1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(824, 559)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lbl_LED8)
        Me.Controls.Add(Me.lbl_LED7)
        Me.Controls.Add(Me.lbl_LED6)
        Me.Controls.Add(Me.lbl_LED5)
        Me.Controls.Add(Me.lbl_Rlystatus2)
        Me.Controls.Add(Me.lbl_Rlystatus)
        Me.Controls.Add(Me.lbl_LED4)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.lbl_LED3)
        Me.Controls.Add(Me.lbl_LED2)
        Me.Controls.Add(Me.lbl_LED1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_I2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.StatusLabel1)
        Me.Controls.Add(Me.StatusLabel3)
        Me.Controls.Add(Me.StatusLabel2)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lbl_ActiveGrp)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.lbl_Freq)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmRlyStatus1"
        Me.Text = "OC+EF Status"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ctrAutoUpdateInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ControlTripToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoteCloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartDistRcrdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_IL2_Avg As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl_I0_Avg As System.Windows.Forms.Label
    Friend WithEvents lbl_IL1_Avg As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_IL3_Avg As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_I0_Max As System.Windows.Forms.Label
    Friend WithEvents lbl_IL1_Max As System.Windows.Forms.Label
    Friend WithEvents lbl_IL3_Max As System.Windows.Forms.Label
    Friend WithEvents lbl_IL2_Max As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lbl_IL2 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lbl_I0 As System.Windows.Forms.Label
    Friend WithEvents lbl_IL1 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lbl_IL3 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents btnRstMaxAvg As System.Windows.Forms.Button
    Friend WithEvents lbl_Thermal As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnRstThml As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rly5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rly4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rly1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rly3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rly2 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl_Input4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_Input3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Input1 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lbl_Input2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lbl_Freq As System.Windows.Forms.Label
    Friend WithEvents lbl_TripLED As System.Windows.Forms.Label
    Friend WithEvents lbl_AlrmLED As System.Windows.Forms.Label
    Friend WithEvents ctrAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ctrAutoUpdateInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteSelectedRCRD As System.Windows.Forms.Button
    Friend WithEvents btnDeleteAllRCRD As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClearSelectedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnUpdateStatus As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lbl_ActiveGrp As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents StatusLabel1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rlystatus As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_I2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED1 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED2 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED3 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rlystatus2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRstCBOperations As System.Windows.Forms.Button
    Friend WithEvents lbl_cb_n3 As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I3_unit As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I3 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lbl_cb_n2 As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I2_unit As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I2 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lbl_cb_n1 As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I1_unit As System.Windows.Forms.Label
    Friend WithEvents lbl_EAmps_I1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lbl_cb_operations As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_cb_closing_time As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_cb_opening_time As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED8 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED7 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED6 As System.Windows.Forms.Label
    Friend WithEvents lbl_LED5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
